Partial Class frmSPI_Pro
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(178, 16)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(24, 13)
        Me.Label118.TabIndex = 2
        Me.Label118.Text = "[ns]"
        '
        'cmbTOP_t1
        '
        Me.cmbTOP_t1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTOP_t1.FormattingEnabled = True
        Me.cmbTOP_t1.Items.AddRange(New Object() {"375", "500", "625", "750", "875", "1000", "1125", "1250"})
        Me.cmbTOP_t1.Location = New System.Drawing.Point(112, 13)
        Me.cmbTOP_t1.Name = "cmbTOP_t1"
        Me.cmbTOP_t1.Size = New System.Drawing.Size(60, 21)
        Me.cmbTOP_t1.TabIndex = 1
        Me.tlpPDRV7.SetToolTip(Me.cmbTOP_t1, "Change charge time t1 of top side (external) MOSFET.")
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(59, 16)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(47, 13)
        Me.Label117.TabIndex = 0
        Me.Label117.Text = "TOP_t1:"
        Me.tlpPDRV7.SetToolTip(Me.Label117, "Set charge time t1 of top side (external) MOSFET.")
        '
        'pnlPDRV6
        '
        Me.pnlPDRV6.Controls.Add(Me.pnlPDRV6Read)
        Me.pnlPDRV6.Controls.Add(Me.Panel15)
        Me.pnlPDRV6.Controls.Add(Me.pnlPDRV6Set)
        Me.pnlPDRV6.Location = New System.Drawing.Point(489, 391)
        Me.pnlPDRV6.Name = "pnlPDRV6"
        Me.pnlPDRV6.Size = New System.Drawing.Size(237, 344)
        Me.pnlPDRV6.TabIndex = 7
        '
        'pnlPDRV6Read
        '
        Me.pnlPDRV6Read.Controls.Add(Me.grpPDRV6Read)
        Me.pnlPDRV6Read.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPDRV6Read.Location = New System.Drawing.Point(0, 203)
        Me.pnlPDRV6Read.Name = "pnlPDRV6Read"
        Me.pnlPDRV6Read.Size = New System.Drawing.Size(237, 138)
        Me.pnlPDRV6Read.TabIndex = 2
        '
        'grpPDRV6Read
        '
        Me.grpPDRV6Read.Controls.Add(Me.lnkPDRV6ReadHelp)
        Me.grpPDRV6Read.Controls.Add(Me.btnPDRV6Read)
        Me.grpPDRV6Read.Controls.Add(Me.lblBOT_toff_Hex)
        Me.grpPDRV6Read.Controls.Add(Me.lblBOT_toff)
        Me.grpPDRV6Read.Controls.Add(Me.Label116)
        Me.grpPDRV6Read.Controls.Add(Me.lblTOP_toff_Hex)
        Me.grpPDRV6Read.Controls.Add(Me.lblTOP_toff)
        Me.grpPDRV6Read.Controls.Add(Me.Label115)
        Me.grpPDRV6Read.Controls.Add(Me.lblPDRV6Read)
        Me.grpPDRV6Read.Controls.Add(Me.Label114)
        Me.grpPDRV6Read.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPDRV6Read.Location = New System.Drawing.Point(0, 0)
        Me.grpPDRV6Read.Name = "grpPDRV6Read"
        Me.grpPDRV6Read.Size = New System.Drawing.Size(237, 138)
        Me.grpPDRV6Read.TabIndex = 0
        Me.grpPDRV6Read.TabStop = False
        Me.grpPDRV6Read.Text = "Read Pre-Driver Control Register 6 (PDRV6)"
        '
        'lnkPDRV6ReadHelp
        '
        Me.lnkPDRV6ReadHelp.AutoSize = True
        Me.lnkPDRV6ReadHelp.Location = New System.Drawing.Point(3, 110)
        Me.lnkPDRV6ReadHelp.Name = "lnkPDRV6ReadHelp"
        Me.lnkPDRV6ReadHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkPDRV6ReadHelp.TabIndex = 9
        Me.lnkPDRV6ReadHelp.TabStop = True
        Me.lnkPDRV6ReadHelp.Text = "Help Me!"
        Me.tlpPDRV6.SetToolTip(Me.lnkPDRV6ReadHelp, "Click here for help on reading Pre-Driver Control Register 6 (PDRV6).")
        '
        'btnPDRV6Read
        '
        Me.btnPDRV6Read.Location = New System.Drawing.Point(131, 103)
        Me.btnPDRV6Read.Name = "btnPDRV6Read"
        Me.btnPDRV6Read.Size = New System.Drawing.Size(100, 27)
        Me.btnPDRV6Read.TabIndex = 8
        Me.btnPDRV6Read.Text = "Read PDRV6"
        Me.tlpPDRV6.SetToolTip(Me.btnPDRV6Read, "Click here to read Pre-Driver Control Register 6.")
        Me.btnPDRV6Read.UseVisualStyleBackColor = True
        '
        'lblBOT_toff_Hex
        '
        Me.lblBOT_toff_Hex.AutoSize = True
        Me.lblBOT_toff_Hex.Location = New System.Drawing.Point(122, 83)
        Me.lblBOT_toff_Hex.Name = "lblBOT_toff_Hex"
        Me.lblBOT_toff_Hex.Size = New System.Drawing.Size(16, 13)
        Me.lblBOT_toff_Hex.TabIndex = 7
        Me.lblBOT_toff_Hex.Text = "..."
        Me.tlpPDRV6.SetToolTip(Me.lblBOT_toff_Hex, "The discharge time toff of bottom side (external) MOSFET (hexadecimal notation)."& _
        "")
        '
        'lblBOT_toff
        '
        Me.lblBOT_toff.AutoSize = True
        Me.lblBOT_toff.Location = New System.Drawing.Point(121, 70)
        Me.lblBOT_toff.Name = "lblBOT_toff"
        Me.lblBOT_toff.Size = New System.Drawing.Size(16, 13)
        Me.lblBOT_toff.TabIndex = 6
        Me.lblBOT_toff.Text = "..."
        Me.tlpPDRV6.SetToolTip(Me.lblBOT_toff, "The discharge time toff of bottom side (external) MOSFET.")
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(63, 70)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(53, 13)
        Me.Label116.TabIndex = 5
        Me.Label116.Text = "BOT_toff:"
        Me.tlpPDRV6.SetToolTip(Me.Label116, "Displays the discharge time toff of bottom side (external) MOSFET.")
        '
        'lblTOP_toff_Hex
        '
        Me.lblTOP_toff_Hex.AutoSize = True
        Me.lblTOP_toff_Hex.Location = New System.Drawing.Point(122, 52)
        Me.lblTOP_toff_Hex.Name = "lblTOP_toff_Hex"
        Me.lblTOP_toff_Hex.Size = New System.Drawing.Size(16, 13)
        Me.lblTOP_toff_Hex.TabIndex = 4
        Me.lblTOP_toff_Hex.Text = "..."
        Me.tlpPDRV6.SetToolTip(Me.lblTOP_toff_Hex, "The discharge time toff of top side (external) MOSFET (hexadecimal notation).")
        '
        'lblTOP_toff
        '
        Me.lblTOP_toff.AutoSize = True
        Me.lblTOP_toff.Location = New System.Drawing.Point(122, 39)
        Me.lblTOP_toff.Name = "lblTOP_toff"
        Me.lblTOP_toff.Size = New System.Drawing.Size(16, 13)
        Me.lblTOP_toff.TabIndex = 3
        Me.lblTOP_toff.Text = "..."
        Me.tlpPDRV6.SetToolTip(Me.lblTOP_toff, "The discharge time toff of top side (external) MOSFET.")
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(63, 39)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(53, 13)
        Me.Label115.TabIndex = 2
        Me.Label115.Text = "TOP_toff:"
        Me.tlpPDRV6.SetToolTip(Me.Label115, "Displays the discharge time toff of top side (external) MOSFET.")
        '
        'lblPDRV6Read
        '
        Me.lblPDRV6Read.AutoSize = True
        Me.lblPDRV6Read.Location = New System.Drawing.Point(143, 18)
        Me.lblPDRV6Read.Name = "lblPDRV6Read"
        Me.lblPDRV6Read.Size = New System.Drawing.Size(16, 13)
        Me.lblPDRV6Read.TabIndex = 1
        Me.lblPDRV6Read.Text = "..."
        Me.tlpPDRV6.SetToolTip(Me.lblPDRV6Read, "Displays the data of Pre-Driver Control Register 6 (PDRV6)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is loc" & _
        "ated at address &H0F." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data is given in hexadecimal nota" & _
        "tion." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press th" & _
        "e ""Read PDRV6"" button for the current data.")
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(27, 18)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(110, 13)
        Me.Label114.TabIndex = 0
        Me.Label114.Text = "Register Data (&&H0F):"
        Me.tlpPDRV6.SetToolTip(Me.Label114, "Displays the data of Pre-Driver Control Register 6 (PDRV6)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is loc" & _
        "ated at address &H0F." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press" & _
        " the ""Read PDRV6"" button for the current data.")
        '
        'Panel15
        '
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel15.Location = New System.Drawing.Point(0, 198)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(237, 5)
        Me.Panel15.TabIndex = 1
        '
        'pnlPDRV6Set
        '
        Me.pnlPDRV6Set.Controls.Add(Me.grpPDRV6Set)
        Me.pnlPDRV6Set.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPDRV6Set.Location = New System.Drawing.Point(0, 0)
        Me.pnlPDRV6Set.Name = "pnlPDRV6Set"
        Me.pnlPDRV6Set.Size = New System.Drawing.Size(237, 198)
        Me.pnlPDRV6Set.TabIndex = 0
        '
        'grpPDRV6Set
        '
        Me.grpPDRV6Set.Controls.Add(Me.lnkPDRV6SetHelp)
        Me.grpPDRV6Set.Controls.Add(Me.btnPDRV6Set)
        Me.grpPDRV6Set.Controls.Add(Me.grpBot_Tout2)
        Me.grpPDRV6Set.Controls.Add(Me.grpTop_Tout2)
        Me.grpPDRV6Set.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPDRV6Set.Location = New System.Drawing.Point(0, 0)
        Me.grpPDRV6Set.Name = "grpPDRV6Set"
        Me.grpPDRV6Set.Size = New System.Drawing.Size(237, 198)
        Me.grpPDRV6Set.TabIndex = 0
        Me.grpPDRV6Set.TabStop = False
        Me.grpPDRV6Set.Text = "Set Pre-Driver Control Register 6 (PDRV6)"
        '
        'lnkPDRV6SetHelp
        '
        Me.lnkPDRV6SetHelp.AutoSize = True
        Me.lnkPDRV6SetHelp.Location = New System.Drawing.Point(3, 170)
        Me.lnkPDRV6SetHelp.Name = "lnkPDRV6SetHelp"
        Me.lnkPDRV6SetHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkPDRV6SetHelp.TabIndex = 3
        Me.lnkPDRV6SetHelp.TabStop = True
        Me.lnkPDRV6SetHelp.Text = "Help Me!"
        Me.tlpPDRV6.SetToolTip(Me.lnkPDRV6SetHelp, "Click here to get help on setting Pre-Driver Control Register 6 (PDRV6).")
        '
        'btnPDRV6Set
        '
        Me.btnPDRV6Set.Location = New System.Drawing.Point(131, 163)
        Me.btnPDRV6Set.Name = "btnPDRV6Set"
        Me.btnPDRV6Set.Size = New System.Drawing.Size(100, 27)
        Me.btnPDRV6Set.TabIndex = 2
        Me.btnPDRV6Set.Text = "Set PDRV6"
        Me.tlpPDRV6.SetToolTip(Me.btnPDRV6Set, "Click here to set Pre-Driver Control Register 6 (PDRV6)")
        Me.btnPDRV6Set.UseVisualStyleBackColor = True
        '
        'grpBot_Tout2
        '
        Me.grpBot_Tout2.Controls.Add(Me.cmbBOT_toff_Hex)
        Me.grpBot_Tout2.Controls.Add(Me.Label113)
        Me.grpBot_Tout2.Controls.Add(Me.cmbBOT_toff)
        Me.grpBot_Tout2.Controls.Add(Me.Label112)
        Me.grpBot_Tout2.Location = New System.Drawing.Point(6, 88)
        Me.grpBot_Tout2.Name = "grpBot_Tout2"
        Me.grpBot_Tout2.Size = New System.Drawing.Size(225, 69)
        Me.grpBot_Tout2.TabIndex = 1
        Me.grpBot_Tout2.TabStop = False
        '
        'cmbBOT_toff_Hex
        '
        Me.cmbBOT_toff_Hex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBOT_toff_Hex.FormattingEnabled = True
        Me.cmbBOT_toff_Hex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03", "&H04", "&H05", "&H06", "&H07"})
        Me.cmbBOT_toff_Hex.Location = New System.Drawing.Point(112, 40)
        Me.cmbBOT_toff_Hex.Name = "cmbBOT_toff_Hex"
        Me.cmbBOT_toff_Hex.Size = New System.Drawing.Size(61, 21)
        Me.cmbBOT_toff_Hex.TabIndex = 3
        Me.tlpPDRV6.SetToolTip(Me.cmbBOT_toff_Hex, "Set discharge time toff of bottom side (external) MOSFET (hexadecimal notation)." & _
        "")
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(179, 16)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(24, 13)
        Me.Label113.TabIndex = 2
        Me.Label113.Text = "[us]"
        '
        'cmbBOT_toff
        '
        Me.cmbBOT_toff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBOT_toff.FormattingEnabled = True
        Me.cmbBOT_toff.Items.AddRange(New Object() {"1.25", "1.75", "2.25", "2.75", "3.25", "3.75", "4.25", "4.75"})
        Me.cmbBOT_toff.Location = New System.Drawing.Point(112, 13)
        Me.cmbBOT_toff.Name = "cmbBOT_toff"
        Me.cmbBOT_toff.Size = New System.Drawing.Size(61, 21)
        Me.cmbBOT_toff.TabIndex = 1
        Me.tlpPDRV6.SetToolTip(Me.cmbBOT_toff, "Set discharge time toff of bottom side (external) MOSFET.")
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(53, 16)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(53, 13)
        Me.Label112.TabIndex = 0
        Me.Label112.Text = "BOT_toff:"
        Me.tlpPDRV6.SetToolTip(Me.Label112, "Set discharge time toff of bottom side (external) MOSFET.")
        '
        'grpTop_Tout2
        '
        Me.grpTop_Tout2.Controls.Add(Me.cmbTOP_toff_Hex)
        Me.grpTop_Tout2.Controls.Add(Me.Label111)
        Me.grpTop_Tout2.Controls.Add(Me.cmbTOP_toff)
        Me.grpTop_Tout2.Controls.Add(Me.Label110)
        Me.grpTop_Tout2.Location = New System.Drawing.Point(6, 19)
        Me.grpTop_Tout2.Name = "grpTop_Tout2"
        Me.grpTop_Tout2.Size = New System.Drawing.Size(225, 69)
        Me.grpTop_Tout2.TabIndex = 0
        Me.grpTop_Tout2.TabStop = False
        '
        'cmbTOP_toff_Hex
        '
        Me.cmbTOP_toff_Hex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTOP_toff_Hex.FormattingEnabled = True
        Me.cmbTOP_toff_Hex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03", "&H04", "&H05", "&H06", "&H07"})
        Me.cmbTOP_toff_Hex.Location = New System.Drawing.Point(112, 40)
        Me.cmbTOP_toff_Hex.Name = "cmbTOP_toff_Hex"
        Me.cmbTOP_toff_Hex.Size = New System.Drawing.Size(60, 21)
        Me.cmbTOP_toff_Hex.TabIndex = 3
        Me.tlpPDRV6.SetToolTip(Me.cmbTOP_toff_Hex, "Set discharge time toff of top side (external) MOSFET (hexadecimal notation).")
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(178, 16)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(24, 13)
        Me.Label111.TabIndex = 2
        Me.Label111.Text = "[us]"
        '
        'cmbTOP_toff
        '
        Me.cmbTOP_toff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTOP_toff.FormattingEnabled = True
        Me.cmbTOP_toff.Items.AddRange(New Object() {"1.25", "1.75", "2.25", "2.75", "3.25", "3.75", "4.25", "4.75"})
        Me.cmbTOP_toff.Location = New System.Drawing.Point(112, 13)
        Me.cmbTOP_toff.Name = "cmbTOP_toff"
        Me.cmbTOP_toff.Size = New System.Drawing.Size(60, 21)
        Me.cmbTOP_toff.TabIndex = 1
        Me.tlpPDRV6.SetToolTip(Me.cmbTOP_toff, "Change discharge time toff of top side (external) MOSFET.")
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(53, 16)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(53, 13)
        Me.Label110.TabIndex = 0
        Me.Label110.Text = "TOP_toff:"
        Me.tlpPDRV6.SetToolTip(Me.Label110, "Set discharge time toff of top side (external) MOSFET.")
        '
        'pnlPDRV5
        '
        Me.pnlPDRV5.Controls.Add(Me.pnlPDRV5Read)
        Me.pnlPDRV5.Controls.Add(Me.Panel14)
        Me.pnlPDRV5.Controls.Add(Me.pnlPDRV5Set)
        Me.pnlPDRV5.Location = New System.Drawing.Point(246, 391)
        Me.pnlPDRV5.Name = "pnlPDRV5"
        Me.pnlPDRV5.Size = New System.Drawing.Size(237, 344)
        Me.pnlPDRV5.TabIndex = 6
        '
        'pnlPDRV5Read
        '
        Me.pnlPDRV5Read.Controls.Add(Me.grpPDRV5Read)
        Me.pnlPDRV5Read.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPDRV5Read.Location = New System.Drawing.Point(0, 203)
        Me.pnlPDRV5Read.Name = "pnlPDRV5Read"
        Me.pnlPDRV5Read.Size = New System.Drawing.Size(237, 138)
        Me.pnlPDRV5Read.TabIndex = 2
        '
        'grpPDRV5Read
        '
        Me.grpPDRV5Read.Controls.Add(Me.lnkPDRV5ReadHelp)
        Me.grpPDRV5Read.Controls.Add(Me.btnPDRV5Read)
        Me.grpPDRV5Read.Controls.Add(Me.lblBOT_t2_Hex)
        Me.grpPDRV5Read.Controls.Add(Me.lblBOT_t2)
        Me.grpPDRV5Read.Controls.Add(Me.Label109)
        Me.grpPDRV5Read.Controls.Add(Me.lblTOP_t2_Hex)
        Me.grpPDRV5Read.Controls.Add(Me.lblTOP_t2)
        Me.grpPDRV5Read.Controls.Add(Me.Label108)
        Me.grpPDRV5Read.Controls.Add(Me.lblPDRV5Read)
        Me.grpPDRV5Read.Controls.Add(Me.Label107)
        Me.grpPDRV5Read.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPDRV5Read.Location = New System.Drawing.Point(0, 0)
        Me.grpPDRV5Read.Name = "grpPDRV5Read"
        Me.grpPDRV5Read.Size = New System.Drawing.Size(237, 138)
        Me.grpPDRV5Read.TabIndex = 0
        Me.grpPDRV5Read.TabStop = False
        Me.grpPDRV5Read.Text = "Read Pre-Driver Control Register 5 (PDRV5)"
        '
        'lnkPDRV5ReadHelp
        '
        Me.lnkPDRV5ReadHelp.AutoSize = True
        Me.lnkPDRV5ReadHelp.Location = New System.Drawing.Point(3, 110)
        Me.lnkPDRV5ReadHelp.Name = "lnkPDRV5ReadHelp"
        Me.lnkPDRV5ReadHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkPDRV5ReadHelp.TabIndex = 9
        Me.lnkPDRV5ReadHelp.TabStop = True
        Me.lnkPDRV5ReadHelp.Text = "Help Me!"
        Me.tlpPDRV5.SetToolTip(Me.lnkPDRV5ReadHelp, "Click here gor help on reading Pre-Driver Control Register 5 (PDRV5).")
        '
        'btnPDRV5Read
        '
        Me.btnPDRV5Read.Location = New System.Drawing.Point(131, 103)
        Me.btnPDRV5Read.Name = "btnPDRV5Read"
        Me.btnPDRV5Read.Size = New System.Drawing.Size(100, 27)
        Me.btnPDRV5Read.TabIndex = 8
        Me.btnPDRV5Read.Text = "Read PDRV5"
        Me.tlpPDRV5.SetToolTip(Me.btnPDRV5Read, "Click here to read Pre-Driver Control Register 5 (PDRV5).")
        Me.btnPDRV5Read.UseVisualStyleBackColor = True
        '
        'lblBOT_t2_Hex
        '
        Me.lblBOT_t2_Hex.AutoSize = True
        Me.lblBOT_t2_Hex.Location = New System.Drawing.Point(122, 83)
        Me.lblBOT_t2_Hex.Name = "lblBOT_t2_Hex"
        Me.lblBOT_t2_Hex.Size = New System.Drawing.Size(16, 13)
        Me.lblBOT_t2_Hex.TabIndex = 7
        Me.lblBOT_t2_Hex.Text = "..."
        Me.tlpPDRV5.SetToolTip(Me.lblBOT_t2_Hex, "The charge time t2 of bottom side (external) MOSFET (hexadecimal notation).")
        '
        'lblBOT_t2
        '
        Me.lblBOT_t2.AutoSize = True
        Me.lblBOT_t2.Location = New System.Drawing.Point(122, 70)
        Me.lblBOT_t2.Name = "lblBOT_t2"
        Me.lblBOT_t2.Size = New System.Drawing.Size(16, 13)
        Me.lblBOT_t2.TabIndex = 6
        Me.lblBOT_t2.Text = "..."
        Me.tlpPDRV5.SetToolTip(Me.lblBOT_t2, "The charge time t2 of bottom side (external) MOSFET.")
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(69, 70)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(47, 13)
        Me.Label109.TabIndex = 5
        Me.Label109.Text = "BOT_t2:"
        Me.tlpPDRV5.SetToolTip(Me.Label109, "Displays the charge time t2 of bottom side (external) MOSFET.")
        '
        'lblTOP_t2_Hex
        '
        Me.lblTOP_t2_Hex.AutoSize = True
        Me.lblTOP_t2_Hex.Location = New System.Drawing.Point(122, 52)
        Me.lblTOP_t2_Hex.Name = "lblTOP_t2_Hex"
        Me.lblTOP_t2_Hex.Size = New System.Drawing.Size(16, 13)
        Me.lblTOP_t2_Hex.TabIndex = 4
        Me.lblTOP_t2_Hex.Text = "..."
        Me.tlpPDRV5.SetToolTip(Me.lblTOP_t2_Hex, "The charge time t2 of top side (external) MOSFET (hexadecimal notation).")
        '
        'lblTOP_t2
        '
        Me.lblTOP_t2.AutoSize = True
        Me.lblTOP_t2.Location = New System.Drawing.Point(122, 39)
        Me.lblTOP_t2.Name = "lblTOP_t2"
        Me.lblTOP_t2.Size = New System.Drawing.Size(16, 13)
        Me.lblTOP_t2.TabIndex = 3
        Me.lblTOP_t2.Text = "..."
        Me.tlpPDRV5.SetToolTip(Me.lblTOP_t2, "The charge time t2 of top side (external) MOSFET.")
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(69, 39)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(47, 13)
        Me.Label108.TabIndex = 2
        Me.Label108.Text = "TOP_t2:"
        Me.tlpPDRV5.SetToolTip(Me.Label108, "Displays the charge time t2 of top side (external) MOSFET.")
        '
        'lblPDRV5Read
        '
        Me.lblPDRV5Read.AutoSize = True
        Me.lblPDRV5Read.Location = New System.Drawing.Point(143, 18)
        Me.lblPDRV5Read.Name = "lblPDRV5Read"
        Me.lblPDRV5Read.Size = New System.Drawing.Size(16, 13)
        Me.lblPDRV5Read.TabIndex = 1
        Me.lblPDRV5Read.Text = "..."
        Me.tlpPDRV5.SetToolTip(Me.lblPDRV5Read, "Displays the data of Pre-Driver Control Register 5 (PDRV5)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is loc" & _
        "ated at address &H0E." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data is given in hexadecimal nota" & _
        "tion." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press th" & _
        "e ""Read PDRV5"" button for the current data.")
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(26, 18)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(111, 13)
        Me.Label107.TabIndex = 0
        Me.Label107.Text = "Register Data (&&H0E):"
        Me.tlpPDRV5.SetToolTip(Me.Label107, "Displays the data of Pre-Driver Control Register 5 (PDRV5)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is loc" & _
        "ated at address &H0E." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press" & _
        " the ""Read PDRV5"" button for the current data.")
        '
        'Panel14
        '
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(0, 198)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(237, 5)
        Me.Panel14.TabIndex = 1
        '
        'pnlPDRV5Set
        '
        Me.pnlPDRV5Set.Controls.Add(Me.grpPDRV5Set)
        Me.pnlPDRV5Set.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPDRV5Set.Location = New System.Drawing.Point(0, 0)
        Me.pnlPDRV5Set.Name = "pnlPDRV5Set"
        Me.pnlPDRV5Set.Size = New System.Drawing.Size(237, 198)
        Me.pnlPDRV5Set.TabIndex = 0
        '
        'grpPDRV5Set
        '
        Me.grpPDRV5Set.Controls.Add(Me.lnkPDRV5SetHelp)
        Me.grpPDRV5Set.Controls.Add(Me.btnPDRV5Set)
        Me.grpPDRV5Set.Controls.Add(Me.grpBot_Tout1)
        Me.grpPDRV5Set.Controls.Add(Me.grpTop_Tout1)
        Me.grpPDRV5Set.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPDRV5Set.Location = New System.Drawing.Point(0, 0)
        Me.grpPDRV5Set.Name = "grpPDRV5Set"
        Me.grpPDRV5Set.Size = New System.Drawing.Size(237, 198)
        Me.grpPDRV5Set.TabIndex = 0
        Me.grpPDRV5Set.TabStop = False
        Me.grpPDRV5Set.Text = "Set Pre-Driver Control Register 5 (PDRV5)"
        '
        'lnkPDRV5SetHelp
        '
        Me.lnkPDRV5SetHelp.AutoSize = True
        Me.lnkPDRV5SetHelp.Location = New System.Drawing.Point(3, 170)
        Me.lnkPDRV5SetHelp.Name = "lnkPDRV5SetHelp"
        Me.lnkPDRV5SetHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkPDRV5SetHelp.TabIndex = 3
        Me.lnkPDRV5SetHelp.TabStop = True
        Me.lnkPDRV5SetHelp.Text = "Help Me!"
        Me.tlpPDRV5.SetToolTip(Me.lnkPDRV5SetHelp, "Click here to get help on setting Pre-Driver Control Register 5 (PDRV5).")
        '
        'btnPDRV5Set
        '
        Me.btnPDRV5Set.Location = New System.Drawing.Point(131, 163)
        Me.btnPDRV5Set.Name = "btnPDRV5Set"
        Me.btnPDRV5Set.Size = New System.Drawing.Size(100, 27)
        Me.btnPDRV5Set.TabIndex = 2
        Me.btnPDRV5Set.Text = "Set PDRV5"
        Me.tlpPDRV5.SetToolTip(Me.btnPDRV5Set, "Click here to set Pre-Driver Control Register 5 (PDRV5).")
        Me.btnPDRV5Set.UseVisualStyleBackColor = True
        '
        'grpBot_Tout1
        '
        Me.grpBot_Tout1.Controls.Add(Me.Label106)
        Me.grpBot_Tout1.Controls.Add(Me.cmbBOT_t2_Hex)
        Me.grpBot_Tout1.Controls.Add(Me.cmbBOT_t2)
        Me.grpBot_Tout1.Controls.Add(Me.Label105)
        Me.grpBot_Tout1.Location = New System.Drawing.Point(6, 88)
        Me.grpBot_Tout1.Name = "grpBot_Tout1"
        Me.grpBot_Tout1.Size = New System.Drawing.Size(225, 69)
        Me.grpBot_Tout1.TabIndex = 1
        Me.grpBot_Tout1.TabStop = False
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(178, 16)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(24, 13)
        Me.Label106.TabIndex = 3
        Me.Label106.Text = "[us]"
        '
        'cmbBOT_t2_Hex
        '
        Me.cmbBOT_t2_Hex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBOT_t2_Hex.FormattingEnabled = True
        Me.cmbBOT_t2_Hex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03", "&H04", "&H05", "&H06", "&H07"})
        Me.cmbBOT_t2_Hex.Location = New System.Drawing.Point(112, 40)
        Me.cmbBOT_t2_Hex.Name = "cmbBOT_t2_Hex"
        Me.cmbBOT_t2_Hex.Size = New System.Drawing.Size(60, 21)
        Me.cmbBOT_t2_Hex.TabIndex = 2
        Me.tlpPDRV5.SetToolTip(Me.cmbBOT_t2_Hex, "Change charge time t2 of bottom side (external) MOSFET (hexadecimal notation)." & _
        "")
        '
        'cmbBOT_t2
        '
        Me.cmbBOT_t2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBOT_t2.FormattingEnabled = True
        Me.cmbBOT_t2.Items.AddRange(New Object() {"1.25", "1.75", "2.25", "2.75", "3.25", "3.75", "4.25", "4.75"})
        Me.cmbBOT_t2.Location = New System.Drawing.Point(112, 13)
        Me.cmbBOT_t2.Name = "cmbBOT_t2"
        Me.cmbBOT_t2.Size = New System.Drawing.Size(60, 21)
        Me.cmbBOT_t2.TabIndex = 1
        Me.tlpPDRV5.SetToolTip(Me.cmbBOT_t2, "Change charge time t2 of bottom side (external) MOSFET.")
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(59, 16)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(47, 13)
        Me.Label105.TabIndex = 0
        Me.Label105.Text = "BOT_t2:"
        Me.tlpPDRV5.SetToolTip(Me.Label105, "Set charge time t2 of bottom side (external) MOSFET.")
        '
        'grpTop_Tout1
        '
        Me.grpTop_Tout1.Controls.Add(Me.cmbTOP_t2_Hex)
        Me.grpTop_Tout1.Controls.Add(Me.Label104)
        Me.grpTop_Tout1.Controls.Add(Me.cmbTOP_t2)
        Me.grpTop_Tout1.Controls.Add(Me.Label103)
        Me.grpTop_Tout1.Location = New System.Drawing.Point(6, 19)
        Me.grpTop_Tout1.Name = "grpTop_Tout1"
        Me.grpTop_Tout1.Size = New System.Drawing.Size(225, 69)
        Me.grpTop_Tout1.TabIndex = 0
        Me.grpTop_Tout1.TabStop = False
        '
        'cmbTOP_t2_Hex
        '
        Me.cmbTOP_t2_Hex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTOP_t2_Hex.FormattingEnabled = True
        Me.cmbTOP_t2_Hex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03", "&H04", "&H05", "&H06", "&H07"})
        Me.cmbTOP_t2_Hex.Location = New System.Drawing.Point(112, 40)
        Me.cmbTOP_t2_Hex.Name = "cmbTOP_t2_Hex"
        Me.cmbTOP_t2_Hex.Size = New System.Drawing.Size(60, 21)
        Me.cmbTOP_t2_Hex.TabIndex = 3
        Me.tlpPDRV5.SetToolTip(Me.cmbTOP_t2_Hex, "Change charge time t2 of top side (external) MOSFET (hexadecimal notation).")
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(178, 16)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(24, 13)
        Me.Label104.TabIndex = 2
        Me.Label104.Text = "[us]"
        '
        'cmbTOP_t2
        '
        Me.cmbTOP_t2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTOP_t2.FormattingEnabled = True
        Me.cmbTOP_t2.Items.AddRange(New Object() {"1.25", "1.75", "2.25", "2.75", "3.25", "3.75", "4.25", "4.75"})
        Me.cmbTOP_t2.Location = New System.Drawing.Point(112, 13)
        Me.cmbTOP_t2.Name = "cmbTOP_t2"
        Me.cmbTOP_t2.Size = New System.Drawing.Size(60, 21)
        Me.cmbTOP_t2.TabIndex = 1
        Me.tlpPDRV5.SetToolTip(Me.cmbTOP_t2, "Change charge time t2 of top side (external) MOSFET.")
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(59, 16)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(47, 13)
        Me.Label103.TabIndex = 0
        Me.Label103.Text = "TOP_t2:"
        Me.tlpPDRV5.SetToolTip(Me.Label103, "Set charge time t2 of top side (external) MOSFET.")
        '
        'pnlPDRV4
        '
        Me.pnlPDRV4.Controls.Add(Me.pnlPDRV4Read)
        Me.pnlPDRV4.Controls.Add(Me.Panel13)
        Me.pnlPDRV4.Controls.Add(Me.pnlPDRV4Set)
        Me.pnlPDRV4.Location = New System.Drawing.Point(3, 391)
        Me.pnlPDRV4.Name = "pnlPDRV4"
        Me.pnlPDRV4.Size = New System.Drawing.Size(237, 344)
        Me.pnlPDRV4.TabIndex = 5
        '
        'pnlPDRV4Read
        '
        Me.pnlPDRV4Read.Controls.Add(Me.grpPDRV4Read)
        Me.pnlPDRV4Read.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPDRV4Read.Location = New System.Drawing.Point(0, 203)
        Me.pnlPDRV4Read.Name = "pnlPDRV4Read"
        Me.pnlPDRV4Read.Size = New System.Drawing.Size(237, 138)
        Me.pnlPDRV4Read.TabIndex = 2
        '
        'grpPDRV4Read
        '
        Me.grpPDRV4Read.Controls.Add(Me.lnkPDRV4ReadHelp)
        Me.grpPDRV4Read.Controls.Add(Me.btnPDRV4Read)
        Me.grpPDRV4Read.Controls.Add(Me.lblBOT_IOFF_Hex)
        Me.grpPDRV4Read.Controls.Add(Me.lblBOT_IOFF)
        Me.grpPDRV4Read.Controls.Add(Me.Label102)
        Me.grpPDRV4Read.Controls.Add(Me.lblTOP_IOFF_Hex)
        Me.grpPDRV4Read.Controls.Add(Me.lblTOP_IOFF)
        Me.grpPDRV4Read.Controls.Add(Me.Label101)
        Me.grpPDRV4Read.Controls.Add(Me.lblPDRV4Read)
        Me.grpPDRV4Read.Controls.Add(Me.Label100)
        Me.grpPDRV4Read.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPDRV4Read.Location = New System.Drawing.Point(0, 0)
        Me.grpPDRV4Read.Name = "grpPDRV4Read"
        Me.grpPDRV4Read.Size = New System.Drawing.Size(237, 138)
        Me.grpPDRV4Read.TabIndex = 0
        Me.grpPDRV4Read.TabStop = False
        Me.grpPDRV4Read.Text = "Read Pre-Driver Control Register 4 (PDRV4)"
        '
        'lnkPDRV4ReadHelp
        '
        Me.lnkPDRV4ReadHelp.AutoSize = True
        Me.lnkPDRV4ReadHelp.Location = New System.Drawing.Point(6, 110)
        Me.lnkPDRV4ReadHelp.Name = "lnkPDRV4ReadHelp"
        Me.lnkPDRV4ReadHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkPDRV4ReadHelp.TabIndex = 9
        Me.lnkPDRV4ReadHelp.TabStop = True
        Me.lnkPDRV4ReadHelp.Text = "Help Me!"
        Me.tlpPDRV4.SetToolTip(Me.lnkPDRV4ReadHelp, "Click here to get help on reading Pre-Driver Control Register 4 (PDRV4).")
        '
        'btnPDRV4Read
        '
        Me.btnPDRV4Read.Location = New System.Drawing.Point(131, 103)
        Me.btnPDRV4Read.Name = "btnPDRV4Read"
        Me.btnPDRV4Read.Size = New System.Drawing.Size(100, 27)
        Me.btnPDRV4Read.TabIndex = 8
        Me.btnPDRV4Read.Text = "Read PDRV4"
        Me.tlpPDRV4.SetToolTip(Me.btnPDRV4Read, "Click here to read Pre-Driver Control Register 4 (PDRV4).")
        Me.btnPDRV4Read.UseVisualStyleBackColor = True
        '
        'lblBOT_IOFF_Hex
        '
        Me.lblBOT_IOFF_Hex.AutoSize = True
        Me.lblBOT_IOFF_Hex.Location = New System.Drawing.Point(122, 83)
        Me.lblBOT_IOFF_Hex.Name = "lblBOT_IOFF_Hex"
        Me.lblBOT_IOFF_Hex.Size = New System.Drawing.Size(16, 13)
        Me.lblBOT_IOFF_Hex.TabIndex = 7
        Me.lblBOT_IOFF_Hex.Text = "..."
        Me.tlpPDRV4.SetToolTip(Me.lblBOT_IOFF_Hex, "The current source to discharge bottom side (external) MOSFET (hexadecimal notatio" & _
        "n).")
        '
        'lblBOT_IOFF
        '
        Me.lblBOT_IOFF.AutoSize = True
        Me.lblBOT_IOFF.Location = New System.Drawing.Point(122, 70)
        Me.lblBOT_IOFF.Name = "lblBOT_IOFF"
        Me.lblBOT_IOFF.Size = New System.Drawing.Size(16, 13)
        Me.lblBOT_IOFF.TabIndex = 6
        Me.lblBOT_IOFF.Text = "..."
        Me.tlpPDRV4.SetToolTip(Me.lblBOT_IOFF, "The current source to discharge bottom side (external) MOSFET.")
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(55, 70)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(61, 13)
        Me.Label102.TabIndex = 5
        Me.Label102.Text = "BOT_IOFF:"
        Me.tlpPDRV4.SetToolTip(Me.Label102, "Displays the current source to discharge bottom side (external) MOSFET.")
        '
        'lblTOP_IOFF_Hex
        '
        Me.lblTOP_IOFF_Hex.AutoSize = True
        Me.lblTOP_IOFF_Hex.Location = New System.Drawing.Point(122, 52)
        Me.lblTOP_IOFF_Hex.Name = "lblTOP_IOFF_Hex"
        Me.lblTOP_IOFF_Hex.Size = New System.Drawing.Size(16, 13)
        Me.lblTOP_IOFF_Hex.TabIndex = 4
        Me.lblTOP_IOFF_Hex.Text = "..."
        Me.tlpPDRV4.SetToolTip(Me.lblTOP_IOFF_Hex, "The current source to discharge top side (external) MOSFET (hexadecimal notation)." & _
        "")
        '
        'lblTOP_IOFF
        '
        Me.lblTOP_IOFF.AutoSize = True
        Me.lblTOP_IOFF.Location = New System.Drawing.Point(122, 39)
        Me.lblTOP_IOFF.Name = "lblTOP_IOFF"
        Me.lblTOP_IOFF.Size = New System.Drawing.Size(16, 13)
        Me.lblTOP_IOFF.TabIndex = 3
        Me.lblTOP_IOFF.Text = "..."
        Me.tlpPDRV4.SetToolTip(Me.lblTOP_IOFF, "The current source to discharge top side (external) MOSFET.")
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(55, 39)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(61, 13)
        Me.Label101.TabIndex = 2
        Me.Label101.Text = "TOP_IOFF:"
        Me.tlpPDRV4.SetToolTip(Me.Label101, "Displays the current source to discharge top side (external) MOSFET.")
        '
        'lblPDRV4Read
        '
        Me.lblPDRV4Read.AutoSize = True
        Me.lblPDRV4Read.Location = New System.Drawing.Point(169, 18)
        Me.lblPDRV4Read.Name = "lblPDRV4Read"
        Me.lblPDRV4Read.Size = New System.Drawing.Size(16, 13)
        Me.lblPDRV4Read.TabIndex = 1
        Me.lblPDRV4Read.Text = "..."
        Me.tlpPDRV4.SetToolTip(Me.lblPDRV4Read, "Displays the data of Pre-Driver Control Register 4 (PDRV4)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is loc" & _
        "ated at address &H0D." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data is given in hexadecimal nota" & _
        "tion." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press th" & _
        "e ""Read PDRV4"" button for the current data.")
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(26, 18)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(137, 13)
        Me.Label100.TabIndex = 0
        Me.Label100.Text = "Register Data (Addr &&H0D):"
        Me.tlpPDRV4.SetToolTip(Me.Label100, "Displays the data of Pre-Driver Control Register 4 (PDRV4)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is loc" & _
        "ated at address &H0D." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press" & _
        " the ""Read PDRV4"" button for the current data.")
        '
        'Panel13
        '
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(0, 198)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(237, 5)
        Me.Panel13.TabIndex = 1
        '
        'pnlPDRV4Set
        '
        Me.pnlPDRV4Set.Controls.Add(Me.grpPDRV4Set)
        Me.pnlPDRV4Set.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPDRV4Set.Location = New System.Drawing.Point(0, 0)
        Me.pnlPDRV4Set.Name = "pnlPDRV4Set"
        Me.pnlPDRV4Set.Size = New System.Drawing.Size(237, 198)
        Me.pnlPDRV4Set.TabIndex = 0
        '
        'grpPDRV4Set
        '
        Me.grpPDRV4Set.Controls.Add(Me.grpBot_IDAC_Off_Fast)
        Me.grpPDRV4Set.Controls.Add(Me.lnkPDRV4SetHelp)
        Me.grpPDRV4Set.Controls.Add(Me.btnPDRV4Set)
        Me.grpPDRV4Set.Controls.Add(Me.grpTop_IDAC_Off_Fast)
        Me.grpPDRV4Set.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPDRV4Set.Location = New System.Drawing.Point(0, 0)
        Me.grpPDRV4Set.Name = "grpPDRV4Set"
        Me.grpPDRV4Set.Size = New System.Drawing.Size(237, 198)
        Me.grpPDRV4Set.TabIndex = 0
        Me.grpPDRV4Set.TabStop = False
        Me.grpPDRV4Set.Text = "Set Pre-Driver Control Register 4 (PDRV4)"
        '
        'grpBot_IDAC_Off_Fast
        '
        Me.grpBot_IDAC_Off_Fast.Controls.Add(Me.cmbBOT_IOFF)
        Me.grpBot_IDAC_Off_Fast.Controls.Add(Me.Label98)
        Me.grpBot_IDAC_Off_Fast.Controls.Add(Me.cmbBOT_IOFF_Hex)
        Me.grpBot_IDAC_Off_Fast.Controls.Add(Me.Label97)
        Me.grpBot_IDAC_Off_Fast.Location = New System.Drawing.Point(5, 88)
        Me.grpBot_IDAC_Off_Fast.Name = "grpBot_IDAC_Off_Fast"
        Me.grpBot_IDAC_Off_Fast.Size = New System.Drawing.Size(225, 69)
        Me.grpBot_IDAC_Off_Fast.TabIndex = 10
        Me.grpBot_IDAC_Off_Fast.TabStop = False
        '
        'cmbBOT_IOFF
        '
        Me.cmbBOT_IOFF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBOT_IOFF.FormattingEnabled = True
        Me.cmbBOT_IOFF.Location = New System.Drawing.Point(112, 13)
        Me.cmbBOT_IOFF.Name = "cmbBOT_IOFF"
        Me.cmbBOT_IOFF.Size = New System.Drawing.Size(60, 21)
        Me.cmbBOT_IOFF.TabIndex = 11
        Me.tlpPDRV4.SetToolTip(Me.cmbBOT_IOFF, "Change the current source to discharge bottom side (external) MOSFET.")
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(179, 16)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(28, 13)
        Me.Label98.TabIndex = 13
        Me.Label98.Text = "[mA]"
        '
        'cmbBOT_IOFF_Hex
        '
        Me.cmbBOT_IOFF_Hex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBOT_IOFF_Hex.FormattingEnabled = True
        Me.cmbBOT_IOFF_Hex.Location = New System.Drawing.Point(112, 40)
        Me.cmbBOT_IOFF_Hex.Name = "cmbBOT_IOFF_Hex"
        Me.cmbBOT_IOFF_Hex.Size = New System.Drawing.Size(60, 21)
        Me.cmbBOT_IOFF_Hex.TabIndex = 12
        Me.tlpPDRV4.SetToolTip(Me.cmbBOT_IOFF_Hex, "Change the current source to discharge bottom side (external) MOSFET (hexadecimal" & _
        " notation).")
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(45, 16)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(61, 13)
        Me.Label97.TabIndex = 10
        Me.Label97.Text = "BOT_IOFF:"
        Me.tlpPDRV4.SetToolTip(Me.Label97, "Set the current source to discharge bottom side (external) MOSFET.")
        '
        'lnkPDRV4SetHelp
        '
        Me.lnkPDRV4SetHelp.AutoSize = True
        Me.lnkPDRV4SetHelp.Location = New System.Drawing.Point(3, 170)
        Me.lnkPDRV4SetHelp.Name = "lnkPDRV4SetHelp"
        Me.lnkPDRV4SetHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkPDRV4SetHelp.TabIndex = 2
        Me.lnkPDRV4SetHelp.TabStop = True
        Me.lnkPDRV4SetHelp.Text = "Help Me!"
        Me.tlpPDRV4.SetToolTip(Me.lnkPDRV4SetHelp, "Click here to get help on setting Pre-Driver Control Register 4 (PDRV4).")
        '
        'btnPDRV4Set
        '
        Me.btnPDRV4Set.Location = New System.Drawing.Point(131, 163)
        Me.btnPDRV4Set.Name = "btnPDRV4Set"
        Me.btnPDRV4Set.Size = New System.Drawing.Size(100, 27)
        Me.btnPDRV4Set.TabIndex = 1
        Me.btnPDRV4Set.Text = "Set PDRV4"
        Me.tlpPDRV4.SetToolTip(Me.btnPDRV4Set, "Click here to set the Pre-Driver Control Register 4 (PDRV4).")
        Me.btnPDRV4Set.UseVisualStyleBackColor = True
        '
        'grpTop_IDAC_Off_Fast
        '
        Me.grpTop_IDAC_Off_Fast.Controls.Add(Me.cmbTOP_IOFF_Hex)
        Me.grpTop_IDAC_Off_Fast.Controls.Add(Me.Label99)
        Me.grpTop_IDAC_Off_Fast.Controls.Add(Me.cmbTOP_IOFF)
        Me.grpTop_IDAC_Off_Fast.Controls.Add(Me.Label96)
        Me.grpTop_IDAC_Off_Fast.Location = New System.Drawing.Point(6, 19)
        Me.grpTop_IDAC_Off_Fast.Name = "grpTop_IDAC_Off_Fast"
        Me.grpTop_IDAC_Off_Fast.Size = New System.Drawing.Size(225, 69)
        Me.grpTop_IDAC_Off_Fast.TabIndex = 0
        Me.grpTop_IDAC_Off_Fast.TabStop = False
        '
        'cmbTOP_IOFF_Hex
        '
        Me.cmbTOP_IOFF_Hex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTOP_IOFF_Hex.FormattingEnabled = True
        Me.cmbTOP_IOFF_Hex.Location = New System.Drawing.Point(112, 40)
        Me.cmbTOP_IOFF_Hex.Name = "cmbTOP_IOFF_Hex"
        Me.cmbTOP_IOFF_Hex.Size = New System.Drawing.Size(60, 21)
        Me.cmbTOP_IOFF_Hex.TabIndex = 9
        Me.tlpPDRV4.SetToolTip(Me.cmbTOP_IOFF_Hex, "Change the current source to discharge top side (external) MOSFET (hexadecimal no" & _
        "tation).")
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(178, 16)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(28, 13)
        Me.Label99.TabIndex = 8
        Me.Label99.Text = "[mA]"
        '
        'cmbTOP_IOFF
        '
        Me.cmbTOP_IOFF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTOP_IOFF.FormattingEnabled = True
        Me.cmbTOP_IOFF.Location = New System.Drawing.Point(112, 13)
        Me.cmbTOP_IOFF.Name = "cmbTOP_IOFF"
        Me.cmbTOP_IOFF.Size = New System.Drawing.Size(60, 21)
        Me.cmbTOP_IOFF.TabIndex = 1
        Me.tlpPDRV4.SetToolTip(Me.cmbTOP_IOFF, "Change the current source to discharge top side (external) MOSFET.")
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(44, 16)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(61, 13)
        Me.Label96.TabIndex = 0
        Me.Label96.Text = "TOP_IOFF:"
        Me.tlpPDRV4.SetToolTip(Me.Label96, "Set the current source to discharge top side (external) MOSFET.")
        '
        'Panel11
        '
        Me.Panel11.Location = New System.Drawing.Point(0, 380)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(969, 5)
        Me.Panel11.TabIndex = 4
        '
        'pnlPDRV3
        '
        Me.pnlPDRV3.Controls.Add(Me.pnlPDRV3Read)
        Me.pnlPDRV3.Controls.Add(Me.Panel12)
        Me.pnlPDRV3.Controls.Add(Me.pnlPDRV3Set)
        Me.pnlPDRV3.Location = New System.Drawing.Point(732, 3)
        Me.pnlPDRV3.Name = "pnlPDRV3"
        Me.pnlPDRV3.Size = New System.Drawing.Size(237, 371)
        Me.pnlPDRV3.TabIndex = 3
        '
        'pnlPDRV3Read
        '
        Me.pnlPDRV3Read.Controls.Add(Me.grpPDRV3Read)
        Me.pnlPDRV3Read.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPDRV3Read.Location = New System.Drawing.Point(0, 216)
        Me.pnlPDRV3Read.Name = "pnlPDRV3Read"
        Me.pnlPDRV3Read.Size = New System.Drawing.Size(237, 155)
        Me.pnlPDRV3Read.TabIndex = 2
        '
        'grpPDRV3Read
        '
        Me.grpPDRV3Read.Controls.Add(Me.lnkPDRV3ReadHelp)
        Me.grpPDRV3Read.Controls.Add(Me.btnPDRV3Read)
        Me.grpPDRV3Read.Controls.Add(Me.lblBOT_ION2_Lsb_Hex)
        Me.grpPDRV3Read.Controls.Add(Me.lblBOT_ION2_Lsb)
        Me.grpPDRV3Read.Controls.Add(Me.Label95)
        Me.grpPDRV3Read.Controls.Add(Me.lblBOT_ION2_Msb_Hex)
        Me.grpPDRV3Read.Controls.Add(Me.lblBOT_ION2_Msb)
        Me.grpPDRV3Read.Controls.Add(Me.Label94)
        Me.grpPDRV3Read.Controls.Add(Me.lblBOT_ION2)
        Me.grpPDRV3Read.Controls.Add(Me.Label93)
        Me.grpPDRV3Read.Controls.Add(Me.lblPDRV3Read)
        Me.grpPDRV3Read.Controls.Add(Me.Label92)
        Me.grpPDRV3Read.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPDRV3Read.Location = New System.Drawing.Point(0, 0)
        Me.grpPDRV3Read.Name = "grpPDRV3Read"
        Me.grpPDRV3Read.Size = New System.Drawing.Size(237, 155)
        Me.grpPDRV3Read.TabIndex = 0
        Me.grpPDRV3Read.TabStop = False
        Me.grpPDRV3Read.Text = "Read Pre-Driver Control Register 3 (PDRV3)"
        '
        'lnkPDRV3ReadHelp
        '
        Me.lnkPDRV3ReadHelp.AutoSize = True
        Me.lnkPDRV3ReadHelp.Location = New System.Drawing.Point(7, 127)
        Me.lnkPDRV3ReadHelp.Name = "lnkPDRV3ReadHelp"
        Me.lnkPDRV3ReadHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkPDRV3ReadHelp.TabIndex = 11
        Me.lnkPDRV3ReadHelp.TabStop = True
        Me.lnkPDRV3ReadHelp.Text = "Help Me!"
    End Sub

End Class
