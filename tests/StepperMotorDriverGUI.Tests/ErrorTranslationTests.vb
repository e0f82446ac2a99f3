''' <summary>
''' Loads the error table and checks that ShowError turns code &amp;HFE into one message, captioned
''' and followed by the table's message and hint, returning True. Code 0 shows nothing and returns
''' False.
''' </summary>
Public Class ErrorTranslationTests

    <Fact>
    Public Sub ShowsTheMessageAndHintFromErrorCodesTxt()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        modErrorTranslation.LoadErrorTable()
        Dim blnShown As Boolean
        Dim shown = CloseMessageBoxes(Sub() blnShown = modErrorTranslation.ShowError(&HFE, "Version Test", False))
        Assert.True(blnShown)
        Dim strText As String = Assert.Single(shown)
        Assert.StartsWith("Version Test: Next error occured: The EcuSim MkII firmware is older than this program needs.", strText)
        Assert.EndsWith("Hint: Update the firmware of the EcuSim MkII.", strText)
        Assert.False(modErrorTranslation.ShowError(0, "No Error", False))
    End Sub

End Class
