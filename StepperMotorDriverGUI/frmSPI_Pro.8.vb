Partial Public Class frmSPI_Pro
    Inherits System.Windows.Forms.Form
    Implements Interfaces.IHost

    Private blnRecordNewScript As Boolean 'True: a new script is recorded, False: commands are inserted in the existing script

    ''' <summary>
    ''' Fills the coil currents of the driver chosen in the wizard, selects the first item of each
    ''' combo box and shows the registers of the chosen family: the watchdog and CR3 registers
    ''' belong to the 500 family, the pre-driver registers to the 400 family, and inside the shared
    ''' registers the fields of that family only.
    ''' </summary>
    Private Sub frmSPI_Pro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        intCurrentTable_51x = frmStall_Pro.intCurrentTable_51x
        intCurrentTable_52x = frmStall_Pro.intCurrentTable_52x
        intCurrentTable_53x = frmStall_Pro.intCurrentTable_53x
        intCurrentTable_54x = frmStall_Pro.intCurrentTable_54x
        Dim strCurrents() As String = modControl.CurrentTable(intCurrentTable_51x, intCurrentTable_52x, intCurrentTable_53x, intCurrentTable_54x)
        If strCurrents IsNot Nothing Then cmbCur.Items.AddRange(strCurrents)

        Dim bln400 As Boolean = frmWelcome.rdb400.Checked
        pnlWR.Visible = Not bln400
        pnlCR3.Visible = Not bln400
        grpReadOTP_500.Visible = Not bln400
        grpLoadOTP_500.Visible = Not bln400
        grpReadOTP_400.Visible = bln400
        grpLoadOTP_400.Visible = bln400
        If Not bln400 Then tbcSPI_Pro.TabPages.Remove(PreDriver)

        ' Fields of one family inside the shared CR and SR groups
        For Each ctlField As Control In New Control() {grpZeroCurrent, lblMinSLATimeText, lblMinSLATime, lblMinSLATimeHex, grpPSG, lblPSGText, lblPSG, lblPSGHex, _
                grpSMPR, lblSMPRText, lblSMPR, lblSMPRHex, grpERROD, lblIOOutputText, lblIOOutput, lblIOOutputHex, _
                grpTopBotSwitch, lblTopBotSwitchText, lblTopBotSwitch, lblTopBotSwitchHex, grpSLAOFF, lblSLAOFFText, lblSLAOFF, lblSLAOFFHex, _
                lblTR, lblCPFail2, lblShortX, lblShortY}
            ctlField.Visible = bln400
        Next
        For Each ctlField As Control In New Control() {grpSetSM, lblSMText, lblSM, lblSMHex, grpEMC, lblEMCText, lblEMC, lblEMCHex, _
                lblTW, lblCPFail, lblOpenX, lblOpenY}
            ctlField.Visible = Not bln400
        Next
        ' The WR has no open-coil time-out field
        For Each ctlField As Control In New Control() {grpShortTimLimit, lblShortTimLimitText, lblShortTimLimit, lblShortTimLimitHex}
            ctlField.Visible = False
        Next

        ' The 400 family's CR0 has a 3-bit current and no coil current table: steps 0..7
        If bln400 Then
            For intStep As Integer = 0 To 7
                cmbCur.Items.Add(CStr(intStep))
            Next
            Do While cmbCurHex.Items.Count > 8
                cmbCurHex.Items.RemoveAt(8)
            Loop
        End If
        FillRegisterCombos()

        modControl.SelectFirstItems(Me)
    End Sub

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
