Partial Class frmSPI_Pro
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSPI_Pro))
        '
        'btnLoadOTP_400
        '
        Me.btnLoadOTP_400.Name = "btnLoadOTP_400"
        Me.btnLoadOTP_400.Size = New System.Drawing.Size(100, 27)
        Me.btnLoadOTP_400.TabIndex = 10
        Me.btnLoadOTP_400.Text = "Load OTP"
        Me.btnLoadOTP_400.UseVisualStyleBackColor = True
        '
        'cmbLOCKBT_400
        '
        Me.cmbLOCKBT_400.FormattingEnabled = True
        Me.cmbLOCKBT_400.Items.AddRange(New Object() {"&H00", _
                "&H01"})
        Me.cmbLOCKBT_400.Location = New System.Drawing.Point(73, 127)
        Me.cmbLOCKBT_400.Name = "cmbLOCKBT_400"
        Me.cmbLOCKBT_400.Size = New System.Drawing.Size(71, 21)
        Me.cmbLOCKBT_400.TabIndex = 9
        '
        'cmbVREG_400
        '
        Me.cmbVREG_400.FormattingEnabled = True
        Me.cmbVREG_400.Location = New System.Drawing.Point(73, 100)
        Me.cmbVREG_400.Name = "cmbVREG_400"
        Me.cmbVREG_400.Size = New System.Drawing.Size(71, 21)
        Me.cmbVREG_400.TabIndex = 8
        '
        'cmbBG_400
        '
        Me.cmbBG_400.FormattingEnabled = True
        Me.cmbBG_400.Location = New System.Drawing.Point(73, 73)
        Me.cmbBG_400.Name = "cmbBG_400"
        Me.cmbBG_400.Size = New System.Drawing.Size(71, 21)
        Me.cmbBG_400.TabIndex = 7
        '
        'cmbTSD_400
        '
        Me.cmbTSD_400.FormattingEnabled = True
        Me.cmbTSD_400.Items.AddRange(New Object() {"&H00", _
                "&H01", _
                "&H02", _
                "&H03"})
        Me.cmbTSD_400.Location = New System.Drawing.Point(73, 46)
        Me.cmbTSD_400.Name = "cmbTSD_400"
        Me.cmbTSD_400.Size = New System.Drawing.Size(71, 21)
        Me.cmbTSD_400.TabIndex = 6
        '
        'cmbOSC_400
        '
        Me.cmbOSC_400.FormattingEnabled = True
        Me.cmbOSC_400.Location = New System.Drawing.Point(73, 19)
        Me.cmbOSC_400.Name = "cmbOSC_400"
        Me.cmbOSC_400.Size = New System.Drawing.Size(71, 21)
        Me.cmbOSC_400.TabIndex = 5
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(15, 130)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(52, 13)
        Me.Label153.TabIndex = 4
        Me.Label153.Text = "LOCKBT:"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(6, 103)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(61, 13)
        Me.Label152.TabIndex = 3
        Me.Label152.Text = "VREG[3:0]:"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(21, 76)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(46, 13)
        Me.Label151.TabIndex = 2
        Me.Label151.Text = "BG[5:0]:"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(14, 49)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(53, 13)
        Me.Label150.TabIndex = 1
        Me.Label150.Text = "TSD[1:0]:"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(14, 22)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(53, 13)
        Me.Label149.TabIndex = 0
        Me.Label149.Text = "OSC[4:0]:"
        '
        'History
        '
        Me.History.Controls.Add(Me.lnkHistoryHelp)
        Me.History.Controls.Add(Me.lstSPIHistory)
        Me.History.Location = New System.Drawing.Point(4, 22)
        Me.History.Name = "History"
        Me.History.Padding = New System.Windows.Forms.Padding(3)
        Me.History.Size = New System.Drawing.Size(729, 393)
        Me.History.TabIndex = 1
        Me.History.Text = "History"
        Me.History.ToolTipText = "History of the send and received SPI data"
        Me.History.UseVisualStyleBackColor = True
        '
        'lnkHistoryHelp
        '
        Me.lnkHistoryHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkHistoryHelp.AutoSize = True
        Me.lnkHistoryHelp.BackColor = System.Drawing.Color.White
        Me.lnkHistoryHelp.LinkVisited = True
        Me.lnkHistoryHelp.Location = New System.Drawing.Point(648, 12)
        Me.lnkHistoryHelp.Name = "lnkHistoryHelp"
        Me.lnkHistoryHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkHistoryHelp.TabIndex = 1
        Me.lnkHistoryHelp.TabStop = True
        Me.lnkHistoryHelp.Text = "Help Me!"
        Me.tlpHistory.SetToolTip(Me.lnkHistoryHelp, "Click here to get help on the History Tab")
        '
        'lstSPIHistory
        '
        Me.lstSPIHistory.AllowDrop = True
        Me.lstSPIHistory.ContextMenuStrip = Me.cmsHistory
        Me.lstSPIHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstSPIHistory.FormattingEnabled = True
        Me.lstSPIHistory.HorizontalScrollbar = True
        Me.lstSPIHistory.Location = New System.Drawing.Point(3, 3)
        Me.lstSPIHistory.Name = "lstSPIHistory"
        Me.lstSPIHistory.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstSPIHistory.Size = New System.Drawing.Size(723, 381)
        Me.lstSPIHistory.TabIndex = 0
        Me.tlpHistory.SetToolTip(Me.lstSPIHistory, "This tab displays the history of the SPI commands send." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Go to " & _
                "File > Save... to save this history log." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Go to File > P" & _
                "rint to print this history log. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Or use" & _
                " the right mouse button menu.")
        '
        'cmsHistory
        '
        Me.cmsHistory.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmsHistory_Open, Me.cmsHistory_SaveAs, Me.ToolStripSeparator8, Me.cmsHistory_Copy, Me.ToolStripSeparator9, Me.cmsHistory_Clear, Me.ToolStripSeparator10, Me.cmsHistory_Print})
        Me.cmsHistory.Name = "cmsHistory"
        Me.cmsHistory.Size = New System.Drawing.Size(126, 132)
        Me.cmsHistory.Text = "History Log Menu"
        '
        'cmsHistory_Open
        '
        Me.cmsHistory_Open.Name = "cmsHistory_Open"
        Me.cmsHistory_Open.Size = New System.Drawing.Size(125, 22)
        Me.cmsHistory_Open.Text = "Open..."
        Me.cmsHistory_Open.ToolTipText = "Open a History file"
        '
        'cmsHistory_SaveAs
        '
        Me.cmsHistory_SaveAs.Name = "cmsHistory_SaveAs"
        Me.cmsHistory_SaveAs.Size = New System.Drawing.Size(125, 22)
        Me.cmsHistory_SaveAs.Text = "Save As..."
        Me.cmsHistory_SaveAs.ToolTipText = "Save the current History"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(122, 6)
        '
        'cmsHistory_Copy
        '
        Me.cmsHistory_Copy.Name = "cmsHistory_Copy"
        Me.cmsHistory_Copy.Size = New System.Drawing.Size(125, 22)
        Me.cmsHistory_Copy.Text = "Copy"
        Me.cmsHistory_Copy.ToolTipText = "Copy the History to the clipboard"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(122, 6)
        '
        'cmsHistory_Clear
        '
        Me.cmsHistory_Clear.Name = "cmsHistory_Clear"
        Me.cmsHistory_Clear.Size = New System.Drawing.Size(125, 22)
        Me.cmsHistory_Clear.Text = "Clear"
        Me.cmsHistory_Clear.ToolTipText = "Clear the current History"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(122, 6)
        '
        'cmsHistory_Print
        '
        Me.cmsHistory_Print.Name = "cmsHistory_Print"
        Me.cmsHistory_Print.Size = New System.Drawing.Size(125, 22)
        Me.cmsHistory_Print.Text = "Print..."
        Me.cmsHistory_Print.ToolTipText = "Print the History"
        '
        'Master
        '
        Me.Master.Controls.Add(Me.pnlMasterSPI_Panel4)
        Me.Master.Controls.Add(Me.pnlMasterSPI_Panel3)
        Me.Master.Controls.Add(Me.pnlMasterSPI_Panel2)
        Me.Master.Controls.Add(Me.pnlMasterSPI_Panel1)
        Me.Master.Location = New System.Drawing.Point(4, 22)
        Me.Master.Name = "Master"
        Me.Master.Size = New System.Drawing.Size(729, 393)
        Me.Master.TabIndex = 3
        Me.Master.Text = "Master"
        Me.Master.ToolTipText = "Send Raw SPI Data"
        Me.Master.UseVisualStyleBackColor = True
        '
        'pnlMasterSPI_Panel4
        '
        Me.pnlMasterSPI_Panel4.Controls.Add(Me.txtSPIDataReceived)
        Me.pnlMasterSPI_Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMasterSPI_Panel4.Location = New System.Drawing.Point(0, 327)
        Me.pnlMasterSPI_Panel4.Name = "pnlMasterSPI_Panel4"
        Me.pnlMasterSPI_Panel4.Size = New System.Drawing.Size(729, 66)
        Me.pnlMasterSPI_Panel4.TabIndex = 11
        '
        'txtSPIDataReceived
        '
        Me.txtSPIDataReceived.AllowDrop = True
        Me.txtSPIDataReceived.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtSPIDataReceived.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSPIDataReceived.ContextMenuStrip = Me.cmsMaster
        Me.txtSPIDataReceived.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSPIDataReceived.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSPIDataReceived.Location = New System.Drawing.Point(0, 0)
        Me.txtSPIDataReceived.MaxLength = 0
        Me.txtSPIDataReceived.Multiline = True
        Me.txtSPIDataReceived.Name = "txtSPIDataReceived"
        Me.txtSPIDataReceived.ReadOnly = True
        Me.txtSPIDataReceived.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtSPIDataReceived.Size = New System.Drawing.Size(729, 66)
        Me.txtSPIDataReceived.TabIndex = 5
        Me.tlpMaster.SetToolTip(Me.txtSPIDataReceived, "Displays the SPI data received")
        Me.txtSPIDataReceived.WordWrap = False
        '
        'cmsMaster
        '
        Me.cmsMaster.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmsMaster_Open, Me.cmsMaster_SaveAs, Me.ToolStripSeparator11, Me.UndoToolStripMenuItem1, Me.ToolStripSeparator18, Me.cmsMaster_Copy, Me.ToolStripSeparator12, Me.cmsMaster_Locate, Me.ToolStripSeparator13, Me.cmsMaster_Clear, Me.ToolStripSeparator14, Me.cmsMaster_Print})
        Me.cmsMaster.Name = "cmsMaster"
        Me.cmsMaster.Size = New System.Drawing.Size(129, 188)
        '
        'cmsMaster_Open
        '
        Me.cmsMaster_Open.Name = "cmsMaster_Open"
        Me.cmsMaster_Open.Size = New System.Drawing.Size(128, 22)
        Me.cmsMaster_Open.Text = "Open ..."
        Me.cmsMaster_Open.ToolTipText = "Load a Master data file"
        '
        'cmsMaster_SaveAs
        '
        Me.cmsMaster_SaveAs.Name = "cmsMaster_SaveAs"
        Me.cmsMaster_SaveAs.Size = New System.Drawing.Size(128, 22)
        Me.cmsMaster_SaveAs.Text = "Save As ..."
        Me.cmsMaster_SaveAs.ToolTipText = "Save the Master data"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(125, 6)
        '
        'UndoToolStripMenuItem1
        '
        Me.UndoToolStripMenuItem1.Name = "UndoToolStripMenuItem1"
        Me.UndoToolStripMenuItem1.Size = New System.Drawing.Size(128, 22)
        Me.UndoToolStripMenuItem1.Text = "Undo"
        Me.UndoToolStripMenuItem1.ToolTipText = "Undo your last action"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(125, 6)
        '
        'cmsMaster_Copy
        '
        Me.cmsMaster_Copy.Name = "cmsMaster_Copy"
        Me.cmsMaster_Copy.Size = New System.Drawing.Size(128, 22)
        Me.cmsMaster_Copy.Text = "Copy All"
        Me.cmsMaster_Copy.ToolTipText = "Copy the Master data to the clipboard"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(125, 6)
        '
        'cmsMaster_Locate
        '
        Me.cmsMaster_Locate.Enabled = False
        Me.cmsMaster_Locate.Name = "cmsMaster_Locate"
        Me.cmsMaster_Locate.Size = New System.Drawing.Size(128, 22)
        Me.cmsMaster_Locate.Text = "Locate"
        Me.cmsMaster_Locate.ToolTipText = "Find a received byte"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(125, 6)
        '
        'cmsMaster_Clear
        '
        Me.cmsMaster_Clear.Name = "cmsMaster_Clear"
        Me.cmsMaster_Clear.Size = New System.Drawing.Size(128, 22)
        Me.cmsMaster_Clear.Text = "Clear All"
        Me.cmsMaster_Clear.ToolTipText = "Clear all Master data"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(125, 6)
        '
        'cmsMaster_Print
        '
        Me.cmsMaster_Print.Name = "cmsMaster_Print"
        Me.cmsMaster_Print.Size = New System.Drawing.Size(128, 22)
        Me.cmsMaster_Print.Text = "Print..."
        Me.cmsMaster_Print.ToolTipText = "Print the Master data"
        '
        'pnlMasterSPI_Panel3
        '
        Me.pnlMasterSPI_Panel3.Controls.Add(Me.lblLoadedMaster)
        Me.pnlMasterSPI_Panel3.Controls.Add(Me.btnSendSPIData)
        Me.pnlMasterSPI_Panel3.Controls.Add(Me.Label40)
        Me.pnlMasterSPI_Panel3.Controls.Add(Me.lnkMasterHelp)
        Me.pnlMasterSPI_Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMasterSPI_Panel3.Location = New System.Drawing.Point(0, 267)
        Me.pnlMasterSPI_Panel3.Name = "pnlMasterSPI_Panel3"
        Me.pnlMasterSPI_Panel3.Size = New System.Drawing.Size(729, 60)
        Me.pnlMasterSPI_Panel3.TabIndex = 10
        '
        'lblLoadedMaster
        '
        Me.lblLoadedMaster.AutoSize = True
        Me.lblLoadedMaster.Location = New System.Drawing.Point(EM_GETLINECOUNT, 13)
        Me.lblLoadedMaster.Name = "lblLoadedMaster"
        Me.lblLoadedMaster.Size = New System.Drawing.Size(85, 13)
        Me.lblLoadedMaster.TabIndex = 1
        Me.lblLoadedMaster.Text = "lblLoadedMaster"
        Me.tlpMaster.SetToolTip(Me.lblLoadedMaster, "The Master file loaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "When colored orange, the file has be changed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "si" & _
                "nce it has been loaded or saved. Save the file" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to not los" & _
                "e the data.")
        Me.lblLoadedMaster.Visible = False
        '
        'btnSendSPIData
        '
        Me.btnSendSPIData.Location = New System.Drawing.Point(6, 6)
        Me.btnSendSPIData.Name = "btnSendSPIData"
        Me.btnSendSPIData.Size = New System.Drawing.Size(100, 27)
        Me.btnSendSPIData.TabIndex = 4
        Me.btnSendSPIData.Text = "Send SPI Data"
        Me.tlpMaster.SetToolTip(Me.btnSendSPIData, "Press this button to send the SPI data filled in above")
        Me.btnSendSPIData.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(3, 40)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(102, 13)
        Me.Label40.TabIndex = 3
        Me.Label40.Text = "SPI Data Received:"
        Me.tlpMaster.SetToolTip(Me.Label40, "Below displays the SPI data received")
        '
        'lnkMasterHelp
        '
        Me.lnkMasterHelp.AutoSize = True
        Me.lnkMasterHelp.Location = New System.Drawing.Point(112, 13)
        Me.lnkMasterHelp.Name = "lnkMasterHelp"
        Me.lnkMasterHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkMasterHelp.TabIndex = 7
        Me.lnkMasterHelp.TabStop = True
        Me.lnkMasterHelp.Text = "Help Me!"
        Me.tlpMaster.SetToolTip(Me.lnkMasterHelp, "Click here for help on sending SPI data")
        '
        'pnlMasterSPI_Panel2
        '
        Me.pnlMasterSPI_Panel2.Controls.Add(Me.txtSPIDataToSend)
        Me.pnlMasterSPI_Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMasterSPI_Panel2.Location = New System.Drawing.Point(0, 25)
        Me.pnlMasterSPI_Panel2.Name = "pnlMasterSPI_Panel2"
        Me.pnlMasterSPI_Panel2.Size = New System.Drawing.Size(729, 242)
        Me.pnlMasterSPI_Panel2.TabIndex = 9
        '
        'txtSPIDataToSend
        '
        Me.txtSPIDataToSend.AllowDrop = True
        Me.txtSPIDataToSend.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSPIDataToSend.ContextMenuStrip = Me.cmsMaster
        Me.txtSPIDataToSend.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSPIDataToSend.Location = New System.Drawing.Point(0, 0)
        Me.txtSPIDataToSend.MaxLength = 0
        Me.txtSPIDataToSend.Multiline = True
        Me.txtSPIDataToSend.Name = "txtSPIDataToSend"
        Me.txtSPIDataToSend.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtSPIDataToSend.Size = New System.Drawing.Size(729, 242)
        Me.txtSPIDataToSend.TabIndex = 6
        Me.tlpMaster.SetToolTip(Me.txtSPIDataToSend, "Type here the SPI data to send." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click the ""Help Me"" link fo" & _
                "r support.")
        Me.txtSPIDataToSend.WordWrap = False
        '
        'pnlMasterSPI_Panel1
        '
        Me.pnlMasterSPI_Panel1.Controls.Add(Me.Label39)
        Me.pnlMasterSPI_Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMasterSPI_Panel1.Location = New System.Drawing.Point(0, 0)
        Me.pnlMasterSPI_Panel1.Name = "pnlMasterSPI_Panel1"
        Me.pnlMasterSPI_Panel1.Size = New System.Drawing.Size(729, 25)
        Me.pnlMasterSPI_Panel1.TabIndex = 8
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(4, 4)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(97, 13)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "SPI Data To Send:"
        Me.tlpMaster.SetToolTip(Me.Label39, "Type below the SPI data to send." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click the ""Help Me"" link fo" & _
                "r support.")
        '
        'Scripting
        '
        Me.Scripting.Controls.Add(Me.pnlScriptingText)
        Me.Scripting.Controls.Add(Me.pnlScriptingButtons)
        Me.Scripting.Location = New System.Drawing.Point(4, 22)
        Me.Scripting.Name = "Scripting"
        Me.Scripting.Size = New System.Drawing.Size(729, 393)
        Me.Scripting.TabIndex = 2
        Me.Scripting.Text = "Scripting"
        Me.Scripting.ToolTipText = "Scripting"
        Me.Scripting.UseVisualStyleBackColor = True
        '
        'pnlScriptingText
        '
        Me.pnlScriptingText.Controls.Add(Me.splScript)
        Me.pnlScriptingText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlScriptingText.Location = New System.Drawing.Point(0, 55)
        Me.pnlScriptingText.Name = "pnlScriptingText"
        Me.pnlScriptingText.Size = New System.Drawing.Size(729, 338)
        Me.pnlScriptingText.TabIndex = 6
        '
        'splScript
        '
        Me.splScript.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splScript.Location = New System.Drawing.Point(0, 0)
        Me.splScript.Name = "splScript"
        Me.splScript.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splScript.Panel1
        '
        Me.splScript.Panel1.Controls.Add(Me.txtScript)
        Me.splScript.Panel1MinSize = 300
        '
        'splScript.Panel2
        '
        Me.splScript.Panel2.Controls.Add(Me.lvwErrors)
        Me.splScript.Panel2Collapsed = True
        Me.splScript.Panel2MinSize = 100
        Me.splScript.Size = New System.Drawing.Size(729, 338)
        Me.splScript.SplitterDistance = 300
        Me.splScript.TabIndex = 1
        '
        'txtScript
        '
        Me.txtScript.AcceptsReturn = True
        Me.txtScript.AcceptsTab = True
        Me.txtScript.AllowDrop = True
        Me.txtScript.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtScript.ContextMenuStrip = Me.cmsScripting
        Me.txtScript.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtScript.HideSelection = False
        Me.txtScript.Location = New System.Drawing.Point(0, 0)
        Me.txtScript.Multiline = True
        Me.txtScript.Name = "txtScript"
        Me.txtScript.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtScript.Size = New System.Drawing.Size(729, 400)
        Me.txtScript.TabIndex = 0
        Me.txtScript.Text = resources.GetString("txtScript.Text")
        Me.tlpScripting.SetToolTip(Me.txtScript, "The script to be run")
        Me.txtScript.WordWrap = False
        '
        'cmsScripting
        '
        Me.cmsScripting.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmsScripting_Open, Me.cmsScripting_SaveAs, Me.ToolStripSeparator15, Me.cmsScripting_Undo, Me.ToolStripSeparator17, Me.cmsScripting_Copy, Me.ToolStripSeparator16, Me.cmsScripting_Print})
        Me.cmsScripting.Name = "cmsScripting"
        Me.cmsScripting.Size = New System.Drawing.Size(126, 132)
        '
        'cmsScripting_Open
        '
        Me.cmsScripting_Open.Name = "cmsScripting_Open"
        Me.cmsScripting_Open.Size = New System.Drawing.Size(125, 22)
        Me.cmsScripting_Open.Text = "Open..."
        Me.cmsScripting_Open.ToolTipText = "Load a script"
        '
        'cmsScripting_SaveAs
        '
        Me.cmsScripting_SaveAs.Name = "cmsScripting_SaveAs"
        Me.cmsScripting_SaveAs.Size = New System.Drawing.Size(125, 22)
        Me.cmsScripting_SaveAs.Text = "Save As..."
        Me.cmsScripting_SaveAs.ToolTipText = "Save the current script"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(122, 6)
        '
        'cmsScripting_Undo
        '
        Me.cmsScripting_Undo.Enabled = False
        Me.cmsScripting_Undo.Name = "cmsScripting_Undo"
        Me.cmsScripting_Undo.Size = New System.Drawing.Size(125, 22)
        Me.cmsScripting_Undo.Text = "Undo"
        Me.cmsScripting_Undo.ToolTipText = "Undo your last action"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(122, 6)
        '
        'cmsScripting_Copy
        '
        Me.cmsScripting_Copy.Name = "cmsScripting_Copy"
        Me.cmsScripting_Copy.Size = New System.Drawing.Size(125, 22)
        Me.cmsScripting_Copy.Text = "Copy"
        Me.cmsScripting_Copy.ToolTipText = "Copy to the clipboard"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(122, 6)
        '
        'cmsScripting_Print
        '
        Me.cmsScripting_Print.Name = "cmsScripting_Print"
        Me.cmsScripting_Print.Size = New System.Drawing.Size(125, 22)
        Me.cmsScripting_Print.Text = "Print..."
        Me.cmsScripting_Print.ToolTipText = "Print the script"
        '
        'lvwErrors
        '
        Me.lvwErrors.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvwErrors.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvwErrors.FullRowSelect = True
        Me.lvwErrors.GridLines = True
        Me.lvwErrors.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvwErrors.HideSelection = False
        Me.lvwErrors.Location = New System.Drawing.Point(0, 0)
        Me.lvwErrors.MultiSelect = False
        Me.lvwErrors.Name = "lvwErrors"
        Me.lvwErrors.Size = New System.Drawing.Size(150, 25)
        Me.lvwErrors.TabIndex = 0
        Me.lvwErrors.UseCompatibleStateImageBehavior = False
        Me.lvwErrors.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Error"
        Me.ColumnHeader1.Width = 681
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Line"
        Me.ColumnHeader2.Width = 64
        '
        'pnlScriptingButtons
        '
        Me.pnlScriptingButtons.Controls.Add(Me.lnkMotorDriverCommands)
        Me.pnlScriptingButtons.Controls.Add(Me.btnRecordScript)
        Me.pnlScriptingButtons.Controls.Add(Me.lblLoadedScript)
        Me.pnlScriptingButtons.Controls.Add(Me.lblErrorScriptTab)
        Me.pnlScriptingButtons.Controls.Add(Me.btnScriptStop)
        Me.pnlScriptingButtons.Controls.Add(Me.lnkScriptingHelp)
        Me.pnlScriptingButtons.Controls.Add(Me.btnScriptRun)
        Me.pnlScriptingButtons.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlScriptingButtons.Location = New System.Drawing.Point(0, 0)
        Me.pnlScriptingButtons.Name = "pnlScriptingButtons"
        Me.pnlScriptingButtons.Size = New System.Drawing.Size(729, 55)
        Me.pnlScriptingButtons.TabIndex = 5
        '
        'lnkMotorDriverCommands
        '
        Me.lnkMotorDriverCommands.AutoSize = True
        Me.lnkMotorDriverCommands.Location = New System.Drawing.Point(382, 14)
        Me.lnkMotorDriverCommands.Name = "lnkMotorDriverCommands"
        Me.lnkMotorDriverCommands.Size = New System.Drawing.Size(120, 13)
        Me.lnkMotorDriverCommands.TabIndex = 9
        Me.lnkMotorDriverCommands.TabStop = True
        Me.lnkMotorDriverCommands.Text = "Motor Driver Commands"
        Me.tlpScripting.SetToolTip(Me.lnkMotorDriverCommands, "Click here to get help on the Motor Driver Commands " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that can be used in the script" & _
                "s.")
        '
        'btnRecordScript
        '
        Me.btnRecordScript.Location = New System.Drawing.Point(220, 7)
        Me.btnRecordScript.Name = "btnRecordScript"
        Me.btnRecordScript.Size = New System.Drawing.Size(100, 27)
        Me.btnRecordScript.TabIndex = 8
        Me.btnRecordScript.Text = "Record Script"
        Me.tlpScripting.SetToolTip(Me.btnRecordScript, "Press this button to record your actions.")
        Me.btnRecordScript.UseVisualStyleBackColor = True
        '
        'lblLoadedScript
        '
        Me.lblLoadedScript.AutoSize = True
        Me.lblLoadedScript.Location = New System.Drawing.Point(8, 37)
        Me.lblLoadedScript.Name = "lblLoadedScript"
        Me.lblLoadedScript.Size = New System.Drawing.Size(80, 13)
        Me.lblLoadedScript.TabIndex = 7
        Me.lblLoadedScript.Text = "lblLoadedScript"
        Me.tlpScripting.SetToolTip(Me.lblLoadedScript, "This script is loaded at the moment." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If colored orange, script has changed" & _
                " since the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "last time it has been loaded or sa" & _
                "ved. Save it so" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "changes will not be lost.")
        Me.lblLoadedScript.Visible = False
        '
        'lblErrorScriptTab
        '
        Me.lblErrorScriptTab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblErrorScriptTab.AutoSize = True
        Me.lblErrorScriptTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErrorScriptTab.ForeColor = System.Drawing.Color.Red
        Me.lblErrorScriptTab.Location = New System.Drawing.Point(542, 14)
        Me.lblErrorScriptTab.Name = "lblErrorScriptTab"
        Me.lblErrorScriptTab.Size = New System.Drawing.Size(0, 13)
        Me.lblErrorScriptTab.TabIndex = 6
        Me.tlpScripting.SetToolTip(Me.lblErrorScriptTab, "Script can not be edited during recording " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or running of a script!")
        Me.lblErrorScriptTab.Visible = False
        '
        'btnScriptStop
        '
        Me.btnScriptStop.Enabled = False
        Me.btnScriptStop.Location = New System.Drawing.Point(114, 7)
        Me.btnScriptStop.Name = "btnScriptStop"
        Me.btnScriptStop.Size = New System.Drawing.Size(100, 27)
        Me.btnScriptStop.TabIndex = 5
        Me.btnScriptStop.Text = "Stop Script"
        Me.tlpScripting.SetToolTip(Me.btnScriptStop, "Press this button to stop the script.")
        Me.btnScriptStop.UseVisualStyleBackColor = True
        '
        'lnkScriptingHelp
        '
        Me.lnkScriptingHelp.AutoSize = True
        Me.lnkScriptingHelp.Location = New System.Drawing.Point(326, 14)
        Me.lnkScriptingHelp.Name = "lnkScriptingHelp"
        Me.lnkScriptingHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkScriptingHelp.TabIndex = 4
        Me.lnkScriptingHelp.TabStop = True
        Me.lnkScriptingHelp.Text = "Help Me!"
        Me.tlpScripting.SetToolTip(Me.lnkScriptingHelp, "Click here for help on scripting")
        '
        'btnScriptRun
        '
        Me.btnScriptRun.Location = New System.Drawing.Point(8, 7)
        Me.btnScriptRun.Name = "btnScriptRun"
        Me.btnScriptRun.Size = New System.Drawing.Size(100, 27)
        Me.btnScriptRun.TabIndex = 2
        Me.btnScriptRun.Text = "Run Script"
        Me.tlpScripting.SetToolTip(Me.btnScriptRun, "Press this button to run the script")
        Me.btnScriptRun.UseVisualStyleBackColor = True
        '
        'cmsHistoryOpen
        '
        Me.cmsHistoryOpen.Name = "cmsHistoryOpen"
        Me.cmsHistoryOpen.Size = New System.Drawing.Size(112, 22)
        Me.cmsHistoryOpen.Text = "Open..."
        '
        'cmsHistorySave
        '
        Me.cmsHistorySave.Name = "cmsHistorySave"
        Me.cmsHistorySave.Size = New System.Drawing.Size(112, 22)
        Me.cmsHistorySave.Text = "Save..."
        '
        'cmsHistoryCopy
        '
        Me.cmsHistoryCopy.Name = "cmsHistoryCopy"
        Me.cmsHistoryCopy.Size = New System.Drawing.Size(112, 22)
        Me.cmsHistoryCopy.Text = "Copy"
        '
        'cmsHistoryClear
        '
        Me.cmsHistoryClear.Name = "cmsHistoryClear"
        Me.cmsHistoryClear.Size = New System.Drawing.Size(112, 22)
        Me.cmsHistoryClear.Text = "Clear"
        '
        'cmsHistoryPrint
        '
        Me.cmsHistoryPrint.Name = "cmsHistoryPrint"
        Me.cmsHistoryPrint.Size = New System.Drawing.Size(112, 22)
        Me.cmsHistoryPrint.Text = "Print..."
        '
        'cmsMasterOpen
        '
        Me.cmsMasterOpen.Name = "cmsMasterOpen"
        Me.cmsMasterOpen.Size = New System.Drawing.Size(112, 22)
        Me.cmsMasterOpen.Text = "Open..."
        '
        'cmsMasterSave
        '
        Me.cmsMasterSave.Name = "cmsMasterSave"
        Me.cmsMasterSave.Size = New System.Drawing.Size(112, 22)
        Me.cmsMasterSave.Text = "Save..."
        '
        'cmsMasterCopy
        '
        Me.cmsMasterCopy.Name = "cmsMasterCopy"
        Me.cmsMasterCopy.Size = New System.Drawing.Size(112, 22)
        Me.cmsMasterCopy.Text = "Copy"
        '
        'cmsMasterLocate
        '
        Me.cmsMasterLocate.Name = "cmsMasterLocate"
        Me.cmsMasterLocate.Size = New System.Drawing.Size(112, 22)
        Me.cmsMasterLocate.Text = "Locate"
        '
        'cmsMasterClear
        '
        Me.cmsMasterClear.Name = "cmsMasterClear"
        Me.cmsMasterClear.Size = New System.Drawing.Size(112, 22)
        Me.cmsMasterClear.Text = "Clear"
        '
        'cmsMasterPrint
        '
        Me.cmsMasterPrint.Enabled = False
        Me.cmsMasterPrint.Name = "cmsMasterPrint"
        Me.cmsMasterPrint.Size = New System.Drawing.Size(112, 22)
        Me.cmsMasterPrint.Text = "Print..."
        '
        'cmsScriptingOpen
        '
        Me.cmsScriptingOpen.Name = "cmsScriptingOpen"
        Me.cmsScriptingOpen.Size = New System.Drawing.Size(112, 22)
        Me.cmsScriptingOpen.Text = "Open..."
        '
        'cmsScriptingSave
        '
        Me.cmsScriptingSave.Name = "cmsScriptingSave"
        Me.cmsScriptingSave.Size = New System.Drawing.Size(112, 22)
        Me.cmsScriptingSave.Text = "Save..."
        '
        'cmsScriptingCopy1
        '
        Me.cmsScriptingCopy1.Name = "cmsScriptingCopy1"
        Me.cmsScriptingCopy1.Size = New System.Drawing.Size(112, 22)
        Me.cmsScriptingCopy1.Text = "Copy"
        '
        'cmsScriptingCopy
        '
        Me.cmsScriptingCopy.Name = "cmsScriptingCopy"
        Me.cmsScriptingCopy.Size = New System.Drawing.Size(109, 6)
        '
        'cmsScriptingPrint
        '
        Me.cmsScriptingPrint.Name = "cmsScriptingPrint"
        Me.cmsScriptingPrint.Size = New System.Drawing.Size(112, 22)
        Me.cmsScriptingPrint.Text = "Print..."
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator1, Me.PrintToolStripMenuItem, Me.ToolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 22)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.OpenToolStripMenuItem.Enabled = False
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+O"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.OpenToolStripMenuItem.Text = "&Open..."
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Enabled = False
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SaveToolStripMenuItem.Text = "&Save..."
        Me.SaveToolStripMenuItem.Visible = False
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Enabled = False
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save &As..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(160, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Enabled = False
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.PrintToolStripMenuItem.Text = "&Print..."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(160, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetSPISpeedToolStripMenuItem, Me.RefreshTimerToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(56, 22)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'SetSPISpeedToolStripMenuItem
        '
        Me.SetSPISpeedToolStripMenuItem.Name = "SetSPISpeedToolStripMenuItem"
        Me.SetSPISpeedToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.SetSPISpeedToolStripMenuItem.Text = "&Set SPI Speed ..."
        '
        'RefreshTimerToolStripMenuItem
        '
        Me.RefreshTimerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RT1ToolStripMenuItem, Me.RT2ToolStripMenuItem, Me.RT3ToolStripMenuItem, Me.RT4ToolStripMenuItem})
        Me.RefreshTimerToolStripMenuItem.Name = "RefreshTimerToolStripMenuItem"
        Me.RefreshTimerToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.RefreshTimerToolStripMenuItem.Text = "&Refresh Timer"
        '
        'RT1ToolStripMenuItem
        '
        Me.RT1ToolStripMenuItem.Checked = True
        Me.RT1ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RT1ToolStripMenuItem.Name = "RT1ToolStripMenuItem"
        Me.RT1ToolStripMenuItem.Size = New System.Drawing.Size(91, 22)
        Me.RT1ToolStripMenuItem.Text = "1s"
        '
        'RT2ToolStripMenuItem
        '
        Me.RT2ToolStripMenuItem.Name = "RT2ToolStripMenuItem"
        Me.RT2ToolStripMenuItem.Size = New System.Drawing.Size(91, 22)
        Me.RT2ToolStripMenuItem.Text = "2s"
        '
        'RT3ToolStripMenuItem
        '
        Me.RT3ToolStripMenuItem.Name = "RT3ToolStripMenuItem"
        Me.RT3ToolStripMenuItem.Size = New System.Drawing.Size(91, 22)
        Me.RT3ToolStripMenuItem.Text = "5s"
        '
        'RT4ToolStripMenuItem
        '
        Me.RT4ToolStripMenuItem.Name = "RT4ToolStripMenuItem"
        Me.RT4ToolStripMenuItem.Size = New System.Drawing.Size(91, 22)
        Me.RT4ToolStripMenuItem.Text = "10s"
        '
        'DocumentsToolStripMenuItem
        '
        Me.DocumentsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Datasheet_ToolStripMenuItem, Me.ToolStripSeparator5, Me.Schematics_ToolStripMenuItem, Me.BOMlist_ToolStripMenuItem, Me.GerberFiles_ToolStripMenuItem, Me.ToolStripSeparator6, Me.OnlineInfo_ToolStripMenuItem, Me.IntranetINDToolStripMenuItem})
        Me.DocumentsToolStripMenuItem.Name = "DocumentsToolStripMenuItem"
        Me.DocumentsToolStripMenuItem.Size = New System.Drawing.Size(72, 22)
        Me.DocumentsToolStripMenuItem.Text = "&Documents"
        '
        'Datasheet_ToolStripMenuItem
        '
        Me.Datasheet_ToolStripMenuItem.Name = "Datasheet_ToolStripMenuItem"
        Me.Datasheet_ToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.Datasheet_ToolStripMenuItem.Text = "D&atasheet"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(128, 6)
        '
        'Schematics_ToolStripMenuItem
        '
        Me.Schematics_ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Motherboard_Sch_ToolStripMenuItem, Me.Daughterboard_Sch_ToolStripMenuItem})
        Me.Schematics_ToolStripMenuItem.Name = "Schematics_ToolStripMenuItem"
        Me.Schematics_ToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.Schematics_ToolStripMenuItem.Text = "&Schematics"
        '
        'Motherboard_Sch_ToolStripMenuItem
        '
        Me.Motherboard_Sch_ToolStripMenuItem.Name = "Motherboard_Sch_ToolStripMenuItem"
        Me.Motherboard_Sch_ToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.Motherboard_Sch_ToolStripMenuItem.Text = "&Motherboard"
        '
        'Daughterboard_Sch_ToolStripMenuItem
        '
        Me.Daughterboard_Sch_ToolStripMenuItem.Name = "Daughterboard_Sch_ToolStripMenuItem"
        Me.Daughterboard_Sch_ToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.Daughterboard_Sch_ToolStripMenuItem.Text = "&Daughterboard"
        '
        'BOMlist_ToolStripMenuItem
        '
        Me.BOMlist_ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Motherboard_BOM_ToolStripMenuItem, Me.Daughterboard_BOM_ToolStripMenuItem})
        Me.BOMlist_ToolStripMenuItem.Name = "BOMlist_ToolStripMenuItem"
        Me.BOMlist_ToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.BOMlist_ToolStripMenuItem.Text = "&BOM-list"
        '
        'Motherboard_BOM_ToolStripMenuItem
        '
        Me.Motherboard_BOM_ToolStripMenuItem.Name = "Motherboard_BOM_ToolStripMenuItem"
        Me.Motherboard_BOM_ToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.Motherboard_BOM_ToolStripMenuItem.Text = "Motherboard"
        '
        'Daughterboard_BOM_ToolStripMenuItem
        '
        Me.Daughterboard_BOM_ToolStripMenuItem.Name = "Daughterboard_BOM_ToolStripMenuItem"
        Me.Daughterboard_BOM_ToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.Daughterboard_BOM_ToolStripMenuItem.Text = "Daughterboard"
        '
        'GerberFiles_ToolStripMenuItem
        '
        Me.GerberFiles_ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Daughterboard_Gerber_ToolStripMenuItem, Me.Daughterboard_Heatsink_Gerber_ToolStripMenuItem})
        Me.GerberFiles_ToolStripMenuItem.Name = "GerberFiles_ToolStripMenuItem"
        Me.GerberFiles_ToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.GerberFiles_ToolStripMenuItem.Text = "&Gerber Files"
        '
        'Daughterboard_Gerber_ToolStripMenuItem
        '
        Me.Daughterboard_Gerber_ToolStripMenuItem.Name = "Daughterboard_Gerber_ToolStripMenuItem"
        Me.Daughterboard_Gerber_ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.Daughterboard_Gerber_ToolStripMenuItem.Text = "Daughterboard"
        '
        'Daughterboard_Heatsink_Gerber_ToolStripMenuItem
        '
        Me.Daughterboard_Heatsink_Gerber_ToolStripMenuItem.Name = "Daughterboard_Heatsink_Gerber_ToolStripMenuItem"
        Me.Daughterboard_Heatsink_Gerber_ToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.Daughterboard_Heatsink_Gerber_ToolStripMenuItem.Text = "Daughterboard with PCB Heatsink"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(128, 6)
        '
        'OnlineInfo_ToolStripMenuItem
        '
        Me.OnlineInfo_ToolStripMenuItem.Name = "OnlineInfo_ToolStripMenuItem"
        Me.OnlineInfo_ToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.OnlineInfo_ToolStripMenuItem.Text = "&Online Info"
        '
        'IntranetINDToolStripMenuItem
        '
        Me.IntranetINDToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IndustrialToolStripMenuItem, Me.AutomotiveToolStripMenuItem})
        Me.IntranetINDToolStripMenuItem.Name = "IntranetINDToolStripMenuItem"
        Me.IntranetINDToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.IntranetINDToolStripMenuItem.Text = "&Intranet"
        Me.IntranetINDToolStripMenuItem.Visible = False
        '
        'IndustrialToolStripMenuItem
        '
        Me.IndustrialToolStripMenuItem.Name = "IndustrialToolStripMenuItem"
        Me.IndustrialToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.IndustrialToolStripMenuItem.Text = "In&dustrial"
        '
        'AutomotiveToolStripMenuItem
        '
        Me.AutomotiveToolStripMenuItem.Name = "AutomotiveToolStripMenuItem"
        Me.AutomotiveToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.AutomotiveToolStripMenuItem.Text = "&Automotive"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.HowDoIToolStripMenuItem, Me.FAQToolStripMenuItem, Me.ToolStripSeparator3, Me.SystemInfoToolStripMenuItem, Me.ToolStripSeparator7, Me.ContactInformationToolStripMenuItem, Me.WebsiteToolStripMenuItem, Me.ToolStripSeparator4, Me.ReleaseNotes_ToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 22)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(171, 22)
        Me.HelpToolStripMenuItem1.Text = "H&elp ..."
        '
        'HowDoIToolStripMenuItem
        '
        Me.HowDoIToolStripMenuItem.Name = "HowDoIToolStripMenuItem"
        Me.HowDoIToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.HowDoIToolStripMenuItem.Text = "H&ow Do I ..."
        '
        'FAQToolStripMenuItem
        '
        Me.FAQToolStripMenuItem.Name = "FAQToolStripMenuItem"
        Me.FAQToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.FAQToolStripMenuItem.Text = "&FAQ ..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(168, 6)
        '
        'SystemInfoToolStripMenuItem
        '
        Me.SystemInfoToolStripMenuItem.Name = "SystemInfoToolStripMenuItem"
        Me.SystemInfoToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.SystemInfoToolStripMenuItem.Text = "&System Information"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(168, 6)
        '
        'ContactInformationToolStripMenuItem
        '
        Me.ContactInformationToolStripMenuItem.Name = "ContactInformationToolStripMenuItem"
        Me.ContactInformationToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ContactInformationToolStripMenuItem.Text = "&Contact Information"
        '
        'WebsiteToolStripMenuItem
        '
        Me.WebsiteToolStripMenuItem.Name = "WebsiteToolStripMenuItem"
        Me.WebsiteToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.WebsiteToolStripMenuItem.Text = "&Website"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(168, 6)
        '
        'ReleaseNotes_ToolStripMenuItem
        '
        Me.ReleaseNotes_ToolStripMenuItem.Name = "ReleaseNotes_ToolStripMenuItem"
        Me.ReleaseNotes_ToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ReleaseNotes_ToolStripMenuItem.Text = "&Release Notes"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'tlpCR0
        '
        Me.tlpCR0.ToolTipTitle = "Control Register 0 (CR0)"
        '
        'tlpHistory
        '
        Me.tlpHistory.ToolTipTitle = "History Tab"
        '
    End Sub
End Class
