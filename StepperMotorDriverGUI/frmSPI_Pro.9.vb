Partial Public Class frmSPI_Pro
    Inherits System.Windows.Forms.Form
    Implements Interfaces.IHost

    ''' <summary>
    ''' Index of the PWM frequency last written by a 500-family CR1 Set or returned by a successful
    ''' CR1 read of either family. btnCR1Set_Click compares a new selection against it to decide
    ''' whether the StrobeC warning must flash. A Byte starts at 0, so before any Set or read, the
    ''' first 500-family Set with a PWMF index other than 0 starts the flash. A 400-family CR1 Set
    ''' leaves it as it was.
    ''' </summary>
    Private bytCR1PWMF As Byte 'PWM frequency CR1 held when it was last set or read (strobe C flash)

#Region "Register Helpers"
    ''' <summary>
    ''' A value in the "&amp;H00" notation for a label, where "&amp;&amp;" shows one "&amp;" (as in the
    ''' designer's "Addr &amp;&amp;H01").
    ''' </summary>
    Private Function LabelHex(ByVal intValue As Integer) As String
        ' The added ampersand pairs with the leading one of the "&H" text, so a label that treats
        ' "&" as a mnemonic marker still shows one "&" instead of swallowing it and underlining
        ' the next character. Every raw register label and every field's hex label on a read goes
        ' through here.
        Return "&" & RegisterHex(intValue)
    End Function

    ''' <summary>
    ''' The value of a hex combo box that can be typed in (the OTP and SLA offset boxes): the
    ''' selected index, else the typed number ("&amp;H1F" or "31"); 255, which no register field
    ''' takes, when that is no byte.
    ''' </summary>
    Private Function TypedComboValue(ByVal cmbHex As ComboBox) As Byte
        ' Held as a Double so that fractional or out-of-range input can be tested before the CByte
        ' conversion. Without that test CByte would round a fraction or throw on a value above
        ' 255.
        Dim dblValue As Double

        ' A picked item wins over any typed text. Its index is taken as the field value, so item n
        ' of these boxes must stand for value n; picking the fifth item sends 4.
        If cmbHex.SelectedIndex >= 0 Then Return CByte(cmbHex.SelectedIndex)
        ' Empty text or letters fail IsNumeric and give the 255 marker. Visual Basic's IsNumeric
        ' accepts the "&H" prefix, so "&H1F" passes.
        If Not IsNumeric(cmbHex.Text) Then Return 255
        ' Val reads "&H1F" as 31 and "31" as 31, so both notations reach the same byte.
        dblValue = Val(cmbHex.Text)
        ' Rejects anything outside a byte or with a fraction. "300" fails the upper bound, "-1"
        ' the lower, and "2.5" differs from Int(2.5) = 2, so each returns 255. Or evaluates all
        ' three tests, which does no harm here.
        If dblValue < 0 Or dblValue > 255 Or dblValue <> Int(dblValue) Then Return 255
        ' Only whole numbers 0 to 255 reach this line, so CByte neither rounds nor overflows.
        Return CByte(dblValue)
    End Function

    ''' <summary>
    ''' One History line of a Set: the name, the value with its unit and the hex twin in brackets;
    ''' without a value combo box only the hex value.
    ''' </summary>
    Private Function RegisterFieldText(ByVal strName As String, ByVal cmbValue As ComboBox, ByVal strUnit As String, ByVal cmbHex As ComboBox) As String
        ' Used for Direction and the OTP fields, which have only a hex box. The result is the
        ' name, a colon and the hex box's text, with no unit.
        If cmbValue Is Nothing Then Return strName & ": " & cmbHex.Text
        ' The unit follows the value with no space and the hex twin's text goes in brackets, so a
        ' value item "X" with unit "ms" gives "Name: Xms (hex text)". Both parts are the boxes'
        ' display text at the moment of the Set.
        Return strName & ": " & cmbValue.Text & strUnit & " (" & cmbHex.Text & ")"
    End Function

    ''' <summary>
    ''' Appends a line to the recorded script while a script is recorded. The line lands inside
    ''' ThreadProc of the recorder's skeleton, which declares bytReturnResult() As Byte.
    ''' </summary>
    Private Sub RecordRegisterCall(ByVal strLine As String)
        ' Recording is detected from the caption of btnRecordScript: a line is appended only while
        ' that caption reads exactly "Stop Recording". Any other caption text stops register calls
        ' from reaching the script without notice. Two tabs indent the line into the body of
        ' ThreadProc and vbCrLf ends it.
        If btnRecordScript.Text = "Stop Recording" Then strRecordedScript = strRecordedScript & vbTab & vbTab & strLine & vbCrLf
    End Sub

    ''' <summary>
    ''' After a successful Set: records the IHost call (a comment when IHost has none for the
    ''' register) and writes the register and its fields to the History list.
    ''' </summary>
    Private Sub RegisterSetDone(ByVal strHeading As String, ByVal strHostCall As String, ByVal ParamArray strFields() As String)
        ' Registers without an IHost call still leave a trace in the script. The heading and field
        ' texts become a Visual Basic comment line, for example "' Set Control Register 2 (CR2),
        ' not in IHost: Motor Enabled: ...", so the step is kept without a call the script could
        ' not run.
        If strHostCall = "" Then strHostCall = "' " & strHeading & ", not in IHost: " & Join(strFields, ", ")
        ' The script line is appended before the History is written, and RecordRegisterCall drops
        ' it when no recording is running. The History block below is written either way.
        RecordRegisterCall(strHostCall)

        ' The heading ends with a period and carries no time stamp. Each field follows on its own
        ' tab-indented line, and a row of 84 slashes closes the block so consecutive Sets stay
        ' apart.
        Me.AddHistory(strHeading & ".", False)
        For Each strField As String In strFields
            Me.AddHistory(vbTab & strField, False)
        Next
        Me.HistorySeperator("/"c, 84)
    End Sub

    ''' <summary>
    ''' Shows a read field: the value label gets the item of the value combo box at that index (the
    ''' number itself when there is none), the hex label the value in hex notation.
    ''' </summary>
    Private Sub ShowRegisterField(ByVal lblValue As Label, ByVal lblHex As Label, ByVal cmbValue As ComboBox, ByVal bytValue As Byte, ByVal strUnit As String)
        ' A read value inside the value box's list shows that item's text, so a read field uses
        ' the same wording as its Set box. A value past the end, such as 5 read against a two-item
        ' box, falls back to the plain number. An empty box always falls back, since no byte is
        ' less than 0.
        If bytValue < cmbValue.Items.Count Then
            lblValue.Text = cmbValue.Items(bytValue).ToString
        Else
            lblValue.Text = CStr(bytValue)
        End If
        ' Unlike RegisterFieldText, a space separates value and unit here, giving for example "X
        ' ms". An empty unit adds nothing.
        If strUnit <> "" Then lblValue.Text = lblValue.Text & " " & strUnit
        ' The hex label always shows the raw byte, including when the value label fell back to the
        ' plain number.
        lblHex.Text = LabelHex(bytValue)
    End Sub

    ''' <summary>
    ''' Shows a status flag as "name: Yes" in red or "name: No".
    ''' </summary>
    Private Sub ShowStatusFlag(ByVal lblFlag As Label, ByVal strName As String, ByVal bytFlag As Byte)
        ' Only exactly 1 counts as set; 0 and any other value read as "No".
        If bytFlag = 1 Then
            lblFlag.Text = strName & ": Yes"
            lblFlag.ForeColor = Color.Red
        Else
            lblFlag.Text = strName & ": No"
            ' The colour is reset on "No", so a flag that cleared since the last read stops
            ' showing red.
            lblFlag.ForeColor = SystemColors.ControlText
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the selected index between a value combo box and its hex twin.
    ''' </summary>
    Private Sub KeepTwinInStep(ByVal sender As Object, ByVal cmbValue As ComboBox, ByVal cmbHex As ComboBox)
        ' Handlers are wired to both boxes of a pair, so sender tells which one the user changed,
        ' and the twin's index is set from it. Setting the twin raises its own
        ' SelectedIndexChanged, which re-enters here with the roles swapped and writes back the
        ' index the first box already holds.
        If sender Is cmbValue Then
            ' Twins can differ in length: the 400 family trims cmbCurHex to 8 items while cmbCur
            ' may hold more. An index past the twin's end leaves the twin as it was. An index of
            ' -1 from a cleared box passes the test and clears the twin too.
            If cmbValue.SelectedIndex < cmbHex.Items.Count Then cmbHex.SelectedIndex = cmbValue.SelectedIndex
        ElseIf sender Is cmbHex Then
            ' Same rule in the other direction: a hex entry past the end of the value list leaves
            ' the value box alone.
            If cmbHex.SelectedIndex < cmbValue.Items.Count Then cmbValue.SelectedIndex = cmbHex.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Keeps a 7-bit current combo box (index = bits 6..0) in step with its [6:3] and [2:0] parts
    ''' and their hex twins.
    ''' </summary>
    Private Sub KeepIONInStep(ByVal sender As Object, ByVal cmbION As ComboBox, ByVal cmbMsb As ComboBox, ByVal cmbMsbHex As ComboBox, ByVal cmbLsb As ComboBox, ByVal cmbLsbHex As ComboBox)
        ' The 7-bit box's index is the current code itself, split as index \ 8 for the [6:3] part
        ' and index Mod 8 for the [2:0] part. Index 29 selects part indices 3 and 5. Those
        ' assignments raise the parts' events, which come back through the Else branch, move the
        ' hex twins and recombine 3 × 8 + 5 = 29. The split assumes the [2:0] box holds exactly 8
        ' items.
        If sender Is cmbION Then
            Dim intIndex As Integer = cmbION.SelectedIndex
            ' An index of -1 (nothing selected) is skipped, so the parts keep their selection.
            If intIndex >= 0 Then
                cmbMsb.SelectedIndex = intIndex \ 8
                cmbLsb.SelectedIndex = intIndex Mod 8
            End If
        Else
            ' Each call acts only when sender belongs to its own pair, so these two lines together
            ' handle a change in any of the four part boxes.
            KeepTwinInStep(sender, cmbMsb, cmbMsbHex)
            KeepTwinInStep(sender, cmbLsb, cmbLsbHex)
            ' Both parts must hold a selection before the 7-bit box is recombined as part × 8 +
            ' part; indices 2 and 7 give 23. And evaluates both tests here.
            If cmbMsb.SelectedIndex >= 0 And cmbLsb.SelectedIndex >= 0 Then cmbION.SelectedIndex = cmbMsb.SelectedIndex * 8 + cmbLsb.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Fills the register combo boxes the designer leaves empty: index values with their hex twins,
    ''' the 7-bit currents as the sum of their [6:3] and [2:0] parts, and the OTP fields in hex.
    ''' </summary>
    Private Sub FillRegisterCombos()
        ' The Set handlers send SelectedIndex, so the item order each call gives a pair fixes the
        ' value sent for every entry.
        FillIndexCombos(cmbSM, cmbSMHex, 7)
        FillIndexCombos(cmbSLAG, cmbSLAGHex, 2)
        FillIndexCombos(cmbTOP_IOFF, cmbTOP_IOFF_Hex, 16)
        FillIndexCombos(cmbBOT_IOFF, cmbBOT_IOFF_Hex, 16)

        ' The [6:3] and [2:0] boxes must already hold their items from the designer, because
        ' FillIONCombo builds each 7-bit list from them.
        FillIONCombo(cmbTOP_ION1, cmbTOP_ION1_Msb, cmbTOP_ION1_Lsb)
        FillIONCombo(cmbTOP_ION2, cmbTOP_ION2_Msb, cmbTOP_ION2_Lsb)
        FillIONCombo(cmbBOT_ION1, cmbBOT_ION1_Msb, cmbBOT_ION1_Lsb)
        FillIONCombo(cmbBOT_ION2, cmbBOT_ION2_Msb, cmbBOT_ION2_Lsb)

        ' Passing Nothing as the value box gives the OTP fields a hex box only. These boxes are
        ' later read through TypedComboValue, so a value can also be typed.
        FillIndexCombos(Nothing, cmbOSC_400, 32)
        FillIndexCombos(Nothing, cmbBG_400, 64)
        FillIndexCombos(Nothing, cmbVREG_400, 16)
        FillIndexCombos(Nothing, cmbOSC_500, 16)
        FillIndexCombos(Nothing, cmbIREF_500, 16)
        FillIndexCombos(Nothing, cmbVREGEN_500, 2)
        FillIndexCombos(Nothing, cmbTSD_500, 8)
        FillIndexCombos(Nothing, cmbBG_500, 16)
        FillIndexCombos(Nothing, cmbLOCK_500, 2)
    End Sub

    ''' <summary>
    ''' Lists every sum of a [6:3] item and a [2:0] item, with the [6:3] part in the outer loop. The
    ''' entry index is therefore [6:3] index × ([2:0] count) + [2:0] index, and KeepIONInStep and
    ''' ShowIONCurrent take that count as 8. Val reads each item's leading number, and Str puts a
    ''' leading space before a non-negative number, which Trim removes. Items "40" and "5" give the
    ''' entry "45".
    ''' </summary>
    Private Sub FillIONCombo(ByVal cmbION As ComboBox, ByVal cmbMsb As ComboBox, ByVal cmbLsb As ComboBox)
        For intMsb As Integer = 0 To cmbMsb.Items.Count - 1
            For intLsb As Integer = 0 To cmbLsb.Items.Count - 1
                cmbION.Items.Add(Trim(Str(Val(cmbMsb.Items(intMsb)) + Val(cmbLsb.Items(intLsb)))))
            Next
        Next
    End Sub
#End Region

#Region "Watchdog and Control Registers"
    ''' <summary>
    ''' Every Set in this region takes each field straight from SelectedIndex, so every box needs a
    ''' selection. The SelectFirstItems call in Load provides one, and CByte refuses an index of -1.
    ''' </summary>
    Private Sub btnWRSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWRSet.Click
        Dim bytResult As Byte = modSPICommands.SetWR_500(CByte(cmbWDEn.SelectedIndex), CByte(cmbWDT.SelectedIndex))

        ' The handlers here go on to the History and the script only when ShowError returns False
        ' for the status byte; that return value is their test for success.
        If Not ShowError(bytResult, "btnWRSet_Click Error", True) Then
            ' The recorded argument packs the fields into one byte: enable × 128 plus timer × 8.
            ' Enable 1 and timer index 5 give 128 + 40 = 168, hex A8.
            RegisterSetDone("Set Watchdog Register (WR)", "Host.AMIS305xx_SetWR(" & RegisterHex(cmbWDEn.SelectedIndex * 128 + cmbWDT.SelectedIndex * 8) & ")", _
                RegisterFieldText("Watchdog Enable", cmbWDEn, "", cmbWDEnHex), _
                RegisterFieldText("Watchdog Timer", cmbWDT, "ms", cmbWDTHex))
        End If
    End Sub

    Private Sub btnWRRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWRRead.Click
        ' Element 0 holds the status, element 1 the whole register, and each later element one
        ' field. The register reads in this form use the same layout.
        Dim bytResult() As Byte = modSPICommands.ReadWR_500()

        If Not ShowError(bytResult(0), "btnWRRead_Click Error", True) Then
            ' Only a successful read is recorded, and the line is written before any label
            ' changes.
            RecordRegisterCall("bytReturnResult = Host.AMIS305xx_ReadWR")
            lblWRRead.Text = LabelHex(bytResult(1))
            ' The enable and timer fields are shown through their Set boxes' item lists, so a read
            ' value appears in the same words as the choice that wrote it.
            ShowRegisterField(lblWDEn, lblWDEnHex, cmbWDEn, bytResult(2), "")
            ShowRegisterField(lblWDT, lblWDTHex, cmbWDT, bytResult(3), "ms")
        End If
    End Sub

    ''' <summary>
    ''' The family is taken from the welcome form's 400 radio button at each click, so the same
    ''' button writes different field sets. The 400 family sends Min SLA time, current and
    ''' pre-scaler gain; the 500 family sends stepping mode and current.
    ''' </summary>
    Private Sub btnCR0Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCR0Set.Click
        Dim bytResult As Byte

        If frmWelcome.rdb400.Checked Then
            ' CR0 of the 400 family has no IHost call. The empty host-call argument below
            ' therefore makes RegisterSetDone record a comment line instead.
            bytResult = modSPICommands.SetCR0_400(CByte(cmbMinSLATime.SelectedIndex), CByte(cmbCur.SelectedIndex), CByte(cmbPSG.SelectedIndex))
            If Not ShowError(bytResult, "btnCR0Set_Click Error", True) Then
                RegisterSetDone("Set Control Register 0 (CR0)", "", _
                    RegisterFieldText("Min SLA Time", cmbMinSLATime, "ms", cmbMinSLATimeHex), _
                    RegisterFieldText("Peak Coil Current", cmbCur, "", cmbCurHex), _
                    RegisterFieldText("Pre-Scaler Gain", cmbPSG, "mV", cmbPSGHex))
            End If
        Else
            bytResult = modSPICommands.SetCR0_500(CByte(cmbSM.SelectedIndex), CByte(cmbCur.SelectedIndex))
            If Not ShowError(bytResult, "btnCR0Set_Click Error", True) Then
                ' The recorded argument is stepping mode × 32 plus current. Mode 2 and current
                ' index 10 give 64 + 10 = 74, hex 4A. The 500 current carries "mA", while the 400
                ' step number has no unit.
                RegisterSetDone("Set Control Register 0 (CR0)", "Host.AMIS305xx_SetCR0(" & RegisterHex(cmbSM.SelectedIndex * 32 + cmbCur.SelectedIndex) & ")", _
                    RegisterFieldText("Stepping Mode", cmbSM, "", cmbSMHex), _
                    RegisterFieldText("Peak Coil Current", cmbCur, "mA", cmbCurHex))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both branches assign bytResult, so the shared check after the If always finds an array.
    ''' </summary>
    Private Sub btnCR0Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCR0Read.Click
        Dim bytResult() As Byte

        If frmWelcome.rdb400.Checked Then
            bytResult = modSPICommands.ReadCR0_400()
            If Not ShowError(bytResult(0), "btnCR0Read_Click Error", True) Then
                ' A comment line is recorded for the 400 family, because its CR0 read has no IHost
                ' call.
                RecordRegisterCall("' Read Control Register 0 (CR0), not in IHost")
                ShowRegisterField(lblMinSLATime, lblMinSLATimeHex, cmbMinSLATime, bytResult(2), "ms")
                ' The 400 current is shown against cmbCur's list, whose items follow the index
                ' order filled at Load.
                ShowRegisterField(lblCurrent, lblCurrentHex, cmbCur, bytResult(3), "")
                ShowRegisterField(lblPSG, lblPSGHex, cmbPSG, bytResult(4), "mV")
            End If
        Else
            bytResult = modSPICommands.ReadCR0_500()
            If Not ShowError(bytResult(0), "btnCR0Read_Click Error", True) Then
                ' The 500 read is recorded as an assignment to bytReturnResult, the array the
                ' recorder's ThreadProc declares.
                RecordRegisterCall("bytReturnResult = Host.AMIS305xx_ReadCR0")
                ShowRegisterField(lblSM, lblSMHex, cmbSM, bytResult(2), "")
                ShowRegisterField(lblCurrent, lblCurrentHex, cmbCur, bytResult(3), "mA")
            End If
        End If
        ' The raw CR0 label is written for either family, but only when the status byte is 0, so a
        ' failed read leaves the previous value on screen.
        If bytResult(0) = 0 Then lblCR0Read.Text = LabelHex(bytResult(1))
    End Sub

    ''' <summary>
    ''' Direction has only a hex box, so its index comes from cmbDirHex. The 400 family adds
    ''' sampling BEMF, IO output and no-cross fields; the 500 family adds the EMC slope.
    ''' </summary>
    Private Sub btnCR1Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCR1Set.Click
        Dim bytResult As Byte

        If frmWelcome.rdb400.Checked Then
            ' Seven indices go to the 400-family call, with the four common fields first in the
            ' same order as the 500-family call.
            bytResult = modSPICommands.SetCR1_400(CByte(cmbDirHex.SelectedIndex), CByte(cmbNXT.SelectedIndex), CByte(cmbPWMF.SelectedIndex), CByte(cmbPWMJ.SelectedIndex), _
                                                  CByte(cmbSMPR.SelectedIndex), CByte(cmbIOOutput.SelectedIndex), CByte(cmbTopBotSwitch.SelectedIndex))
            If Not ShowError(bytResult, "btnCR1Set_Click Error", True) Then
                ' The empty host call records a comment line listing all seven fields.
                RegisterSetDone("Set Control Register 1 (CR1)", "", _
                    RegisterFieldText("Direction", Nothing, "", cmbDirHex), _
                    RegisterFieldText("NXT Trigger", cmbNXT, "", cmbNXTHex), _
                    RegisterFieldText("PWM Frequency", cmbPWMF, "kHz", cmbPWMFHex), _
                    RegisterFieldText("PWM Jitter", cmbPWMJ, "", cmbPWMJHex), _
                    RegisterFieldText("Sampling BEMF", cmbSMPR, "", cmbSMPRHex), _
                    RegisterFieldText("IO Output", cmbIOOutput, "", cmbIOOutputHex), _
                    RegisterFieldText("No Cross", cmbTopBotSwitch, "ns", cmbTopBotSwitchHex))
            End If
        Else
            ' Five indices go to the 500-family call; this is the only CR1 branch that can start
            ' the StrobeC warning.
            bytResult = modSPICommands.SetCR1_500(CByte(cmbDirHex.SelectedIndex), CByte(cmbNXT.SelectedIndex), CByte(cmbPWMF.SelectedIndex), CByte(cmbPWMJ.SelectedIndex), CByte(cmbEMC.SelectedIndex))
            If Not ShowError(bytResult, "btnCR1Set_Click Error", True) Then
                ' The recorded argument packs direction × 128 + NXT × 64 + PWMF × 8 + jitter × 4 +
                ' EMC. Direction 1, NXT 0, PWMF 3, jitter 1 and EMC 2 give 128 + 24 + 4 + 2 = 158,
                ' hex 9E.
                RegisterSetDone("Set Control Register 1 (CR1)", "Host.AMIS305xx_SetCR1(" & RegisterHex(cmbDirHex.SelectedIndex * 128 + cmbNXT.SelectedIndex * 64 + _
                                cmbPWMF.SelectedIndex * 8 + cmbPWMJ.SelectedIndex * 4 + cmbEMC.SelectedIndex) & ")", _
                    RegisterFieldText("Direction", Nothing, "", cmbDirHex), _
                    RegisterFieldText("NXT Trigger", cmbNXT, "", cmbNXTHex), _
                    RegisterFieldText("PWM Frequency", cmbPWMF, "kHz", cmbPWMFHex), _
                    RegisterFieldText("PWM Jitter", cmbPWMJ, "", cmbPWMJHex), _
                    RegisterFieldText("EMC Slope", cmbEMC, "V/us", cmbEMCHex))
                'The switch time top/bottom of CR3 depends on the PWM frequency
                If cmbPWMF.SelectedIndex <> bytCR1PWMF Then StartStrobeCFlash()
                ' Stored after the comparison above, so the next Set flashes only if the PWM
                ' frequency changes again.
                bytCR1PWMF = CByte(cmbPWMF.SelectedIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Elements 2 to 5 are common to both families and are shown after the If; only elements from 6
    ''' on differ between them.
    ''' </summary>
    Private Sub btnCR1Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCR1Read.Click
        Dim bytResult() As Byte

        If frmWelcome.rdb400.Checked Then
            bytResult = modSPICommands.ReadCR1_400()
            If Not ShowError(bytResult(0), "btnCR1Read_Click Error", True) Then
                RecordRegisterCall("' Read Control Register 1 (CR1), not in IHost")
                ' 400 layout: elements 6, 7 and 8 hold sampling BEMF, IO output and no-cross time,
                ' the last in ns.
                ShowRegisterField(lblSMPR, lblSMPRHex, cmbSMPR, bytResult(6), "")
                ShowRegisterField(lblIOOutput, lblIOOutputHex, cmbIOOutput, bytResult(7), "")
                ShowRegisterField(lblTopBotSwitch, lblTopBotSwitchHex, cmbTopBotSwitch, bytResult(8), "ns")
            End If
        Else
            bytResult = modSPICommands.ReadCR1_500()
            If Not ShowError(bytResult(0), "btnCR1Read_Click Error", True) Then
                RecordRegisterCall("bytReturnResult = Host.AMIS305xx_ReadCR1")
                ' 500 layout: element 6 holds the EMC slope in V/us.
                ShowRegisterField(lblEMC, lblEMCHex, cmbEMC, bytResult(6), "V/us")
            End If
        End If
        ' The raw CR1 label and the common fields appear only for status 0, whichever family was
        ' read.
        If bytResult(0) = 0 Then
            lblCR1Read.Text = LabelHex(bytResult(1))
            ' Direction has no value list, so only its hex label is written.
            lblDirHex.Text = LabelHex(bytResult(2))
            ShowRegisterField(lblNXT, lblNXTHex, cmbNXT, bytResult(3), "")
            ShowRegisterField(lblPWMF, lblPWMFHex, cmbPWMF, bytResult(4), "kHz")
            ShowRegisterField(lblPWMJ, lblPWMJHex, cmbPWMJ, bytResult(5), "")
            ' A read value becomes the new baseline without starting the flash. A later 500-family
            ' Set that picks another PWMF index then flashes.
            bytCR1PWMF = bytResult(4)
        End If
    End Sub

    Private Sub btnCR2Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCR2Set.Click
        Dim bytResult As Byte

        If frmWelcome.rdb400.Checked Then
            ' The SLA offset is read through TypedComboValue, so the 400 family's offset can be
            ' picked, typed as "&H.." or typed as a decimal. Text that is not a byte sends 255.
            bytResult = modSPICommands.SetCR2_400(CByte(cmbMotEn.SelectedIndex), CByte(cmbSleep.SelectedIndex), CByte(cmbSLAG.SelectedIndex), CByte(cmbSLAT.SelectedIndex), TypedComboValue(cmbSLAOFFHex))
            If Not ShowError(bytResult, "btnCR2Set_Click Error", True) Then
                ' The recorded comment line and the History use the offset box's text as shown,
                ' with unit "V".
                RegisterSetDone("Set Control Register 2 (CR2)", "", _
                    RegisterFieldText("Motor Enabled", cmbMotEn, "", cmbMotEnHex), _
                    RegisterFieldText("Sleep Mode", cmbSleep, "", cmbSleepHex), _
                    RegisterFieldText("SLA Gain", cmbSLAG, "", cmbSLAGHex), _
                    RegisterFieldText("SLA Transparency", cmbSLAT, "", cmbSLATHex), _
                    RegisterFieldText("SLA Offset", cmbSLAOFF, "V", cmbSLAOFFHex))
            End If
        Else
            bytResult = modSPICommands.SetCR2_500(CByte(cmbMotEn.SelectedIndex), CByte(cmbSleep.SelectedIndex), CByte(cmbSLAG.SelectedIndex), CByte(cmbSLAT.SelectedIndex))
            If Not ShowError(bytResult, "btnCR2Set_Click Error", True) Then
                ' The recorded argument packs motor enable × 128 + sleep × 64 + SLA gain × 32 +
                ' SLA transparency × 16, leaving the low four bits 0. Indices 1, 0, 1, 1 give 128
                ' + 32 + 16 = 176, hex B0.
                RegisterSetDone("Set Control Register 2 (CR2)", "Host.AMIS305xx_SetCR2(" & RegisterHex(cmbMotEn.SelectedIndex * 128 + cmbSleep.SelectedIndex * 64 + _
                                cmbSLAG.SelectedIndex * 32 + cmbSLAT.SelectedIndex * 16) & ")", _
                    RegisterFieldText("Motor Enabled", cmbMotEn, "", cmbMotEnHex), _
                    RegisterFieldText("Sleep Mode", cmbSleep, "", cmbSleepHex), _
                    RegisterFieldText("SLA Gain", cmbSLAG, "", cmbSLAGHex), _
                    RegisterFieldText("SLA Transparency", cmbSLAT, "", cmbSLATHex))
            End If
        End If
    End Sub

    Private Sub btnCR2Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCR2Read.Click
        Dim bytResult() As Byte

        If frmWelcome.rdb400.Checked Then
            bytResult = modSPICommands.ReadCR2_400()
            If Not ShowError(bytResult(0), "btnCR2Read_Click Error", True) Then
                RecordRegisterCall("' Read Control Register 2 (CR2), not in IHost")
                ' Only the 400 family has the SLA offset, at element 6.
                ShowRegisterField(lblSLAOFF, lblSLAOFFHex, cmbSLAOFF, bytResult(6), "V")
            End If
        Else
            bytResult = modSPICommands.ReadCR2_500()
            ' The 500 family's CR2 has no extra field, so only the script line depends on this
            ' check.
            If Not ShowError(bytResult(0), "btnCR2Read_Click Error", True) Then RecordRegisterCall("bytReturnResult = Host.AMIS305xx_ReadCR2")
        End If
        ' Elements 2 to 5 are shared by both families and shown only for status 0.
        If bytResult(0) = 0 Then
            lblCR2Read.Text = LabelHex(bytResult(1))
            ShowRegisterField(lblMotEn, lblMotEnHex, cmbMotEn, bytResult(2), "")
            ShowRegisterField(lblSleep, lblSleepHex, cmbSleep, bytResult(3), "")
            ShowRegisterField(lblSLAG, lblSLAGHex, cmbSLAG, bytResult(4), "")
            ShowRegisterField(lblSLAT, lblSLATHex, cmbSLAT, bytResult(5), "")
        End If
    End Sub

    Private Sub btnCR3Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCR3Set.Click
        ' CR3 exists only for the 500 family; Load hides its panel for the 400.
        Dim bytResult As Byte = modSPICommands.SetCR3_500(CByte(cmbModeControl.SelectedIndex), CByte(cmbStrobeB.SelectedIndex), CByte(cmbStrobeC.SelectedIndex), CByte(cmbStrobeE.SelectedIndex))

        If Not ShowError(bytResult, "btnCR3Set_Click Error", True) Then
            ' The recorded argument packs mode control × 64 + Don mask × 16 + switch time × 4 +
            ' bridge time. Indices 1, 2, 3 and 0 give 64 + 32 + 12 = 108, hex 6C.
            RegisterSetDone("Set Control Register 3 (CR3)", "Host.AMIS305xx_SetCR3(" & RegisterHex(cmbModeControl.SelectedIndex * 64 + cmbStrobeB.SelectedIndex * 16 + _
                            cmbStrobeC.SelectedIndex * 4 + cmbStrobeE.SelectedIndex) & ")", _
                RegisterFieldText("Mode Control", cmbModeControl, "", cmbModeControlHex), _
                RegisterFieldText("Don Mask", cmbStrobeB, "us", cmbStrobeBHex), _
                RegisterFieldText("Switch Time Top/Bot", cmbStrobeC, "%", cmbStrobeCHex), _
                RegisterFieldText("Comp. Bridge Act. Time", cmbStrobeE, "us", cmbStrobeEHex))
            ' Setting CR3 answers the PWM warning in the Set group: its flag is cleared and its
            ' label hidden. Both steps must come before StopStrobeCFlash, which turns the timer
            ' off only once the read flag is clear too.
            blnStrobeC_Set_Flash = False
            lblStrobeC_PWM.Visible = False
            StopStrobeCFlash()
        End If
    End Sub

    Private Sub btnCR3Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCR3Read.Click
        Dim bytResult() As Byte = modSPICommands.ReadCR3_500()

        ' A CR3 read answers the warning on the read value, but only when the read succeeds; a
        ' failed read keeps the flash going.
        If Not ShowError(bytResult(0), "btnCR3Read_Click Error", True) Then
            RecordRegisterCall("bytReturnResult = Host.AMIS305xx_ReadCR3")
            lblCR3Read.Text = LabelHex(bytResult(1))
            ShowRegisterField(lblModeControl, lblModeControlHex, cmbModeControl, bytResult(2), "")
            ShowRegisterField(lblStrobeB, lblStrobeBHex, cmbStrobeB, bytResult(3), "us")
            ShowRegisterField(lblStrobeC, lblStrobeCHex, cmbStrobeC, bytResult(4), "%")
            ShowRegisterField(lblStrobeE, lblStrobeEHex, cmbStrobeE, bytResult(5), "us")
            ' The colour is reset because the timer may have left the label yellow or blue. The
            ' flag must be cleared before StopStrobeCFlash is called.
            blnStrobeC_Read_Flash = False
            lblStrobeC.ForeColor = SystemColors.ControlText
            StopStrobeCFlash()
        End If
    End Sub

    ''' <summary>
    ''' A new PWM frequency changes what the switch time top/bottom of CR3 means: "PWM Frequency
    ''' changed!!!" flashes in the Set CR3 group until CR3 is set, the read value until CR3 is read.
    ''' </summary>
    Private Sub StartStrobeCFlash()
        ' Both flags are raised together, so the flash lasts until CR3 has been both set and read,
        ' in either order.
        blnStrobeC_Set_Flash = True
        blnStrobeC_Read_Flash = True
        ' The warning label in the Set group appears at once; the timer only colours it.
        lblStrobeC_PWM.Visible = True
        tmrStrobeC.Enabled = True
    End Sub

    Private Sub StopStrobeCFlash()
        ' Not binds tighter than And, so the timer stops only when neither flag is still set.
        If Not blnStrobeC_Set_Flash And Not blnStrobeC_Read_Flash Then tmrStrobeC.Enabled = False
    End Sub

    Private Sub tmrStrobeC_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrStrobeC.Tick
        Dim clrFlash As Color

        ' blnColorUp flips at each tick, so the colour alternates yellow and blue at the timer's
        ' interval. A label whose flag is cleared keeps its last colour until the handler that
        ' cleared the flag hides or recolours it.
        blnColorUp = Not blnColorUp
        If blnColorUp Then clrFlash = Color.Yellow Else clrFlash = Color.Blue
        If blnStrobeC_Set_Flash Then lblStrobeC_PWM.ForeColor = clrFlash
        If blnStrobeC_Read_Flash Then lblStrobeC.ForeColor = clrFlash
    End Sub
#End Region

#Region "Status Registers"
    ''' <summary>
    ''' Reads status register intSR (0..3) of the chosen family and shows it; returns the status
    ''' code (0 = OK, the labels are left as they were otherwise).
    ''' </summary>
    Private Function ReadStatusRegister(ByVal intSR As Integer) As Byte
        ' The family is read on every call, so timer-driven reads follow the welcome form's
        ' current choice.
        Dim bln400 As Boolean = frmWelcome.rdb400.Checked
        Dim bytResult() As Byte

        ' Case Else takes 3 and any other number, including -1, so every call reads some register.
        Select Case intSR
            Case 0
                If bln400 Then bytResult = modSPICommands.ReadSR0_400() Else bytResult = modSPICommands.ReadSR0_500()
                ' A failing status returns at once, before any label changes, so the last good
                ' values stay on screen. The same pattern repeats in each Case.
                If bytResult(0) <> 0 Then Return bytResult(0)
                lblSR0Read.Text = LabelHex(bytResult(1))
                If bln400 Then
                    ' 400-family SR0: element 2 is the watchdog flag and element 3 the thermal
                    ' range. The range is shown as a number and turns red at 3.
                    ShowStatusFlag(lblWD, "Watchdog Event", bytResult(2))
                    lblTR.Text = "Thermal Range: " & bytResult(3)
                    If bytResult(3) = 3 Then lblTR.ForeColor = Color.Red Else lblTR.ForeColor = SystemColors.ControlText
                Else
                    ' 500-family SR0: five flags in elements 2 to 6, with the watchdog at element
                    ' 4 instead of 2.
                    ShowStatusFlag(lblTW, "Thermal Warning", bytResult(2))
                    ShowStatusFlag(lblCPFail, "Charge Pump Failure", bytResult(3))
                    ShowStatusFlag(lblWD, "Watchdog Event", bytResult(4))
                    ShowStatusFlag(lblOpenX, "Open Coil X", bytResult(5))
                    ShowStatusFlag(lblOpenY, "Open Coil Y", bytResult(6))
                End If
            Case 1
                If bln400 Then bytResult = modSPICommands.ReadSR1_400() Else bytResult = modSPICommands.ReadSR1_500()
                If bytResult(0) <> 0 Then Return bytResult(0)
                lblSR1Read.Text = LabelHex(bytResult(1))
                ' Elements 2 to 5 are the four X-bridge over-current flags in both families.
                ShowStatusFlag(lblOVCXPT, "Over-Current MOTXP Top", bytResult(2))
                ShowStatusFlag(lblOVCXPB, "Over-Current MOTXP Bottom", bytResult(3))
                ShowStatusFlag(lblOVCXNT, "Over-Current MOTXN Top", bytResult(4))
                ShowStatusFlag(lblOVCXNB, "Over-Current MOTXN Bottom", bytResult(5))
                If bln400 Then
                    ' The 400 family adds charge pump failure and short/open coil X at elements 6
                    ' and 7.
                    ShowStatusFlag(lblCPFail2, "Charge Pump Failure", bytResult(6))
                    ShowStatusFlag(lblShortX, "Short/Open Coil X", bytResult(7))
                End If
            Case 2
                If bln400 Then bytResult = modSPICommands.ReadSR2_400() Else bytResult = modSPICommands.ReadSR2_500()
                If bytResult(0) <> 0 Then Return bytResult(0)
                lblSR2Read.Text = LabelHex(bytResult(1))
                ' Elements 2 to 5 are the Y-bridge over-current flags and element 6 the thermal
                ' shutdown in both families; the 400 family adds short/open coil Y at 7.
                ShowStatusFlag(lblOVCYPT, "Over-Current MOTYP Top", bytResult(2))
                ShowStatusFlag(lblOVCYPB, "Over-Current MOTYP Bottom", bytResult(3))
                ShowStatusFlag(lblOVCYNT, "Over-Current MOTYN Top", bytResult(4))
                ShowStatusFlag(lblOVCYNB, "Over-Current MOTYN Bottom", bytResult(5))
                ShowStatusFlag(lblTSD, "Thermal Shutdown", bytResult(6))
                If bln400 Then ShowStatusFlag(lblShortY, "Short/Open Coil Y", bytResult(7))
            Case Else
                If bln400 Then bytResult = modSPICommands.ReadSR3_400() Else bytResult = modSPICommands.ReadSR3_500()
                If bytResult(0) <> 0 Then Return bytResult(0)
                lblSR3Read.Text = LabelHex(bytResult(1))
                ' SR3's field is shown as a decimal number, not as a flag.
                lblSR3.Text = CStr(bytResult(2))
        End Select
        ' 0 means success whichever branch ran, the same convention as element 0 of the read
        ' arrays.
        Return 0
    End Function

    ''' <summary>
    ''' A Read button reads its status register once and records the IHost call.
    ''' </summary>
    Private Sub btnSRRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSR0Read.Click, btnSR1Read.Click, btnSR2Read.Click, btnSR3Read.Click
        ' One handler serves four buttons: the sender's position in this array is the register
        ' number, 0 to 3.
        Dim intSR As Integer = Array.IndexOf(New Button() {btnSR0Read, btnSR1Read, btnSR2Read, btnSR3Read}, sender)

        ' The caption names the button, for example "btnSR2Read_Click Error".
        If Not ShowError(ReadStatusRegister(intSR), "btnSR" & intSR & "Read_Click Error", True) Then
            ' Only button reads are recorded; the timer-driven reads never reach the script.
            If frmWelcome.rdb400.Checked Then
                RecordRegisterCall("' Read Status Register " & intSR & " (SR" & intSR & "), not in IHost")
            Else
                ' For the 500 family the line reads, for example, "bytReturnResult =
                ' Host.AMIS305xx_ReadSR2".
                RecordRegisterCall("bytReturnResult = Host.AMIS305xx_ReadSR" & intSR)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A ticked Refresh box reads its status register at every tick of tmrRefreshSR (interval from
    ''' Options > Refresh Timer); tmrCheckboxRefresh flashes the ticked boxes meanwhile.
    ''' </summary>
    Private Sub chkSRRead_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSR0Read.CheckedChanged, chkSR1Read.CheckedChanged, chkSR2Read.CheckedChanged, chkSR3Read.CheckedChanged
        ' Any ticked box keeps both timers running, and unticking the last one stops reading and
        ' flashing together.
        Dim blnAutoRead As Boolean = chkSR0Read.Checked Or chkSR1Read.Checked Or chkSR2Read.Checked Or chkSR3Read.Checked

        tmrRefreshSR.Enabled = blnAutoRead
        tmrCheckboxRefresh.Enabled = blnAutoRead
        ' The flash timer only touches ticked boxes, so the box that changed is reset here in case
        ' it was left blue.
        CType(sender, CheckBox).ForeColor = SystemColors.ControlText
    End Sub

    Private Sub tmrRefreshSR_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRefreshSR.Tick
        ' Each box's position in this array is its register number, which ReadStatusRegister takes
        ' directly.
        Dim chkRead() As CheckBox = {chkSR0Read, chkSR1Read, chkSR2Read, chkSR3Read}
        Dim bytResult As Byte

        ' Ticked registers are read in order 0 to 3, each with its own call, so one tick can
        ' refresh several groups.
        For intSR As Integer = 0 To 3
            If chkRead(intSR).Checked Then
                bytResult = ReadStatusRegister(intSR)
                If bytResult <> 0 Then
                    'Stop the auto-read first, so the error is shown once
                    For Each chkBox As CheckBox In chkRead
                        ' Each untick raises chkSRRead_CheckedChanged. Once no box is ticked, that
                        ' handler disables both timers, so no further tick can add another report.
                        chkBox.Checked = False
                    Next
                    ' The failing status is reported once with the timer's own caption; the box
                    ' that failed is not retried.
                    ShowError(bytResult, "tmrRefreshSR_Tick Error", True)
                    ' The registers after the failing one are skipped for this tick.
                    Exit Sub
                End If
            End If
        Next
    End Sub

    Private Sub tmrCheckboxRefresh_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCheckboxRefresh.Tick
        For Each chkBox As CheckBox In New CheckBox() {chkSR0Read, chkSR1Read, chkSR2Read, chkSR3Read}
            If chkBox.Checked Then
                ' Toggles between blue and the normal text colour on each tick, so ticked boxes
                ' blink while auto-read runs.
                If chkBox.ForeColor = Color.Blue Then chkBox.ForeColor = SystemColors.ControlText Else chkBox.ForeColor = Color.Blue
            End If
        Next
    End Sub

    ''' <summary>
    ''' While "Check SLA output" is ticked, tmrSR2ReadOut reads SR3 at its own fast interval, so the
    ''' SLA output can be followed against the microstepping position.
    ''' </summary>
    Private Sub chkCheckSLA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCheckSLA.CheckedChanged
        ' The timer runs exactly while the box is ticked; its interval is set outside these
        ' handlers.
        tmrSR2ReadOut.Enabled = chkCheckSLA.Checked
    End Sub

    Private Sub tmrSR2ReadOut_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSR2ReadOut.Tick
        ' Register 3 is read on every tick, as the timer's name stands; these reads are not
        ' recorded.
        Dim bytResult As Byte = ReadStatusRegister(3)

        If bytResult <> 0 Then
            ' Unticking disables the timer through chkCheckSLA_CheckedChanged before the error is
            ' passed on, so it is reported once.
            chkCheckSLA.Checked = False
            ShowError(bytResult, "tmrSR2ReadOut_Tick Error", True)
        End If
    End Sub
#End Region

#Region "Pre-Driver Registers"
    ''' <summary>
    ''' Sets pre-driver register PDRVn from its two field combo boxes; strFields go to the History.
    ''' </summary>
    Private Sub SetPreDriverRegister(ByVal bytPDRV As Byte, ByVal cmbField1 As ComboBox, ByVal cmbField2 As ComboBox, ByVal ParamArray strFields() As String)
        ' PDRV0 to PDRV3 pass their [6:3] and [2:0] part boxes, never the combined 7-bit box.
        ' PDRV4 to PDRV7 pass two independent fields.
        Dim bytResult As Byte = modSPICommands.SetPDRV_400(bytPDRV, CByte(cmbField1.SelectedIndex), CByte(cmbField2.SelectedIndex))

        ' The caption carries the register number, for example "Set PDRV5 Error".
        If Not ShowError(bytResult, "Set PDRV" & bytPDRV & " Error", True) Then
            ' No pre-driver register has an IHost call, so the empty host call makes the recorder
            ' write a comment line. strFields is passed on as the array it arrived as.
            RegisterSetDone("Set Pre-Driver Control Register " & bytPDRV & " (PDRV" & bytPDRV & ")", "", strFields)
        End If
    End Sub

    ''' <summary>
    ''' Reads pre-driver register PDRVn and shows its two fields; returns the read result.
    ''' </summary>
    Private Function ReadPreDriverRegister(ByVal bytPDRV As Byte, ByVal lblRead As Label, _
                                           ByVal lblField1 As Label, ByVal lblField1Hex As Label, ByVal cmbField1 As ComboBox, ByVal strUnit1 As String, _
                                           ByVal lblField2 As Label, ByVal lblField2Hex As Label, ByVal cmbField2 As ComboBox, ByVal strUnit2 As String) As Byte()
        ' The array is returned whatever the status, so callers such as ShowIONCurrent can test
        ' element 0 themselves.
        Dim bytResult() As Byte = modSPICommands.ReadPDRV_400(bytPDRV)

        If Not ShowError(bytResult(0), "Read PDRV" & bytPDRV & " Error", True) Then
            RecordRegisterCall("' Read Pre-Driver Control Register " & bytPDRV & " (PDRV" & bytPDRV & "), not in IHost")
            lblRead.Text = LabelHex(bytResult(1))
            ShowRegisterField(lblField1, lblField1Hex, cmbField1, bytResult(2), strUnit1)
            ShowRegisterField(lblField2, lblField2Hex, cmbField2, bytResult(3), strUnit2)
        End If
        Return bytResult
    End Function

    ''' <summary>
    ''' The 7-bit current of PDRV0..PDRV3 from the [6:3] and [2:0] parts just read.
    ''' </summary>
    Private Sub ShowIONCurrent(ByVal lblION As Label, ByVal cmbION As ComboBox, ByVal bytResult() As Byte)
        ' Rebuilds the 7-bit code from the two parts read: element 2 is the [6:3] index and
        ' element 3 the [2:0] index. Parts 3 and 5 give 29, which indexes the list FillIONCombo
        ' built.
        Dim intIndex As Integer = bytResult(2) * 8 + bytResult(3)
        ' The label changes only for status 0 and an index inside the list. And evaluates both
        ' tests, so the index is computed even after a failed read.
        If bytResult(0) = 0 And intIndex < cmbION.Items.Count Then lblION.Text = cmbION.Items(intIndex).ToString & " mA"
    End Sub

    Private Sub btnSetPDRV0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetPDRV0.Click
        ' The first History field is the combined current taken from the 7-bit box's text; the two
        ' part fields follow with their hex twins.
        SetPreDriverRegister(0, cmbTOP_ION1_Msb, cmbTOP_ION1_Lsb, "TOP_ION1: " & cmbTOP_ION1.Text & "mA", _
            RegisterFieldText("TOP_ION1[6:3]", cmbTOP_ION1_Msb, "mA", cmbTOP_ION1_Msb_Hex), _
            RegisterFieldText("TOP_ION1[2:0]", cmbTOP_ION1_Lsb, "mA", cmbTOP_ION1_Lsb_Hex))
    End Sub

    Private Sub btnPDRV1Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDRV1Set.Click
        SetPreDriverRegister(1, cmbTOP_ION2_Msb, cmbTOP_ION2_Lsb, "TOP_ION2: " & cmbTOP_ION2.Text & "mA", _
            RegisterFieldText("TOP_ION2[6:3]", cmbTOP_ION2_Msb, "mA", cmbTOP_ION2_Msb_Hex), _
            RegisterFieldText("TOP_ION2[2:0]", cmbTOP_ION2_Lsb, "mA", cmbTOP_ION2_Lsb_Hex))
    End Sub

    Private Sub btnPDRV2Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDRV2Set.Click
        SetPreDriverRegister(2, cmbBOT_ION1_Msb, cmbBOT_ION1_Lsb, "BOT_ION1: " & cmbBOT_ION1.Text & "mA", _
            RegisterFieldText("BOT_ION1[6:3]", cmbBOT_ION1_Msb, "mA", cmbBOT_ION1_Msb_Hex), _
            RegisterFieldText("BOT_ION1[2:0]", cmbBOT_ION1_Lsb, "mA", cmbBOT_ION1_Lsb_Hex))
    End Sub

    Private Sub btnPDRV3Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDRV3Set.Click
        SetPreDriverRegister(3, cmbBOT_ION2_Msb, cmbBOT_ION2_Lsb, "BOT_ION2: " & cmbBOT_ION2.Text & "mA", _
            RegisterFieldText("BOT_ION2[6:3]", cmbBOT_ION2_Msb, "mA", cmbBOT_ION2_Msb_Hex), _
            RegisterFieldText("BOT_ION2[2:0]", cmbBOT_ION2_Lsb, "mA", cmbBOT_ION2_Lsb_Hex))
    End Sub

    Private Sub btnPDRV4Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDRV4Set.Click
        ' PDRV4 to PDRV7 hold two independent top and bottom fields, set without any combined
        ' value.
        SetPreDriverRegister(4, cmbTOP_IOFF, cmbBOT_IOFF, _
            RegisterFieldText("TOP_IOFF", cmbTOP_IOFF, "", cmbTOP_IOFF_Hex), _
            RegisterFieldText("BOT_IOFF", cmbBOT_IOFF, "", cmbBOT_IOFF_Hex))
    End Sub

    Private Sub btnPDRV5Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDRV5Set.Click
        SetPreDriverRegister(5, cmbTOP_t2, cmbBOT_t2, _
            RegisterFieldText("TOP_t2", cmbTOP_t2, "us", cmbTOP_t2_Hex), _
            RegisterFieldText("BOT_t2", cmbBOT_t2, "us", cmbBOT_t2_Hex))
    End Sub

    Private Sub btnPDRV6Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDRV6Set.Click
        SetPreDriverRegister(6, cmbTOP_toff, cmbBOT_toff, _
            RegisterFieldText("TOP_toff", cmbTOP_toff, "us", cmbTOP_toff_Hex), _
            RegisterFieldText("BOT_toff", cmbBOT_toff, "us", cmbBOT_toff_Hex))
    End Sub

    Private Sub btnPDRV7Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDRV7Set.Click
        SetPreDriverRegister(7, cmbTOP_t1, cmbBOT_t1, _
            RegisterFieldText("TOP_t1", cmbTOP_t1, "ns", cmbTOP_t1_Hex), _
            RegisterFieldText("BOT_t1", cmbBOT_t1, "ns", cmbBOT_t1_Hex))
    End Sub

    Private Sub btnPDRV0Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDRV0Read.Click
        ' Reads first; the combined current is then derived from the same returned array, and only
        ' if that read succeeded.
        ShowIONCurrent(lblTOP_ION1, cmbTOP_ION1, ReadPreDriverRegister(0, lblPDRV0Read, lblTOP_ION1_Msb, lblTOP_ION1_Msb_Hex, cmbTOP_ION1_Msb, "mA", lblTOP_ION1_Lsb, lblTOP_ION1_Lsb_Hex, cmbTOP_ION1_Lsb, "mA"))
    End Sub

    Private Sub btnPDRV1Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDRV1Read.Click
        ShowIONCurrent(lblTOP_ION2, cmbTOP_ION2, ReadPreDriverRegister(1, lblPDRV1Read, lblTOP_ION2_Msb, lblTOP_ION2_Msb_Hex, cmbTOP_ION2_Msb, "mA", lblTOP_ION2_Lsb, lblTOP_ION2_Lsb_Hex, cmbTOP_ION2_Lsb, "mA"))
    End Sub

    Private Sub btnPDRV2Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDRV2Read.Click
        ShowIONCurrent(lblBOT_ION1, cmbBOT_ION1, ReadPreDriverRegister(2, lblPDRV2Read, lblBOT_ION1_Msb, lblBOT_ION1_Msb_Hex, cmbBOT_ION1_Msb, "mA", lblBOT_ION1_Lsb, lblBOT_ION1_Lsb_Hex, cmbBOT_ION1_Lsb, "mA"))
    End Sub

    Private Sub btnPDRV3Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDRV3Read.Click
        ShowIONCurrent(lblBOT_ION2, cmbBOT_ION2, ReadPreDriverRegister(3, lblPDRV3Read, lblBOT_ION2_Msb, lblBOT_ION2_Msb_Hex, cmbBOT_ION2_Msb, "mA", lblBOT_ION2_Lsb, lblBOT_ION2_Lsb_Hex, cmbBOT_ION2_Lsb, "mA"))
    End Sub

    Private Sub btnPDRV4Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDRV4Read.Click
        ' PDRV4 to PDRV7 have no combined value, so the returned array is not used.
        ReadPreDriverRegister(4, lblPDRV4Read, lblTOP_IOFF, lblTOP_IOFF_Hex, cmbTOP_IOFF, "", lblBOT_IOFF, lblBOT_IOFF_Hex, cmbBOT_IOFF, "")
    End Sub

    Private Sub btnPDRV5Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDRV5Read.Click
        ReadPreDriverRegister(5, lblPDRV5Read, lblTOP_t2, lblTOP_t2_Hex, cmbTOP_t2, "us", lblBOT_t2, lblBOT_t2_Hex, cmbBOT_t2, "us")
    End Sub

    Private Sub btnPDRV6Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDRV6Read.Click
        ReadPreDriverRegister(6, lblPDRV6Read, lblTOP_toff, lblTOP_toff_Hex, cmbTOP_toff, "us", lblBOT_toff, lblBOT_toff_Hex, cmbBOT_toff, "us")
    End Sub

    Private Sub btnPDRV7Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPDRV7Read.Click
        ReadPreDriverRegister(7, lblPDRV7Read, lblTOP_t1, lblTOP_t1_Hex, cmbTOP_t1, "ns", lblBOT_t1, lblBOT_t1_Hex, cmbBOT_t1, "ns")
    End Sub

    Private Sub btnPWMCRSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPWMCRSet.Click
        ' PWMCR belongs to the 400 family's pre-driver tab; five field indices are sent in the
        ' order the History lists them.
        Dim bytResult As Byte = modSPICommands.SetPWMCR_400(CByte(cmbRegulationMode.SelectedIndex), CByte(cmbDC_MIN.SelectedIndex), CByte(cmbTopBottomEn.SelectedIndex), _
                                                            CByte(cmbDC_MINEn.SelectedIndex), CByte(cmbCompensationDelay.SelectedIndex))

        If Not ShowError(bytResult, "btnPWMCRSet_Click Error", True) Then
            RegisterSetDone("Set PWM Control Register (PWMCR)", "", _
                RegisterFieldText("Regulation Mode", cmbRegulationMode, "", cmbRegulationModeHex), _
                RegisterFieldText("DC_MIN Comp. Duration", cmbDC_MIN, "clk", cmbDC_MINHex), _
                RegisterFieldText("Top/Bottom Switching", cmbTopBottomEn, "", cmbTopBottomEnHex), _
                RegisterFieldText("DC_MIN Compensation", cmbDC_MINEn, "", cmbDC_MINEnHex), _
                RegisterFieldText("Descending Comp. Delay", cmbCompensationDelay, "clk", cmbCompensationDelayHex))
        End If
    End Sub

    Private Sub btnPWMCRRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPWMCRRead.Click
        ' Elements 2 to 6 hold regulation mode, DC_MIN duration, top/bottom switching, DC_MIN
        ' enable and compensation delay.
        Dim bytResult() As Byte = modSPICommands.ReadPWMCR_400()

        If Not ShowError(bytResult(0), "btnPWMCRRead_Click Error", True) Then
            RecordRegisterCall("' Read PWM Control Register (PWMCR), not in IHost")
            lblPWMCRRead.Text = LabelHex(bytResult(1))
            ShowRegisterField(lblRegulationMode, lblRegulationModeHex, cmbRegulationMode, bytResult(2), "")
            ShowRegisterField(lblDC_MIN, lblDC_MINHex, cmbDC_MIN, bytResult(3), "clk")
            ShowRegisterField(lblTopBottomEn, lblTopBottomEnHex, cmbTopBottomEn, bytResult(4), "")
            ShowRegisterField(lblDC_MINEn, lblDC_MINEnHex, cmbDC_MINEn, bytResult(5), "")
            ShowRegisterField(lblCompensationDelay, lblCompensationDelayHex, cmbCompensationDelay, bytResult(6), "clk")
        End If
    End Sub
#End Region

#Region "OTP Registers"
    Private Sub btnReadOTP_400_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadOTP_400.Click
        ' Elements 1 to 3 are the three OTP data registers and 4 to 8 the separate fields, all
        ' shown in hex only.
        Dim bytResult() As Byte = modSPICommands.ReadOTP_400()

        If Not ShowError(bytResult(0), "btnReadOTP_400_Click Error", True) Then
            RecordRegisterCall("' Read OTP Memory, not in IHost")
            lblOTPDataRegister0_400.Text = LabelHex(bytResult(1))
            lblOTPDataRegister1_400.Text = LabelHex(bytResult(2))
            lblOTPDataRegister2_400.Text = LabelHex(bytResult(3))
            lblOSC_400.Text = LabelHex(bytResult(4))
            lblTSDOTP_400.Text = LabelHex(bytResult(5))
            lblBG_400.Text = LabelHex(bytResult(6))
            lblVREG_400.Text = LabelHex(bytResult(7))
            lblLOCKBT_400.Text = LabelHex(bytResult(8))
        End If
    End Sub

    Private Sub btnLoadOTP_400_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadOTP_400.Click
        ' Each field goes through TypedComboValue, so a picked item, an "&H.." entry or a decimal
        ' all work. Any box whose text is not a byte sends 255.
        Dim bytResult As Byte = modSPICommands.LoadOTP_400(TypedComboValue(cmbOSC_400), TypedComboValue(cmbTSD_400), TypedComboValue(cmbBG_400), _
                                                           TypedComboValue(cmbVREG_400), TypedComboValue(cmbLOCKBT_400))

        ' Shares its History block with Zap under the heading "Load OTP Memory".
        If Not ShowError(bytResult, "btnLoadOTP_400_Click Error", True) Then AddOTP400History("Load")
    End Sub

    ''' <summary>
    ''' Zapping can't be undone, so it is asked first.
    ''' </summary>
    Private Sub btnZapOTP_400_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZapOTP_400.Click
        ' Anything but Yes, including closing the box, leaves before any value is read or sent.
        If MessageBox.Show("Zapping programs the OTP memory for good." & vbCrLf & "Zap the OTP memory now?", "Zap OTP?", _
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        ' Sends the same five values Load would, built the same way.
        Dim bytResult As Byte = modSPICommands.ZapOTP_400(TypedComboValue(cmbOSC_400), TypedComboValue(cmbTSD_400), TypedComboValue(cmbBG_400), _
                                                          TypedComboValue(cmbVREG_400), TypedComboValue(cmbLOCKBT_400))

        If Not ShowError(bytResult, "btnZapOTP_400_Click Error", True) Then AddOTP400History("Zap")
    End Sub

    ''' <summary>
    ''' The History shows each box's text as entered, not the byte TypedComboValue derived from it;
    ''' only the heading differs between Load and Zap.
    ''' </summary>
    Private Sub AddOTP400History(ByVal strAction As String)
        RegisterSetDone(strAction & " OTP Memory", "", _
            RegisterFieldText("OSC[4:0]", Nothing, "", cmbOSC_400), _
            RegisterFieldText("TSD[1:0]", Nothing, "", cmbTSD_400), _
            RegisterFieldText("BG[5:0]", Nothing, "", cmbBG_400), _
            RegisterFieldText("VREG[3:0]", Nothing, "", cmbVREG_400), _
            RegisterFieldText("LOCKBT", Nothing, "", cmbLOCKBT_400))
    End Sub

    Private Sub btnReadOTP_500_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadOTP_500.Click
        ' 500-family layout: three data registers in elements 1 to 3, then six fields in 4 to 9.
        Dim bytResult() As Byte = modSPICommands.ReadOTP_500()

        If Not ShowError(bytResult(0), "btnReadOTP_500_Click Error", True) Then
            RecordRegisterCall("' Read OTP Memory, not in IHost")
            lblOTPDataRegister0_500.Text = LabelHex(bytResult(1))
            lblOTPDataRegister1_500.Text = LabelHex(bytResult(2))
            lblOTPDataRegister2_500.Text = LabelHex(bytResult(3))
            lblOSC_500.Text = LabelHex(bytResult(4))
            lblIREF_500.Text = LabelHex(bytResult(5))
            lblVregEN_500.Text = LabelHex(bytResult(6))
            lblOTPTSD_500.Text = LabelHex(bytResult(7))
            lblBG_500.Text = LabelHex(bytResult(8))
            lblLock_500.Text = LabelHex(bytResult(9))
        End If
    End Sub

    Private Sub btnLoadOTD_500_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadOTD_500.Click
        ' Six fields, each through TypedComboValue like the 400 family's Load, so the same 255
        ' marker applies.
        Dim bytResult As Byte = modSPICommands.LoadOTP_500(TypedComboValue(cmbOSC_500), TypedComboValue(cmbIREF_500), TypedComboValue(cmbVREGEN_500), _
                                                           TypedComboValue(cmbTSD_500), TypedComboValue(cmbBG_500), TypedComboValue(cmbLOCK_500))

        If Not ShowError(bytResult, "btnLoadOTD_500_Click Error", True) Then
            ' OTP loading has no IHost call, so the script gets a comment line; the History lists
            ' each field's hex text.
            RegisterSetDone("Load OTP Memory", "", _
                RegisterFieldText("OSC[3:0]", Nothing, "", cmbOSC_500), _
                RegisterFieldText("IREF[3:0]", Nothing, "", cmbIREF_500), _
                RegisterFieldText("VregEN", Nothing, "", cmbVREGEN_500), _
                RegisterFieldText("TSD[2:0]", Nothing, "", cmbTSD_500), _
                RegisterFieldText("BG[3:0]", Nothing, "", cmbBG_500), _
                RegisterFieldText("LOCK", Nothing, "", cmbLOCK_500))
        End If
    End Sub
#End Region

#Region "Value and Hex ComboBoxes"
    ''' <summary>
    ''' Each handler in this region is wired to both boxes of one pair and hands the sender to
    ''' KeepTwinInStep, which works out the direction.
    ''' </summary>
    Private Sub cmbWDEn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbWDEn.SelectedIndexChanged, cmbWDEnHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbWDEn, cmbWDEnHex)
    End Sub

    Private Sub cmbWDT_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbWDT.SelectedIndexChanged, cmbWDTHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbWDT, cmbWDTHex)
    End Sub

    ''' <summary>
    ''' The short time limit group is hidden at Load, but its pair is still kept in step.
    ''' </summary>
    Private Sub cmbShortTimLimit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShortTimLimit.SelectedIndexChanged, cmbShortTimLimitHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbShortTimLimit, cmbShortTimLimitHex)
    End Sub

    Private Sub cmbSM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSM.SelectedIndexChanged, cmbSMHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbSM, cmbSMHex)
    End Sub

    ''' <summary>
    ''' For the 400 family cmbCurHex holds only 8 entries, so current indices past 7 don't reach the
    ''' hex box.
    ''' </summary>
    Private Sub cmbCur_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCur.SelectedIndexChanged, cmbCurHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbCur, cmbCurHex)
    End Sub

    Private Sub cmbMinSLATime_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMinSLATime.SelectedIndexChanged, cmbMinSLATimeHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbMinSLATime, cmbMinSLATimeHex)
    End Sub

    Private Sub cmbPSG_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPSG.SelectedIndexChanged, cmbPSGHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbPSG, cmbPSGHex)
    End Sub

    Private Sub cmbNXT_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNXT.SelectedIndexChanged, cmbNXTHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbNXT, cmbNXTHex)
    End Sub

    ''' <summary>
    ''' A PWMF change here only moves the selection; the StrobeC warning waits for a successful CR1
    ''' Set.
    ''' </summary>
    Private Sub cmbPWMF_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPWMF.SelectedIndexChanged, cmbPWMFHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbPWMF, cmbPWMFHex)
    End Sub

    Private Sub cmbPWMJ_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPWMJ.SelectedIndexChanged, cmbPWMJHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbPWMJ, cmbPWMJHex)
    End Sub

    Private Sub cmbEMC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEMC.SelectedIndexChanged, cmbEMCHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbEMC, cmbEMCHex)
    End Sub

    Private Sub cmbSMPR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSMPR.SelectedIndexChanged, cmbSMPRHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbSMPR, cmbSMPRHex)
    End Sub

    Private Sub cmbIOOutput_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbIOOutput.SelectedIndexChanged, cmbIOOutputHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbIOOutput, cmbIOOutputHex)
    End Sub

    Private Sub cmbTopBotSwitch_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTopBotSwitch.SelectedIndexChanged, cmbTopBotSwitchHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbTopBotSwitch, cmbTopBotSwitchHex)
    End Sub

    Private Sub cmbMotEn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMotEn.SelectedIndexChanged, cmbMotEnHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbMotEn, cmbMotEnHex)
    End Sub

    Private Sub cmbSleep_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSleep.SelectedIndexChanged, cmbSleepHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbSleep, cmbSleepHex)
    End Sub

    Private Sub cmbSLAG_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSLAG.SelectedIndexChanged, cmbSLAGHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbSLAG, cmbSLAGHex)
    End Sub

    Private Sub cmbSLAT_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSLAT.SelectedIndexChanged, cmbSLATHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbSLAT, cmbSLATHex)
    End Sub

    Private Sub cmbSLAOFF_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSLAOFF.SelectedIndexChanged, cmbSLAOFFHex.SelectedIndexChanged
        ' The SLA offset hex box can also take typed text. Typing leaves its index at -1 unless a
        ' listed item is chosen, and btnCR2Set_Click then reads the text.
        KeepTwinInStep(sender, cmbSLAOFF, cmbSLAOFFHex)
    End Sub

    Private Sub cmbModeControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbModeControl.SelectedIndexChanged, cmbModeControlHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbModeControl, cmbModeControlHex)
    End Sub

    Private Sub cmbStrobeB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStrobeB.SelectedIndexChanged, cmbStrobeBHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbStrobeB, cmbStrobeBHex)
    End Sub

    Private Sub cmbStrobeC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStrobeC.SelectedIndexChanged, cmbStrobeCHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbStrobeC, cmbStrobeCHex)
    End Sub

    Private Sub cmbStrobeE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStrobeE.SelectedIndexChanged, cmbStrobeEHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbStrobeE, cmbStrobeEHex)
    End Sub

    ''' <summary>
    ''' Five boxes feed one handler: the 7-bit box, its two parts and their hex twins. KeepIONInStep
    ''' works out which one changed.
    ''' </summary>
    Private Sub cmbTOP_ION1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTOP_ION1.SelectedIndexChanged, _
            cmbTOP_ION1_Msb.SelectedIndexChanged, cmbTOP_ION1_Msb_Hex.SelectedIndexChanged, cmbTOP_ION1_Lsb.SelectedIndexChanged, cmbTOP_ION1_Lsb_Hex.SelectedIndexChanged
        KeepIONInStep(sender, cmbTOP_ION1, cmbTOP_ION1_Msb, cmbTOP_ION1_Msb_Hex, cmbTOP_ION1_Lsb, cmbTOP_ION1_Lsb_Hex)
    End Sub

    Private Sub cmbTOP_ION2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTOP_ION2.SelectedIndexChanged, _
            cmbTOP_ION2_Msb.SelectedIndexChanged, cmbTOP_ION2_Msb_Hex.SelectedIndexChanged, cmbTOP_ION2_Lsb.SelectedIndexChanged, cmbTOP_ION2_Lsb_Hex.SelectedIndexChanged
        KeepIONInStep(sender, cmbTOP_ION2, cmbTOP_ION2_Msb, cmbTOP_ION2_Msb_Hex, cmbTOP_ION2_Lsb, cmbTOP_ION2_Lsb_Hex)
    End Sub

    Private Sub cmbBOT_ION1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBOT_ION1.SelectedIndexChanged, _
            cmbBOT_ION1_Msb.SelectedIndexChanged, cmbBOT_ION1_Msb_Hex.SelectedIndexChanged, cmbBOT_ION1_Lsb.SelectedIndexChanged, cmbBOT_ION1_Lsb_Hex.SelectedIndexChanged
        KeepIONInStep(sender, cmbBOT_ION1, cmbBOT_ION1_Msb, cmbBOT_ION1_Msb_Hex, cmbBOT_ION1_Lsb, cmbBOT_ION1_Lsb_Hex)
    End Sub

    Private Sub cmbBOT_ION2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBOT_ION2.SelectedIndexChanged, _
            cmbBOT_ION2_Msb.SelectedIndexChanged, cmbBOT_ION2_Msb_Hex.SelectedIndexChanged, cmbBOT_ION2_Lsb.SelectedIndexChanged, cmbBOT_ION2_Lsb_Hex.SelectedIndexChanged
        KeepIONInStep(sender, cmbBOT_ION2, cmbBOT_ION2_Msb, cmbBOT_ION2_Msb_Hex, cmbBOT_ION2_Lsb, cmbBOT_ION2_Lsb_Hex)
    End Sub

    ''' <summary>
    ''' The IOFF fields are plain index pairs, kept in step without any combined value.
    ''' </summary>
    Private Sub cmbTOP_IOFF_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTOP_IOFF.SelectedIndexChanged, cmbTOP_IOFF_Hex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbTOP_IOFF, cmbTOP_IOFF_Hex)
    End Sub

    Private Sub cmbBOT_IOFF_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBOT_IOFF.SelectedIndexChanged, cmbBOT_IOFF_Hex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbBOT_IOFF, cmbBOT_IOFF_Hex)
    End Sub

    Private Sub cmbTOP_t2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTOP_t2.SelectedIndexChanged, cmbTOP_t2_Hex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbTOP_t2, cmbTOP_t2_Hex)
    End Sub

    Private Sub cmbBOT_t2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBOT_t2.SelectedIndexChanged, cmbBOT_t2_Hex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbBOT_t2, cmbBOT_t2_Hex)
    End Sub

    Private Sub cmbTOP_toff_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTOP_toff.SelectedIndexChanged, cmbTOP_toff_Hex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbTOP_toff, cmbTOP_toff_Hex)
    End Sub

    Private Sub cmbBOT_toff_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBOT_toff.SelectedIndexChanged, cmbBOT_toff_Hex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbBOT_toff, cmbBOT_toff_Hex)
    End Sub

    Private Sub cmbTOP_t1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTOP_t1.SelectedIndexChanged, cmbTOP_t1_Hex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbTOP_t1, cmbTOP_t1_Hex)
    End Sub

    Private Sub cmbBOT_t1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBOT_t1.SelectedIndexChanged, cmbBOT_t1_Hex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbBOT_t1, cmbBOT_t1_Hex)
    End Sub

    Private Sub cmbRegulationMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRegulationMode.SelectedIndexChanged, cmbRegulationModeHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbRegulationMode, cmbRegulationModeHex)
    End Sub

    Private Sub cmbDC_MIN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDC_MIN.SelectedIndexChanged, cmbDC_MINHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbDC_MIN, cmbDC_MINHex)
    End Sub

    Private Sub cmbTopBottomEn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTopBottomEn.SelectedIndexChanged, cmbTopBottomEnHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbTopBottomEn, cmbTopBottomEnHex)
    End Sub

    Private Sub cmbDC_MINEn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDC_MINEn.SelectedIndexChanged, cmbDC_MINEnHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbDC_MINEn, cmbDC_MINEnHex)
    End Sub

    Private Sub cmbCompensationDelay_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCompensationDelay.SelectedIndexChanged, cmbCompensationDelayHex.SelectedIndexChanged
        KeepTwinInStep(sender, cmbCompensationDelay, cmbCompensationDelayHex)
    End Sub
#End Region

#Region "Links"
    ''' <summary>
    ''' Help paths are relative strings passed through ShowHelp to modControl.ShowHelp together with
    ''' Help.
    ''' </summary>
    Private Sub lnkWRSetHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWRSetHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Set_WR.mht")
    End Sub

    Private Sub lnkWRReadHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWRReadHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_WR.mht")
    End Sub

    Private Sub lnkCR0SetHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCR0SetHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Set_CR0.mht")
    End Sub

    Private Sub lnkCR0ReadHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCR0ReadHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_CR0.mht")
    End Sub

    Private Sub lnkCR1SetHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCR1SetHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Set_CR1.mht")
    End Sub

    Private Sub lnkCR1ReadHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCR1ReadHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_CR1.mht")
    End Sub

    Private Sub lnkCR2SetHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCR2SetHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Set_CR2.mht")
    End Sub

    Private Sub lnkCR2ReadHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCR2ReadHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_CR2.mht")
    End Sub

    Private Sub lnkCR3SetHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCR3SetHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Set_CR3.mht")
    End Sub

    Private Sub lnkCR3ReadHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCR3ReadHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_CR3.mht")
    End Sub

    Private Sub lnkSR0ReadHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSR0ReadHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_SR0.mht")
    End Sub

    Private Sub lnkSR1ReadHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSR1ReadHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_SR1.mht")
    End Sub

    Private Sub lnkSR2ReadHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSR2ReadHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_SR2.mht")
    End Sub

    Private Sub lnkSR3ReadHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSR3ReadHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_SR3.mht")
    End Sub

    ''' <summary>
    ''' Each Set and Read group of the pre-driver tab has its own help page, numbered like its
    ''' register.
    ''' </summary>
    Private Sub lnkSetPDRV0Help_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSetPDRV0Help.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Set_PDRV0.mht")
    End Sub

    Private Sub lnkPDRV0ReadHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPDRV0ReadHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_PDRV0.mht")
    End Sub

    Private Sub lnkPDRV1SetHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPDRV1SetHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Set_PDRV1.mht")
    End Sub

    Private Sub lnkPDRV1ReadHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPDRV1ReadHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_PDRV1.mht")
    End Sub

    Private Sub lnkPDRV2SetHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPDRV2SetHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Set_PDRV2.mht")
    End Sub

    Private Sub lnkPDRV2ReadHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPDRV2ReadHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_PDRV2.mht")
    End Sub

    Private Sub lnkPDRV3SetHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPDRV3SetHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Set_PDRV3.mht")
    End Sub

    Private Sub lnkPDRV3ReadHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPDRV3ReadHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_PDRV3.mht")
    End Sub

    Private Sub lnkPDRV4SetHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPDRV4SetHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Set_PDRV4.mht")
    End Sub

    Private Sub lnkPDRV4ReadHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPDRV4ReadHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_PDRV4.mht")
    End Sub

    Private Sub lnkPDRV5SetHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPDRV5SetHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Set_PDRV5.mht")
    End Sub

    Private Sub lnkPDRV5ReadHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPDRV5ReadHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_PDRV5.mht")
    End Sub

    Private Sub lnkPDRV6SetHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPDRV6SetHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Set_PDRV6.mht")
    End Sub

    Private Sub lnkPDRV6ReadHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPDRV6ReadHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_PDRV6.mht")
    End Sub

    Private Sub lnkPDRV7SetHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPDRV7SetHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Set_PDRV7.mht")
    End Sub

    Private Sub lnkPDRV7ReadHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPDRV7ReadHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_PDRV7.mht")
    End Sub

    Private Sub lnkPWMCRSetHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPWMCRSetHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Set_PWMCR.mht")
    End Sub

    Private Sub lnkPWMCRReadHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPWMCRReadHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_PWMCR.mht")
    End Sub

    ''' <summary>
    ''' The OTP pages carry a family suffix, because the two families' OTP groups hold different
    ''' fields.
    ''' </summary>
    Private Sub lnkReadOTPHelp_400_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkReadOTPHelp_400.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_OTP_400.mht")
    End Sub

    Private Sub lnkLoadOTPHelp_400_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadOTPHelp_400.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Load_OTP_400.mht")
    End Sub

    Private Sub lnkZapOTPHelp_400_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkZapOTPHelp_400.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Zap_OTP_400.mht")
    End Sub

    Private Sub lnkReadOTPHelp_500_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkReadOTPHelp_500.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Read_OTP_500.mht")
    End Sub

    Private Sub lnkLoadOTPHelp_500_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadOTPHelp_500.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Load_OTP_500.mht")
    End Sub

    Private Sub lnkZapOTPHelp_500_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkZapOTPHelp_500.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Zap_OTP_500.mht")
    End Sub
#End Region

End Class
