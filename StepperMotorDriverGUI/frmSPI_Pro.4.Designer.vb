Partial Class frmSPI_Pro
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'cmbMinSLATimeHex
        '
        Me.cmbMinSLATimeHex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03"})
        Me.cmbMinSLATimeHex.Location = New System.Drawing.Point(104, 40)
        Me.cmbMinSLATimeHex.Name = "cmbMinSLATimeHex"
        Me.cmbMinSLATimeHex.Size = New System.Drawing.Size(58, 21)
        Me.cmbMinSLATimeHex.TabIndex = 3
        Me.tlpCR0.SetToolTip(Me.cmbMinSLATimeHex, "Change the duration of the zero-current step" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)")
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(168, 16)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(42, 17)
        Me.Label42.TabIndex = 2
        Me.Label42.Text = "[ms]"
        '
        'cmbMinSLATime
        '
        Me.cmbMinSLATime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMinSLATime.FormattingEnabled = True
        Me.cmbMinSLATime.Items.AddRange(New Object() {"40", "120", "200", "360"})
        Me.cmbMinSLATime.Location = New System.Drawing.Point(104, 13)
        Me.cmbMinSLATime.Name = "cmbMinSLATime"
        Me.cmbMinSLATime.Size = New System.Drawing.Size(58, 21)
        Me.cmbMinSLATime.TabIndex = 1
        Me.tlpCR0.SetToolTip(Me.cmbMinSLATime, "Change the duration of the zero-current step")
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(22, 16)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(76, 13)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "Min SLA Time:"
        Me.tlpCR0.SetToolTip(Me.Label41, "Set the duration of the zero-current step (for measuring Bemf)")
        '
        'grpSetCurrent
        '
        Me.grpSetCurrent.Controls.Add(Me.Label9)
        Me.grpSetCurrent.Controls.Add(Me.lblRdsonBot)
        Me.grpSetCurrent.Controls.Add(Me.Label8)
        Me.grpSetCurrent.Controls.Add(Me.lblRdsonTop)
        Me.grpSetCurrent.Controls.Add(Me.Label6)
        Me.grpSetCurrent.Controls.Add(Me.lblCurRange)
        Me.grpSetCurrent.Controls.Add(Me.Label4)
        Me.grpSetCurrent.Controls.Add(Me.Label3)
        Me.grpSetCurrent.Controls.Add(Me.Label2)
        Me.grpSetCurrent.Controls.Add(Me.cmbCurHex)
        Me.grpSetCurrent.Controls.Add(Me.cmbCur)
        Me.grpSetCurrent.Location = New System.Drawing.Point(6, 83)
        Me.grpSetCurrent.Name = "grpSetCurrent"
        Me.grpSetCurrent.Size = New System.Drawing.Size(225, 132)
        Me.grpSetCurrent.TabIndex = 9
        Me.grpSetCurrent.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(24, 110)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(186, 12)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "* Worst case, Vbb = 12V, Tj = 160 C degrees"
        '
        'lblRdsonBot
        '
        Me.lblRdsonBot.AutoSize = True
        Me.lblRdsonBot.Location = New System.Drawing.Point(105, 97)
        Me.lblRdsonBot.Name = "lblRdsonBot"
        Me.lblRdsonBot.Size = New System.Drawing.Size(20, 13)
        Me.lblRdsonBot.TabIndex = 12
        Me.lblRdsonBot.Text = "...*"
        Me.tlpCR0.SetToolTip(Me.lblRdsonBot, "On-resistance low-side driver")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 97)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Low-side Rdson:"
        Me.tlpCR0.SetToolTip(Me.Label8, "On-resistance low-side driver")
        '
        'lblRdsonTop
        '
        Me.lblRdsonTop.AutoSize = True
        Me.lblRdsonTop.Location = New System.Drawing.Point(105, 84)
        Me.lblRdsonTop.Name = "lblRdsonTop"
        Me.lblRdsonTop.Size = New System.Drawing.Size(57, 13)
        Me.lblRdsonTop.TabIndex = 10
        Me.lblRdsonTop.Text = "1.25 Ohm*"
        Me.tlpCR0.SetToolTip(Me.lblRdsonTop, "On-resistance high-side driver")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "High-side Rdson:"
        Me.tlpCR0.SetToolTip(Me.Label6, "On-resistance high-side driver")
        '
        'lblCurRange
        '
        Me.lblCurRange.AutoSize = True
        Me.lblCurRange.Location = New System.Drawing.Point(104, 68)
        Me.lblCurRange.Name = "lblCurRange"
        Me.lblCurRange.Size = New System.Drawing.Size(16, 13)
        Me.lblCurRange.TabIndex = 8
        Me.lblCurRange.Text = "..."
        Me.tlpCR0.SetToolTip(Me.lblCurRange, "On-resistance current range")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(24, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Current range:"
        Me.tlpCR0.SetToolTip(Me.Label4, "On-resistance current range")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(170, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "[mA]"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Peak Coil Current:"
        Me.tlpCR0.SetToolTip(Me.Label2, "Set peak or amplitude of the regulated " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "current waveform in the motor coils")
        '
        'cmbCurHex
        '
        Me.cmbCurHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCurHex.FormattingEnabled = True
        Me.cmbCurHex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03", "&H04", "&H05", "&H06", "&H07", "&H08", "&H09", "&H0A", "&H0B", "&H0C", "&H0D", "&H0E", "&H0F", "&H10", "&H11", "&H12", "&H13", "&H14", "&H15", "&H16", "&H17", "&H18", "&H19", "&H1A", "&H1B", "&H1C", "&H1D", "&H1E", "&H1F"})
        Me.cmbCurHex.Location = New System.Drawing.Point(104, 40)
        Me.cmbCurHex.Name = "cmbCurHex"
        Me.cmbCurHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbCurHex.TabIndex = 5
        Me.tlpCR0.SetToolTip(Me.cmbCurHex, "Change Peak Coil Current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)")
        '
        'cmbCur
        '
        Me.cmbCur.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCur.FormattingEnabled = True
        Me.cmbCur.Location = New System.Drawing.Point(104, 13)
        Me.cmbCur.Name = "cmbCur"
        Me.cmbCur.Size = New System.Drawing.Size(60, 21)
        Me.cmbCur.TabIndex = 4
        Me.tlpCR0.SetToolTip(Me.cmbCur, "Change Peak Coil Current")
        '
        'grpSetSM
        '
        Me.grpSetSM.Controls.Add(Me.Label1)
        Me.grpSetSM.Controls.Add(Me.cmbSM)
        Me.grpSetSM.Controls.Add(Me.cmbSMHex)
        Me.grpSetSM.Location = New System.Drawing.Point(6, 16)
        Me.grpSetSM.Name = "grpSetSM"
        Me.grpSetSM.Size = New System.Drawing.Size(225, 67)
        Me.grpSetSM.TabIndex = 8
        Me.grpSetSM.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Stepping Mode:"
        Me.tlpCR0.SetToolTip(Me.Label1, "Set Stepping Mode")
        '
        'cmbSM
        '
        Me.cmbSM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSM.FormattingEnabled = True
        Me.cmbSM.Location = New System.Drawing.Point(104, 13)
        Me.cmbSM.Name = "cmbSM"
        Me.cmbSM.Size = New System.Drawing.Size(117, 21)
        Me.cmbSM.TabIndex = 2
        Me.tlpCR0.SetToolTip(Me.cmbSM, "Change Stepping Mode")
        '
        'cmbSMHex
        '
        Me.cmbSMHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSMHex.FormattingEnabled = True
        Me.cmbSMHex.Location = New System.Drawing.Point(104, 40)
        Me.cmbSMHex.Name = "cmbSMHex"
        Me.cmbSMHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbSMHex.TabIndex = 3
        Me.tlpCR0.SetToolTip(Me.cmbSMHex, "Change Stepping Mode " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)")
        '
        'lnkCR0SetHelp
        '
        Me.lnkCR0SetHelp.AutoSize = True
        Me.lnkCR0SetHelp.Location = New System.Drawing.Point(6, 364)
        Me.lnkCR0SetHelp.Name = "lnkCR0SetHelp"
        Me.lnkCR0SetHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkCR0SetHelp.TabIndex = 7
        Me.lnkCR0SetHelp.TabStop = True
        Me.lnkCR0SetHelp.Text = "Help Me!"
        Me.tlpCR0.SetToolTip(Me.lnkCR0SetHelp, "Click here for help on setting Control Register 0 (CR0)")
        '
        'btnCR0Set
        '
        Me.btnCR0Set.Location = New System.Drawing.Point(131, 358)
        Me.btnCR0Set.Name = "btnCR0Set"
        Me.btnCR0Set.Size = New System.Drawing.Size(100, 27)
        Me.btnCR0Set.TabIndex = 6
        Me.btnCR0Set.Text = "Set CR0"
        Me.tlpCR0.SetToolTip(Me.btnCR0Set, "Press this button to set Control Register 0 (CR0)")
        Me.btnCR0Set.UseVisualStyleBackColor = True
        '
        'PreDriver
        '
        Me.PreDriver.AutoScroll = True
        Me.PreDriver.Controls.Add(Me.pnlPWMCR)
        Me.PreDriver.Controls.Add(Me.pnlPDRV7)
        Me.PreDriver.Controls.Add(Me.pnlPDRV6)
        Me.PreDriver.Controls.Add(Me.pnlPDRV5)
        Me.PreDriver.Controls.Add(Me.pnlPDRV4)
        Me.PreDriver.Controls.Add(Me.Panel11)
        Me.PreDriver.Controls.Add(Me.pnlPDRV3)
        Me.PreDriver.Controls.Add(Me.pnlPDRV2)
        Me.PreDriver.Controls.Add(Me.pnlPDRV1)
        Me.PreDriver.Controls.Add(Me.pnlPDRV0)
        Me.PreDriver.Location = New System.Drawing.Point(4, 22)
        Me.PreDriver.Name = "PreDriver"
        Me.PreDriver.Size = New System.Drawing.Size(729, 393)
        Me.PreDriver.TabIndex = 4
        Me.PreDriver.Text = "Pre-Driver Registers"
        Me.PreDriver.ToolTipText = "Change Pre-Driver Settings"
        Me.PreDriver.UseVisualStyleBackColor = True
        '
        'pnlPWMCR
        '
        Me.pnlPWMCR.Controls.Add(Me.pnlPWMCRRead)
        Me.pnlPWMCR.Controls.Add(Me.Panel17)
        Me.pnlPWMCR.Controls.Add(Me.pnlPWMCRSet)
        Me.pnlPWMCR.Location = New System.Drawing.Point(975, 3)
        Me.pnlPWMCR.Name = "pnlPWMCR"
        Me.pnlPWMCR.Size = New System.Drawing.Size(237, 642)
        Me.pnlPWMCR.TabIndex = 9
        '
        'pnlPWMCRRead
        '
        Me.pnlPWMCRRead.Controls.Add(Me.grpPWMCRRead)
        Me.pnlPWMCRRead.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPWMCRRead.Location = New System.Drawing.Point(0, 408)
        Me.pnlPWMCRRead.Name = "pnlPWMCRRead"
        Me.pnlPWMCRRead.Size = New System.Drawing.Size(237, 225)
        Me.pnlPWMCRRead.TabIndex = 2
        '
        'grpPWMCRRead
        '
        Me.grpPWMCRRead.Controls.Add(Me.lnkPWMCRReadHelp)
        Me.grpPWMCRRead.Controls.Add(Me.btnPWMCRRead)
        Me.grpPWMCRRead.Controls.Add(Me.lblCompensationDelay)
        Me.grpPWMCRRead.Controls.Add(Me.lblCompensationDelayHex)
        Me.grpPWMCRRead.Controls.Add(Me.Label144)
        Me.grpPWMCRRead.Controls.Add(Me.lblDC_MINEnHex)
        Me.grpPWMCRRead.Controls.Add(Me.lblDC_MINEn)
        Me.grpPWMCRRead.Controls.Add(Me.Label141)
        Me.grpPWMCRRead.Controls.Add(Me.lblTopBottomEnHex)
        Me.grpPWMCRRead.Controls.Add(Me.lblTopBottomEn)
        Me.grpPWMCRRead.Controls.Add(Me.Label138)
        Me.grpPWMCRRead.Controls.Add(Me.lblDC_MINHex)
        Me.grpPWMCRRead.Controls.Add(Me.lblDC_MIN)
        Me.grpPWMCRRead.Controls.Add(Me.lblRegulationModeHex)
        Me.grpPWMCRRead.Controls.Add(Me.lblRegulationMode)
        Me.grpPWMCRRead.Controls.Add(Me.Label133)
        Me.grpPWMCRRead.Controls.Add(Me.Label132)
        Me.grpPWMCRRead.Controls.Add(Me.lblPWMCRRead)
        Me.grpPWMCRRead.Controls.Add(Me.Label131)
        Me.grpPWMCRRead.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPWMCRRead.Location = New System.Drawing.Point(0, 0)
        Me.grpPWMCRRead.Name = "grpPWMCRRead"
        Me.grpPWMCRRead.Size = New System.Drawing.Size(237, 225)
        Me.grpPWMCRRead.TabIndex = 0
        Me.grpPWMCRRead.TabStop = False
        Me.grpPWMCRRead.Text = "Read PWM Control Register (PWMCR)"
        '
        'lnkPWMCRReadHelp
        '
        Me.lnkPWMCRReadHelp.AutoSize = True
        Me.lnkPWMCRReadHelp.Location = New System.Drawing.Point(7, 197)
        Me.lnkPWMCRReadHelp.Name = "lnkPWMCRReadHelp"
        Me.lnkPWMCRReadHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkPWMCRReadHelp.TabIndex = 18
        Me.lnkPWMCRReadHelp.TabStop = True
        Me.lnkPWMCRReadHelp.Text = "Help Me!"
        '
        'btnPWMCRRead
        '
        Me.btnPWMCRRead.Location = New System.Drawing.Point(130, 190)
        Me.btnPWMCRRead.Name = "btnPWMCRRead"
        Me.btnPWMCRRead.Size = New System.Drawing.Size(100, 27)
        Me.btnPWMCRRead.TabIndex = 17
        Me.btnPWMCRRead.Text = "Read PWMCR"
        Me.btnPWMCRRead.UseVisualStyleBackColor = True
        '
        'lblCompensationDelay
        '
        Me.lblCompensationDelay.AutoSize = True
        Me.lblCompensationDelay.Location = New System.Drawing.Point(143, 158)
        Me.lblCompensationDelay.Name = "lblCompensationDelay"
        Me.lblCompensationDelay.Size = New System.Drawing.Size(16, 13)
        Me.lblCompensationDelay.TabIndex = 16
        Me.lblCompensationDelay.Text = "..."
        '
        'lblCompensationDelayHex
        '
        Me.lblCompensationDelayHex.AutoSize = True
        Me.lblCompensationDelayHex.Location = New System.Drawing.Point(143, 171)
        Me.lblCompensationDelayHex.Name = "lblCompensationDelayHex"
        Me.lblCompensationDelayHex.Size = New System.Drawing.Size(16, 13)
        Me.lblCompensationDelayHex.TabIndex = 15
        Me.lblCompensationDelayHex.Text = "..."
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(7, 158)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(130, 13)
        Me.Label144.TabIndex = 14
        Me.Label144.Text = "Descending Comp. Delay:"
        '
        'lblDC_MINEnHex
        '
        Me.lblDC_MINEnHex.AutoSize = True
        Me.lblDC_MINEnHex.Location = New System.Drawing.Point(143, 145)
        Me.lblDC_MINEnHex.Name = "lblDC_MINEnHex"
        Me.lblDC_MINEnHex.Size = New System.Drawing.Size(16, 13)
        Me.lblDC_MINEnHex.TabIndex = 13
        Me.lblDC_MINEnHex.Text = "..."
        '
        'lblDC_MINEn
        '
        Me.lblDC_MINEn.AutoSize = True
        Me.lblDC_MINEn.Location = New System.Drawing.Point(143, 132)
        Me.lblDC_MINEn.Name = "lblDC_MINEn"
        Me.lblDC_MINEn.Size = New System.Drawing.Size(16, 13)
        Me.lblDC_MINEn.TabIndex = 12
        Me.lblDC_MINEn.Text = "..."
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(16, 132)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(121, 13)
        Me.Label141.TabIndex = 11
        Me.Label141.Text = "DC_MIN Compensation:"
        '
        'lblTopBottomEnHex
        '
        Me.lblTopBottomEnHex.AutoSize = True
        Me.lblTopBottomEnHex.Location = New System.Drawing.Point(143, 114)
        Me.lblTopBottomEnHex.Name = "lblTopBottomEnHex"
        Me.lblTopBottomEnHex.Size = New System.Drawing.Size(16, 13)
        Me.lblTopBottomEnHex.TabIndex = 10
        Me.lblTopBottomEnHex.Text = "..."
        '
        'lblTopBottomEn
        '
        Me.lblTopBottomEn.AutoSize = True
        Me.lblTopBottomEn.Location = New System.Drawing.Point(143, 101)
        Me.lblTopBottomEn.Name = "lblTopBottomEn"
        Me.lblTopBottomEn.Size = New System.Drawing.Size(16, 13)
        Me.lblTopBottomEn.TabIndex = 9
        Me.lblTopBottomEn.Text = "..."
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(21, 101)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(116, 13)
        Me.Label138.TabIndex = 8
        Me.Label138.Text = "Top/Bottom Switching:"
        '
        'lblDC_MINHex
        '
        Me.lblDC_MINHex.AutoSize = True
        Me.lblDC_MINHex.Location = New System.Drawing.Point(143, 83)
        Me.lblDC_MINHex.Name = "lblDC_MINHex"
        Me.lblDC_MINHex.Size = New System.Drawing.Size(16, 13)
        Me.lblDC_MINHex.TabIndex = 7
        Me.lblDC_MINHex.Text = "..."
        '
        'lblDC_MIN
        '
        Me.lblDC_MIN.AutoSize = True
        Me.lblDC_MIN.Location = New System.Drawing.Point(143, 70)
        Me.lblDC_MIN.Name = "lblDC_MIN"
        Me.lblDC_MIN.Size = New System.Drawing.Size(16, 13)
        Me.lblDC_MIN.TabIndex = 6
        Me.lblDC_MIN.Text = "..."
        '
        'lblRegulationModeHex
        '
        Me.lblRegulationModeHex.AutoSize = True
        Me.lblRegulationModeHex.Location = New System.Drawing.Point(143, 52)
        Me.lblRegulationModeHex.Name = "lblRegulationModeHex"
        Me.lblRegulationModeHex.Size = New System.Drawing.Size(16, 13)
        Me.lblRegulationModeHex.TabIndex = 5
        Me.lblRegulationModeHex.Text = "..."
        '
        'lblRegulationMode
        '
        Me.lblRegulationMode.AutoSize = True
        Me.lblRegulationMode.Location = New System.Drawing.Point(143, 39)
        Me.lblRegulationMode.Name = "lblRegulationMode"
        Me.lblRegulationMode.Size = New System.Drawing.Size(16, 13)
        Me.lblRegulationMode.TabIndex = 4
        Me.lblRegulationMode.Text = "..."
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(10, 70)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(127, 13)
        Me.Label133.TabIndex = 3
        Me.Label133.Text = "DC_MIN Comp. Duration:"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(46, 40)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(91, 13)
        Me.Label132.TabIndex = 2
        Me.Label132.Text = "Regulation Mode:"
        '
        'lblPWMCRRead
        '
        Me.lblPWMCRRead.AutoSize = True
        Me.lblPWMCRRead.Location = New System.Drawing.Point(143, 18)
        Me.lblPWMCRRead.Name = "lblPWMCRRead"
        Me.lblPWMCRRead.Size = New System.Drawing.Size(16, 13)
        Me.lblPWMCRRead.TabIndex = 1
        Me.lblPWMCRRead.Text = "..."
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(27, 18)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(110, 13)
        Me.Label131.TabIndex = 0
        Me.Label131.Text = "Register Data (&&H08):"
        '
        'Panel17
        '
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(0, 395)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(237, 13)
        Me.Panel17.TabIndex = 1
        '
        'pnlPWMCRSet
        '
        Me.pnlPWMCRSet.Controls.Add(Me.grpPWMCRSet)
        Me.pnlPWMCRSet.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPWMCRSet.Location = New System.Drawing.Point(0, 0)
        Me.pnlPWMCRSet.Name = "pnlPWMCRSet"
        Me.pnlPWMCRSet.Size = New System.Drawing.Size(237, 395)
        Me.pnlPWMCRSet.TabIndex = 0
        '
        'grpPWMCRSet
        '
        Me.grpPWMCRSet.Controls.Add(Me.lnkPWMCRSetHelp)
        Me.grpPWMCRSet.Controls.Add(Me.btnPWMCRSet)
        Me.grpPWMCRSet.Controls.Add(Me.grpCompensationDelay)
        Me.grpPWMCRSet.Controls.Add(Me.grpDC_MINEn)
        Me.grpPWMCRSet.Controls.Add(Me.grpTopBottomEn)
        Me.grpPWMCRSet.Controls.Add(Me.grpDC_MIN)
        Me.grpPWMCRSet.Controls.Add(Me.grpRegulationMode)
        Me.grpPWMCRSet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPWMCRSet.Location = New System.Drawing.Point(0, 0)
        Me.grpPWMCRSet.Name = "grpPWMCRSet"
        Me.grpPWMCRSet.Size = New System.Drawing.Size(237, 395)
        Me.grpPWMCRSet.TabIndex = 0
        Me.grpPWMCRSet.TabStop = False
        Me.grpPWMCRSet.Text = "Set PWM Control Register (PWMCR)"
        '
        'lnkPWMCRSetHelp
        '
        Me.lnkPWMCRSetHelp.AutoSize = True
        Me.lnkPWMCRSetHelp.Location = New System.Drawing.Point(7, 367)
        Me.lnkPWMCRSetHelp.Name = "lnkPWMCRSetHelp"
        Me.lnkPWMCRSetHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkPWMCRSetHelp.TabIndex = 6
        Me.lnkPWMCRSetHelp.TabStop = True
        Me.lnkPWMCRSetHelp.Text = "Help Me!"
        '
        'btnPWMCRSet
        '
        Me.btnPWMCRSet.Location = New System.Drawing.Point(131, 360)
        Me.btnPWMCRSet.Name = "btnPWMCRSet"
        Me.btnPWMCRSet.Size = New System.Drawing.Size(100, 27)
        Me.btnPWMCRSet.TabIndex = 5
        Me.btnPWMCRSet.Text = "Set PWMCR"
        Me.btnPWMCRSet.UseVisualStyleBackColor = True
        '
        'grpCompensationDelay
        '
        Me.grpCompensationDelay.Controls.Add(Me.Label130)
        Me.grpCompensationDelay.Controls.Add(Me.cmbCompensationDelayHex)
        Me.grpCompensationDelay.Controls.Add(Me.cmbCompensationDelay)
        Me.grpCompensationDelay.Controls.Add(Me.Label129)
        Me.grpCompensationDelay.Location = New System.Drawing.Point(6, 287)
        Me.grpCompensationDelay.Name = "grpCompensationDelay"
        Me.grpCompensationDelay.Size = New System.Drawing.Size(225, 67)
        Me.grpCompensationDelay.TabIndex = 4
        Me.grpCompensationDelay.TabStop = False
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(170, 17)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(27, 13)
        Me.Label130.TabIndex = 3
        Me.Label130.Text = "[clk]"
        '
        'cmbCompensationDelayHex
        '
        Me.cmbCompensationDelayHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCompensationDelayHex.FormattingEnabled = True
        Me.cmbCompensationDelayHex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03"})
        Me.cmbCompensationDelayHex.Location = New System.Drawing.Point(104, 40)
        Me.cmbCompensationDelayHex.Name = "cmbCompensationDelayHex"
        Me.cmbCompensationDelayHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbCompensationDelayHex.TabIndex = 2
        '
        'cmbCompensationDelay
        '
        Me.cmbCompensationDelay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCompensationDelay.FormattingEnabled = True
        Me.cmbCompensationDelay.Items.AddRange(New Object() {"32", "40", "48", "64"})
        Me.cmbCompensationDelay.Location = New System.Drawing.Point(104, 14)
        Me.cmbCompensationDelay.Name = "cmbCompensationDelay"
        Me.cmbCompensationDelay.Size = New System.Drawing.Size(60, 21)
        Me.cmbCompensationDelay.TabIndex = 1
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(7, 16)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(91, 27)
        Me.Label129.TabIndex = 0
        Me.Label129.Text = "Descending Comp. Delay:"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpDC_MINEn
        '
        Me.grpDC_MINEn.Controls.Add(Me.cmbDC_MINEnHex)
        Me.grpDC_MINEn.Controls.Add(Me.cmbDC_MINEn)
        Me.grpDC_MINEn.Controls.Add(Me.Label128)
        Me.grpDC_MINEn.Location = New System.Drawing.Point(6, 220)
        Me.grpDC_MINEn.Name = "grpDC_MINEn"
        Me.grpDC_MINEn.Size = New System.Drawing.Size(225, 67)
        Me.grpDC_MINEn.TabIndex = 3
        Me.grpDC_MINEn.TabStop = False
        '
        'cmbDC_MINEnHex
        '
        Me.cmbDC_MINEnHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDC_MINEnHex.FormattingEnabled = True
        Me.cmbDC_MINEnHex.Items.AddRange(New Object() {"&H00", "&H01"})
        Me.cmbDC_MINEnHex.Location = New System.Drawing.Point(104, 40)
        Me.cmbDC_MINEnHex.Name = "cmbDC_MINEnHex"
        Me.cmbDC_MINEnHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbDC_MINEnHex.TabIndex = 2
        '
        'cmbDC_MINEn
        '
        Me.cmbDC_MINEn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDC_MINEn.FormattingEnabled = True
        Me.cmbDC_MINEn.Items.AddRange(New Object() {"Enabled", "Disabled"})
        Me.cmbDC_MINEn.Location = New System.Drawing.Point(104, 13)
        Me.cmbDC_MINEn.Name = "cmbDC_MINEn"
        Me.cmbDC_MINEn.Size = New System.Drawing.Size(78, 21)
        Me.cmbDC_MINEn.TabIndex = 1
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(21, 16)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(77, 32)
        Me.Label128.TabIndex = 0
        Me.Label128.Text = "DC_MIN Compensation:"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpTopBottomEn
        '
        Me.grpTopBottomEn.Controls.Add(Me.cmbTopBottomEnHex)
        Me.grpTopBottomEn.Controls.Add(Me.cmbTopBottomEn)
        Me.grpTopBottomEn.Controls.Add(Me.Label127)
        Me.grpTopBottomEn.Location = New System.Drawing.Point(6, 153)
        Me.grpTopBottomEn.Name = "grpTopBottomEn"
        Me.grpTopBottomEn.Size = New System.Drawing.Size(225, 67)
        Me.grpTopBottomEn.TabIndex = 2
        Me.grpTopBottomEn.TabStop = False
        '
        'cmbTopBottomEnHex
        '
        Me.cmbTopBottomEnHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTopBottomEnHex.FormattingEnabled = True
        Me.cmbTopBottomEnHex.Items.AddRange(New Object() {"&H00", "&H01"})
        Me.cmbTopBottomEnHex.Location = New System.Drawing.Point(104, 40)
        Me.cmbTopBottomEnHex.Name = "cmbTopBottomEnHex"
        Me.cmbTopBottomEnHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbTopBottomEnHex.TabIndex = 2
        '
        'cmbTopBottomEn
        '
        Me.cmbTopBottomEn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTopBottomEn.FormattingEnabled = True
        Me.cmbTopBottomEn.Items.AddRange(New Object() {"Enabled", "Disabled"})
        Me.cmbTopBottomEn.Location = New System.Drawing.Point(104, 13)
        Me.cmbTopBottomEn.Name = "cmbTopBottomEn"
        Me.cmbTopBottomEn.Size = New System.Drawing.Size(78, 21)
        Me.cmbTopBottomEn.TabIndex = 1
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(20, 16)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(78, 34)
        Me.Label127.TabIndex = 0
        Me.Label127.Text = "Top/Bottom Switching:"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpDC_MIN
        '
        Me.grpDC_MIN.Controls.Add(Me.cmbDC_MINHex)
        Me.grpDC_MIN.Controls.Add(Me.Label126)
        Me.grpDC_MIN.Controls.Add(Me.cmbDC_MIN)
        Me.grpDC_MIN.Controls.Add(Me.Label125)
        Me.grpDC_MIN.Location = New System.Drawing.Point(6, 86)
        Me.grpDC_MIN.Name = "grpDC_MIN"
        Me.grpDC_MIN.Size = New System.Drawing.Size(225, 67)
        Me.grpDC_MIN.TabIndex = 1
        Me.grpDC_MIN.TabStop = False
        '
        'cmbDC_MINHex
        '
        Me.cmbDC_MINHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDC_MINHex.FormattingEnabled = True
        Me.cmbDC_MINHex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03"})
        Me.cmbDC_MINHex.Location = New System.Drawing.Point(104, 40)
        Me.cmbDC_MINHex.Name = "cmbDC_MINHex"
        Me.cmbDC_MINHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbDC_MINHex.TabIndex = 3
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(170, 16)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(27, 13)
        Me.Label126.TabIndex = 2
        Me.Label126.Text = "[clk]"
        '
        'cmbDC_MIN
        '
        Me.cmbDC_MIN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDC_MIN.FormattingEnabled = True
        Me.cmbDC_MIN.Items.AddRange(New Object() {"20", "16", "24", "0"})
        Me.cmbDC_MIN.Location = New System.Drawing.Point(104, 13)
        Me.cmbDC_MIN.Name = "cmbDC_MIN"
        Me.cmbDC_MIN.Size = New System.Drawing.Size(60, 21)
        Me.cmbDC_MIN.TabIndex = 1
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(7, 16)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(91, 27)
        Me.Label125.TabIndex = 0
        Me.Label125.Text = "DC_MIN Comp. Duration:"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpRegulationMode
        '
        Me.grpRegulationMode.Controls.Add(Me.cmbRegulationModeHex)
        Me.grpRegulationMode.Controls.Add(Me.cmbRegulationMode)
        Me.grpRegulationMode.Controls.Add(Me.Label124)
        Me.grpRegulationMode.Location = New System.Drawing.Point(6, 19)
        Me.grpRegulationMode.Name = "grpRegulationMode"
        Me.grpRegulationMode.Size = New System.Drawing.Size(225, 67)
        Me.grpRegulationMode.TabIndex = 0
        Me.grpRegulationMode.TabStop = False
        '
        'cmbRegulationModeHex
        '
        Me.cmbRegulationModeHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRegulationModeHex.FormattingEnabled = True
        Me.cmbRegulationModeHex.Items.AddRange(New Object() {"&H00", "&H01"})
        Me.cmbRegulationModeHex.Location = New System.Drawing.Point(104, 40)
        Me.cmbRegulationModeHex.Name = "cmbRegulationModeHex"
        Me.cmbRegulationModeHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbRegulationModeHex.TabIndex = 2
        '
        'cmbRegulationMode
        '
        Me.cmbRegulationMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRegulationMode.FormattingEnabled = True
        Me.cmbRegulationMode.Items.AddRange(New Object() {"Normal", "Modified"})
        Me.cmbRegulationMode.Location = New System.Drawing.Point(104, 13)
        Me.cmbRegulationMode.Name = "cmbRegulationMode"
        Me.cmbRegulationMode.Size = New System.Drawing.Size(78, 21)
        Me.cmbRegulationMode.TabIndex = 1
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(6, 16)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(91, 13)
        Me.Label124.TabIndex = 0
        Me.Label124.Text = "Regulation Mode:"
        '
        'pnlPDRV7
        '
        Me.pnlPDRV7.Controls.Add(Me.pnlPDRV7Read)
        Me.pnlPDRV7.Controls.Add(Me.Panel16)
        Me.pnlPDRV7.Controls.Add(Me.pnlPDRV7Set)
        Me.pnlPDRV7.Location = New System.Drawing.Point(732, 391)
        Me.pnlPDRV7.Name = "pnlPDRV7"
        Me.pnlPDRV7.Size = New System.Drawing.Size(237, 344)
        Me.pnlPDRV7.TabIndex = 8
        '
        'pnlPDRV7Read
        '
        Me.pnlPDRV7Read.Controls.Add(Me.grpPDRV7Read)
        Me.pnlPDRV7Read.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPDRV7Read.Location = New System.Drawing.Point(0, 203)
        Me.pnlPDRV7Read.Name = "pnlPDRV7Read"
        Me.pnlPDRV7Read.Size = New System.Drawing.Size(237, 138)
        Me.pnlPDRV7Read.TabIndex = 2
        '
        'grpPDRV7Read
        '
        Me.grpPDRV7Read.Controls.Add(Me.lnkPDRV7ReadHelp)
        Me.grpPDRV7Read.Controls.Add(Me.btnPDRV7Read)
        Me.grpPDRV7Read.Controls.Add(Me.lblBOT_t1_Hex)
        Me.grpPDRV7Read.Controls.Add(Me.lblBOT_t1)
        Me.grpPDRV7Read.Controls.Add(Me.Label123)
        Me.grpPDRV7Read.Controls.Add(Me.lblTOP_t1_Hex)
        Me.grpPDRV7Read.Controls.Add(Me.lblTOP_t1)
        Me.grpPDRV7Read.Controls.Add(Me.Label122)
        Me.grpPDRV7Read.Controls.Add(Me.lblPDRV7Read)
        Me.grpPDRV7Read.Controls.Add(Me.Label121)
        Me.grpPDRV7Read.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPDRV7Read.Location = New System.Drawing.Point(0, 0)
        Me.grpPDRV7Read.Name = "grpPDRV7Read"
        Me.grpPDRV7Read.Size = New System.Drawing.Size(237, 138)
        Me.grpPDRV7Read.TabIndex = 0
        Me.grpPDRV7Read.TabStop = False
        Me.grpPDRV7Read.Text = "Read Pre-Driver Control Register 7 (PDRV7)"
        '
        'lnkPDRV7ReadHelp
        '
        Me.lnkPDRV7ReadHelp.AutoSize = True
        Me.lnkPDRV7ReadHelp.Location = New System.Drawing.Point(3, 110)
        Me.lnkPDRV7ReadHelp.Name = "lnkPDRV7ReadHelp"
        Me.lnkPDRV7ReadHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkPDRV7ReadHelp.TabIndex = 9
        Me.lnkPDRV7ReadHelp.TabStop = True
        Me.lnkPDRV7ReadHelp.Text = "Help Me!"
        Me.tlpPDRV7.SetToolTip(Me.lnkPDRV7ReadHelp, "Click here to get help on reading Pre-Driver Control Register 7 (PDRV7).")
        '
        'btnPDRV7Read
        '
        Me.btnPDRV7Read.Location = New System.Drawing.Point(131, 103)
        Me.btnPDRV7Read.Name = "btnPDRV7Read"
        Me.btnPDRV7Read.Size = New System.Drawing.Size(100, 27)
        Me.btnPDRV7Read.TabIndex = 8
        Me.btnPDRV7Read.Text = "Read PDRV7"
        Me.tlpPDRV7.SetToolTip(Me.btnPDRV7Read, "Click here to read Pre-Driver Control Register 7 (PDRV7).")
        Me.btnPDRV7Read.UseVisualStyleBackColor = True
        '
        'lblBOT_t1_Hex
        '
        Me.lblBOT_t1_Hex.AutoSize = True
        Me.lblBOT_t1_Hex.Location = New System.Drawing.Point(122, 83)
        Me.lblBOT_t1_Hex.Name = "lblBOT_t1_Hex"
        Me.lblBOT_t1_Hex.Size = New System.Drawing.Size(16, 13)
        Me.lblBOT_t1_Hex.TabIndex = 7
        Me.lblBOT_t1_Hex.Text = "..."
        Me.tlpPDRV7.SetToolTip(Me.lblBOT_t1_Hex, "The charge time t1 of bottom side (external) MOSFET (hexadecimal notation).")
        '
        'lblBOT_t1
        '
        Me.lblBOT_t1.AutoSize = True
        Me.lblBOT_t1.Location = New System.Drawing.Point(122, 70)
        Me.lblBOT_t1.Name = "lblBOT_t1"
        Me.lblBOT_t1.Size = New System.Drawing.Size(16, 13)
        Me.lblBOT_t1.TabIndex = 6
        Me.lblBOT_t1.Text = "..."
        Me.tlpPDRV7.SetToolTip(Me.lblBOT_t1, "The charge time t1 of bottom side (external) MOSFET.")
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(69, 70)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(47, 13)
        Me.Label123.TabIndex = 5
        Me.Label123.Text = "BOT_t1:"
        Me.tlpPDRV7.SetToolTip(Me.Label123, "Displays the charge time t1 of bottom side (external) MOSFET.")
        '
        'lblTOP_t1_Hex
        '
        Me.lblTOP_t1_Hex.AutoSize = True
        Me.lblTOP_t1_Hex.Location = New System.Drawing.Point(122, 52)
        Me.lblTOP_t1_Hex.Name = "lblTOP_t1_Hex"
        Me.lblTOP_t1_Hex.Size = New System.Drawing.Size(16, 13)
        Me.lblTOP_t1_Hex.TabIndex = 4
        Me.lblTOP_t1_Hex.Text = "..."
        Me.tlpPDRV7.SetToolTip(Me.lblTOP_t1_Hex, "The charge time t1 of top side (external) MOSFET (hexadecimal notation).")
        '
        'lblTOP_t1
        '
        Me.lblTOP_t1.AutoSize = True
        Me.lblTOP_t1.Location = New System.Drawing.Point(122, 39)
        Me.lblTOP_t1.Name = "lblTOP_t1"
        Me.lblTOP_t1.Size = New System.Drawing.Size(16, 13)
        Me.lblTOP_t1.TabIndex = 3
        Me.lblTOP_t1.Text = "..."
        Me.tlpPDRV7.SetToolTip(Me.lblTOP_t1, "The charge time t1 of top side (external) MOSFET.")
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(69, 39)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(47, 13)
        Me.Label122.TabIndex = 2
        Me.Label122.Text = "TOP_t1:"
        Me.tlpPDRV7.SetToolTip(Me.Label122, "Displays the charge time t1 of top side (external) MOSFET.")
        '
        'lblPDRV7Read
        '
        Me.lblPDRV7Read.AutoSize = True
        Me.lblPDRV7Read.Location = New System.Drawing.Point(143, 18)
        Me.lblPDRV7Read.Name = "lblPDRV7Read"
        Me.lblPDRV7Read.Size = New System.Drawing.Size(16, 13)
        Me.lblPDRV7Read.TabIndex = 1
        Me.lblPDRV7Read.Text = "..."
        Me.tlpPDRV7.SetToolTip(Me.lblPDRV7Read, "Displays the data of Pre-Driver Control Register 7 (PDRV7)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is located at address &H10." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data is given in hexadecimal notation." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read PDRV7"" button for the current data.")
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(27, 18)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(110, 13)
        Me.Label121.TabIndex = 0
        Me.Label121.Text = "Register Data (&&H10):"
        Me.tlpPDRV7.SetToolTip(Me.Label121, "Displays the data of Pre-Driver Control Register 7 (PDRV7)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This data is located at address &H10." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press the ""Read PDRV7"" button for the cu" & _
                "rrent data.")
        '
        'Panel16
        '
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel16.Location = New System.Drawing.Point(0, 198)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(237, 5)
        Me.Panel16.TabIndex = 1
        '
        'pnlPDRV7Set
        '
        Me.pnlPDRV7Set.Controls.Add(Me.grpPDRV7Set)
        Me.pnlPDRV7Set.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlPDRV7Set.Location = New System.Drawing.Point(0, 0)
        Me.pnlPDRV7Set.Name = "pnlPDRV7Set"
        Me.pnlPDRV7Set.Size = New System.Drawing.Size(237, 198)
        Me.pnlPDRV7Set.TabIndex = 0
        '
        'grpPDRV7Set
        '
        Me.grpPDRV7Set.Controls.Add(Me.lnkPDRV7SetHelp)
        Me.grpPDRV7Set.Controls.Add(Me.btnPDRV7Set)
        Me.grpPDRV7Set.Controls.Add(Me.grpBot_t1)
        Me.grpPDRV7Set.Controls.Add(Me.grpTop_t1)
        Me.grpPDRV7Set.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPDRV7Set.Location = New System.Drawing.Point(0, 0)
        Me.grpPDRV7Set.Name = "grpPDRV7Set"
        Me.grpPDRV7Set.Size = New System.Drawing.Size(237, 198)
        Me.grpPDRV7Set.TabIndex = 0
        Me.grpPDRV7Set.TabStop = False
        Me.grpPDRV7Set.Text = "Set Pre-Driver Control Register 7 (PDRV7)"
        '
        'lnkPDRV7SetHelp
        '
        Me.lnkPDRV7SetHelp.AutoSize = True
        Me.lnkPDRV7SetHelp.Location = New System.Drawing.Point(3, 170)
        Me.lnkPDRV7SetHelp.Name = "lnkPDRV7SetHelp"
        Me.lnkPDRV7SetHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkPDRV7SetHelp.TabIndex = 3
        Me.lnkPDRV7SetHelp.TabStop = True
        Me.lnkPDRV7SetHelp.Text = "Help Me!"
        Me.tlpPDRV7.SetToolTip(Me.lnkPDRV7SetHelp, "Click here to get help on setting Pre-Driver Control Register 7 (PDRV7).")
        '
        'btnPDRV7Set
        '
        Me.btnPDRV7Set.Location = New System.Drawing.Point(131, 163)
        Me.btnPDRV7Set.Name = "btnPDRV7Set"
        Me.btnPDRV7Set.Size = New System.Drawing.Size(100, 27)
        Me.btnPDRV7Set.TabIndex = 2
        Me.btnPDRV7Set.Text = "Set PDRV7"
        Me.tlpPDRV7.SetToolTip(Me.btnPDRV7Set, "Click here to read Pre-Driver Control Register 7 (PDRV7).")
        Me.btnPDRV7Set.UseVisualStyleBackColor = True
        '
        'grpBot_t1
        '
        Me.grpBot_t1.Controls.Add(Me.cmbBOT_t1_Hex)
        Me.grpBot_t1.Controls.Add(Me.Label120)
        Me.grpBot_t1.Controls.Add(Me.cmbBOT_t1)
        Me.grpBot_t1.Controls.Add(Me.Label119)
        Me.grpBot_t1.Location = New System.Drawing.Point(6, 88)
        Me.grpBot_t1.Name = "grpBot_t1"
        Me.grpBot_t1.Size = New System.Drawing.Size(225, 69)
        Me.grpBot_t1.TabIndex = 1
        Me.grpBot_t1.TabStop = False
        '
        'cmbBOT_t1_Hex
        '
        Me.cmbBOT_t1_Hex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBOT_t1_Hex.FormattingEnabled = True
        Me.cmbBOT_t1_Hex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03", "&H04", "&H05", "&H06", "&H07"})
        Me.cmbBOT_t1_Hex.Location = New System.Drawing.Point(112, 40)
        Me.cmbBOT_t1_Hex.Name = "cmbBOT_t1_Hex"
        Me.cmbBOT_t1_Hex.Size = New System.Drawing.Size(60, 21)
        Me.cmbBOT_t1_Hex.TabIndex = 3
        Me.tlpPDRV7.SetToolTip(Me.cmbBOT_t1_Hex, "Change charge time t1 of bottom side (external) MOSFET (hexadecimal notation).")
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(178, 16)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(24, 13)
        Me.Label120.TabIndex = 2
        Me.Label120.Text = "[ns]"
        '
        'cmbBOT_t1
        '
        Me.cmbBOT_t1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBOT_t1.FormattingEnabled = True
        Me.cmbBOT_t1.Items.AddRange(New Object() {"375", "500", "625", "750", "875", "1000", "1125", "1250"})
        Me.cmbBOT_t1.Location = New System.Drawing.Point(112, 13)
        Me.cmbBOT_t1.Name = "cmbBOT_t1"
        Me.cmbBOT_t1.Size = New System.Drawing.Size(60, 21)
        Me.cmbBOT_t1.TabIndex = 1
        Me.tlpPDRV7.SetToolTip(Me.cmbBOT_t1, "Change charge time t1 of bottom side (external) MOSFET.")
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(59, 16)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(47, 13)
        Me.Label119.TabIndex = 0
        Me.Label119.Text = "BOT_t1:"
        Me.tlpPDRV7.SetToolTip(Me.Label119, "Set charge time t1 of bottom side (external) MOSFET.")
        '
        'grpTop_t1
        '
        Me.grpTop_t1.Controls.Add(Me.cmbTOP_t1_Hex)
        Me.grpTop_t1.Controls.Add(Me.Label118)
        Me.grpTop_t1.Controls.Add(Me.cmbTOP_t1)
        Me.grpTop_t1.Controls.Add(Me.Label117)
        Me.grpTop_t1.Location = New System.Drawing.Point(6, 19)
        Me.grpTop_t1.Name = "grpTop_t1"
        Me.grpTop_t1.Size = New System.Drawing.Size(225, 69)
        Me.grpTop_t1.TabIndex = 0
        Me.grpTop_t1.TabStop = False
        '
        'cmbTOP_t1_Hex
        '
        Me.cmbTOP_t1_Hex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTOP_t1_Hex.FormattingEnabled = True
        Me.cmbTOP_t1_Hex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03", "&H04", "&H05", "&H06", "&H07"})
        Me.cmbTOP_t1_Hex.Location = New System.Drawing.Point(112, 40)
        Me.cmbTOP_t1_Hex.Name = "cmbTOP_t1_Hex"
        Me.cmbTOP_t1_Hex.Size = New System.Drawing.Size(60, 21)
        Me.cmbTOP_t1_Hex.TabIndex = 3
        Me.tlpPDRV7.SetToolTip(Me.cmbTOP_t1_Hex, "Change charge time t1 of top side (external) MOSFET (hexadecimal notation).")
        '
        'Label118
        '
        Me.Label118.AutoSize = True
    End Sub

End Class
