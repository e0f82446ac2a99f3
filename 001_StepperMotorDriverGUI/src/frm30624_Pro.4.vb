Partial Public Class frm30624_Pro
    Inherits System.Windows.Forms.Form
    Implements Interfaces.IHost

    ''' <summary>
    ''' Fills the run and hold currents of the driver chosen in the wizard, with their hex twins,
    ''' and selects the first item of each combo box.
    ''' </summary>
    Private Sub frm30624_Pro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        intCurrentTable_51x = frmStall_Pro.intCurrentTable_51x
        intCurrentTable_52x = frmStall_Pro.intCurrentTable_52x
        intCurrentTable_53x = frmStall_Pro.intCurrentTable_53x
        intCurrentTable_54x = frmStall_Pro.intCurrentTable_54x
        Dim strCurrents() As String = modControl.CurrentTable(intCurrentTable_51x, intCurrentTable_52x, intCurrentTable_53x, intCurrentTable_54x)
        If strCurrents IsNot Nothing Then
            cmbRunCurrent.Items.AddRange(strCurrents)
            cmbHoldCurrent.Items.AddRange(strCurrents)
            For intIndex As Integer = 0 To strCurrents.Length - 1
                cmbRunCurrentHex.Items.Add(String.Format("&H{0:X2}", intIndex))
                cmbHoldCurrentHex.Items.Add(String.Format("&H{0:X2}", intIndex))
            Next
        End If

        modControl.SelectFirstItems(Me)
    End Sub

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
