Partial Public Class frmSPI_Pro
    Inherits System.Windows.Forms.Form
    Implements Interfaces.IHost

    Private blnRecordNewScript As Boolean 'True: a new script is recorded, False: commands are inserted in the existing script

    Public Sub ShowHelp(ByVal strHelpFile As String)
        modControl.ShowHelp(Help, strHelpFile)
    End Sub

    Public Sub AddHistory(ByVal strText As String, ByVal blnTimeStamp As Boolean)
        modControl.AddHistory(lstSPIHistory, strText, blnTimeStamp)
    End Sub

    Public Sub HistorySeperator(ByVal chrSeperator As Char, ByVal intLength As Integer)
        modControl.AddHistory(lstSPIHistory, New String(chrSeperator, intLength), False)
    End Sub

    Public Function IsWebPageAvailable(ByVal strWebPage As String) As Boolean
        Dim webRequest As System.Net.WebRequest = System.Net.WebRequest.Create(New Uri(strWebPage))

        Try
            webRequest.GetResponse().Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Opens the page in the default browser when it can be reached; False when it can't.
    ''' </summary>
    Public Function OpenWebsite(ByVal strLink As String) As Boolean
        Me.Cursor = Cursors.WaitCursor

        Try
            If Me.IsWebPageAvailable(strLink) Then
                Process.Start(strLink)
                Me.Cursor = Cursors.Arrow
                Return True
            End If
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure .NET Framework 2.0 is installed!", "OpenWebsite Error")
        End Try

        Me.Cursor = Cursors.Arrow
        Return False
    End Function

End Class
