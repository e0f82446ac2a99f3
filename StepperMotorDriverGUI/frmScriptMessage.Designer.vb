<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScriptMessage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScriptMessage))
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnNewScript = New System.Windows.Forms.Button
        Me.btnAddToScript = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(257, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Do you want to record a new script or do you want to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "add new actions to the existing scri" & _
            "pt?"
        '
        'btnNewScript
        '
        Me.btnNewScript.Location = New System.Drawing.Point(34, 47)
        Me.btnNewScript.Name = "btnNewScript"
        Me.btnNewScript.Size = New System.Drawing.Size(100, 27)
        Me.btnNewScript.TabIndex = 1
        Me.btnNewScript.Text = "New Script"
        Me.btnNewScript.UseVisualStyleBackColor = True
        '
        'btnAddToScript
        '
        Me.btnAddToScript.Location = New System.Drawing.Point(140, 47)
        Me.btnAddToScript.Name = "btnAddToScript"
        Me.btnAddToScript.Size = New System.Drawing.Size(100, 27)
        Me.btnAddToScript.TabIndex = 2
        Me.btnAddToScript.Text = "Add To Script"
        Me.btnAddToScript.UseVisualStyleBackColor = True
        '
        'frmScriptMessage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(278, 85)
        Me.Controls.Add(Me.btnAddToScript)
        Me.Controls.Add(Me.btnNewScript)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmScriptMessage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Insert or new script?"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNewScript As System.Windows.Forms.Button
    Friend WithEvents btnAddToScript As System.Windows.Forms.Button
End Class
