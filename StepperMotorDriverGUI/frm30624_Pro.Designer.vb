Partial Class frm30624_Pro
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm30624_Pro))
        Me.tbc30624_Pro = New System.Windows.Forms.TabControl
        Me.CAN_Command_Set = New System.Windows.Forms.TabPage
        Me.pnlSetPosAbs = New System.Windows.Forms.Panel
        Me.grpSetPosAbs = New System.Windows.Forms.GroupBox
        Me.btnSetPosAbs = New System.Windows.Forms.Button
        Me.lnkSetPosAbsHelp = New System.Windows.Forms.LinkLabel
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtSetPosAbsHex = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtSetPosAbs = New System.Windows.Forms.TextBox
        Me.hscSetPosAbs = New System.Windows.Forms.HScrollBar
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.pnlContinuousMotion = New System.Windows.Forms.Panel
        Me.grpContinuousMotion = New System.Windows.Forms.GroupBox
        Me.btnContinuousMotion = New System.Windows.Forms.Button
        Me.lnkContinuousMotionHelp = New System.Windows.Forms.LinkLabel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label36 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.pnlHardStop = New System.Windows.Forms.Panel
        Me.grpHardStop = New System.Windows.Forms.GroupBox
        Me.lnkHardStopHelp = New System.Windows.Forms.LinkLabel
        Me.btnHardStop = New System.Windows.Forms.Button
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.pnlSoftStop = New System.Windows.Forms.Panel
        Me.grpSoftStop = New System.Windows.Forms.GroupBox
        Me.lnkSoftStopHelp = New System.Windows.Forms.LinkLabel
        Me.btnSoftStop = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.pnlGetStallParam = New System.Windows.Forms.Panel
        Me.grpGetStallParam = New System.Windows.Forms.GroupBox
        Me.lnkGetStallParamHelp = New System.Windows.Forms.LinkLabel
        Me.btnGetStallParam = New System.Windows.Forms.Button
        Me.lblStallCountHex = New System.Windows.Forms.Label
        Me.lblStallCount = New System.Windows.Forms.Label
        Me.lblDelThrHex = New System.Windows.Forms.Label
        Me.lblDelThr = New System.Windows.Forms.Label
        Me.lblAbsThrHex = New System.Windows.Forms.Label
        Me.lblAbsThr = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.pnlSetStallParam = New System.Windows.Forms.Panel
        Me.grpSetStalParam = New System.Windows.Forms.GroupBox
        Me.lnkSetStallParamHelp = New System.Windows.Forms.LinkLabel
        Me.btnSetStallParam = New System.Windows.Forms.Button
        Me.grpStallCount = New System.Windows.Forms.GroupBox
        Me.cmbStallCountHex = New System.Windows.Forms.ComboBox
        Me.cmbStallCount = New System.Windows.Forms.ComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.grpDelThr = New System.Windows.Forms.GroupBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.cmbDelThrHex = New System.Windows.Forms.ComboBox
        Me.cmbDelThr = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.grpAbsThr = New System.Windows.Forms.GroupBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.cmbAbsThrHex = New System.Windows.Forms.ComboBox
        Me.cmbAbsThr = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.pnlGetMotorParam = New System.Windows.Forms.Panel
        Me.pnlGetFullStatus = New System.Windows.Forms.Panel
        Me.grpGetFullStatus = New System.Windows.Forms.GroupBox
        Me.lblWD = New System.Windows.Forms.Label
        Me.chkGetFullStatus = New System.Windows.Forms.CheckBox
        Me.lnkGetFullStatusHelp = New System.Windows.Forms.LinkLabel
        Me.btnGetFullStatus = New System.Windows.Forms.Button
        Me.lblTarPos = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.lblActPos = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.lblMSP = New System.Windows.Forms.Label
        Me.label23 = New System.Windows.Forms.Label
        Me.lblOVY = New System.Windows.Forms.Label
        Me.lblOVX = New System.Windows.Forms.Label
        Me.lblOpenY = New System.Windows.Forms.Label
        Me.lblOpenX = New System.Windows.Forms.Label
        Me.lblCPFail = New System.Windows.Forms.Label
        Me.lblTSD = New System.Windows.Forms.Label
        Me.lblTW = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.pnlGetMotorParamEx = New System.Windows.Forms.Panel
        Me.grpGetMotorParamEx = New System.Windows.Forms.GroupBox
        Me.lblEMCHex = New System.Windows.Forms.Label
        Me.lblEMC = New System.Windows.Forms.Label
        Me.lblPWMJHex = New System.Windows.Forms.Label
        Me.lblPWMJ = New System.Windows.Forms.Label
        Me.lblPWMFHex = New System.Windows.Forms.Label
        Me.lblPWMF = New System.Windows.Forms.Label
        Me.lblStepModeHex = New System.Windows.Forms.Label
        Me.lblStepMode = New System.Windows.Forms.Label
        Me.lblAccHex = New System.Windows.Forms.Label
        Me.lblAcc = New System.Windows.Forms.Label
        Me.lblVmaxHex = New System.Windows.Forms.Label
        Me.lblVmax = New System.Windows.Forms.Label
        Me.lblVminHex = New System.Windows.Forms.Label
        Me.lblVmin = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lnkGetMotorParamExHelp = New System.Windows.Forms.LinkLabel
        Me.btnGetMotorParamEx = New System.Windows.Forms.Button
        Me.lblRunCurrentHex = New System.Windows.Forms.Label
        Me.lblRunCurrent = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblHoldCurrentHex = New System.Windows.Forms.Label
        Me.lblHoldCurrent = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.pnlSetMotorParam = New System.Windows.Forms.Panel
        Me.pnlSetMotorParamEx = New System.Windows.Forms.Panel
        Me.grpSetMotorParamEx = New System.Windows.Forms.GroupBox
        Me.grpStepMode = New System.Windows.Forms.GroupBox
        Me.cmbStepModeHex = New System.Windows.Forms.ComboBox
        Me.cmbStepMode = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.grpAcc = New System.Windows.Forms.GroupBox
        Me.cmbAccHex = New System.Windows.Forms.ComboBox
        Me.cmbAcc = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.grpEMC = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.cmbEMCHex = New System.Windows.Forms.ComboBox
        Me.cmbEMC = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.grpPWMJ = New System.Windows.Forms.GroupBox
        Me.cmbPWMJHex = New System.Windows.Forms.ComboBox
        Me.cmbPWMJ = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.grpPWMF = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cmbPWMFHex = New System.Windows.Forms.ComboBox
        Me.cmbPWMF = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.grpVmax = New System.Windows.Forms.GroupBox
        Me.cmbVmaxHex = New System.Windows.Forms.ComboBox
        Me.cmbVmax = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.grpVmin = New System.Windows.Forms.GroupBox
        Me.cmbVminHex = New System.Windows.Forms.ComboBox
        Me.cmbVmin = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.grpRunCurrent = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbRunCurrentHex = New System.Windows.Forms.ComboBox
        Me.cmbRunCurrent = New System.Windows.Forms.ComboBox
        Me.grpHoldCurrent = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbHoldCurrent = New System.Windows.Forms.ComboBox
        Me.cmbHoldCurrentHex = New System.Windows.Forms.ComboBox
        Me.lnkSetMotorParamExHelp = New System.Windows.Forms.LinkLabel
        Me.btnSetMotorParamEx = New System.Windows.Forms.Button
        Me.History = New System.Windows.Forms.TabPage
        Me.lnkHistoryHelp = New System.Windows.Forms.LinkLabel
        Me.lstCANHistory = New System.Windows.Forms.ListBox
        Me.cmsHistory = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmsHistoryOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsHistorySave = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.cmsHistoryCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.cmsHistoryClear = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.cmsHistoryPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.Master = New System.Windows.Forms.TabPage
        Me.lnkMasterHelp = New System.Windows.Forms.LinkLabel
        Me.txtCANDataToSend = New System.Windows.Forms.TextBox
        Me.cmsMaster = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmsMasterOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsMasterSave = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.cmsMasterCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.cmsMasterLocate = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.cmsMasterClear = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.cmsMasterPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.txtCANDataReceived = New System.Windows.Forms.TextBox
        Me.btnSendCANData = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Scripting = New System.Windows.Forms.TabPage
        Me.lnkScriptingHelp = New System.Windows.Forms.LinkLabel
        Me.btnScriptStop = New System.Windows.Forms.Button
        Me.btnScriptRun = New System.Windows.Forms.Button
        Me.btnEditAndCompile = New System.Windows.Forms.Button
        Me.txtScript = New System.Windows.Forms.TextBox
        Me.cmsScripting = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmsScriptingOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsScriptingSave = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.cmsScriptingCopy1 = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsScriptingCopy = New System.Windows.Forms.ToolStripSeparator
        Me.cmsScriptingPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SetSPISpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RefreshTimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RT1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RT2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RT3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RT4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DocumentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Datasheets_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AMIS30521_DS_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AMIS30522_DS_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FeatureSheets_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EvaluationKit_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AMIS30521_FS_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AMIS30522_FS_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ApplicationNotes_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Schematics_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AMIS3052xMotherboard_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AMIS3052xDaughterboard_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Pictures_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AMIS3052x_Pic_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HowDoIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FAQToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.SystemInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tlpMotorParamEx = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpHistory = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.tlpCR1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpCR2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpSR0 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tmrRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCheckboxRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.tlpWR = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpSR1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpSR2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpMSP = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpMaster = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpScripting = New System.Windows.Forms.ToolTip(Me.components)
        Me.tbc30624_Pro.SuspendLayout()
        Me.CAN_Command_Set.SuspendLayout()
        Me.pnlSetPosAbs.SuspendLayout()
        Me.grpSetPosAbs.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.pnlContinuousMotion.SuspendLayout()
        Me.grpContinuousMotion.SuspendLayout()
        Me.pnlHardStop.SuspendLayout()
        Me.grpHardStop.SuspendLayout()
        Me.pnlSoftStop.SuspendLayout()
        Me.grpSoftStop.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlGetStallParam.SuspendLayout()
        Me.grpGetStallParam.SuspendLayout()
        Me.pnlSetStallParam.SuspendLayout()
        Me.grpSetStalParam.SuspendLayout()
        Me.grpStallCount.SuspendLayout()
        Me.grpDelThr.SuspendLayout()
        Me.grpAbsThr.SuspendLayout()
        Me.pnlGetMotorParam.SuspendLayout()
        Me.pnlGetFullStatus.SuspendLayout()
        Me.grpGetFullStatus.SuspendLayout()
        Me.pnlGetMotorParamEx.SuspendLayout()
        Me.grpGetMotorParamEx.SuspendLayout()
        Me.pnlSetMotorParam.SuspendLayout()
        Me.pnlSetMotorParamEx.SuspendLayout()
        Me.grpSetMotorParamEx.SuspendLayout()
        Me.grpStepMode.SuspendLayout()
        Me.grpAcc.SuspendLayout()
        Me.grpEMC.SuspendLayout()
        Me.grpPWMJ.SuspendLayout()
        Me.grpPWMF.SuspendLayout()
        Me.grpVmax.SuspendLayout()
        Me.grpVmin.SuspendLayout()
        Me.grpRunCurrent.SuspendLayout()
        Me.grpHoldCurrent.SuspendLayout()
        Me.History.SuspendLayout()
        Me.cmsHistory.SuspendLayout()
        Me.Master.SuspendLayout()
        Me.cmsMaster.SuspendLayout()
        Me.Scripting.SuspendLayout()
        Me.cmsScripting.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbc30624_Pro
        '
        Me.tbc30624_Pro.Controls.Add(Me.CAN_Command_Set)
        Me.tbc30624_Pro.Controls.Add(Me.History)
        Me.tbc30624_Pro.Controls.Add(Me.Master)
        Me.tbc30624_Pro.Controls.Add(Me.Scripting)
        Me.tbc30624_Pro.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tbc30624_Pro.Location = New System.Drawing.Point(0, 23)
        Me.tbc30624_Pro.Name = "tbc30624_Pro"
        Me.tbc30624_Pro.SelectedIndex = 0
        Me.tbc30624_Pro.Size = New System.Drawing.Size(824, 665)
        Me.tbc30624_Pro.TabIndex = 0
        '
        'CAN_Command_Set
        '
        Me.CAN_Command_Set.Controls.Add(Me.pnlSetPosAbs)
        Me.CAN_Command_Set.Controls.Add(Me.Panel4)
        Me.CAN_Command_Set.Controls.Add(Me.Panel1)
        Me.CAN_Command_Set.Controls.Add(Me.pnlGetMotorParam)
        Me.CAN_Command_Set.Controls.Add(Me.pnlSetMotorParam)
        Me.CAN_Command_Set.Location = New System.Drawing.Point(4, 22)
        Me.CAN_Command_Set.Name = "CAN_Command_Set"
        Me.CAN_Command_Set.Padding = New System.Windows.Forms.Padding(3)
        Me.CAN_Command_Set.Size = New System.Drawing.Size(816, 639)
        Me.CAN_Command_Set.TabIndex = 0
        Me.CAN_Command_Set.Text = "CAN Command Set"
        Me.CAN_Command_Set.ToolTipText = "Use this tab to set the AMIS-3052x SPI registers"
        Me.CAN_Command_Set.UseVisualStyleBackColor = True
        '
        'pnlSetPosAbs
        '
        Me.pnlSetPosAbs.Controls.Add(Me.grpSetPosAbs)
        Me.pnlSetPosAbs.Location = New System.Drawing.Point(402, 440)
        Me.pnlSetPosAbs.Name = "pnlSetPosAbs"
        Me.pnlSetPosAbs.Size = New System.Drawing.Size(409, 130)
        Me.pnlSetPosAbs.TabIndex = 6
        '
        'grpSetPosAbs
        '
        Me.grpSetPosAbs.Controls.Add(Me.btnSetPosAbs)
        Me.grpSetPosAbs.Controls.Add(Me.lnkSetPosAbsHelp)
        Me.grpSetPosAbs.Controls.Add(Me.Label27)
        Me.grpSetPosAbs.Controls.Add(Me.txtSetPosAbsHex)
        Me.grpSetPosAbs.Controls.Add(Me.Label26)
        Me.grpSetPosAbs.Controls.Add(Me.txtSetPosAbs)
        Me.grpSetPosAbs.Controls.Add(Me.hscSetPosAbs)
        Me.grpSetPosAbs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetPosAbs.Location = New System.Drawing.Point(0, 0)
        Me.grpSetPosAbs.Name = "grpSetPosAbs"
        Me.grpSetPosAbs.Size = New System.Drawing.Size(409, 130)
        Me.grpSetPosAbs.TabIndex = 0
        Me.grpSetPosAbs.TabStop = False
        Me.grpSetPosAbs.Text = "Set Absolute Position"
        '
        'btnSetPosAbs
        '
        Me.btnSetPosAbs.Location = New System.Drawing.Point(303, 97)
        Me.btnSetPosAbs.Name = "btnSetPosAbs"
        Me.btnSetPosAbs.Size = New System.Drawing.Size(100, 27)
        Me.btnSetPosAbs.TabIndex = 6
        Me.btnSetPosAbs.Text = "Set Position"
        Me.btnSetPosAbs.UseVisualStyleBackColor = True
        '
        'lnkSetPosAbsHelp
        '
        Me.lnkSetPosAbsHelp.AutoSize = True
        Me.lnkSetPosAbsHelp.Location = New System.Drawing.Point(6, 104)
        Me.lnkSetPosAbsHelp.Name = "lnkSetPosAbsHelp"
        Me.lnkSetPosAbsHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkSetPosAbsHelp.TabIndex = 5
        Me.lnkSetPosAbsHelp.TabStop = True
        Me.lnkSetPosAbsHelp.Text = "Help Me!"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(14, 75)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(188, 13)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "Absolute Position (hexadecimal value):"
        '
        'txtSetPosAbsHex
        '
        Me.txtSetPosAbsHex.Enabled = False
        Me.txtSetPosAbsHex.Location = New System.Drawing.Point(208, 72)
        Me.txtSetPosAbsHex.Name = "txtSetPosAbsHex"
        Me.txtSetPosAbsHex.Size = New System.Drawing.Size(54, 20)
        Me.txtSetPosAbsHex.TabIndex = 3
        Me.txtSetPosAbsHex.Text = "&H0000"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(37, 55)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(165, 13)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "Absolute Position (decimal value):"
        '
        'txtSetPosAbs
        '
        Me.txtSetPosAbs.Enabled = False
        Me.txtSetPosAbs.Location = New System.Drawing.Point(208, 49)
        Me.txtSetPosAbs.Name = "txtSetPosAbs"
        Me.txtSetPosAbs.Size = New System.Drawing.Size(54, 20)
        Me.txtSetPosAbs.TabIndex = 1
        Me.txtSetPosAbs.Text = "0"
        '
        'hscSetPosAbs
        '
        Me.hscSetPosAbs.LargeChange = 1
        Me.hscSetPosAbs.Location = New System.Drawing.Point(9, 27)
        Me.hscSetPosAbs.Maximum = 65535
        Me.hscSetPosAbs.Name = "hscSetPosAbs"
        Me.hscSetPosAbs.Size = New System.Drawing.Size(394, 18)
        Me.hscSetPosAbs.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.pnlContinuousMotion)
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Controls.Add(Me.Label36)
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.pnlHardStop)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.pnlSoftStop)
        Me.Panel4.Location = New System.Drawing.Point(611, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(200, 431)
        Me.Panel4.TabIndex = 5
        '
        'pnlContinuousMotion
        '
        Me.pnlContinuousMotion.Controls.Add(Me.grpContinuousMotion)
        Me.pnlContinuousMotion.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlContinuousMotion.Location = New System.Drawing.Point(0, 126)
        Me.pnlContinuousMotion.Name = "pnlContinuousMotion"
        Me.pnlContinuousMotion.Size = New System.Drawing.Size(200, 53)
        Me.pnlContinuousMotion.TabIndex = 6
        '
        'grpContinuousMotion
        '
        Me.grpContinuousMotion.Controls.Add(Me.btnContinuousMotion)
        Me.grpContinuousMotion.Controls.Add(Me.lnkContinuousMotionHelp)
        Me.grpContinuousMotion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpContinuousMotion.Location = New System.Drawing.Point(0, 0)
        Me.grpContinuousMotion.Name = "grpContinuousMotion"
        Me.grpContinuousMotion.Size = New System.Drawing.Size(200, 53)
        Me.grpContinuousMotion.TabIndex = 0
        Me.grpContinuousMotion.TabStop = False
        Me.grpContinuousMotion.Text = "Continuous Motion"
        '
        'btnContinuousMotion
        '
        Me.btnContinuousMotion.Location = New System.Drawing.Point(94, 17)
        Me.btnContinuousMotion.Name = "btnContinuousMotion"
        Me.btnContinuousMotion.Size = New System.Drawing.Size(100, 27)
        Me.btnContinuousMotion.TabIndex = 1
        Me.btnContinuousMotion.Text = "Continuous"
        Me.btnContinuousMotion.UseVisualStyleBackColor = True
        '
        'lnkContinuousMotionHelp
        '
        Me.lnkContinuousMotionHelp.AutoSize = True
        Me.lnkContinuousMotionHelp.Location = New System.Drawing.Point(6, 26)
        Me.lnkContinuousMotionHelp.Name = "lnkContinuousMotionHelp"
        Me.lnkContinuousMotionHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkContinuousMotionHelp.TabIndex = 0
        Me.lnkContinuousMotionHelp.TabStop = True
        Me.lnkContinuousMotionHelp.Text = "Help Me!"
        '
        'Panel6
        '
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 116)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(200, 10)
        Me.Panel6.TabIndex = 5
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(21, 253)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(45, 13)
        Me.Label36.TabIndex = 4
        Me.Label36.Text = "Label36"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(24, 224)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'pnlHardStop
        '
        Me.pnlHardStop.Controls.Add(Me.grpHardStop)
        Me.pnlHardStop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHardStop.Location = New System.Drawing.Point(0, 63)
        Me.pnlHardStop.Name = "pnlHardStop"
        Me.pnlHardStop.Size = New System.Drawing.Size(200, 53)
        Me.pnlHardStop.TabIndex = 1
        '
        'grpHardStop
        '
        Me.grpHardStop.Controls.Add(Me.lnkHardStopHelp)
        Me.grpHardStop.Controls.Add(Me.btnHardStop)
        Me.grpHardStop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpHardStop.Location = New System.Drawing.Point(0, 0)
        Me.grpHardStop.Name = "grpHardStop"
        Me.grpHardStop.Size = New System.Drawing.Size(200, 53)
        Me.grpHardStop.TabIndex = 0
        Me.grpHardStop.TabStop = False
        Me.grpHardStop.Text = "Hard Stop"
        '
        'lnkHardStopHelp
        '
        Me.lnkHardStopHelp.AutoSize = True
        Me.lnkHardStopHelp.Location = New System.Drawing.Point(6, 26)
        Me.lnkHardStopHelp.Name = "lnkHardStopHelp"
        Me.lnkHardStopHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkHardStopHelp.TabIndex = 1
        Me.lnkHardStopHelp.TabStop = True
        Me.lnkHardStopHelp.Text = "Help Me!"
        '
        'btnHardStop
        '
        Me.btnHardStop.Location = New System.Drawing.Point(94, 19)
        Me.btnHardStop.Name = "btnHardStop"
        Me.btnHardStop.Size = New System.Drawing.Size(100, 27)
        Me.btnHardStop.TabIndex = 0
        Me.btnHardStop.Text = "Hard Stop"
        Me.btnHardStop.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 53)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(200, 10)
        Me.Panel5.TabIndex = 2
        '
        'pnlSoftStop
        '
        Me.pnlSoftStop.Controls.Add(Me.grpSoftStop)
        Me.pnlSoftStop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSoftStop.Location = New System.Drawing.Point(0, 0)
        Me.pnlSoftStop.Name = "pnlSoftStop"
        Me.pnlSoftStop.Size = New System.Drawing.Size(200, 53)
        Me.pnlSoftStop.TabIndex = 0
        '
        'grpSoftStop
        '
        Me.grpSoftStop.Controls.Add(Me.lnkSoftStopHelp)
        Me.grpSoftStop.Controls.Add(Me.btnSoftStop)
        Me.grpSoftStop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSoftStop.Location = New System.Drawing.Point(0, 0)
        Me.grpSoftStop.Name = "grpSoftStop"
        Me.grpSoftStop.Size = New System.Drawing.Size(200, 53)
        Me.grpSoftStop.TabIndex = 0
        Me.grpSoftStop.TabStop = False
        Me.grpSoftStop.Text = "Soft Stop"
        '
        'lnkSoftStopHelp
        '
        Me.lnkSoftStopHelp.AutoSize = True
        Me.lnkSoftStopHelp.Location = New System.Drawing.Point(6, 26)
        Me.lnkSoftStopHelp.Name = "lnkSoftStopHelp"
        Me.lnkSoftStopHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkSoftStopHelp.TabIndex = 1
        Me.lnkSoftStopHelp.TabStop = True
        Me.lnkSoftStopHelp.Text = "Help Me!"
        '
        'btnSoftStop
        '
        Me.btnSoftStop.Location = New System.Drawing.Point(94, 19)
        Me.btnSoftStop.Name = "btnSoftStop"
        Me.btnSoftStop.Size = New System.Drawing.Size(100, 27)
        Me.btnSoftStop.TabIndex = 0
        Me.btnSoftStop.Text = "Soft Stop"
        Me.btnSoftStop.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.pnlGetStallParam)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.pnlSetStallParam)
        Me.Panel1.Location = New System.Drawing.Point(402, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(199, 432)
        Me.Panel1.TabIndex = 4
        '
        'pnlGetStallParam
        '
        Me.pnlGetStallParam.Controls.Add(Me.grpGetStallParam)
        Me.pnlGetStallParam.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlGetStallParam.Location = New System.Drawing.Point(0, 257)
        Me.pnlGetStallParam.Name = "pnlGetStallParam"
        Me.pnlGetStallParam.Size = New System.Drawing.Size(199, 150)
        Me.pnlGetStallParam.TabIndex = 1
        '
        'grpGetStallParam
        '
        Me.grpGetStallParam.Controls.Add(Me.lnkGetStallParamHelp)
        Me.grpGetStallParam.Controls.Add(Me.btnGetStallParam)
        Me.grpGetStallParam.Controls.Add(Me.lblStallCountHex)
        Me.grpGetStallParam.Controls.Add(Me.lblStallCount)
        Me.grpGetStallParam.Controls.Add(Me.lblDelThrHex)
        Me.grpGetStallParam.Controls.Add(Me.lblDelThr)
        Me.grpGetStallParam.Controls.Add(Me.lblAbsThrHex)
        Me.grpGetStallParam.Controls.Add(Me.lblAbsThr)
        Me.grpGetStallParam.Controls.Add(Me.Label35)
        Me.grpGetStallParam.Controls.Add(Me.Label34)
        Me.grpGetStallParam.Controls.Add(Me.Label33)
        Me.grpGetStallParam.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpGetStallParam.Location = New System.Drawing.Point(0, 0)
        Me.grpGetStallParam.Name = "grpGetStallParam"
        Me.grpGetStallParam.Size = New System.Drawing.Size(199, 150)
        Me.grpGetStallParam.TabIndex = 0
        Me.grpGetStallParam.TabStop = False
        Me.grpGetStallParam.Text = "Get Stall Parameters"
        '
        'lnkGetStallParamHelp
        '
        Me.lnkGetStallParamHelp.AutoSize = True
        Me.lnkGetStallParamHelp.Location = New System.Drawing.Point(6, 123)
        Me.lnkGetStallParamHelp.Name = "lnkGetStallParamHelp"
        Me.lnkGetStallParamHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkGetStallParamHelp.TabIndex = 10
        Me.lnkGetStallParamHelp.TabStop = True
        Me.lnkGetStallParamHelp.Text = "Help Me!"
        '
        'btnGetStallParam
        '
        Me.btnGetStallParam.Location = New System.Drawing.Point(94, 116)
        Me.btnGetStallParam.Name = "btnGetStallParam"
        Me.btnGetStallParam.Size = New System.Drawing.Size(100, 27)
        Me.btnGetStallParam.TabIndex = 9
        Me.btnGetStallParam.Text = "Get Stall Param"
        Me.btnGetStallParam.UseVisualStyleBackColor = True
        '
        'lblStallCountHex
        '
        Me.lblStallCountHex.AutoSize = True
        Me.lblStallCountHex.Location = New System.Drawing.Point(110, 100)
        Me.lblStallCountHex.Name = "lblStallCountHex"
        Me.lblStallCountHex.Size = New System.Drawing.Size(16, 13)
        Me.lblStallCountHex.TabIndex = 8
        Me.lblStallCountHex.Text = "..."
        '
        'lblStallCount
        '
        Me.lblStallCount.AutoSize = True
        Me.lblStallCount.Location = New System.Drawing.Point(110, 86)
        Me.lblStallCount.Name = "lblStallCount"
        Me.lblStallCount.Size = New System.Drawing.Size(16, 13)
        Me.lblStallCount.TabIndex = 7
        Me.lblStallCount.Text = "..."
        '
        'lblDelThrHex
        '
        Me.lblDelThrHex.AutoSize = True
        Me.lblDelThrHex.Location = New System.Drawing.Point(110, 65)
        Me.lblDelThrHex.Name = "lblDelThrHex"
        Me.lblDelThrHex.Size = New System.Drawing.Size(16, 13)
        Me.lblDelThrHex.TabIndex = 6
        Me.lblDelThrHex.Text = "..."
        '
        'lblDelThr
        '
        Me.lblDelThr.AutoSize = True
        Me.lblDelThr.Location = New System.Drawing.Point(110, 51)
        Me.lblDelThr.Name = "lblDelThr"
        Me.lblDelThr.Size = New System.Drawing.Size(16, 13)
        Me.lblDelThr.TabIndex = 5
        Me.lblDelThr.Text = "..."
        '
        'lblAbsThrHex
        '
        Me.lblAbsThrHex.AutoSize = True
        Me.lblAbsThrHex.Location = New System.Drawing.Point(110, 30)
        Me.lblAbsThrHex.Name = "lblAbsThrHex"
        Me.lblAbsThrHex.Size = New System.Drawing.Size(16, 13)
        Me.lblAbsThrHex.TabIndex = 4
        Me.lblAbsThrHex.Text = "..."
        '
        'lblAbsThr
        '
        Me.lblAbsThr.AutoSize = True
        Me.lblAbsThr.Location = New System.Drawing.Point(110, 16)
        Me.lblAbsThr.Name = "lblAbsThr"
        Me.lblAbsThr.Size = New System.Drawing.Size(16, 13)
        Me.lblAbsThr.TabIndex = 3
        Me.lblAbsThr.Text = "..."
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(43, 86)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(61, 13)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "Stall Count:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(19, 51)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(85, 13)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "Delta Threshold:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(3, 18)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(101, 13)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "Absolute Threshold:"
        '
        'Panel2
        '
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 247)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(199, 10)
        Me.Panel2.TabIndex = 2
        '
        'pnlSetStallParam
        '
        Me.pnlSetStallParam.Controls.Add(Me.grpSetStalParam)
        Me.pnlSetStallParam.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSetStallParam.Location = New System.Drawing.Point(0, 0)
        Me.pnlSetStallParam.Name = "pnlSetStallParam"
        Me.pnlSetStallParam.Size = New System.Drawing.Size(199, 247)
        Me.pnlSetStallParam.TabIndex = 0
        '
        'grpSetStalParam
        '
        Me.grpSetStalParam.Controls.Add(Me.lnkSetStallParamHelp)
        Me.grpSetStalParam.Controls.Add(Me.btnSetStallParam)
        Me.grpSetStalParam.Controls.Add(Me.grpStallCount)
        Me.grpSetStalParam.Controls.Add(Me.grpDelThr)
        Me.grpSetStalParam.Controls.Add(Me.grpAbsThr)
        Me.grpSetStalParam.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetStalParam.Location = New System.Drawing.Point(0, 0)
        Me.grpSetStalParam.Name = "grpSetStalParam"
        Me.grpSetStalParam.Size = New System.Drawing.Size(199, 247)
        Me.grpSetStalParam.TabIndex = 0
        Me.grpSetStalParam.TabStop = False
        Me.grpSetStalParam.Text = "Set Stall Parameters"
        '
        'lnkSetStallParamHelp
        '
        Me.lnkSetStallParamHelp.AutoSize = True
        Me.lnkSetStallParamHelp.Location = New System.Drawing.Point(6, 220)
        Me.lnkSetStallParamHelp.Name = "lnkSetStallParamHelp"
        Me.lnkSetStallParamHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkSetStallParamHelp.TabIndex = 4
        Me.lnkSetStallParamHelp.TabStop = True
        Me.lnkSetStallParamHelp.Text = "Help Me!"
        '
        'btnSetStallParam
        '
        Me.btnSetStallParam.Location = New System.Drawing.Point(94, 213)
        Me.btnSetStallParam.Name = "btnSetStallParam"
        Me.btnSetStallParam.Size = New System.Drawing.Size(100, 27)
        Me.btnSetStallParam.TabIndex = 3
        Me.btnSetStallParam.Text = "Set Stall Param"
        Me.btnSetStallParam.UseVisualStyleBackColor = True
        '
        'grpStallCount
        '
        Me.grpStallCount.Controls.Add(Me.cmbStallCountHex)
        Me.grpStallCount.Controls.Add(Me.cmbStallCount)
        Me.grpStallCount.Controls.Add(Me.Label32)
        Me.grpStallCount.Location = New System.Drawing.Point(5, 144)
        Me.grpStallCount.Name = "grpStallCount"
        Me.grpStallCount.Size = New System.Drawing.Size(189, 64)
        Me.grpStallCount.TabIndex = 2
        Me.grpStallCount.TabStop = False
        '
        'cmbStallCountHex
        '
        Me.cmbStallCountHex.FormattingEnabled = True
        Me.cmbStallCountHex.Location = New System.Drawing.Point(95, 37)
        Me.cmbStallCountHex.Name = "cmbStallCountHex"
        Me.cmbStallCountHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbStallCountHex.TabIndex = 2
        '
        'cmbStallCount
        '
        Me.cmbStallCount.FormattingEnabled = True
        Me.cmbStallCount.Location = New System.Drawing.Point(95, 11)
        Me.cmbStallCount.Name = "cmbStallCount"
        Me.cmbStallCount.Size = New System.Drawing.Size(60, 21)
        Me.cmbStallCount.TabIndex = 1
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(28, 14)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(61, 13)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Stall Count:"
        '
        'grpDelThr
        '
        Me.grpDelThr.Controls.Add(Me.Label31)
        Me.grpDelThr.Controls.Add(Me.cmbDelThrHex)
        Me.grpDelThr.Controls.Add(Me.cmbDelThr)
        Me.grpDelThr.Controls.Add(Me.Label30)
        Me.grpDelThr.Location = New System.Drawing.Point(5, 80)
        Me.grpDelThr.Name = "grpDelThr"
        Me.grpDelThr.Size = New System.Drawing.Size(189, 64)
        Me.grpDelThr.TabIndex = 1
        Me.grpDelThr.TabStop = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(161, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(20, 13)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "[V]"
        '
        'cmbDelThrHex
        '
        Me.cmbDelThrHex.FormattingEnabled = True
        Me.cmbDelThrHex.Location = New System.Drawing.Point(95, 37)
        Me.cmbDelThrHex.Name = "cmbDelThrHex"
        Me.cmbDelThrHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbDelThrHex.TabIndex = 2
        '
        'cmbDelThr
        '
        Me.cmbDelThr.FormattingEnabled = True
        Me.cmbDelThr.Location = New System.Drawing.Point(95, 11)
        Me.cmbDelThr.Name = "cmbDelThr"
        Me.cmbDelThr.Size = New System.Drawing.Size(60, 21)
        Me.cmbDelThr.TabIndex = 1
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(10, 16)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(79, 13)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Del. Threshold:"
        '
        'grpAbsThr
        '
        Me.grpAbsThr.Controls.Add(Me.Label29)
        Me.grpAbsThr.Controls.Add(Me.cmbAbsThrHex)
        Me.grpAbsThr.Controls.Add(Me.cmbAbsThr)
        Me.grpAbsThr.Controls.Add(Me.Label28)
        Me.grpAbsThr.Location = New System.Drawing.Point(5, 16)
        Me.grpAbsThr.Name = "grpAbsThr"
        Me.grpAbsThr.Size = New System.Drawing.Size(189, 64)
        Me.grpAbsThr.TabIndex = 0
        Me.grpAbsThr.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(161, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(20, 13)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "[V]"
        '
        'cmbAbsThrHex
        '
        Me.cmbAbsThrHex.FormattingEnabled = True
        Me.cmbAbsThrHex.Location = New System.Drawing.Point(95, 37)
        Me.cmbAbsThrHex.Name = "cmbAbsThrHex"
        Me.cmbAbsThrHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbAbsThrHex.TabIndex = 2
        '
        'cmbAbsThr
        '
        Me.cmbAbsThr.FormattingEnabled = True
        Me.cmbAbsThr.Location = New System.Drawing.Point(95, 11)
        Me.cmbAbsThr.Name = "cmbAbsThr"
        Me.cmbAbsThr.Size = New System.Drawing.Size(60, 21)
        Me.cmbAbsThr.TabIndex = 1
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(8, 14)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(81, 13)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "Abs. Threshold:"
        '
        'pnlGetMotorParam
        '
        Me.pnlGetMotorParam.Controls.Add(Me.pnlGetFullStatus)
        Me.pnlGetMotorParam.Controls.Add(Me.Panel3)
        Me.pnlGetMotorParam.Controls.Add(Me.pnlGetMotorParamEx)
        Me.pnlGetMotorParam.Location = New System.Drawing.Point(203, 3)
        Me.pnlGetMotorParam.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.pnlGetMotorParam.Name = "pnlGetMotorParam"
        Me.pnlGetMotorParam.Size = New System.Drawing.Size(191, 635)
        Me.pnlGetMotorParam.TabIndex = 1
        '
        'pnlGetFullStatus
        '
        Me.pnlGetFullStatus.Controls.Add(Me.grpGetFullStatus)
        Me.pnlGetFullStatus.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlGetFullStatus.Location = New System.Drawing.Point(0, 368)
        Me.pnlGetFullStatus.Name = "pnlGetFullStatus"
        Me.pnlGetFullStatus.Size = New System.Drawing.Size(191, 266)
        Me.pnlGetFullStatus.TabIndex = 0
        '
        'grpGetFullStatus
        '
        Me.grpGetFullStatus.Controls.Add(Me.lblWD)
        Me.grpGetFullStatus.Controls.Add(Me.chkGetFullStatus)
        Me.grpGetFullStatus.Controls.Add(Me.lnkGetFullStatusHelp)
        Me.grpGetFullStatus.Controls.Add(Me.btnGetFullStatus)
        Me.grpGetFullStatus.Controls.Add(Me.lblTarPos)
        Me.grpGetFullStatus.Controls.Add(Me.Label25)
        Me.grpGetFullStatus.Controls.Add(Me.lblActPos)
        Me.grpGetFullStatus.Controls.Add(Me.Label24)
        Me.grpGetFullStatus.Controls.Add(Me.lblMSP)
        Me.grpGetFullStatus.Controls.Add(Me.label23)
        Me.grpGetFullStatus.Controls.Add(Me.lblOVY)
        Me.grpGetFullStatus.Controls.Add(Me.lblOVX)
        Me.grpGetFullStatus.Controls.Add(Me.lblOpenY)
        Me.grpGetFullStatus.Controls.Add(Me.lblOpenX)
        Me.grpGetFullStatus.Controls.Add(Me.lblCPFail)
        Me.grpGetFullStatus.Controls.Add(Me.lblTSD)
        Me.grpGetFullStatus.Controls.Add(Me.lblTW)
        Me.grpGetFullStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpGetFullStatus.Location = New System.Drawing.Point(0, 0)
        Me.grpGetFullStatus.Name = "grpGetFullStatus"
        Me.grpGetFullStatus.Size = New System.Drawing.Size(191, 266)
        Me.grpGetFullStatus.TabIndex = 0
        Me.grpGetFullStatus.TabStop = False
        Me.grpGetFullStatus.Text = "Get Full Status"
        '
        'lblWD
        '
        Me.lblWD.AutoSize = True
        Me.lblWD.Location = New System.Drawing.Point(6, 69)
        Me.lblWD.Name = "lblWD"
        Me.lblWD.Size = New System.Drawing.Size(105, 13)
        Me.lblWD.TabIndex = 16
        Me.lblWD.Text = "No Watchdog Event"
        '
        'chkGetFullStatus
        '
        Me.chkGetFullStatus.AutoSize = True
        Me.chkGetFullStatus.Location = New System.Drawing.Point(85, 242)
        Me.chkGetFullStatus.Name = "chkGetFullStatus"
        Me.chkGetFullStatus.Size = New System.Drawing.Size(92, 17)
        Me.chkGetFullStatus.TabIndex = 15
        Me.chkGetFullStatus.Text = "Refresh Timer"
        Me.chkGetFullStatus.UseVisualStyleBackColor = True
        '
        'lnkGetFullStatusHelp
        '
        Me.lnkGetFullStatusHelp.AutoSize = True
        Me.lnkGetFullStatusHelp.Location = New System.Drawing.Point(6, 216)
        Me.lnkGetFullStatusHelp.Name = "lnkGetFullStatusHelp"
        Me.lnkGetFullStatusHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkGetFullStatusHelp.TabIndex = 14
        Me.lnkGetFullStatusHelp.TabStop = True
        Me.lnkGetFullStatusHelp.Text = "Help Me!"
        '
        'btnGetFullStatus
        '
        Me.btnGetFullStatus.Location = New System.Drawing.Point(85, 209)
        Me.btnGetFullStatus.Name = "btnGetFullStatus"
        Me.btnGetFullStatus.Size = New System.Drawing.Size(100, 27)
        Me.btnGetFullStatus.TabIndex = 13
        Me.btnGetFullStatus.Text = "Get Full Status"
        Me.btnGetFullStatus.UseVisualStyleBackColor = True
        '
        'lblTarPos
        '
        Me.lblTarPos.AutoSize = True
        Me.lblTarPos.Location = New System.Drawing.Point(128, 188)
        Me.lblTarPos.Name = "lblTarPos"
        Me.lblTarPos.Size = New System.Drawing.Size(16, 13)
        Me.lblTarPos.TabIndex = 12
        Me.lblTarPos.Text = "..."
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(41, 188)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(81, 13)
        Me.Label25.TabIndex = 11
        Me.Label25.Text = "Target Position:"
        '
        'lblActPos
        '
        Me.lblActPos.AutoSize = True
        Me.lblActPos.Location = New System.Drawing.Point(128, 171)
        Me.lblActPos.Name = "lblActPos"
        Me.lblActPos.Size = New System.Drawing.Size(16, 13)
        Me.lblActPos.TabIndex = 10
        Me.lblActPos.Text = "..."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(42, 171)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 13)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "Actual Position:"
        '
        'lblMSP
        '
        Me.lblMSP.AutoSize = True
        Me.lblMSP.Location = New System.Drawing.Point(128, 154)
        Me.lblMSP.Name = "lblMSP"
        Me.lblMSP.Size = New System.Drawing.Size(16, 13)
        Me.lblMSP.TabIndex = 8
        Me.lblMSP.Text = "..."
        '
        'label23
        '
        Me.label23.AutoSize = True
        Me.label23.Location = New System.Drawing.Point(6, 154)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(116, 13)
        Me.label23.TabIndex = 7
        Me.label23.Text = "Microstepping Position:"
        '
        'lblOVY
        '
        Me.lblOVY.AutoSize = True
        Me.lblOVY.Location = New System.Drawing.Point(6, 137)
        Me.lblOVY.Name = "lblOVY"
        Me.lblOVY.Size = New System.Drawing.Size(183, 13)
        Me.lblOVY.TabIndex = 6
        Me.lblOVY.Text = "No Over-Current Y H-Bridge detected"
        '
        'lblOVX
        '
        Me.lblOVX.AutoSize = True
        Me.lblOVX.Location = New System.Drawing.Point(6, 120)
        Me.lblOVX.Name = "lblOVX"
        Me.lblOVX.Size = New System.Drawing.Size(183, 13)
        Me.lblOVX.TabIndex = 5
        Me.lblOVX.Text = "No Over-Current X H-Bridge detected"
        '
        'lblOpenY
        '
        Me.lblOpenY.AutoSize = True
        Me.lblOpenY.Location = New System.Drawing.Point(6, 103)
        Me.lblOpenY.Name = "lblOpenY"
        Me.lblOpenY.Size = New System.Drawing.Size(125, 13)
        Me.lblOpenY.TabIndex = 4
        Me.lblOpenY.Text = "No Open Y-Coil detected"
        '
        'lblOpenX
        '
        Me.lblOpenX.AutoSize = True
        Me.lblOpenX.Location = New System.Drawing.Point(6, 86)
        Me.lblOpenX.Name = "lblOpenX"
        Me.lblOpenX.Size = New System.Drawing.Size(125, 13)
        Me.lblOpenX.TabIndex = 3
        Me.lblOpenX.Text = "No Open X-Coil detected"
        '
        'lblCPFail
        '
        Me.lblCPFail.AutoSize = True
        Me.lblCPFail.Location = New System.Drawing.Point(6, 52)
        Me.lblCPFail.Name = "lblCPFail"
        Me.lblCPFail.Size = New System.Drawing.Size(122, 13)
        Me.lblCPFail.TabIndex = 2
        Me.lblCPFail.Text = "No Charge Pump Failure"
        '
        'lblTSD
        '
        Me.lblTSD.AutoSize = True
        Me.lblTSD.Location = New System.Drawing.Point(6, 35)
        Me.lblTSD.Name = "lblTSD"
        Me.lblTSD.Size = New System.Drawing.Size(113, 13)
        Me.lblTSD.TabIndex = 1
        Me.lblTSD.Text = "No Thermal Shutdown"
        '
        'lblTW
        '
        Me.lblTW.AutoSize = True
        Me.lblTW.Location = New System.Drawing.Point(6, 18)
        Me.lblTW.Name = "lblTW"
        Me.lblTW.Size = New System.Drawing.Size(105, 13)
        Me.lblTW.TabIndex = 0
        Me.lblTW.Text = "No Thermal Warning"
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 346)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(191, 22)
        Me.Panel3.TabIndex = 1
        '
        'pnlGetMotorParamEx
        '
        Me.pnlGetMotorParamEx.Controls.Add(Me.grpGetMotorParamEx)
        Me.pnlGetMotorParamEx.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlGetMotorParamEx.Location = New System.Drawing.Point(0, 0)
        Me.pnlGetMotorParamEx.Name = "pnlGetMotorParamEx"
        Me.pnlGetMotorParamEx.Size = New System.Drawing.Size(191, 346)
        Me.pnlGetMotorParamEx.TabIndex = 0
        '
        'grpGetMotorParamEx
        '
        Me.grpGetMotorParamEx.Controls.Add(Me.lblEMCHex)
        Me.grpGetMotorParamEx.Controls.Add(Me.lblEMC)
        Me.grpGetMotorParamEx.Controls.Add(Me.lblPWMJHex)
        Me.grpGetMotorParamEx.Controls.Add(Me.lblPWMJ)
        Me.grpGetMotorParamEx.Controls.Add(Me.lblPWMFHex)
        Me.grpGetMotorParamEx.Controls.Add(Me.lblPWMF)
        Me.grpGetMotorParamEx.Controls.Add(Me.lblStepModeHex)
        Me.grpGetMotorParamEx.Controls.Add(Me.lblStepMode)
        Me.grpGetMotorParamEx.Controls.Add(Me.lblAccHex)
        Me.grpGetMotorParamEx.Controls.Add(Me.lblAcc)
        Me.grpGetMotorParamEx.Controls.Add(Me.lblVmaxHex)
        Me.grpGetMotorParamEx.Controls.Add(Me.lblVmax)
        Me.grpGetMotorParamEx.Controls.Add(Me.lblVminHex)
        Me.grpGetMotorParamEx.Controls.Add(Me.lblVmin)
        Me.grpGetMotorParamEx.Controls.Add(Me.Label22)
        Me.grpGetMotorParamEx.Controls.Add(Me.Label21)
        Me.grpGetMotorParamEx.Controls.Add(Me.Label20)
        Me.grpGetMotorParamEx.Controls.Add(Me.Label19)
        Me.grpGetMotorParamEx.Controls.Add(Me.Label18)
        Me.grpGetMotorParamEx.Controls.Add(Me.Label17)
        Me.grpGetMotorParamEx.Controls.Add(Me.Label10)
        Me.grpGetMotorParamEx.Controls.Add(Me.lnkGetMotorParamExHelp)
        Me.grpGetMotorParamEx.Controls.Add(Me.btnGetMotorParamEx)
        Me.grpGetMotorParamEx.Controls.Add(Me.lblRunCurrentHex)
        Me.grpGetMotorParamEx.Controls.Add(Me.lblRunCurrent)
        Me.grpGetMotorParamEx.Controls.Add(Me.Label12)
        Me.grpGetMotorParamEx.Controls.Add(Me.lblHoldCurrentHex)
        Me.grpGetMotorParamEx.Controls.Add(Me.lblHoldCurrent)
        Me.grpGetMotorParamEx.Controls.Add(Me.Label11)
        Me.grpGetMotorParamEx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpGetMotorParamEx.Location = New System.Drawing.Point(0, 0)
        Me.grpGetMotorParamEx.Name = "grpGetMotorParamEx"
        Me.grpGetMotorParamEx.Size = New System.Drawing.Size(191, 346)
        Me.grpGetMotorParamEx.TabIndex = 2
        Me.grpGetMotorParamEx.TabStop = False
        Me.grpGetMotorParamEx.Text = "Get Motor Parameters (Extended)"
        '
        'lblEMCHex
        '
        Me.lblEMCHex.AutoSize = True
        Me.lblEMCHex.Location = New System.Drawing.Point(82, 296)
        Me.lblEMCHex.Name = "lblEMCHex"
        Me.lblEMCHex.Size = New System.Drawing.Size(16, 13)
        Me.lblEMCHex.TabIndex = 31
        Me.lblEMCHex.Text = "..."
        '
        'lblEMC
        '
        Me.lblEMC.AutoSize = True
        Me.lblEMC.Location = New System.Drawing.Point(82, 282)
        Me.lblEMC.Name = "lblEMC"
        Me.lblEMC.Size = New System.Drawing.Size(16, 13)
        Me.lblEMC.TabIndex = 30
        Me.lblEMC.Text = "..."
        '
        'lblPWMJHex
        '
        Me.lblPWMJHex.AutoSize = True
        Me.lblPWMJHex.Location = New System.Drawing.Point(82, 263)
        Me.lblPWMJHex.Name = "lblPWMJHex"
        Me.lblPWMJHex.Size = New System.Drawing.Size(16, 13)
        Me.lblPWMJHex.TabIndex = 29
        Me.lblPWMJHex.Text = "..."
        '
        'lblPWMJ
        '
        Me.lblPWMJ.AutoSize = True
        Me.lblPWMJ.Location = New System.Drawing.Point(82, 249)
        Me.lblPWMJ.Name = "lblPWMJ"
        Me.lblPWMJ.Size = New System.Drawing.Size(16, 13)
        Me.lblPWMJ.TabIndex = 28
        Me.lblPWMJ.Text = "..."
        '
        'lblPWMFHex
        '
        Me.lblPWMFHex.AutoSize = True
        Me.lblPWMFHex.Location = New System.Drawing.Point(82, 230)
        Me.lblPWMFHex.Name = "lblPWMFHex"
        Me.lblPWMFHex.Size = New System.Drawing.Size(16, 13)
        Me.lblPWMFHex.TabIndex = 27
        Me.lblPWMFHex.Text = "..."
        '
        'lblPWMF
        '
        Me.lblPWMF.AutoSize = True
        Me.lblPWMF.Location = New System.Drawing.Point(82, 216)
        Me.lblPWMF.Name = "lblPWMF"
        Me.lblPWMF.Size = New System.Drawing.Size(16, 13)
        Me.lblPWMF.TabIndex = 26
        Me.lblPWMF.Text = "..."
        '
        'lblStepModeHex
        '
        Me.lblStepModeHex.AutoSize = True
        Me.lblStepModeHex.Location = New System.Drawing.Point(82, 197)
        Me.lblStepModeHex.Name = "lblStepModeHex"
        Me.lblStepModeHex.Size = New System.Drawing.Size(16, 13)
        Me.lblStepModeHex.TabIndex = 25
        Me.lblStepModeHex.Text = "..."
        '
        'lblStepMode
        '
        Me.lblStepMode.AutoSize = True
        Me.lblStepMode.Location = New System.Drawing.Point(82, 183)
        Me.lblStepMode.Name = "lblStepMode"
        Me.lblStepMode.Size = New System.Drawing.Size(16, 13)
        Me.lblStepMode.TabIndex = 24
        Me.lblStepMode.Text = "..."
        '
        'lblAccHex
        '
        Me.lblAccHex.AutoSize = True
        Me.lblAccHex.Location = New System.Drawing.Point(82, 164)
        Me.lblAccHex.Name = "lblAccHex"
        Me.lblAccHex.Size = New System.Drawing.Size(16, 13)
        Me.lblAccHex.TabIndex = 23
        Me.lblAccHex.Text = "..."
        '
        'lblAcc
        '
        Me.lblAcc.AutoSize = True
        Me.lblAcc.Enabled = False
        Me.lblAcc.Location = New System.Drawing.Point(82, 150)
        Me.lblAcc.Name = "lblAcc"
        Me.lblAcc.Size = New System.Drawing.Size(16, 13)
        Me.lblAcc.TabIndex = 22
        Me.lblAcc.Text = "..."
        '
        'lblVmaxHex
        '
        Me.lblVmaxHex.AutoSize = True
        Me.lblVmaxHex.Location = New System.Drawing.Point(82, 131)
        Me.lblVmaxHex.Name = "lblVmaxHex"
        Me.lblVmaxHex.Size = New System.Drawing.Size(16, 13)
        Me.lblVmaxHex.TabIndex = 21
        Me.lblVmaxHex.Text = "..."
        '
        'lblVmax
        '
        Me.lblVmax.AutoSize = True
        Me.lblVmax.Enabled = False
        Me.lblVmax.Location = New System.Drawing.Point(82, 117)
        Me.lblVmax.Name = "lblVmax"
        Me.lblVmax.Size = New System.Drawing.Size(16, 13)
        Me.lblVmax.TabIndex = 20
        Me.lblVmax.Text = "..."
        '
        'lblVminHex
        '
        Me.lblVminHex.AutoSize = True
        Me.lblVminHex.Location = New System.Drawing.Point(82, 99)
        Me.lblVminHex.Name = "lblVminHex"
        Me.lblVminHex.Size = New System.Drawing.Size(16, 13)
        Me.lblVminHex.TabIndex = 19
        Me.lblVminHex.Text = "..."
        '
        'lblVmin
        '
        Me.lblVmin.AutoSize = True
        Me.lblVmin.Enabled = False
        Me.lblVmin.Location = New System.Drawing.Point(82, 85)
        Me.lblVmin.Name = "lblVmin"
        Me.lblVmin.Size = New System.Drawing.Size(16, 13)
        Me.lblVmin.TabIndex = 18
        Me.lblVmin.Text = "..."
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(13, 282)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 13)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "EMC Slope:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(15, 249)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 13)
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "PWM Jitter:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(15, 216)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(61, 13)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "PWM Freq:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(18, 183)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 13)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "Stepmode:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(7, 150)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(69, 13)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "Acceleration:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(3, 117)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(73, 13)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "Max. Velocity:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 84)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 13)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Min. Velocity:"
        '
        'lnkGetMotorParamExHelp
        '
        Me.lnkGetMotorParamExHelp.AutoSize = True
        Me.lnkGetMotorParamExHelp.Location = New System.Drawing.Point(6, 319)
        Me.lnkGetMotorParamExHelp.Name = "lnkGetMotorParamExHelp"
        Me.lnkGetMotorParamExHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkGetMotorParamExHelp.TabIndex = 10
        Me.lnkGetMotorParamExHelp.TabStop = True
        Me.lnkGetMotorParamExHelp.Text = "Help Me!"
        Me.tlpMotorParamEx.SetToolTip(Me.lnkGetMotorParamExHelp, "Click for help on reading motor parameters (extended)")
        '
        'btnGetMotorParamEx
        '
        Me.btnGetMotorParamEx.Location = New System.Drawing.Point(85, 312)
        Me.btnGetMotorParamEx.Name = "btnGetMotorParamEx"
        Me.btnGetMotorParamEx.Size = New System.Drawing.Size(100, 27)
        Me.btnGetMotorParamEx.TabIndex = 10
        Me.btnGetMotorParamEx.Text = "Get Motor Param"
        Me.tlpMotorParamEx.SetToolTip(Me.btnGetMotorParamEx, "Press this button to read Control Register 0 (CR0)")
        Me.btnGetMotorParamEx.UseVisualStyleBackColor = True
        '
        'lblRunCurrentHex
        '
        Me.lblRunCurrentHex.AutoSize = True
        Me.lblRunCurrentHex.Location = New System.Drawing.Point(82, 65)
        Me.lblRunCurrentHex.Name = "lblRunCurrentHex"
        Me.lblRunCurrentHex.Size = New System.Drawing.Size(16, 13)
        Me.lblRunCurrentHex.TabIndex = 7
        Me.lblRunCurrentHex.Text = "..."
        Me.tlpMotorParamEx.SetToolTip(Me.lblRunCurrentHex, "AMIS-3052x Peak Coil Current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)")
        '
        'lblRunCurrent
        '
        Me.lblRunCurrent.AutoSize = True
        Me.lblRunCurrent.Location = New System.Drawing.Point(82, 51)
        Me.lblRunCurrent.Name = "lblRunCurrent"
        Me.lblRunCurrent.Size = New System.Drawing.Size(16, 13)
        Me.lblRunCurrent.TabIndex = 6
        Me.lblRunCurrent.Text = "..."
        Me.tlpMotorParamEx.SetToolTip(Me.lblRunCurrent, "AMIS-3052x Peak Coil Current")
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 51)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 13)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Run Current:"
        Me.tlpMotorParamEx.SetToolTip(Me.Label12, "AMIS-3052x Peak Coil Current")
        '
        'lblHoldCurrentHex
        '
        Me.lblHoldCurrentHex.AutoSize = True
        Me.lblHoldCurrentHex.Location = New System.Drawing.Point(82, 32)
        Me.lblHoldCurrentHex.Name = "lblHoldCurrentHex"
        Me.lblHoldCurrentHex.Size = New System.Drawing.Size(16, 13)
        Me.lblHoldCurrentHex.TabIndex = 4
        Me.lblHoldCurrentHex.Text = "..."
        Me.tlpMotorParamEx.SetToolTip(Me.lblHoldCurrentHex, "AMIS-3052x Stepping Mode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(hexadecimal notation)")
        '
        'lblHoldCurrent
        '
        Me.lblHoldCurrent.AutoSize = True
        Me.lblHoldCurrent.Location = New System.Drawing.Point(82, 18)
        Me.lblHoldCurrent.Name = "lblHoldCurrent"
        Me.lblHoldCurrent.Size = New System.Drawing.Size(16, 13)
        Me.lblHoldCurrent.TabIndex = 3
        Me.lblHoldCurrent.Text = "..."
        Me.tlpMotorParamEx.SetToolTip(Me.lblHoldCurrent, "AMIS-3052x Stepping Mode")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(7, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Hold Current:"
        Me.tlpMotorParamEx.SetToolTip(Me.Label11, "AMIS-3052x Stepping Mode")
        '
        'pnlSetMotorParam
        '
        Me.pnlSetMotorParam.Controls.Add(Me.pnlSetMotorParamEx)
        Me.pnlSetMotorParam.Location = New System.Drawing.Point(3, 3)
        Me.pnlSetMotorParam.Name = "pnlSetMotorParam"
        Me.pnlSetMotorParam.Size = New System.Drawing.Size(193, 635)
        Me.pnlSetMotorParam.TabIndex = 0
        '
        'pnlSetMotorParamEx
        '
        Me.pnlSetMotorParamEx.Controls.Add(Me.grpSetMotorParamEx)
        Me.pnlSetMotorParamEx.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSetMotorParamEx.Location = New System.Drawing.Point(0, 0)
        Me.pnlSetMotorParamEx.Name = "pnlSetMotorParamEx"
        Me.pnlSetMotorParamEx.Size = New System.Drawing.Size(193, 633)
        Me.pnlSetMotorParamEx.TabIndex = 0
        '
        'grpSetMotorParamEx
        '
        Me.grpSetMotorParamEx.Controls.Add(Me.grpStepMode)
        Me.grpSetMotorParamEx.Controls.Add(Me.grpAcc)
        Me.grpSetMotorParamEx.Controls.Add(Me.grpEMC)
        Me.grpSetMotorParamEx.Controls.Add(Me.grpPWMJ)
        Me.grpSetMotorParamEx.Controls.Add(Me.grpPWMF)
        Me.grpSetMotorParamEx.Controls.Add(Me.grpVmax)
        Me.grpSetMotorParamEx.Controls.Add(Me.grpVmin)
        Me.grpSetMotorParamEx.Controls.Add(Me.grpRunCurrent)
        Me.grpSetMotorParamEx.Controls.Add(Me.grpHoldCurrent)
        Me.grpSetMotorParamEx.Controls.Add(Me.lnkSetMotorParamExHelp)
        Me.grpSetMotorParamEx.Controls.Add(Me.btnSetMotorParamEx)
        Me.grpSetMotorParamEx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSetMotorParamEx.Location = New System.Drawing.Point(0, 0)
        Me.grpSetMotorParamEx.Name = "grpSetMotorParamEx"
        Me.grpSetMotorParamEx.Size = New System.Drawing.Size(193, 633)
        Me.grpSetMotorParamEx.TabIndex = 0
        Me.grpSetMotorParamEx.TabStop = False
        Me.grpSetMotorParamEx.Text = "Set Motor Parameters (Extended)"
        '
        'grpStepMode
        '
        Me.grpStepMode.Controls.Add(Me.cmbStepModeHex)
        Me.grpStepMode.Controls.Add(Me.cmbStepMode)
        Me.grpStepMode.Controls.Add(Me.Label16)
        Me.grpStepMode.Location = New System.Drawing.Point(5, 336)
        Me.grpStepMode.Name = "grpStepMode"
        Me.grpStepMode.Size = New System.Drawing.Size(182, 64)
        Me.grpStepMode.TabIndex = 16
        Me.grpStepMode.TabStop = False
        '
        'cmbStepModeHex
        '
        Me.cmbStepModeHex.FormattingEnabled = True
        Me.cmbStepModeHex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03", "&H04", "&H05", "&H06"})
        Me.cmbStepModeHex.Location = New System.Drawing.Point(82, 37)
        Me.cmbStepModeHex.Name = "cmbStepModeHex"
        Me.cmbStepModeHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbStepModeHex.TabIndex = 2
        '
        'cmbStepMode
        '
        Me.cmbStepMode.FormattingEnabled = True
        Me.cmbStepMode.Items.AddRange(New Object() {"1/32 Microstep", "1/16 Microstep", "1/8 Microstep", "1/4 Microstep", "1/2 Uncompensated", "1/2 Compensated", "Full Step"})
        Me.cmbStepMode.Location = New System.Drawing.Point(82, 11)
        Me.cmbStepMode.Name = "cmbStepMode"
        Me.cmbStepMode.Size = New System.Drawing.Size(94, 21)
        Me.cmbStepMode.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(18, 14)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(58, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Stepmode:"
        '
        'grpAcc
        '
        Me.grpAcc.Controls.Add(Me.cmbAccHex)
        Me.grpAcc.Controls.Add(Me.cmbAcc)
        Me.grpAcc.Controls.Add(Me.Label15)
        Me.grpAcc.Location = New System.Drawing.Point(5, 272)
        Me.grpAcc.Name = "grpAcc"
        Me.grpAcc.Size = New System.Drawing.Size(182, 64)
        Me.grpAcc.TabIndex = 15
        Me.grpAcc.TabStop = False
        '
        'cmbAccHex
        '
        Me.cmbAccHex.FormattingEnabled = True
        Me.cmbAccHex.Location = New System.Drawing.Point(82, 37)
        Me.cmbAccHex.Name = "cmbAccHex"
        Me.cmbAccHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbAccHex.TabIndex = 2
        '
        'cmbAcc
        '
        Me.cmbAcc.Enabled = False
        Me.cmbAcc.FormattingEnabled = True
        Me.cmbAcc.Location = New System.Drawing.Point(82, 11)
        Me.cmbAcc.Name = "cmbAcc"
        Me.cmbAcc.Size = New System.Drawing.Size(60, 21)
        Me.cmbAcc.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(7, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Acceleration:"
        '
        'grpEMC
        '
        Me.grpEMC.Controls.Add(Me.Label14)
        Me.grpEMC.Controls.Add(Me.cmbEMCHex)
        Me.grpEMC.Controls.Add(Me.cmbEMC)
        Me.grpEMC.Controls.Add(Me.Label13)
        Me.grpEMC.Location = New System.Drawing.Point(5, 528)
        Me.grpEMC.Name = "grpEMC"
        Me.grpEMC.Size = New System.Drawing.Size(182, 64)
        Me.grpEMC.TabIndex = 14
        Me.grpEMC.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(145, 14)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(36, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "[V/us]"
        '
        'cmbEMCHex
        '
        Me.cmbEMCHex.FormattingEnabled = True
        Me.cmbEMCHex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03"})
        Me.cmbEMCHex.Location = New System.Drawing.Point(82, 37)
        Me.cmbEMCHex.Name = "cmbEMCHex"
        Me.cmbEMCHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbEMCHex.TabIndex = 2
        '
        'cmbEMC
        '
        Me.cmbEMC.FormattingEnabled = True
        Me.cmbEMC.Items.AddRange(New Object() {"150", "100", "50", "25"})
        Me.cmbEMC.Location = New System.Drawing.Point(82, 11)
        Me.cmbEMC.Name = "cmbEMC"
        Me.cmbEMC.Size = New System.Drawing.Size(60, 21)
        Me.cmbEMC.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(13, 17)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "EMC Slope:"
        '
        'grpPWMJ
        '
        Me.grpPWMJ.Controls.Add(Me.cmbPWMJHex)
        Me.grpPWMJ.Controls.Add(Me.cmbPWMJ)
        Me.grpPWMJ.Controls.Add(Me.Label9)
        Me.grpPWMJ.Location = New System.Drawing.Point(5, 464)
        Me.grpPWMJ.Name = "grpPWMJ"
        Me.grpPWMJ.Size = New System.Drawing.Size(182, 64)
        Me.grpPWMJ.TabIndex = 13
        Me.grpPWMJ.TabStop = False
        '
        'cmbPWMJHex
        '
        Me.cmbPWMJHex.FormattingEnabled = True
        Me.cmbPWMJHex.Items.AddRange(New Object() {"&H00", "&H01"})
        Me.cmbPWMJHex.Location = New System.Drawing.Point(82, 37)
        Me.cmbPWMJHex.Name = "cmbPWMJHex"
        Me.cmbPWMJHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbPWMJHex.TabIndex = 2
        '
        'cmbPWMJ
        '
        Me.cmbPWMJ.FormattingEnabled = True
        Me.cmbPWMJ.Items.AddRange(New Object() {"Disabled", "Enabled"})
        Me.cmbPWMJ.Location = New System.Drawing.Point(82, 11)
        Me.cmbPWMJ.Name = "cmbPWMJ"
        Me.cmbPWMJ.Size = New System.Drawing.Size(79, 21)
        Me.cmbPWMJ.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(14, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "PWM Jitter:"
        '
        'grpPWMF
        '
        Me.grpPWMF.Controls.Add(Me.Label8)
        Me.grpPWMF.Controls.Add(Me.cmbPWMFHex)
        Me.grpPWMF.Controls.Add(Me.cmbPWMF)
        Me.grpPWMF.Controls.Add(Me.Label5)
        Me.grpPWMF.Location = New System.Drawing.Point(5, 400)
        Me.grpPWMF.Name = "grpPWMF"
        Me.grpPWMF.Size = New System.Drawing.Size(182, 64)
        Me.grpPWMF.TabIndex = 12
        Me.grpPWMF.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(145, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "[kHz]"
        '
        'cmbPWMFHex
        '
        Me.cmbPWMFHex.FormattingEnabled = True
        Me.cmbPWMFHex.Items.AddRange(New Object() {"&H00", "&H01"})
        Me.cmbPWMFHex.Location = New System.Drawing.Point(82, 37)
        Me.cmbPWMFHex.Name = "cmbPWMFHex"
        Me.cmbPWMFHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbPWMFHex.TabIndex = 2
        '
        'cmbPWMF
        '
        Me.cmbPWMF.FormattingEnabled = True
        Me.cmbPWMF.Items.AddRange(New Object() {"22.8", "45.6"})
        Me.cmbPWMF.Location = New System.Drawing.Point(82, 11)
        Me.cmbPWMF.Name = "cmbPWMF"
        Me.cmbPWMF.Size = New System.Drawing.Size(60, 21)
        Me.cmbPWMF.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "PWM Freq:"
        '
        'grpVmax
        '
        Me.grpVmax.Controls.Add(Me.cmbVmaxHex)
        Me.grpVmax.Controls.Add(Me.cmbVmax)
        Me.grpVmax.Controls.Add(Me.Label7)
        Me.grpVmax.Location = New System.Drawing.Point(5, 208)
        Me.grpVmax.Name = "grpVmax"
        Me.grpVmax.Size = New System.Drawing.Size(182, 64)
        Me.grpVmax.TabIndex = 11
        Me.grpVmax.TabStop = False
        '
        'cmbVmaxHex
        '
        Me.cmbVmaxHex.FormattingEnabled = True
        Me.cmbVmaxHex.Location = New System.Drawing.Point(82, 37)
        Me.cmbVmaxHex.Name = "cmbVmaxHex"
        Me.cmbVmaxHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbVmaxHex.TabIndex = 2
        '
        'cmbVmax
        '
        Me.cmbVmax.Enabled = False
        Me.cmbVmax.FormattingEnabled = True
        Me.cmbVmax.Location = New System.Drawing.Point(82, 11)
        Me.cmbVmax.Name = "cmbVmax"
        Me.cmbVmax.Size = New System.Drawing.Size(60, 21)
        Me.cmbVmax.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Max. Velocity:"
        '
        'grpVmin
        '
        Me.grpVmin.Controls.Add(Me.cmbVminHex)
        Me.grpVmin.Controls.Add(Me.cmbVmin)
        Me.grpVmin.Controls.Add(Me.Label6)
        Me.grpVmin.Location = New System.Drawing.Point(5, 144)
        Me.grpVmin.Name = "grpVmin"
        Me.grpVmin.Size = New System.Drawing.Size(182, 64)
        Me.grpVmin.TabIndex = 10
        Me.grpVmin.TabStop = False
        '
        'cmbVminHex
        '
        Me.cmbVminHex.FormattingEnabled = True
        Me.cmbVminHex.Location = New System.Drawing.Point(82, 37)
        Me.cmbVminHex.Name = "cmbVminHex"
        Me.cmbVminHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbVminHex.TabIndex = 2
        '
        'cmbVmin
        '
        Me.cmbVmin.Enabled = False
        Me.cmbVmin.FormattingEnabled = True
        Me.cmbVmin.Location = New System.Drawing.Point(82, 11)
        Me.cmbVmin.Name = "cmbVmin"
        Me.cmbVmin.Size = New System.Drawing.Size(60, 21)
        Me.cmbVmin.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Min. Velocity:"
        '
        'grpRunCurrent
        '
        Me.grpRunCurrent.Controls.Add(Me.Label3)
        Me.grpRunCurrent.Controls.Add(Me.Label2)
        Me.grpRunCurrent.Controls.Add(Me.cmbRunCurrentHex)
        Me.grpRunCurrent.Controls.Add(Me.cmbRunCurrent)
        Me.grpRunCurrent.Location = New System.Drawing.Point(5, 80)
        Me.grpRunCurrent.Name = "grpRunCurrent"
        Me.grpRunCurrent.Size = New System.Drawing.Size(182, 64)
        Me.grpRunCurrent.TabIndex = 9
        Me.grpRunCurrent.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(148, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "[mA]"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Run Current:"
        Me.tlpMotorParamEx.SetToolTip(Me.Label2, "Set Run Current")
        '
        'cmbRunCurrentHex
        '
        Me.cmbRunCurrentHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRunCurrentHex.FormattingEnabled = True
        Me.cmbRunCurrentHex.Location = New System.Drawing.Point(82, 37)
        Me.cmbRunCurrentHex.Name = "cmbRunCurrentHex"
        Me.cmbRunCurrentHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbRunCurrentHex.TabIndex = 5
        Me.tlpMotorParamEx.SetToolTip(Me.cmbRunCurrentHex, "Change Run Current (hexadecimal notation)")
        '
        'cmbRunCurrent
        '
        Me.cmbRunCurrent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRunCurrent.FormattingEnabled = True
        Me.cmbRunCurrent.Location = New System.Drawing.Point(82, 11)
        Me.cmbRunCurrent.Name = "cmbRunCurrent"
        Me.cmbRunCurrent.Size = New System.Drawing.Size(60, 21)
        Me.cmbRunCurrent.TabIndex = 4
        Me.tlpMotorParamEx.SetToolTip(Me.cmbRunCurrent, "Change Run Current")
        '
        'grpHoldCurrent
        '
        Me.grpHoldCurrent.Controls.Add(Me.Label4)
        Me.grpHoldCurrent.Controls.Add(Me.Label1)
        Me.grpHoldCurrent.Controls.Add(Me.cmbHoldCurrent)
        Me.grpHoldCurrent.Controls.Add(Me.cmbHoldCurrentHex)
        Me.grpHoldCurrent.Location = New System.Drawing.Point(5, 16)
        Me.grpHoldCurrent.Name = "grpHoldCurrent"
        Me.grpHoldCurrent.Size = New System.Drawing.Size(182, 64)
        Me.grpHoldCurrent.TabIndex = 8
        Me.grpHoldCurrent.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(148, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "[mA]"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Hold Current:"
        Me.tlpMotorParamEx.SetToolTip(Me.Label1, "Set Hold Current.")
        '
        'cmbHoldCurrent
        '
        Me.cmbHoldCurrent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHoldCurrent.FormattingEnabled = True
        Me.cmbHoldCurrent.Location = New System.Drawing.Point(82, 11)
        Me.cmbHoldCurrent.Name = "cmbHoldCurrent"
        Me.cmbHoldCurrent.Size = New System.Drawing.Size(60, 21)
        Me.cmbHoldCurrent.TabIndex = 2
        Me.tlpMotorParamEx.SetToolTip(Me.cmbHoldCurrent, "Change Hold Current")
        '
        'cmbHoldCurrentHex
        '
        Me.cmbHoldCurrentHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHoldCurrentHex.FormattingEnabled = True
        Me.cmbHoldCurrentHex.Location = New System.Drawing.Point(82, 37)
        Me.cmbHoldCurrentHex.Name = "cmbHoldCurrentHex"
        Me.cmbHoldCurrentHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbHoldCurrentHex.TabIndex = 3
        Me.tlpMotorParamEx.SetToolTip(Me.cmbHoldCurrentHex, "Change Hold Current (hexadecimal notation)")
        '
        'lnkSetMotorParamExHelp
        '
        Me.lnkSetMotorParamExHelp.AutoSize = True
        Me.lnkSetMotorParamExHelp.Location = New System.Drawing.Point(5, 605)
        Me.lnkSetMotorParamExHelp.Name = "lnkSetMotorParamExHelp"
        Me.lnkSetMotorParamExHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkSetMotorParamExHelp.TabIndex = 7
        Me.lnkSetMotorParamExHelp.TabStop = True
        Me.lnkSetMotorParamExHelp.Text = "Help Me!"
        Me.tlpMotorParamEx.SetToolTip(Me.lnkSetMotorParamExHelp, "Click for help on setting motor parameters")
        '
        'btnSetMotorParamEx
        '
        Me.btnSetMotorParamEx.Location = New System.Drawing.Point(87, 598)
        Me.btnSetMotorParamEx.Name = "btnSetMotorParamEx"
        Me.btnSetMotorParamEx.Size = New System.Drawing.Size(100, 27)
        Me.btnSetMotorParamEx.TabIndex = 6
        Me.btnSetMotorParamEx.Text = "Set Motor Param"
        Me.tlpMotorParamEx.SetToolTip(Me.btnSetMotorParamEx, "Press this button to set the motor parameters")
        Me.btnSetMotorParamEx.UseVisualStyleBackColor = True
        '
        'History
        '
        Me.History.Controls.Add(Me.lnkHistoryHelp)
        Me.History.Controls.Add(Me.lstCANHistory)
        Me.History.Location = New System.Drawing.Point(4, 22)
        Me.History.Name = "History"
        Me.History.Padding = New System.Windows.Forms.Padding(3)
        Me.History.Size = New System.Drawing.Size(816, 639)
        Me.History.TabIndex = 1
        Me.History.Text = "History"
        Me.History.ToolTipText = "History of the send SPI commands"
        Me.History.UseVisualStyleBackColor = True
        '
        'lnkHistoryHelp
        '
        Me.lnkHistoryHelp.AutoSize = True
        Me.lnkHistoryHelp.BackColor = System.Drawing.Color.White
        Me.lnkHistoryHelp.Location = New System.Drawing.Point(900, 9)
        Me.lnkHistoryHelp.Name = "lnkHistoryHelp"
        Me.lnkHistoryHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkHistoryHelp.TabIndex = 1
        Me.lnkHistoryHelp.TabStop = True
        Me.lnkHistoryHelp.Text = "Help Me!"
        Me.tlpHistory.SetToolTip(Me.lnkHistoryHelp, "Click here to get help on the History Tab")
        '
        'lstCANHistory
        '
        Me.lstCANHistory.AllowDrop = True
        Me.lstCANHistory.ContextMenuStrip = Me.cmsHistory
        Me.lstCANHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstCANHistory.FormattingEnabled = True
        Me.lstCANHistory.HorizontalScrollbar = True
        Me.lstCANHistory.Location = New System.Drawing.Point(3, 3)
        Me.lstCANHistory.Name = "lstCANHistory"
        Me.lstCANHistory.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstCANHistory.Size = New System.Drawing.Size(810, 628)
        Me.lstCANHistory.TabIndex = 0
        Me.tlpHistory.SetToolTip(Me.lstCANHistory, "This tab displays the history of the SPI commands send." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Go to File > Save... to save this " & _
                "history log." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Go to File > Print to print this history log. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Or use the ri" & _
                "ght mouse button menu.")
        '
        'cmsHistory
        '
        Me.cmsHistory.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmsHistoryOpen, Me.cmsHistorySave, Me.ToolStripSeparator4, Me.cmsHistoryCopy, Me.ToolStripSeparator6, Me.cmsHistoryClear, Me.ToolStripSeparator5, Me.cmsHistoryPrint})
        Me.cmsHistory.Name = "cmsHistory"
        Me.cmsHistory.Size = New System.Drawing.Size(113, 132)
        Me.cmsHistory.Text = "History Log Menu"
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
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(109, 6)
        '
        'cmsHistoryCopy
        '
        Me.cmsHistoryCopy.Name = "cmsHistoryCopy"
        Me.cmsHistoryCopy.Size = New System.Drawing.Size(112, 22)
        Me.cmsHistoryCopy.Text = "Copy"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(109, 6)
        '
        'cmsHistoryClear
        '
        Me.cmsHistoryClear.Name = "cmsHistoryClear"
        Me.cmsHistoryClear.Size = New System.Drawing.Size(112, 22)
        Me.cmsHistoryClear.Text = "Clear"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(109, 6)
        '
        'cmsHistoryPrint
        '
        Me.cmsHistoryPrint.Name = "cmsHistoryPrint"
        Me.cmsHistoryPrint.Size = New System.Drawing.Size(112, 22)
        Me.cmsHistoryPrint.Text = "Print..."
        '
        'Master
        '
        Me.Master.Controls.Add(Me.lnkMasterHelp)
        Me.Master.Controls.Add(Me.txtCANDataToSend)
        Me.Master.Controls.Add(Me.txtCANDataReceived)
        Me.Master.Controls.Add(Me.btnSendCANData)
        Me.Master.Controls.Add(Me.Label40)
        Me.Master.Controls.Add(Me.Label39)
        Me.Master.Location = New System.Drawing.Point(4, 22)
        Me.Master.Name = "Master"
        Me.Master.Size = New System.Drawing.Size(816, 639)
        Me.Master.TabIndex = 3
        Me.Master.Text = "Master"
        Me.Master.UseVisualStyleBackColor = True
        '
        'lnkMasterHelp
        '
        Me.lnkMasterHelp.AutoSize = True
        Me.lnkMasterHelp.Location = New System.Drawing.Point(114, 299)
        Me.lnkMasterHelp.Name = "lnkMasterHelp"
        Me.lnkMasterHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkMasterHelp.TabIndex = 7
        Me.lnkMasterHelp.TabStop = True
        Me.lnkMasterHelp.Text = "Help Me!"
        Me.tlpMaster.SetToolTip(Me.lnkMasterHelp, "Click for help on sending SPI data")
        '
        'txtCANDataToSend
        '
        Me.txtCANDataToSend.AllowDrop = True
        Me.txtCANDataToSend.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCANDataToSend.ContextMenuStrip = Me.cmsMaster
        Me.txtCANDataToSend.Location = New System.Drawing.Point(8, 22)
        Me.txtCANDataToSend.MaxLength = 0
        Me.txtCANDataToSend.Multiline = True
        Me.txtCANDataToSend.Name = "txtCANDataToSend"
        Me.txtCANDataToSend.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtCANDataToSend.Size = New System.Drawing.Size(958, 264)
        Me.txtCANDataToSend.TabIndex = 6
        Me.tlpMaster.SetToolTip(Me.txtCANDataToSend, "Type here the SPI data to send.")
        Me.txtCANDataToSend.WordWrap = False
        '
        'cmsMaster
        '
        Me.cmsMaster.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmsMasterOpen, Me.cmsMasterSave, Me.ToolStripSeparator8, Me.cmsMasterCopy, Me.ToolStripSeparator9, Me.cmsMasterLocate, Me.ToolStripSeparator11, Me.cmsMasterClear, Me.ToolStripSeparator10, Me.cmsMasterPrint})
        Me.cmsMaster.Name = "cmsMaster"
        Me.cmsMaster.Size = New System.Drawing.Size(113, 160)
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
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(109, 6)
        '
        'cmsMasterCopy
        '
        Me.cmsMasterCopy.Name = "cmsMasterCopy"
        Me.cmsMasterCopy.Size = New System.Drawing.Size(112, 22)
        Me.cmsMasterCopy.Text = "Copy"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(109, 6)
        '
        'cmsMasterLocate
        '
        Me.cmsMasterLocate.Name = "cmsMasterLocate"
        Me.cmsMasterLocate.Size = New System.Drawing.Size(112, 22)
        Me.cmsMasterLocate.Text = "Locate"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(109, 6)
        '
        'cmsMasterClear
        '
        Me.cmsMasterClear.Name = "cmsMasterClear"
        Me.cmsMasterClear.Size = New System.Drawing.Size(112, 22)
        Me.cmsMasterClear.Text = "Clear"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(109, 6)
        '
        'cmsMasterPrint
        '
        Me.cmsMasterPrint.Enabled = False
        Me.cmsMasterPrint.Name = "cmsMasterPrint"
        Me.cmsMasterPrint.Size = New System.Drawing.Size(112, 22)
        Me.cmsMasterPrint.Text = "Print..."
        '
        'txtCANDataReceived
        '
        Me.txtCANDataReceived.AllowDrop = True
        Me.txtCANDataReceived.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtCANDataReceived.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCANDataReceived.ContextMenuStrip = Me.cmsMaster
        Me.txtCANDataReceived.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtCANDataReceived.Location = New System.Drawing.Point(8, 344)
        Me.txtCANDataReceived.MaxLength = 0
        Me.txtCANDataReceived.Multiline = True
        Me.txtCANDataReceived.Name = "txtCANDataReceived"
        Me.txtCANDataReceived.ReadOnly = True
        Me.txtCANDataReceived.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtCANDataReceived.Size = New System.Drawing.Size(958, 287)
        Me.txtCANDataReceived.TabIndex = 5
        Me.tlpMaster.SetToolTip(Me.txtCANDataReceived, "SPI data received will be displayed here")
        Me.txtCANDataReceived.WordWrap = False
        '
        'btnSendCANData
        '
        Me.btnSendCANData.Enabled = False
        Me.btnSendCANData.Location = New System.Drawing.Point(8, 292)
        Me.btnSendCANData.Name = "btnSendCANData"
        Me.btnSendCANData.Size = New System.Drawing.Size(100, 27)
        Me.btnSendCANData.TabIndex = 4
        Me.btnSendCANData.Text = "Send CAN Data"
        Me.tlpMaster.SetToolTip(Me.btnSendCANData, "Press this button to send the SPI data filled in above")
        Me.btnSendCANData.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(5, 328)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(107, 13)
        Me.Label40.TabIndex = 3
        Me.Label40.Text = "CAN Data Received:"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(5, 6)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(102, 13)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "CAN Data To Send:"
        '
        'Scripting
        '
        Me.Scripting.Controls.Add(Me.lnkScriptingHelp)
        Me.Scripting.Controls.Add(Me.btnScriptStop)
        Me.Scripting.Controls.Add(Me.btnScriptRun)
        Me.Scripting.Controls.Add(Me.btnEditAndCompile)
        Me.Scripting.Controls.Add(Me.txtScript)
        Me.Scripting.Location = New System.Drawing.Point(4, 22)
        Me.Scripting.Name = "Scripting"
        Me.Scripting.Size = New System.Drawing.Size(816, 639)
        Me.Scripting.TabIndex = 2
        Me.Scripting.Text = "Scripting"
        Me.Scripting.ToolTipText = "Scripting"
        Me.Scripting.UseVisualStyleBackColor = True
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
        Me.tlpScripting.SetToolTip(Me.lnkScriptingHelp, "Click for help on scripting")
        '
        'btnScriptStop
        '
        Me.btnScriptStop.Enabled = False
        Me.btnScriptStop.Location = New System.Drawing.Point(220, 7)
        Me.btnScriptStop.Name = "btnScriptStop"
        Me.btnScriptStop.Size = New System.Drawing.Size(100, 27)
        Me.btnScriptStop.TabIndex = 3
        Me.btnScriptStop.Text = "Stop"
        Me.tlpScripting.SetToolTip(Me.btnScriptStop, "Press this button to stop the script")
        Me.btnScriptStop.UseVisualStyleBackColor = True
        '
        'btnScriptRun
        '
        Me.btnScriptRun.Enabled = False
        Me.btnScriptRun.Location = New System.Drawing.Point(114, 7)
        Me.btnScriptRun.Name = "btnScriptRun"
        Me.btnScriptRun.Size = New System.Drawing.Size(100, 27)
        Me.btnScriptRun.TabIndex = 2
        Me.btnScriptRun.Text = "Run"
        Me.tlpScripting.SetToolTip(Me.btnScriptRun, "Press this button to start the script")
        Me.btnScriptRun.UseVisualStyleBackColor = True
        '
        'btnEditAndCompile
        '
        Me.btnEditAndCompile.Location = New System.Drawing.Point(8, 7)
        Me.btnEditAndCompile.Name = "btnEditAndCompile"
        Me.btnEditAndCompile.Size = New System.Drawing.Size(100, 27)
        Me.btnEditAndCompile.TabIndex = 1
        Me.btnEditAndCompile.Text = "Edit && Compile"
        Me.tlpScripting.SetToolTip(Me.btnEditAndCompile, "Press this button to edit and compile the script")
        Me.btnEditAndCompile.UseVisualStyleBackColor = True
        '
        'txtScript
        '
        Me.txtScript.AllowDrop = True
        Me.txtScript.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtScript.ContextMenuStrip = Me.cmsScripting
        Me.txtScript.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtScript.Location = New System.Drawing.Point(0, 66)
        Me.txtScript.Multiline = True
        Me.txtScript.Name = "txtScript"
        Me.txtScript.ReadOnly = True
        Me.txtScript.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtScript.Size = New System.Drawing.Size(816, 573)
        Me.txtScript.TabIndex = 0
        Me.txtScript.Text = resources.GetString("txtScript.Text")
        Me.tlpScripting.SetToolTip(Me.txtScript, "The script to be run")
        Me.txtScript.WordWrap = False
        '
        'cmsScripting
        '
        Me.cmsScripting.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmsScriptingOpen, Me.cmsScriptingSave, Me.ToolStripSeparator12, Me.cmsScriptingCopy1, Me.cmsScriptingCopy, Me.cmsScriptingPrint})
        Me.cmsScripting.Name = "cmsScripting"
        Me.cmsScripting.Size = New System.Drawing.Size(113, 104)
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
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(109, 6)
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
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ToolStripSeparator1, Me.PrintToolStripMenuItem, Me.ToolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.OpenToolStripMenuItem.Enabled = False
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.OpenToolStripMenuItem.Text = "&Open..."
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Enabled = False
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.SaveToolStripMenuItem.Text = "&Save..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(109, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Enabled = False
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.PrintToolStripMenuItem.Text = "&Print..."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(109, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetSPISpeedToolStripMenuItem, Me.RefreshTimerToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'SetSPISpeedToolStripMenuItem
        '
        Me.SetSPISpeedToolStripMenuItem.Enabled = False
        Me.SetSPISpeedToolStripMenuItem.Name = "SetSPISpeedToolStripMenuItem"
        Me.SetSPISpeedToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.SetSPISpeedToolStripMenuItem.Text = "&Set SPI Speed"
        '
        'RefreshTimerToolStripMenuItem
        '
        Me.RefreshTimerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RT1ToolStripMenuItem, Me.RT2ToolStripMenuItem, Me.RT3ToolStripMenuItem, Me.RT4ToolStripMenuItem})
        Me.RefreshTimerToolStripMenuItem.Name = "RefreshTimerToolStripMenuItem"
        Me.RefreshTimerToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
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
        Me.DocumentsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Datasheets_ToolStripMenuItem, Me.FeatureSheets_ToolStripMenuItem, Me.ApplicationNotes_ToolStripMenuItem, Me.Schematics_ToolStripMenuItem, Me.Pictures_ToolStripMenuItem})
        Me.DocumentsToolStripMenuItem.Name = "DocumentsToolStripMenuItem"
        Me.DocumentsToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.DocumentsToolStripMenuItem.Text = "&Documents"
        '
        'Datasheets_ToolStripMenuItem
        '
        Me.Datasheets_ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AMIS30521_DS_ToolStripMenuItem, Me.AMIS30522_DS_ToolStripMenuItem})
        Me.Datasheets_ToolStripMenuItem.Name = "Datasheets_ToolStripMenuItem"
        Me.Datasheets_ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.Datasheets_ToolStripMenuItem.Text = "D&atasheets"
        '
        'AMIS30521_DS_ToolStripMenuItem
        '
        Me.AMIS30521_DS_ToolStripMenuItem.Name = "AMIS30521_DS_ToolStripMenuItem"
        Me.AMIS30521_DS_ToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.AMIS30521_DS_ToolStripMenuItem.Text = "AMIS-3052&1"
        '
        'AMIS30522_DS_ToolStripMenuItem
        '
        Me.AMIS30522_DS_ToolStripMenuItem.Name = "AMIS30522_DS_ToolStripMenuItem"
        Me.AMIS30522_DS_ToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.AMIS30522_DS_ToolStripMenuItem.Text = "AMIS-3052&2"
        '
        'FeatureSheets_ToolStripMenuItem
        '
        Me.FeatureSheets_ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EvaluationKit_ToolStripMenuItem, Me.AMIS30521_FS_ToolStripMenuItem, Me.AMIS30522_FS_ToolStripMenuItem})
        Me.FeatureSheets_ToolStripMenuItem.Name = "FeatureSheets_ToolStripMenuItem"
        Me.FeatureSheets_ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.FeatureSheets_ToolStripMenuItem.Text = "&Feature Sheets"
        '
        'EvaluationKit_ToolStripMenuItem
        '
        Me.EvaluationKit_ToolStripMenuItem.Enabled = False
        Me.EvaluationKit_ToolStripMenuItem.Name = "EvaluationKit_ToolStripMenuItem"
        Me.EvaluationKit_ToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.EvaluationKit_ToolStripMenuItem.Text = "&Evaluation Kit"
        '
        'AMIS30521_FS_ToolStripMenuItem
        '
        Me.AMIS30521_FS_ToolStripMenuItem.Name = "AMIS30521_FS_ToolStripMenuItem"
        Me.AMIS30521_FS_ToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.AMIS30521_FS_ToolStripMenuItem.Text = "AMIS-3052&1"
        '
        'AMIS30522_FS_ToolStripMenuItem
        '
        Me.AMIS30522_FS_ToolStripMenuItem.Name = "AMIS30522_FS_ToolStripMenuItem"
        Me.AMIS30522_FS_ToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.AMIS30522_FS_ToolStripMenuItem.Text = "AMIS-3052&2"
        '
        'ApplicationNotes_ToolStripMenuItem
        '
        Me.ApplicationNotes_ToolStripMenuItem.Enabled = False
        Me.ApplicationNotes_ToolStripMenuItem.Name = "ApplicationNotes_ToolStripMenuItem"
        Me.ApplicationNotes_ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ApplicationNotes_ToolStripMenuItem.Text = "A&pplication Notes"
        '
        'Schematics_ToolStripMenuItem
        '
        Me.Schematics_ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AMIS3052xMotherboard_ToolStripMenuItem, Me.AMIS3052xDaughterboard_ToolStripMenuItem})
        Me.Schematics_ToolStripMenuItem.Name = "Schematics_ToolStripMenuItem"
        Me.Schematics_ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.Schematics_ToolStripMenuItem.Text = "&Schematics"
        '
        'AMIS3052xMotherboard_ToolStripMenuItem
        '
        Me.AMIS3052xMotherboard_ToolStripMenuItem.Name = "AMIS3052xMotherboard_ToolStripMenuItem"
        Me.AMIS3052xMotherboard_ToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.AMIS3052xMotherboard_ToolStripMenuItem.Text = "AMIS-3052x &Motherboard"
        '
        'AMIS3052xDaughterboard_ToolStripMenuItem
        '
        Me.AMIS3052xDaughterboard_ToolStripMenuItem.Name = "AMIS3052xDaughterboard_ToolStripMenuItem"
        Me.AMIS3052xDaughterboard_ToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.AMIS3052xDaughterboard_ToolStripMenuItem.Text = "AMIS-3052x &Daughterboard"
        '
        'Pictures_ToolStripMenuItem
        '
        Me.Pictures_ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AMIS3052x_Pic_ToolStripMenuItem})
        Me.Pictures_ToolStripMenuItem.Name = "Pictures_ToolStripMenuItem"
        Me.Pictures_ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.Pictures_ToolStripMenuItem.Text = "&Pictures"
        '
        'AMIS3052x_Pic_ToolStripMenuItem
        '
        Me.AMIS3052x_Pic_ToolStripMenuItem.Name = "AMIS3052x_Pic_ToolStripMenuItem"
        Me.AMIS3052x_Pic_ToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.AMIS3052x_Pic_ToolStripMenuItem.Text = "AMIS-3052&x"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.HowDoIToolStripMenuItem, Me.FAQToolStripMenuItem, Me.ToolStripSeparator3, Me.SystemInfoToolStripMenuItem, Me.ToolStripSeparator7, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(168, 22)
        Me.HelpToolStripMenuItem1.Text = "H&elp ..."
        '
        'HowDoIToolStripMenuItem
        '
        Me.HowDoIToolStripMenuItem.Name = "HowDoIToolStripMenuItem"
        Me.HowDoIToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.HowDoIToolStripMenuItem.Text = "H&ow Do I ..."
        '
        'FAQToolStripMenuItem
        '
        Me.FAQToolStripMenuItem.Name = "FAQToolStripMenuItem"
        Me.FAQToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.FAQToolStripMenuItem.Text = "&FAQ ..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(165, 6)
        '
        'SystemInfoToolStripMenuItem
        '
        Me.SystemInfoToolStripMenuItem.Name = "SystemInfoToolStripMenuItem"
        Me.SystemInfoToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.SystemInfoToolStripMenuItem.Text = "&System Information"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(165, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'tlpMotorParamEx
        '
        Me.tlpMotorParamEx.ToolTipTitle = "Motor Parameters (Extended)"
        '
        'tlpHistory
        '
        Me.tlpHistory.ToolTipTitle = "History Tab"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowSelection = True
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.DocumentsToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(824, 24)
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
        'tmrRefresh
        '
        Me.tmrRefresh.Interval = 1000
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
        'tlpMSP
        '
        Me.tlpMSP.ToolTipTitle = "Microstep Position Register (MSP)"
        '
        'tlpMaster
        '
        Me.tlpMaster.ToolTipTitle = "Master Data"
        '
        'tlpScripting
        '
        Me.tlpScripting.ToolTipTitle = "Scripting"
        '
        'frm30624_Pro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(824, 688)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.tbc30624_Pro)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm30624_Pro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm30624_Pro"
        Me.tbc30624_Pro.ResumeLayout(False)
        Me.CAN_Command_Set.ResumeLayout(False)
        Me.pnlSetPosAbs.ResumeLayout(False)
        Me.grpSetPosAbs.ResumeLayout(False)
        Me.grpSetPosAbs.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.pnlContinuousMotion.ResumeLayout(False)
        Me.grpContinuousMotion.ResumeLayout(False)
        Me.grpContinuousMotion.PerformLayout()
        Me.pnlHardStop.ResumeLayout(False)
        Me.grpHardStop.ResumeLayout(False)
        Me.grpHardStop.PerformLayout()
        Me.pnlSoftStop.ResumeLayout(False)
        Me.grpSoftStop.ResumeLayout(False)
        Me.grpSoftStop.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.pnlGetStallParam.ResumeLayout(False)
        Me.grpGetStallParam.ResumeLayout(False)
        Me.grpGetStallParam.PerformLayout()
        Me.pnlSetStallParam.ResumeLayout(False)
        Me.grpSetStalParam.ResumeLayout(False)
        Me.grpSetStalParam.PerformLayout()
        Me.grpStallCount.ResumeLayout(False)
        Me.grpStallCount.PerformLayout()
        Me.grpDelThr.ResumeLayout(False)
        Me.grpDelThr.PerformLayout()
        Me.grpAbsThr.ResumeLayout(False)
        Me.grpAbsThr.PerformLayout()
        Me.pnlGetMotorParam.ResumeLayout(False)
        Me.pnlGetFullStatus.ResumeLayout(False)
        Me.grpGetFullStatus.ResumeLayout(False)
        Me.grpGetFullStatus.PerformLayout()
        Me.pnlGetMotorParamEx.ResumeLayout(False)
        Me.grpGetMotorParamEx.ResumeLayout(False)
        Me.grpGetMotorParamEx.PerformLayout()
        Me.pnlSetMotorParam.ResumeLayout(False)
        Me.pnlSetMotorParamEx.ResumeLayout(False)
        Me.grpSetMotorParamEx.ResumeLayout(False)
        Me.grpSetMotorParamEx.PerformLayout()
        Me.grpStepMode.ResumeLayout(False)
        Me.grpStepMode.PerformLayout()
        Me.grpAcc.ResumeLayout(False)
        Me.grpAcc.PerformLayout()
        Me.grpEMC.ResumeLayout(False)
        Me.grpEMC.PerformLayout()
        Me.grpPWMJ.ResumeLayout(False)
        Me.grpPWMJ.PerformLayout()
        Me.grpPWMF.ResumeLayout(False)
        Me.grpPWMF.PerformLayout()
        Me.grpVmax.ResumeLayout(False)
        Me.grpVmax.PerformLayout()
        Me.grpVmin.ResumeLayout(False)
        Me.grpVmin.PerformLayout()
        Me.grpRunCurrent.ResumeLayout(False)
        Me.grpRunCurrent.PerformLayout()
        Me.grpHoldCurrent.ResumeLayout(False)
        Me.grpHoldCurrent.PerformLayout()
        Me.History.ResumeLayout(False)
        Me.History.PerformLayout()
        Me.cmsHistory.ResumeLayout(False)
        Me.Master.ResumeLayout(False)
        Me.Master.PerformLayout()
        Me.cmsMaster.ResumeLayout(False)
        Me.Scripting.ResumeLayout(False)
        Me.Scripting.PerformLayout()
        Me.cmsScripting.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
