''' <summary>
''' Fills the title label from the assembly info and shows the version as major plus two-digit
''' minor, so 1.5 becomes "Version 1.05".
''' </summary>
Public NotInheritable Class frmSplashScreen

    Private Sub frmSplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        lblApplicationTitle.Text = My.Application.Info.Title
        lblVersion.Text = String.Format("Version {0}.{1:00}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
    End Sub

End Class
