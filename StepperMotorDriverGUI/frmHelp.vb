''' <summary>
''' Shows help pages in a web browser control, placed against the right edge of the screen's working
''' area and centred vertically on frmSPI_Pro. Back and Forward follow the browser's history change
''' events, and Print opens the browser's print dialog.
''' </summary>
Public Class frmHelp

	Private Sub frmHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Me.Text = My.Application.Info.Title & " - Help"
		Me.Left = My.Computer.Screen.WorkingArea.Right - Me.Width
		' Integer division keeps the offset whole: a 600-high frmSPI_Pro at Top 100 and a 400-high
		' help window give Top 100 + 100 = 200.
		Me.Top = frmSPI_Pro.Top + (frmSPI_Pro.Height - Me.Height) \ 2
	End Sub

	Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
		Me.wbbHelp.GoBack()
	End Sub

	Private Sub wbbHelp_CanGoBackChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wbbHelp.CanGoBackChanged
		btnBack.Enabled = wbbHelp.CanGoBack
	End Sub

	Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click
		Me.wbbHelp.GoForward()
	End Sub

	Private Sub wbbHelp_CanGoForwardChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wbbHelp.CanGoForwardChanged
		btnForward.Enabled = wbbHelp.CanGoForward
	End Sub

	Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
		wbbHelp.ShowPrintDialog()
	End Sub
End Class
