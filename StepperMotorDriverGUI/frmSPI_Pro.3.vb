Option Explicit On

Imports System.Windows.Forms

Partial Public Class frmSPI_Pro
    Inherits System.Windows.Forms.Form

    Implements Interfaces.IHost  ' Implement the IHost interface.

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Me.tlpPDRV3.SetToolTip(Me.lnkPDRV3ReadHelp, "Click here to get help on reading Pre-Driver Control Register 3 (PDRV3).")
        Me.btnPDRV3Read.Location = New System.Drawing.Point(131, 120)
        Me.btnPDRV3Read.Name = "btnPDRV3Read"
        Me.btnPDRV3Read.Size = New System.Drawing.Size(100, 27)
        Me.btnPDRV3Read.TabIndex = 10
        Me.btnPDRV3Read.Text = "Read PDRV3"
        Me.tlpPDRV3.SetToolTip(Me.btnPDRV3Read, "Click here to read Pre-Driver Control Register 3 (PDRV3).")
        Me.btnPDRV3Read.UseVisualStyleBackColor = True
        Me.lblBOT_ION2_Lsb_Hex.AutoSize = True
        Me.lblBOT_ION2_Lsb_Hex.Location = New System.Drawing.Point(122, 101)
        Me.lblBOT_ION2_Lsb_Hex.Name = "lblBOT_ION2_Lsb_Hex"
        Me.lblBOT_ION2_Lsb_Hex.Size = New System.Drawing.Size(16, 13)
        Me.lblBOT_ION2_Lsb_Hex.TabIndex = 9
        Me.lblBOT_ION2_Lsb_Hex.Text = "..."
        Me.tlpPDRV3.SetToolTip(Me.lblBOT_ION2_Lsb_Hex, "The current source value (LSB) to charge bottom side (external) MOSFET during time" & _
                " t2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hexadecimal notation)")
        Me.lblBOT_ION2_Lsb.AutoSize = True
        Me.lblBOT_ION2_Lsb.Location = New System.Drawing.Point(122, 88)
        Me.lblBOT_ION2_Lsb.Name = "lblBOT_ION2_Lsb"
        Me.lblBOT_ION2_Lsb.Size = New System.Drawing.Size(16, 13)
        Me.lblBOT_ION2_Lsb.TabIndex = 8
        Me.lblBOT_ION2_Lsb.Text = "..."
        Me.tlpPDRV3.SetToolTip(Me.lblBOT_ION2_Lsb, "The current source value (LSB) to charge bottom side (external) MOSFET during time" & _
                " t2.")
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(32, 88)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(84, 13)
        Me.Label95.TabIndex = 7
        Me.Label95.Text = "BOT_ION2[2:0]:"
        Me.tlpPDRV3.SetToolTip(Me.Label95, "Displays the current source value (LSB) to charge bottom side (external) MOSFET d" & _
                "uring time t2.")
        Me.lblBOT_ION2_Msb_Hex.AutoSize = True
        Me.lblBOT_ION2_Msb_Hex.Location = New System.Drawing.Point(122, 70)
        Me.lblBOT_ION2_Msb_Hex.Name = "lblBOT_ION2_Msb_Hex"
        Me.lblBOT_ION2_Msb_Hex.Size = New System.Drawing.Size(16, 13)
        Me.lblBOT_ION2_Msb_Hex.TabIndex = 6
        Me.lblBOT_ION2_Msb_Hex.Text = "..."
        Me.tlpPDRV3.SetToolTip(Me.lblBOT_ION2_Msb_Hex, "The current source value (MSB) to charge bottom side (external) MOSFET during time" & _
                " t2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hexadecimal notation)")
        Me.lblBOT_ION2_Msb.AutoSize = True
        Me.lblBOT_ION2_Msb.Location = New System.Drawing.Point(122, 57)
        Me.lblBOT_ION2_Msb.Name = "lblBOT_ION2_Msb"
        Me.lblBOT_ION2_Msb.Size = New System.Drawing.Size(16, 13)
        Me.lblBOT_ION2_Msb.TabIndex = 5
        Me.lblBOT_ION2_Msb.Text = "..."
        Me.tlpPDRV3.SetToolTip(Me.lblBOT_ION2_Msb, "The current source value (MSB) to charge bottom side (external) MOSFET during time" & _
                " t2.")
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(32, 57)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(84, 13)
        Me.Label94.TabIndex = 4
        Me.Label94.Text = "BOT_ION2[6:3]:"
        Me.tlpPDRV3.SetToolTip(Me.Label94, "Displays the current source value (MSB) to charge bottom side (external) MOSFET d" & _
                "uring time t2.")
        Me.lblBOT_ION2.AutoSize = True
        Me.lblBOT_ION2.Location = New System.Drawing.Point(122, 39)
        Me.lblBOT_ION2.Name = "lblBOT_ION2"
        Me.lblBOT_ION2.Size = New System.Drawing.Size(16, 13)
        Me.lblBOT_ION2.TabIndex = 3
        Me.lblBOT_ION2.Text = "..."
        Me.tlpPDRV3.SetToolTip(Me.lblBOT_ION2, "The current source value to charge bottom side (external) MOSFET during time t2.")
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(32, 39)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(63, 13)
        Me.Label93.TabIndex = 2
        Me.Label93.Text = "BOT_ION2:"
        Me.tlpPDRV3.SetToolTip(Me.Label93, "Displays the current source value to charge bottom side (external) MOSFET during" & _
                " time t2.")
        Me.lblPDRV3Read.AutoSize = True
        Me.lblPDRV3Read.Location = New System.Drawing.Point(168, 18)
        Me.lblPDRV3Read.Name = "lblPDRV3Read"
        Me.lblPDRV3Read.Size = New System.Drawing.Size(16, 13)
        Me.lblPDRV3Read.TabIndex = 1
        Me.lblPDRV3Read.Text = "..."
        Me.tlpPDRV3.SetToolTip(Me.lblPDRV3Read, "Displays the data of Pre-Driver Control Register 3 (PDRV3)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is located" & _
                " at address &H0C." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data is given in hexadecimal notation." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press th" & _
                "e ""Read PDRV3"" button for the current data.")
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(26, 18)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(136, 13)
        Me.Label92.TabIndex = 0
        Me.Label92.Text = "Register Data (Addr &&H0C):"
        Me.tlpPDRV3.SetToolTip(Me.Label92, "Displays the data of Pre-Driver Control Register 3 (PDRV3)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is located" & _
                " at address &H0C." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read PDRV3"" button for the current data.")
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(0, 211)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(237, 5)
        Me.Panel12.TabIndex = 1
        Me.pnlPDRV3Set.Controls.Add(Me.grpPDRV3Set)
        Me.pnlPDRV3Set.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPDRV3Set.Location = New System.Drawing.Point(0, 0)
        Me.pnlPDRV3Set.Name = "pnlPDRV3Set"
        Me.pnlPDRV3Set.Size = New System.Drawing.Size(237, 211)
        Me.pnlPDRV3Set.TabIndex = 0
        Me.grpPDRV3Set.Controls.Add(Me.lnkPDRV3SetHelp)
        Me.grpPDRV3Set.Controls.Add(Me.btnPDRV3Set)
        Me.grpPDRV3Set.Controls.Add(Me.grpPDRV3)
        Me.grpPDRV3Set.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPDRV3Set.Location = New System.Drawing.Point(0, 0)
        Me.grpPDRV3Set.Name = "grpPDRV3Set"
        Me.grpPDRV3Set.Size = New System.Drawing.Size(237, 211)
        Me.grpPDRV3Set.TabIndex = 0
        Me.grpPDRV3Set.TabStop = False
        Me.grpPDRV3Set.Text = "Set Pre-Driver Control Register 3 (PDRV3)"
        Me.lnkPDRV3SetHelp.AutoSize = True
        Me.lnkPDRV3SetHelp.Location = New System.Drawing.Point(7, 183)
        Me.lnkPDRV3SetHelp.Name = "lnkPDRV3SetHelp"
        Me.lnkPDRV3SetHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkPDRV3SetHelp.TabIndex = 2
        Me.lnkPDRV3SetHelp.TabStop = True
        Me.lnkPDRV3SetHelp.Text = "Help Me!"
        Me.tlpPDRV3.SetToolTip(Me.lnkPDRV3SetHelp, "Click here to get help on setting Pre-Driver Control Register 3 (PDRV3).")
        Me.btnPDRV3Set.Location = New System.Drawing.Point(131, 176)
        Me.btnPDRV3Set.Name = "btnPDRV3Set"
        Me.btnPDRV3Set.Size = New System.Drawing.Size(100, 27)
        Me.btnPDRV3Set.TabIndex = 1
        Me.btnPDRV3Set.Text = "Set PDRV3"
        Me.tlpPDRV3.SetToolTip(Me.btnPDRV3Set, "Click here to set Pre-Driver Control Register 3 (PDRV3).")
        Me.btnPDRV3Set.UseVisualStyleBackColor = True
        Me.grpPDRV3.Controls.Add(Me.Label91)
        Me.grpPDRV3.Controls.Add(Me.Label90)
        Me.grpPDRV3.Controls.Add(Me.Label89)
        Me.grpPDRV3.Controls.Add(Me.cmbBOT_ION2_Lsb_Hex)
        Me.grpPDRV3.Controls.Add(Me.cmbBOT_ION2_Lsb)
        Me.grpPDRV3.Controls.Add(Me.cmbBOT_ION2_Msb_Hex)
        Me.grpPDRV3.Controls.Add(Me.cmbBOT_ION2_Msb)
        Me.grpPDRV3.Controls.Add(Me.cmbBOT_ION2)
        Me.grpPDRV3.Controls.Add(Me.Label88)
        Me.grpPDRV3.Controls.Add(Me.Label87)
        Me.grpPDRV3.Controls.Add(Me.Label86)
        Me.grpPDRV3.Location = New System.Drawing.Point(6, 19)
        Me.grpPDRV3.Name = "grpPDRV3"
        Me.grpPDRV3.Size = New System.Drawing.Size(225, 151)
        Me.grpPDRV3.TabIndex = 0
        Me.grpPDRV3.TabStop = False
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(178, 97)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(28, 13)
        Me.Label91.TabIndex = 10
        Me.Label91.Text = "[mA]"
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(178, 43)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(28, 13)
        Me.Label90.TabIndex = 9
        Me.Label90.Text = "[mA]"
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(178, 16)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(28, 13)
        Me.Label89.TabIndex = 8
        Me.Label89.Text = "[mA]"
        Me.cmbBOT_ION2_Lsb_Hex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBOT_ION2_Lsb_Hex.FormattingEnabled = True
        Me.cmbBOT_ION2_Lsb_Hex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03", "&H04", "&H05", "&H06", "&H07"})
        Me.cmbBOT_ION2_Lsb_Hex.Location = New System.Drawing.Point(112, 121)
        Me.cmbBOT_ION2_Lsb_Hex.Name = "cmbBOT_ION2_Lsb_Hex"
        Me.cmbBOT_ION2_Lsb_Hex.Size = New System.Drawing.Size(60, 21)
        Me.cmbBOT_ION2_Lsb_Hex.TabIndex = 7
        Me.tlpPDRV3.SetToolTip(Me.cmbBOT_ION2_Lsb_Hex, "Change the current source (LSB) to charge bottom side (external) MOSFET during tim" & _
                "e t2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hexadecimal notation)")
        Me.cmbBOT_ION2_Lsb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBOT_ION2_Lsb.FormattingEnabled = True
        Me.cmbBOT_ION2_Lsb.Items.AddRange(New Object() {"0.25", "0.5", "0.75", "1", "1.25", "1.5", "1.75", "2"})
        Me.cmbBOT_ION2_Lsb.Location = New System.Drawing.Point(112, 94)
        Me.cmbBOT_ION2_Lsb.Name = "cmbBOT_ION2_Lsb"
        Me.cmbBOT_ION2_Lsb.Size = New System.Drawing.Size(60, 21)
        Me.cmbBOT_ION2_Lsb.TabIndex = 6
        Me.tlpPDRV3.SetToolTip(Me.cmbBOT_ION2_Lsb, "Change the current source (LSB) to charge bottom side (external) MOSFET during tim" & _
                "e t2.")
        Me.cmbBOT_ION2_Msb_Hex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBOT_ION2_Msb_Hex.FormattingEnabled = True
        Me.cmbBOT_ION2_Msb_Hex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03", "&H04", "&H05", "&H06", "&H07", "&H08", "&H09", "&H0A", "&H0B", "&H0C", "&H0D", "&H0E", "&H0F"})
        Me.cmbBOT_ION2_Msb_Hex.Location = New System.Drawing.Point(112, 67)
        Me.cmbBOT_ION2_Msb_Hex.Name = "cmbBOT_ION2_Msb_Hex"
        Me.cmbBOT_ION2_Msb_Hex.Size = New System.Drawing.Size(60, 21)
        Me.cmbBOT_ION2_Msb_Hex.TabIndex = 5
        Me.tlpPDRV3.SetToolTip(Me.cmbBOT_ION2_Msb_Hex, "Change the current source (MSB) to charge bottom side (external) MOSFET during tim" & _
                "e t2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hexadecimal notation)")
        Me.cmbBOT_ION2_Msb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBOT_ION2_Msb.FormattingEnabled = True
        Me.cmbBOT_ION2_Msb.Items.AddRange(New Object() {"1", "3", "5", "7", "9", "11", "13", "15", "17", "19", "21", "23", "25", "27", "29", "31"})
        Me.cmbBOT_ION2_Msb.Location = New System.Drawing.Point(112, 40)
        Me.cmbBOT_ION2_Msb.Name = "cmbBOT_ION2_Msb"
        Me.cmbBOT_ION2_Msb.Size = New System.Drawing.Size(60, 21)
        Me.cmbBOT_ION2_Msb.TabIndex = 4
        Me.tlpPDRV3.SetToolTip(Me.cmbBOT_ION2_Msb, "Change the current source (MSB) to charge bottom side (external) MOSFET during tim" & _
                "e t2.")
        Me.cmbBOT_ION2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBOT_ION2.FormattingEnabled = True
        Me.cmbBOT_ION2.Location = New System.Drawing.Point(112, 13)
        Me.cmbBOT_ION2.Name = "cmbBOT_ION2"
        Me.cmbBOT_ION2.Size = New System.Drawing.Size(60, 21)
        Me.cmbBOT_ION2.TabIndex = 3
        Me.tlpPDRV3.SetToolTip(Me.cmbBOT_ION2, "Change the current source to charge bottom side (external) MOSFET during time t2." & _
                "")
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(22, 97)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(84, 13)
        Me.Label88.TabIndex = 2
        Me.Label88.Text = "BOT_ION2[2:0]:"
        Me.tlpPDRV3.SetToolTip(Me.Label88, "Set the current source (LSB) to charge bottom side (external) MOSFET during time " & _
                "t2.")
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(22, 43)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(84, 13)
        Me.Label87.TabIndex = 1
        Me.Label87.Text = "BOT_ION2[6:3]:"
        Me.tlpPDRV3.SetToolTip(Me.Label87, "Set the current source (MSB) to charge bottom side (external) MOSFET during time " & _
                "t2.")
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(22, 16)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(63, 13)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "BOT_ION2:"
        Me.tlpPDRV3.SetToolTip(Me.Label86, "Set the current source to charge bottom side (external) MOSFET during time t2.")
        Me.pnlPDRV2.Controls.Add(Me.pnlPDRV2Read)
        Me.pnlPDRV2.Controls.Add(Me.Panel10)
        Me.pnlPDRV2.Controls.Add(Me.pnlPDRV2Set)
        Me.pnlPDRV2.Location = New System.Drawing.Point(489, 3)
        Me.pnlPDRV2.Name = "pnlPDRV2"
        Me.pnlPDRV2.Size = New System.Drawing.Size(237, 371)
        Me.pnlPDRV2.TabIndex = 2
        Me.pnlPDRV2Read.Controls.Add(Me.grpPDRV2Read)
        Me.pnlPDRV2Read.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPDRV2Read.Location = New System.Drawing.Point(0, 216)
        Me.pnlPDRV2Read.Name = "pnlPDRV2Read"
        Me.pnlPDRV2Read.Size = New System.Drawing.Size(237, 155)
        Me.pnlPDRV2Read.TabIndex = 2
        Me.grpPDRV2Read.Controls.Add(Me.lnkPDRV2ReadHelp)
        Me.grpPDRV2Read.Controls.Add(Me.btnPDRV2Read)
        Me.grpPDRV2Read.Controls.Add(Me.lblBOT_ION1_Lsb_Hex)
        Me.grpPDRV2Read.Controls.Add(Me.lblBOT_ION1_Lsb)
        Me.grpPDRV2Read.Controls.Add(Me.Label85)
        Me.grpPDRV2Read.Controls.Add(Me.lblBOT_ION1_Msb_Hex)
        Me.grpPDRV2Read.Controls.Add(Me.lblBOT_ION1_Msb)
        Me.grpPDRV2Read.Controls.Add(Me.Label84)
        Me.grpPDRV2Read.Controls.Add(Me.lblBOT_ION1)
        Me.grpPDRV2Read.Controls.Add(Me.Label83)
        Me.grpPDRV2Read.Controls.Add(Me.lblPDRV2Read)
        Me.grpPDRV2Read.Controls.Add(Me.Label82)
        Me.grpPDRV2Read.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPDRV2Read.Location = New System.Drawing.Point(0, 0)
        Me.grpPDRV2Read.Name = "grpPDRV2Read"
        Me.grpPDRV2Read.Size = New System.Drawing.Size(237, 155)
        Me.grpPDRV2Read.TabIndex = 0
        Me.grpPDRV2Read.TabStop = False
        Me.grpPDRV2Read.Text = "Read Pre-Driver Control Register 2 (PDRV2)"
        Me.lnkPDRV2ReadHelp.AutoSize = True
        Me.lnkPDRV2ReadHelp.Location = New System.Drawing.Point(7, 127)
        Me.lnkPDRV2ReadHelp.Name = "lnkPDRV2ReadHelp"
        Me.lnkPDRV2ReadHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkPDRV2ReadHelp.TabIndex = 11
        Me.lnkPDRV2ReadHelp.TabStop = True
        Me.lnkPDRV2ReadHelp.Text = "Help Me!"
        Me.tlpPDRV2.SetToolTip(Me.lnkPDRV2ReadHelp, "Click here to get help on reading Pre-Driver Control Register 2 (PDRV2).")
        Me.btnPDRV2Read.Location = New System.Drawing.Point(131, 120)
        Me.btnPDRV2Read.Name = "btnPDRV2Read"
        Me.btnPDRV2Read.Size = New System.Drawing.Size(100, 27)
        Me.btnPDRV2Read.TabIndex = 10
        Me.btnPDRV2Read.Text = "Read PDRV2"
        Me.tlpPDRV2.SetToolTip(Me.btnPDRV2Read, "Click here to read Pre-Driver Control Register 2 (PDRV2).")
        Me.btnPDRV2Read.UseVisualStyleBackColor = True
        Me.lblBOT_ION1_Lsb_Hex.AutoSize = True
        Me.lblBOT_ION1_Lsb_Hex.Location = New System.Drawing.Point(122, 101)
        Me.lblBOT_ION1_Lsb_Hex.Name = "lblBOT_ION1_Lsb_Hex"
        Me.lblBOT_ION1_Lsb_Hex.Size = New System.Drawing.Size(16, 13)
        Me.lblBOT_ION1_Lsb_Hex.TabIndex = 9
        Me.lblBOT_ION1_Lsb_Hex.Text = "..."
        Me.tlpPDRV2.SetToolTip(Me.lblBOT_ION1_Lsb_Hex, "The current source value (LSB) to charge bottom side (external) MOSFET during time" & _
                " t1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hexadecimal notation)")
        Me.lblBOT_ION1_Lsb.AutoSize = True
        Me.lblBOT_ION1_Lsb.Location = New System.Drawing.Point(122, 88)
        Me.lblBOT_ION1_Lsb.Name = "lblBOT_ION1_Lsb"
        Me.lblBOT_ION1_Lsb.Size = New System.Drawing.Size(16, 13)
        Me.lblBOT_ION1_Lsb.TabIndex = 8
        Me.lblBOT_ION1_Lsb.Text = "..."
        Me.tlpPDRV2.SetToolTip(Me.lblBOT_ION1_Lsb, "The current source value (LSB) to charge bottom side (external) MOSFET during time" & _
                " t1.")
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(32, 88)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(84, 13)
        Me.Label85.TabIndex = 7
        Me.Label85.Text = "BOT_ION1[2:0]:"
        Me.tlpPDRV2.SetToolTip(Me.Label85, "Displays the current source value (LSB) to charge bottom side (external) MOSFET d" & _
                "uring time t1.")
        Me.lblBOT_ION1_Msb_Hex.AutoSize = True
        Me.lblBOT_ION1_Msb_Hex.Location = New System.Drawing.Point(122, 70)
        Me.lblBOT_ION1_Msb_Hex.Name = "lblBOT_ION1_Msb_Hex"
        Me.lblBOT_ION1_Msb_Hex.Size = New System.Drawing.Size(16, 13)
        Me.lblBOT_ION1_Msb_Hex.TabIndex = 6
        Me.lblBOT_ION1_Msb_Hex.Text = "..."
        Me.tlpPDRV2.SetToolTip(Me.lblBOT_ION1_Msb_Hex, "The current source value (MSB) to charge bottom side (external) MOSFET during time" & _
                " t1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hexadecimal notation)")
        Me.lblBOT_ION1_Msb.AutoSize = True
        Me.lblBOT_ION1_Msb.Location = New System.Drawing.Point(122, 57)
        Me.lblBOT_ION1_Msb.Name = "lblBOT_ION1_Msb"
        Me.lblBOT_ION1_Msb.Size = New System.Drawing.Size(16, 13)
        Me.lblBOT_ION1_Msb.TabIndex = 5
        Me.lblBOT_ION1_Msb.Text = "..."
        Me.tlpPDRV2.SetToolTip(Me.lblBOT_ION1_Msb, "The current source value (MSB) to charge bottom side (external) MOSFET during time" & _
                " t1.")
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(32, 57)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(84, 13)
        Me.Label84.TabIndex = 4
        Me.Label84.Text = "BOT_ION1[6:3]:"
        Me.tlpPDRV2.SetToolTip(Me.Label84, "Displays the current source value (MSB) to charge bottom side (external) MOSFET d" & _
                "uring time t1.")
        Me.lblBOT_ION1.AutoSize = True
        Me.lblBOT_ION1.Location = New System.Drawing.Point(122, 39)
        Me.lblBOT_ION1.Name = "lblBOT_ION1"
        Me.lblBOT_ION1.Size = New System.Drawing.Size(16, 13)
        Me.lblBOT_ION1.TabIndex = 3
        Me.lblBOT_ION1.Text = "..."
        Me.tlpPDRV2.SetToolTip(Me.lblBOT_ION1, "The current source value to charge bottom side (external) MOSFET during time t1.")
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(32, 39)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(63, 13)
        Me.Label83.TabIndex = 2
        Me.Label83.Text = "BOT_ION1:"
        Me.tlpPDRV2.SetToolTip(Me.Label83, "Displays the current source value to charge bottom side (external) MOSFET during" & _
                " time t1.")
        Me.lblPDRV2Read.AutoSize = True
        Me.lblPDRV2Read.Location = New System.Drawing.Point(163, 18)
        Me.lblPDRV2Read.Name = "lblPDRV2Read"
        Me.lblPDRV2Read.Size = New System.Drawing.Size(16, 13)
        Me.lblPDRV2Read.TabIndex = 1
        Me.lblPDRV2Read.Text = "..."
        Me.tlpPDRV2.SetToolTip(Me.lblPDRV2Read, "Displays the data of Pre-Driver Control Register 2 (PDRV2)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is located" & _
                " at address &H0B." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data is given in hexadecimal notation." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press th" & _
                "e ""Read PDRV2"" button for the current data.")
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(26, 18)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(136, 13)
        Me.Label82.TabIndex = 0
        Me.Label82.Text = "Register Data (Addr &&H0B):"
        Me.tlpPDRV2.SetToolTip(Me.Label82, "Displays the data of Pre-Driver Control Register 2 (PDRV2)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is located" & _
                " at address &H0B." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read PDRV2"" button for the current data.")
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 211)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(237, 5)
        Me.Panel10.TabIndex = 1
        Me.pnlPDRV2Set.Controls.Add(Me.grpPDRV2Set)
        Me.pnlPDRV2Set.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPDRV2Set.Location = New System.Drawing.Point(0, 0)
        Me.pnlPDRV2Set.Name = "pnlPDRV2Set"
        Me.pnlPDRV2Set.Size = New System.Drawing.Size(237, 211)
        Me.pnlPDRV2Set.TabIndex = 0
        Me.grpPDRV2Set.Controls.Add(Me.lnkPDRV2SetHelp)
        Me.grpPDRV2Set.Controls.Add(Me.btnPDRV2Set)
        Me.grpPDRV2Set.Controls.Add(Me.grpPDRV2)
        Me.grpPDRV2Set.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPDRV2Set.Location = New System.Drawing.Point(0, 0)
        Me.grpPDRV2Set.Name = "grpPDRV2Set"
        Me.grpPDRV2Set.Size = New System.Drawing.Size(237, 211)
        Me.grpPDRV2Set.TabIndex = 0
        Me.grpPDRV2Set.TabStop = False
        Me.grpPDRV2Set.Text = "Set Pre-Driver Control Register 2 (PDRV2)"
        Me.lnkPDRV2SetHelp.AutoSize = True
        Me.lnkPDRV2SetHelp.Location = New System.Drawing.Point(7, 183)
        Me.lnkPDRV2SetHelp.Name = "lnkPDRV2SetHelp"
        Me.lnkPDRV2SetHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkPDRV2SetHelp.TabIndex = 2
        Me.lnkPDRV2SetHelp.TabStop = True
        Me.lnkPDRV2SetHelp.Text = "Help Me!"
        Me.tlpPDRV2.SetToolTip(Me.lnkPDRV2SetHelp, "Click here to get help on setting Pre-Driver Control Register 2 (PDRV2).")
        Me.btnPDRV2Set.Location = New System.Drawing.Point(131, 176)
        Me.btnPDRV2Set.Name = "btnPDRV2Set"
        Me.btnPDRV2Set.Size = New System.Drawing.Size(100, 27)
        Me.btnPDRV2Set.TabIndex = 1
        Me.btnPDRV2Set.Text = "Set PDRV2"
        Me.tlpPDRV2.SetToolTip(Me.btnPDRV2Set, "Click here to set Pre-Driver Control Register 2 (PDRV2).")
        Me.btnPDRV2Set.UseVisualStyleBackColor = True
        Me.grpPDRV2.Controls.Add(Me.Label81)
        Me.grpPDRV2.Controls.Add(Me.Label80)
        Me.grpPDRV2.Controls.Add(Me.Label79)
        Me.grpPDRV2.Controls.Add(Me.cmbBOT_ION1_Lsb_Hex)
        Me.grpPDRV2.Controls.Add(Me.cmbBOT_ION1_Lsb)
        Me.grpPDRV2.Controls.Add(Me.Label78)
        Me.grpPDRV2.Controls.Add(Me.cmbBOT_ION1_Msb_Hex)
        Me.grpPDRV2.Controls.Add(Me.cmbBOT_ION1_Msb)
        Me.grpPDRV2.Controls.Add(Me.Label77)
        Me.grpPDRV2.Controls.Add(Me.cmbBOT_ION1)
        Me.grpPDRV2.Controls.Add(Me.Label76)
        Me.grpPDRV2.Location = New System.Drawing.Point(6, 19)
        Me.grpPDRV2.Name = "grpPDRV2"
        Me.grpPDRV2.Size = New System.Drawing.Size(225, 151)
        Me.grpPDRV2.TabIndex = 0
        Me.grpPDRV2.TabStop = False
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(175, 97)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(28, 13)
        Me.Label81.TabIndex = 10
        Me.Label81.Text = "[mA]"
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(174, 43)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(28, 13)
        Me.Label80.TabIndex = 9
        Me.Label80.Text = "[mA]"
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(175, 16)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(28, 13)
        Me.Label79.TabIndex = 8
        Me.Label79.Text = "[mA]"
        Me.cmbBOT_ION1_Lsb_Hex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBOT_ION1_Lsb_Hex.FormattingEnabled = True
        Me.cmbBOT_ION1_Lsb_Hex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03", "&H04", "&H05", "&H06", "&H07"})
        Me.cmbBOT_ION1_Lsb_Hex.Location = New System.Drawing.Point(109, 121)
        Me.cmbBOT_ION1_Lsb_Hex.Name = "cmbBOT_ION1_Lsb_Hex"
        Me.cmbBOT_ION1_Lsb_Hex.Size = New System.Drawing.Size(60, 21)
        Me.cmbBOT_ION1_Lsb_Hex.TabIndex = 7
        Me.tlpPDRV2.SetToolTip(Me.cmbBOT_ION1_Lsb_Hex, "Change the current source (LSB) to charge bottom side (external) MOSFET during tim" & _
                "e t1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hexadecimal notation)")
        Me.cmbBOT_ION1_Lsb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBOT_ION1_Lsb.FormattingEnabled = True
        Me.cmbBOT_ION1_Lsb.Items.AddRange(New Object() {"0.25", "0.5", "0.75", "1", "1.25", "1.5", "1.75", "2"})
        Me.cmbBOT_ION1_Lsb.Location = New System.Drawing.Point(109, 94)
        Me.cmbBOT_ION1_Lsb.Name = "cmbBOT_ION1_Lsb"
        Me.cmbBOT_ION1_Lsb.Size = New System.Drawing.Size(60, 21)
        Me.cmbBOT_ION1_Lsb.TabIndex = 6
        Me.tlpPDRV2.SetToolTip(Me.cmbBOT_ION1_Lsb, "Change the current source (LSB) to charge bottom side (external) MOSFET during tim" & _
                "e t1.")
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(19, 97)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(84, 13)
        Me.Label78.TabIndex = 5
        Me.Label78.Text = "BOT_ION1[2:0]:"
        Me.tlpPDRV2.SetToolTip(Me.Label78, "Set the current source (LSB) to charge bottom side (external) MOSFET during time " & _
                "t1.")
        Me.cmbBOT_ION1_Msb_Hex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBOT_ION1_Msb_Hex.FormattingEnabled = True
        Me.cmbBOT_ION1_Msb_Hex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03", "&H04", "&H05", "&H06", "&H07", "&H08", "&H09", "&H0A", "&H0B", "&H0C", "&H0D", "&H0E", "&H0F"})
        Me.cmbBOT_ION1_Msb_Hex.Location = New System.Drawing.Point(109, 67)
        Me.cmbBOT_ION1_Msb_Hex.Name = "cmbBOT_ION1_Msb_Hex"
        Me.cmbBOT_ION1_Msb_Hex.Size = New System.Drawing.Size(60, 21)
        Me.cmbBOT_ION1_Msb_Hex.TabIndex = 4
        Me.tlpPDRV2.SetToolTip(Me.cmbBOT_ION1_Msb_Hex, "Change the current source (MSB) to charge bottom side (external) MOSFET during tim" & _
                "e t1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hexadecimal notation)")
        Me.cmbBOT_ION1_Msb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBOT_ION1_Msb.FormattingEnabled = True
        Me.cmbBOT_ION1_Msb.Items.AddRange(New Object() {"1", "3", "5", "7", "9", "11", "13", "15", "17", "19", "21", "23", "25", "27", "29", "31"})
        Me.cmbBOT_ION1_Msb.Location = New System.Drawing.Point(109, 40)
        Me.cmbBOT_ION1_Msb.Name = "cmbBOT_ION1_Msb"
        Me.cmbBOT_ION1_Msb.Size = New System.Drawing.Size(60, 21)
        Me.cmbBOT_ION1_Msb.TabIndex = 3
        Me.tlpPDRV2.SetToolTip(Me.cmbBOT_ION1_Msb, "Change the current source (MSB) to charge bottom side (external) MOSFET during tim" & _
                "e t1.")
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(19, 43)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(84, 13)
        Me.Label77.TabIndex = 2
        Me.Label77.Text = "BOT_ION1[6:3]:"
        Me.tlpPDRV2.SetToolTip(Me.Label77, "Set the current source (MSB) to charge bottom side (external) MOSFET during time " & _
                "t1.")
        Me.cmbBOT_ION1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBOT_ION1.FormattingEnabled = True
        Me.cmbBOT_ION1.Location = New System.Drawing.Point(109, 13)
        Me.cmbBOT_ION1.Name = "cmbBOT_ION1"
        Me.cmbBOT_ION1.Size = New System.Drawing.Size(60, 21)
        Me.cmbBOT_ION1.TabIndex = 1
        Me.tlpPDRV2.SetToolTip(Me.cmbBOT_ION1, "Change the current source to charge bottom side (external) MOSFET during time t1." & _
                "")
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(19, 16)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(63, 13)
        Me.Label76.TabIndex = 0
        Me.Label76.Text = "BOT_ION1:"
        Me.tlpPDRV2.SetToolTip(Me.Label76, "Set the current source to charge bottom side (external) MOSFET during time t1.")
        Me.pnlPDRV1.Controls.Add(Me.pnlPDRV1Read)
        Me.pnlPDRV1.Controls.Add(Me.Panel9)
        Me.pnlPDRV1.Controls.Add(Me.pnlPDRV1Set)
        Me.pnlPDRV1.Location = New System.Drawing.Point(246, 3)
        Me.pnlPDRV1.Name = "pnlPDRV1"
        Me.pnlPDRV1.Size = New System.Drawing.Size(237, 371)
        Me.pnlPDRV1.TabIndex = 1
        Me.pnlPDRV1Read.Controls.Add(Me.grpPDRV1Read)
        Me.pnlPDRV1Read.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPDRV1Read.Location = New System.Drawing.Point(0, 216)
        Me.pnlPDRV1Read.Name = "pnlPDRV1Read"
        Me.pnlPDRV1Read.Size = New System.Drawing.Size(237, 155)
        Me.pnlPDRV1Read.TabIndex = 2
        Me.grpPDRV1Read.Controls.Add(Me.lnkPDRV1ReadHelp)
        Me.grpPDRV1Read.Controls.Add(Me.btnPDRV1Read)
        Me.grpPDRV1Read.Controls.Add(Me.lblTOP_ION2_Lsb_Hex)
        Me.grpPDRV1Read.Controls.Add(Me.lblTOP_ION2_Lsb)
        Me.grpPDRV1Read.Controls.Add(Me.Label75)
        Me.grpPDRV1Read.Controls.Add(Me.lblTOP_ION2_Msb_Hex)
        Me.grpPDRV1Read.Controls.Add(Me.lblTOP_ION2_Msb)
        Me.grpPDRV1Read.Controls.Add(Me.Label73)
        Me.grpPDRV1Read.Controls.Add(Me.lblTOP_ION2)
        Me.grpPDRV1Read.Controls.Add(Me.Label74)
        Me.grpPDRV1Read.Controls.Add(Me.lblPDRV1Read)
        Me.grpPDRV1Read.Controls.Add(Me.Label72)
        Me.grpPDRV1Read.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPDRV1Read.Location = New System.Drawing.Point(0, 0)
        Me.grpPDRV1Read.Name = "grpPDRV1Read"
        Me.grpPDRV1Read.Size = New System.Drawing.Size(237, 155)
        Me.grpPDRV1Read.TabIndex = 0
        Me.grpPDRV1Read.TabStop = False
        Me.grpPDRV1Read.Text = "Read Pre-Driver Control Register 1 (PDRV1)"
        Me.lnkPDRV1ReadHelp.AutoSize = True
        Me.lnkPDRV1ReadHelp.Location = New System.Drawing.Point(7, 127)
        Me.lnkPDRV1ReadHelp.Name = "lnkPDRV1ReadHelp"
        Me.lnkPDRV1ReadHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkPDRV1ReadHelp.TabIndex = 11
        Me.lnkPDRV1ReadHelp.TabStop = True
        Me.lnkPDRV1ReadHelp.Text = "Help Me!"
        Me.tlpPDRV1.SetToolTip(Me.lnkPDRV1ReadHelp, "Click here to get help on reading Pre-Driver Control Register 1 (PDRV1).")
        Me.btnPDRV1Read.Location = New System.Drawing.Point(131, 120)
        Me.btnPDRV1Read.Name = "btnPDRV1Read"
        Me.btnPDRV1Read.Size = New System.Drawing.Size(100, 27)
        Me.btnPDRV1Read.TabIndex = 10
        Me.btnPDRV1Read.Text = "Read PDRV1"
        Me.tlpPDRV1.SetToolTip(Me.btnPDRV1Read, "Click here to read the Pre-Driver Control Register 1 (PDRV1).")
        Me.btnPDRV1Read.UseVisualStyleBackColor = True
        Me.lblTOP_ION2_Lsb_Hex.AutoSize = True
        Me.lblTOP_ION2_Lsb_Hex.Location = New System.Drawing.Point(122, 101)
        Me.lblTOP_ION2_Lsb_Hex.Name = "lblTOP_ION2_Lsb_Hex"
        Me.lblTOP_ION2_Lsb_Hex.Size = New System.Drawing.Size(16, 13)
        Me.lblTOP_ION2_Lsb_Hex.TabIndex = 9
        Me.lblTOP_ION2_Lsb_Hex.Text = "..."
        Me.tlpPDRV1.SetToolTip(Me.lblTOP_ION2_Lsb_Hex, "The current source value (LSB) to charge top side (external) MOSFET during time t2" & _
                "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hexadecimal notation)")
        Me.lblTOP_ION2_Lsb.AutoSize = True
        Me.lblTOP_ION2_Lsb.Location = New System.Drawing.Point(122, 88)
        Me.lblTOP_ION2_Lsb.Name = "lblTOP_ION2_Lsb"
        Me.lblTOP_ION2_Lsb.Size = New System.Drawing.Size(16, 13)
        Me.lblTOP_ION2_Lsb.TabIndex = 8
        Me.lblTOP_ION2_Lsb.Text = "..."
        Me.tlpPDRV1.SetToolTip(Me.lblTOP_ION2_Lsb, "The current source value (LSB) to charge top side (external) MOSFET during time t2" & _
                ".")
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(32, 87)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(84, 13)
        Me.Label75.TabIndex = 7
        Me.Label75.Text = "TOP_ION2[2:0]:"
        Me.tlpPDRV1.SetToolTip(Me.Label75, "Displays the current source value (LSB) to charge top side (external) MOSFET durin" & _
                "g time t2.")
        Me.lblTOP_ION2_Msb_Hex.AutoSize = True
        Me.lblTOP_ION2_Msb_Hex.Location = New System.Drawing.Point(122, 70)
        Me.lblTOP_ION2_Msb_Hex.Name = "lblTOP_ION2_Msb_Hex"
        Me.lblTOP_ION2_Msb_Hex.Size = New System.Drawing.Size(16, 13)
        Me.lblTOP_ION2_Msb_Hex.TabIndex = 6
        Me.lblTOP_ION2_Msb_Hex.Text = "..."
        Me.tlpPDRV1.SetToolTip(Me.lblTOP_ION2_Msb_Hex, "The current source value (MSB) to charge top side (external) MOSFET during time t2" & _
                "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hexadecimal notation)")
        Me.lblTOP_ION2_Msb.AutoSize = True
        Me.lblTOP_ION2_Msb.Location = New System.Drawing.Point(122, 57)
        Me.lblTOP_ION2_Msb.Name = "lblTOP_ION2_Msb"
        Me.lblTOP_ION2_Msb.Size = New System.Drawing.Size(16, 13)
        Me.lblTOP_ION2_Msb.TabIndex = 5
        Me.lblTOP_ION2_Msb.Text = "..."
        Me.tlpPDRV1.SetToolTip(Me.lblTOP_ION2_Msb, "The current source value (MSB) to charge top side (external) MOSFET during time t2" & _
                ".")
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(32, 57)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(84, 13)
        Me.Label73.TabIndex = 4
        Me.Label73.Text = "TOP_ION2[6:3]:"
        Me.tlpPDRV1.SetToolTip(Me.Label73, "Displays the current source value (MSB) to charge top side (external) MOSFET duri" & _
                "ng time t2.")
        Me.lblTOP_ION2.AutoSize = True
        Me.lblTOP_ION2.Location = New System.Drawing.Point(122, 39)
        Me.lblTOP_ION2.Name = "lblTOP_ION2"
        Me.lblTOP_ION2.Size = New System.Drawing.Size(16, 13)
        Me.lblTOP_ION2.TabIndex = 3
        Me.lblTOP_ION2.Text = "..."
        Me.tlpPDRV1.SetToolTip(Me.lblTOP_ION2, "The current source value to charge top side (external) MOSFET during time t2.")
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(32, 39)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(63, 13)
        Me.Label74.TabIndex = 2
        Me.Label74.Text = "TOP_ION2:"
        Me.tlpPDRV1.SetToolTip(Me.Label74, "Displays the current source value to charge top side (external) MOSFET during tim" & _
                "e t2.")
        Me.lblPDRV1Read.AutoSize = True
        Me.lblPDRV1Read.Location = New System.Drawing.Point(168, 18)
        Me.lblPDRV1Read.Name = "lblPDRV1Read"
        Me.lblPDRV1Read.Size = New System.Drawing.Size(16, 13)
        Me.lblPDRV1Read.TabIndex = 1
        Me.lblPDRV1Read.Text = "..."
        Me.tlpPDRV1.SetToolTip(Me.lblPDRV1Read, "Displays the data of Pre-Driver Control Register 1 (PDRV1)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is located" & _
                " at address &H0A." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data is given in hexadecimal notation." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press th" & _
                "e ""Read PDRV1"" button for the current data.")
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(26, 18)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(136, 13)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "Register Data (Addr &&H0A):"
        Me.tlpPDRV1.SetToolTip(Me.Label72, "Displays the data of Pre-Driver Control Register 1 (PDRV1)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is located" & _
                " at address &H0A." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read PDRV1"" button for the current data.")
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(0, 211)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(237, 5)
        Me.Panel9.TabIndex = 1
        Me.pnlPDRV1Set.Controls.Add(Me.grpPDRV1Set)
        Me.pnlPDRV1Set.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPDRV1Set.Location = New System.Drawing.Point(0, 0)
        Me.pnlPDRV1Set.Name = "pnlPDRV1Set"
        Me.pnlPDRV1Set.Size = New System.Drawing.Size(237, 211)
        Me.pnlPDRV1Set.TabIndex = 0
        Me.grpPDRV1Set.Controls.Add(Me.lnkPDRV1SetHelp)
        Me.grpPDRV1Set.Controls.Add(Me.btnPDRV1Set)
        Me.grpPDRV1Set.Controls.Add(Me.grpPDRV1)
        Me.grpPDRV1Set.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPDRV1Set.Location = New System.Drawing.Point(0, 0)
        Me.grpPDRV1Set.Name = "grpPDRV1Set"
        Me.grpPDRV1Set.Size = New System.Drawing.Size(237, 211)
        Me.grpPDRV1Set.TabIndex = 0
        Me.grpPDRV1Set.TabStop = False
        Me.grpPDRV1Set.Text = "Set Pre-Driver Control Register 1 (PDRV1)"
        Me.lnkPDRV1SetHelp.AutoSize = True
        Me.lnkPDRV1SetHelp.Location = New System.Drawing.Point(7, 183)
        Me.lnkPDRV1SetHelp.Name = "lnkPDRV1SetHelp"
        Me.lnkPDRV1SetHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkPDRV1SetHelp.TabIndex = 2
        Me.lnkPDRV1SetHelp.TabStop = True
        Me.lnkPDRV1SetHelp.Text = "Help Me!"
        Me.tlpPDRV1.SetToolTip(Me.lnkPDRV1SetHelp, "Click here for help on setting Pre-Driver Register 1 (PDRV1).")
        Me.btnPDRV1Set.Location = New System.Drawing.Point(131, 176)
        Me.btnPDRV1Set.Name = "btnPDRV1Set"
        Me.btnPDRV1Set.Size = New System.Drawing.Size(100, 27)
        Me.btnPDRV1Set.TabIndex = 1
        Me.btnPDRV1Set.Text = "Set PDRV1"
        Me.tlpPDRV1.SetToolTip(Me.btnPDRV1Set, "Click here to set Pre-Driver Control Register 1 (PDRV1).")
        Me.btnPDRV1Set.UseVisualStyleBackColor = True
        Me.grpPDRV1.Controls.Add(Me.cmbTOP_ION2_Lsb_Hex)
        Me.grpPDRV1.Controls.Add(Me.Label71)
        Me.grpPDRV1.Controls.Add(Me.Label70)
        Me.grpPDRV1.Controls.Add(Me.cmbTOP_ION2_Lsb)
        Me.grpPDRV1.Controls.Add(Me.Label69)
        Me.grpPDRV1.Controls.Add(Me.cmbTOP_ION2_Msb_Hex)
        Me.grpPDRV1.Controls.Add(Me.cmbTOP_ION2_Msb)
        Me.grpPDRV1.Controls.Add(Me.Label68)
        Me.grpPDRV1.Controls.Add(Me.Label67)
        Me.grpPDRV1.Controls.Add(Me.cmbTOP_ION2)
        Me.grpPDRV1.Controls.Add(Me.Label66)
        Me.grpPDRV1.Location = New System.Drawing.Point(6, 19)
        Me.grpPDRV1.Name = "grpPDRV1"
        Me.grpPDRV1.Size = New System.Drawing.Size(225, 151)
        Me.grpPDRV1.TabIndex = 0
        Me.grpPDRV1.TabStop = False
        Me.cmbTOP_ION2_Lsb_Hex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTOP_ION2_Lsb_Hex.FormattingEnabled = True
        Me.cmbTOP_ION2_Lsb_Hex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03", "&H04", "&H05", "&H06", "&H07"})
        Me.cmbTOP_ION2_Lsb_Hex.Location = New System.Drawing.Point(109, 121)
        Me.cmbTOP_ION2_Lsb_Hex.Name = "cmbTOP_ION2_Lsb_Hex"
        Me.cmbTOP_ION2_Lsb_Hex.Size = New System.Drawing.Size(60, 21)
        Me.cmbTOP_ION2_Lsb_Hex.TabIndex = 10
        Me.tlpPDRV1.SetToolTip(Me.cmbTOP_ION2_Lsb_Hex, "Change the current source (LSB) to charge top side (external) MOSFET during time t" & _
                "2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hexadecimal notation)")
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(174, 97)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(28, 13)
        Me.Label71.TabIndex = 9
        Me.Label71.Text = "[mA]"
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(19, 97)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(84, 13)
        Me.Label70.TabIndex = 8
        Me.Label70.Text = "TOP_ION2[2:0]:"
        Me.tlpPDRV1.SetToolTip(Me.Label70, "Set the current source (LSB) to charge top side (external) MOSFET during time t2." & _
                "")
        Me.cmbTOP_ION2_Lsb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTOP_ION2_Lsb.FormattingEnabled = True
        Me.cmbTOP_ION2_Lsb.Items.AddRange(New Object() {"0.25", "0.5", "0.75", "1", "1.25", "1.5", "1.75", "2"})
        Me.cmbTOP_ION2_Lsb.Location = New System.Drawing.Point(109, 94)
        Me.cmbTOP_ION2_Lsb.Name = "cmbTOP_ION2_Lsb"
        Me.cmbTOP_ION2_Lsb.Size = New System.Drawing.Size(60, 21)
        Me.cmbTOP_ION2_Lsb.TabIndex = 7
        Me.tlpPDRV1.SetToolTip(Me.cmbTOP_ION2_Lsb, "Change the current source (LSB) to charge top side (external) MOSFET during time t2" & _
                ".")
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(174, 43)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(28, 13)
        Me.Label69.TabIndex = 6
        Me.Label69.Text = "[mA]"
        Me.cmbTOP_ION2_Msb_Hex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTOP_ION2_Msb_Hex.FormattingEnabled = True
        Me.cmbTOP_ION2_Msb_Hex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03", "&H04", "&H05", "&H06", "&H07", "&H08", "&H09", "&H0A", "&H0B", "&H0C", "&H0D", "&H0E", "&H0F"})
        Me.cmbTOP_ION2_Msb_Hex.Location = New System.Drawing.Point(109, 67)
        Me.cmbTOP_ION2_Msb_Hex.Name = "cmbTOP_ION2_Msb_Hex"
    End Sub

#End Region

End Class
