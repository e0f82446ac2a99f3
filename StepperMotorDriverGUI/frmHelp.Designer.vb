<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHelp))
		Me.btnBack = New System.Windows.Forms.Button()
		Me.btnForward = New System.Windows.Forms.Button()
		Me.btnPrint = New System.Windows.Forms.Button()
		Me.pnlButtons = New System.Windows.Forms.Panel()
		Me.pnlHelp = New System.Windows.Forms.Panel()
		Me.wbbHelp = New System.Windows.Forms.WebBrowser()
		Me.pnlButtons.SuspendLayout()
		Me.pnlHelp.SuspendLayout()
		Me.SuspendLayout()
		'
		'btnBack
		'
		Me.btnBack.Enabled = False
		Me.btnBack.Location = New System.Drawing.Point(12, 12)
		Me.btnBack.Name = "btnBack"
		Me.btnBack.Size = New System.Drawing.Size(100, 27)
		Me.btnBack.TabIndex = 1
		Me.btnBack.Text = "Back"
		Me.btnBack.UseVisualStyleBackColor = True
		'
		'btnForward
		'
		Me.btnForward.Enabled = False
		Me.btnForward.Location = New System.Drawing.Point(118, 12)
		Me.btnForward.Name = "btnForward"
		Me.btnForward.Size = New System.Drawing.Size(100, 27)
		Me.btnForward.TabIndex = 2
		Me.btnForward.Text = "Forward"
		Me.btnForward.UseVisualStyleBackColor = True
		'
		'btnPrint
		'
		Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnPrint.Location = New System.Drawing.Point(590, 12)
		Me.btnPrint.Name = "btnPrint"
		Me.btnPrint.Size = New System.Drawing.Size(100, 27)
		Me.btnPrint.TabIndex = 4
		Me.btnPrint.Text = "Print"
		Me.btnPrint.UseVisualStyleBackColor = True
		'
		'pnlButtons
		'
		Me.pnlButtons.Controls.Add(Me.btnBack)
		Me.pnlButtons.Controls.Add(Me.btnPrint)
		Me.pnlButtons.Controls.Add(Me.btnForward)
		Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Top
		Me.pnlButtons.Location = New System.Drawing.Point(0, 0)
		Me.pnlButtons.Name = "pnlButtons"
		Me.pnlButtons.Size = New System.Drawing.Size(702, 51)
		Me.pnlButtons.TabIndex = 5
		'
		'pnlHelp
		'
		Me.pnlHelp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pnlHelp.Controls.Add(Me.wbbHelp)
		Me.pnlHelp.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pnlHelp.Location = New System.Drawing.Point(0, 51)
		Me.pnlHelp.Name = "pnlHelp"
		Me.pnlHelp.Size = New System.Drawing.Size(702, 605)
		Me.pnlHelp.TabIndex = 6
		'
		'wbbHelp
		'
		Me.wbbHelp.Dock = System.Windows.Forms.DockStyle.Fill
		Me.wbbHelp.Location = New System.Drawing.Point(0, 0)
		Me.wbbHelp.MinimumSize = New System.Drawing.Size(20, 20)
		Me.wbbHelp.Name = "wbbHelp"
		Me.wbbHelp.Size = New System.Drawing.Size(698, 601)
		Me.wbbHelp.TabIndex = 0
		'
		'frmHelp
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(702, 656)
		Me.Controls.Add(Me.pnlHelp)
		Me.Controls.Add(Me.pnlButtons)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MinimumSize = New System.Drawing.Size(710, 690)
		Me.Name = "frmHelp"
		Me.Text = "frmHelp"
		Me.pnlButtons.ResumeLayout(False)
		Me.pnlHelp.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnForward As System.Windows.Forms.Button
	Friend WithEvents btnPrint As System.Windows.Forms.Button
	Friend WithEvents pnlButtons As System.Windows.Forms.Panel
	Friend WithEvents pnlHelp As System.Windows.Forms.Panel
	Friend WithEvents wbbHelp As System.Windows.Forms.WebBrowser
End Class
