Partial Class frmSPI_Pro
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSPI_Pro))
        '
        'grpSR2
        '
        grpSR2.Text = "Read Status Register 2 (SR2)"
        '
        'lblShortY
        '
        Me.lblShortY.AutoSize = True
        Me.lblShortY.Location = New System.Drawing.Point(16, 117)
        Me.lblShortY.Name = "lblShortY"
        Me.lblShortY.Size = New System.Drawing.Size(16, 13)
        Me.lblShortY.TabIndex = 18
        Me.lblShortY.Text = "..."
        Me.tlpSR2.SetToolTip(Me.lblShortY, "Displays the Open Coil Y status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read SR2"" button or enable " & _
                "the automatic Refresh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the current status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'chkSR2Read
        '
        Me.chkSR2Read.AutoSize = True
        Me.chkSR2Read.Location = New System.Drawing.Point(154, 167)
        Me.chkSR2Read.Name = "chkSR2Read"
        Me.chkSR2Read.Size = New System.Drawing.Size(63, 17)
        Me.chkSR2Read.TabIndex = 17
        Me.chkSR2Read.Text = "Refresh"
        Me.tlpSR2.SetToolTip(Me.chkSR2Read, "Enable to read Status Register 2 (SR2) every time interval. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time interval can be set in menu Option" & _
                "s > Refresh Timer.")
        Me.chkSR2Read.UseVisualStyleBackColor = True
        '
        'btnSR2Read
        '
        Me.btnSR2Read.Location = New System.Drawing.Point(149, 135)
        Me.btnSR2Read.Name = "btnSR2Read"
        Me.btnSR2Read.Size = New System.Drawing.Size(100, 27)
        Me.btnSR2Read.TabIndex = 17
        Me.btnSR2Read.Text = "Read SR2"
        Me.tlpSR2.SetToolTip(Me.btnSR2Read, "Press this button to read Status Register 2 (SR2)")
        Me.btnSR2Read.UseVisualStyleBackColor = True
        '
        'lnkSR2ReadHelp
        '
        Me.lnkSR2ReadHelp.AutoSize = True
        Me.lnkSR2ReadHelp.Location = New System.Drawing.Point(16, 142)
        Me.lnkSR2ReadHelp.Name = "lnkSR2ReadHelp"
        Me.lnkSR2ReadHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkSR2ReadHelp.TabIndex = 17
        Me.lnkSR2ReadHelp.TabStop = True
        Me.lnkSR2ReadHelp.Text = "Help Me!"
        Me.tlpCR2.SetToolTip(Me.lnkSR2ReadHelp, "Click for help on setting Control Register 2 (CR2)")
        Me.tlpSR2.SetToolTip(Me.lnkSR2ReadHelp, "Click here for help on reading Status Register 2 (SR2)")
        '
        'lblTSD
        '
        Me.lblTSD.AutoSize = True
        Me.lblTSD.Location = New System.Drawing.Point(16, 101)
        Me.lblTSD.Name = "lblTSD"
        Me.lblTSD.Size = New System.Drawing.Size(16, 13)
        Me.lblTSD.TabIndex = 6
        Me.lblTSD.Text = "..."
        Me.tlpSR2.SetToolTip(Me.lblTSD, "Displays the Thermal Shutdown status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read SR2"" button or enable t" & _
                "he automatic Refresh " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the current status.")
        '
        'lblOVCYNB
        '
        Me.lblOVCYNB.AutoSize = True
        Me.lblOVCYNB.Location = New System.Drawing.Point(16, 85)
        Me.lblOVCYNB.Name = "lblOVCYNB"
        Me.lblOVCYNB.Size = New System.Drawing.Size(16, 13)
        Me.lblOVCYNB.TabIndex = 5
        Me.lblOVCYNB.Text = "..."
        Me.tlpSR2.SetToolTip(Me.lblOVCYNB, "Displays the Over Current detection on Y H-bridge: MOTYN terminal, bottom transistor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read SR2"" b" & _
                "utton or enable the automatic Refresh " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the current value.")
        '
        'lblOVCYNT
        '
        Me.lblOVCYNT.AutoSize = True
        Me.lblOVCYNT.Location = New System.Drawing.Point(16, 69)
        Me.lblOVCYNT.Name = "lblOVCYNT"
        Me.lblOVCYNT.Size = New System.Drawing.Size(16, 13)
        Me.lblOVCYNT.TabIndex = 4
        Me.lblOVCYNT.Text = "..."
        Me.tlpSR2.SetToolTip(Me.lblOVCYNT, "Displays the Over Current detection on Y H-bridge: MOTYN terminal, top transistor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read SR2"" button " & _
                "or enable the automatic Refresh " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the current value.")
        '
        'lblOVCYPB
        '
        Me.lblOVCYPB.AutoSize = True
        Me.lblOVCYPB.Location = New System.Drawing.Point(16, 53)
        Me.lblOVCYPB.Name = "lblOVCYPB"
        Me.lblOVCYPB.Size = New System.Drawing.Size(16, 13)
        Me.lblOVCYPB.TabIndex = 3
        Me.lblOVCYPB.Text = "..."
        Me.tlpSR2.SetToolTip(Me.lblOVCYPB, "Displays the Over Current detection on Y H-bridge: MOTYP terminal, bottom transistor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read SR2"" b" & _
                "utton or enable the automatic Refresh " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the current value.")
        '
        'lblOVCYPT
        '
        Me.lblOVCYPT.AutoSize = True
        Me.lblOVCYPT.Location = New System.Drawing.Point(16, 36)
        Me.lblOVCYPT.Name = "lblOVCYPT"
        Me.lblOVCYPT.Size = New System.Drawing.Size(16, 13)
        Me.lblOVCYPT.TabIndex = 2
        Me.lblOVCYPT.Text = "..."
        Me.tlpSR2.SetToolTip(Me.lblOVCYPT, "Displays the Over Current detection on Y H-bridge: MOTYP terminal, top transistor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read SR2"" butto" & _
                "n or enable the automatic Refresh " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the current value.")
        '
        'lblSR2Read
        '
        Me.lblSR2Read.AutoSize = True
        Me.lblSR2Read.Location = New System.Drawing.Point(164, 16)
        Me.lblSR2Read.Name = "lblSR2Read"
        Me.lblSR2Read.Size = New System.Drawing.Size(16, 13)
        Me.lblSR2Read.TabIndex = 1
        Me.lblSR2Read.Text = "..."
        Me.tlpSR2.SetToolTip(Me.lblSR2Read, resources.GetString("lblSR2Read.ToolTip"))
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(7, 16)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(151, 13)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Status Register 2 (Addr &&H06):"
        Me.tlpSR2.SetToolTip(Me.Label36, "Displays the data of Status Register 2 (SR2)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is located at address &H06." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Press the ""Read SR2"" button or enable the automatic Refresh " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the current data.")
        '
        'Panel4
        '
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 381)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(255, 5)
        Me.Panel4.TabIndex = 3
        '
        'pnlSR1
        '
        Me.pnlSR1.Controls.Add(Me.grpSR1)
        Me.pnlSR1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSR1.Location = New System.Drawing.Point(0, 193)
        Me.pnlSR1.Name = "pnlSR1"
        Me.pnlSR1.Size = New System.Drawing.Size(255, 188)
        Me.pnlSR1.TabIndex = 2
        '
        'grpSR1
        '
        Me.grpSR1.Controls.Add(Me.lblShortX)
        Me.grpSR1.Controls.Add(Me.lblCPFail2)
        Me.grpSR1.Controls.Add(Me.chkSR1Read)
        Me.grpSR1.Controls.Add(Me.btnSR1Read)
        Me.grpSR1.Controls.Add(Me.lnkSR1ReadHelp)
        Me.grpSR1.Controls.Add(Me.lblOVCXNB)
        Me.grpSR1.Controls.Add(Me.lblOVCXNT)
        Me.grpSR1.Controls.Add(Me.lblOVCXPB)
        Me.grpSR1.Controls.Add(Me.lblOVCXPT)
        Me.grpSR1.Controls.Add(Me.lblSR1Read)
        Me.grpSR1.Controls.Add(Me.Label35)
        Me.grpSR1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSR1.Location = New System.Drawing.Point(0, 0)
        Me.grpSR1.Name = "grpSR1"
        Me.grpSR1.Size = New System.Drawing.Size(255, 188)
        Me.grpSR1.TabIndex = 0
        Me.grpSR1.TabStop = False
        Me.grpSR1.Text = "Read Status Register 1 (SR1)"
        '
        'lblShortX
        '
        Me.lblShortX.AutoSize = True
        Me.lblShortX.Location = New System.Drawing.Point(16, 117)
        Me.lblShortX.Name = "lblShortX"
        Me.lblShortX.Size = New System.Drawing.Size(16, 13)
        Me.lblShortX.TabIndex = 18
        Me.lblShortX.Text = "..."
        Me.tlpSR1.SetToolTip(Me.lblShortX, "Displays the Open Coil X status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read SR1"" button or enable " & _
                "the automatic Refresh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the current status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'lblCPFail2
        '
        Me.lblCPFail2.AutoSize = True
        Me.lblCPFail2.Location = New System.Drawing.Point(16, 101)
        Me.lblCPFail2.Name = "lblCPFail2"
        Me.lblCPFail2.Size = New System.Drawing.Size(16, 13)
        Me.lblCPFail2.TabIndex = 17
        Me.lblCPFail2.Text = "..."
        Me.tlpSR1.SetToolTip(Me.lblCPFail2, "Displays the Charge Pump Failure status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read SR1"" button or enab" & _
                "le the automatic Refresh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the current status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'chkSR1Read
        '
        Me.chkSR1Read.AutoSize = True
        Me.chkSR1Read.Location = New System.Drawing.Point(154, 167)
        Me.chkSR1Read.Name = "chkSR1Read"
        Me.chkSR1Read.Size = New System.Drawing.Size(63, 17)
        Me.chkSR1Read.TabIndex = 16
        Me.chkSR1Read.Text = "Refresh"
        Me.tlpSR1.SetToolTip(Me.chkSR1Read, "Enable to read Status Register 1 (SR1) every time interval. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time interval can be set in menu Option" & _
                "s > Refresh Timer.")
        Me.chkSR1Read.UseVisualStyleBackColor = True
        '
        'btnSR1Read
        '
        Me.btnSR1Read.Location = New System.Drawing.Point(149, 135)
        Me.btnSR1Read.Name = "btnSR1Read"
        Me.btnSR1Read.Size = New System.Drawing.Size(100, 27)
        Me.btnSR1Read.TabIndex = 16
        Me.btnSR1Read.Text = "Read SR1"
        Me.tlpSR1.SetToolTip(Me.btnSR1Read, "Press this button to read Status Register 1 (SR1)")
        Me.btnSR1Read.UseVisualStyleBackColor = True
        '
        'lnkSR1ReadHelp
        '
        Me.lnkSR1ReadHelp.AutoSize = True
        Me.lnkSR1ReadHelp.Location = New System.Drawing.Point(16, 142)
        Me.lnkSR1ReadHelp.Name = "lnkSR1ReadHelp"
        Me.lnkSR1ReadHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkSR1ReadHelp.TabIndex = 16
        Me.lnkSR1ReadHelp.TabStop = True
        Me.lnkSR1ReadHelp.Text = "Help Me!"
        Me.tlpCR2.SetToolTip(Me.lnkSR1ReadHelp, "Click for help on setting Control Register 2 (CR2)")
        Me.tlpSR1.SetToolTip(Me.lnkSR1ReadHelp, "Click here for help on reading Status Register 1 (SR1)")
        '
        'lblOVCXNB
        '
        Me.lblOVCXNB.AutoSize = True
        Me.lblOVCXNB.Location = New System.Drawing.Point(16, 85)
        Me.lblOVCXNB.Name = "lblOVCXNB"
        Me.lblOVCXNB.Size = New System.Drawing.Size(16, 13)
        Me.lblOVCXNB.TabIndex = 5
        Me.lblOVCXNB.Text = "..."
        Me.tlpSR1.SetToolTip(Me.lblOVCXNB, "Displays the Over Current detection on X H-bridge: MOTXN terminal, bottom transist" & _
                "or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read SR1"" button or enable the automatic Refresh " & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the current value.")
        '
        'lblOVCXNT
        '
        Me.lblOVCXNT.AutoSize = True
        Me.lblOVCXNT.Location = New System.Drawing.Point(16, 69)
        Me.lblOVCXNT.Name = "lblOVCXNT"
        Me.lblOVCXNT.Size = New System.Drawing.Size(16, 13)
        Me.lblOVCXNT.TabIndex = 4
        Me.lblOVCXNT.Text = "..."
        Me.tlpSR1.SetToolTip(Me.lblOVCXNT, "Displays the Over Current detection on X H-bridge: MOTXN terminal, top transistor" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read SR1"" button or enable the automatic Refresh " & Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & "for the current value.")
        '
        'lblOVCXPB
        '
        Me.lblOVCXPB.AutoSize = True
        Me.lblOVCXPB.Location = New System.Drawing.Point(16, 53)
        Me.lblOVCXPB.Name = "lblOVCXPB"
        Me.lblOVCXPB.Size = New System.Drawing.Size(16, 13)
        Me.lblOVCXPB.TabIndex = 3
        Me.lblOVCXPB.Text = "..."
        Me.tlpSR1.SetToolTip(Me.lblOVCXPB, "Displays the Over Current detection on X H-bridge: MOTXP terminal, bottom transist" & _
                "or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read SR1"" button or enable the automatic Refresh " & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the current value.")
        '
        'lblOVCXPT
        '
        Me.lblOVCXPT.AutoSize = True
        Me.lblOVCXPT.Location = New System.Drawing.Point(16, 36)
        Me.lblOVCXPT.Name = "lblOVCXPT"
        Me.lblOVCXPT.Size = New System.Drawing.Size(16, 13)
        Me.lblOVCXPT.TabIndex = 2
        Me.lblOVCXPT.Text = "..."
        Me.tlpSR1.SetToolTip(Me.lblOVCXPT, "Displays the Over Current detection on X H-bridge: MOTXP terminal, top transistor" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read SR1"" button or enable the automatic Refresh " & Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & "for the current value.")
        '
        'lblSR1Read
        '
        Me.lblSR1Read.AutoSize = True
        Me.lblSR1Read.Location = New System.Drawing.Point(164, 16)
        Me.lblSR1Read.Name = "lblSR1Read"
        Me.lblSR1Read.Size = New System.Drawing.Size(16, 13)
        Me.lblSR1Read.TabIndex = 1
        Me.lblSR1Read.Text = "..."
        Me.tlpSR1.SetToolTip(Me.lblSR1Read, resources.GetString("lblSR1Read.ToolTip"))
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(7, 16)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(151, 13)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Status Register 1 (Addr &&H05):"
        Me.tlpSR1.SetToolTip(Me.Label35, "Displays the data of Status Register 1 (SR1)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is located at address &H05." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Press the ""Read SR1"" button or enable the automatic Refresh " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the current data.")
        '
        'Panel5
        '
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 188)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(255, 5)
        Me.Panel5.TabIndex = 1
        '
        'pnlSR0
        '
        Me.pnlSR0.Controls.Add(Me.grpSR0)
        Me.pnlSR0.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSR0.Location = New System.Drawing.Point(0, 0)
        Me.pnlSR0.Name = "pnlSR0"
        Me.pnlSR0.Size = New System.Drawing.Size(255, 188)
        Me.pnlSR0.TabIndex = 0
        '
        'grpSR0
        '
        Me.grpSR0.Controls.Add(Me.lblTR)
        Me.grpSR0.Controls.Add(Me.chkSR0Read)
        Me.grpSR0.Controls.Add(Me.lblSR0Read)
        Me.grpSR0.Controls.Add(Me.Label34)
        Me.grpSR0.Controls.Add(Me.lnkSR0ReadHelp)
        Me.grpSR0.Controls.Add(Me.btnSR0Read)
        Me.grpSR0.Controls.Add(Me.lblOpenY)
        Me.grpSR0.Controls.Add(Me.lblOpenX)
        Me.grpSR0.Controls.Add(Me.lblWD)
        Me.grpSR0.Controls.Add(Me.lblCPFail)
        Me.grpSR0.Controls.Add(Me.lblTW)
        Me.grpSR0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSR0.Location = New System.Drawing.Point(0, 0)
        Me.grpSR0.Name = "grpSR0"
        Me.grpSR0.Size = New System.Drawing.Size(255, 188)
        Me.grpSR0.TabIndex = 0
        Me.grpSR0.TabStop = False
        Me.grpSR0.Text = "Read Status Register 0 (SR0)"
        '
        'lblTR
        '
        Me.lblTR.AutoSize = True
        Me.lblTR.Location = New System.Drawing.Point(16, 117)
        Me.lblTR.Name = "lblTR"
        Me.lblTR.Size = New System.Drawing.Size(16, 13)
        Me.lblTR.TabIndex = 16
        Me.lblTR.Text = "..."
        Me.tlpSR0.SetToolTip(Me.lblTR, "Displays the Thermal Range." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read SR0"" button or enable " & _
                "the automatic Refresh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the current status.")
        '
        'chkSR0Read
        '
        Me.chkSR0Read.AutoSize = True
        Me.chkSR0Read.Location = New System.Drawing.Point(154, 167)
        Me.chkSR0Read.Name = "chkSR0Read"
        Me.chkSR0Read.Size = New System.Drawing.Size(63, 17)
        Me.chkSR0Read.TabIndex = 15
        Me.chkSR0Read.Text = "Refresh"
        Me.tlpSR0.SetToolTip(Me.chkSR0Read, "Enable to read Status Register 0 (SR0) every time interval. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time interval can be set in menu Option" & _
                "s > Refresh Timer.")
        Me.chkSR0Read.UseVisualStyleBackColor = True
        '
        'lblSR0Read
        '
        Me.lblSR0Read.AutoSize = True
        Me.lblSR0Read.Location = New System.Drawing.Point(164, 16)
        Me.lblSR0Read.Name = "lblSR0Read"
        Me.lblSR0Read.Size = New System.Drawing.Size(16, 13)
        Me.lblSR0Read.TabIndex = 14
        Me.lblSR0Read.Text = "..."
        Me.tlpSR0.SetToolTip(Me.lblSR0Read, resources.GetString("lblSR0Read.ToolTip"))
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(7, 16)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(151, 13)
        Me.Label34.TabIndex = 13
        Me.Label34.Text = "Status Register 0 (Addr &&H04):"
        Me.tlpSR0.SetToolTip(Me.Label34, "Displays the data of Status Register 0 (SR0)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is located at address &H04." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Press the ""Read SR0"" button or enable the automatic Refresh " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the current data.")
        '
        'lnkSR0ReadHelp
        '
        Me.lnkSR0ReadHelp.AutoSize = True
        Me.lnkSR0ReadHelp.Location = New System.Drawing.Point(16, 142)
        Me.lnkSR0ReadHelp.Name = "lnkSR0ReadHelp"
        Me.lnkSR0ReadHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkSR0ReadHelp.TabIndex = 12
        Me.lnkSR0ReadHelp.TabStop = True
        Me.lnkSR0ReadHelp.Text = "Help Me!"
        Me.tlpSR0.SetToolTip(Me.lnkSR0ReadHelp, "Click here for help on reading Status Register 0 (SR0)")
        '
        'btnSR0Read
        '
        Me.btnSR0Read.Location = New System.Drawing.Point(149, 135)
        Me.btnSR0Read.Name = "btnSR0Read"
        Me.btnSR0Read.Size = New System.Drawing.Size(100, 27)
        Me.btnSR0Read.TabIndex = 12
        Me.btnSR0Read.Text = "Read SR0"
        Me.tlpSR0.SetToolTip(Me.btnSR0Read, "Press this button to read Status Register 0 (SR0)")
        Me.btnSR0Read.UseVisualStyleBackColor = True
        '
        'lblOpenY
        '
        Me.lblOpenY.AutoSize = True
        Me.lblOpenY.Location = New System.Drawing.Point(16, 101)
        Me.lblOpenY.Name = "lblOpenY"
        Me.lblOpenY.Size = New System.Drawing.Size(16, 13)
        Me.lblOpenY.TabIndex = 4
        Me.lblOpenY.Text = "..."
        Me.tlpSR0.SetToolTip(Me.lblOpenY, "Displays the Open Coil Y status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read SR0"" button or enable " & _
                "the automatic Refresh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the current status.")
        '
        'lblOpenX
        '
        Me.lblOpenX.AutoSize = True
        Me.lblOpenX.Location = New System.Drawing.Point(16, 85)
        Me.lblOpenX.Name = "lblOpenX"
        Me.lblOpenX.Size = New System.Drawing.Size(16, 13)
        Me.lblOpenX.TabIndex = 3
        Me.lblOpenX.Text = "..."
        Me.tlpSR0.SetToolTip(Me.lblOpenX, "Displays the Open Coil X status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read SR0"" button or enable " & _
                "the automatic Refresh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the current status.")
        '
        'lblWD
        '
        Me.lblWD.AutoSize = True
        Me.lblWD.Location = New System.Drawing.Point(16, 69)
        Me.lblWD.Name = "lblWD"
        Me.lblWD.Size = New System.Drawing.Size(16, 13)
        Me.lblWD.TabIndex = 2
        Me.lblWD.Text = "..."
        Me.tlpSR0.SetToolTip(Me.lblWD, "Displays the Watchdog Event status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read SR0"" button or enable " & _
                "the automatic Refresh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the current status.")
        '
        'lblCPFail
        '
        Me.lblCPFail.AutoSize = True
        Me.lblCPFail.Location = New System.Drawing.Point(16, 53)
        Me.lblCPFail.Name = "lblCPFail"
        Me.lblCPFail.Size = New System.Drawing.Size(16, 13)
        Me.lblCPFail.TabIndex = 1
        Me.lblCPFail.Text = "..."
        Me.tlpSR0.SetToolTip(Me.lblCPFail, "Displays the Charge Pump Failure status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read SR0"" button or enab" & _
                "le the automatic Refresh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the current status.")
        '
        'lblTW
        '
        Me.lblTW.AutoSize = True
        Me.lblTW.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTW.Location = New System.Drawing.Point(16, 37)
        Me.lblTW.Name = "lblTW"
        Me.lblTW.Size = New System.Drawing.Size(16, 13)
        Me.lblTW.TabIndex = 0
        Me.lblTW.Text = "..."
        Me.tlpSR0.SetToolTip(Me.lblTW, "Displays the Thermal Warning status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read SR0"" button or enable " & _
                "the automatic Refresh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for the current status.")
        '
        'pnlCR2
        '
        Me.pnlCR2.Controls.Add(Me.pnlCR2Read)
        Me.pnlCR2.Controls.Add(Me.Panel1)
        Me.pnlCR2.Controls.Add(Me.pnlCR2Set)
        Me.pnlCR2.Location = New System.Drawing.Point(732, 3)
        Me.pnlCR2.Name = "pnlCR2"
        Me.pnlCR2.Size = New System.Drawing.Size(237, 992)
        Me.pnlCR2.TabIndex = 2
        '
        'pnlCR2Read
        '
        Me.pnlCR2Read.Controls.Add(Me.grpCR2Read)
        Me.pnlCR2Read.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCR2Read.Location = New System.Drawing.Point(0, 651)
        Me.pnlCR2Read.Name = "pnlCR2Read"
        Me.pnlCR2Read.Size = New System.Drawing.Size(237, 233)
        Me.pnlCR2Read.TabIndex = 2
        '
        'grpCR2Read
        '
        Me.grpCR2Read.Controls.Add(Me.lblSLAOFFHex)
        Me.grpCR2Read.Controls.Add(Me.lblSLAOFF)
        Me.grpCR2Read.Controls.Add(Me.lblSLAOFFText)
        Me.grpCR2Read.Controls.Add(Me.lnkCR2ReadHelp)
        Me.grpCR2Read.Controls.Add(Me.btnCR2Read)
        Me.grpCR2Read.Controls.Add(Me.lblSLATHex)
        Me.grpCR2Read.Controls.Add(Me.lblSLAT)
        Me.grpCR2Read.Controls.Add(Me.lblSLAGHex)
        Me.grpCR2Read.Controls.Add(Me.lblSLAG)
        Me.grpCR2Read.Controls.Add(Me.lblSleepHex)
        Me.grpCR2Read.Controls.Add(Me.lblSleep)
        Me.grpCR2Read.Controls.Add(Me.lblMotEnHex)
        Me.grpCR2Read.Controls.Add(Me.lblMotEn)
        Me.grpCR2Read.Controls.Add(Me.Label33)
        Me.grpCR2Read.Controls.Add(Me.Label32)
        Me.grpCR2Read.Controls.Add(Me.Label31)
        Me.grpCR2Read.Controls.Add(Me.Label30)
        Me.grpCR2Read.Controls.Add(Me.lblCR2Read)
        Me.grpCR2Read.Controls.Add(Me.Label29)
        Me.grpCR2Read.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpCR2Read.Location = New System.Drawing.Point(0, 0)
        Me.grpCR2Read.Name = "grpCR2Read"
        Me.grpCR2Read.Size = New System.Drawing.Size(237, 233)
        Me.grpCR2Read.TabIndex = 0
        Me.grpCR2Read.TabStop = False
        Me.grpCR2Read.Text = "Read Control Register 2 (CR2)"
        '
        'lblSLAOFFHex
        '
        Me.lblSLAOFFHex.AutoSize = True
        Me.lblSLAOFFHex.Location = New System.Drawing.Point(107, 176)
        Me.lblSLAOFFHex.Name = "lblSLAOFFHex"
        Me.lblSLAOFFHex.Size = New System.Drawing.Size(16, 13)
        Me.lblSLAOFFHex.TabIndex = 20
        Me.lblSLAOFFHex.Text = "..."
        Me.tlpCR2.SetToolTip(Me.lblSLAOFFHex, "Displays the SLA Offset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal value)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pre" & _
                "ss the ""Read CR2"" button for the current value.")
        '
        'lblSLAOFF
        '
        Me.lblSLAOFF.AutoSize = True
        Me.lblSLAOFF.Location = New System.Drawing.Point(107, 163)
        Me.lblSLAOFF.Name = "lblSLAOFF"
        Me.lblSLAOFF.Size = New System.Drawing.Size(16, 13)
        Me.lblSLAOFF.TabIndex = 19
        Me.lblSLAOFF.Text = "..."
        Me.tlpCR2.SetToolTip(Me.lblSLAOFF, "Displays the SLA Offset." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR2"" button for the curr" & _
                "ent value.")
        '
        'lblSLAOFFText
        '
        Me.lblSLAOFFText.AutoSize = True
        Me.lblSLAOFFText.Location = New System.Drawing.Point(40, 163)
        Me.lblSLAOFFText.Name = "lblSLAOFFText"
        Me.lblSLAOFFText.Size = New System.Drawing.Size(61, 13)
        Me.lblSLAOFFText.TabIndex = 18
        Me.lblSLAOFFText.Text = "SLA Offset:"
        Me.tlpCR2.SetToolTip(Me.lblSLAOFFText, "Displays the SLA Offset." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR2"" button for the curr" & _
                "ent value.")
        '
        'lnkCR2ReadHelp
        '
        Me.lnkCR2ReadHelp.AutoSize = True
        Me.lnkCR2ReadHelp.Location = New System.Drawing.Point(8, 205)
        Me.lnkCR2ReadHelp.Name = "lnkCR2ReadHelp"
        Me.lnkCR2ReadHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkCR2ReadHelp.TabIndex = 17
        Me.lnkCR2ReadHelp.TabStop = True
        Me.lnkCR2ReadHelp.Text = "Help Me!"
        Me.tlpCR2.SetToolTip(Me.lnkCR2ReadHelp, "Click here for help on reading Control Register 2 (CR2)")
        '
        'btnCR2Read
        '
        Me.btnCR2Read.Location = New System.Drawing.Point(131, 198)
        Me.btnCR2Read.Name = "btnCR2Read"
        Me.btnCR2Read.Size = New System.Drawing.Size(100, 27)
        Me.btnCR2Read.TabIndex = 17
        Me.btnCR2Read.Text = "Read CR2"
        Me.tlpCR2.SetToolTip(Me.btnCR2Read, "Press this button to read Control Register 2 (CR2)")
        Me.btnCR2Read.UseVisualStyleBackColor = True
        '
        'lblSLATHex
        '
        Me.lblSLATHex.AutoSize = True
        Me.lblSLATHex.Location = New System.Drawing.Point(107, 145)
        Me.lblSLATHex.Name = "lblSLATHex"
        Me.lblSLATHex.Size = New System.Drawing.Size(16, 13)
        Me.lblSLATHex.TabIndex = 13
        Me.lblSLATHex.Text = "..."
        Me.tlpCR2.SetToolTip(Me.lblSLATHex, "Displays the SLA Transparency status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Press the ""Read CR2"" for the current status.")
        '
        'lblSLAT
        '
        Me.lblSLAT.AutoSize = True
        Me.lblSLAT.Location = New System.Drawing.Point(107, 132)
        Me.lblSLAT.Name = "lblSLAT"
        Me.lblSLAT.Size = New System.Drawing.Size(16, 13)
        Me.lblSLAT.TabIndex = 12
        Me.lblSLAT.Text = "..."
        Me.tlpCR2.SetToolTip(Me.lblSLAT, "Displays the SLA Transparency status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR2"" for the current" & _
                " status.")
        '
        'lblSLAGHex
        '
        Me.lblSLAGHex.AutoSize = True
        Me.lblSLAGHex.Location = New System.Drawing.Point(107, 114)
        Me.lblSLAGHex.Name = "lblSLAGHex"
        Me.lblSLAGHex.Size = New System.Drawing.Size(16, 13)
        Me.lblSLAGHex.TabIndex = 11
        Me.lblSLAGHex.Text = "..."
        Me.tlpCR2.SetToolTip(Me.lblSLAGHex, "Displays the SLA Gain value" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P" & _
                "ress the ""Read CR2"" button for the current value.")
        '
        'lblSLAG
        '
        Me.lblSLAG.AutoSize = True
        Me.lblSLAG.Location = New System.Drawing.Point(107, 101)
        Me.lblSLAG.Name = "lblSLAG"
        Me.lblSLAG.Size = New System.Drawing.Size(16, 13)
        Me.lblSLAG.TabIndex = 10
        Me.lblSLAG.Text = "..."
        Me.tlpCR2.SetToolTip(Me.lblSLAG, "Displays the SLA Gain value." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR2"" button for the current value.")
        '
        'lblSleepHex
        '
        Me.lblSleepHex.AutoSize = True
        Me.lblSleepHex.Location = New System.Drawing.Point(107, 83)
        Me.lblSleepHex.Name = "lblSleepHex"
        Me.lblSleepHex.Size = New System.Drawing.Size(16, 13)
        Me.lblSleepHex.TabIndex = 9
        Me.lblSleepHex.Text = "..."
        Me.tlpCR2.SetToolTip(Me.lblSleepHex, "Displays the Sleep Mode status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the """ & _
                "Read CR2"" button for the current status.")
        '
        'lblSleep
        '
        Me.lblSleep.AutoSize = True
        Me.lblSleep.Location = New System.Drawing.Point(107, 70)
        Me.lblSleep.Name = "lblSleep"
        Me.lblSleep.Size = New System.Drawing.Size(16, 13)
        Me.lblSleep.TabIndex = 8
        Me.lblSleep.Text = "..."
        Me.tlpCR2.SetToolTip(Me.lblSleep, "Displays the Sleep Mode status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR2"" button for the current " & _
                "status.")
        '
        'lblMotEnHex
        '
        Me.lblMotEnHex.AutoSize = True
        Me.lblMotEnHex.Location = New System.Drawing.Point(107, 52)
        Me.lblMotEnHex.Name = "lblMotEnHex"
        Me.lblMotEnHex.Size = New System.Drawing.Size(16, 13)
        Me.lblMotEnHex.TabIndex = 7
        Me.lblMotEnHex.Text = "..."
        Me.tlpCR2.SetToolTip(Me.lblMotEnHex, "Displays if motor is enabled or not" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P" & _
                "ress the ""Read CR2"" button for the current status.")
        '
        'lblMotEn
        '
        Me.lblMotEn.AutoSize = True
        Me.lblMotEn.Location = New System.Drawing.Point(107, 39)
        Me.lblMotEn.Name = "lblMotEn"
        Me.lblMotEn.Size = New System.Drawing.Size(16, 13)
        Me.lblMotEn.TabIndex = 6
        Me.lblMotEn.Text = "..."
        Me.tlpCR2.SetToolTip(Me.lblMotEn, "Displays if motor is enabled or not." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR2"" button for" & _
                " the current status.")
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(3, 132)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(98, 13)
        Me.Label33.TabIndex = 5
        Me.Label33.Text = "SLA Transparency:"
        Me.tlpCR2.SetToolTip(Me.Label33, "Displays the SLA Transparency status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR2"" for the current" & _
                " status.")
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(46, 101)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(55, 13)
        Me.Label32.TabIndex = 4
        Me.Label32.Text = "SLA Gain:"
        Me.tlpCR2.SetToolTip(Me.Label32, "Displays the SLA Gain value." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR2"" button for the current value.")
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(34, 70)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(67, 13)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "Sleep Mode:"
        Me.tlpCR2.SetToolTip(Me.Label31, "Displays the Sleep Mode status." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR2"" button for the curren" & _
                "t status.")
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(22, 39)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(79, 13)
        Me.Label30.TabIndex = 2
        Me.Label30.Text = "Motor Enabled:"
        Me.tlpCR2.SetToolTip(Me.Label30, "Displays if motor is enabled or not." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR2"" button for" & _
                " the current status.")
        '
        'lblCR2Read
        '
        Me.lblCR2Read.AutoSize = True
        Me.lblCR2Read.Location = New System.Drawing.Point(166, 18)
        Me.lblCR2Read.Name = "lblCR2Read"
        Me.lblCR2Read.Size = New System.Drawing.Size(16, 13)
        Me.lblCR2Read.TabIndex = 1
        Me.lblCR2Read.Text = "..."
        Me.tlpCR2.SetToolTip(Me.lblCR2Read, "Displays the data of Control Register 2 (CR2)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is located at address &H03." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data is in " & _
                "hexadecimal notation." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR2"" button for the current data.")
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 18)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(154, 13)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Control Register 2 (Addr &&H03):"
        Me.tlpCR2.SetToolTip(Me.Label29, "Displays the data of Control Register 2 (CR2)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is located at address &H03." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Press the ""Read CR2"" button for the current data.")
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 423)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(237, 228)
        Me.Panel1.TabIndex = 1
        '
        'pnlCR2Set
        '
        Me.pnlCR2Set.Controls.Add(Me.grpCR2Set)
        Me.pnlCR2Set.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCR2Set.Location = New System.Drawing.Point(0, 0)
        Me.pnlCR2Set.Name = "pnlCR2Set"
        Me.pnlCR2Set.Size = New System.Drawing.Size(237, 423)
        Me.pnlCR2Set.TabIndex = 0
        '
        'grpCR2Set
        '
        Me.grpCR2Set.Controls.Add(Me.grpSLAOFF)
        Me.grpCR2Set.Controls.Add(Me.lnkCR2SetHelp)
        Me.grpCR2Set.Controls.Add(Me.btnCR2Set)
        Me.grpCR2Set.Controls.Add(Me.grpSLAT)
        Me.grpCR2Set.Controls.Add(Me.grpSLAG)
        Me.grpCR2Set.Controls.Add(Me.grpSleep)
        Me.grpCR2Set.Controls.Add(Me.grpMotEn)
        Me.grpCR2Set.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpCR2Set.Location = New System.Drawing.Point(0, 0)
        Me.grpCR2Set.Name = "grpCR2Set"
        Me.grpCR2Set.Size = New System.Drawing.Size(237, 423)
        Me.grpCR2Set.TabIndex = 0
        Me.grpCR2Set.TabStop = False
        Me.grpCR2Set.Text = "Set Control Register 2 (CR2)"
        '
        'grpSLAOFF
        '
        Me.grpSLAOFF.Controls.Add(Me.Label24)
        Me.grpSLAOFF.Controls.Add(Me.Label22)
        Me.grpSLAOFF.Controls.Add(Me.cmbSLAOFFHex)
        Me.grpSLAOFF.Controls.Add(Me.cmbSLAOFF)
        Me.grpSLAOFF.Location = New System.Drawing.Point(6, 310)
        Me.grpSLAOFF.Name = "grpSLAOFF"
        Me.grpSLAOFF.Size = New System.Drawing.Size(225, 70)
        Me.grpSLAOFF.TabIndex = 12
        Me.grpSLAOFF.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(174, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(20, 13)
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "[V]"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(43, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(61, 13)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "SLA Offset:"
        Me.tlpCR2.SetToolTip(Me.Label22, "Set the SLA Offset.")
        '
        'cmbSLAOFFHex
        '
        Me.cmbSLAOFFHex.FormattingEnabled = True
        Me.cmbSLAOFFHex.Items.AddRange(New Object() {"&H00", "&H01"})
        Me.cmbSLAOFFHex.Location = New System.Drawing.Point(110, 40)
        Me.cmbSLAOFFHex.Name = "cmbSLAOFFHex"
        Me.cmbSLAOFFHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbSLAOFFHex.TabIndex = 2
        Me.tlpCR2.SetToolTip(Me.cmbSLAOFFHex, "Set SLA Offset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation).")
        '
        'cmbSLAOFF
        '
        Me.cmbSLAOFF.FormattingEnabled = True
        Me.cmbSLAOFF.Items.AddRange(New Object() {"0.6", "1.2"})
        Me.cmbSLAOFF.Location = New System.Drawing.Point(110, 13)
        Me.cmbSLAOFF.Name = "cmbSLAOFF"
        Me.cmbSLAOFF.Size = New System.Drawing.Size(60, 21)
        Me.cmbSLAOFF.TabIndex = 0
        Me.tlpCR2.SetToolTip(Me.cmbSLAOFF, "Set SLA Offset")
        '
        'lnkCR2SetHelp
        '
        Me.lnkCR2SetHelp.AutoSize = True
        Me.lnkCR2SetHelp.Location = New System.Drawing.Point(8, 394)
        Me.lnkCR2SetHelp.Name = "lnkCR2SetHelp"
        Me.lnkCR2SetHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkCR2SetHelp.TabIndex = 11
        Me.lnkCR2SetHelp.TabStop = True
        Me.lnkCR2SetHelp.Text = "Help Me!"
        Me.tlpCR2.SetToolTip(Me.lnkCR2SetHelp, "Click here for help on setting Control Register 2 (CR2)")
        '
        'btnCR2Set
        '
        Me.btnCR2Set.Location = New System.Drawing.Point(131, 387)
        Me.btnCR2Set.Name = "btnCR2Set"
        Me.btnCR2Set.Size = New System.Drawing.Size(100, 27)
        Me.btnCR2Set.TabIndex = 11
        Me.btnCR2Set.Text = "Set CR2"
        Me.tlpCR2.SetToolTip(Me.btnCR2Set, "Press this button to set Control Register 2 (CR2)")
        Me.btnCR2Set.UseVisualStyleBackColor = True
        '
        'grpSLAT
        '
        Me.grpSLAT.Controls.Add(Me.cmbSLATHex)
        Me.grpSLAT.Controls.Add(Me.cmbSLAT)
        Me.grpSLAT.Controls.Add(Me.Label28)
        Me.grpSLAT.Location = New System.Drawing.Point(6, 240)
        Me.grpSLAT.Name = "grpSLAT"
        Me.grpSLAT.Size = New System.Drawing.Size(225, 70)
        Me.grpSLAT.TabIndex = 3
        Me.grpSLAT.TabStop = False
        '
        'cmbSLATHex
        '
        Me.cmbSLATHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSLATHex.FormattingEnabled = True
        Me.cmbSLATHex.Items.AddRange(New Object() {"&H00", "&H01"})
        Me.cmbSLATHex.Location = New System.Drawing.Point(110, 40)
        Me.cmbSLATHex.Name = "cmbSLATHex"
        Me.cmbSLATHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbSLATHex.TabIndex = 2
        Me.tlpCR2.SetToolTip(Me.cmbSLATHex, "Set SLA Transparency" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)")
        '
        'cmbSLAT
        '
        Me.cmbSLAT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSLAT.FormattingEnabled = True
        Me.cmbSLAT.Items.AddRange(New Object() {"Not Transparent", "Transparent"})
        Me.cmbSLAT.Location = New System.Drawing.Point(110, 13)
        Me.cmbSLAT.Name = "cmbSLAT"
        Me.cmbSLAT.Size = New System.Drawing.Size(109, 21)
        Me.cmbSLAT.TabIndex = 1
        Me.tlpCR2.SetToolTip(Me.cmbSLAT, "Set SLA Transparency")
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(98, 13)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "SLA Transparency:"
        Me.tlpCR2.SetToolTip(Me.Label28, "Change SLA Transparency")
        '
        'grpSLAG
        '
        Me.grpSLAG.Controls.Add(Me.lblMaxVBEMF)
        Me.grpSLAG.Controls.Add(Me.lblMaxVBEMFText)
        Me.grpSLAG.Controls.Add(Me.cmbSLAGHex)
        Me.grpSLAG.Controls.Add(Me.cmbSLAG)
        Me.grpSLAG.Controls.Add(Me.Label27)
        Me.grpSLAG.Location = New System.Drawing.Point(6, 154)
        Me.grpSLAG.Name = "grpSLAG"
        Me.grpSLAG.Size = New System.Drawing.Size(225, 86)
        Me.grpSLAG.TabIndex = 2
        Me.grpSLAG.TabStop = False
        '
        'lblMaxVBEMF
        '
        Me.lblMaxVBEMF.AutoSize = True
        Me.lblMaxVBEMF.Location = New System.Drawing.Point(110, 67)
        Me.lblMaxVBEMF.Name = "lblMaxVBEMF"
        Me.lblMaxVBEMF.Size = New System.Drawing.Size(16, 13)
        Me.lblMaxVBEMF.TabIndex = 4
        Me.lblMaxVBEMF.Text = "..."
        Me.tlpCR2.SetToolTip(Me.lblMaxVBEMF, "Displays the maximum BEMF that can be monitored on the SLA-pin.")
        '
        'lblMaxVBEMFText
        '
        Me.lblMaxVBEMFText.AutoSize = True
        Me.lblMaxVBEMFText.Location = New System.Drawing.Point(0, 67)
        Me.lblMaxVBEMFText.Name = "lblMaxVBEMFText"
        Me.lblMaxVBEMFText.Size = New System.Drawing.Size(104, 13)
        Me.lblMaxVBEMFText.TabIndex = 3
        Me.lblMaxVBEMFText.Text = "Max. BEMF Voltage:"
        Me.tlpCR2.SetToolTip(Me.lblMaxVBEMFText, "Displays the maximum Bemf voltage that can be monitored on the SLA-pin.")
        '
        'cmbSLAGHex
        '
        Me.cmbSLAGHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSLAGHex.FormattingEnabled = True
        Me.cmbSLAGHex.Location = New System.Drawing.Point(110, 40)
        Me.cmbSLAGHex.Name = "cmbSLAGHex"
        Me.cmbSLAGHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbSLAGHex.TabIndex = 2
        Me.tlpCR2.SetToolTip(Me.cmbSLAGHex, "Change SLA Gain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)")
        '
        'cmbSLAG
        '
        Me.cmbSLAG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSLAG.FormattingEnabled = True
        Me.cmbSLAG.Location = New System.Drawing.Point(110, 13)
        Me.cmbSLAG.Name = "cmbSLAG"
        Me.cmbSLAG.Size = New System.Drawing.Size(60, 21)
        Me.cmbSLAG.TabIndex = 1
        Me.tlpCR2.SetToolTip(Me.cmbSLAG, "Change SLA Gain")
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(49, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(55, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "SLA Gain:"
        Me.tlpCR2.SetToolTip(Me.Label27, "Set SLA Gain")
        '
        'grpSleep
        '
        Me.grpSleep.Controls.Add(Me.cmbSleepHex)
        Me.grpSleep.Controls.Add(Me.cmbSleep)
        Me.grpSleep.Controls.Add(Me.Label26)
        Me.grpSleep.Location = New System.Drawing.Point(6, 85)
        Me.grpSleep.Name = "grpSleep"
        Me.grpSleep.Size = New System.Drawing.Size(225, 69)
        Me.grpSleep.TabIndex = 1
        Me.grpSleep.TabStop = False
        '
        'cmbSleepHex
        '
        Me.cmbSleepHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSleepHex.FormattingEnabled = True
        Me.cmbSleepHex.Items.AddRange(New Object() {"&H00", "&H01"})
        Me.cmbSleepHex.Location = New System.Drawing.Point(110, 40)
        Me.cmbSleepHex.Name = "cmbSleepHex"
        Me.cmbSleepHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbSleepHex.TabIndex = 2
        Me.tlpCR2.SetToolTip(Me.cmbSleepHex, "Change Sleep Mode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)")
        '
        'cmbSleep
        '
        Me.cmbSleep.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSleep.FormattingEnabled = True
        Me.cmbSleep.Items.AddRange(New Object() {"Off", "On"})
        Me.cmbSleep.Location = New System.Drawing.Point(110, 13)
        Me.cmbSleep.Name = "cmbSleep"
        Me.cmbSleep.Size = New System.Drawing.Size(60, 21)
        Me.cmbSleep.TabIndex = 1
        Me.tlpCR2.SetToolTip(Me.cmbSleep, "Change Sleep Mode")
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(37, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(67, 13)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Sleep Mode:"
        Me.tlpCR2.SetToolTip(Me.Label26, "Set Sleep Mode")
        '
        'grpMotEn
        '
        Me.grpMotEn.Controls.Add(Me.cmbMotEnHex)
        Me.grpMotEn.Controls.Add(Me.cmbMotEn)
        Me.grpMotEn.Controls.Add(Me.Label25)
        Me.grpMotEn.Location = New System.Drawing.Point(6, 16)
        Me.grpMotEn.Name = "grpMotEn"
        Me.grpMotEn.Size = New System.Drawing.Size(225, 69)
        Me.grpMotEn.TabIndex = 0
        Me.grpMotEn.TabStop = False
        '
        'cmbMotEnHex
        '
        Me.cmbMotEnHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMotEnHex.FormattingEnabled = True
        Me.cmbMotEnHex.Items.AddRange(New Object() {"&H00", "&H01"})
        Me.cmbMotEnHex.Location = New System.Drawing.Point(110, 40)
        Me.cmbMotEnHex.Name = "cmbMotEnHex"
        Me.cmbMotEnHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbMotEnHex.TabIndex = 2
        Me.tlpCR2.SetToolTip(Me.cmbMotEnHex, "Enable/disable Motor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)")
        '
        'cmbMotEn
        '
        Me.cmbMotEn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMotEn.FormattingEnabled = True
        Me.cmbMotEn.Items.AddRange(New Object() {"No", "Yes"})
        Me.cmbMotEn.Location = New System.Drawing.Point(110, 13)
        Me.cmbMotEn.Name = "cmbMotEn"
        Me.cmbMotEn.Size = New System.Drawing.Size(60, 21)
        Me.cmbMotEn.TabIndex = 1
        Me.tlpCR2.SetToolTip(Me.cmbMotEn, "Enable/disable Motor")
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(25, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(79, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Motor Enabled:"
        Me.tlpCR2.SetToolTip(Me.Label25, "Enable/disable Motor")
        '
        'pnlCR1
        '
        Me.pnlCR1.Controls.Add(Me.pnlCR1Read)
        Me.pnlCR1.Controls.Add(Me.Panel3)
        Me.pnlCR1.Controls.Add(Me.pnlCR1Set)
        Me.pnlCR1.Location = New System.Drawing.Point(489, 3)
        Me.pnlCR1.Name = "pnlCR1"
        Me.pnlCR1.Size = New System.Drawing.Size(237, 992)
        Me.pnlCR1.TabIndex = 1
        '
        'pnlCR1Read
        '
        Me.pnlCR1Read.Controls.Add(Me.grpCR1Read)
        Me.pnlCR1Read.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCR1Read.Location = New System.Drawing.Point(0, 584)
        Me.pnlCR1Read.Name = "pnlCR1Read"
        Me.pnlCR1Read.Size = New System.Drawing.Size(237, 309)
        Me.pnlCR1Read.TabIndex = 2
        '
        'grpCR1Read
        '
        Me.grpCR1Read.Controls.Add(Me.lblTopBotSwitchHex)
        Me.grpCR1Read.Controls.Add(Me.lblTopBotSwitch)
        Me.grpCR1Read.Controls.Add(Me.lblTopBotSwitchText)
        Me.grpCR1Read.Controls.Add(Me.lblIOOutputHex)
        Me.grpCR1Read.Controls.Add(Me.lblIOOutput)
        Me.grpCR1Read.Controls.Add(Me.lblIOOutputText)
        Me.grpCR1Read.Controls.Add(Me.lblSMPRHex)
        Me.grpCR1Read.Controls.Add(Me.lblSMPR)
        Me.grpCR1Read.Controls.Add(Me.lblSMPRText)
        Me.grpCR1Read.Controls.Add(Me.lnkCR1ReadHelp)
        Me.grpCR1Read.Controls.Add(Me.btnCR1Read)
        Me.grpCR1Read.Controls.Add(Me.lblEMCHex)
        Me.grpCR1Read.Controls.Add(Me.lblEMC)
        Me.grpCR1Read.Controls.Add(Me.lblPWMJHex)
        Me.grpCR1Read.Controls.Add(Me.lblPWMJ)
        Me.grpCR1Read.Controls.Add(Me.lblPWMFHex)
        Me.grpCR1Read.Controls.Add(Me.lblPWMF)
        Me.grpCR1Read.Controls.Add(Me.lblNXTHex)
        Me.grpCR1Read.Controls.Add(Me.lblNXT)
        Me.grpCR1Read.Controls.Add(Me.lblDirHex)
        Me.grpCR1Read.Controls.Add(Me.lblEMCText)
        Me.grpCR1Read.Controls.Add(Me.lblPWMJText)
        Me.grpCR1Read.Controls.Add(Me.lblPWMFText)
        Me.grpCR1Read.Controls.Add(Me.Label21)
        Me.grpCR1Read.Controls.Add(Me.Label20)
        Me.grpCR1Read.Controls.Add(Me.lblCR1Read)
        Me.grpCR1Read.Controls.Add(Me.Label19)
        Me.grpCR1Read.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpCR1Read.Location = New System.Drawing.Point(0, 0)
        Me.grpCR1Read.Name = "grpCR1Read"
        Me.grpCR1Read.Size = New System.Drawing.Size(237, 309)
        Me.grpCR1Read.TabIndex = 0
        Me.grpCR1Read.TabStop = False
        Me.grpCR1Read.Text = "Read Control Register 1 (CR1)"
        '
        'lblTopBotSwitchHex
        '
        Me.lblTopBotSwitchHex.AutoSize = True
        Me.lblTopBotSwitchHex.Location = New System.Drawing.Point(104, 256)
    End Sub
End Class
