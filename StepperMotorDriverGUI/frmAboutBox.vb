' Fills an About dialog when it loads, using the assembly's application info and an embedded
' resource text. OK closes it, and the link label opens the website through Process.Start, passing
' any failure's details to ShowError.
Imports System.IO
Public NotInheritable Class frmAboutBox

	Private Sub frmAboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' Set the title of the form.
		Dim ApplicationTitle As String
		' When the assembly has no title, the caption falls back to the assembly name with any
		' extension stripped.
		If My.Application.Info.Title <> "" Then
			ApplicationTitle = My.Application.Info.Title
		Else
			ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
		End If
		Me.Text = String.Format("About {0}", ApplicationTitle)
		' Initialize all of the text displayed on the About Box.
		Me.LabelProductName.Text = My.Application.Info.ProductName
		Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
		Me.LabelCopyright.Text = My.Application.Info.Copyright
		Me.LabelCompanyName.Text = My.Application.Info.CompanyName
		Me.TextBoxDescription.Text = My.Resources.About_Text
		Me.lnkWebsite.Text = "www.vendor.example"

	End Sub

	Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
		Me.Close()
	End Sub

	Private Sub lnkWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWebsite.LinkClicked
		Try
			' Process.Start hands the URL to the system's default handler, so a launch failure is
			' caught below instead of ending the program.
			System.Diagnostics.Process.Start("http://www.vendor.example")
		Catch ex As Exception
			ShowError(ex.Message, ex.Source, ex.StackTrace, "Could not open the website. Check if Internet Explorer is installed (minimum version needed is 4.1).", "lnkWebsite_LinkClicked Error")
		End Try

	End Sub
End Class
