''' <summary>
''' Two-button dialog that reports the user's choice through DialogResult: Yes from btnNewScript, No
''' from btnAddToScript, each set before the form closes.
''' </summary>
Public Class frmScriptMessage
    Private Sub btnNewScript_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNewScript.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub btnAddToScript_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddToScript.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.No
        Me.Close()
    End Sub
End Class
