Partial Public Class frm30624_Pro
    Inherits System.Windows.Forms.Form
    Implements Interfaces.IHost

    Public Sub ShowHelp(ByVal strHelpFile As String)
        modControl.ShowHelp(Help, strHelpFile)
    End Sub

    Public Sub AddHistory(ByVal strText As String, ByVal blnTimeStamp As Boolean)
        modControl.AddHistory(lstCANHistory, strText, blnTimeStamp)
    End Sub

    Public Sub HistorySeperator(ByVal chrSeperator As Char, ByVal intLength As Integer)
        modControl.AddHistory(lstCANHistory, New String(chrSeperator, intLength), False)
    End Sub

End Class
