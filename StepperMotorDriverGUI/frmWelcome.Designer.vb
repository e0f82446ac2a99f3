<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWelcome
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWelcome))
        Me.pnlMainLeft = New System.Windows.Forms.Panel
        Me.pnlStep6 = New System.Windows.Forms.Panel
        Me.rdbExpert = New System.Windows.Forms.RadioButton
        Me.rdbProfessional = New System.Windows.Forms.RadioButton
        Me.rdbEasyToUse = New System.Windows.Forms.RadioButton
        Me.btnStep6Prev = New System.Windows.Forms.Button
        Me.btnStep6Next = New System.Windows.Forms.Button
        Me.lblStep6Text = New System.Windows.Forms.Label
        Me.lblStep6Title = New System.Windows.Forms.Label
        Me.pnlStep5 = New System.Windows.Forms.Panel
        Me.btnStep5Next = New System.Windows.Forms.Button
        Me.btnStep5Prev = New System.Windows.Forms.Button
        Me.lblStep5Text = New System.Windows.Forms.Label
        Me.lblStep5Title = New System.Windows.Forms.Label
        Me.pnlStep4 = New System.Windows.Forms.Panel
        Me.cmbStepperDriver = New System.Windows.Forms.ComboBox
        Me.btnStep4Next = New System.Windows.Forms.Button
        Me.btnStep4Prev = New System.Windows.Forms.Button
        Me.lblStep4Text = New System.Windows.Forms.Label
        Me.lblStep4Title = New System.Windows.Forms.Label
        Me.pnlStep3 = New System.Windows.Forms.Panel
        Me.lblStep3Text = New System.Windows.Forms.Label
        Me.cmbExample = New System.Windows.Forms.ComboBox
        Me.btnStep3Next = New System.Windows.Forms.Button
        Me.btnStep3Prev = New System.Windows.Forms.Button
        Me.lblStep3Title = New System.Windows.Forms.Label
        Me.pnlStep2 = New System.Windows.Forms.Panel
        Me.rdb400 = New System.Windows.Forms.RadioButton
        Me.rdb500 = New System.Windows.Forms.RadioButton
        Me.btnStep2Prev = New System.Windows.Forms.Button
        Me.btnStep2Next = New System.Windows.Forms.Button
        Me.lblStep2Text = New System.Windows.Forms.Label
        Me.lblStep2Title = New System.Windows.Forms.Label
        Me.pnlStep1 = New System.Windows.Forms.Panel
        Me.btnStep1Next = New System.Windows.Forms.Button
        Me.rdbMotorModule = New System.Windows.Forms.RadioButton
        Me.rdbEvalKit = New System.Windows.Forms.RadioButton
        Me.lblStep1Text = New System.Windows.Forms.Label
        Me.lblStep1Title = New System.Windows.Forms.Label
        Me.pnlWelcome = New System.Windows.Forms.Panel
        Me.lblWelcomeText = New System.Windows.Forms.Label
        Me.lblWelcomeTitle = New System.Windows.Forms.Label
        Me.pnlWelcomeRight = New System.Windows.Forms.Panel
        Me.wbbWelcomeHelp = New System.Windows.Forms.WebBrowser
        Me.tlpWelcome = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlMainLeft.SuspendLayout()
        Me.pnlStep6.SuspendLayout()
        Me.pnlStep5.SuspendLayout()
        Me.pnlStep4.SuspendLayout()
        Me.pnlStep3.SuspendLayout()
        Me.pnlStep2.SuspendLayout()
        Me.pnlStep1.SuspendLayout()
        Me.pnlWelcome.SuspendLayout()
        Me.pnlWelcomeRight.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMainLeft
        '
        Me.pnlMainLeft.AutoScroll = True
        Me.pnlMainLeft.Controls.Add(Me.pnlStep6)
        Me.pnlMainLeft.Controls.Add(Me.pnlStep5)
        Me.pnlMainLeft.Controls.Add(Me.pnlStep4)
        Me.pnlMainLeft.Controls.Add(Me.pnlStep3)
        Me.pnlMainLeft.Controls.Add(Me.pnlStep2)
        Me.pnlMainLeft.Controls.Add(Me.pnlStep1)
        Me.pnlMainLeft.Controls.Add(Me.pnlWelcome)
        Me.pnlMainLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMainLeft.Location = New System.Drawing.Point(0, 0)
        Me.pnlMainLeft.Name = "pnlMainLeft"
        Me.pnlMainLeft.Size = New System.Drawing.Size(332, 646)
        Me.pnlMainLeft.TabIndex = 0
        '
        'pnlStep6
        '
        Me.pnlStep6.Controls.Add(Me.rdbExpert)
        Me.pnlStep6.Controls.Add(Me.rdbProfessional)
        Me.pnlStep6.Controls.Add(Me.rdbEasyToUse)
        Me.pnlStep6.Controls.Add(Me.btnStep6Prev)
        Me.pnlStep6.Controls.Add(Me.btnStep6Next)
        Me.pnlStep6.Controls.Add(Me.lblStep6Text)
        Me.pnlStep6.Controls.Add(Me.lblStep6Title)
        Me.pnlStep6.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlStep6.Enabled = False
        Me.pnlStep6.Location = New System.Drawing.Point(0, 524)
        Me.pnlStep6.Name = "pnlStep6"
        Me.pnlStep6.Size = New System.Drawing.Size(332, 118)
        Me.pnlStep6.TabIndex = 2
        '
        'rdbExpert
        '
        Me.rdbExpert.AutoSize = True
        Me.rdbExpert.Enabled = False
        Me.rdbExpert.Location = New System.Drawing.Point(69, 67)
        Me.rdbExpert.Name = "rdbExpert"
        Me.rdbExpert.Size = New System.Drawing.Size(107, 17)
        Me.rdbExpert.TabIndex = 11
        Me.rdbExpert.Text = "Expert GUI Mode"
        Me.tlpWelcome.SetToolTip(Me.rdbExpert, "The real experts can use the Expert GUI Mode to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "control the motor driver.")
        Me.rdbExpert.UseVisualStyleBackColor = True
        '
        'rdbProfessional
        '
        Me.rdbProfessional.AutoSize = True
        Me.rdbProfessional.Enabled = False
        Me.rdbProfessional.Location = New System.Drawing.Point(69, 43)
        Me.rdbProfessional.Name = "rdbProfessional"
        Me.rdbProfessional.Size = New System.Drawing.Size(134, 17)
        Me.rdbProfessional.TabIndex = 10
        Me.rdbProfessional.Text = "Professional GUI Mode"
        Me.tlpWelcome.SetToolTip(Me.rdbProfessional, "For those who are familiar with the motor driver. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Select Professional GUI Mode and press " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """Next " & _
                "Step"" to start.")
        Me.rdbProfessional.UseVisualStyleBackColor = True
        '
        'rdbEasyToUse
        '
        Me.rdbEasyToUse.AutoSize = True
        Me.rdbEasyToUse.Enabled = False
        Me.rdbEasyToUse.Location = New System.Drawing.Point(69, 20)
        Me.rdbEasyToUse.Name = "rdbEasyToUse"
        Me.rdbEasyToUse.Size = New System.Drawing.Size(134, 17)
        Me.rdbEasyToUse.TabIndex = 9
        Me.rdbEasyToUse.Text = "Easy-to-Use GUI Mode"
        Me.tlpWelcome.SetToolTip(Me.rdbEasyToUse, "For the first-time users or for those who want" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to control the set up in an easy way. Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Easy-to-U" & _
                "se GUI Mode and press ""Next Step""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to start.")
        Me.rdbEasyToUse.UseVisualStyleBackColor = True
        '
        'btnStep6Prev
        '
        Me.btnStep6Prev.Location = New System.Drawing.Point(121, 86)
        Me.btnStep6Prev.Name = "btnStep6Prev"
        Me.btnStep6Prev.Size = New System.Drawing.Size(100, 27)
        Me.btnStep6Prev.TabIndex = 8
        Me.btnStep6Prev.Text = "Previous Step"
        Me.tlpWelcome.SetToolTip(Me.btnStep6Prev, "Click ""Previous Step"" to go back to Step 5")
        Me.btnStep6Prev.UseVisualStyleBackColor = True
        '
        'btnStep6Next
        '
        Me.btnStep6Next.Enabled = False
        Me.btnStep6Next.Location = New System.Drawing.Point(227, 86)
        Me.btnStep6Next.Name = "btnStep6Next"
        Me.btnStep6Next.Size = New System.Drawing.Size(100, 27)
        Me.btnStep6Next.TabIndex = 8
        Me.btnStep6Next.Text = "Next Step"
        Me.tlpWelcome.SetToolTip(Me.btnStep6Next, "Click ""Next Step"" to start")
        Me.btnStep6Next.UseVisualStyleBackColor = True
        '
        'lblStep6Text
        '
        Me.lblStep6Text.AutoSize = True
        Me.lblStep6Text.Location = New System.Drawing.Point(67, 3)
        Me.lblStep6Text.Name = "lblStep6Text"
        Me.lblStep6Text.Size = New System.Drawing.Size(258, 13)
        Me.lblStep6Text.TabIndex = 1
        Me.lblStep6Text.Text = "Please choose the GUI mode and press ""Next Step""."
        '
        'lblStep6Title
        '
        Me.lblStep6Title.AutoSize = True
        Me.lblStep6Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep6Title.Location = New System.Drawing.Point(12, 3)
        Me.lblStep6Title.Name = "lblStep6Title"
        Me.lblStep6Title.Size = New System.Drawing.Size(48, 13)
        Me.lblStep6Title.TabIndex = 0
        Me.lblStep6Title.Text = "Step 6:"
        '
        'pnlStep5
        '
        Me.pnlStep5.Controls.Add(Me.btnStep5Next)
        Me.pnlStep5.Controls.Add(Me.btnStep5Prev)
        Me.pnlStep5.Controls.Add(Me.lblStep5Text)
        Me.pnlStep5.Controls.Add(Me.lblStep5Title)
        Me.pnlStep5.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlStep5.Enabled = False
        Me.pnlStep5.Location = New System.Drawing.Point(0, 407)
        Me.pnlStep5.Name = "pnlStep5"
        Me.pnlStep5.Size = New System.Drawing.Size(332, 117)
        Me.pnlStep5.TabIndex = 3
        '
        'btnStep5Next
        '
        Me.btnStep5Next.Location = New System.Drawing.Point(227, 84)
        Me.btnStep5Next.Name = "btnStep5Next"
        Me.btnStep5Next.Size = New System.Drawing.Size(100, 27)
        Me.btnStep5Next.TabIndex = 7
        Me.btnStep5Next.Text = "Next Step"
        Me.tlpWelcome.SetToolTip(Me.btnStep5Next, "Click ""Next Step"" to proceed to Step 6")
        Me.btnStep5Next.UseVisualStyleBackColor = True
        '
        'btnStep5Prev
        '
        Me.btnStep5Prev.Location = New System.Drawing.Point(121, 84)
        Me.btnStep5Prev.Name = "btnStep5Prev"
        Me.btnStep5Prev.Size = New System.Drawing.Size(100, 27)
        Me.btnStep5Prev.TabIndex = 6
        Me.btnStep5Prev.Text = "Previous Step"
        Me.tlpWelcome.SetToolTip(Me.btnStep5Prev, "Click ""Previous Step"" to go back to Step 4")
        Me.btnStep5Prev.UseVisualStyleBackColor = True
        '
        'lblStep5Text
        '
        Me.lblStep5Text.AutoSize = True
        Me.lblStep5Text.Location = New System.Drawing.Point(66, 3)
        Me.lblStep5Text.Name = "lblStep5Text"
        Me.lblStep5Text.Size = New System.Drawing.Size(240, 78)
        Me.lblStep5Text.TabIndex = 1
        Me.lblStep5Text.Text = resources.GetString("lblStep5Text.Text")
        '
        'lblStep5Title
        '
        Me.lblStep5Title.AutoSize = True
        Me.lblStep5Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep5Title.Location = New System.Drawing.Point(12, 3)
        Me.lblStep5Title.Name = "lblStep5Title"
        Me.lblStep5Title.Size = New System.Drawing.Size(48, 13)
        Me.lblStep5Title.TabIndex = 0
        Me.lblStep5Title.Text = "Step 5:"
        '
        'pnlStep4
        '
        Me.pnlStep4.Controls.Add(Me.cmbStepperDriver)
        Me.pnlStep4.Controls.Add(Me.btnStep4Next)
        Me.pnlStep4.Controls.Add(Me.btnStep4Prev)
        Me.pnlStep4.Controls.Add(Me.lblStep4Text)
        Me.pnlStep4.Controls.Add(Me.lblStep4Title)
        Me.pnlStep4.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlStep4.Enabled = False
        Me.pnlStep4.Location = New System.Drawing.Point(0, 328)
        Me.pnlStep4.Name = "pnlStep4"
        Me.pnlStep4.Size = New System.Drawing.Size(332, 79)
        Me.pnlStep4.TabIndex = 5
        '
        'cmbStepperDriver
        '
        Me.cmbStepperDriver.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStepperDriver.FormattingEnabled = True
        Me.cmbStepperDriver.Location = New System.Drawing.Point(69, 19)
        Me.cmbStepperDriver.Name = "cmbStepperDriver"
        Me.cmbStepperDriver.Size = New System.Drawing.Size(121, 21)
        Me.cmbStepperDriver.TabIndex = 8
        Me.tlpWelcome.SetToolTip(Me.cmbStepperDriver, "Select the stepper motor driver used")
        '
        'btnStep4Next
        '
        Me.btnStep4Next.Enabled = False
        Me.btnStep4Next.Location = New System.Drawing.Point(227, 46)
        Me.btnStep4Next.Name = "btnStep4Next"
        Me.btnStep4Next.Size = New System.Drawing.Size(100, 27)
        Me.btnStep4Next.TabIndex = 7
        Me.btnStep4Next.Text = "Next Step"
        Me.tlpWelcome.SetToolTip(Me.btnStep4Next, "Click ""Next Step"" to proceed to Step 5")
        Me.btnStep4Next.UseVisualStyleBackColor = True
        '
        'btnStep4Prev
        '
        Me.btnStep4Prev.Location = New System.Drawing.Point(121, 46)
        Me.btnStep4Prev.Name = "btnStep4Prev"
        Me.btnStep4Prev.Size = New System.Drawing.Size(100, 27)
        Me.btnStep4Prev.TabIndex = 6
        Me.btnStep4Prev.Text = "Previous Step"
        Me.tlpWelcome.SetToolTip(Me.btnStep4Prev, "Click ""Previous Step"" to go back to Step 3")
        Me.btnStep4Prev.UseVisualStyleBackColor = True
        '
        'lblStep4Text
        '
        Me.lblStep4Text.AutoSize = True
        Me.lblStep4Text.Location = New System.Drawing.Point(66, 3)
        Me.lblStep4Text.Name = "lblStep4Text"
        Me.lblStep4Text.Size = New System.Drawing.Size(222, 13)
        Me.lblStep4Text.TabIndex = 1
        Me.lblStep4Text.Text = "Choose the stepper motor driver sample used."
        '
        'lblStep4Title
        '
        Me.lblStep4Title.AutoSize = True
        Me.lblStep4Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep4Title.Location = New System.Drawing.Point(12, 3)
        Me.lblStep4Title.Name = "lblStep4Title"
        Me.lblStep4Title.Size = New System.Drawing.Size(48, 13)
        Me.lblStep4Title.TabIndex = 0
        Me.lblStep4Title.Text = "Step 4:"
        '
        'pnlStep3
        '
        Me.pnlStep3.Controls.Add(Me.lblStep3Text)
        Me.pnlStep3.Controls.Add(Me.cmbExample)
        Me.pnlStep3.Controls.Add(Me.btnStep3Next)
        Me.pnlStep3.Controls.Add(Me.btnStep3Prev)
        Me.pnlStep3.Controls.Add(Me.lblStep3Title)
        Me.pnlStep3.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlStep3.Enabled = False
        Me.pnlStep3.Location = New System.Drawing.Point(0, 250)
        Me.pnlStep3.Name = "pnlStep3"
        Me.pnlStep3.Size = New System.Drawing.Size(332, 78)
        Me.pnlStep3.TabIndex = 6
        '
        'lblStep3Text
        '
        Me.lblStep3Text.AutoSize = True
        Me.lblStep3Text.Location = New System.Drawing.Point(68, 3)
        Me.lblStep3Text.Name = "lblStep3Text"
        Me.lblStep3Text.Size = New System.Drawing.Size(200, 13)
        Me.lblStep3Text.TabIndex = 9
        Me.lblStep3Text.Text = "Choose the example program to be used."
        '
        'cmbExample
        '
        Me.cmbExample.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbExample.FormattingEnabled = True
        Me.cmbExample.Location = New System.Drawing.Point(69, 19)
        Me.cmbExample.Name = "cmbExample"
        Me.cmbExample.Size = New System.Drawing.Size(258, 21)
        Me.cmbExample.TabIndex = 7
        Me.tlpWelcome.SetToolTip(Me.cmbExample, "Select the example to be used")
        '
        'btnStep3Next
        '
        Me.btnStep3Next.Enabled = False
        Me.btnStep3Next.Location = New System.Drawing.Point(227, 46)
        Me.btnStep3Next.Name = "btnStep3Next"
        Me.btnStep3Next.Size = New System.Drawing.Size(100, 27)
        Me.btnStep3Next.TabIndex = 8
        Me.btnStep3Next.Text = "Next Step"
        Me.tlpWelcome.SetToolTip(Me.btnStep3Next, "Click ""Next Step"" to proceed to Step 4")
        Me.btnStep3Next.UseVisualStyleBackColor = True
        '
        'btnStep3Prev
        '
        Me.btnStep3Prev.Location = New System.Drawing.Point(121, 46)
        Me.btnStep3Prev.Name = "btnStep3Prev"
        Me.btnStep3Prev.Size = New System.Drawing.Size(100, 27)
        Me.btnStep3Prev.TabIndex = 8
        Me.btnStep3Prev.Text = "Previous Step"
        Me.tlpWelcome.SetToolTip(Me.btnStep3Prev, "Click ""Previous Step"" to go back to Step 2")
        Me.btnStep3Prev.UseVisualStyleBackColor = True
        '
        'lblStep3Title
        '
        Me.lblStep3Title.AutoSize = True
        Me.lblStep3Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep3Title.Location = New System.Drawing.Point(14, 3)
        Me.lblStep3Title.Name = "lblStep3Title"
        Me.lblStep3Title.Size = New System.Drawing.Size(48, 13)
        Me.lblStep3Title.TabIndex = 8
        Me.lblStep3Title.Text = "Step 3:"
        '
        'pnlStep2
        '
        Me.pnlStep2.Controls.Add(Me.rdb400)
        Me.pnlStep2.Controls.Add(Me.rdb500)
        Me.pnlStep2.Controls.Add(Me.btnStep2Prev)
        Me.pnlStep2.Controls.Add(Me.btnStep2Next)
        Me.pnlStep2.Controls.Add(Me.lblStep2Text)
        Me.pnlStep2.Controls.Add(Me.lblStep2Title)
        Me.pnlStep2.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlStep2.Enabled = False
        Me.pnlStep2.Location = New System.Drawing.Point(0, 177)
        Me.pnlStep2.Name = "pnlStep2"
        Me.pnlStep2.Size = New System.Drawing.Size(332, 73)
        Me.pnlStep2.TabIndex = 1
        '
        'rdb400
        '
        Me.rdb400.AutoSize = True
        Me.rdb400.Enabled = False
        Me.rdb400.Location = New System.Drawing.Point(69, 19)
        Me.rdb400.Name = "rdb400"
        Me.rdb400.Size = New System.Drawing.Size(82, 17)
        Me.rdb400.TabIndex = 8
        Me.rdb400.TabStop = True
        Me.rdb400.Text = "AMIS-304xx"
        Me.tlpWelcome.SetToolTip(Me.rdb400, "Select when a motor driver from the AMIS-304xx family is used")
        Me.rdb400.UseVisualStyleBackColor = True
        '
        'rdb500
        '
        Me.rdb500.AutoSize = True
        Me.rdb500.Location = New System.Drawing.Point(165, 19)
        Me.rdb500.Name = "rdb500"
        Me.rdb500.Size = New System.Drawing.Size(82, 17)
        Me.rdb500.TabIndex = 7
        Me.rdb500.TabStop = True
        Me.rdb500.Text = "AMIS-305xx"
        Me.tlpWelcome.SetToolTip(Me.rdb500, "Select when a motor driver from the AMIS-305xx family is used")
        Me.rdb500.UseVisualStyleBackColor = True
        '
        'btnStep2Prev
        '
        Me.btnStep2Prev.Location = New System.Drawing.Point(121, 42)
        Me.btnStep2Prev.Name = "btnStep2Prev"
        Me.btnStep2Prev.Size = New System.Drawing.Size(100, 27)
        Me.btnStep2Prev.TabIndex = 6
        Me.btnStep2Prev.Text = "Previous Step"
        Me.tlpWelcome.SetToolTip(Me.btnStep2Prev, "Click ""Previous Step"" to go back to Step 1")
        Me.btnStep2Prev.UseVisualStyleBackColor = True
        '
        'btnStep2Next
        '
        Me.btnStep2Next.Enabled = False
        Me.btnStep2Next.Location = New System.Drawing.Point(227, 42)
        Me.btnStep2Next.Name = "btnStep2Next"
        Me.btnStep2Next.Size = New System.Drawing.Size(100, 27)
        Me.btnStep2Next.TabIndex = 5
        Me.btnStep2Next.Text = "Next Step"
        Me.tlpWelcome.SetToolTip(Me.btnStep2Next, "Click ""Next Step"" to proceed to Step 3")
        Me.btnStep2Next.UseVisualStyleBackColor = True
        '
        'lblStep2Text
        '
        Me.lblStep2Text.AutoSize = True
        Me.lblStep2Text.Location = New System.Drawing.Point(66, 3)
        Me.lblStep2Text.Name = "lblStep2Text"
        Me.lblStep2Text.Size = New System.Drawing.Size(189, 13)
        Me.lblStep2Text.TabIndex = 1
        Me.lblStep2Text.Text = "Choose the stepper motor driver family."
        '
        'lblStep2Title
        '
        Me.lblStep2Title.AutoSize = True
        Me.lblStep2Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep2Title.Location = New System.Drawing.Point(12, 3)
        Me.lblStep2Title.Name = "lblStep2Title"
        Me.lblStep2Title.Size = New System.Drawing.Size(48, 13)
        Me.lblStep2Title.TabIndex = 0
        Me.lblStep2Title.Text = "Step 2:"
        '
        'pnlStep1
        '
        Me.pnlStep1.Controls.Add(Me.btnStep1Next)
        Me.pnlStep1.Controls.Add(Me.rdbMotorModule)
        Me.pnlStep1.Controls.Add(Me.rdbEvalKit)
        Me.pnlStep1.Controls.Add(Me.lblStep1Text)
        Me.pnlStep1.Controls.Add(Me.lblStep1Title)
        Me.pnlStep1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlStep1.Location = New System.Drawing.Point(0, 100)
        Me.pnlStep1.Name = "pnlStep1"
        Me.pnlStep1.Size = New System.Drawing.Size(332, 77)
        Me.pnlStep1.TabIndex = 4
        '
        'btnStep1Next
        '
        Me.btnStep1Next.Enabled = False
        Me.btnStep1Next.Location = New System.Drawing.Point(227, 44)
        Me.btnStep1Next.Name = "btnStep1Next"
        Me.btnStep1Next.Size = New System.Drawing.Size(100, 27)
        Me.btnStep1Next.TabIndex = 4
        Me.btnStep1Next.Text = "Next Step"
        Me.tlpWelcome.SetToolTip(Me.btnStep1Next, "Click ""Next Step"" to proceed to Step 2")
        Me.btnStep1Next.UseVisualStyleBackColor = True
        '
        'rdbMotorModule
        '
        Me.rdbMotorModule.AutoSize = True
        Me.rdbMotorModule.Enabled = False
        Me.rdbMotorModule.Location = New System.Drawing.Point(165, 21)
        Me.rdbMotorModule.Name = "rdbMotorModule"
        Me.rdbMotorModule.Size = New System.Drawing.Size(90, 17)
        Me.rdbMotorModule.TabIndex = 3
        Me.rdbMotorModule.Text = "Motor Module"
        Me.tlpWelcome.SetToolTip(Me.rdbMotorModule, "Select Motor module to operate a Motor Module")
        Me.rdbMotorModule.UseVisualStyleBackColor = True
        '
        'rdbEvalKit
        '
        Me.rdbEvalKit.AutoSize = True
        Me.rdbEvalKit.Location = New System.Drawing.Point(69, 21)
        Me.rdbEvalKit.Name = "rdbEvalKit"
        Me.rdbEvalKit.Size = New System.Drawing.Size(90, 17)
        Me.rdbEvalKit.TabIndex = 2
        Me.rdbEvalKit.Text = "Evaluation Kit"
        Me.tlpWelcome.SetToolTip(Me.rdbEvalKit, "Select Evaluation Kit to use the Evaluation Kit")
        Me.rdbEvalKit.UseVisualStyleBackColor = True
        '
        'lblStep1Text
        '
        Me.lblStep1Text.AutoSize = True
        Me.lblStep1Text.Location = New System.Drawing.Point(67, 4)
        Me.lblStep1Text.Name = "lblStep1Text"
        Me.lblStep1Text.Size = New System.Drawing.Size(137, 13)
        Me.lblStep1Text.TabIndex = 1
        Me.lblStep1Text.Text = "Choose the hardware used."
        '
        'lblStep1Title
        '
        Me.lblStep1Title.AutoSize = True
        Me.lblStep1Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep1Title.Location = New System.Drawing.Point(12, 3)
        Me.lblStep1Title.Name = "lblStep1Title"
        Me.lblStep1Title.Size = New System.Drawing.Size(48, 13)
        Me.lblStep1Title.TabIndex = 0
        Me.lblStep1Title.Text = "Step 1:"
        '
        'pnlWelcome
        '
        Me.pnlWelcome.Controls.Add(Me.lblWelcomeText)
        Me.pnlWelcome.Controls.Add(Me.lblWelcomeTitle)
        Me.pnlWelcome.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlWelcome.Location = New System.Drawing.Point(0, 0)
        Me.pnlWelcome.Name = "pnlWelcome"
        Me.pnlWelcome.Size = New System.Drawing.Size(332, 100)
        Me.pnlWelcome.TabIndex = 0
        '
        'lblWelcomeText
        '
        Me.lblWelcomeText.Location = New System.Drawing.Point(14, 46)
        Me.lblWelcomeText.Name = "lblWelcomeText"
        Me.lblWelcomeText.Size = New System.Drawing.Size(315, 50)
        Me.lblWelcomeText.TabIndex = 1
        Me.lblWelcomeText.Text = "lblWelcomeText"
        '
        'lblWelcomeTitle
        '
        Me.lblWelcomeTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWelcomeTitle.Location = New System.Drawing.Point(12, 9)
        Me.lblWelcomeTitle.Name = "lblWelcomeTitle"
        Me.lblWelcomeTitle.Size = New System.Drawing.Size(310, 31)
        Me.lblWelcomeTitle.TabIndex = 0
        Me.lblWelcomeTitle.Text = "lblWelcomeTitle"
        '
        'pnlWelcomeRight
        '
        Me.pnlWelcomeRight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlWelcomeRight.Controls.Add(Me.wbbWelcomeHelp)
        Me.pnlWelcomeRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlWelcomeRight.Location = New System.Drawing.Point(332, 0)
        Me.pnlWelcomeRight.Name = "pnlWelcomeRight"
        Me.pnlWelcomeRight.Size = New System.Drawing.Size(610, 646)
        Me.pnlWelcomeRight.TabIndex = 1
        '
        'wbbWelcomeHelp
        '
        Me.wbbWelcomeHelp.AllowWebBrowserDrop = False
        Me.wbbWelcomeHelp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbbWelcomeHelp.Location = New System.Drawing.Point(0, 0)
        Me.wbbWelcomeHelp.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbbWelcomeHelp.Name = "wbbWelcomeHelp"
        Me.wbbWelcomeHelp.Size = New System.Drawing.Size(606, 642)
        Me.wbbWelcomeHelp.TabIndex = 0
        '
        'tlpWelcome
        '
        Me.tlpWelcome.ToolTipTitle = "Welcome"
        '
        'frmWelcome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(942, 646)
        Me.Controls.Add(Me.pnlWelcomeRight)
        Me.Controls.Add(Me.pnlMainLeft)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(950, 680)
        Me.Name = "frmWelcome"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormTitle"
        Me.pnlMainLeft.ResumeLayout(False)
        Me.pnlStep6.ResumeLayout(False)
        Me.pnlStep6.PerformLayout()
        Me.pnlStep5.ResumeLayout(False)
        Me.pnlStep5.PerformLayout()
        Me.pnlStep4.ResumeLayout(False)
        Me.pnlStep4.PerformLayout()
        Me.pnlStep3.ResumeLayout(False)
        Me.pnlStep3.PerformLayout()
        Me.pnlStep2.ResumeLayout(False)
        Me.pnlStep2.PerformLayout()
        Me.pnlStep1.ResumeLayout(False)
        Me.pnlStep1.PerformLayout()
        Me.pnlWelcome.ResumeLayout(False)
        Me.pnlWelcomeRight.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMainLeft As System.Windows.Forms.Panel
    Friend WithEvents pnlWelcome As System.Windows.Forms.Panel
    Friend WithEvents lblWelcomeTitle As System.Windows.Forms.Label
    Friend WithEvents lblWelcomeText As System.Windows.Forms.Label
    Friend WithEvents pnlWelcomeRight As System.Windows.Forms.Panel
    Friend WithEvents wbbWelcomeHelp As System.Windows.Forms.WebBrowser
    Friend WithEvents pnlStep2 As System.Windows.Forms.Panel
    Friend WithEvents lblStep2Text As System.Windows.Forms.Label
    Friend WithEvents lblStep2Title As System.Windows.Forms.Label
    Friend WithEvents btnStep2Next As System.Windows.Forms.Button
    Friend WithEvents pnlStep5 As System.Windows.Forms.Panel
    Friend WithEvents btnStep5Next As System.Windows.Forms.Button
    Friend WithEvents btnStep5Prev As System.Windows.Forms.Button
    Friend WithEvents lblStep5Text As System.Windows.Forms.Label
    Friend WithEvents lblStep5Title As System.Windows.Forms.Label
    Friend WithEvents pnlStep6 As System.Windows.Forms.Panel
    Friend WithEvents btnStep6Prev As System.Windows.Forms.Button
    Friend WithEvents btnStep6Next As System.Windows.Forms.Button
    Friend WithEvents lblStep6Text As System.Windows.Forms.Label
    Friend WithEvents lblStep6Title As System.Windows.Forms.Label
    Friend WithEvents rdbEasyToUse As System.Windows.Forms.RadioButton
    Friend WithEvents rdbProfessional As System.Windows.Forms.RadioButton
    Friend WithEvents tlpWelcome As System.Windows.Forms.ToolTip
    Friend WithEvents rdbExpert As System.Windows.Forms.RadioButton
    Friend WithEvents pnlStep4 As System.Windows.Forms.Panel
    Friend WithEvents pnlStep1 As System.Windows.Forms.Panel
    Friend WithEvents lblStep1Title As System.Windows.Forms.Label
    Friend WithEvents lblStep1Text As System.Windows.Forms.Label
    Friend WithEvents rdbEvalKit As System.Windows.Forms.RadioButton
    Friend WithEvents rdbMotorModule As System.Windows.Forms.RadioButton
    Friend WithEvents btnStep2Prev As System.Windows.Forms.Button
    Friend WithEvents btnStep1Next As System.Windows.Forms.Button
    Friend WithEvents lblStep4Title As System.Windows.Forms.Label
    Friend WithEvents lblStep4Text As System.Windows.Forms.Label
    Friend WithEvents btnStep4Next As System.Windows.Forms.Button
    Friend WithEvents btnStep4Prev As System.Windows.Forms.Button
    Friend WithEvents cmbExample As System.Windows.Forms.ComboBox
    Friend WithEvents pnlStep3 As System.Windows.Forms.Panel
    Friend WithEvents lblStep3Title As System.Windows.Forms.Label
    Friend WithEvents lblStep3Text As System.Windows.Forms.Label
    Friend WithEvents btnStep3Next As System.Windows.Forms.Button
    Friend WithEvents btnStep3Prev As System.Windows.Forms.Button
    Friend WithEvents rdb400 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb500 As System.Windows.Forms.RadioButton
    Friend WithEvents cmbStepperDriver As System.Windows.Forms.ComboBox

End Class
