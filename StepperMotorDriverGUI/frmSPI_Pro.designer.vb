Partial Public Class frmSPI_Pro
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSPI_Pro))

        '        
        'grpCR3Read
        '        
        Me.grpCR3Read.Controls.Add(Me.Label148)
        Me.grpCR3Read.Controls.Add(Me.lblStrobeCHex)
        Me.grpCR3Read.Controls.Add(Me.lblStrobeC)
        Me.grpCR3Read.Controls.Add(Me.Label147)
        Me.grpCR3Read.Controls.Add(Me.lblStrobeBHex)
        Me.grpCR3Read.Controls.Add(Me.lblStrobeB)
        Me.grpCR3Read.Controls.Add(Me.Label146)
        Me.grpCR3Read.Controls.Add(Me.lblModeControlHex)
        Me.grpCR3Read.Controls.Add(Me.lblModeControl)
        Me.grpCR3Read.Controls.Add(Me.Label145)
        Me.grpCR3Read.Controls.Add(Me.lblCR3Read)
        Me.grpCR3Read.Controls.Add(Me.Label143)
        Me.grpCR3Read.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpCR3Read.Location = New System.Drawing.Point(0, 0)
        Me.grpCR3Read.Name = "grpCR3Read"
        Me.grpCR3Read.Size = New System.Drawing.Size(237, 202)
        Me.grpCR3Read.TabIndex = 0
        Me.grpCR3Read.TabStop = False
        Me.grpCR3Read.Text = "Read Control Register 3 (CR3)"
        '        
        'lnkCR3ReadHelp
        '        
        Me.lnkCR3ReadHelp.AutoSize = True
        Me.lnkCR3ReadHelp.Location = New System.Drawing.Point(8, 174)
        Me.lnkCR3ReadHelp.Name = "lnkCR3ReadHelp"
        Me.lnkCR3ReadHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkCR3ReadHelp.TabIndex = 15
        Me.lnkCR3ReadHelp.TabStop = True
        Me.lnkCR3ReadHelp.Text = "Help Me!"
        Me.tlpCR3.SetToolTip(Me.lnkCR3ReadHelp, "Click here for help on reading Control Register 3 (CR3)")
        '        
        'btnCR3Read
        '        
        Me.btnCR3Read.Location = New System.Drawing.Point(131, 167)
        Me.btnCR3Read.Name = "btnCR3Read"
        Me.btnCR3Read.Size = New System.Drawing.Size(100, 27)
        Me.btnCR3Read.TabIndex = 14
        Me.btnCR3Read.Text = "Read CR3"
        Me.tlpCR3.SetToolTip(Me.btnCR3Read, "Press this button to read Control Register 3 (CR3)")
        Me.btnCR3Read.UseVisualStyleBackColor = True
        '        
        'lblStrobeEHex
        '        
        Me.lblStrobeEHex.AutoSize = True
        Me.lblStrobeEHex.Location = New System.Drawing.Point(130, 145)
        Me.lblStrobeEHex.Name = "lblStrobeEHex"
        Me.lblStrobeEHex.Size = New System.Drawing.Size(16, 13)
        Me.lblStrobeEHex.TabIndex = 13
        Me.lblStrobeEHex.Text = "..."
        Me.tlpCR3.SetToolTip(Me.lblStrobeEHex, "Displays the Compensation Bridge Active Time"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(hexadecimal notation)."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"Re"& _ 
                "ad CR3"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current value.")
        '        
        'lblStrobeE
        '        
        Me.lblStrobeE.AutoSize = True
        Me.lblStrobeE.Location = New System.Drawing.Point(130, 132)
        Me.lblStrobeE.Name = "lblStrobeE"
        Me.lblStrobeE.Size = New System.Drawing.Size(16, 13)
        Me.lblStrobeE.TabIndex = 12
        Me.lblStrobeE.Text = "..."
        Me.tlpCR3.SetToolTip(Me.lblStrobeE, "Displays the Compensation Bridge Active Time."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"R"& _ 
                "ead CR3"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current value.")
        '        
        'Label148
        '        
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(3, 132)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(121, 13)
        Me.Label148.TabIndex = 11
        Me.Label148.Text = "Comp. Bridge Act. Time:"
        Me.tlpCR3.SetToolTip(Me.Label148, "Displays the Compensation Bridge Active Time."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"R"& _ 
                "ead CR3"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current value.")
        '        
        'lblStrobeCHex
        '        
        Me.lblStrobeCHex.AutoSize = True
        Me.lblStrobeCHex.Location = New System.Drawing.Point(130, 114)
        Me.lblStrobeCHex.Name = "lblStrobeCHex"
        Me.lblStrobeCHex.Size = New System.Drawing.Size(16, 13)
        Me.lblStrobeCHex.TabIndex = 10
        Me.lblStrobeCHex.Text = "..."
        Me.tlpCR3.SetToolTip(Me.lblStrobeCHex, "Displays the value of the Switching Time Top/Bottom Regulation"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(hexadecimal notation)."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press"& _ 
                " the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"Read CR3"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current value.")
        '        
        'lblStrobeC
        '        
        Me.lblStrobeC.AutoSize = True
        Me.lblStrobeC.Location = New System.Drawing.Point(130, 101)
        Me.lblStrobeC.Name = "lblStrobeC"
        Me.lblStrobeC.Size = New System.Drawing.Size(16, 13)
        Me.lblStrobeC.TabIndex = 9
        Me.lblStrobeC.Text = "..."
        Me.tlpCR3.SetToolTip(Me.lblStrobeC, "Displays the value of the Switching Time Top/Bottom Regulation."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"R"& _ 
                "ead CR3"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current value.")
        '        
        'Label147
        '        
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(9, 101)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(111, 13)
        Me.Label147.TabIndex = 8
        Me.Label147.Text = "Switch Time Top/Bot:"
        Me.tlpCR3.SetToolTip(Me.Label147, "Displays the value of the Switching Time Top/Bottom Regulation."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"R"& _ 
                "ead CR3"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current value.")
        '        
        'lblStrobeBHex
        '        
        Me.lblStrobeBHex.AutoSize = True
        Me.lblStrobeBHex.Location = New System.Drawing.Point(130, 83)
        Me.lblStrobeBHex.Name = "lblStrobeBHex"
        Me.lblStrobeBHex.Size = New System.Drawing.Size(16, 13)
        Me.lblStrobeBHex.TabIndex = 7
        Me.lblStrobeBHex.Text = "..."
        Me.tlpCR3.SetToolTip(Me.lblStrobeBHex, "Displays the Don Mask Comparator value"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(hexadecimal notation)."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)& _ 
                "Read CR3"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current value.")
        '        
        'lblStrobeB
        '        
        Me.lblStrobeB.AutoSize = True
        Me.lblStrobeB.Location = New System.Drawing.Point(130, 70)
        Me.lblStrobeB.Name = "lblStrobeB"
        Me.lblStrobeB.Size = New System.Drawing.Size(16, 13)
        Me.lblStrobeB.TabIndex = 6
        Me.lblStrobeB.Text = "..."
        Me.tlpCR3.SetToolTip(Me.lblStrobeB, "Displays the Don Mask Comparator value."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"Read CR3"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft. _ 
                VisualBasic.ChrW(32)&"button for the current value.")
        '        
        'Label146
        '        
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(65, 70)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(59, 13)
        Me.Label146.TabIndex = 5
        Me.Label146.Text = "Don Mask:"
        Me.tlpCR3.SetToolTip(Me.Label146, "Displays the Don Mask Comparator value."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"Read CR3"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft. _ 
                VisualBasic.ChrW(32)&"button for the current value.")
        '        
        'lblModeControlHex
        '        
        Me.lblModeControlHex.AutoSize = True
        Me.lblModeControlHex.Location = New System.Drawing.Point(130, 52)
        Me.lblModeControlHex.Name = "lblModeControlHex"
        Me.lblModeControlHex.Size = New System.Drawing.Size(16, 13)
        Me.lblModeControlHex.TabIndex = 4
        Me.lblModeControlHex.Text = "..."
        Me.tlpCR3.SetToolTip(Me.lblModeControlHex, "Displays the Mode Control"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(hexadecimal notation)."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft. _ 
                VisualBasic.ChrW(34)&"Read CR3"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current status.")
        '        
        'lblModeControl
        '        
        Me.lblModeControl.AutoSize = True
        Me.lblModeControl.Location = New System.Drawing.Point(130, 39)
        Me.lblModeControl.Name = "lblModeControl"
        Me.lblModeControl.Size = New System.Drawing.Size(16, 13)
        Me.lblModeControl.TabIndex = 3
        Me.lblModeControl.Text = "..."
        Me.tlpCR3.SetToolTip(Me.lblModeControl, "Displays the Mode Control."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"Read CR3"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current status.")
        '        
        'Label145
        '        
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(51, 39)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(73, 13)
        Me.Label145.TabIndex = 2
        Me.Label145.Text = "Mode Control:"
        Me.tlpCR3.SetToolTip(Me.Label145, "Displays the Mode Control."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"Read CR3"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current status.")
        '        
        'lblCR3Read
        '        
        Me.lblCR3Read.AutoSize = True
        Me.lblCR3Read.Location = New System.Drawing.Point(166, 18)
        Me.lblCR3Read.Name = "lblCR3Read"
        Me.lblCR3Read.Size = New System.Drawing.Size(16, 13)
        Me.lblCR3Read.TabIndex = 1
        Me.lblCR3Read.Text = "..."
        Me.tlpCR3.SetToolTip(Me.lblCR3Read, "Displays the data of Control Register 3 (CR3)."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"This data is located at address &H08."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Data is in hexadecimal notation."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft. _ 
                VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"Read CR3"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current data.")
        '        
        'Label143
        '        
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(6, 18)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(154, 13)
        Me.Label143.TabIndex = 0
        Me.Label143.Text = "Control Register 3 (Addr &&H08):"
        Me.tlpCR3.SetToolTip(Me.Label143, "Displays the data of Control Register 3 (CR3)."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"This data is located at address &H08."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft. _ 
                VisualBasic.ChrW(34)&"Read CR3"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current data.")
        '        
        'Panel18
        '        
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel18.Location = New System.Drawing.Point(0, 335)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(237, 316)
        Me.Panel18.TabIndex = 1
        '        
        'pnlCR3Set
        '        
        Me.pnlCR3Set.Controls.Add(Me.grpCR3Set)
        Me.pnlCR3Set.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCR3Set.Location = New System.Drawing.Point(0, 0)
        Me.pnlCR3Set.Name = "pnlCR3Set"
        Me.pnlCR3Set.Size = New System.Drawing.Size(237, 335)
        Me.pnlCR3Set.TabIndex = 0
        '        
        'grpCR3Set
        '        
        Me.grpCR3Set.Controls.Add(Me.lnkCR3SetHelp)
        Me.grpCR3Set.Controls.Add(Me.btnCR3Set)
        Me.grpCR3Set.Controls.Add(Me.grpStrobeE)
        Me.grpCR3Set.Controls.Add(Me.grpStrobeC)
        Me.grpCR3Set.Controls.Add(Me.grpStrobeB)
        Me.grpCR3Set.Controls.Add(Me.grpModeControl)
        Me.grpCR3Set.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpCR3Set.Location = New System.Drawing.Point(0, 0)
        Me.grpCR3Set.Name = "grpCR3Set"
        Me.grpCR3Set.Size = New System.Drawing.Size(237, 335)
        Me.grpCR3Set.TabIndex = 0
        Me.grpCR3Set.TabStop = False
        Me.grpCR3Set.Text = "Set Control Register 3 (CR3)"
        '        
        'lnkCR3SetHelp
        '        
        Me.lnkCR3SetHelp.AutoSize = True
        Me.lnkCR3SetHelp.Location = New System.Drawing.Point(8, 306)
        Me.lnkCR3SetHelp.Name = "lnkCR3SetHelp"
        Me.lnkCR3SetHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkCR3SetHelp.TabIndex = 5
        Me.lnkCR3SetHelp.TabStop = True
        Me.lnkCR3SetHelp.Text = "Help Me!"
        Me.tlpCR3.SetToolTip(Me.lnkCR3SetHelp, "Click here for help on setting Control Register 3 (CR3)")
        '        
        'btnCR3Set
        '        
        Me.btnCR3Set.Location = New System.Drawing.Point(131, 299)
        Me.btnCR3Set.Name = "btnCR3Set"
        Me.btnCR3Set.Size = New System.Drawing.Size(100, 27)
        Me.btnCR3Set.TabIndex = 4
        Me.btnCR3Set.Text = "Set CR3"
        Me.tlpCR3.SetToolTip(Me.btnCR3Set, "Press this button to set Control Register 3 (CR3)")
        Me.btnCR3Set.UseVisualStyleBackColor = True
        '        
        'grpStrobeE
        '        
        Me.grpStrobeE.Controls.Add(Me.Label142)
        Me.grpStrobeE.Controls.Add(Me.Label140)
        Me.grpStrobeE.Controls.Add(Me.cmbStrobeEHex)
        Me.grpStrobeE.Controls.Add(Me.cmbStrobeE)
        Me.grpStrobeE.Location = New System.Drawing.Point(6, 223)
        Me.grpStrobeE.Name = "grpStrobeE"
        Me.grpStrobeE.Size = New System.Drawing.Size(225, 69)
        Me.grpStrobeE.TabIndex = 3
        Me.grpStrobeE.TabStop = False
        '        
        'Label142
        '        
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(186, 17)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(24, 13)
        Me.Label142.TabIndex = 3
        Me.Label142.Text = "[us]"
        '        
        'Label140
        '        
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(0, 16)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(118, 13)
        Me.Label140.TabIndex = 2
        Me.Label140.Text = "Comp. Bridge Act Time:"
        Me.tlpCR3.SetToolTip(Me.Label140, "Set Compensation Bridge Active Time")
        '        
        'cmbStrobeEHex
        '        
        Me.cmbStrobeEHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStrobeEHex.FormattingEnabled = True
        Me.cmbStrobeEHex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03"})
        Me.cmbStrobeEHex.Location = New System.Drawing.Point(120, 40)
        Me.cmbStrobeEHex.Name = "cmbStrobeEHex"
        Me.cmbStrobeEHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbStrobeEHex.TabIndex = 1
        Me.tlpCR3.SetToolTip(Me.cmbStrobeEHex, "Change Compensation Bridge Active Time"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(hexadecimal notation)")
        '        
        'cmbStrobeE
        '        
        Me.cmbStrobeE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStrobeE.FormattingEnabled = True
        Me.cmbStrobeE.Items.AddRange(New Object() {"1.5", "3", "4", "6.5"})
        Me.cmbStrobeE.Location = New System.Drawing.Point(120, 13)
        Me.cmbStrobeE.Name = "cmbStrobeE"
        Me.cmbStrobeE.Size = New System.Drawing.Size(60, 21)
        Me.cmbStrobeE.TabIndex = 0
        Me.tlpCR3.SetToolTip(Me.cmbStrobeE, "Change Compensation Bridge Active Time")
        '        
        'grpStrobeC
        '        
        Me.grpStrobeC.Controls.Add(Me.lblStrobeC_PWM)
        Me.grpStrobeC.Controls.Add(Me.Label139)
        Me.grpStrobeC.Controls.Add(Me.Label137)
        Me.grpStrobeC.Controls.Add(Me.cmbStrobeCHex)
        Me.grpStrobeC.Controls.Add(Me.cmbStrobeC)
        Me.grpStrobeC.Location = New System.Drawing.Point(6, 154)
        Me.grpStrobeC.Name = "grpStrobeC"
        Me.grpStrobeC.Size = New System.Drawing.Size(225, 69)
        Me.grpStrobeC.TabIndex = 2
        Me.grpStrobeC.TabStop = False
        '        
        'lblStrobeC_PWM
        '        
        Me.lblStrobeC_PWM.AutoSize = True
        Me.lblStrobeC_PWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStrobeC_PWM.ForeColor = System.Drawing.Color.Red
        Me.lblStrobeC_PWM.Location = New System.Drawing.Point(32, 31)
        Me.lblStrobeC_PWM.Name = "lblStrobeC_PWM"
        Me.lblStrobeC_PWM.Size = New System.Drawing.Size(165, 13)
        Me.lblStrobeC_PWM.TabIndex = 4
        Me.lblStrobeC_PWM.Text = "PWM Frequency changed!!!"
        Me.lblStrobeC_PWM.Visible = False
        '        
        'Label139
        '        
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(186, 16)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(21, 13)
        Me.Label139.TabIndex = 3
        Me.Label139.Text = "[%]"
        '        
        'Label137
        '        
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(3, 16)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(111, 13)
        Me.Label137.TabIndex = 2
        Me.Label137.Text = "Switch Time Top/Bot:"
        Me.tlpCR3.SetToolTip(Me.Label137, "Set Switch Time Top/Bottom Regulation")
        '        
        'cmbStrobeCHex
        '        
        Me.cmbStrobeCHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStrobeCHex.FormattingEnabled = True
        Me.cmbStrobeCHex.Items.AddRange(New Object() {"&H00", "&H01"})
        Me.cmbStrobeCHex.Location = New System.Drawing.Point(120, 40)
        Me.cmbStrobeCHex.Name = "cmbStrobeCHex"
        Me.cmbStrobeCHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbStrobeCHex.TabIndex = 1
        Me.tlpCR3.SetToolTip(Me.cmbStrobeCHex, "Change Switch Time Top/Bottom Regulation"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(hexadecimal notation)")
        '        
        'cmbStrobeC
        '        
        Me.cmbStrobeC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStrobeC.FormattingEnabled = True
        Me.cmbStrobeC.Items.AddRange(New Object() {"86", "78.57"})
        Me.cmbStrobeC.Location = New System.Drawing.Point(120, 13)
        Me.cmbStrobeC.Name = "cmbStrobeC"
        Me.cmbStrobeC.Size = New System.Drawing.Size(60, 21)
        Me.cmbStrobeC.TabIndex = 0
        Me.tlpCR3.SetToolTip(Me.cmbStrobeC, "Change Switch Time Top/Bottom Regulation")
        '        
        'grpStrobeB
        '        
        Me.grpStrobeB.Controls.Add(Me.Label136)
        Me.grpStrobeB.Controls.Add(Me.Label135)
        Me.grpStrobeB.Controls.Add(Me.cmbStrobeBHex)
        Me.grpStrobeB.Controls.Add(Me.cmbStrobeB)
        Me.grpStrobeB.Location = New System.Drawing.Point(6, 85)
        Me.grpStrobeB.Name = "grpStrobeB"
        Me.grpStrobeB.Size = New System.Drawing.Size(225, 69)
        Me.grpStrobeB.TabIndex = 1
        Me.grpStrobeB.TabStop = False
        '        
        'Label136
        '        
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(186, 16)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(24, 13)
        Me.Label136.TabIndex = 3
        Me.Label136.Text = "[us]"
        '        
        'Label135
        '        
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(55, 16)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(59, 13)
        Me.Label135.TabIndex = 2
        Me.Label135.Text = "Don Mask:"
        Me.tlpCR3.SetToolTip(Me.Label135, "Set Don Mask Comparator")
        '        
        'cmbStrobeBHex
        '        
        Me.cmbStrobeBHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStrobeBHex.FormattingEnabled = True
        Me.cmbStrobeBHex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03"})
        Me.cmbStrobeBHex.Location = New System.Drawing.Point(120, 40)
        Me.cmbStrobeBHex.Name = "cmbStrobeBHex"
        Me.cmbStrobeBHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbStrobeBHex.TabIndex = 1
        Me.tlpCR3.SetToolTip(Me.cmbStrobeBHex, "Change Don Mask Comparator"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(hexadecimal notation)")
        '        
        'cmbStrobeB
        '        
        Me.cmbStrobeB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStrobeB.FormattingEnabled = True
        Me.cmbStrobeB.Items.AddRange(New Object() {"2", "4", "6", "9.5"})
        Me.cmbStrobeB.Location = New System.Drawing.Point(120, 13)
        Me.cmbStrobeB.Name = "cmbStrobeB"
        Me.cmbStrobeB.Size = New System.Drawing.Size(60, 21)
        Me.cmbStrobeB.TabIndex = 0
        Me.tlpCR3.SetToolTip(Me.cmbStrobeB, "Change Don Mask Comparator")
        '        
        'grpModeControl
        '        
        Me.grpModeControl.Controls.Add(Me.cmbModeControlHex)
        Me.grpModeControl.Controls.Add(Me.cmbModeControl)
        Me.grpModeControl.Controls.Add(Me.Label134)
        Me.grpModeControl.Location = New System.Drawing.Point(6, 16)
        Me.grpModeControl.Name = "grpModeControl"
        Me.grpModeControl.Size = New System.Drawing.Size(225, 69)
        Me.grpModeControl.TabIndex = 0
        Me.grpModeControl.TabStop = False
        '        
        'cmbModeControlHex
        '        
        Me.cmbModeControlHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModeControlHex.FormattingEnabled = True
        Me.cmbModeControlHex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03"})
        Me.cmbModeControlHex.Location = New System.Drawing.Point(120, 40)
        Me.cmbModeControlHex.Name = "cmbModeControlHex"
        Me.cmbModeControlHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbModeControlHex.TabIndex = 2
        Me.tlpCR3.SetToolTip(Me.cmbModeControlHex, "Change Mode Control"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(hexadecimal notation)")
        '        
        'cmbModeControl
        '        
        Me.cmbModeControl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModeControl.FormattingEnabled = True
        Me.cmbModeControl.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.cmbModeControl.Location = New System.Drawing.Point(120, 13)
        Me.cmbModeControl.Name = "cmbModeControl"
        Me.cmbModeControl.Size = New System.Drawing.Size(60, 21)
        Me.cmbModeControl.TabIndex = 1
        Me.tlpCR3.SetToolTip(Me.cmbModeControl, "Change Mode Control")
        '        
        'Label134
        '        
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(41, 16)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(73, 13)
        Me.Label134.TabIndex = 0
        Me.Label134.Text = "Mode Control:"
        Me.tlpCR3.SetToolTip(Me.Label134, "Set Mode Control")
        '        
        'pnlWR
        '        
        Me.pnlWR.Controls.Add(Me.pnlWRRead)
        Me.pnlWR.Controls.Add(Me.Panel7)
        Me.pnlWR.Controls.Add(Me.pnlWRSet)
        Me.pnlWR.Location = New System.Drawing.Point(3, 3)
        Me.pnlWR.Name = "pnlWR"
        Me.pnlWR.Size = New System.Drawing.Size(237, 990)
        Me.pnlWR.TabIndex = 4
        '        
        'pnlWRRead
        '        
        Me.pnlWRRead.Controls.Add(Me.grpWRRead)
        Me.pnlWRRead.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlWRRead.Location = New System.Drawing.Point(0, 584)
        Me.pnlWRRead.Name = "pnlWRRead"
        Me.pnlWRRead.Size = New System.Drawing.Size(237, 168)
        Me.pnlWRRead.TabIndex = 2
        '        
        'grpWRRead
        '        
        Me.grpWRRead.Controls.Add(Me.lnkWRReadHelp)
        Me.grpWRRead.Controls.Add(Me.btnWRRead)
        Me.grpWRRead.Controls.Add(Me.lblShortTimLimitHex)
        Me.grpWRRead.Controls.Add(Me.lblShortTimLimit)
        Me.grpWRRead.Controls.Add(Me.lblWDTHex)
        Me.grpWRRead.Controls.Add(Me.lblWDT)
        Me.grpWRRead.Controls.Add(Me.lblWDEnHex)
        Me.grpWRRead.Controls.Add(Me.lblWDEn)
        Me.grpWRRead.Controls.Add(Me.lblShortTimLimitText)
        Me.grpWRRead.Controls.Add(Me.Label55)
        Me.grpWRRead.Controls.Add(Me.Label54)
        Me.grpWRRead.Controls.Add(Me.lblWRRead)
        Me.grpWRRead.Controls.Add(Me.Label53)
        Me.grpWRRead.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpWRRead.Location = New System.Drawing.Point(0, 0)
        Me.grpWRRead.Name = "grpWRRead"
        Me.grpWRRead.Size = New System.Drawing.Size(237, 168)
        Me.grpWRRead.TabIndex = 0
        Me.grpWRRead.TabStop = False
        Me.grpWRRead.Text = "Read Watchdog Register (WR)"
        '        
        'lnkWRReadHelp
        '        
        Me.lnkWRReadHelp.AutoSize = True
        Me.lnkWRReadHelp.Location = New System.Drawing.Point(6, 140)
        Me.lnkWRReadHelp.Name = "lnkWRReadHelp"
        Me.lnkWRReadHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkWRReadHelp.TabIndex = 15
        Me.lnkWRReadHelp.TabStop = True
        Me.lnkWRReadHelp.Text = "Help Me!"
        Me.tlpWR.SetToolTip(Me.lnkWRReadHelp, "Click here for help on reading Watchdog Register (WR)")
        '        
        'btnWRRead
        '        
        Me.btnWRRead.Location = New System.Drawing.Point(129, 133)
        Me.btnWRRead.Name = "btnWRRead"
        Me.btnWRRead.Size = New System.Drawing.Size(100, 27)
        Me.btnWRRead.TabIndex = 14
        Me.btnWRRead.Text = "Read WR"
        Me.tlpWR.SetToolTip(Me.btnWRRead, "Press this button to read Watchdog Register (WR)")
        Me.btnWRRead.UseVisualStyleBackColor = True
        '        
        'lblShortTimLimitHex
        '        
        Me.lblShortTimLimitHex.AutoSize = True
        Me.lblShortTimLimitHex.Location = New System.Drawing.Point(122, 114)
        Me.lblShortTimLimitHex.Name = "lblShortTimLimitHex"
        Me.lblShortTimLimitHex.Size = New System.Drawing.Size(16, 13)
        Me.lblShortTimLimitHex.TabIndex = 11
        Me.lblShortTimLimitHex.Text = "..."
        Me.tlpWR.SetToolTip(Me.lblShortTimLimitHex, "Displays the Open Coil Time-Out value"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(hexadecimal value)."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic. _ 
                ChrW(34)&"Read WR"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current value.")
        '        
        'lblShortTimLimit
        '        
        Me.lblShortTimLimit.AutoSize = True
        Me.lblShortTimLimit.Location = New System.Drawing.Point(122, 101)
        Me.lblShortTimLimit.Name = "lblShortTimLimit"
        Me.lblShortTimLimit.Size = New System.Drawing.Size(16, 13)
        Me.lblShortTimLimit.TabIndex = 10
        Me.lblShortTimLimit.Text = "..."
        Me.tlpWR.SetToolTip(Me.lblShortTimLimit, "Displays the Open Coil Time-Out value."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"Read WR"&Global. _ 
                Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current value.")
        '        
        'lblWDTHex
        '        
        Me.lblWDTHex.AutoSize = True
        Me.lblWDTHex.Location = New System.Drawing.Point(122, 83)
        Me.lblWDTHex.Name = "lblWDTHex"
        Me.lblWDTHex.Size = New System.Drawing.Size(16, 13)
        Me.lblWDTHex.TabIndex = 9
        Me.lblWDTHex.Text = "..."
        Me.tlpWR.SetToolTip(Me.lblWDTHex, "Displays the Watchdog Time-Out value"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(hexadecimal notation)."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic. _ 
                ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"Read WR"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current value.")
        '        
        'lblWDT
        '        
        Me.lblWDT.AutoSize = True
        Me.lblWDT.Location = New System.Drawing.Point(122, 70)
        Me.lblWDT.Name = "lblWDT"
        Me.lblWDT.Size = New System.Drawing.Size(16, 13)
        Me.lblWDT.TabIndex = 8
        Me.lblWDT.Text = "..."
        Me.tlpWR.SetToolTip(Me.lblWDT, "Displays the Watchdog Time-Out value."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"Read WR"&Global.Microsoft.VisualBasic.ChrW(34)& _ 
                Global.Microsoft.VisualBasic.ChrW(32)&"button for the current value.")
        '        
        'lblWDEnHex
        '        
        Me.lblWDEnHex.AutoSize = True
        Me.lblWDEnHex.Location = New System.Drawing.Point(122, 52)
        Me.lblWDEnHex.Name = "lblWDEnHex"
        Me.lblWDEnHex.Size = New System.Drawing.Size(16, 13)
        Me.lblWDEnHex.TabIndex = 7
        Me.lblWDEnHex.Text = "..."
        Me.tlpWR.SetToolTip(Me.lblWDEnHex, "Displays the status of the Watchdog"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(hexadecimal notation)."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global. _ 
                Microsoft.VisualBasic.ChrW(34)&"Read WR"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current status.")
        '        
        'lblWDEn
        '        
        Me.lblWDEn.AutoSize = True
        Me.lblWDEn.Location = New System.Drawing.Point(122, 39)
        Me.lblWDEn.Name = "lblWDEn"
        Me.lblWDEn.Size = New System.Drawing.Size(16, 13)
        Me.lblWDEn.TabIndex = 6
        Me.lblWDEn.Text = "..."
        Me.tlpWR.SetToolTip(Me.lblWDEn, "Displays the status of the Watchdog."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"Read WR"&Global.Microsoft.VisualBasic. _ 
                ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current status.")
        '        
        'lblShortTimLimitText
        '        
        Me.lblShortTimLimitText.AutoSize = True
        Me.lblShortTimLimitText.Location = New System.Drawing.Point(14, 101)
        Me.lblShortTimLimitText.Name = "lblShortTimLimitText"
        Me.lblShortTimLimitText.Size = New System.Drawing.Size(102, 13)
        Me.lblShortTimLimitText.TabIndex = 4
        Me.lblShortTimLimitText.Text = "Open Coil Time-Out:"
        Me.tlpWR.SetToolTip(Me.lblShortTimLimitText, "Displays the Open Coil Time-Out value."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"Read WR"& _ 
                Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current value.")
        '        
        'Label55
        '        
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(10, 70)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(106, 13)
        Me.Label55.TabIndex = 3
        Me.Label55.Text = "Watchdog Time-Out:"
        Me.tlpWR.SetToolTip(Me.Label55, "Displays the Watchdog Time-Out value."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"Read WR"&Global.Microsoft.VisualBasic.ChrW(34)& _ 
                Global.Microsoft.VisualBasic.ChrW(32)&"button for the current value.")
        '        
        'Label54
        '        
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(14, 39)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(102, 13)
        Me.Label54.TabIndex = 2
        Me.Label54.Text = "Watchdog Enabled:"
        Me.tlpWR.SetToolTip(Me.Label54, "Displays the status of the Watchdog."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic. _ 
                ChrW(34)&"Read WR"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current status.")
        '        
        'lblWRRead
        '        
        Me.lblWRRead.AutoSize = True
        Me.lblWRRead.Location = New System.Drawing.Point(168, 18)
        Me.lblWRRead.Name = "lblWRRead"
        Me.lblWRRead.Size = New System.Drawing.Size(16, 13)
        Me.lblWRRead.TabIndex = 1
        Me.lblWRRead.Text = "..."
        Me.tlpWR.SetToolTip(Me.lblWRRead, "Displays the data of Watchdog Register (WR)."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"This data is located at address &H00."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Data is in hexadecimal notation."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft. _ 
                VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"Read WR"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current data.")
        '        
        'Label53
        '        
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 18)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(162, 13)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Watchdog Register (Addr &&H00):"
        Me.tlpWR.SetToolTip(Me.Label53, "Displays the data of Watchdog Register (WR)."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"This data is located at address &H00."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft. _ 
                VisualBasic.ChrW(34)&"Read WR"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button for the current data.")
        '        
        'Panel7
        '        
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 262)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(237, 322)
        Me.Panel7.TabIndex = 1
        '        
        'pnlWRSet
        '        
        Me.pnlWRSet.Controls.Add(Me.grpWRSet)
        Me.pnlWRSet.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlWRSet.Location = New System.Drawing.Point(0, 0)
        Me.pnlWRSet.Name = "pnlWRSet"
        Me.pnlWRSet.Size = New System.Drawing.Size(237, 262)
        Me.pnlWRSet.TabIndex = 0
        '        
        'grpWRSet
        '        
        Me.grpWRSet.Controls.Add(Me.lnkWRSetHelp)
        Me.grpWRSet.Controls.Add(Me.btnWRSet)
        Me.grpWRSet.Controls.Add(Me.grpShortTimLimit)
        Me.grpWRSet.Controls.Add(Me.grpWDT)
        Me.grpWRSet.Controls.Add(Me.grpWDEn)
        Me.grpWRSet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpWRSet.Location = New System.Drawing.Point(0, 0)
        Me.grpWRSet.Name = "grpWRSet"
        Me.grpWRSet.Size = New System.Drawing.Size(237, 262)
        Me.grpWRSet.TabIndex = 0
        Me.grpWRSet.TabStop = False
        Me.grpWRSet.Text = "Set Watchdog Register (WR)"
        '        
        'lnkWRSetHelp
        '        
        Me.lnkWRSetHelp.AutoSize = True
        Me.lnkWRSetHelp.Location = New System.Drawing.Point(6, 232)
        Me.lnkWRSetHelp.Name = "lnkWRSetHelp"
        Me.lnkWRSetHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkWRSetHelp.TabIndex = 5
        Me.lnkWRSetHelp.TabStop = True
        Me.lnkWRSetHelp.Text = "Help Me!"
        Me.tlpWR.SetToolTip(Me.lnkWRSetHelp, "Click here for help on setting the Watchdog Register")
        '        
        'btnWRSet
        '        
        Me.btnWRSet.Location = New System.Drawing.Point(129, 225)
        Me.btnWRSet.Name = "btnWRSet"
        Me.btnWRSet.Size = New System.Drawing.Size(100, 27)
        Me.btnWRSet.TabIndex = 4
        Me.btnWRSet.Text = "Set WR"
        Me.tlpWR.SetToolTip(Me.btnWRSet, "Press this button to set Watchdog Register")
        Me.btnWRSet.UseVisualStyleBackColor = True
        '        
        'grpShortTimLimit
        '        
        Me.grpShortTimLimit.Controls.Add(Me.cmbShortTimLimitHex)
        Me.grpShortTimLimit.Controls.Add(Me.Label51)
        Me.grpShortTimLimit.Controls.Add(Me.cmbShortTimLimit)
        Me.grpShortTimLimit.Controls.Add(Me.Label50)
        Me.grpShortTimLimit.Location = New System.Drawing.Point(6, 151)
        Me.grpShortTimLimit.Name = "grpShortTimLimit"
        Me.grpShortTimLimit.Size = New System.Drawing.Size(225, 68)
        Me.grpShortTimLimit.TabIndex = 2
        Me.grpShortTimLimit.TabStop = False
        '        
        'cmbShortTimLimitHex
        '        
        Me.cmbShortTimLimitHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShortTimLimitHex.FormattingEnabled = True
        Me.cmbShortTimLimitHex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03"})
        Me.cmbShortTimLimitHex.Location = New System.Drawing.Point(111, 40)
        Me.cmbShortTimLimitHex.Name = "cmbShortTimLimitHex"
        Me.cmbShortTimLimitHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbShortTimLimitHex.TabIndex = 3
        Me.tlpWR.SetToolTip(Me.cmbShortTimLimitHex, "Change Open Coil Time-Out"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(hexadecimal notation)")
        '        
        'Label51
        '        
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(177, 16)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(26, 13)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "[ms]"
        '        
        'cmbShortTimLimit
        '        
        Me.cmbShortTimLimit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShortTimLimit.FormattingEnabled = True
        Me.cmbShortTimLimit.Items.AddRange(New Object() {"2.56", "0.32", "20.48", "163.84"})
        Me.cmbShortTimLimit.Location = New System.Drawing.Point(111, 13)
        Me.cmbShortTimLimit.Name = "cmbShortTimLimit"
        Me.cmbShortTimLimit.Size = New System.Drawing.Size(60, 21)
        Me.cmbShortTimLimit.TabIndex = 1
        Me.tlpWR.SetToolTip(Me.cmbShortTimLimit, "Change Open-Coil Time-Out")
        '        
        'Label50
        '        
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(3, 16)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(102, 13)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "Open Coil Time-Out:"
        Me.tlpWR.SetToolTip(Me.Label50, "Set the Open-Coil Time-Out")
        '        
        'grpWDT
        '        
        Me.grpWDT.Controls.Add(Me.Label49)
        Me.grpWDT.Controls.Add(Me.cmbWDTHex)
        Me.grpWDT.Controls.Add(Me.cmbWDT)
        Me.grpWDT.Controls.Add(Me.Label48)
        Me.grpWDT.Location = New System.Drawing.Point(6, 83)
        Me.grpWDT.Name = "grpWDT"
        Me.grpWDT.Size = New System.Drawing.Size(225, 68)
        Me.grpWDT.TabIndex = 1
        Me.grpWDT.TabStop = False
        '        
        'Label49
        '        
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(191, 16)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(26, 13)
        Me.Label49.TabIndex = 3
        Me.Label49.Text = "[ms]"
        '        
        'cmbWDTHex
        '        
        Me.cmbWDTHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWDTHex.FormattingEnabled = True
        Me.cmbWDTHex.Items.AddRange(New Object() {"&H00", "&H01", "&H02", "&H03", "&H04", "&H05", "&H06", "&H07", "&H08", "&H09", "&H0A", "&H0B", "&H0C", "&H0D", "&H0E", "&H0F"})
        Me.cmbWDTHex.Location = New System.Drawing.Point(111, 40)
        Me.cmbWDTHex.Name = "cmbWDTHex"
        Me.cmbWDTHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbWDTHex.TabIndex = 2
        Me.tlpWR.SetToolTip(Me.cmbWDTHex, "Change Watchdog Timer "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(hexadecimal notation)")
        '        
        'cmbWDT
        '        
        Me.cmbWDT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWDT.FormattingEnabled = True
        Me.cmbWDT.Items.AddRange(New Object() {"32", "64", "96", "128", "160", "192", "224", "256", "288", "320", "352", "384", "416", "448", "480", "512"})
        Me.cmbWDT.Location = New System.Drawing.Point(111, 13)
        Me.cmbWDT.Name = "cmbWDT"
        Me.cmbWDT.Size = New System.Drawing.Size(74, 21)
        Me.cmbWDT.TabIndex = 1
        Me.tlpWR.SetToolTip(Me.cmbWDT, "Change Watchdog Timer")
        '        
        'Label48
        '        
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(16, 16)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(89, 13)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "Watchdog Timer:"
        Me.tlpWR.SetToolTip(Me.Label48, "Set the Watchdog Timer")
        '        
        'grpWDEn
        '        
        Me.grpWDEn.Controls.Add(Me.cmbWDEnHex)
        Me.grpWDEn.Controls.Add(Me.cmbWDEn)
        Me.grpWDEn.Controls.Add(Me.Label47)
        Me.grpWDEn.Location = New System.Drawing.Point(6, 16)
        Me.grpWDEn.Name = "grpWDEn"
        Me.grpWDEn.Size = New System.Drawing.Size(225, 67)
        Me.grpWDEn.TabIndex = 0
        Me.grpWDEn.TabStop = False
        '        
        'cmbWDEnHex
        '        
        Me.cmbWDEnHex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWDEnHex.FormattingEnabled = True
        Me.cmbWDEnHex.Items.AddRange(New Object() {"&H00", "&H01"})
        Me.cmbWDEnHex.Location = New System.Drawing.Point(111, 40)
        Me.cmbWDEnHex.Name = "cmbWDEnHex"
        Me.cmbWDEnHex.Size = New System.Drawing.Size(60, 21)
        Me.cmbWDEnHex.TabIndex = 2
        Me.tlpWR.SetToolTip(Me.cmbWDEnHex, "Activate or deactivate Watchdog Timer"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(hexadecimal notation)")
        '        
        'cmbWDEn
        '        
        Me.cmbWDEn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWDEn.FormattingEnabled = True
        Me.cmbWDEn.Items.AddRange(New Object() {"No", "Yes"})
        Me.cmbWDEn.Location = New System.Drawing.Point(111, 13)
        Me.cmbWDEn.Name = "cmbWDEn"
        Me.cmbWDEn.Size = New System.Drawing.Size(60, 21)
        Me.cmbWDEn.TabIndex = 1
        Me.tlpWR.SetToolTip(Me.cmbWDEn, "Activate or deactivate Watchdog Timer")
        '        
        'Label47
        '        
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(9, 16)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(96, 13)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Watchdog Enable:"
        Me.tlpWR.SetToolTip(Me.Label47, "Activate or deactivate Watchdog Timer")
        '        
        'pnlSR
        '        
        Me.pnlSR.Controls.Add(Me.pnlSR3)
        Me.pnlSR.Controls.Add(Me.Panel6)
        Me.pnlSR.Controls.Add(Me.pnlSR2)
        Me.pnlSR.Controls.Add(Me.Panel4)
        Me.pnlSR.Controls.Add(Me.pnlSR1)
        Me.pnlSR.Controls.Add(Me.Panel5)
        Me.pnlSR.Controls.Add(Me.pnlSR0)
        Me.pnlSR.Location = New System.Drawing.Point(1218, 3)
        Me.pnlSR.Name = "pnlSR"
        Me.pnlSR.Size = New System.Drawing.Size(255, 992)
        Me.pnlSR.TabIndex = 3
        '        
        'pnlSR3
        '        
        Me.pnlSR3.Controls.Add(Me.grpSR3)
        Me.pnlSR3.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSR3.Location = New System.Drawing.Point(0, 579)
        Me.pnlSR3.Name = "pnlSR3"
        Me.pnlSR3.Size = New System.Drawing.Size(255, 126)
        Me.pnlSR3.TabIndex = 6
        '        
        'grpSR3
        '        
        Me.grpSR3.Controls.Add(Me.chkCheckSLA)
        Me.grpSR3.Controls.Add(Me.chkSR3Read)
        Me.grpSR3.Controls.Add(Me.btnSR3Read)
        Me.grpSR3.Controls.Add(Me.lnkSR3ReadHelp)
        Me.grpSR3.Controls.Add(Me.lblSR3)
        Me.grpSR3.Controls.Add(Me.Label38)
        Me.grpSR3.Controls.Add(Me.lblSR3Read)
        Me.grpSR3.Controls.Add(Me.Label37)
        Me.grpSR3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSR3.Location = New System.Drawing.Point(0, 0)
        Me.grpSR3.Name = "grpSR3"
        Me.grpSR3.Size = New System.Drawing.Size(255, 126)
        Me.grpSR3.TabIndex = 0
        Me.grpSR3.TabStop = False
        Me.grpSR3.Text = "Read Status Register 3 (SR3)"
        '        
        'chkCheckSLA
        '        
        Me.chkCheckSLA.AutoSize = True
        Me.chkCheckSLA.Location = New System.Drawing.Point(19, 55)
        Me.chkCheckSLA.Name = "chkCheckSLA"
        Me.chkCheckSLA.Size = New System.Drawing.Size(113, 17)
        Me.chkCheckSLA.TabIndex = 19
        Me.chkCheckSLA.Text = "Check SLA output"
        Me.tlpSR3.SetToolTip(Me.chkCheckSLA, resources.GetString("chkCheckSLA.ToolTip"))
        Me.chkCheckSLA.UseVisualStyleBackColor = True
        '        
        'chkSR3Read
        '        
        Me.chkSR3Read.AutoSize = True
        Me.chkSR3Read.Location = New System.Drawing.Point(154, 104)
        Me.chkSR3Read.Name = "chkSR3Read"
        Me.chkSR3Read.Size = New System.Drawing.Size(63, 17)
        Me.chkSR3Read.TabIndex = 18
        Me.chkSR3Read.Text = "Refresh"
        Me.tlpSR3.SetToolTip(Me.chkSR3Read, "Enable to read Status Register 3 (SR3) every time interval. "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Time interval can be set in menu Options > Refresh Timer.")
        Me.chkSR3Read.UseVisualStyleBackColor = True
        '        
        'btnSR3Read
        '        
        Me.btnSR3Read.Location = New System.Drawing.Point(149, 72)
        Me.btnSR3Read.Name = "btnSR3Read"
        Me.btnSR3Read.Size = New System.Drawing.Size(100, 27)
        Me.btnSR3Read.TabIndex = 18
        Me.btnSR3Read.Text = "Read SR3"
        Me.tlpSR3.SetToolTip(Me.btnSR3Read, "Press this button to read Status Register 3 (SR3)")
        Me.btnSR3Read.UseVisualStyleBackColor = True
        '        
        'lnkSR3ReadHelp
        '        
        Me.lnkSR3ReadHelp.AutoSize = True
        Me.lnkSR3ReadHelp.Location = New System.Drawing.Point(16, 80)
        Me.lnkSR3ReadHelp.Name = "lnkSR3ReadHelp"
        Me.lnkSR3ReadHelp.Size = New System.Drawing.Size(50, 13)
        Me.lnkSR3ReadHelp.TabIndex = 18
        Me.lnkSR3ReadHelp.TabStop = True
        Me.lnkSR3ReadHelp.Text = "Help Me!"
        Me.tlpSR3.SetToolTip(Me.lnkSR3ReadHelp, "Click here for help on reading Status Register 3 (SR3)")
        '        
        'lblSR3
        '        
        Me.lblSR3.AutoSize = True
        Me.lblSR3.Location = New System.Drawing.Point(138, 36)
        Me.lblSR3.Name = "lblSR3"
        Me.lblSR3.Size = New System.Drawing.Size(16, 13)
        Me.lblSR3.TabIndex = 3
        Me.lblSR3.Text = "..."
        Me.tlpSR3.SetToolTip(Me.lblSR3, "Displays the Microstepping Position."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"Read SR3"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic. _ 
                ChrW(32)&"button or enable the automatic Refresh "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"for the current value.")
        '        
        'Label38
        '        
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(16, 36)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(116, 13)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "Microstepping Position:"
        Me.tlpSR3.SetToolTip(Me.Label38, "Displays the Microstepping Position."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"Read SR3"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic. _ 
                ChrW(32)&"button or enable the automatic Refresh "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"for the current value.")
        '        
        'lblSR3Read
        '        
        Me.lblSR3Read.AutoSize = True
        Me.lblSR3Read.Location = New System.Drawing.Point(164, 16)
        Me.lblSR3Read.Name = "lblSR3Read"
        Me.lblSR3Read.Size = New System.Drawing.Size(16, 13)
        Me.lblSR3Read.TabIndex = 1
        Me.lblSR3Read.Text = "..."
        Me.tlpSR3.SetToolTip(Me.lblSR3Read, resources.GetString("lblSR3Read.ToolTip"))
        '        
        'Label37
        '        
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(7, 16)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(151, 13)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Status Register 3 (Addr &&H07):"
        Me.tlpSR3.SetToolTip(Me.Label37, "Displays the data of the Status Register 3 (SR3). "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"This data is located at address &H07."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Press the"&Global.Microsoft. _ 
                VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(34)&"Read SR3"&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(32)&"button or enable the automatic Refresh "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"for the current value.")
        '        
        'Panel6
        '        
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 574)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(255, 5)
        Me.Panel6.TabIndex = 5
        '        
        'pnlSR2
        '        
        Me.pnlSR2.Controls.Add(Me.grpSR2)
        Me.pnlSR2.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSR2.Location = New System.Drawing.Point(0, 386)
        Me.pnlSR2.Name = "pnlSR2"
        Me.pnlSR2.Size = New System.Drawing.Size(255, 188)
        Me.pnlSR2.TabIndex = 4
        '        
        'grpSR2
        '        
        Me.grpSR2.Controls.Add(Me.lblShortY)
        Me.grpSR2.Controls.Add(Me.chkSR2Read)
        Me.grpSR2.Controls.Add(Me.btnSR2Read)
        Me.grpSR2.Controls.Add(Me.lnkSR2ReadHelp)
        Me.grpSR2.Controls.Add(Me.lblTSD)
        Me.grpSR2.Controls.Add(Me.lblOVCYNB)
        Me.grpSR2.Controls.Add(Me.lblOVCYNT)
        Me.grpSR2.Controls.Add(Me.lblOVCYPB)
        Me.grpSR2.Controls.Add(Me.lblOVCYPT)
        Me.grpSR2.Controls.Add(Me.lblSR2Read)
        Me.grpSR2.Controls.Add(Me.Label36)
        Me.grpSR2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpSR2.Location = New System.Drawing.Point(0, 0)
        Me.grpSR2.Name = "grpSR2"
        Me.grpSR2.Size = New System.Drawing.Size(255, 188)
        Me.grpSR2.TabIndex = 0
        Me.grpSR2.TabStop = False
    End Sub

End Class
