Partial Public Class frmSPI_Pro
    Inherits System.Windows.Forms.Form
    Implements Interfaces.IHost

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tbcSPI_Pro = New System.Windows.Forms.TabControl
        Me.SPI_Registers = New System.Windows.Forms.TabPage
        Me.pnlCR3 = New System.Windows.Forms.Panel
        Me.pnlCR3Read = New System.Windows.Forms.Panel
        Me.grpCR3Read = New System.Windows.Forms.GroupBox
        Me.lnkCR3ReadHelp = New System.Windows.Forms.LinkLabel
        Me.btnCR3Read = New System.Windows.Forms.Button
        Me.lblStrobeEHex = New System.Windows.Forms.Label
        Me.lblStrobeE = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.lblStrobeCHex = New System.Windows.Forms.Label
        Me.lblStrobeC = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.lblStrobeBHex = New System.Windows.Forms.Label
        Me.lblStrobeB = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.lblModeControlHex = New System.Windows.Forms.Label
        Me.lblModeControl = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.lblCR3Read = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.pnlCR3Set = New System.Windows.Forms.Panel
        Me.grpCR3Set = New System.Windows.Forms.GroupBox
        Me.lnkCR3SetHelp = New System.Windows.Forms.LinkLabel
        Me.btnCR3Set = New System.Windows.Forms.Button
        Me.grpStrobeE = New System.Windows.Forms.GroupBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.cmbStrobeEHex = New System.Windows.Forms.ComboBox
        Me.cmbStrobeE = New System.Windows.Forms.ComboBox
        Me.grpStrobeC = New System.Windows.Forms.GroupBox
        Me.lblStrobeC_PWM = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.cmbStrobeCHex = New System.Windows.Forms.ComboBox
        Me.cmbStrobeC = New System.Windows.Forms.ComboBox
        Me.grpStrobeB = New System.Windows.Forms.GroupBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.cmbStrobeBHex = New System.Windows.Forms.ComboBox
        Me.cmbStrobeB = New System.Windows.Forms.ComboBox
        Me.grpModeControl = New System.Windows.Forms.GroupBox
        Me.cmbModeControlHex = New System.Windows.Forms.ComboBox
        Me.cmbModeControl = New System.Windows.Forms.ComboBox
        Me.Label134 = New System.Windows.Forms.Label
        Me.pnlWR = New System.Windows.Forms.Panel
        Me.pnlWRRead = New System.Windows.Forms.Panel
        Me.grpWRRead = New System.Windows.Forms.GroupBox
        Me.lnkWRReadHelp = New System.Windows.Forms.LinkLabel
        Me.btnWRRead = New System.Windows.Forms.Button
        Me.lblShortTimLimitHex = New System.Windows.Forms.Label
        Me.lblShortTimLimit = New System.Windows.Forms.Label
        Me.lblWDTHex = New System.Windows.Forms.Label
        Me.lblWDT = New System.Windows.Forms.Label
        Me.lblWDEnHex = New System.Windows.Forms.Label
        Me.lblWDEn = New System.Windows.Forms.Label
        Me.lblShortTimLimitText = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.lblWRRead = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.pnlWRSet = New System.Windows.Forms.Panel
        Me.grpWRSet = New System.Windows.Forms.GroupBox
        Me.lnkWRSetHelp = New System.Windows.Forms.LinkLabel
        Me.btnWRSet = New System.Windows.Forms.Button
        Me.grpShortTimLimit = New System.Windows.Forms.GroupBox
        Me.cmbShortTimLimitHex = New System.Windows.Forms.ComboBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.cmbShortTimLimit = New System.Windows.Forms.ComboBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.grpWDT = New System.Windows.Forms.GroupBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.cmbWDTHex = New System.Windows.Forms.ComboBox
        Me.cmbWDT = New System.Windows.Forms.ComboBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.grpWDEn = New System.Windows.Forms.GroupBox
        Me.cmbWDEnHex = New System.Windows.Forms.ComboBox
        Me.cmbWDEn = New System.Windows.Forms.ComboBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.pnlSR = New System.Windows.Forms.Panel
        Me.pnlSR3 = New System.Windows.Forms.Panel
        Me.grpSR3 = New System.Windows.Forms.GroupBox
        Me.chkCheckSLA = New System.Windows.Forms.CheckBox
        Me.chkSR3Read = New System.Windows.Forms.CheckBox
        Me.btnSR3Read = New System.Windows.Forms.Button
        Me.lnkSR3ReadHelp = New System.Windows.Forms.LinkLabel
        Me.lblSR3 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.lblSR3Read = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.pnlSR2 = New System.Windows.Forms.Panel
        Me.grpSR2 = New System.Windows.Forms.GroupBox
        Me.lblShortY = New System.Windows.Forms.Label
        Me.chkSR2Read = New System.Windows.Forms.CheckBox
        Me.btnSR2Read = New System.Windows.Forms.Button
        Me.lnkSR2ReadHelp = New System.Windows.Forms.LinkLabel
        Me.lblTSD = New System.Windows.Forms.Label
        Me.lblOVCYNB = New System.Windows.Forms.Label
        Me.lblOVCYNT = New System.Windows.Forms.Label
        Me.lblOVCYPB = New System.Windows.Forms.Label
        Me.lblOVCYPT = New System.Windows.Forms.Label
        Me.lblSR2Read = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.pnlSR1 = New System.Windows.Forms.Panel
        Me.grpSR1 = New System.Windows.Forms.GroupBox
        Me.lblShortX = New System.Windows.Forms.Label
        Me.lblCPFail2 = New System.Windows.Forms.Label
        Me.chkSR1Read = New System.Windows.Forms.CheckBox
        Me.btnSR1Read = New System.Windows.Forms.Button
        Me.lnkSR1ReadHelp = New System.Windows.Forms.LinkLabel
        Me.lblOVCXNB = New System.Windows.Forms.Label
        Me.lblOVCXNT = New System.Windows.Forms.Label
        Me.lblOVCXPB = New System.Windows.Forms.Label
        Me.lblOVCXPT = New System.Windows.Forms.Label
        Me.lblSR1Read = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.pnlSR0 = New System.Windows.Forms.Panel
        Me.grpSR0 = New System.Windows.Forms.GroupBox
        Me.lblTR = New System.Windows.Forms.Label
        Me.chkSR0Read = New System.Windows.Forms.CheckBox
        Me.lblSR0Read = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.lnkSR0ReadHelp = New System.Windows.Forms.LinkLabel
        Me.btnSR0Read = New System.Windows.Forms.Button
        Me.lblOpenY = New System.Windows.Forms.Label
        Me.lblOpenX = New System.Windows.Forms.Label
        Me.lblWD = New System.Windows.Forms.Label
        Me.lblCPFail = New System.Windows.Forms.Label
        Me.lblTW = New System.Windows.Forms.Label
        Me.pnlCR2 = New System.Windows.Forms.Panel
        Me.pnlCR2Read = New System.Windows.Forms.Panel
        Me.grpCR2Read = New System.Windows.Forms.GroupBox
        Me.lblSLAOFFHex = New System.Windows.Forms.Label
        Me.lblSLAOFF = New System.Windows.Forms.Label
        Me.lblSLAOFFText = New System.Windows.Forms.Label
        Me.lnkCR2ReadHelp = New System.Windows.Forms.LinkLabel
        Me.btnCR2Read = New System.Windows.Forms.Button
        Me.lblSLATHex = New System.Windows.Forms.Label
        Me.lblSLAT = New System.Windows.Forms.Label
        Me.lblSLAGHex = New System.Windows.Forms.Label
        Me.lblSLAG = New System.Windows.Forms.Label
        Me.lblSleepHex = New System.Windows.Forms.Label
        Me.lblSleep = New System.Windows.Forms.Label
        Me.lblMotEnHex = New System.Windows.Forms.Label
        Me.lblMotEn = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.lblCR2Read = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.pnlCR2Set = New System.Windows.Forms.Panel
        Me.grpCR2Set = New System.Windows.Forms.GroupBox
        Me.grpSLAOFF = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.cmbSLAOFFHex = New System.Windows.Forms.ComboBox
        Me.cmbSLAOFF = New System.Windows.Forms.ComboBox
        Me.lnkCR2SetHelp = New System.Windows.Forms.LinkLabel
        Me.btnCR2Set = New System.Windows.Forms.Button
        Me.grpSLAT = New System.Windows.Forms.GroupBox
        Me.cmbSLATHex = New System.Windows.Forms.ComboBox
        Me.cmbSLAT = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.grpSLAG = New System.Windows.Forms.GroupBox
        Me.lblMaxVBEMF = New System.Windows.Forms.Label
        Me.lblMaxVBEMFText = New System.Windows.Forms.Label
        Me.cmbSLAGHex = New System.Windows.Forms.ComboBox
        Me.cmbSLAG = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.grpSleep = New System.Windows.Forms.GroupBox
        Me.cmbSleepHex = New System.Windows.Forms.ComboBox
        Me.cmbSleep = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.grpMotEn = New System.Windows.Forms.GroupBox
        Me.cmbMotEnHex = New System.Windows.Forms.ComboBox
        Me.cmbMotEn = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.pnlCR1 = New System.Windows.Forms.Panel
        Me.pnlCR1Read = New System.Windows.Forms.Panel
        Me.grpCR1Read = New System.Windows.Forms.GroupBox
        Me.lblTopBotSwitchHex = New System.Windows.Forms.Label
        Me.lblTopBotSwitch = New System.Windows.Forms.Label
        Me.lblTopBotSwitchText = New System.Windows.Forms.Label
        Me.lblIOOutputHex = New System.Windows.Forms.Label
        Me.lblIOOutput = New System.Windows.Forms.Label
        Me.lblIOOutputText = New System.Windows.Forms.Label
        Me.lblSMPRHex = New System.Windows.Forms.Label
        Me.lblSMPR = New System.Windows.Forms.Label
        Me.lblSMPRText = New System.Windows.Forms.Label
        Me.lnkCR1ReadHelp = New System.Windows.Forms.LinkLabel
        Me.btnCR1Read = New System.Windows.Forms.Button
        Me.lblEMCHex = New System.Windows.Forms.Label
        Me.lblEMC = New System.Windows.Forms.Label
        Me.lblPWMJHex = New System.Windows.Forms.Label
        Me.lblPWMJ = New System.Windows.Forms.Label
        Me.lblPWMFHex = New System.Windows.Forms.Label
        Me.lblPWMF = New System.Windows.Forms.Label
        Me.lblNXTHex = New System.Windows.Forms.Label
        Me.lblNXT = New System.Windows.Forms.Label
        Me.lblDirHex = New System.Windows.Forms.Label
        Me.lblEMCText = New System.Windows.Forms.Label
        Me.lblPWMJText = New System.Windows.Forms.Label
        Me.lblPWMFText = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblCR1Read = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.pnlCR1Set = New System.Windows.Forms.Panel
        Me.grpCR1Set = New System.Windows.Forms.GroupBox
        Me.grpTopBotSwitch = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.cmbTopBotSwitchHex = New System.Windows.Forms.ComboBox
        Me.cmbTopBotSwitch = New System.Windows.Forms.ComboBox
        Me.grpERROD = New System.Windows.Forms.GroupBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.cmbIOOutputHex = New System.Windows.Forms.ComboBox
        Me.cmbIOOutput = New System.Windows.Forms.ComboBox
        Me.grpSMPR = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmbSMPRHex = New System.Windows.Forms.ComboBox
        Me.cmbSMPR = New System.Windows.Forms.ComboBox
        Me.lnkCR1SetHelp = New System.Windows.Forms.LinkLabel
        Me.btnCR1Set = New System.Windows.Forms.Button
        Me.grpEMC = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.cmbEMCHex = New System.Windows.Forms.ComboBox
        Me.cmbEMC = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.grpPWMJ = New System.Windows.Forms.GroupBox
        Me.cmbPWMJHex = New System.Windows.Forms.ComboBox
        Me.cmbPWMJ = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.grpPWMF = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.cmbPWMFHex = New System.Windows.Forms.ComboBox
        Me.cmbPWMF = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.grpSetNXT = New System.Windows.Forms.GroupBox
        Me.cmbNXTHex = New System.Windows.Forms.ComboBox
        Me.cmbNXT = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.grpSetDir = New System.Windows.Forms.GroupBox
        Me.cmbDirHex = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.pnlCR0 = New System.Windows.Forms.Panel
        Me.pnlCR0Read = New System.Windows.Forms.Panel
        Me.grpCR0Read = New System.Windows.Forms.GroupBox
        Me.lblPSGHex = New System.Windows.Forms.Label
        Me.lblPSG = New System.Windows.Forms.Label
        Me.lblPSGText = New System.Windows.Forms.Label
        Me.lblMinSLATimeHex = New System.Windows.Forms.Label
        Me.lblMinSLATime = New System.Windows.Forms.Label
        Me.lblMinSLATimeText = New System.Windows.Forms.Label
        Me.lnkCR0ReadHelp = New System.Windows.Forms.LinkLabel
        Me.btnCR0Read = New System.Windows.Forms.Button
        Me.lblCurrentHex = New System.Windows.Forms.Label
        Me.lblCurrent = New System.Windows.Forms.Label
        Me.lblCurrentText = New System.Windows.Forms.Label
        Me.lblSMHex = New System.Windows.Forms.Label
        Me.lblSM = New System.Windows.Forms.Label
        Me.lblSMText = New System.Windows.Forms.Label
        Me.lblCR0Read = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.pnlCR0Set = New System.Windows.Forms.Panel
        Me.grpCR0Set = New System.Windows.Forms.GroupBox
        Me.grpPSG = New System.Windows.Forms.GroupBox
        Me.cmbPSGHex = New System.Windows.Forms.ComboBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.cmbPSG = New System.Windows.Forms.ComboBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.grpZeroCurrent = New System.Windows.Forms.GroupBox
        Me.cmbMinSLATimeHex = New System.Windows.Forms.ComboBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.cmbMinSLATime = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.grpSetCurrent = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblRdsonBot = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblRdsonTop = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblCurRange = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbCurHex = New System.Windows.Forms.ComboBox
        Me.cmbCur = New System.Windows.Forms.ComboBox
        Me.grpSetSM = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbSM = New System.Windows.Forms.ComboBox
        Me.cmbSMHex = New System.Windows.Forms.ComboBox
        Me.lnkCR0SetHelp = New System.Windows.Forms.LinkLabel
        Me.btnCR0Set = New System.Windows.Forms.Button
        Me.PreDriver = New System.Windows.Forms.TabPage
        Me.pnlPWMCR = New System.Windows.Forms.Panel
        Me.pnlPWMCRRead = New System.Windows.Forms.Panel
        Me.grpPWMCRRead = New System.Windows.Forms.GroupBox
        Me.lnkPWMCRReadHelp = New System.Windows.Forms.LinkLabel
        Me.btnPWMCRRead = New System.Windows.Forms.Button
        Me.lblCompensationDelay = New System.Windows.Forms.Label
        Me.lblCompensationDelayHex = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.lblDC_MINEnHex = New System.Windows.Forms.Label
        Me.lblDC_MINEn = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.lblTopBottomEnHex = New System.Windows.Forms.Label
        Me.lblTopBottomEn = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.lblDC_MINHex = New System.Windows.Forms.Label
        Me.lblDC_MIN = New System.Windows.Forms.Label
        Me.lblRegulationModeHex = New System.Windows.Forms.Label
        Me.lblRegulationMode = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.lblPWMCRRead = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.pnlPWMCRSet = New System.Windows.Forms.Panel
        Me.grpPWMCRSet = New System.Windows.Forms.GroupBox
        Me.lnkPWMCRSetHelp = New System.Windows.Forms.LinkLabel
        Me.btnPWMCRSet = New System.Windows.Forms.Button
        Me.grpCompensationDelay = New System.Windows.Forms.GroupBox
        Me.Label130 = New System.Windows.Forms.Label
        Me.cmbCompensationDelayHex = New System.Windows.Forms.ComboBox
        Me.cmbCompensationDelay = New System.Windows.Forms.ComboBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.grpDC_MINEn = New System.Windows.Forms.GroupBox
        Me.cmbDC_MINEnHex = New System.Windows.Forms.ComboBox
        Me.cmbDC_MINEn = New System.Windows.Forms.ComboBox
        Me.Label128 = New System.Windows.Forms.Label
        Me.grpTopBottomEn = New System.Windows.Forms.GroupBox
        Me.cmbTopBottomEnHex = New System.Windows.Forms.ComboBox
        Me.cmbTopBottomEn = New System.Windows.Forms.ComboBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.grpDC_MIN = New System.Windows.Forms.GroupBox
        Me.cmbDC_MINHex = New System.Windows.Forms.ComboBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.cmbDC_MIN = New System.Windows.Forms.ComboBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.grpRegulationMode = New System.Windows.Forms.GroupBox
        Me.cmbRegulationModeHex = New System.Windows.Forms.ComboBox
        Me.cmbRegulationMode = New System.Windows.Forms.ComboBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.pnlPDRV7 = New System.Windows.Forms.Panel
        Me.pnlPDRV7Read = New System.Windows.Forms.Panel
        Me.grpPDRV7Read = New System.Windows.Forms.GroupBox
        Me.lnkPDRV7ReadHelp = New System.Windows.Forms.LinkLabel
        Me.btnPDRV7Read = New System.Windows.Forms.Button
        Me.lblBOT_t1_Hex = New System.Windows.Forms.Label
        Me.lblBOT_t1 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.lblTOP_t1_Hex = New System.Windows.Forms.Label
        Me.lblTOP_t1 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.lblPDRV7Read = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.pnlPDRV7Set = New System.Windows.Forms.Panel
        Me.grpPDRV7Set = New System.Windows.Forms.GroupBox
        Me.lnkPDRV7SetHelp = New System.Windows.Forms.LinkLabel
        Me.btnPDRV7Set = New System.Windows.Forms.Button
        Me.grpBot_t1 = New System.Windows.Forms.GroupBox
        Me.cmbBOT_t1_Hex = New System.Windows.Forms.ComboBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.cmbBOT_t1 = New System.Windows.Forms.ComboBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.grpTop_t1 = New System.Windows.Forms.GroupBox
        Me.cmbTOP_t1_Hex = New System.Windows.Forms.ComboBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.cmbTOP_t1 = New System.Windows.Forms.ComboBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.pnlPDRV6 = New System.Windows.Forms.Panel
        Me.pnlPDRV6Read = New System.Windows.Forms.Panel
        Me.grpPDRV6Read = New System.Windows.Forms.GroupBox
        Me.lnkPDRV6ReadHelp = New System.Windows.Forms.LinkLabel
        Me.btnPDRV6Read = New System.Windows.Forms.Button
        Me.lblBOT_toff_Hex = New System.Windows.Forms.Label
        Me.lblBOT_toff = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.lblTOP_toff_Hex = New System.Windows.Forms.Label
        Me.lblTOP_toff = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.lblPDRV6Read = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.pnlPDRV6Set = New System.Windows.Forms.Panel
        Me.grpPDRV6Set = New System.Windows.Forms.GroupBox
        Me.lnkPDRV6SetHelp = New System.Windows.Forms.LinkLabel
        Me.btnPDRV6Set = New System.Windows.Forms.Button
        Me.grpBot_Tout2 = New System.Windows.Forms.GroupBox
        Me.cmbBOT_toff_Hex = New System.Windows.Forms.ComboBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.cmbBOT_toff = New System.Windows.Forms.ComboBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.grpTop_Tout2 = New System.Windows.Forms.GroupBox
        Me.cmbTOP_toff_Hex = New System.Windows.Forms.ComboBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.cmbTOP_toff = New System.Windows.Forms.ComboBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.pnlPDRV5 = New System.Windows.Forms.Panel
        Me.pnlPDRV5Read = New System.Windows.Forms.Panel
        Me.grpPDRV5Read = New System.Windows.Forms.GroupBox
        Me.lnkPDRV5ReadHelp = New System.Windows.Forms.LinkLabel
        Me.btnPDRV5Read = New System.Windows.Forms.Button
        Me.lblBOT_t2_Hex = New System.Windows.Forms.Label
        Me.lblBOT_t2 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.lblTOP_t2_Hex = New System.Windows.Forms.Label
        Me.lblTOP_t2 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.lblPDRV5Read = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.pnlPDRV5Set = New System.Windows.Forms.Panel
        Me.grpPDRV5Set = New System.Windows.Forms.GroupBox
        Me.lnkPDRV5SetHelp = New System.Windows.Forms.LinkLabel
        Me.btnPDRV5Set = New System.Windows.Forms.Button
        Me.grpBot_Tout1 = New System.Windows.Forms.GroupBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.cmbBOT_t2_Hex = New System.Windows.Forms.ComboBox
        Me.cmbBOT_t2 = New System.Windows.Forms.ComboBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.grpTop_Tout1 = New System.Windows.Forms.GroupBox
        Me.cmbTOP_t2_Hex = New System.Windows.Forms.ComboBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.cmbTOP_t2 = New System.Windows.Forms.ComboBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.pnlPDRV4 = New System.Windows.Forms.Panel
        Me.pnlPDRV4Read = New System.Windows.Forms.Panel
        Me.grpPDRV4Read = New System.Windows.Forms.GroupBox
        Me.lnkPDRV4ReadHelp = New System.Windows.Forms.LinkLabel
        Me.btnPDRV4Read = New System.Windows.Forms.Button
        Me.lblBOT_IOFF_Hex = New System.Windows.Forms.Label
        Me.lblBOT_IOFF = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.lblTOP_IOFF_Hex = New System.Windows.Forms.Label
        Me.lblTOP_IOFF = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.lblPDRV4Read = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.pnlPDRV4Set = New System.Windows.Forms.Panel
        Me.grpPDRV4Set = New System.Windows.Forms.GroupBox
        Me.grpBot_IDAC_Off_Fast = New System.Windows.Forms.GroupBox
        Me.cmbBOT_IOFF = New System.Windows.Forms.ComboBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.cmbBOT_IOFF_Hex = New System.Windows.Forms.ComboBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.lnkPDRV4SetHelp = New System.Windows.Forms.LinkLabel
        Me.btnPDRV4Set = New System.Windows.Forms.Button
        Me.grpTop_IDAC_Off_Fast = New System.Windows.Forms.GroupBox
        Me.cmbTOP_IOFF_Hex = New System.Windows.Forms.ComboBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.cmbTOP_IOFF = New System.Windows.Forms.ComboBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.pnlPDRV3 = New System.Windows.Forms.Panel
        Me.pnlPDRV3Read = New System.Windows.Forms.Panel
        Me.grpPDRV3Read = New System.Windows.Forms.GroupBox
        Me.lnkPDRV3ReadHelp = New System.Windows.Forms.LinkLabel
        Me.btnPDRV3Read = New System.Windows.Forms.Button
        Me.lblBOT_ION2_Lsb_Hex = New System.Windows.Forms.Label
        Me.lblBOT_ION2_Lsb = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.lblBOT_ION2_Msb_Hex = New System.Windows.Forms.Label
        Me.lblBOT_ION2_Msb = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.lblBOT_ION2 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.lblPDRV3Read = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.pnlPDRV3Set = New System.Windows.Forms.Panel
        Me.grpPDRV3Set = New System.Windows.Forms.GroupBox
        Me.lnkPDRV3SetHelp = New System.Windows.Forms.LinkLabel
        Me.btnPDRV3Set = New System.Windows.Forms.Button
        Me.grpPDRV3 = New System.Windows.Forms.GroupBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.cmbBOT_ION2_Lsb_Hex = New System.Windows.Forms.ComboBox
        Me.cmbBOT_ION2_Lsb = New System.Windows.Forms.ComboBox
        Me.cmbBOT_ION2_Msb_Hex = New System.Windows.Forms.ComboBox
        Me.cmbBOT_ION2_Msb = New System.Windows.Forms.ComboBox
        Me.cmbBOT_ION2 = New System.Windows.Forms.ComboBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.pnlPDRV2 = New System.Windows.Forms.Panel
        Me.pnlPDRV2Read = New System.Windows.Forms.Panel
        Me.grpPDRV2Read = New System.Windows.Forms.GroupBox
        Me.lnkPDRV2ReadHelp = New System.Windows.Forms.LinkLabel
        Me.btnPDRV2Read = New System.Windows.Forms.Button
        Me.lblBOT_ION1_Lsb_Hex = New System.Windows.Forms.Label
        Me.lblBOT_ION1_Lsb = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.lblBOT_ION1_Msb_Hex = New System.Windows.Forms.Label
        Me.lblBOT_ION1_Msb = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.lblBOT_ION1 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.lblPDRV2Read = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.pnlPDRV2Set = New System.Windows.Forms.Panel
        Me.grpPDRV2Set = New System.Windows.Forms.GroupBox
        Me.lnkPDRV2SetHelp = New System.Windows.Forms.LinkLabel
        Me.btnPDRV2Set = New System.Windows.Forms.Button
        Me.grpPDRV2 = New System.Windows.Forms.GroupBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.cmbBOT_ION1_Lsb_Hex = New System.Windows.Forms.ComboBox
        Me.cmbBOT_ION1_Lsb = New System.Windows.Forms.ComboBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.cmbBOT_ION1_Msb_Hex = New System.Windows.Forms.ComboBox
        Me.cmbBOT_ION1_Msb = New System.Windows.Forms.ComboBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.cmbBOT_ION1 = New System.Windows.Forms.ComboBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.pnlPDRV1 = New System.Windows.Forms.Panel
        Me.pnlPDRV1Read = New System.Windows.Forms.Panel
        Me.grpPDRV1Read = New System.Windows.Forms.GroupBox
        Me.lnkPDRV1ReadHelp = New System.Windows.Forms.LinkLabel
        Me.btnPDRV1Read = New System.Windows.Forms.Button
        Me.lblTOP_ION2_Lsb_Hex = New System.Windows.Forms.Label
        Me.lblTOP_ION2_Lsb = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.lblTOP_ION2_Msb_Hex = New System.Windows.Forms.Label
        Me.lblTOP_ION2_Msb = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.lblTOP_ION2 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.lblPDRV1Read = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.pnlPDRV1Set = New System.Windows.Forms.Panel
        Me.grpPDRV1Set = New System.Windows.Forms.GroupBox
        Me.lnkPDRV1SetHelp = New System.Windows.Forms.LinkLabel
        Me.btnPDRV1Set = New System.Windows.Forms.Button
        Me.grpPDRV1 = New System.Windows.Forms.GroupBox
        Me.cmbTOP_ION2_Lsb_Hex = New System.Windows.Forms.ComboBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.cmbTOP_ION2_Lsb = New System.Windows.Forms.ComboBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.cmbTOP_ION2_Msb_Hex = New System.Windows.Forms.ComboBox
        Me.cmbTOP_ION2_Msb = New System.Windows.Forms.ComboBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.cmbTOP_ION2 = New System.Windows.Forms.ComboBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.pnlPDRV0 = New System.Windows.Forms.Panel
        Me.pnlPDRV0Read = New System.Windows.Forms.Panel
        Me.grpPDRV0Read = New System.Windows.Forms.GroupBox
        Me.lnkPDRV0ReadHelp = New System.Windows.Forms.LinkLabel
        Me.btnPDRV0Read = New System.Windows.Forms.Button
        Me.lblTOP_ION1_Lsb_Hex = New System.Windows.Forms.Label
        Me.lblTOP_ION1_Lsb = New System.Windows.Forms.Label
        Me.lblTOP_ION1_Msb_Hex = New System.Windows.Forms.Label
        Me.lblTOP_ION1_Msb = New System.Windows.Forms.Label
        Me.lblTOP_ION1 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.lblPDRV0Read = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.pnlPDRV0Set = New System.Windows.Forms.Panel
        Me.grpPDRV0Set = New System.Windows.Forms.GroupBox
        Me.lnkSetPDRV0Help = New System.Windows.Forms.LinkLabel
        Me.btnSetPDRV0 = New System.Windows.Forms.Button
        Me.grpPDRV0 = New System.Windows.Forms.GroupBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.cmbTOP_ION1_Lsb_Hex = New System.Windows.Forms.ComboBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.cmbTOP_ION1_Lsb = New System.Windows.Forms.ComboBox
        Me.cmbTOP_ION1_Msb_Hex = New System.Windows.Forms.ComboBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.cmbTOP_ION1_Msb = New System.Windows.Forms.ComboBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.cmbTOP_ION1 = New System.Windows.Forms.ComboBox
        Me.OTPRegisters = New System.Windows.Forms.TabPage
        Me.grpReadOTP_500 = New System.Windows.Forms.GroupBox
        Me.lnkReadOTPHelp_500 = New System.Windows.Forms.LinkLabel
        Me.btnReadOTP_500 = New System.Windows.Forms.Button
        Me.lblLock_500 = New System.Windows.Forms.Label
        Me.lblBG_500 = New System.Windows.Forms.Label
        Me.lblOTPTSD_500 = New System.Windows.Forms.Label
        Me.lblVregEN_500 = New System.Windows.Forms.Label
        Me.lblIREF_500 = New System.Windows.Forms.Label
        Me.lblOSC_500 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.lblOTPDataRegister2_500 = New System.Windows.Forms.Label
        Me.lblOTPDataRegister1_500 = New System.Windows.Forms.Label
        Me.lblOTPDataRegister0_500 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.grpLoadOTP_500 = New System.Windows.Forms.GroupBox
        Me.lnkZapOTPHelp_500 = New System.Windows.Forms.LinkLabel
        Me.lnkLoadOTPHelp_500 = New System.Windows.Forms.LinkLabel
        Me.btnZapOTP_500 = New System.Windows.Forms.Button
        Me.btnLoadOTD_500 = New System.Windows.Forms.Button
        Me.cmbLOCK_500 = New System.Windows.Forms.ComboBox
        Me.cmbBG_500 = New System.Windows.Forms.ComboBox
        Me.cmbTSD_500 = New System.Windows.Forms.ComboBox
        Me.cmbVREGEN_500 = New System.Windows.Forms.ComboBox
        Me.cmbIREF_500 = New System.Windows.Forms.ComboBox
        Me.cmbOSC_500 = New System.Windows.Forms.ComboBox
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.grpReadOTP_400 = New System.Windows.Forms.GroupBox
        Me.lnkReadOTPHelp_400 = New System.Windows.Forms.LinkLabel
        Me.btnReadOTP_400 = New System.Windows.Forms.Button
        Me.lblLOCKBT_400 = New System.Windows.Forms.Label
        Me.lblVREG_400 = New System.Windows.Forms.Label
        Me.lblBG_400 = New System.Windows.Forms.Label
        Me.lblTSDOTP_400 = New System.Windows.Forms.Label
        Me.lblOSC_400 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.lblOTPDataRegister2_400 = New System.Windows.Forms.Label
        Me.lblOTPDataRegister1_400 = New System.Windows.Forms.Label
        Me.lblOTPDataRegister0_400 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.grpLoadOTP_400 = New System.Windows.Forms.GroupBox
        Me.lnkZapOTPHelp_400 = New System.Windows.Forms.LinkLabel
        Me.lnkLoadOTPHelp_400 = New System.Windows.Forms.LinkLabel
        Me.btnZapOTP_400 = New System.Windows.Forms.Button
        Me.btnLoadOTP_400 = New System.Windows.Forms.Button
        Me.cmbLOCKBT_400 = New System.Windows.Forms.ComboBox
        Me.cmbVREG_400 = New System.Windows.Forms.ComboBox
        Me.cmbBG_400 = New System.Windows.Forms.ComboBox
        Me.cmbTSD_400 = New System.Windows.Forms.ComboBox
        Me.cmbOSC_400 = New System.Windows.Forms.ComboBox
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.History = New System.Windows.Forms.TabPage
        Me.lnkHistoryHelp = New System.Windows.Forms.LinkLabel
        Me.lstSPIHistory = New System.Windows.Forms.ListBox
        Me.cmsHistory = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmsHistory_Open = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsHistory_SaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.cmsHistory_Copy = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.cmsHistory_Clear = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.cmsHistory_Print = New System.Windows.Forms.ToolStripMenuItem
        Me.Master = New System.Windows.Forms.TabPage
        Me.pnlMasterSPI_Panel4 = New System.Windows.Forms.Panel
        Me.txtSPIDataReceived = New System.Windows.Forms.TextBox
        Me.cmsMaster = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmsMaster_Open = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsMaster_SaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.UndoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.cmsMaster_Copy = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.cmsMaster_Locate = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.cmsMaster_Clear = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.cmsMaster_Print = New System.Windows.Forms.ToolStripMenuItem
        Me.pnlMasterSPI_Panel3 = New System.Windows.Forms.Panel
        Me.lblLoadedMaster = New System.Windows.Forms.Label
        Me.btnSendSPIData = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.lnkMasterHelp = New System.Windows.Forms.LinkLabel
        Me.pnlMasterSPI_Panel2 = New System.Windows.Forms.Panel
        Me.txtSPIDataToSend = New System.Windows.Forms.TextBox
        Me.pnlMasterSPI_Panel1 = New System.Windows.Forms.Panel
        Me.Label39 = New System.Windows.Forms.Label
        Me.Scripting = New System.Windows.Forms.TabPage
        Me.pnlScriptingText = New System.Windows.Forms.Panel
        Me.splScript = New System.Windows.Forms.SplitContainer
        Me.txtScript = New System.Windows.Forms.TextBox
        Me.cmsScripting = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmsScripting_Open = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsScripting_SaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.cmsScripting_Undo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.cmsScripting_Copy = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.cmsScripting_Print = New System.Windows.Forms.ToolStripMenuItem
        Me.lvwErrors = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.pnlScriptingButtons = New System.Windows.Forms.Panel
        Me.lnkMotorDriverCommands = New System.Windows.Forms.LinkLabel
        Me.btnRecordScript = New System.Windows.Forms.Button
        Me.lblLoadedScript = New System.Windows.Forms.Label
        Me.lblErrorScriptTab = New System.Windows.Forms.Label
        Me.btnScriptStop = New System.Windows.Forms.Button
        Me.lnkScriptingHelp = New System.Windows.Forms.LinkLabel
        Me.btnScriptRun = New System.Windows.Forms.Button
        Me.cmsHistoryOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsHistorySave = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsHistoryCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsHistoryClear = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsHistoryPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsMasterOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsMasterSave = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsMasterCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsMasterLocate = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsMasterClear = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsMasterPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsScriptingOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsScriptingSave = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsScriptingCopy1 = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsScriptingCopy = New System.Windows.Forms.ToolStripSeparator
        Me.cmsScriptingPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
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
        Me.Datasheet_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.Schematics_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Motherboard_Sch_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Daughterboard_Sch_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BOMlist_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Motherboard_BOM_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Daughterboard_BOM_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GerberFiles_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Daughterboard_Gerber_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Daughterboard_Heatsink_Gerber_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.OnlineInfo_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IntranetINDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndustrialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AutomotiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HowDoIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FAQToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.SystemInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ContactInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ReleaseNotes_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tlpCR0 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpHistory = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.tlpCR1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpCR2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpSR0 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tmrRefreshSR = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCheckboxRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.tlpWR = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpSR1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpSR2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpSR3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpMaster = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpScripting = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblScriptRecording = New System.Windows.Forms.Label
        Me.tmrSR2ReadOut = New System.Windows.Forms.Timer(Me.components)
        Me.pnlTopMenu = New System.Windows.Forms.Panel
        Me.pnlTabControl = New System.Windows.Forms.Panel
        Me.tlpCR3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tmrStrobeC = New System.Windows.Forms.Timer(Me.components)
        Me.tmrRecordScript = New System.Windows.Forms.Timer(Me.components)
        Me.tlpPDRV0 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpPDRV1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpPDRV2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpPDRV3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpPDRV4 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpPDRV5 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpPDRV6 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tlpPDRV7 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tbcSPI_Pro.SuspendLayout()
        Me.SPI_Registers.SuspendLayout()
        Me.pnlCR3.SuspendLayout()
        Me.pnlCR3Read.SuspendLayout()
        Me.grpCR3Read.SuspendLayout()
        Me.pnlCR3Set.SuspendLayout()
        Me.grpCR3Set.SuspendLayout()
        Me.grpStrobeE.SuspendLayout()
        Me.grpStrobeC.SuspendLayout()
        Me.grpStrobeB.SuspendLayout()
        Me.grpModeControl.SuspendLayout()
        Me.pnlWR.SuspendLayout()
        Me.pnlWRRead.SuspendLayout()
        Me.grpWRRead.SuspendLayout()
        Me.pnlWRSet.SuspendLayout()
        Me.grpWRSet.SuspendLayout()
        Me.grpShortTimLimit.SuspendLayout()
        Me.grpWDT.SuspendLayout()
        Me.grpWDEn.SuspendLayout()
        Me.pnlSR.SuspendLayout()
        Me.pnlSR3.SuspendLayout()
        Me.grpSR3.SuspendLayout()
        Me.pnlSR2.SuspendLayout()
        Me.grpSR2.SuspendLayout()
        Me.pnlSR1.SuspendLayout()
        Me.grpSR1.SuspendLayout()
        Me.pnlSR0.SuspendLayout()
        Me.grpSR0.SuspendLayout()
        Me.pnlCR2.SuspendLayout()
        Me.pnlCR2Read.SuspendLayout()
        Me.grpCR2Read.SuspendLayout()
        Me.pnlCR2Set.SuspendLayout()
        Me.grpCR2Set.SuspendLayout()
        Me.grpSLAOFF.SuspendLayout()
        Me.grpSLAT.SuspendLayout()
        Me.grpSLAG.SuspendLayout()
        Me.grpSleep.SuspendLayout()
        Me.grpMotEn.SuspendLayout()
        Me.pnlCR1.SuspendLayout()
        Me.pnlCR1Read.SuspendLayout()
        Me.grpCR1Read.SuspendLayout()
        Me.pnlCR1Set.SuspendLayout()
        Me.grpCR1Set.SuspendLayout()
        Me.grpTopBotSwitch.SuspendLayout()
        Me.grpERROD.SuspendLayout()
        Me.grpSMPR.SuspendLayout()
        Me.grpEMC.SuspendLayout()
        Me.grpPWMJ.SuspendLayout()
        Me.grpPWMF.SuspendLayout()
        Me.grpSetNXT.SuspendLayout()
        Me.grpSetDir.SuspendLayout()
        Me.pnlCR0.SuspendLayout()
        Me.pnlCR0Read.SuspendLayout()
        Me.grpCR0Read.SuspendLayout()
        Me.pnlCR0Set.SuspendLayout()
        Me.grpCR0Set.SuspendLayout()
        Me.grpPSG.SuspendLayout()
        Me.grpZeroCurrent.SuspendLayout()
        Me.grpSetCurrent.SuspendLayout()
        Me.grpSetSM.SuspendLayout()
        Me.PreDriver.SuspendLayout()
        Me.pnlPWMCR.SuspendLayout()
        Me.pnlPWMCRRead.SuspendLayout()
        Me.grpPWMCRRead.SuspendLayout()
        Me.pnlPWMCRSet.SuspendLayout()
        Me.grpPWMCRSet.SuspendLayout()
        Me.grpCompensationDelay.SuspendLayout()
        Me.grpDC_MINEn.SuspendLayout()
        Me.grpTopBottomEn.SuspendLayout()
        Me.grpDC_MIN.SuspendLayout()
        Me.grpRegulationMode.SuspendLayout()
        Me.pnlPDRV7.SuspendLayout()
        Me.pnlPDRV7Read.SuspendLayout()
        Me.grpPDRV7Read.SuspendLayout()
        Me.pnlPDRV7Set.SuspendLayout()
        Me.grpPDRV7Set.SuspendLayout()
        Me.grpBot_t1.SuspendLayout()
        Me.grpTop_t1.SuspendLayout()
        Me.pnlPDRV6.SuspendLayout()
        Me.pnlPDRV6Read.SuspendLayout()
        Me.grpPDRV6Read.SuspendLayout()
        Me.pnlPDRV6Set.SuspendLayout()
        Me.grpPDRV6Set.SuspendLayout()
        Me.grpBot_Tout2.SuspendLayout()
        Me.grpTop_Tout2.SuspendLayout()
        Me.pnlPDRV5.SuspendLayout()
        Me.pnlPDRV5Read.SuspendLayout()
        Me.grpPDRV5Read.SuspendLayout()
        Me.pnlPDRV5Set.SuspendLayout()
        Me.grpPDRV5Set.SuspendLayout()
        Me.grpBot_Tout1.SuspendLayout()
        Me.grpTop_Tout1.SuspendLayout()
        Me.pnlPDRV4.SuspendLayout()
        Me.pnlPDRV4Read.SuspendLayout()
        Me.grpPDRV4Read.SuspendLayout()
        Me.pnlPDRV4Set.SuspendLayout()
        Me.grpPDRV4Set.SuspendLayout()
        Me.grpBot_IDAC_Off_Fast.SuspendLayout()
        Me.grpTop_IDAC_Off_Fast.SuspendLayout()
        Me.pnlPDRV3.SuspendLayout()
        Me.pnlPDRV3Read.SuspendLayout()
        Me.grpPDRV3Read.SuspendLayout()
        Me.pnlPDRV3Set.SuspendLayout()
        Me.grpPDRV3Set.SuspendLayout()
        Me.grpPDRV3.SuspendLayout()
        Me.pnlPDRV2.SuspendLayout()
        Me.pnlPDRV2Read.SuspendLayout()
        Me.grpPDRV2Read.SuspendLayout()
        Me.pnlPDRV2Set.SuspendLayout()
        Me.grpPDRV2Set.SuspendLayout()
        Me.grpPDRV2.SuspendLayout()
        Me.pnlPDRV1.SuspendLayout()
        Me.pnlPDRV1Read.SuspendLayout()
        Me.grpPDRV1Read.SuspendLayout()
        Me.pnlPDRV1Set.SuspendLayout()
        Me.grpPDRV1Set.SuspendLayout()
        Me.grpPDRV1.SuspendLayout()
        Me.pnlPDRV0.SuspendLayout()
        Me.pnlPDRV0Read.SuspendLayout()
        Me.grpPDRV0Read.SuspendLayout()
        Me.pnlPDRV0Set.SuspendLayout()
        Me.grpPDRV0Set.SuspendLayout()
        Me.grpPDRV0.SuspendLayout()
        Me.OTPRegisters.SuspendLayout()
        Me.grpReadOTP_500.SuspendLayout()
        Me.grpLoadOTP_500.SuspendLayout()
        Me.grpReadOTP_400.SuspendLayout()
        Me.grpLoadOTP_400.SuspendLayout()
        Me.History.SuspendLayout()
        Me.cmsHistory.SuspendLayout()
        Me.Master.SuspendLayout()
        Me.pnlMasterSPI_Panel4.SuspendLayout()
        Me.cmsMaster.SuspendLayout()
        Me.pnlMasterSPI_Panel3.SuspendLayout()
        Me.pnlMasterSPI_Panel2.SuspendLayout()
        Me.pnlMasterSPI_Panel1.SuspendLayout()
        Me.Scripting.SuspendLayout()
        Me.pnlScriptingText.SuspendLayout()
        Me.splScript.Panel1.SuspendLayout()
        Me.splScript.Panel2.SuspendLayout()
        Me.splScript.SuspendLayout()
        Me.cmsScripting.SuspendLayout()
        Me.pnlScriptingButtons.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.pnlTopMenu.SuspendLayout()
        Me.pnlTabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbcSPI_Pro
        '
        Me.tbcSPI_Pro.Controls.Add(Me.SPI_Registers)
        Me.tbcSPI_Pro.Controls.Add(Me.PreDriver)
        Me.tbcSPI_Pro.Controls.Add(Me.OTPRegisters)
        Me.tbcSPI_Pro.Controls.Add(Me.History)
        Me.tbcSPI_Pro.Controls.Add(Me.Master)
        Me.tbcSPI_Pro.Controls.Add(Me.Scripting)
        Me.tbcSPI_Pro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcSPI_Pro.HotTrack = True
        Me.tbcSPI_Pro.ItemSize = New System.Drawing.Size(76, 18)
        Me.tbcSPI_Pro.Location = New System.Drawing.Point(0, 0)
        Me.tbcSPI_Pro.Name = "tbcSPI_Pro"
        Me.tbcSPI_Pro.SelectedIndex = 0
        Me.tbcSPI_Pro.ShowToolTips = True
        Me.tbcSPI_Pro.Size = New System.Drawing.Size(737, 419)
        Me.tbcSPI_Pro.TabIndex = 0
        '
        'SPI_Registers
        '
        Me.SPI_Registers.AutoScroll = True
        Me.SPI_Registers.AutoScrollMargin = New System.Drawing.Size(5, 0)
        Me.SPI_Registers.Controls.Add(Me.pnlCR3)
        Me.SPI_Registers.Controls.Add(Me.pnlWR)
        Me.SPI_Registers.Controls.Add(Me.pnlSR)
        Me.SPI_Registers.Controls.Add(Me.pnlCR2)
        Me.SPI_Registers.Controls.Add(Me.pnlCR1)
        Me.SPI_Registers.Controls.Add(Me.pnlCR0)
        Me.SPI_Registers.Location = New System.Drawing.Point(4, 22)
        Me.SPI_Registers.Name = "SPI_Registers"
        Me.SPI_Registers.Padding = New System.Windows.Forms.Padding(3)
        Me.SPI_Registers.Size = New System.Drawing.Size(729, 393)
        Me.SPI_Registers.TabIndex = 0
        Me.SPI_Registers.Text = "General Registers"
        Me.SPI_Registers.ToolTipText = "Use this tab to set the general SPI registers"
        Me.SPI_Registers.UseVisualStyleBackColor = True
        '
        'pnlCR3
        '
        Me.pnlCR3.Controls.Add(Me.pnlCR3Read)
        Me.pnlCR3.Controls.Add(Me.Panel18)
        Me.pnlCR3.Controls.Add(Me.pnlCR3Set)
        Me.pnlCR3.Location = New System.Drawing.Point(975, 3)
        Me.pnlCR3.Name = "pnlCR3"
        Me.pnlCR3.Size = New System.Drawing.Size(237, 992)
        Me.pnlCR3.TabIndex = 5
        '
        'pnlCR3Read
        '
        Me.pnlCR3Read.Controls.Add(Me.grpCR3Read)
        Me.pnlCR3Read.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCR3Read.Location = New System.Drawing.Point(0, 651)
        Me.pnlCR3Read.Name = "pnlCR3Read"
        Me.pnlCR3Read.Size = New System.Drawing.Size(237, 202)
        Me.pnlCR3Read.TabIndex = 2
        '
        'grpCR3Read
        '
        Me.grpCR3Read.Controls.Add(Me.lnkCR3ReadHelp)
        Me.grpCR3Read.Controls.Add(Me.btnCR3Read)
        Me.grpCR3Read.Controls.Add(Me.lblStrobeEHex)
        Me.grpCR3Read.Controls.Add(Me.lblStrobeE)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
    End Sub

#End Region

End Class
