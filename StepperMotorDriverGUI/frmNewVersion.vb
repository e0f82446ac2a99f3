''' <summary>
''' Dialog that shows a new-version page in its browser control when it loads, and reports OK or
''' Cancel to whoever opened it.
''' </summary>
Public Class frmNewVersion

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmNewVersion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The path is built from the program's own folder, so the page must be installed under
        ' Help\Welcome there.
        wbbNewVersion.Navigate(My.Application.Info.DirectoryPath() & "\Help\Welcome\New_Version.htm")
    End Sub
End Class
