Partial Class frmSPI_Pro
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSPI_Pro))
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowSelection = True
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.DocumentsToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(737, 26)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'tlpCR1
        '
        Me.tlpCR1.ToolTipTitle = "Control Register 1 (CR1)"
        '
        'tlpCR2
        '
        Me.tlpCR2.ToolTipTitle = "Control Register 2 (CR2)"
        '
        'tlpSR0
        '
        Me.tlpSR0.ToolTipTitle = "Status Register 0 (SR0)"
        '
        'tmrRefreshSR
        '
        Me.tmrRefreshSR.Interval = 1000
        '
        'tmrCheckboxRefresh
        '
        Me.tmrCheckboxRefresh.Interval = 500
        '
        'tlpWR
        '
        Me.tlpWR.ToolTipTitle = "Watchdog Register (WR)"
        '
        'tlpSR1
        '
        Me.tlpSR1.ToolTipTitle = "Status Register 1 (SR1)"
        '
        'tlpSR2
        '
        Me.tlpSR2.ToolTipTitle = "Status Register 2 (SR2)"
        '
        'tlpSR3
        '
        Me.tlpSR3.ToolTipTitle = "Status Register 3 (SR3)"
        '
        'tlpMaster
        '
        Me.tlpMaster.ToolTipTitle = "Master Data"
        '
        'tlpScripting
        '
        Me.tlpScripting.ToolTipTitle = "Scripting"
        '
        'lblScriptRecording
        '
        Me.lblScriptRecording.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblScriptRecording.AutoSize = True
        Me.lblScriptRecording.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScriptRecording.ForeColor = System.Drawing.Color.Red
        Me.lblScriptRecording.Location = New System.Drawing.Point(619, 9)
        Me.lblScriptRecording.Name = "lblScriptRecording"
        Me.lblScriptRecording.Size = New System.Drawing.Size(114, 13)
        Me.lblScriptRecording.TabIndex = 2
        Me.lblScriptRecording.Text = "Script Recording!!!"
        Me.tlpScripting.SetToolTip(Me.lblScriptRecording, "When flashing, all actions will be recorded " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and written in a script.")
        Me.lblScriptRecording.Visible = False
        '
        'pnlTopMenu
        '
        Me.pnlTopMenu.Controls.Add(Me.lblScriptRecording)
        Me.pnlTopMenu.Controls.Add(Me.MenuStrip1)
        Me.pnlTopMenu.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTopMenu.Location = New System.Drawing.Point(0, 0)
        Me.pnlTopMenu.Name = "pnlTopMenu"
        Me.pnlTopMenu.Size = New System.Drawing.Size(737, 26)
        Me.pnlTopMenu.TabIndex = 3
        '
        'pnlTabControl
        '
        Me.pnlTabControl.Controls.Add(Me.tbcSPI_Pro)
        Me.pnlTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTabControl.Location = New System.Drawing.Point(0, 26)
        Me.pnlTabControl.Name = "pnlTabControl"
        Me.pnlTabControl.Size = New System.Drawing.Size(737, 419)
        Me.pnlTabControl.TabIndex = 4
        '
        'tlpCR3
        '
        Me.tlpCR3.ToolTipTitle = "Control Register 3 (CR3)"
        '
        'tmrStrobeC
        '
        Me.tmrStrobeC.Interval = 500
        '
        'tmrRecordScript
        '
        Me.tmrRecordScript.Interval = 500
        '
        'tlpPDRV0
        '
        Me.tlpPDRV0.ToolTipTitle = "Pre-Driver Control Register 0 (PDRV0)"
        '
        'tlpPDRV1
        '
        Me.tlpPDRV1.ToolTipTitle = "Pre-Driver Control Register 1 (PDRV1)"
        '
        'tlpPDRV2
        '
        Me.tlpPDRV2.ToolTipTitle = "Pre-Driver Control Register 2 (PDRV2)"
        '
        'tlpPDRV3
        '
        Me.tlpPDRV3.ToolTipTitle = "Pre-Driver Control Register 3 (PDRV3)"
        '
        'tlpPDRV4
        '
        Me.tlpPDRV4.ToolTipTitle = "Pre-Driver Control Register 4 (PDRV4)"
        '
        'tlpPDRV5
        '
        Me.tlpPDRV5.ToolTipTitle = "Pre-Driver Control Register 5 (PDRV5)"
        '
        'tlpPDRV6
        '
        Me.tlpPDRV6.ToolTipTitle = "Pre-Driver Control Register 6 (PDRV6)"
        '
        'tlpPDRV7
        '
        Me.tlpPDRV7.ToolTipTitle = "Pre-Driver Control Register 7 (PDRV7)"
        '
        'frmSPI_Pro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(737, 445)
        Me.Controls.Add(Me.pnlTabControl)
        Me.Controls.Add(Me.pnlTopMenu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmSPI_Pro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSPI_Pro"
        Me.tbcSPI_Pro.ResumeLayout(False)
        Me.SPI_Registers.ResumeLayout(False)
        Me.pnlCR3.ResumeLayout(False)
        Me.pnlCR3Read.ResumeLayout(False)
        Me.grpCR3Read.ResumeLayout(False)
        Me.grpCR3Read.PerformLayout()
        Me.pnlCR3Set.ResumeLayout(False)
        Me.grpCR3Set.ResumeLayout(False)
        Me.grpCR3Set.PerformLayout()
        Me.grpStrobeE.ResumeLayout(False)
        Me.grpStrobeE.PerformLayout()
        Me.grpStrobeC.ResumeLayout(False)
        Me.grpStrobeC.PerformLayout()
        Me.grpStrobeB.ResumeLayout(False)
        Me.grpStrobeB.PerformLayout()
        Me.grpModeControl.ResumeLayout(False)
        Me.grpModeControl.PerformLayout()
        Me.pnlWR.ResumeLayout(False)
        Me.pnlWRRead.ResumeLayout(False)
        Me.grpWRRead.ResumeLayout(False)
        Me.grpWRRead.PerformLayout()
        Me.pnlWRSet.ResumeLayout(False)
        Me.grpWRSet.ResumeLayout(False)
        Me.grpWRSet.PerformLayout()
        Me.grpShortTimLimit.ResumeLayout(False)
        Me.grpShortTimLimit.PerformLayout()
        Me.grpWDT.ResumeLayout(False)
        Me.grpWDT.PerformLayout()
        Me.grpWDEn.ResumeLayout(False)
        Me.grpWDEn.PerformLayout()
        Me.pnlSR.ResumeLayout(False)
        Me.pnlSR3.ResumeLayout(False)
        Me.grpSR3.ResumeLayout(False)
        Me.grpSR3.PerformLayout()
        Me.pnlSR2.ResumeLayout(False)
        Me.grpSR2.ResumeLayout(False)
        Me.grpSR2.PerformLayout()
        Me.pnlSR1.ResumeLayout(False)
        Me.grpSR1.ResumeLayout(False)
        Me.grpSR1.PerformLayout()
        Me.pnlSR0.ResumeLayout(False)
        Me.grpSR0.ResumeLayout(False)
        Me.grpSR0.PerformLayout()
        Me.pnlCR2.ResumeLayout(False)
        Me.pnlCR2Read.ResumeLayout(False)
        Me.grpCR2Read.ResumeLayout(False)
        Me.grpCR2Read.PerformLayout()
        Me.pnlCR2Set.ResumeLayout(False)
        Me.grpCR2Set.ResumeLayout(False)
        Me.grpCR2Set.PerformLayout()
        Me.grpSLAOFF.ResumeLayout(False)
        Me.grpSLAOFF.PerformLayout()
        Me.grpSLAT.ResumeLayout(False)
        Me.grpSLAT.PerformLayout()
        Me.grpSLAG.ResumeLayout(False)
        Me.grpSLAG.PerformLayout()
        Me.grpSleep.ResumeLayout(False)
        Me.grpSleep.PerformLayout()
        Me.grpMotEn.ResumeLayout(False)
        Me.grpMotEn.PerformLayout()
        Me.pnlCR1.ResumeLayout(False)
        Me.pnlCR1Read.ResumeLayout(False)
        Me.grpCR1Read.ResumeLayout(False)
        Me.grpCR1Read.PerformLayout()
        Me.pnlCR1Set.ResumeLayout(False)
        Me.grpCR1Set.ResumeLayout(False)
        Me.grpCR1Set.PerformLayout()
        Me.grpTopBotSwitch.ResumeLayout(False)
        Me.grpTopBotSwitch.PerformLayout()
        Me.grpERROD.ResumeLayout(False)
        Me.grpERROD.PerformLayout()
        Me.grpSMPR.ResumeLayout(False)
        Me.grpSMPR.PerformLayout()
        Me.grpEMC.ResumeLayout(False)
        Me.grpEMC.PerformLayout()
        Me.grpPWMJ.ResumeLayout(False)
        Me.grpPWMJ.PerformLayout()
        Me.grpPWMF.ResumeLayout(False)
        Me.grpPWMF.PerformLayout()
        Me.grpSetNXT.ResumeLayout(False)
        Me.grpSetNXT.PerformLayout()
        Me.grpSetDir.ResumeLayout(False)
        Me.grpSetDir.PerformLayout()
        Me.pnlCR0.ResumeLayout(False)
        Me.pnlCR0Read.ResumeLayout(False)
        Me.grpCR0Read.ResumeLayout(False)
        Me.grpCR0Read.PerformLayout()
        Me.pnlCR0Set.ResumeLayout(False)
        Me.grpCR0Set.ResumeLayout(False)
        Me.grpCR0Set.PerformLayout()
        Me.grpPSG.ResumeLayout(False)
        Me.grpPSG.PerformLayout()
        Me.grpZeroCurrent.ResumeLayout(False)
        Me.grpZeroCurrent.PerformLayout()
        Me.grpSetCurrent.ResumeLayout(False)
        Me.grpSetCurrent.PerformLayout()
        Me.grpSetSM.ResumeLayout(False)
        Me.grpSetSM.PerformLayout()
        Me.PreDriver.ResumeLayout(False)
        Me.pnlPWMCR.ResumeLayout(False)
        Me.pnlPWMCRRead.ResumeLayout(False)
        Me.grpPWMCRRead.ResumeLayout(False)
        Me.grpPWMCRRead.PerformLayout()
        Me.pnlPWMCRSet.ResumeLayout(False)
        Me.grpPWMCRSet.ResumeLayout(False)
        Me.grpPWMCRSet.PerformLayout()
        Me.grpCompensationDelay.ResumeLayout(False)
        Me.grpCompensationDelay.PerformLayout()
        Me.grpDC_MINEn.ResumeLayout(False)
        Me.grpTopBottomEn.ResumeLayout(False)
        Me.grpDC_MIN.ResumeLayout(False)
        Me.grpDC_MIN.PerformLayout()
        Me.grpRegulationMode.ResumeLayout(False)
        Me.grpRegulationMode.PerformLayout()
        Me.pnlPDRV7.ResumeLayout(False)
        Me.pnlPDRV7Read.ResumeLayout(False)
        Me.grpPDRV7Read.ResumeLayout(False)
        Me.grpPDRV7Read.PerformLayout()
        Me.pnlPDRV7Set.ResumeLayout(False)
        Me.grpPDRV7Set.ResumeLayout(False)
        Me.grpPDRV7Set.PerformLayout()
        Me.grpBot_t1.ResumeLayout(False)
        Me.grpBot_t1.PerformLayout()
        Me.grpTop_t1.ResumeLayout(False)
        Me.grpTop_t1.PerformLayout()
        Me.pnlPDRV6.ResumeLayout(False)
        Me.pnlPDRV6Read.ResumeLayout(False)
        Me.grpPDRV6Read.ResumeLayout(False)
        Me.grpPDRV6Read.PerformLayout()
        Me.pnlPDRV6Set.ResumeLayout(False)
        Me.grpPDRV6Set.ResumeLayout(False)
        Me.grpPDRV6Set.PerformLayout()
        Me.grpBot_Tout2.ResumeLayout(False)
        Me.grpBot_Tout2.PerformLayout()
        Me.grpTop_Tout2.ResumeLayout(False)
        Me.grpTop_Tout2.PerformLayout()
        Me.pnlPDRV5.ResumeLayout(False)
        Me.pnlPDRV5Read.ResumeLayout(False)
        Me.grpPDRV5Read.ResumeLayout(False)
        Me.grpPDRV5Read.PerformLayout()
        Me.pnlPDRV5Set.ResumeLayout(False)
        Me.grpPDRV5Set.ResumeLayout(False)
        Me.grpPDRV5Set.PerformLayout()
        Me.grpBot_Tout1.ResumeLayout(False)
        Me.grpBot_Tout1.PerformLayout()
        Me.grpTop_Tout1.ResumeLayout(False)
        Me.grpTop_Tout1.PerformLayout()
        Me.pnlPDRV4.ResumeLayout(False)
        Me.pnlPDRV4Read.ResumeLayout(False)
        Me.grpPDRV4Read.ResumeLayout(False)
        Me.grpPDRV4Read.PerformLayout()
        Me.pnlPDRV4Set.ResumeLayout(False)
        Me.grpPDRV4Set.ResumeLayout(False)
        Me.grpPDRV4Set.PerformLayout()
        Me.grpBot_IDAC_Off_Fast.ResumeLayout(False)
        Me.grpBot_IDAC_Off_Fast.PerformLayout()
        Me.grpTop_IDAC_Off_Fast.ResumeLayout(False)
        Me.grpTop_IDAC_Off_Fast.PerformLayout()
        Me.pnlPDRV3.ResumeLayout(False)
        Me.pnlPDRV3Read.ResumeLayout(False)
        Me.grpPDRV3Read.ResumeLayout(False)
        Me.grpPDRV3Read.PerformLayout()
        Me.pnlPDRV3Set.ResumeLayout(False)
        Me.grpPDRV3Set.ResumeLayout(False)
        Me.grpPDRV3Set.PerformLayout()
        Me.grpPDRV3.ResumeLayout(False)
        Me.grpPDRV3.PerformLayout()
        Me.pnlPDRV2.ResumeLayout(False)
        Me.pnlPDRV2Read.ResumeLayout(False)
        Me.grpPDRV2Read.ResumeLayout(False)
        Me.grpPDRV2Read.PerformLayout()
        Me.pnlPDRV2Set.ResumeLayout(False)
        Me.grpPDRV2Set.ResumeLayout(False)
        Me.grpPDRV2Set.PerformLayout()
        Me.grpPDRV2.ResumeLayout(False)
        Me.grpPDRV2.PerformLayout()
        Me.pnlPDRV1.ResumeLayout(False)
        Me.pnlPDRV1Read.ResumeLayout(False)
        Me.grpPDRV1Read.ResumeLayout(False)
        Me.grpPDRV1Read.PerformLayout()
        Me.pnlPDRV1Set.ResumeLayout(False)
        Me.grpPDRV1Set.ResumeLayout(False)
        Me.grpPDRV1Set.PerformLayout()
        Me.grpPDRV1.ResumeLayout(False)
        Me.grpPDRV1.PerformLayout()
        Me.pnlPDRV0.ResumeLayout(False)
        Me.pnlPDRV0Read.ResumeLayout(False)
        Me.grpPDRV0Read.ResumeLayout(False)
        Me.grpPDRV0Read.PerformLayout()
        Me.pnlPDRV0Set.ResumeLayout(False)
        Me.grpPDRV0Set.ResumeLayout(False)
        Me.grpPDRV0Set.PerformLayout()
        Me.grpPDRV0.ResumeLayout(False)
        Me.grpPDRV0.PerformLayout()
        Me.OTPRegisters.ResumeLayout(False)
        Me.OTPRegisters.PerformLayout()
        Me.grpReadOTP_500.ResumeLayout(False)
        Me.grpReadOTP_500.PerformLayout()
        Me.grpLoadOTP_500.ResumeLayout(False)
        Me.grpLoadOTP_500.PerformLayout()
        Me.grpReadOTP_400.ResumeLayout(False)
        Me.grpReadOTP_400.PerformLayout()
        Me.grpLoadOTP_400.ResumeLayout(False)
        Me.grpLoadOTP_400.PerformLayout()
        Me.History.ResumeLayout(False)
        Me.History.PerformLayout()
        Me.cmsHistory.ResumeLayout(False)
        Me.Master.ResumeLayout(False)
        Me.pnlMasterSPI_Panel4.ResumeLayout(False)
        Me.pnlMasterSPI_Panel4.PerformLayout()
        Me.cmsMaster.ResumeLayout(False)
        Me.pnlMasterSPI_Panel3.ResumeLayout(False)
        Me.pnlMasterSPI_Panel3.PerformLayout()
        Me.pnlMasterSPI_Panel2.ResumeLayout(False)
        Me.pnlMasterSPI_Panel2.PerformLayout()
        Me.pnlMasterSPI_Panel1.ResumeLayout(False)
        Me.pnlMasterSPI_Panel1.PerformLayout()
        Me.Scripting.ResumeLayout(False)
        Me.pnlScriptingText.ResumeLayout(False)
        Me.splScript.Panel1.ResumeLayout(False)
        Me.splScript.Panel1.PerformLayout()
        Me.splScript.Panel2.ResumeLayout(False)
        Me.splScript.ResumeLayout(False)
        Me.cmsScripting.ResumeLayout(False)
        Me.pnlScriptingButtons.ResumeLayout(False)
        Me.pnlScriptingButtons.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.pnlTopMenu.ResumeLayout(False)
        Me.pnlTopMenu.PerformLayout()
        Me.pnlTabControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
