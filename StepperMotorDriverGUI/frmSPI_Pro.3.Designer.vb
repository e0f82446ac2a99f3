Partial Class frmSPI_Pro
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lblTopBotSwitchHex
        '
        Me.lblTopBotSwitchHex.Name = "lblTopBotSwitchHex"
        Me.lblTopBotSwitchHex.Size = New System.Drawing.Size(16, 13)
        Me.lblTopBotSwitchHex.TabIndex = 28
        Me.lblTopBotSwitchHex.Text = "..."
        Me.tlpCR1.SetToolTip(Me.lblTopBotSwitchHex, "Displays the non-overlapping time between Top/Bottom switching" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal value)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" but" & _
                "ton for the current value.")
        '
        'lblTopBotSwitch
        '
        Me.lblTopBotSwitch.AutoSize = True
        Me.lblTopBotSwitch.Location = New System.Drawing.Point(104, 243)
        Me.lblTopBotSwitch.Name = "lblTopBotSwitch"
        Me.lblTopBotSwitch.Size = New System.Drawing.Size(16, 13)
        Me.lblTopBotSwitch.TabIndex = 27
        Me.lblTopBotSwitch.Text = "..."
        Me.tlpCR1.SetToolTip(Me.lblTopBotSwitch, "Displays the non-overlapping time between Top/Bottom switching." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current value.")
        '
        'lblTopBotSwitchText
        '
        Me.lblTopBotSwitchText.AutoSize = True
        Me.lblTopBotSwitchText.Location = New System.Drawing.Point(45, 241)
        Me.lblTopBotSwitchText.Name = "lblTopBotSwitchText"
        Me.lblTopBotSwitchText.Size = New System.Drawing.Size(53, 13)
        Me.lblTopBotSwitchText.TabIndex = 26
        Me.lblTopBotSwitchText.Text = "No Cross:"
        Me.tlpCR1.SetToolTip(Me.lblTopBotSwitchText, "Displays the non-overlapping time between Top/Bottom switching." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current value.")
        '
        'lblIOOutputHex
        '
        Me.lblIOOutputHex.AutoSize = True
        Me.lblIOOutputHex.Location = New System.Drawing.Point(104, 225)
        Me.lblIOOutputHex.Name = "lblIOOutputHex"
        Me.lblIOOutputHex.Size = New System.Drawing.Size(16, 13)
        Me.lblIOOutputHex.TabIndex = 25
        Me.lblIOOutputHex.Text = "..."
        Me.tlpCR1.SetToolTip(Me.lblIOOutputHex, "Displays the digital IO Output type (open drain or push-pull)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current value.")
        '
        'lblIOOutput
        '
        Me.lblIOOutput.AutoSize = True
        Me.lblIOOutput.Location = New System.Drawing.Point(104, 212)
        Me.lblIOOutput.Name = "lblIOOutput"
        Me.lblIOOutput.Size = New System.Drawing.Size(16, 13)
        Me.lblIOOutput.TabIndex = 24
        Me.lblIOOutput.Text = "..."
        Me.tlpCR1.SetToolTip(Me.lblIOOutput, "Displays the digital IO Output type (open drain or push-pull)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current value.")
        '
        'lblIOOutputText
        '
        Me.lblIOOutputText.AutoSize = True
        Me.lblIOOutputText.Location = New System.Drawing.Point(42, 212)
        Me.lblIOOutputText.Name = "lblIOOutputText"
        Me.lblIOOutputText.Size = New System.Drawing.Size(56, 13)
        Me.lblIOOutputText.TabIndex = 23
        Me.lblIOOutputText.Text = "IO Output:"
        Me.tlpCR1.SetToolTip(Me.lblIOOutputText, "Displays the digital IO Output type (open drain or push-pull)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current value.")
        '
        'lblSMPRHex
        '
        Me.lblSMPRHex.AutoSize = True
        Me.lblSMPRHex.Location = New System.Drawing.Point(104, 194)
        Me.lblSMPRHex.Name = "lblSMPRHex"
        Me.lblSMPRHex.Size = New System.Drawing.Size(16, 13)
        Me.lblSMPRHex.TabIndex = 19
        Me.lblSMPRHex.Text = "..."
        '
        'lblSMPR
        '
        Me.lblSMPR.AutoSize = True
        Me.lblSMPR.Location = New System.Drawing.Point(104, 181)
        Me.lblSMPR.Name = "lblSMPR"
        Me.lblSMPR.Size = New System.Drawing.Size(16, 13)
        Me.lblSMPR.TabIndex = 18
        Me.lblSMPR.Text = "..."
        '
        'lblSMPRText
        '
        Me.lblSMPRText.AutoSize = True
        Me.lblSMPRText.Location = New System.Drawing.Point(13, 181)
        Me.lblSMPRText.Name = "lblSMPRText"
        Me.lblSMPRText.Size = New System.Drawing.Size(85, 13)
        Me.lblSMPRText.TabIndex = 17
        Me.lblSMPRText.Text = "Sampling BEMF:"
        '
        'lnkCR1ReadHelp
        '
        Me.lnkCR1ReadHelp.AutoSize = True
        Me.lnkCR1ReadHelp.Location = New System.Drawing.Point(6, 282)
        Me.lnkCR1ReadHelp.Name = "lnkCR1ReadHelp"
        Me.lnkCR1ReadHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkCR1ReadHelp.TabIndex = 11
        Me.lnkCR1ReadHelp.TabStop = True
        Me.lnkCR1ReadHelp.Text = "Help Me!"
        Me.tlpCR1.SetToolTip(Me.lnkCR1ReadHelp, "Click here for help on reading Control Register 1 (CR1)")
        '
        'btnCR1Read
        '
        Me.btnCR1Read.Location = New System.Drawing.Point(129, 275)
        Me.btnCR1Read.Name = "btnCR1Read"
        Me.btnCR1Read.Size = New System.Drawing.Size(100, 27)
        Me.btnCR1Read.TabIndex = 11
        Me.btnCR1Read.Text = "Read CR1"
        Me.tlpCR1.SetToolTip(Me.btnCR1Read, "Press this button to read Control Register 1 (CR1)")
        Me.btnCR1Read.UseVisualStyleBackColor = True
        '
        'lblEMCHex
        '
        Me.lblEMCHex.AutoSize = True
        Me.lblEMCHex.Location = New System.Drawing.Point(104, 163)
        Me.lblEMCHex.Name = "lblEMCHex"
        Me.lblEMCHex.Size = New System.Drawing.Size(16, 13)
        Me.lblEMCHex.TabIndex = 16
        Me.lblEMCHex.Text = "..."
        Me.tlpCR1.SetToolTip(Me.lblEMCHex, "Displays the dV/dt of the PWM voltage slopes on the motor pins" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current v" & _
                "alue.")
        '
        'lblEMC
        '
        Me.lblEMC.AutoSize = True
        Me.lblEMC.Location = New System.Drawing.Point(104, 150)
        Me.lblEMC.Name = "lblEMC"
        Me.lblEMC.Size = New System.Drawing.Size(16, 13)
        Me.lblEMC.TabIndex = 15
        Me.lblEMC.Text = "..."
        Me.tlpCR1.SetToolTip(Me.lblEMC, "Displays the dV/dt of the PWM voltage slopes on the motor pins." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current value.")
        '
        'lblPWMJHex
        '
        Me.lblPWMJHex.AutoSize = True
        Me.lblPWMJHex.Location = New System.Drawing.Point(104, 132)
        Me.lblPWMJHex.Name = "lblPWMJHex"
        Me.lblPWMJHex.Size = New System.Drawing.Size(16, 13)
        Me.lblPWMJHex.TabIndex = 14
        Me.lblPWMJHex.Text = "..."
        Me.tlpCR1.SetToolTip(Me.lblPWMJHex, "Displays the PWM Jitter of the PWM current control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current value.")
        '
        'lblPWMJ
        '
        Me.lblPWMJ.AutoSize = True
        Me.lblPWMJ.Location = New System.Drawing.Point(104, 119)
        Me.lblPWMJ.Name = "lblPWMJ"
        Me.lblPWMJ.Size = New System.Drawing.Size(16, 13)
        Me.lblPWMJ.TabIndex = 13
        Me.lblPWMJ.Text = "..."
        Me.tlpCR1.SetToolTip(Me.lblPWMJ, "Displays the PWM Jitter of the PWM current control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current value.")
        '
        'lblPWMFHex
        '
        Me.lblPWMFHex.AutoSize = True
        Me.lblPWMFHex.Location = New System.Drawing.Point(104, 101)
        Me.lblPWMFHex.Name = "lblPWMFHex"
        Me.lblPWMFHex.Size = New System.Drawing.Size(16, 13)
        Me.lblPWMFHex.TabIndex = 12
        Me.lblPWMFHex.Text = "..."
        Me.tlpCR1.SetToolTip(Me.lblPWMFHex, "Displays the PWM Frequency of the PWM current control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current value.")
        '
        'lblPWMF
        '
        Me.lblPWMF.AutoSize = True
        Me.lblPWMF.Location = New System.Drawing.Point(104, 88)
        Me.lblPWMF.Name = "lblPWMF"
        Me.lblPWMF.Size = New System.Drawing.Size(16, 13)
        Me.lblPWMF.TabIndex = 11
        Me.lblPWMF.Text = "..."
        Me.tlpCR1.SetToolTip(Me.lblPWMF, "Displays the PWM Frequency of the PWM current control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current value.")
        '
        'lblNXTHex
        '
        Me.lblNXTHex.AutoSize = True
        Me.lblNXTHex.Location = New System.Drawing.Point(104, 70)
        Me.lblNXTHex.Name = "lblNXTHex"
        Me.lblNXTHex.Size = New System.Drawing.Size(16, 13)
        Me.lblNXTHex.TabIndex = 10
        Me.lblNXTHex.Text = "..."
        Me.tlpCR1.SetToolTip(Me.lblNXTHex, "Displays the NXT Trigger" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current value.")
        '
        'lblNXT
        '
        Me.lblNXT.AutoSize = True
        Me.lblNXT.Location = New System.Drawing.Point(104, 57)
        Me.lblNXT.Name = "lblNXT"
        Me.lblNXT.Size = New System.Drawing.Size(16, 13)
        Me.lblNXT.TabIndex = 9
        Me.lblNXT.Text = "..."
        Me.tlpCR1.SetToolTip(Me.lblNXT, "Displays the NXT Trigger." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current value.")
        '
        'lblDirHex
        '
        Me.lblDirHex.AutoSize = True
        Me.lblDirHex.Location = New System.Drawing.Point(104, 39)
        Me.lblDirHex.Name = "lblDirHex"
        Me.lblDirHex.Size = New System.Drawing.Size(16, 13)
        Me.lblDirHex.TabIndex = 8
        Me.lblDirHex.Text = "..."
        Me.tlpCR1.SetToolTip(Me.lblDirHex, "Displays the direction of rotation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current value.")
        '
        'lblEMCText
        '
        Me.lblEMCText.AutoSize = True
        Me.lblEMCText.Location = New System.Drawing.Point(35, 150)
        Me.lblEMCText.Name = "lblEMCText"
        Me.lblEMCText.Size = New System.Drawing.Size(63, 13)
        Me.lblEMCText.TabIndex = 6
        Me.lblEMCText.Text = "EMC Slope:"
        Me.tlpCR1.SetToolTip(Me.lblEMCText, "Displays the dV/dt of the PWM voltage slopes on the motor pins." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current value.")
        '
        'lblPWMJText
        '
        Me.lblPWMJText.AutoSize = True
        Me.lblPWMJText.Location = New System.Drawing.Point(36, 119)
        Me.lblPWMJText.Name = "lblPWMJText"
        Me.lblPWMJText.Size = New System.Drawing.Size(62, 13)
        Me.lblPWMJText.TabIndex = 5
        Me.lblPWMJText.Text = "PWM Jitter:"
        Me.tlpCR1.SetToolTip(Me.lblPWMJText, "Displays the PWM Jitter of the PWM current control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current value.")
        '
        'lblPWMFText
        '
        Me.lblPWMFText.AutoSize = True
        Me.lblPWMFText.Location = New System.Drawing.Point(8, 88)
        Me.lblPWMFText.Name = "lblPWMFText"
        Me.lblPWMFText.Size = New System.Drawing.Size(90, 13)
        Me.lblPWMFText.TabIndex = 4
        Me.lblPWMFText.Text = "PWM Frequency:"
        Me.tlpCR1.SetToolTip(Me.lblPWMFText, "Displays the PWM Frequency of the PWM current control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current value.")
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(30, 57)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(68, 13)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "NXT Trigger:"
        Me.tlpCR1.SetToolTip(Me.Label21, "Displays the NXT Trigger." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current value.")
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(46, 39)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(52, 13)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Direction:"
        Me.tlpCR1.SetToolTip(Me.Label20, "Displays the direction of rotation." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current value.")
        '
        'lblCR1Read
        '
        Me.lblCR1Read.AutoSize = True
        Me.lblCR1Read.Location = New System.Drawing.Point(160, 18)
        Me.lblCR1Read.Name = "lblCR1Read"
        Me.lblCR1Read.Size = New System.Drawing.Size(16, 13)
        Me.lblCR1Read.TabIndex = 1
        Me.lblCR1Read.Text = "..."
        Me.tlpCR1.SetToolTip(Me.lblCR1Read, "Displays the data of Control Register 1 (CR1)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is located at address &H02." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data is in hexadecimal notation." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read C" & _
                "R1"" button for the current data.")
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(154, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Control Register 1 (Addr &&H02):"
        Me.tlpCR1.SetToolTip(Me.Label19, "Displays the data of Control Register 1 (CR1)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is located at address &H02." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR1"" button for the current data.")
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 579)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(237, 5)
        Me.Panel3.TabIndex = 1
        '
        'pnlCR1Set
        '
        Me.pnlCR1Set.Controls.Add(Me.grpCR1Set)
        Me.pnlCR1Set.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCR1Set.Location = New System.Drawing.Point(0, 0)
        Me.pnlCR1Set.Name = "pnlCR1Set"
        Me.pnlCR1Set.Size = New System.Drawing.Size(237, 579)
        Me.pnlCR1Set.TabIndex = 0
        '
        'grpCR1Set
        '
        Me.grpCR1Set.Controls.Add(Me.grpTopBotSwitch)
        Me.grpCR1Set.Controls.Add(Me.grpERROD)
        Me.grpCR1Set.Controls.Add(Me.grpSMPR)
        Me.grpCR1Set.Controls.Add(Me.lnkCR1SetHelp)
        Me.grpCR1Set.Controls.Add(Me.btnCR1Set)
        Me.grpCR1Set.Controls.Add(Me.grpEMC)
        Me.grpCR1Set.Controls.Add(Me.grpPWMJ)
        Me.grpCR1Set.Controls.Add(Me.grpPWMF)
        Me.grpCR1Set.Controls.Add(Me.grpSetNXT)
        Me.grpCR1Set.Controls.Add(Me.grpSetDir)
        Me.grpCR1Set.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpCR1Set.Location = New System.Drawing.Point(0, 0)
        Me.grpCR1Set.Name = "grpCR1Set"
        Me.grpCR1Set.Size = New System.Drawing.Size(237, 579)
        Me.grpCR1Set.TabIndex = 0
        Me.grpCR1Set.TabStop = False
        Me.grpCR1Set.Text = "Set Control Register 1 (CR1)"
        '
        'grpTopBotSwitch
        '
        Me.grpTopBotSwitch.Controls.Add(Me.Label7)
        Me.grpTopBotSwitch.Controls.Add(Me.Label46)
        Me.grpTopBotSwitch.Controls.Add(Me.cmbTopBotSwitchHex)
        Me.grpTopBotSwitch.Controls.Add(Me.cmbTopBotSwitch)
        Me.grpTopBotSwitch.Location = New System.Drawing.Point(6, 469)
        Me.grpTopBotSwitch.Name = "grpTopBotSwitch"
        Me.grpTopBotSwitch.Size = New System.Drawing.Size(225, 69)
        Me.grpTopBotSwitch.TabIndex = 14
        Me.grpTopBotSwitch.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(169, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "[ns]"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(44, 18)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(53, 13)
        Me.Label46.TabIndex = 2
        Me.Label46.Text = "No Cross:"
        Me.tlpCR1.SetToolTip(Me.Label46, "Set non-overlapping time between Top/Bottom Switching.")
        '
        'cmbTopBotSwitchHex
        '
        Me.cmbTopBotSwitchHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTopBotSwitchHex.FormattingEnabled = True
        Me.cmbTopBotSwitchHex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03"})
        Me.cmbTopBotSwitchHex.Location = New System.Drawing.Point(103, 40)
        Me.cmbTopBotSwitchHex.Name = "cmbTopBotSwitchHex"
        Me.cmbTopBotSwitchHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbTopBotSwitchHex.TabIndex = 1
        Me.tlpCR1.SetToolTip(Me.cmbTopBotSwitchHex, "Change non-overlapping time" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation).")
        '
        'cmbTopBotSwitch
        '
        Me.cmbTopBotSwitch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTopBotSwitch.FormattingEnabled = True
        Me.cmbTopBotSwitch.Items.AddRange(New Object() {"0", "250", "500", "1000"})
        Me.cmbTopBotSwitch.Location = New System.Drawing.Point(103, 13)
        Me.cmbTopBotSwitch.Name = "cmbTopBotSwitch"
        Me.cmbTopBotSwitch.Size = New System.Drawing.Size(60, 21)
        Me.cmbTopBotSwitch.TabIndex = 0
        Me.tlpCR1.SetToolTip(Me.cmbTopBotSwitch, "Change non-overlapping time.")
        '
        'grpERROD
        '
        Me.grpERROD.Controls.Add(Me.Label45)
        Me.grpERROD.Controls.Add(Me.cmbIOOutputHex)
        Me.grpERROD.Controls.Add(Me.cmbIOOutput)
        Me.grpERROD.Location = New System.Drawing.Point(7, 400)
        Me.grpERROD.Name = "grpERROD"
        Me.grpERROD.Size = New System.Drawing.Size(225, 69)
        Me.grpERROD.TabIndex = 13
        Me.grpERROD.TabStop = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(41, 16)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(56, 13)
        Me.Label45.TabIndex = 2
        Me.Label45.Text = "IO Output:"
        Me.tlpCR1.SetToolTip(Me.Label45, "Set the digital IO outputs to push-pull or open-drain")
        '
        'cmbIOOutputHex
        '
        Me.cmbIOOutputHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIOOutputHex.FormattingEnabled = True
        Me.cmbIOOutputHex.Items.AddRange(New Object() {"&H00", "&H01"})
        Me.cmbIOOutputHex.Location = New System.Drawing.Point(103, 40)
        Me.cmbIOOutputHex.Name = "cmbIOOutputHex"
        Me.cmbIOOutputHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbIOOutputHex.TabIndex = 1
        Me.tlpCR1.SetToolTip(Me.cmbIOOutputHex, "Change digital IO output" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)")
        '
        'cmbIOOutput
        '
        Me.cmbIOOutput.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIOOutput.FormattingEnabled = True
        Me.cmbIOOutput.Items.AddRange(New Object() {"Push-Pull", "Open-Drain"})
        Me.cmbIOOutput.Location = New System.Drawing.Point(103, 13)
        Me.cmbIOOutput.Name = "cmbIOOutput"
        Me.cmbIOOutput.Size = New System.Drawing.Size(102, 21)
        Me.cmbIOOutput.TabIndex = 0
        Me.tlpCR1.SetToolTip(Me.cmbIOOutput, "Change digital IO output.")
        '
        'grpSMPR
        '
        Me.grpSMPR.Controls.Add(Me.Label11)
        Me.grpSMPR.Controls.Add(Me.cmbSMPRHex)
        Me.grpSMPR.Controls.Add(Me.cmbSMPR)
        Me.grpSMPR.Location = New System.Drawing.Point(6, 331)
        Me.grpSMPR.Name = "grpSMPR"
        Me.grpSMPR.Size = New System.Drawing.Size(225, 69)
        Me.grpSMPR.TabIndex = 11
        Me.grpSMPR.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Sampling BEMF:"
        Me.tlpCR1.SetToolTip(Me.Label11, "Set Bemf Sampling")
        '
        'cmbSMPRHex
        '
        Me.cmbSMPRHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSMPRHex.FormattingEnabled = True
        Me.cmbSMPRHex.Items.AddRange(New Object() {"&H00", "&H01"})
        Me.cmbSMPRHex.Location = New System.Drawing.Point(103, 40)
        Me.cmbSMPRHex.Name = "cmbSMPRHex"
        Me.cmbSMPRHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbSMPRHex.TabIndex = 1
        Me.tlpCR1.SetToolTip(Me.cmbSMPRHex, "Change Bemf Sampling" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)")
        '
        'cmbSMPR
        '
        Me.cmbSMPR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSMPR.FormattingEnabled = True
        Me.cmbSMPR.Items.AddRange(New Object() {"Normal", "Internal Strobe"})
        Me.cmbSMPR.Location = New System.Drawing.Point(103, 13)
        Me.cmbSMPR.Name = "cmbSMPR"
        Me.cmbSMPR.Size = New System.Drawing.Size(102, 21)
        Me.cmbSMPR.TabIndex = 0
        Me.tlpCR1.SetToolTip(Me.cmbSMPR, "Change Bemf Sampling")
        '
        'lnkCR1SetHelp
        '
        Me.lnkCR1SetHelp.AutoSize = True
        Me.lnkCR1SetHelp.Location = New System.Drawing.Point(8, 551)
        Me.lnkCR1SetHelp.Name = "lnkCR1SetHelp"
        Me.lnkCR1SetHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkCR1SetHelp.TabIndex = 10
        Me.lnkCR1SetHelp.TabStop = True
        Me.lnkCR1SetHelp.Text = "Help Me!"
        Me.tlpCR1.SetToolTip(Me.lnkCR1SetHelp, "Click here for help on setting Control Register 1 (CR1)")
        '
        'btnCR1Set
        '
        Me.btnCR1Set.Location = New System.Drawing.Point(131, 544)
        Me.btnCR1Set.Name = "btnCR1Set"
        Me.btnCR1Set.Size = New System.Drawing.Size(100, 27)
        Me.btnCR1Set.TabIndex = 10
        Me.btnCR1Set.Text = "Set CR1"
        Me.tlpCR1.SetToolTip(Me.btnCR1Set, "Press this button to set Control Register 1 (CR1)")
        Me.btnCR1Set.UseVisualStyleBackColor = True
        '
        'grpEMC
        '
        Me.grpEMC.Controls.Add(Me.Label18)
        Me.grpEMC.Controls.Add(Me.cmbEMCHex)
        Me.grpEMC.Controls.Add(Me.cmbEMC)
        Me.grpEMC.Controls.Add(Me.Label16)
        Me.grpEMC.Location = New System.Drawing.Point(6, 262)
        Me.grpEMC.Name = "grpEMC"
        Me.grpEMC.Size = New System.Drawing.Size(225, 69)
        Me.grpEMC.TabIndex = 4
        Me.grpEMC.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(169, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(36, 13)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "[V/us]"
        '
        'cmbEMCHex
        '
        Me.cmbEMCHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEMCHex.FormattingEnabled = True
        Me.cmbEMCHex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03"})
        Me.cmbEMCHex.Location = New System.Drawing.Point(103, 40)
        Me.cmbEMCHex.Name = "cmbEMCHex"
        Me.cmbEMCHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbEMCHex.TabIndex = 2
        Me.tlpCR1.SetToolTip(Me.cmbEMCHex, "Change EMC Slope" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)")
        '
        'cmbEMC
        '
        Me.cmbEMC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEMC.FormattingEnabled = True
        Me.cmbEMC.Items.AddRange(New Object() {"150", "100", "50", "25"})
        Me.cmbEMC.Location = New System.Drawing.Point(103, 13)
        Me.cmbEMC.Name = "cmbEMC"
        Me.cmbEMC.Size = New System.Drawing.Size(60, 21)
        Me.cmbEMC.TabIndex = 1
        Me.tlpCR1.SetToolTip(Me.cmbEMC, "Change EMC Slope")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(34, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "EMC Slope:"
        Me.tlpCR1.SetToolTip(Me.Label16, "Set dV/dt of the PWM voltage slopes on the motor pins")
        '
        'grpPWMJ
        '
        Me.grpPWMJ.Controls.Add(Me.cmbPWMJHex)
        Me.grpPWMJ.Controls.Add(Me.cmbPWMJ)
        Me.grpPWMJ.Controls.Add(Me.Label15)
        Me.grpPWMJ.Location = New System.Drawing.Point(6, 193)
        Me.grpPWMJ.Name = "grpPWMJ"
        Me.grpPWMJ.Size = New System.Drawing.Size(225, 69)
        Me.grpPWMJ.TabIndex = 3
        Me.grpPWMJ.TabStop = False
        '
        'cmbPWMJHex
        '
        Me.cmbPWMJHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPWMJHex.FormattingEnabled = True
        Me.cmbPWMJHex.Items.AddRange(New Object() {"&H00", "&H01"})
        Me.cmbPWMJHex.Location = New System.Drawing.Point(103, 40)
        Me.cmbPWMJHex.Name = "cmbPWMJHex"
        Me.cmbPWMJHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbPWMJHex.TabIndex = 2
        Me.tlpCR1.SetToolTip(Me.cmbPWMJHex, "Enable/disable PWM Jitter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)")
        '
        'cmbPWMJ
        '
        Me.cmbPWMJ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPWMJ.FormattingEnabled = True
        Me.cmbPWMJ.Items.AddRange(New Object() {"Disabled", "Enabled"})
        Me.cmbPWMJ.Location = New System.Drawing.Point(103, 13)
        Me.cmbPWMJ.Name = "cmbPWMJ"
        Me.cmbPWMJ.Size = New System.Drawing.Size(65, 21)
        Me.cmbPWMJ.TabIndex = 1
        Me.tlpCR1.SetToolTip(Me.cmbPWMJ, "Enable/disable PWM jitter")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(35, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "PWM Jitter:"
        Me.tlpCR1.SetToolTip(Me.Label15, "Set PWM Jitter of the PWM current control")
        '
        'grpPWMF
        '
        Me.grpPWMF.Controls.Add(Me.Label17)
        Me.grpPWMF.Controls.Add(Me.cmbPWMFHex)
        Me.grpPWMF.Controls.Add(Me.cmbPWMF)
        Me.grpPWMF.Controls.Add(Me.Label14)
        Me.grpPWMF.Location = New System.Drawing.Point(6, 124)
        Me.grpPWMF.Name = "grpPWMF"
        Me.grpPWMF.Size = New System.Drawing.Size(225, 69)
        Me.grpPWMF.TabIndex = 2
        Me.grpPWMF.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(163, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(52, 13)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "[kHz] typ."
        '
        'cmbPWMFHex
        '
        Me.cmbPWMFHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPWMFHex.FormattingEnabled = True
        Me.cmbPWMFHex.Items.AddRange(New Object() {"&H00", "&H01"})
        Me.cmbPWMFHex.Location = New System.Drawing.Point(103, 41)
        Me.cmbPWMFHex.Name = "cmbPWMFHex"
        Me.cmbPWMFHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbPWMFHex.TabIndex = 2
        Me.tlpCR1.SetToolTip(Me.cmbPWMFHex, "Change PWM Frequency" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)")
        '
        'cmbPWMF
        '
        Me.cmbPWMF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPWMF.FormattingEnabled = True
        Me.cmbPWMF.Items.AddRange(New Object() {"22.8", "45.6"})
        Me.cmbPWMF.Location = New System.Drawing.Point(103, 13)
        Me.cmbPWMF.Name = "cmbPWMF"
        Me.cmbPWMF.Size = New System.Drawing.Size(60, 21)
        Me.cmbPWMF.TabIndex = 1
        Me.tlpCR1.SetToolTip(Me.cmbPWMF, "Change PWM Frequency")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(7, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "PWM Frequency:"
        Me.tlpCR1.SetToolTip(Me.Label14, "Set PWM Frequency of the PWM current control")
        '
        'grpSetNXT
        '
        Me.grpSetNXT.Controls.Add(Me.cmbNXTHex)
        Me.grpSetNXT.Controls.Add(Me.cmbNXT)
        Me.grpSetNXT.Controls.Add(Me.Label13)
        Me.grpSetNXT.Location = New System.Drawing.Point(6, 56)
        Me.grpSetNXT.Name = "grpSetNXT"
        Me.grpSetNXT.Size = New System.Drawing.Size(225, 68)
        Me.grpSetNXT.TabIndex = 1
        Me.grpSetNXT.TabStop = False
        '
        'cmbNXTHex
        '
        Me.cmbNXTHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNXTHex.FormattingEnabled = True
        Me.cmbNXTHex.Items.AddRange(New Object() {"&H00", "&H01"})
        Me.cmbNXTHex.Location = New System.Drawing.Point(103, 40)
        Me.cmbNXTHex.Name = "cmbNXTHex"
        Me.cmbNXTHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbNXTHex.TabIndex = 2
        Me.tlpCR1.SetToolTip(Me.cmbNXTHex, "Change NXT Trigger" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)")
        '
        'cmbNXT
        '
        Me.cmbNXT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNXT.FormattingEnabled = True
        Me.cmbNXT.Items.AddRange(New Object() {"Rising edge", "Falling edge"})
        Me.cmbNXT.Location = New System.Drawing.Point(103, 13)
        Me.cmbNXT.Name = "cmbNXT"
        Me.cmbNXT.Size = New System.Drawing.Size(83, 21)
        Me.cmbNXT.TabIndex = 1
        Me.tlpCR1.SetToolTip(Me.cmbNXT, "Change NXT Trigger")
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(29, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(68, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "NXT Trigger:"
        Me.tlpCR1.SetToolTip(Me.Label13, "Set if NXT triggers on rissing or falling edge")
        '
        'grpSetDir
        '
        Me.grpSetDir.Controls.Add(Me.cmbDirHex)
        Me.grpSetDir.Controls.Add(Me.Label5)
        Me.grpSetDir.Location = New System.Drawing.Point(6, 16)
        Me.grpSetDir.Name = "grpSetDir"
        Me.grpSetDir.Size = New System.Drawing.Size(225, 40)
        Me.grpSetDir.TabIndex = 0
        Me.grpSetDir.TabStop = False
        '
        'cmbDirHex
        '
        Me.cmbDirHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDirHex.FormattingEnabled = True
        Me.cmbDirHex.Items.AddRange(New Object() {"&H00", "&H01"})
        Me.cmbDirHex.Location = New System.Drawing.Point(103, 13)
        Me.cmbDirHex.Name = "cmbDirHex"
        Me.cmbDirHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbDirHex.TabIndex = 1
        Me.tlpCR1.SetToolTip(Me.cmbDirHex, "Change rotation direction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(45, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Direction:"
        Me.tlpCR1.SetToolTip(Me.Label5, "Set rotation direction")
        '
        'pnlCR0
        '
        Me.pnlCR0.Controls.Add(Me.pnlCR0Read)
        Me.pnlCR0.Controls.Add(Me.Panel2)
        Me.pnlCR0.Controls.Add(Me.pnlCR0Set)
        Me.pnlCR0.Location = New System.Drawing.Point(246, 3)
        Me.pnlCR0.Name = "pnlCR0"
        Me.pnlCR0.Size = New System.Drawing.Size(237, 992)
        Me.pnlCR0.TabIndex = 0
        '
        'pnlCR0Read
        '
        Me.pnlCR0Read.Controls.Add(Me.grpCR0Read)
        Me.pnlCR0Read.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCR0Read.Location = New System.Drawing.Point(0, 651)
        Me.pnlCR0Read.Name = "pnlCR0Read"
        Me.pnlCR0Read.Size = New System.Drawing.Size(237, 198)
        Me.pnlCR0Read.TabIndex = 1
        '
        'grpCR0Read
        '
        Me.grpCR0Read.Controls.Add(Me.lblPSGHex)
        Me.grpCR0Read.Controls.Add(Me.lblPSG)
        Me.grpCR0Read.Controls.Add(Me.lblPSGText)
        Me.grpCR0Read.Controls.Add(Me.lblMinSLATimeHex)
        Me.grpCR0Read.Controls.Add(Me.lblMinSLATime)
        Me.grpCR0Read.Controls.Add(Me.lblMinSLATimeText)
        Me.grpCR0Read.Controls.Add(Me.lnkCR0ReadHelp)
        Me.grpCR0Read.Controls.Add(Me.btnCR0Read)
        Me.grpCR0Read.Controls.Add(Me.lblCurrentHex)
        Me.grpCR0Read.Controls.Add(Me.lblCurrent)
        Me.grpCR0Read.Controls.Add(Me.lblCurrentText)
        Me.grpCR0Read.Controls.Add(Me.lblSMHex)
        Me.grpCR0Read.Controls.Add(Me.lblSM)
        Me.grpCR0Read.Controls.Add(Me.lblSMText)
        Me.grpCR0Read.Controls.Add(Me.lblCR0Read)
        Me.grpCR0Read.Controls.Add(Me.Label10)
        Me.grpCR0Read.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpCR0Read.Location = New System.Drawing.Point(0, 0)
        Me.grpCR0Read.Name = "grpCR0Read"
        Me.grpCR0Read.Size = New System.Drawing.Size(237, 198)
        Me.grpCR0Read.TabIndex = 2
        Me.grpCR0Read.TabStop = False
        Me.grpCR0Read.Text = "Read Control Register 0 (CR0)"
        '
        'lblPSGHex
        '
        Me.lblPSGHex.AutoSize = True
        Me.lblPSGHex.Location = New System.Drawing.Point(104, 145)
        Me.lblPSGHex.Name = "lblPSGHex"
        Me.lblPSGHex.Size = New System.Drawing.Size(16, 13)
        Me.lblPSGHex.TabIndex = 16
        Me.lblPSGHex.Text = "..."
        Me.tlpCR0.SetToolTip(Me.lblPSGHex, "Displays the current sensing Pre-Scaler Gain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(defines the maximum coil current)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hexadecimal notation)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR0"" bu" & _
                "tton for the current value.")
        '
        'lblPSG
        '
        Me.lblPSG.AutoSize = True
        Me.lblPSG.Location = New System.Drawing.Point(104, 132)
        Me.lblPSG.Name = "lblPSG"
        Me.lblPSG.Size = New System.Drawing.Size(16, 13)
        Me.lblPSG.TabIndex = 15
        Me.lblPSG.Text = "..."
        Me.tlpCR0.SetToolTip(Me.lblPSG, "Displays the current sensing Pre-Scaler Gain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(defines the maximum coil current)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR0"" button for the curre" & _
                "nt value.")
        '
        'lblPSGText
        '
        Me.lblPSGText.AutoSize = True
        Me.lblPSGText.Location = New System.Drawing.Point(14, 132)
        Me.lblPSGText.Name = "lblPSGText"
        Me.lblPSGText.Size = New System.Drawing.Size(84, 13)
        Me.lblPSGText.TabIndex = 14
        Me.lblPSGText.Text = "Pre-Scaler Gain:"
        Me.tlpCR0.SetToolTip(Me.lblPSGText, "Displays the current sensing Pre-Scaler Gain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(defines the maximum coil current)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR0"" button for th" & _
                "e current value.")
        '
        'lblMinSLATimeHex
        '
        Me.lblMinSLATimeHex.AutoSize = True
        Me.lblMinSLATimeHex.Location = New System.Drawing.Point(104, 114)
        Me.lblMinSLATimeHex.Name = "lblMinSLATimeHex"
        Me.lblMinSLATimeHex.Size = New System.Drawing.Size(16, 13)
        Me.lblMinSLATimeHex.TabIndex = 13
        Me.lblMinSLATimeHex.Text = "..."
        Me.tlpCR0.SetToolTip(Me.lblMinSLATimeHex, "Displays the duration of the zero current step" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(for measuring Bemf)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Hexadecimal notation)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR0"" b" & _
                "utton for the current value.")
        '
        'lblMinSLATime
        '
        Me.lblMinSLATime.AutoSize = True
        Me.lblMinSLATime.Location = New System.Drawing.Point(104, 101)
        Me.lblMinSLATime.Name = "lblMinSLATime"
        Me.lblMinSLATime.Size = New System.Drawing.Size(16, 13)
        Me.lblMinSLATime.TabIndex = 12
        Me.lblMinSLATime.Text = "..."
        Me.tlpCR0.SetToolTip(Me.lblMinSLATime, "Displays the duration of the zero current step" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(for measuring Bemf)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR0"" button for the cur" & _
                "rent value.")
        '
        'lblMinSLATimeText
        '
        Me.lblMinSLATimeText.AutoSize = True
        Me.lblMinSLATimeText.Location = New System.Drawing.Point(22, 101)
        Me.lblMinSLATimeText.Name = "lblMinSLATimeText"
        Me.lblMinSLATimeText.Size = New System.Drawing.Size(76, 13)
        Me.lblMinSLATimeText.TabIndex = 11
        Me.lblMinSLATimeText.Text = "Min SLA Time:"
        Me.tlpCR0.SetToolTip(Me.lblMinSLATimeText, "Displays the duration of the zero current step" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(for measuring Bemf)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR0"" button for the cu" & _
                "rrent value.")
        '
        'lnkCR0ReadHelp
        '
        Me.lnkCR0ReadHelp.AutoSize = True
        Me.lnkCR0ReadHelp.Location = New System.Drawing.Point(3, 171)
        Me.lnkCR0ReadHelp.Name = "lnkCR0ReadHelp"
        Me.lnkCR0ReadHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkCR0ReadHelp.TabIndex = 10
        Me.lnkCR0ReadHelp.TabStop = True
        Me.lnkCR0ReadHelp.Text = "Help Me!"
        Me.tlpCR0.SetToolTip(Me.lnkCR0ReadHelp, "Click here for help on reading Control Register 0 (CR0)")
        '
        'btnCR0Read
        '
        Me.btnCR0Read.Location = New System.Drawing.Point(130, 164)
        Me.btnCR0Read.Name = "btnCR0Read"
        Me.btnCR0Read.Size = New System.Drawing.Size(100, 27)
        Me.btnCR0Read.TabIndex = 10
        Me.btnCR0Read.Text = "Read CR0"
        Me.tlpCR0.SetToolTip(Me.btnCR0Read, "Press this button to read Control Register 0 (CR0)")
        Me.btnCR0Read.UseVisualStyleBackColor = True
        '
        'lblCurrentHex
        '
        Me.lblCurrentHex.AutoSize = True
        Me.lblCurrentHex.Location = New System.Drawing.Point(104, 83)
        Me.lblCurrentHex.Name = "lblCurrentHex"
        Me.lblCurrentHex.Size = New System.Drawing.Size(16, 13)
        Me.lblCurrentHex.TabIndex = 7
        Me.lblCurrentHex.Text = "..."
        Me.tlpCR0.SetToolTip(Me.lblCurrentHex, "Displays the peak or amplitude of the regulated " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "current waveform in the motor coils" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Rea" & _
                "d CR0"" button for the current value.")
        '
        'lblCurrent
        '
        Me.lblCurrent.AutoSize = True
        Me.lblCurrent.Location = New System.Drawing.Point(104, 70)
        Me.lblCurrent.Name = "lblCurrent"
        Me.lblCurrent.Size = New System.Drawing.Size(16, 13)
        Me.lblCurrent.TabIndex = 6
        Me.lblCurrent.Text = "..."
        Me.tlpCR0.SetToolTip(Me.lblCurrent, "Displays the peak or amplitude of the regulated" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "current waveform in the motor coils." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR0"" button for the current " & _
                "value.")
        '
        'lblCurrentText
        '
        Me.lblCurrentText.AutoSize = True
        Me.lblCurrentText.Location = New System.Drawing.Point(6, 70)
        Me.lblCurrentText.Name = "lblCurrentText"
        Me.lblCurrentText.Size = New System.Drawing.Size(92, 13)
        Me.lblCurrentText.TabIndex = 5
        Me.lblCurrentText.Text = "Peak Coil Current:"
        Me.tlpCR0.SetToolTip(Me.lblCurrentText, "Displays the peak or amplitude of the regulated " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "current waveform in the motor coils." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR0" & _
                """ button for the current value.")
        '
        'lblSMHex
        '
        Me.lblSMHex.AutoSize = True
        Me.lblSMHex.Location = New System.Drawing.Point(104, 52)
        Me.lblSMHex.Name = "lblSMHex"
        Me.lblSMHex.Size = New System.Drawing.Size(16, 13)
        Me.lblSMHex.TabIndex = 4
        Me.lblSMHex.Text = "..."
        Me.tlpCR0.SetToolTip(Me.lblSMHex, "Displays the Stepping Mode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR0"" button for the current value.")
        '
        'lblSM
        '
        Me.lblSM.AutoSize = True
        Me.lblSM.Location = New System.Drawing.Point(104, 39)
        Me.lblSM.Name = "lblSM"
        Me.lblSM.Size = New System.Drawing.Size(16, 13)
        Me.lblSM.TabIndex = 3
        Me.lblSM.Text = "..."
        Me.tlpCR0.SetToolTip(Me.lblSM, "Displays the Stepping Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR0"" button for the current value.")
        '
        'lblSMText
        '
        Me.lblSMText.AutoSize = True
        Me.lblSMText.Location = New System.Drawing.Point(16, 39)
        Me.lblSMText.Name = "lblSMText"
        Me.lblSMText.Size = New System.Drawing.Size(82, 13)
        Me.lblSMText.TabIndex = 2
        Me.lblSMText.Text = "Stepping Mode:"
        Me.tlpCR0.SetToolTip(Me.lblSMText, "Displays the Stepping Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR0"" button for the current value.")
        '
        'lblCR0Read
        '
        Me.lblCR0Read.AutoSize = True
        Me.lblCR0Read.Location = New System.Drawing.Point(166, 18)
        Me.lblCR0Read.Name = "lblCR0Read"
        Me.lblCR0Read.Size = New System.Drawing.Size(16, 13)
        Me.lblCR0Read.TabIndex = 1
        Me.lblCR0Read.Text = "..."
        Me.tlpCR0.SetToolTip(Me.lblCR0Read, "Displays the data of Control Register 0 (CR0)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is located at address &H01." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data is in hexadecimal notation." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Rea" & _
                "d CR0"" button for the current data.")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(154, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Control Register 0 (Addr &&H01):"
        Me.tlpCR0.SetToolTip(Me.Label10, "Displays the data of Control Register 0 (CR0)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is located at address &H01." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read CR0"" button for the current data.")
        '
        'Panel2
        '
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 394)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(237, 257)
        Me.Panel2.TabIndex = 2
        '
        'pnlCR0Set
        '
        Me.pnlCR0Set.Controls.Add(Me.grpCR0Set)
        Me.pnlCR0Set.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCR0Set.Location = New System.Drawing.Point(0, 0)
        Me.pnlCR0Set.Name = "pnlCR0Set"
        Me.pnlCR0Set.Size = New System.Drawing.Size(237, 394)
        Me.pnlCR0Set.TabIndex = 0
        '
        'grpCR0Set
        '
        Me.grpCR0Set.Controls.Add(Me.grpPSG)
        Me.grpCR0Set.Controls.Add(Me.grpZeroCurrent)
        Me.grpCR0Set.Controls.Add(Me.grpSetCurrent)
        Me.grpCR0Set.Controls.Add(Me.grpSetSM)
        Me.grpCR0Set.Controls.Add(Me.lnkCR0SetHelp)
        Me.grpCR0Set.Controls.Add(Me.btnCR0Set)
        Me.grpCR0Set.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpCR0Set.Location = New System.Drawing.Point(0, 0)
        Me.grpCR0Set.Name = "grpCR0Set"
        Me.grpCR0Set.Size = New System.Drawing.Size(237, 394)
        Me.grpCR0Set.TabIndex = 0
        Me.grpCR0Set.TabStop = False
        Me.grpCR0Set.Text = "Set Control Register 0 (CR0)"
        '
        'grpPSG
        '
        Me.grpPSG.Controls.Add(Me.cmbPSGHex)
        Me.grpPSG.Controls.Add(Me.Label44)
        Me.grpPSG.Controls.Add(Me.cmbPSG)
        Me.grpPSG.Controls.Add(Me.Label43)
        Me.grpPSG.Location = New System.Drawing.Point(6, 284)
        Me.grpPSG.Name = "grpPSG"
        Me.grpPSG.Size = New System.Drawing.Size(225, 68)
        Me.grpPSG.TabIndex = 11
        Me.grpPSG.TabStop = False
        '
        'cmbPSGHex
        '
        Me.cmbPSGHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPSGHex.FormattingEnabled = True
        Me.cmbPSGHex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03", "&H04", "&H05", "&H06", "&H07"})
        Me.cmbPSGHex.Location = New System.Drawing.Point(104, 40)
        Me.cmbPSGHex.Name = "cmbPSGHex"
        Me.cmbPSGHex.Size = New System.Drawing.Size(58, 21)
        Me.cmbPSGHex.TabIndex = 3
        Me.tlpCR0.SetToolTip(Me.cmbPSGHex, "Change current sensing Pre-Scaler Gain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)")
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(170, 16)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(28, 13)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "[mV]"
        '
        'cmbPSG
        '
        Me.cmbPSG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPSG.FormattingEnabled = True
        Me.cmbPSG.Items.AddRange(New Object() {"100", "135", "200", "270", "335", "400", "500", "600"})
        Me.cmbPSG.Location = New System.Drawing.Point(104, 13)
        Me.cmbPSG.Name = "cmbPSG"
        Me.cmbPSG.Size = New System.Drawing.Size(58, 21)
        Me.cmbPSG.TabIndex = 1
        Me.tlpCR0.SetToolTip(Me.cmbPSG, "Change current sensing Pre-Scaler Gain")
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(14, 16)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(84, 13)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "Pre-Scaler Gain:"
        Me.tlpCR0.SetToolTip(Me.Label43, "Set current sensing Pre-Scaler Gain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(defines maximum coil current)")
        '
        'grpZeroCurrent
        '
        Me.grpZeroCurrent.Controls.Add(Me.cmbMinSLATimeHex)
        Me.grpZeroCurrent.Controls.Add(Me.Label42)
        Me.grpZeroCurrent.Controls.Add(Me.cmbMinSLATime)
        Me.grpZeroCurrent.Controls.Add(Me.Label41)
        Me.grpZeroCurrent.Location = New System.Drawing.Point(6, 215)
        Me.grpZeroCurrent.Name = "grpZeroCurrent"
        Me.grpZeroCurrent.Size = New System.Drawing.Size(225, 69)
        Me.grpZeroCurrent.TabIndex = 10
        Me.grpZeroCurrent.TabStop = False
        '
        'cmbMinSLATimeHex
        '
        Me.cmbMinSLATimeHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMinSLATimeHex.FormattingEnabled = True
    End Sub

End Class
