Partial Class frmSPI_Pro
    Inherits System.Windows.Forms.Form
    Implements Interfaces.IHost

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'cmbTOP_ION2_Msb_Hex
        '
        Me.cmbTOP_ION2_Msb_Hex.Size = New System.Drawing.Size(60, 21)
        Me.cmbTOP_ION2_Msb_Hex.TabIndex = 5
        Me.tlpPDRV1.SetToolTip(Me.cmbTOP_ION2_Msb_Hex, "Change the current source (MSB) to charge top side (external) MOSFET during time " & _
        "t2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hexadecimal notation)")
        '
        'cmbTOP_ION2_Msb
        '
        Me.cmbTOP_ION2_Msb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTOP_ION2_Msb.FormattingEnabled = True
        Me.cmbTOP_ION2_Msb.Items.AddRange(New Object() {"1", "3", "5", "7", "9", "11", "13", "15", "17", "19", "21", "23", "25", "27", "29", "31"})
        Me.cmbTOP_ION2_Msb.Location = New System.Drawing.Point(109, 40)
        Me.cmbTOP_ION2_Msb.Name = "cmbTOP_ION2_Msb"
        Me.cmbTOP_ION2_Msb.Size = New System.Drawing.Size(60, 21)
        Me.cmbTOP_ION2_Msb.TabIndex = 4
        Me.tlpPDRV1.SetToolTip(Me.cmbTOP_ION2_Msb, "Change the current source (MSB) to charge top side (external) MOSFET during time " & _
        "t2.")
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(19, 43)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(84, 13)
        Me.Label68.TabIndex = 3
        Me.Label68.Text = "TOP_ION2[6:3]:"
        Me.tlpPDRV1.SetToolTip(Me.Label68, "Set the current source (MSB) to charge top side (external) MOSFET during time t2." & _
        "")
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(175, 16)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(28, 13)
        Me.Label67.TabIndex = 2
        Me.Label67.Text = "[mA]"
        '
        'cmbTOP_ION2
        '
        Me.cmbTOP_ION2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTOP_ION2.FormattingEnabled = True
        Me.cmbTOP_ION2.Location = New System.Drawing.Point(109, 13)
        Me.cmbTOP_ION2.Name = "cmbTOP_ION2"
        Me.cmbTOP_ION2.Size = New System.Drawing.Size(60, 21)
        Me.cmbTOP_ION2.TabIndex = 1
        Me.tlpPDRV1.SetToolTip(Me.cmbTOP_ION2, "Change the current source to charge top side (external) MOSFET during time t2.")
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(19, 16)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(63, 13)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "TOP_ION2:"
        Me.tlpPDRV1.SetToolTip(Me.Label66, "Set the current source to charge top side (external) MOSFET during time t2.")
        '
        'pnlPDRV0
        '
        Me.pnlPDRV0.Controls.Add(Me.pnlPDRV0Read)
        Me.pnlPDRV0.Controls.Add(Me.Panel8)
        Me.pnlPDRV0.Controls.Add(Me.pnlPDRV0Set)
        Me.pnlPDRV0.Location = New System.Drawing.Point(3, 3)
        Me.pnlPDRV0.Name = "pnlPDRV0"
        Me.pnlPDRV0.Size = New System.Drawing.Size(237, 371)
        Me.pnlPDRV0.TabIndex = 0
        '
        'pnlPDRV0Read
        '
        Me.pnlPDRV0Read.Controls.Add(Me.grpPDRV0Read)
        Me.pnlPDRV0Read.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPDRV0Read.Location = New System.Drawing.Point(0, 216)
        Me.pnlPDRV0Read.Name = "pnlPDRV0Read"
        Me.pnlPDRV0Read.Size = New System.Drawing.Size(237, 155)
        Me.pnlPDRV0Read.TabIndex = 2
        '
        'grpPDRV0Read
        '
        Me.grpPDRV0Read.Controls.Add(Me.lnkPDRV0ReadHelp)
        Me.grpPDRV0Read.Controls.Add(Me.btnPDRV0Read)
        Me.grpPDRV0Read.Controls.Add(Me.lblTOP_ION1_Lsb_Hex)
        Me.grpPDRV0Read.Controls.Add(Me.lblTOP_ION1_Lsb)
        Me.grpPDRV0Read.Controls.Add(Me.lblTOP_ION1_Msb_Hex)
        Me.grpPDRV0Read.Controls.Add(Me.lblTOP_ION1_Msb)
        Me.grpPDRV0Read.Controls.Add(Me.lblTOP_ION1)
        Me.grpPDRV0Read.Controls.Add(Me.Label65)
        Me.grpPDRV0Read.Controls.Add(Me.Label64)
        Me.grpPDRV0Read.Controls.Add(Me.Label63)
        Me.grpPDRV0Read.Controls.Add(Me.lblPDRV0Read)
        Me.grpPDRV0Read.Controls.Add(Me.Label62)
        Me.grpPDRV0Read.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPDRV0Read.Location = New System.Drawing.Point(0, 0)
        Me.grpPDRV0Read.Name = "grpPDRV0Read"
        Me.grpPDRV0Read.Size = New System.Drawing.Size(237, 155)
        Me.grpPDRV0Read.TabIndex = 0
        Me.grpPDRV0Read.TabStop = False
        Me.grpPDRV0Read.Text = "Read Pre-Driver Control Register 0 (PDRV0)"
        '
        'lnkPDRV0ReadHelp
        '
        Me.lnkPDRV0ReadHelp.AutoSize = True
        Me.lnkPDRV0ReadHelp.Location = New System.Drawing.Point(7, 127)
        Me.lnkPDRV0ReadHelp.Name = "lnkPDRV0ReadHelp"
        Me.lnkPDRV0ReadHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkPDRV0ReadHelp.TabIndex = 11
        Me.lnkPDRV0ReadHelp.TabStop = True
        Me.lnkPDRV0ReadHelp.Text = "Help Me!"
        Me.tlpPDRV0.SetToolTip(Me.lnkPDRV0ReadHelp, "Click here to get help on reading Pre-Driver Control Register 0 (PDRV0).")
        '
        'btnPDRV0Read
        '
        Me.btnPDRV0Read.Location = New System.Drawing.Point(131, 120)
        Me.btnPDRV0Read.Name = "btnPDRV0Read"
        Me.btnPDRV0Read.Size = New System.Drawing.Size(100, 27)
        Me.btnPDRV0Read.TabIndex = 10
        Me.btnPDRV0Read.Text = "Read PDRV0"
        Me.tlpPDRV0.SetToolTip(Me.btnPDRV0Read, "Click here to read Pre-Driver Control Register 0 (PDRV0).")
        Me.btnPDRV0Read.UseVisualStyleBackColor = True
        '
        'lblTOP_ION1_Lsb_Hex
        '
        Me.lblTOP_ION1_Lsb_Hex.AutoSize = True
        Me.lblTOP_ION1_Lsb_Hex.Location = New System.Drawing.Point(122, 101)
        Me.lblTOP_ION1_Lsb_Hex.Name = "lblTOP_ION1_Lsb_Hex"
        Me.lblTOP_ION1_Lsb_Hex.Size = New System.Drawing.Size(16, 13)
        Me.lblTOP_ION1_Lsb_Hex.TabIndex = 9
        Me.lblTOP_ION1_Lsb_Hex.Text = "..."
        Me.tlpPDRV0.SetToolTip(Me.lblTOP_ION1_Lsb_Hex, "The current source value (LSB) to charge top side (external) MOSFET during time t1" & _
        "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hexadecimal notation)")
        '
        'lblTOP_ION1_Lsb
        '
        Me.lblTOP_ION1_Lsb.AutoSize = True
        Me.lblTOP_ION1_Lsb.Location = New System.Drawing.Point(122, 88)
        Me.lblTOP_ION1_Lsb.Name = "lblTOP_ION1_Lsb"
        Me.lblTOP_ION1_Lsb.Size = New System.Drawing.Size(16, 13)
        Me.lblTOP_ION1_Lsb.TabIndex = 8
        Me.lblTOP_ION1_Lsb.Text = "..."
        Me.tlpPDRV0.SetToolTip(Me.lblTOP_ION1_Lsb, "The current source value (LSB) to charge top side (external) MOSFET during time t1" & _
        ".")
        '
        'lblTOP_ION1_Msb_Hex
        '
        Me.lblTOP_ION1_Msb_Hex.AutoSize = True
        Me.lblTOP_ION1_Msb_Hex.Location = New System.Drawing.Point(122, 70)
        Me.lblTOP_ION1_Msb_Hex.Name = "lblTOP_ION1_Msb_Hex"
        Me.lblTOP_ION1_Msb_Hex.Size = New System.Drawing.Size(16, 13)
        Me.lblTOP_ION1_Msb_Hex.TabIndex = 7
        Me.lblTOP_ION1_Msb_Hex.Text = "..."
        Me.tlpPDRV0.SetToolTip(Me.lblTOP_ION1_Msb_Hex, "The current source value (MSB) to charge top side (external) MOSFET during time t1" & _
        "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hexadecimal notation)")
        '
        'lblTOP_ION1_Msb
        '
        Me.lblTOP_ION1_Msb.AutoSize = True
        Me.lblTOP_ION1_Msb.Location = New System.Drawing.Point(122, 57)
        Me.lblTOP_ION1_Msb.Name = "lblTOP_ION1_Msb"
        Me.lblTOP_ION1_Msb.Size = New System.Drawing.Size(16, 13)
        Me.lblTOP_ION1_Msb.TabIndex = 6
        Me.lblTOP_ION1_Msb.Text = "..."
        Me.tlpPDRV0.SetToolTip(Me.lblTOP_ION1_Msb, "The current source value (MSB) to charge top side (external) MOSFET during time t1" & _
        ".")
        '
        'lblTOP_ION1
        '
        Me.lblTOP_ION1.AutoSize = True
        Me.lblTOP_ION1.Location = New System.Drawing.Point(122, 39)
        Me.lblTOP_ION1.Name = "lblTOP_ION1"
        Me.lblTOP_ION1.Size = New System.Drawing.Size(16, 13)
        Me.lblTOP_ION1.TabIndex = 5
        Me.lblTOP_ION1.Text = "..."
        Me.tlpPDRV0.SetToolTip(Me.lblTOP_ION1, "The current source value to charge top side (external) MOSFET during time t1.")
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(32, 88)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(84, 13)
        Me.Label65.TabIndex = 4
        Me.Label65.Text = "TOP_ION1[2:0]:"
        Me.tlpPDRV0.SetToolTip(Me.Label65, "Displays the current source value (LSB) to charge top side (external) MOSFET dur" & _
        "ing time t1.")
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(32, 57)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(84, 13)
        Me.Label64.TabIndex = 3
        Me.Label64.Text = "TOP_ION1[6:3]:"
        Me.tlpPDRV0.SetToolTip(Me.Label64, "Displays the current source value (MSB) to charge top side (external) MOSFET dur" & _
        "ing time t1.")
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(32, 39)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(63, 13)
        Me.Label63.TabIndex = 2
        Me.Label63.Text = "TOP_ION1:"
        Me.tlpPDRV0.SetToolTip(Me.Label63, "Displays the current source value to charge top side (external) MOSFET during tim" & _
        "e t1.")
        '
        'lblPDRV0Read
        '
        Me.lblPDRV0Read.AutoSize = True
        Me.lblPDRV0Read.Location = New System.Drawing.Point(168, 18)
        Me.lblPDRV0Read.Name = "lblPDRV0Read"
        Me.lblPDRV0Read.Size = New System.Drawing.Size(16, 13)
        Me.lblPDRV0Read.TabIndex = 1
        Me.lblPDRV0Read.Text = "..."
        Me.tlpPDRV0.SetToolTip(Me.lblPDRV0Read, "Displays the data of Pre-Driver Control Register 0 (PDRV0)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This dat" & _
        "a is located at address &H09." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data is given in hexadecimal n" & _
        "otation." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read PDRV0"" butto" & _
        "n for the current data." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(27, 18)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(135, 13)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "Register Data (Addr &&H09):"
        Me.tlpPDRV0.SetToolTip(Me.Label62, "Displays the data of Pre-Driver Control Register 0 (PDRV0)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This dat" & _
        "a is located at address &H09." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read PDRV0"" butto" & _
        "n for the current data.")
        '
        'Panel8
        '
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 211)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(237, 5)
        Me.Panel8.TabIndex = 1
        '
        'pnlPDRV0Set
        '
        Me.pnlPDRV0Set.Controls.Add(Me.grpPDRV0Set)
        Me.pnlPDRV0Set.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPDRV0Set.Location = New System.Drawing.Point(0, 0)
        Me.pnlPDRV0Set.Name = "pnlPDRV0Set"
        Me.pnlPDRV0Set.Size = New System.Drawing.Size(237, 211)
        Me.pnlPDRV0Set.TabIndex = 0
        '
        'grpPDRV0Set
        '
        Me.grpPDRV0Set.Controls.Add(Me.lnkSetPDRV0Help)
        Me.grpPDRV0Set.Controls.Add(Me.btnSetPDRV0)
        Me.grpPDRV0Set.Controls.Add(Me.grpPDRV0)
        Me.grpPDRV0Set.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPDRV0Set.Location = New System.Drawing.Point(0, 0)
        Me.grpPDRV0Set.Name = "grpPDRV0Set"
        Me.grpPDRV0Set.Size = New System.Drawing.Size(237, 211)
        Me.grpPDRV0Set.TabIndex = 0
        Me.grpPDRV0Set.TabStop = False
        Me.grpPDRV0Set.Text = "Set Pre-Driver Control Register 0 (PDRV0)"
        '
        'lnkSetPDRV0Help
        '
        Me.lnkSetPDRV0Help.AutoSize = True
        Me.lnkSetPDRV0Help.Location = New System.Drawing.Point(7, 183)
        Me.lnkSetPDRV0Help.Name = "lnkSetPDRV0Help"
        Me.lnkSetPDRV0Help.Size = New System.Drawing.Size(50, 13)
        Me.lnkSetPDRV0Help.TabIndex = 2
        Me.lnkSetPDRV0Help.TabStop = True
        Me.lnkSetPDRV0Help.Text = "Help Me!"
        Me.tlpPDRV0.SetToolTip(Me.lnkSetPDRV0Help, "Click here for help on setting Pre-Driver Control Register 0 (PDRV0).")
        '
        'btnSetPDRV0
        '
        Me.btnSetPDRV0.Location = New System.Drawing.Point(131, 176)
        Me.btnSetPDRV0.Name = "btnSetPDRV0"
        Me.btnSetPDRV0.Size = New System.Drawing.Size(100, 27)
        Me.btnSetPDRV0.TabIndex = 1
        Me.btnSetPDRV0.Text = "Set PDRV0"
        Me.tlpPDRV0.SetToolTip(Me.btnSetPDRV0, "Click here to set Pre-Driver Control Register 0 (PDRV0).")
        Me.btnSetPDRV0.UseVisualStyleBackColor = True
        '
        'grpPDRV0
        '
        Me.grpPDRV0.Controls.Add(Me.Label61)
        Me.grpPDRV0.Controls.Add(Me.cmbTOP_ION1_Lsb_Hex)
        Me.grpPDRV0.Controls.Add(Me.Label60)
        Me.grpPDRV0.Controls.Add(Me.cmbTOP_ION1_Lsb)
        Me.grpPDRV0.Controls.Add(Me.cmbTOP_ION1_Msb_Hex)
        Me.grpPDRV0.Controls.Add(Me.Label59)
        Me.grpPDRV0.Controls.Add(Me.Label58)
        Me.grpPDRV0.Controls.Add(Me.cmbTOP_ION1_Msb)
        Me.grpPDRV0.Controls.Add(Me.Label57)
        Me.grpPDRV0.Controls.Add(Me.Label56)
        Me.grpPDRV0.Controls.Add(Me.cmbTOP_ION1)
        Me.grpPDRV0.Location = New System.Drawing.Point(6, 19)
        Me.grpPDRV0.Name = "grpPDRV0"
        Me.grpPDRV0.Size = New System.Drawing.Size(225, 151)
        Me.grpPDRV0.TabIndex = 0
        Me.grpPDRV0.TabStop = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(170, 97)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(28, 13)
        Me.Label61.TabIndex = 10
        Me.Label61.Text = "[mA]"
        '
        'cmbTOP_ION1_Lsb_Hex
        '
        Me.cmbTOP_ION1_Lsb_Hex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTOP_ION1_Lsb_Hex.FormattingEnabled = True
        Me.cmbTOP_ION1_Lsb_Hex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03", "&H04", "&H05", "&H06", "&H07"})
        Me.cmbTOP_ION1_Lsb_Hex.Location = New System.Drawing.Point(104, 121)
        Me.cmbTOP_ION1_Lsb_Hex.Name = "cmbTOP_ION1_Lsb_Hex"
        Me.cmbTOP_ION1_Lsb_Hex.Size = New System.Drawing.Size(60, 21)
        Me.cmbTOP_ION1_Lsb_Hex.TabIndex = 9
        Me.tlpPDRV0.SetToolTip(Me.cmbTOP_ION1_Lsb_Hex, "Change the current source (LSB) to charge top side (external) MOSFET during time t" & _
        "1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hexadecimal notation)")
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(14, 97)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(84, 13)
        Me.Label60.TabIndex = 8
        Me.Label60.Text = "TOP_ION1[2:0]:"
        Me.tlpPDRV0.SetToolTip(Me.Label60, "Set the current source (LSB) to charge top side (external) MOSFET during time t1." & _
        "")
        '
        'cmbTOP_ION1_Lsb
        '
        Me.cmbTOP_ION1_Lsb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTOP_ION1_Lsb.FormattingEnabled = True
        Me.cmbTOP_ION1_Lsb.Items.AddRange(New Object() {"0.25", "0.5", "0.75", "1", "1.25", "1.5", "1.75", "2"})
        Me.cmbTOP_ION1_Lsb.Location = New System.Drawing.Point(104, 94)
        Me.cmbTOP_ION1_Lsb.Name = "cmbTOP_ION1_Lsb"
        Me.cmbTOP_ION1_Lsb.Size = New System.Drawing.Size(60, 21)
        Me.cmbTOP_ION1_Lsb.TabIndex = 7
        Me.tlpPDRV0.SetToolTip(Me.cmbTOP_ION1_Lsb, "Change the current source (LSB) to charge top side (external) MOSFET during time t" & _
        "1.")
        '
        'cmbTOP_ION1_Msb_Hex
        '
        Me.cmbTOP_ION1_Msb_Hex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTOP_ION1_Msb_Hex.FormattingEnabled = True
        Me.cmbTOP_ION1_Msb_Hex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03", "&H04", "&H05", "&H06", "&H07", "&H08", "&H09", "&H0A", "&H0B", "&H0C", "&H0D", "&H0E", "&H0F"})
        Me.cmbTOP_ION1_Msb_Hex.Location = New System.Drawing.Point(104, 67)
        Me.cmbTOP_ION1_Msb_Hex.Name = "cmbTOP_ION1_Msb_Hex"
        Me.cmbTOP_ION1_Msb_Hex.Size = New System.Drawing.Size(60, 21)
        Me.cmbTOP_ION1_Msb_Hex.TabIndex = 6
        Me.tlpPDRV0.SetToolTip(Me.cmbTOP_ION1_Msb_Hex, "Change the current source (MSB) to charge top side (external) MOSFET during time t" & _
        "1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hexadecimal notation)")
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(170, 43)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(28, 13)
        Me.Label59.TabIndex = 5
        Me.Label59.Text = "[mA]"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(14, 43)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(84, 13)
        Me.Label58.TabIndex = 4
        Me.Label58.Text = "TOP_ION1[6:3]:"
        Me.tlpPDRV0.SetToolTip(Me.Label58, "Set the current source (MSB) to charge top side (external) MOSFET during time t1." & _
        "")
        '
        'cmbTOP_ION1_Msb
        '
        Me.cmbTOP_ION1_Msb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTOP_ION1_Msb.FormattingEnabled = True
        Me.cmbTOP_ION1_Msb.Items.AddRange(New Object() {"1", "3", "5", "7", "9", "11", "13", "15", "17", "19", "21", "23", "25", "27", "29", "31"})
        Me.cmbTOP_ION1_Msb.Location = New System.Drawing.Point(104, 40)
        Me.cmbTOP_ION1_Msb.Name = "cmbTOP_ION1_Msb"
        Me.cmbTOP_ION1_Msb.Size = New System.Drawing.Size(60, 21)
        Me.cmbTOP_ION1_Msb.TabIndex = 3
        Me.tlpPDRV0.SetToolTip(Me.cmbTOP_ION1_Msb, "Change the current source (MSB) to charge top side (external) MOSFET during time t" & _
        "1.")
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(170, 16)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(28, 13)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "[mA]"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(14, 16)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(63, 13)
        Me.Label56.TabIndex = 1
        Me.Label56.Text = "TOP_ION1:"
        Me.tlpPDRV0.SetToolTip(Me.Label56, "Set the current source to charge top side (external) MOSFET during time t1.")
        '
        'cmbTOP_ION1
        '
        Me.cmbTOP_ION1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTOP_ION1.FormattingEnabled = True
        Me.cmbTOP_ION1.Location = New System.Drawing.Point(104, 13)
        Me.cmbTOP_ION1.Name = "cmbTOP_ION1"
        Me.cmbTOP_ION1.Size = New System.Drawing.Size(60, 21)
        Me.cmbTOP_ION1.TabIndex = 0
        Me.tlpPDRV0.SetToolTip(Me.cmbTOP_ION1, "Change the current source to charge top side (external) MOSFET during time t1.")
        '
        'OTPRegisters
        '
        Me.OTPRegisters.Controls.Add(Me.grpReadOTP_500)
        Me.OTPRegisters.Controls.Add(Me.grpLoadOTP_500)
        Me.OTPRegisters.Controls.Add(Me.Label154)
        Me.OTPRegisters.Controls.Add(Me.grpReadOTP_400)
        Me.OTPRegisters.Controls.Add(Me.grpLoadOTP_400)
        Me.OTPRegisters.Location = New System.Drawing.Point(4, 22)
        Me.OTPRegisters.Name = "OTPRegisters"
        Me.OTPRegisters.Size = New System.Drawing.Size(729, 393)
        Me.OTPRegisters.TabIndex = 5
        Me.OTPRegisters.Text = "OTP and Test"
        Me.OTPRegisters.UseVisualStyleBackColor = True
        '
        'grpReadOTP_500
        '
        Me.grpReadOTP_500.Controls.Add(Me.lnkReadOTPHelp_500)
        Me.grpReadOTP_500.Controls.Add(Me.btnReadOTP_500)
        Me.grpReadOTP_500.Controls.Add(Me.lblLock_500)
        Me.grpReadOTP_500.Controls.Add(Me.lblBG_500)
        Me.grpReadOTP_500.Controls.Add(Me.lblOTPTSD_500)
        Me.grpReadOTP_500.Controls.Add(Me.lblVregEN_500)
        Me.grpReadOTP_500.Controls.Add(Me.lblIREF_500)
        Me.grpReadOTP_500.Controls.Add(Me.lblOSC_500)
        Me.grpReadOTP_500.Controls.Add(Me.Label177)
        Me.grpReadOTP_500.Controls.Add(Me.Label176)
        Me.grpReadOTP_500.Controls.Add(Me.Label175)
        Me.grpReadOTP_500.Controls.Add(Me.Label174)
        Me.grpReadOTP_500.Controls.Add(Me.Label173)
        Me.grpReadOTP_500.Controls.Add(Me.Label172)
        Me.grpReadOTP_500.Controls.Add(Me.lblOTPDataRegister2_500)
        Me.grpReadOTP_500.Controls.Add(Me.lblOTPDataRegister1_500)
        Me.grpReadOTP_500.Controls.Add(Me.lblOTPDataRegister0_500)
        Me.grpReadOTP_500.Controls.Add(Me.Label171)
        Me.grpReadOTP_500.Controls.Add(Me.Label170)
        Me.grpReadOTP_500.Controls.Add(Me.Label169)
        Me.grpReadOTP_500.Location = New System.Drawing.Point(234, 257)
        Me.grpReadOTP_500.Name = "grpReadOTP_500"
        Me.grpReadOTP_500.Size = New System.Drawing.Size(220, 223)
        Me.grpReadOTP_500.TabIndex = 5
        Me.grpReadOTP_500.TabStop = False
        Me.grpReadOTP_500.Text = "Read OTP Memory"
        '
        'lnkReadOTPHelp_500
        '
        Me.lnkReadOTPHelp_500.AutoSize = True
        Me.lnkReadOTPHelp_500.Location = New System.Drawing.Point(9, 196)
        Me.lnkReadOTPHelp_500.Name = "lnkReadOTPHelp_500"
        Me.lnkReadOTPHelp_500.Size = New System.Drawing.Size(50, 13)
        Me.lnkReadOTPHelp_500.TabIndex = 6
        Me.lnkReadOTPHelp_500.TabStop = True
        Me.lnkReadOTPHelp_500.Text = "Help Me!"
        '
        'btnReadOTP_500
        '
        Me.btnReadOTP_500.Location = New System.Drawing.Point(114, 189)
        Me.btnReadOTP_500.Name = "btnReadOTP_500"
        Me.btnReadOTP_500.Size = New System.Drawing.Size(100, 27)
        Me.btnReadOTP_500.TabIndex = 5
        Me.btnReadOTP_500.Text = "Read OTP"
        Me.btnReadOTP_500.UseVisualStyleBackColor = True
        '
        'lblLock_500
        '
        Me.lblLock_500.AutoSize = True
        Me.lblLock_500.Location = New System.Drawing.Point(74, 166)
        Me.lblLock_500.Name = "lblLock_500"
        Me.lblLock_500.Size = New System.Drawing.Size(16, 13)
        Me.lblLock_500.TabIndex = 4
        Me.lblLock_500.Text = "..."
        '
        'lblBG_500
        '
        Me.lblBG_500.AutoSize = True
        Me.lblBG_500.Location = New System.Drawing.Point(74, 148)
        Me.lblBG_500.Name = "lblBG_500"
        Me.lblBG_500.Size = New System.Drawing.Size(16, 13)
        Me.lblBG_500.TabIndex = 4
        Me.lblBG_500.Text = "..."
        '
        'lblOTPTSD_500
        '
        Me.lblOTPTSD_500.AutoSize = True
        Me.lblOTPTSD_500.Location = New System.Drawing.Point(74, 130)
        Me.lblOTPTSD_500.Name = "lblOTPTSD_500"
        Me.lblOTPTSD_500.Size = New System.Drawing.Size(16, 13)
        Me.lblOTPTSD_500.TabIndex = 4
        Me.lblOTPTSD_500.Text = "..."
        '
        'lblVregEN_500
        '
        Me.lblVregEN_500.AutoSize = True
        Me.lblVregEN_500.Location = New System.Drawing.Point(74, 112)
        Me.lblVregEN_500.Name = "lblVregEN_500"
        Me.lblVregEN_500.Size = New System.Drawing.Size(16, 13)
        Me.lblVregEN_500.TabIndex = 4
        Me.lblVregEN_500.Text = "..."
        '
        'lblIREF_500
        '
        Me.lblIREF_500.AutoSize = True
        Me.lblIREF_500.Location = New System.Drawing.Point(74, 94)
        Me.lblIREF_500.Name = "lblIREF_500"
        Me.lblIREF_500.Size = New System.Drawing.Size(16, 13)
        Me.lblIREF_500.TabIndex = 4
        Me.lblIREF_500.Text = "..."
        '
        'lblOSC_500
        '
        Me.lblOSC_500.AutoSize = True
        Me.lblOSC_500.Location = New System.Drawing.Point(74, 76)
        Me.lblOSC_500.Name = "lblOSC_500"
        Me.lblOSC_500.Size = New System.Drawing.Size(16, 13)
        Me.lblOSC_500.TabIndex = 4
        Me.lblOSC_500.Text = "..."
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(30, 166)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(38, 13)
        Me.Label177.TabIndex = 3
        Me.Label177.Text = "LOCK:"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(22, 148)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(46, 13)
        Me.Label176.TabIndex = 3
        Me.Label176.Text = "BG[3:0]:"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(15, 130)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(53, 13)
        Me.Label175.TabIndex = 3
        Me.Label175.Text = "TSD[2:0]:"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(21, 112)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(47, 13)
        Me.Label174.TabIndex = 3
        Me.Label174.Text = "VregEN:"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(13, 94)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(55, 13)
        Me.Label173.TabIndex = 3
        Me.Label173.Text = "IREF[3:0]:"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(15, 76)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(53, 13)
        Me.Label172.TabIndex = 2
        Me.Label172.Text = "OSC[3:0]:"
        '
        'lblOTPDataRegister2_500
        '
        Me.lblOTPDataRegister2_500.AutoSize = True
        Me.lblOTPDataRegister2_500.Location = New System.Drawing.Point(129, 48)
        Me.lblOTPDataRegister2_500.Name = "lblOTPDataRegister2_500"
        Me.lblOTPDataRegister2_500.Size = New System.Drawing.Size(16, 13)
        Me.lblOTPDataRegister2_500.TabIndex = 1
        Me.lblOTPDataRegister2_500.Text = "..."
        '
        'lblOTPDataRegister1_500
        '
        Me.lblOTPDataRegister1_500.AutoSize = True
        Me.lblOTPDataRegister1_500.Location = New System.Drawing.Point(129, 32)
        Me.lblOTPDataRegister1_500.Name = "lblOTPDataRegister1_500"
        Me.lblOTPDataRegister1_500.Size = New System.Drawing.Size(16, 13)
        Me.lblOTPDataRegister1_500.TabIndex = 1
        Me.lblOTPDataRegister1_500.Text = "..."
        '
        'lblOTPDataRegister0_500
        '
        Me.lblOTPDataRegister0_500.AutoSize = True
        Me.lblOTPDataRegister0_500.Location = New System.Drawing.Point(129, 16)
        Me.lblOTPDataRegister0_500.Name = "lblOTPDataRegister0_500"
        Me.lblOTPDataRegister0_500.Size = New System.Drawing.Size(16, 13)
        Me.lblOTPDataRegister0_500.TabIndex = 1
        Me.lblOTPDataRegister0_500.Text = "..."
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(14, 48)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(109, 13)
        Me.Label171.TabIndex = 0
        Me.Label171.Text = "OTP Data Register 2:"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(14, 32)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(109, 13)
        Me.Label170.TabIndex = 0
        Me.Label170.Text = "OTP Data Register 1:"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(14, 16)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(109, 13)
        Me.Label169.TabIndex = 0
        Me.Label169.Text = "OTP Data Register 0:"
        '
        'grpLoadOTP_500
        '
        Me.grpLoadOTP_500.Controls.Add(Me.lnkZapOTPHelp_500)
        Me.grpLoadOTP_500.Controls.Add(Me.lnkLoadOTPHelp_500)
        Me.grpLoadOTP_500.Controls.Add(Me.btnZapOTP_500)
        Me.grpLoadOTP_500.Controls.Add(Me.btnLoadOTD_500)
        Me.grpLoadOTP_500.Controls.Add(Me.cmbLOCK_500)
        Me.grpLoadOTP_500.Controls.Add(Me.cmbBG_500)
        Me.grpLoadOTP_500.Controls.Add(Me.cmbTSD_500)
        Me.grpLoadOTP_500.Controls.Add(Me.cmbVREGEN_500)
        Me.grpLoadOTP_500.Controls.Add(Me.cmbIREF_500)
        Me.grpLoadOTP_500.Controls.Add(Me.cmbOSC_500)
        Me.grpLoadOTP_500.Controls.Add(Me.Label168)
        Me.grpLoadOTP_500.Controls.Add(Me.Label167)
        Me.grpLoadOTP_500.Controls.Add(Me.Label166)
        Me.grpLoadOTP_500.Controls.Add(Me.Label165)
        Me.grpLoadOTP_500.Controls.Add(Me.Label164)
        Me.grpLoadOTP_500.Controls.Add(Me.Label163)
        Me.grpLoadOTP_500.Location = New System.Drawing.Point(234, 3)
        Me.grpLoadOTP_500.Name = "grpLoadOTP_500"
        Me.grpLoadOTP_500.Size = New System.Drawing.Size(220, 248)
        Me.grpLoadOTP_500.TabIndex = 4
        Me.grpLoadOTP_500.TabStop = False
        Me.grpLoadOTP_500.Text = "Load/Zap OTP Memory"
        '
        'lnkZapOTPHelp_500
        '
        Me.lnkZapOTPHelp_500.AutoSize = True
        Me.lnkZapOTPHelp_500.Location = New System.Drawing.Point(6, 221)
        Me.lnkZapOTPHelp_500.Name = "lnkZapOTPHelp_500"
        Me.lnkZapOTPHelp_500.Size = New System.Drawing.Size(50, 13)
        Me.lnkZapOTPHelp_500.TabIndex = 8
        Me.lnkZapOTPHelp_500.TabStop = True
        Me.lnkZapOTPHelp_500.Text = "Help Me!"
        '
        'lnkLoadOTPHelp_500
        '
        Me.lnkLoadOTPHelp_500.AutoSize = True
        Me.lnkLoadOTPHelp_500.Location = New System.Drawing.Point(6, 188)
        Me.lnkLoadOTPHelp_500.Name = "lnkLoadOTPHelp_500"
        Me.lnkLoadOTPHelp_500.Size = New System.Drawing.Size(50, 13)
        Me.lnkLoadOTPHelp_500.TabIndex = 8
        Me.lnkLoadOTPHelp_500.TabStop = True
        Me.lnkLoadOTPHelp_500.Text = "Help Me!"
        '
        'btnZapOTP_500
        '
        Me.btnZapOTP_500.Enabled = False
        Me.btnZapOTP_500.Location = New System.Drawing.Point(114, 214)
        Me.btnZapOTP_500.Name = "btnZapOTP_500"
        Me.btnZapOTP_500.Size = New System.Drawing.Size(100, 27)
        Me.btnZapOTP_500.TabIndex = 7
        Me.btnZapOTP_500.Text = "Zap OTP"
        Me.btnZapOTP_500.UseVisualStyleBackColor = True
        '
        'btnLoadOTD_500
        '
        Me.btnLoadOTD_500.Location = New System.Drawing.Point(114, 181)
        Me.btnLoadOTD_500.Name = "btnLoadOTD_500"
        Me.btnLoadOTD_500.Size = New System.Drawing.Size(100, 27)
        Me.btnLoadOTD_500.TabIndex = 7
        Me.btnLoadOTD_500.Text = "Load OTP"
        Me.btnLoadOTD_500.UseVisualStyleBackColor = True
        '
        'cmbLOCK_500
        '
        Me.cmbLOCK_500.FormattingEnabled = True
        Me.cmbLOCK_500.Location = New System.Drawing.Point(67, 154)
        Me.cmbLOCK_500.Name = "cmbLOCK_500"
        Me.cmbLOCK_500.Size = New System.Drawing.Size(71, 21)
        Me.cmbLOCK_500.TabIndex = 6
        '
        'cmbBG_500
        '
        Me.cmbBG_500.FormattingEnabled = True
        Me.cmbBG_500.Location = New System.Drawing.Point(67, 127)
        Me.cmbBG_500.Name = "cmbBG_500"
        Me.cmbBG_500.Size = New System.Drawing.Size(71, 21)
        Me.cmbBG_500.TabIndex = 6
        '
        'cmbTSD_500
        '
        Me.cmbTSD_500.FormattingEnabled = True
        Me.cmbTSD_500.Location = New System.Drawing.Point(67, 100)
        Me.cmbTSD_500.Name = "cmbTSD_500"
        Me.cmbTSD_500.Size = New System.Drawing.Size(71, 21)
        Me.cmbTSD_500.TabIndex = 6
        '
        'cmbVREGEN_500
        '
        Me.cmbVREGEN_500.FormattingEnabled = True
        Me.cmbVREGEN_500.Location = New System.Drawing.Point(67, 73)
        Me.cmbVREGEN_500.Name = "cmbVREGEN_500"
        Me.cmbVREGEN_500.Size = New System.Drawing.Size(71, 21)
        Me.cmbVREGEN_500.TabIndex = 6
        '
        'cmbIREF_500
        '
        Me.cmbIREF_500.FormattingEnabled = True
        Me.cmbIREF_500.Location = New System.Drawing.Point(67, 46)
        Me.cmbIREF_500.Name = "cmbIREF_500"
        Me.cmbIREF_500.Size = New System.Drawing.Size(71, 21)
        Me.cmbIREF_500.TabIndex = 6
        '
        'cmbOSC_500
        '
        Me.cmbOSC_500.FormattingEnabled = True
        Me.cmbOSC_500.Location = New System.Drawing.Point(67, 19)
        Me.cmbOSC_500.Name = "cmbOSC_500"
        Me.cmbOSC_500.Size = New System.Drawing.Size(71, 21)
        Me.cmbOSC_500.TabIndex = 6
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(23, 157)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(38, 13)
        Me.Label168.TabIndex = 5
        Me.Label168.Text = "LOCK:"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(15, 130)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(46, 13)
        Me.Label167.TabIndex = 4
        Me.Label167.Text = "BG[3:0]:"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(8, 103)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(53, 13)
        Me.Label166.TabIndex = 3
        Me.Label166.Text = "TSD[2:0]:"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(14, 76)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(47, 13)
        Me.Label165.TabIndex = 2
        Me.Label165.Text = "VregEN:"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(6, 49)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(55, 13)
        Me.Label164.TabIndex = 1
        Me.Label164.Text = "IREF[3:0]:"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(8, 22)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(53, 13)
        Me.Label163.TabIndex = 0
        Me.Label163.Text = "OSC[3:0]:"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.ForeColor = System.Drawing.Color.Red
        Me.Label154.Location = New System.Drawing.Point(460, 31)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(414, 39)
        Me.Label154.TabIndex = 3
        Me.Label154.Text = "INTERNAL USE ONLY!!!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Chan" & _
        "ging OTP can have an effect on the accuracy/quality of the stepper motor driver!" & _
        ""
        '
        'grpReadOTP_400
        '
        Me.grpReadOTP_400.Controls.Add(Me.lnkReadOTPHelp_400)
        Me.grpReadOTP_400.Controls.Add(Me.btnReadOTP_400)
        Me.grpReadOTP_400.Controls.Add(Me.lblLOCKBT_400)
        Me.grpReadOTP_400.Controls.Add(Me.lblVREG_400)
        Me.grpReadOTP_400.Controls.Add(Me.lblBG_400)
        Me.grpReadOTP_400.Controls.Add(Me.lblTSDOTP_400)
        Me.grpReadOTP_400.Controls.Add(Me.lblOSC_400)
        Me.grpReadOTP_400.Controls.Add(Me.Label162)
        Me.grpReadOTP_400.Controls.Add(Me.Label161)
        Me.grpReadOTP_400.Controls.Add(Me.Label160)
        Me.grpReadOTP_400.Controls.Add(Me.Label159)
        Me.grpReadOTP_400.Controls.Add(Me.Label158)
        Me.grpReadOTP_400.Controls.Add(Me.lblOTPDataRegister2_400)
        Me.grpReadOTP_400.Controls.Add(Me.lblOTPDataRegister1_400)
        Me.grpReadOTP_400.Controls.Add(Me.lblOTPDataRegister0_400)
        Me.grpReadOTP_400.Controls.Add(Me.Label157)
        Me.grpReadOTP_400.Controls.Add(Me.Label156)
        Me.grpReadOTP_400.Controls.Add(Me.Label155)
        Me.grpReadOTP_400.Location = New System.Drawing.Point(8, 231)
        Me.grpReadOTP_400.Name = "grpReadOTP_400"
        Me.grpReadOTP_400.Size = New System.Drawing.Size(220, 205)
        Me.grpReadOTP_400.TabIndex = 2
        Me.grpReadOTP_400.TabStop = False
        Me.grpReadOTP_400.Text = "Read OTP Memory"
        '
        'lnkReadOTPHelp_400
        '
        Me.lnkReadOTPHelp_400.AutoSize = True
        Me.lnkReadOTPHelp_400.Location = New System.Drawing.Point(6, 176)
        Me.lnkReadOTPHelp_400.Name = "lnkReadOTPHelp_400"
        Me.lnkReadOTPHelp_400.Size = New System.Drawing.Size(50, 13)
        Me.lnkReadOTPHelp_400.TabIndex = 17
        Me.lnkReadOTPHelp_400.TabStop = True
        Me.lnkReadOTPHelp_400.Text = "Help Me!"
        '
        'btnReadOTP_400
        '
        Me.btnReadOTP_400.Location = New System.Drawing.Point(112, 169)
        Me.btnReadOTP_400.Name = "btnReadOTP_400"
        Me.btnReadOTP_400.Size = New System.Drawing.Size(100, 27)
        Me.btnReadOTP_400.TabIndex = 16
        Me.btnReadOTP_400.Text = "Read OTP"
        Me.btnReadOTP_400.UseVisualStyleBackColor = True
        '
        'lblLOCKBT_400
        '
        Me.lblLOCKBT_400.AutoSize = True
        Me.lblLOCKBT_400.Location = New System.Drawing.Point(73, 147)
        Me.lblLOCKBT_400.Name = "lblLOCKBT_400"
        Me.lblLOCKBT_400.Size = New System.Drawing.Size(16, 13)
        Me.lblLOCKBT_400.TabIndex = 15
        Me.lblLOCKBT_400.Text = "..."
        '
        'lblVREG_400
        '
        Me.lblVREG_400.AutoSize = True
        Me.lblVREG_400.Location = New System.Drawing.Point(73, 129)
        Me.lblVREG_400.Name = "lblVREG_400"
        Me.lblVREG_400.Size = New System.Drawing.Size(16, 13)
        Me.lblVREG_400.TabIndex = 14
        Me.lblVREG_400.Text = "..."
        '
        'lblBG_400
        '
        Me.lblBG_400.AutoSize = True
        Me.lblBG_400.Location = New System.Drawing.Point(73, 111)
        Me.lblBG_400.Name = "lblBG_400"
        Me.lblBG_400.Size = New System.Drawing.Size(16, 13)
        Me.lblBG_400.TabIndex = 13
        Me.lblBG_400.Text = "..."
        '
        'lblTSDOTP_400
        '
        Me.lblTSDOTP_400.AutoSize = True
        Me.lblTSDOTP_400.Location = New System.Drawing.Point(73, 93)
        Me.lblTSDOTP_400.Name = "lblTSDOTP_400"
        Me.lblTSDOTP_400.Size = New System.Drawing.Size(16, 13)
        Me.lblTSDOTP_400.TabIndex = 12
        Me.lblTSDOTP_400.Text = "..."
        '
        'lblOSC_400
        '
        Me.lblOSC_400.AutoSize = True
        Me.lblOSC_400.Location = New System.Drawing.Point(73, 75)
        Me.lblOSC_400.Name = "lblOSC_400"
        Me.lblOSC_400.Size = New System.Drawing.Size(16, 13)
        Me.lblOSC_400.TabIndex = 11
        Me.lblOSC_400.Text = "..."
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(15, 147)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(52, 13)
        Me.Label162.TabIndex = 10
        Me.Label162.Text = "LOCKBT:"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(6, 129)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(61, 13)
        Me.Label161.TabIndex = 9
        Me.Label161.Text = "VREG[3:0]:"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(21, 111)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(46, 13)
        Me.Label160.TabIndex = 8
        Me.Label160.Text = "BG[5:0]:"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(14, 93)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(53, 13)
        Me.Label159.TabIndex = 7
        Me.Label159.Text = "TSD[1:0]:"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(14, 75)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(53, 13)
        Me.Label158.TabIndex = 6
        Me.Label158.Text = "OSC[4:0]:"
        '
        'lblOTPDataRegister2_400
        '
        Me.lblOTPDataRegister2_400.AutoSize = True
        Me.lblOTPDataRegister2_400.Location = New System.Drawing.Point(131, 48)
        Me.lblOTPDataRegister2_400.Name = "lblOTPDataRegister2_400"
        Me.lblOTPDataRegister2_400.Size = New System.Drawing.Size(16, 13)
        Me.lblOTPDataRegister2_400.TabIndex = 5
        Me.lblOTPDataRegister2_400.Text = "..."
        '
        'lblOTPDataRegister1_400
        '
        Me.lblOTPDataRegister1_400.AutoSize = True
        Me.lblOTPDataRegister1_400.Location = New System.Drawing.Point(131, 32)
        Me.lblOTPDataRegister1_400.Name = "lblOTPDataRegister1_400"
        Me.lblOTPDataRegister1_400.Size = New System.Drawing.Size(16, 13)
        Me.lblOTPDataRegister1_400.TabIndex = 4
        Me.lblOTPDataRegister1_400.Text = "..."
        '
        'lblOTPDataRegister0_400
        '
        Me.lblOTPDataRegister0_400.AutoSize = True
        Me.lblOTPDataRegister0_400.Location = New System.Drawing.Point(131, 16)
        Me.lblOTPDataRegister0_400.Name = "lblOTPDataRegister0_400"
        Me.lblOTPDataRegister0_400.Size = New System.Drawing.Size(16, 13)
        Me.lblOTPDataRegister0_400.TabIndex = 3
        Me.lblOTPDataRegister0_400.Text = "..."
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(16, 48)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(109, 13)
        Me.Label157.TabIndex = 2
        Me.Label157.Text = "OTP Data Register 2:"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(16, 32)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(109, 13)
        Me.Label156.TabIndex = 1
        Me.Label156.Text = "OTP Data Register 1:"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(16, 16)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(109, 13)
        Me.Label155.TabIndex = 0
        Me.Label155.Text = "OTP Data Register 0:"
        '
        'grpLoadOTP_400
        '
        Me.grpLoadOTP_400.Controls.Add(Me.lnkZapOTPHelp_400)
        Me.grpLoadOTP_400.Controls.Add(Me.lnkLoadOTPHelp_400)
        Me.grpLoadOTP_400.Controls.Add(Me.btnZapOTP_400)
        Me.grpLoadOTP_400.Controls.Add(Me.btnLoadOTP_400)
        Me.grpLoadOTP_400.Controls.Add(Me.cmbLOCKBT_400)
        Me.grpLoadOTP_400.Controls.Add(Me.cmbVREG_400)
        Me.grpLoadOTP_400.Controls.Add(Me.cmbBG_400)
        Me.grpLoadOTP_400.Controls.Add(Me.cmbTSD_400)
        Me.grpLoadOTP_400.Controls.Add(Me.cmbOSC_400)
        Me.grpLoadOTP_400.Controls.Add(Me.Label153)
        Me.grpLoadOTP_400.Controls.Add(Me.Label152)
        Me.grpLoadOTP_400.Controls.Add(Me.Label151)
        Me.grpLoadOTP_400.Controls.Add(Me.Label150)
        Me.grpLoadOTP_400.Controls.Add(Me.Label149)
        Me.grpLoadOTP_400.Location = New System.Drawing.Point(8, 3)
        Me.grpLoadOTP_400.Name = "grpLoadOTP_400"
        Me.grpLoadOTP_400.Size = New System.Drawing.Size(220, 222)
        Me.grpLoadOTP_400.TabIndex = 0
        Me.grpLoadOTP_400.TabStop = False
        Me.grpLoadOTP_400.Text = "Load/Zap OTP Memory"
        '
        'lnkZapOTPHelp_400
        '
        Me.lnkZapOTPHelp_400.AutoSize = True
        Me.lnkZapOTPHelp_400.Location = New System.Drawing.Point(6, 194)
        Me.lnkZapOTPHelp_400.Name = "lnkZapOTPHelp_400"
        Me.lnkZapOTPHelp_400.Size = New System.Drawing.Size(50, 13)
        Me.lnkZapOTPHelp_400.TabIndex = 13
        Me.lnkZapOTPHelp_400.TabStop = True
        Me.lnkZapOTPHelp_400.Text = "Help Me!"
        '
        'lnkLoadOTPHelp_400
        '
        Me.lnkLoadOTPHelp_400.AutoSize = True
        Me.lnkLoadOTPHelp_400.Location = New System.Drawing.Point(6, 161)
        Me.lnkLoadOTPHelp_400.Name = "lnkLoadOTPHelp_400"
        Me.lnkLoadOTPHelp_400.Size = New System.Drawing.Size(50, 13)
        Me.lnkLoadOTPHelp_400.TabIndex = 12
        Me.lnkLoadOTPHelp_400.TabStop = True
        Me.lnkLoadOTPHelp_400.Text = "Help Me!"
        '
        'btnZapOTP_400
        '
        Me.btnZapOTP_400.Location = New System.Drawing.Point(114, 187)
        Me.btnZapOTP_400.Name = "btnZapOTP_400"
        Me.btnZapOTP_400.Size = New System.Drawing.Size(100, 27)
        Me.btnZapOTP_400.TabIndex = 11
        Me.btnZapOTP_400.Text = "Zap OTP"
        Me.btnZapOTP_400.UseVisualStyleBackColor = True
        '
        'btnLoadOTP_400
        '
        Me.btnLoadOTP_400.Location = New System.Drawing.Point(114, 154)
    End Sub
End Class
