Partial Public Class frm30624_Pro
    Inherits System.Windows.Forms.Form
    Implements Interfaces.IHost

    ''' <summary>
    ''' Fills the run and hold currents of the driver chosen in the wizard and the other value
    ''' selectors, with their hex twins, and selects the first item of each combo box.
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
            modControl.FillIndexCombos(Nothing, cmbRunCurrentHex, strCurrents.Length)
            modControl.FillIndexCombos(Nothing, cmbHoldCurrentHex, strCurrents.Length)
        End If

        ' Velocities, acceleration and the stall thresholds are 4-bit fields; the stall count
        ' fills a whole byte of the CAN frame.
        modControl.FillIndexCombos(cmbVmin, cmbVminHex, 16)
        modControl.FillIndexCombos(cmbVmax, cmbVmaxHex, 16)
        modControl.FillIndexCombos(cmbAcc, cmbAccHex, 16)
        modControl.FillIndexCombos(cmbAbsThr, cmbAbsThrHex, 16)
        modControl.FillIndexCombos(cmbDelThr, cmbDelThrHex, 16)
        modControl.FillIndexCombos(cmbStallCount, cmbStallCountHex, 256)

        modControl.SelectFirstItems(Me)

        ' The full status shows the stall threshold where the SPI form shows the microstep
        ' position, and its flags once read; the position boxes take typed values.
        label23.Text = "Stall Threshold:"
        For Each lblFlag As Label In New Label() {lblTW, lblTSD, lblCPFail, lblWD, lblOpenX, lblOpenY, lblOVX, lblOVY}
            lblFlag.Text = "..."
        Next
        txtSetPosAbs.Enabled = True
        txtSetPosAbsHex.Enabled = True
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
