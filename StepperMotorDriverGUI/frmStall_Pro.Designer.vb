Imports System.Windows.Forms.Control

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStall_Pro
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStall_Pro))
        Me.pnlConfigParam = New System.Windows.Forms.Panel
        Me.grpBEMFSettings = New System.Windows.Forms.GroupBox
        Me.nudADCSMPCNT = New System.Windows.Forms.NumericUpDown
        Me.lblADCSMPCNT = New System.Windows.Forms.Label
        Me.nudADCSMPDLY = New System.Windows.Forms.NumericUpDown
        Me.lblADCSMPDLYUnit = New System.Windows.Forms.Label
        Me.lblADCSMPDLY = New System.Windows.Forms.Label
        Me.nudADCTRDLY = New System.Windows.Forms.NumericUpDown
        Me.lblADCTRDLYUnit = New System.Windows.Forms.Label
        Me.lblADCTRDLY = New System.Windows.Forms.Label
        Me.nudADCSUDLY = New System.Windows.Forms.NumericUpDown
        Me.lblADCSUDLYUnit = New System.Windows.Forms.Label
        Me.lblADCSUDLY = New System.Windows.Forms.Label
        Me.grpMotorParam = New System.Windows.Forms.GroupBox
        Me.nudInom = New System.Windows.Forms.NumericUpDown
        Me.lblSteps = New System.Windows.Forms.Label
        Me.lblInomUnit = New System.Windows.Forms.Label
        Me.nudSteps = New System.Windows.Forms.NumericUpDown
        Me.lblInom = New System.Windows.Forms.Label
        Me.cmbSteps = New System.Windows.Forms.ComboBox
        Me.nudTnom = New System.Windows.Forms.NumericUpDown
        Me.lblTnom = New System.Windows.Forms.Label
        Me.lblTnomUnit = New System.Windows.Forms.Label
        Me.grpConfigParam = New System.Windows.Forms.GroupBox
        Me.nudVmax = New System.Windows.Forms.NumericUpDown
        Me.cmbVmax = New System.Windows.Forms.ComboBox
        Me.lblVmax = New System.Windows.Forms.Label
        Me.rdbDir0 = New System.Windows.Forms.RadioButton
        Me.rdbPWMFDouble = New System.Windows.Forms.RadioButton
        Me.lblDir = New System.Windows.Forms.Label
        Me.rdbDir1 = New System.Windows.Forms.RadioButton
        Me.lblSteppingMode = New System.Windows.Forms.Label
        Me.lblPWMF = New System.Windows.Forms.Label
        Me.rdbPWMFSingle = New System.Windows.Forms.RadioButton
        Me.cmbSteppingMode = New System.Windows.Forms.ComboBox
        Me.lblCoilCurrent = New System.Windows.Forms.Label
        Me.cmbCoilCurrent = New System.Windows.Forms.ComboBox
        Me.lblCoilCurrentUnit = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DocumentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MotherboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DaughterboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.OlimexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContactInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ReleaseNotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.wbbHelp = New System.Windows.Forms.WebBrowser
        Me.pnlConfigParam.SuspendLayout()
        Me.grpBEMFSettings.SuspendLayout()
        CType(Me.nudADCSMPCNT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudADCSMPDLY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudADCTRDLY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudADCSUDLY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMotorParam.SuspendLayout()
        CType(Me.nudInom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSteps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTnom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpConfigParam.SuspendLayout()
        CType(Me.nudVmax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlConfigParam
        '
        Me.pnlConfigParam.Controls.Add(Me.grpBEMFSettings)
        Me.pnlConfigParam.Controls.Add(Me.grpMotorParam)
        Me.pnlConfigParam.Controls.Add(Me.grpConfigParam)
        Me.pnlConfigParam.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlConfigParam.Location = New System.Drawing.Point(0, 24)
        Me.pnlConfigParam.Name = "pnlConfigParam"
        Me.pnlConfigParam.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.pnlConfigParam.Size = New System.Drawing.Size(256, 470)
        Me.pnlConfigParam.TabIndex = 0
        '
        'grpBEMFSettings
        '
        Me.grpBEMFSettings.Controls.Add(Me.nudADCSMPCNT)
        Me.grpBEMFSettings.Controls.Add(Me.lblADCSMPCNT)
        Me.grpBEMFSettings.Controls.Add(Me.nudADCSMPDLY)
        Me.grpBEMFSettings.Controls.Add(Me.lblADCSMPDLYUnit)
        Me.grpBEMFSettings.Controls.Add(Me.lblADCSMPDLY)
        Me.grpBEMFSettings.Controls.Add(Me.nudADCTRDLY)
        Me.grpBEMFSettings.Controls.Add(Me.lblADCTRDLYUnit)
        Me.grpBEMFSettings.Controls.Add(Me.lblADCTRDLY)
        Me.grpBEMFSettings.Controls.Add(Me.nudADCSUDLY)
        Me.grpBEMFSettings.Controls.Add(Me.lblADCSUDLYUnit)
        Me.grpBEMFSettings.Controls.Add(Me.lblADCSUDLY)
        Me.grpBEMFSettings.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpBEMFSettings.Location = New System.Drawing.Point(5, 247)
        Me.grpBEMFSettings.Name = "grpBEMFSettings"
        Me.grpBEMFSettings.Size = New System.Drawing.Size(251, 135)
        Me.grpBEMFSettings.TabIndex = 2
        Me.grpBEMFSettings.TabStop = False
        Me.grpBEMFSettings.Text = "Configure BEMF Parameters"
        '
        'nudADCSMPCNT
        '
        Me.nudADCSMPCNT.Location = New System.Drawing.Point(119, 97)
        Me.nudADCSMPCNT.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudADCSMPCNT.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudADCSMPCNT.Name = "nudADCSMPCNT"
        Me.nudADCSMPCNT.Size = New System.Drawing.Size(55, 20)
        Me.nudADCSMPCNT.TabIndex = 11
        Me.nudADCSMPCNT.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblADCSMPCNT
        '
        Me.lblADCSMPCNT.AutoSize = True
        Me.lblADCSMPCNT.Location = New System.Drawing.Point(37, 99)
        Me.lblADCSMPCNT.Name = "lblADCSMPCNT"
        Me.lblADCSMPCNT.Size = New System.Drawing.Size(76, 13)
        Me.lblADCSMPCNT.TabIndex = 9
        Me.lblADCSMPCNT.Text = "Sample Count:"
        '
        'nudADCSMPDLY
        '
        Me.nudADCSMPDLY.Enabled = False
        Me.nudADCSMPDLY.Location = New System.Drawing.Point(119, 71)
        Me.nudADCSMPDLY.Maximum = New Decimal(New Integer() {16000, 0, 0, 0})
        Me.nudADCSMPDLY.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudADCSMPDLY.Name = "nudADCSMPDLY"
        Me.nudADCSMPDLY.Size = New System.Drawing.Size(55, 20)
        Me.nudADCSMPDLY.TabIndex = 8
        Me.nudADCSMPDLY.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'lblADCSMPDLYUnit
        '
        Me.lblADCSMPDLYUnit.AutoSize = True
        Me.lblADCSMPDLYUnit.Location = New System.Drawing.Point(180, 73)
        Me.lblADCSMPDLYUnit.Name = "lblADCSMPDLYUnit"
        Me.lblADCSMPDLYUnit.Size = New System.Drawing.Size(18, 13)
        Me.lblADCSMPDLYUnit.TabIndex = 7
        Me.lblADCSMPDLYUnit.Text = "us"
        '
        'lblADCSMPDLY
        '
        Me.lblADCSMPDLY.AutoSize = True
        Me.lblADCSMPDLY.Location = New System.Drawing.Point(30, 73)
        Me.lblADCSMPDLY.Name = "lblADCSMPDLY"
        Me.lblADCSMPDLY.Size = New System.Drawing.Size(83, 13)
        Me.lblADCSMPDLY.TabIndex = 6
        Me.lblADCSMPDLY.Text = "Sample Interval:"
        '
        'nudADCTRDLY
        '
        Me.nudADCTRDLY.Location = New System.Drawing.Point(119, 45)
        Me.nudADCTRDLY.Maximum = New Decimal(New Integer() {16000, 0, 0, 0})
        Me.nudADCTRDLY.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudADCTRDLY.Name = "nudADCTRDLY"
        Me.nudADCTRDLY.Size = New System.Drawing.Size(55, 20)
        Me.nudADCTRDLY.TabIndex = 5
        Me.nudADCTRDLY.Value = New Decimal(New Integer() {150, 0, 0, 0})
        '
        'lblADCTRDLYUnit
        '
        Me.lblADCTRDLYUnit.AutoSize = True
        Me.lblADCTRDLYUnit.Location = New System.Drawing.Point(180, 47)
        Me.lblADCTRDLYUnit.Name = "lblADCTRDLYUnit"
        Me.lblADCTRDLYUnit.Size = New System.Drawing.Size(18, 13)
        Me.lblADCTRDLYUnit.TabIndex = 4
        Me.lblADCTRDLYUnit.Text = "us"
        '
        'lblADCTRDLY
        '
        Me.lblADCTRDLY.AutoSize = True
        Me.lblADCTRDLY.Location = New System.Drawing.Point(29, 47)
        Me.lblADCTRDLY.Name = "lblADCTRDLY"
        Me.lblADCTRDLY.Size = New System.Drawing.Size(84, 13)
        Me.lblADCTRDLY.TabIndex = 3
        Me.lblADCTRDLY.Text = "Transient Delay:"
        '
        'nudADCSUDLY
        '
        Me.nudADCSUDLY.Location = New System.Drawing.Point(119, 19)
        Me.nudADCSUDLY.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.nudADCSUDLY.Minimum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.nudADCSUDLY.Name = "nudADCSUDLY"
        Me.nudADCSUDLY.Size = New System.Drawing.Size(55, 20)
        Me.nudADCSUDLY.TabIndex = 2
        Me.nudADCSUDLY.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'lblADCSUDLYUnit
        '
        Me.lblADCSUDLYUnit.AutoSize = True
        Me.lblADCSUDLYUnit.Location = New System.Drawing.Point(180, 21)
        Me.lblADCSUDLYUnit.Name = "lblADCSUDLYUnit"
        Me.lblADCSUDLYUnit.Size = New System.Drawing.Size(18, 13)
        Me.lblADCSUDLYUnit.TabIndex = 1
        Me.lblADCSUDLYUnit.Text = "us"
        '
        'lblADCSUDLY
        '
        Me.lblADCSUDLY.AutoSize = True
        Me.lblADCSUDLY.Location = New System.Drawing.Point(7, 21)
        Me.lblADCSUDLY.Name = "lblADCSUDLY"
        Me.lblADCSUDLY.Size = New System.Drawing.Size(107, 13)
        Me.lblADCSUDLY.TabIndex = 0
        Me.lblADCSUDLY.Text = "BEMF Update Delay:"
        '
        'grpMotorParam
        '
        Me.grpMotorParam.Controls.Add(Me.nudInom)
        Me.grpMotorParam.Controls.Add(Me.lblSteps)
        Me.grpMotorParam.Controls.Add(Me.lblInomUnit)
        Me.grpMotorParam.Controls.Add(Me.nudSteps)
        Me.grpMotorParam.Controls.Add(Me.lblInom)
        Me.grpMotorParam.Controls.Add(Me.cmbSteps)
        Me.grpMotorParam.Controls.Add(Me.nudTnom)
        Me.grpMotorParam.Controls.Add(Me.lblTnom)
        Me.grpMotorParam.Controls.Add(Me.lblTnomUnit)
        Me.grpMotorParam.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpMotorParam.Location = New System.Drawing.Point(5, 150)
        Me.grpMotorParam.Name = "grpMotorParam"
        Me.grpMotorParam.Size = New System.Drawing.Size(251, 97)
        Me.grpMotorParam.TabIndex = 1
        Me.grpMotorParam.TabStop = False
        Me.grpMotorParam.Text = "Configure Motor Parameters"
        '
        'nudInom
        '
        Me.nudInom.Location = New System.Drawing.Point(119, 72)
        Me.nudInom.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.nudInom.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudInom.Name = "nudInom"
        Me.nudInom.Size = New System.Drawing.Size(55, 20)
        Me.nudInom.TabIndex = 17
        Me.nudInom.Value = New Decimal(New Integer() {650, 0, 0, 0})
        '
        'lblSteps
        '
        Me.lblSteps.AutoSize = True
        Me.lblSteps.Location = New System.Drawing.Point(74, 22)
        Me.lblSteps.Name = "lblSteps"
        Me.lblSteps.Size = New System.Drawing.Size(40, 13)
        Me.lblSteps.TabIndex = 9
        Me.lblSteps.Text = "Steps: "
        '
        'lblInomUnit
        '
        Me.lblInomUnit.AutoSize = True
        Me.lblInomUnit.Location = New System.Drawing.Point(180, 74)
        Me.lblInomUnit.Name = "lblInomUnit"
        Me.lblInomUnit.Size = New System.Drawing.Size(22, 13)
        Me.lblInomUnit.TabIndex = 16
        Me.lblInomUnit.Text = "mA"
        '
        'nudSteps
        '
        Me.nudSteps.Location = New System.Drawing.Point(120, 20)
        Me.nudSteps.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.nudSteps.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudSteps.Name = "nudSteps"
        Me.nudSteps.Size = New System.Drawing.Size(54, 20)
        Me.nudSteps.TabIndex = 10
        Me.nudSteps.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'lblInom
        '
        Me.lblInom.AutoSize = True
        Me.lblInom.Location = New System.Drawing.Point(45, 74)
        Me.lblInom.Name = "lblInom"
        Me.lblInom.Size = New System.Drawing.Size(69, 13)
        Me.lblInom.TabIndex = 15
        Me.lblInom.Text = "Nom Current:"
        '
        'cmbSteps
        '
        Me.cmbSteps.FormattingEnabled = True
        Me.cmbSteps.Items.AddRange(New Object() {"FS/r", "degrees"})
        Me.cmbSteps.Location = New System.Drawing.Point(180, 19)
        Me.cmbSteps.Name = "cmbSteps"
        Me.cmbSteps.Size = New System.Drawing.Size(64, 21)
        Me.cmbSteps.TabIndex = 11
        '
        'nudTnom
        '
        Me.nudTnom.Location = New System.Drawing.Point(120, 46)
        Me.nudTnom.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.nudTnom.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTnom.Name = "nudTnom"
        Me.nudTnom.Size = New System.Drawing.Size(54, 20)
        Me.nudTnom.TabIndex = 14
        Me.nudTnom.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'lblTnom
        '
        Me.lblTnom.AutoSize = True
        Me.lblTnom.Location = New System.Drawing.Point(6, 48)
        Me.lblTnom.Name = "lblTnom"
        Me.lblTnom.Size = New System.Drawing.Size(108, 13)
        Me.lblTnom.TabIndex = 12
        Me.lblTnom.Text = "Nom Holding Torque:"
        '
        'lblTnomUnit
        '
        Me.lblTnomUnit.AutoSize = True
        Me.lblTnomUnit.Location = New System.Drawing.Point(180, 48)
        Me.lblTnomUnit.Name = "lblTnomUnit"
        Me.lblTnomUnit.Size = New System.Drawing.Size(31, 13)
        Me.lblTnomUnit.TabIndex = 13
        Me.lblTnomUnit.Text = "mNm"
        '
        'grpConfigParam
        '
        Me.grpConfigParam.Controls.Add(Me.nudVmax)
        Me.grpConfigParam.Controls.Add(Me.cmbVmax)
        Me.grpConfigParam.Controls.Add(Me.lblVmax)
        Me.grpConfigParam.Controls.Add(Me.rdbDir0)
        Me.grpConfigParam.Controls.Add(Me.rdbPWMFDouble)
        Me.grpConfigParam.Controls.Add(Me.lblDir)
        Me.grpConfigParam.Controls.Add(Me.rdbDir1)
        Me.grpConfigParam.Controls.Add(Me.lblSteppingMode)
        Me.grpConfigParam.Controls.Add(Me.lblPWMF)
        Me.grpConfigParam.Controls.Add(Me.rdbPWMFSingle)
        Me.grpConfigParam.Controls.Add(Me.cmbSteppingMode)
        Me.grpConfigParam.Controls.Add(Me.lblCoilCurrent)
        Me.grpConfigParam.Controls.Add(Me.cmbCoilCurrent)
        Me.grpConfigParam.Controls.Add(Me.lblCoilCurrentUnit)
        Me.grpConfigParam.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpConfigParam.Location = New System.Drawing.Point(5, 0)
        Me.grpConfigParam.Name = "grpConfigParam"
        Me.grpConfigParam.Size = New System.Drawing.Size(251, 150)
        Me.grpConfigParam.TabIndex = 0
        Me.grpConfigParam.TabStop = False
        Me.grpConfigParam.Text = "Configure Motion Parameters"
        '
        'nudVmax
        '
        Me.nudVmax.Location = New System.Drawing.Point(120, 120)
        Me.nudVmax.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nudVmax.Minimum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.nudVmax.Name = "nudVmax"
        Me.nudVmax.Size = New System.Drawing.Size(67, 20)
        Me.nudVmax.TabIndex = 8
        Me.nudVmax.Value = New Decimal(New Integer() {31, 0, 0, 0})
        '
        'cmbVmax
        '
        Me.cmbVmax.FormattingEnabled = True
        Me.cmbVmax.Items.AddRange(New Object() {"Hz", "kHz", "FS/s", "RPM"})
        Me.cmbVmax.Location = New System.Drawing.Point(193, 120)
        Me.cmbVmax.Name = "cmbVmax"
        Me.cmbVmax.Size = New System.Drawing.Size(51, 21)
        Me.cmbVmax.TabIndex = 6
        '
        'lblVmax
        '
        Me.lblVmax.AutoSize = True
        Me.lblVmax.Location = New System.Drawing.Point(35, 123)
        Me.lblVmax.Name = "lblVmax"
        Me.lblVmax.Size = New System.Drawing.Size(79, 13)
        Me.lblVmax.TabIndex = 3
        Me.lblVmax.Text = "Max Step Freq:"
        '
        'rdbDir0
        '
        Me.rdbDir0.AutoSize = True
        Me.rdbDir0.Checked = True
        Me.rdbDir0.Enabled = False
        Me.rdbDir0.Location = New System.Drawing.Point(120, 74)
        Me.rdbDir0.Name = "rdbDir0"
        Me.rdbDir0.Size = New System.Drawing.Size(31, 17)
        Me.rdbDir0.TabIndex = 2
        Me.rdbDir0.TabStop = True
        Me.rdbDir0.Text = "0"
        Me.rdbDir0.UseVisualStyleBackColor = True
        '
        'rdbPWMFDouble
        '
        Me.rdbPWMFDouble.AutoSize = True
        Me.rdbPWMFDouble.Enabled = False
        Me.rdbPWMFDouble.Location = New System.Drawing.Point(180, 97)
        Me.rdbPWMFDouble.Name = "rdbPWMFDouble"
        Me.rdbPWMFDouble.Size = New System.Drawing.Size(59, 17)
        Me.rdbPWMFDouble.TabIndex = 2
        Me.rdbPWMFDouble.Text = "Double"
        Me.rdbPWMFDouble.UseVisualStyleBackColor = True
        '
        'lblDir
        '
        Me.lblDir.AutoSize = True
        Me.lblDir.Enabled = False
        Me.lblDir.Location = New System.Drawing.Point(62, 74)
        Me.lblDir.Name = "lblDir"
        Me.lblDir.Size = New System.Drawing.Size(52, 13)
        Me.lblDir.TabIndex = 0
        Me.lblDir.Text = "Direction:"
        '
        'rdbDir1
        '
        Me.rdbDir1.AutoSize = True
        Me.rdbDir1.Enabled = False
        Me.rdbDir1.Location = New System.Drawing.Point(180, 74)
        Me.rdbDir1.Name = "rdbDir1"
        Me.rdbDir1.Size = New System.Drawing.Size(31, 17)
        Me.rdbDir1.TabIndex = 2
        Me.rdbDir1.Text = "1"
        Me.rdbDir1.UseVisualStyleBackColor = True
        '
        'lblSteppingMode
        '
        Me.lblSteppingMode.AutoSize = True
        Me.lblSteppingMode.Location = New System.Drawing.Point(32, 50)
        Me.lblSteppingMode.Name = "lblSteppingMode"
        Me.lblSteppingMode.Size = New System.Drawing.Size(82, 13)
        Me.lblSteppingMode.TabIndex = 0
        Me.lblSteppingMode.Text = "Stepping Mode:"
        '
        'lblPWMF
        '
        Me.lblPWMF.AutoSize = True
        Me.lblPWMF.Enabled = False
        Me.lblPWMF.Location = New System.Drawing.Point(24, 97)
        Me.lblPWMF.Name = "lblPWMF"
        Me.lblPWMF.Size = New System.Drawing.Size(90, 13)
        Me.lblPWMF.TabIndex = 0
        Me.lblPWMF.Text = "PWM Frequency:"
        '
        'rdbPWMFSingle
        '
        Me.rdbPWMFSingle.AutoSize = True
        Me.rdbPWMFSingle.Checked = True
        Me.rdbPWMFSingle.Enabled = False
        Me.rdbPWMFSingle.Location = New System.Drawing.Point(120, 97)
        Me.rdbPWMFSingle.Name = "rdbPWMFSingle"
        Me.rdbPWMFSingle.Size = New System.Drawing.Size(54, 17)
        Me.rdbPWMFSingle.TabIndex = 2
        Me.rdbPWMFSingle.TabStop = True
        Me.rdbPWMFSingle.Text = "Single"
        Me.rdbPWMFSingle.UseVisualStyleBackColor = True
        '
        'cmbSteppingMode
        '
        Me.cmbSteppingMode.FormattingEnabled = True
        Me.cmbSteppingMode.Items.AddRange(New Object() {"1/32", "1/16", "1/8", "1/4", "Comp Half Step", "Uncomp Half Step", "Full Step"})
        Me.cmbSteppingMode.Location = New System.Drawing.Point(120, 47)
        Me.cmbSteppingMode.Name = "cmbSteppingMode"
        Me.cmbSteppingMode.Size = New System.Drawing.Size(124, 21)
        Me.cmbSteppingMode.TabIndex = 1
        '
        'lblCoilCurrent
        '
        Me.lblCoilCurrent.AutoSize = True
        Me.lblCoilCurrent.Location = New System.Drawing.Point(50, 23)
        Me.lblCoilCurrent.Name = "lblCoilCurrent"
        Me.lblCoilCurrent.Size = New System.Drawing.Size(64, 13)
        Me.lblCoilCurrent.TabIndex = 0
        Me.lblCoilCurrent.Text = "Coil Current:"
        '
        'cmbCoilCurrent
        '
        Me.cmbCoilCurrent.FormattingEnabled = True
        Me.cmbCoilCurrent.Location = New System.Drawing.Point(120, 20)
        Me.cmbCoilCurrent.Name = "cmbCoilCurrent"
        Me.cmbCoilCurrent.Size = New System.Drawing.Size(80, 21)
        Me.cmbCoilCurrent.TabIndex = 1
        '
        'lblCoilCurrentUnit
        '
        Me.lblCoilCurrentUnit.AutoSize = True
        Me.lblCoilCurrentUnit.Location = New System.Drawing.Point(206, 23)
        Me.lblCoilCurrentUnit.Name = "lblCoilCurrentUnit"
        Me.lblCoilCurrentUnit.Size = New System.Drawing.Size(22, 13)
        Me.lblCoilCurrentUnit.TabIndex = 0
        Me.lblCoilCurrentUnit.Text = "mA"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.DocumentsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(857, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'DocumentsToolStripMenuItem
        '
        Me.DocumentsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MotherboardToolStripMenuItem, Me.DaughterboardToolStripMenuItem, Me.ToolStripSeparator2, Me.OlimexToolStripMenuItem})
        Me.DocumentsToolStripMenuItem.Name = "DocumentsToolStripMenuItem"
        Me.DocumentsToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.DocumentsToolStripMenuItem.Text = "&Documents"
        '
        'MotherboardToolStripMenuItem
        '
        Me.MotherboardToolStripMenuItem.Name = "MotherboardToolStripMenuItem"
        Me.MotherboardToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.MotherboardToolStripMenuItem.Text = "&Motherboard"
        '
        'DaughterboardToolStripMenuItem
        '
        Me.DaughterboardToolStripMenuItem.Name = "DaughterboardToolStripMenuItem"
        Me.DaughterboardToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.DaughterboardToolStripMenuItem.Text = "&Daughterboard"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(144, 6)
        '
        'OlimexToolStripMenuItem
        '
        Me.OlimexToolStripMenuItem.Name = "OlimexToolStripMenuItem"
        Me.OlimexToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.OlimexToolStripMenuItem.Text = "Olimex"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContactInformationToolStripMenuItem, Me.WebsiteToolStripMenuItem, Me.ToolStripSeparator1, Me.ReleaseNotesToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(168, 6)
        '
        'ReleaseNotesToolStripMenuItem
        '
        Me.ReleaseNotesToolStripMenuItem.Name = "ReleaseNotesToolStripMenuItem"
        Me.ReleaseNotesToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ReleaseNotesToolStripMenuItem.Text = "&Release Notes"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'wbbHelp
        '
        Me.wbbHelp.AllowWebBrowserDrop = False
        Me.wbbHelp.Dock = System.Windows.Forms.DockStyle.Right
        Me.wbbHelp.Location = New System.Drawing.Point(555, 24)
        Me.wbbHelp.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbbHelp.Name = "wbbHelp"
        Me.wbbHelp.Size = New System.Drawing.Size(302, 470)
        Me.wbbHelp.TabIndex = 3
        '
        'frmStall_Pro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(857, 494)
        Me.Controls.Add(Me.wbbHelp)
        Me.Controls.Add(Me.pnlConfigParam)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmStall_Pro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmStall_Pro"
        Me.pnlConfigParam.ResumeLayout(False)
        Me.grpBEMFSettings.ResumeLayout(False)
        Me.grpBEMFSettings.PerformLayout()
        CType(Me.nudADCSMPCNT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudADCSMPDLY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudADCTRDLY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudADCSUDLY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMotorParam.ResumeLayout(False)
        Me.grpMotorParam.PerformLayout()
        CType(Me.nudInom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSteps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTnom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpConfigParam.ResumeLayout(False)
        Me.grpConfigParam.PerformLayout()
        CType(Me.nudVmax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlConfigParam As System.Windows.Forms.Panel
    Friend WithEvents lblPWMF As System.Windows.Forms.Label
    Friend WithEvents lblDir As System.Windows.Forms.Label
    Friend WithEvents lblSteppingMode As System.Windows.Forms.Label
    Friend WithEvents lblCoilCurrent As System.Windows.Forms.Label
    Friend WithEvents cmbSteppingMode As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCoilCurrent As System.Windows.Forms.ComboBox
    Friend WithEvents lblCoilCurrentUnit As System.Windows.Forms.Label
    Friend WithEvents rdbDir1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbDir0 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbPWMFDouble As System.Windows.Forms.RadioButton
    Friend WithEvents rdbPWMFSingle As System.Windows.Forms.RadioButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DocumentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReleaseNotesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MotherboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DaughterboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OlimexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents wbbHelp As System.Windows.Forms.WebBrowser
    Friend WithEvents grpConfigParam As System.Windows.Forms.GroupBox
    Friend WithEvents lblVmax As System.Windows.Forms.Label
    Friend WithEvents cmbVmax As System.Windows.Forms.ComboBox
    Friend WithEvents nudVmax As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbSteps As System.Windows.Forms.ComboBox
    Friend WithEvents nudSteps As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSteps As System.Windows.Forms.Label
    Friend WithEvents lblTnomUnit As System.Windows.Forms.Label
    Friend WithEvents lblTnom As System.Windows.Forms.Label
    Friend WithEvents nudTnom As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblInomUnit As System.Windows.Forms.Label
    Friend WithEvents lblInom As System.Windows.Forms.Label
    Friend WithEvents nudInom As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpMotorParam As System.Windows.Forms.GroupBox
    Friend WithEvents grpBEMFSettings As System.Windows.Forms.GroupBox
    Friend WithEvents lblADCSUDLYUnit As System.Windows.Forms.Label
    Friend WithEvents lblADCSUDLY As System.Windows.Forms.Label
    Friend WithEvents nudADCSUDLY As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudADCTRDLY As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblADCTRDLYUnit As System.Windows.Forms.Label
    Friend WithEvents lblADCTRDLY As System.Windows.Forms.Label
    Friend WithEvents nudADCSMPCNT As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblADCSMPCNT As System.Windows.Forms.Label
    Friend WithEvents nudADCSMPDLY As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblADCSMPDLYUnit As System.Windows.Forms.Label
    Friend WithEvents lblADCSMPDLY As System.Windows.Forms.Label
End Class
