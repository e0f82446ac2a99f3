''' <summary>
''' Reads the adapter's SPI speed on load, taking element 0 as a status code and element 1 as the
''' speed, which is clamped into nudSpeed's range when ShowError returns False. OK applies the
''' chosen speed through SPIConfig with 8-bit words, first clock phase and low polarity, and closes
''' with OK only on success; otherwise the dialog stays open.
''' </summary>
Public Class frmSetSpeed

    Private Sub frmSetSpeed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Show the speed the adapter uses now
        Dim intSpeed() As Integer = modEcuSimMkII.GetSPISpeed()

        If ShowError(CByte(intSpeed(0)), "Set Speed Error", True) = False Then
            nudSpeed.Value = Math.Max(nudSpeed.Minimum, Math.Min(nudSpeed.Maximum, intSpeed(1)))
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim bytResult As Byte = modEcuSimMkII.SPIConfig(CInt(nudSpeed.Value), WordLength.SPI_08, ClkPhase.First, ClkPolarity.Low)

        If ShowError(bytResult, "Set Speed Error", True) = False Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
