Public Class frmScriptInsert
    Private Sub frmScriptInsert_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lstScript.Items.Clear()       'Clear the ListBox
        Dim arrScript() As String = Split(Replace(frmSPI_Pro.txtScript.Text, vbCrLf, vbCr), Chr(13))   'Fill the ListBox line-by-line with the script so the user is sure to insert the recorded actions in the correct order.
        Dim intCount As Integer
        For intCount = 0 To UBound(arrScript)
            lstScript.Items.Add(arrScript(intCount))
        Next intCount
        ' Keep OK off until a line is picked, so btnOK_Click never sees a SelectedIndex of -1.
        btnOK.Enabled = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        frmSPI_Pro.strFirstPartScript = vbNullString        'Reset this variable: to store the first part of the original script which is located before where the recorded script needs to be inserted.
        frmSPI_Pro.strSecondPartScript = vbNullString       'Reset this variable: to store the last part of the original script which is located behind the place where the recorded script was inserted.

        'Store the first part of the original script
        Dim intCount As Integer
        For intCount = 0 To lstScript.SelectedIndex - 1
            ' Every line gets vbCrLf appended, the last one included.
            frmSPI_Pro.strFirstPartScript = frmSPI_Pro.strFirstPartScript & lstScript.Items(intCount) & vbCrLf
        Next intCount

        'Store the last part of the original script
        For intCount = lstScript.SelectedIndex To lstScript.Items().Count - 1           'A listbox index starts at 0, that's why I do not use lstScript.SelectedIndex + 1
            frmSPI_Pro.strSecondPartScript = frmSPI_Pro.strSecondPartScript & lstScript.Items(intCount) & vbCrLf
        Next intCount

        ' OK tells the caller that both parts are filled.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub lstScript_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstScript.SelectedIndexChanged
        btnOK.Enabled = True
    End Sub
End Class
