''' <summary>
''' The CAN_Command_Set tab of the 30624 form, driven through its buttons against the stand-in.
''' </summary>
Public Class CANFormTests
    Implements IDisposable

    ''' <summary>
    ''' Runs after every test. It clears FailCode so a failing-adapter test cannot spill into the
    ''' next one, then closes the forms the test opened.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        AmisEcuSimMKIILib.AmisEcuSimMkII.FailCode = 0
        CloseAllForms()
    End Sub

    ''' <summary>
    ''' Returns the CAN history list as strings. The tests search it for the tab-indented value
    ''' lines the form writes after each command.
    ''' </summary>
    Private Shared Function History(ByVal CAN As frm30624_Pro) As String()
        Return CAN.lstCANHistory.Items.Cast(Of String).ToArray()
    End Function

    <Fact>
    Public Sub MotorParametersSetAreShownFieldByFieldWhenReadBack()
        Dim CAN As frm30624_Pro = OpenCANForm()
        ' Each combo index is the raw value sent. Index 12 reads back as 250mA with hex &H0C, as
        ' the label assertions below show.
        CAN.cmbRunCurrent.SelectedIndex = 12
        CAN.cmbHoldCurrentHex.SelectedIndex = 3
        ' PWMF, PWMJ and EMC travel packed in one byte.
        CAN.cmbPWMF.SelectedIndex = 1
        CAN.cmbPWMJ.SelectedIndex = 1
        CAN.cmbEMC.SelectedIndex = 2
        CAN.cmbVminHex.SelectedIndex = 4
        ' Index 15 reads back as 15 and &H0F, which also appears in the history line checked at
        ' the end.
        CAN.cmbVmaxHex.SelectedIndex = 15
        CAN.cmbAccHex.SelectedIndex = 6
        CAN.cmbStepMode.SelectedIndex = 6
        CAN.btnSetMotorParamEx.PerformClick()
        CAN.btnGetMotorParamEx.PerformClick()

        ' A label shows && as one &.
        Assert.Equal(New String() {"250mA", "&&H0C", "104mA", "&&H03", "45.6kHz", "&&H01", "Enabled", "&&H01", "50V/us", "&&H02", _
                                   "4", "&&H04", "15", "&&H0F", "6", "&&H06", "Full Step", "&&H06"}, _
                     New String() {CAN.lblRunCurrent.Text, CAN.lblRunCurrentHex.Text, CAN.lblHoldCurrent.Text, CAN.lblHoldCurrentHex.Text, _
                                   CAN.lblPWMF.Text, CAN.lblPWMFHex.Text, CAN.lblPWMJ.Text, CAN.lblPWMJHex.Text, CAN.lblEMC.Text, CAN.lblEMCHex.Text, _
                                   CAN.lblVmin.Text, CAN.lblVminHex.Text, CAN.lblVmax.Text, CAN.lblVmaxHex.Text, CAN.lblAcc.Text, CAN.lblAccHex.Text, _
                                   CAN.lblStepMode.Text, CAN.lblStepModeHex.Text})
        ' History lines are list text, not labels, so the hex form keeps a single &.
        Assert.Contains(vbTab & "Maximum Velocity: 15 (&H0F)", History(CAN))
    End Sub

    <Fact>
    Public Sub APositionSetShowsInTheFullStatusAndTheRefreshFollowsTheMotion()
        Dim CAN As frm30624_Pro = OpenCANForm()
        ' Dragging the bar raises Scroll while its Value is still the old one.
        GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke( _
            CAN.hscSetPosAbs, New Object() {New ScrollEventArgs(ScrollEventType.ThumbTrack, 0, 3000)})
        ' The Scroll handler takes the event's new value of 3000 and writes it in decimal and as
        ' four-digit hex: 3000 is &H0BB8.
        Assert.Equal("3000", CAN.txtSetPosAbs.Text)
        Assert.Equal("&H0BB8", CAN.txtSetPosAbsHex.Text)
        ' Editing the hex box drives the decimal box and the bar the other way: &H09C4 is 2500.
        CAN.txtSetPosAbsHex.Text = "&H09C4"
        Assert.Equal("2500", CAN.txtSetPosAbs.Text)
        Assert.Equal(2500, CAN.hscSetPosAbs.Value)
        CAN.btnSetPosAbs.PerformClick()
        ' The click logs the sent value in both decimal and hex forms.
        Assert.Contains(vbTab & "Position: 2500 (&H09C4)", History(CAN))

        ' The module moves 1000 steps toward the target at every status read.
        CAN.btnGetFullStatus.PerformClick()
        ' After one read, the target is 2500 and the actual position 1000, so the motor still runs
        ' and PWM shows active.
        Assert.Equal("2500", CAN.lblTarPos.Text)
        Assert.Equal("1000", CAN.lblActPos.Text)
        Assert.Equal("Motor Moving", CAN.lblTW.Text)
        Assert.Equal("PWM Active", CAN.lblOVY.Text)

        ' The ticked box flashes while the refresh runs.
        CAN.chkGetFullStatus.Checked = True
        ' The flash colour may be missed between polls, so it is OR-ed across iterations rather
        ' than checked once.
        Dim blnFlashed As Boolean = False
        Dim until As Date = Now.AddSeconds(5)
        ' Polls for up to 5 s. At 1000 steps per read, the actual position goes 1000, 2000, 2500,
        ' so the loop ends once a timed refresh reaches the target.
        Do While CAN.lblActPos.Text <> "2500" AndAlso Now < until
            Pump(100)
            blnFlashed = blnFlashed Or CAN.chkGetFullStatus.ForeColor = Color.Blue
        Loop
        ' Unticking the box stops both timers and restores the checkbox to ControlText. At rest
        ' the labels show standing still and PWM inactive.
        CAN.chkGetFullStatus.Checked = False
        Assert.True(blnFlashed)
        Assert.Equal(SystemColors.ControlText, CAN.chkGetFullStatus.ForeColor)
        Assert.False(CAN.tmrCheckboxRefresh.Enabled)
        Assert.Equal("2500", CAN.lblActPos.Text)
        Assert.Equal("Motor Standing Still", CAN.lblTW.Text)
        Assert.Equal("PWM Inactive", CAN.lblOVY.Text)
        Assert.False(CAN.tmrRefresh.Enabled)
    End Sub

    <Fact>
    Public Sub TheFullStatusFlagsShowInTheirLabels()
        Dim CAN As frm30624_Pro = OpenCANForm()
        ' These two calls bypass the form, so their effects reach the labels only through the next
        ' full status read. They are expected to show as DIR Polarity Changed and External Steps
        ' detected.
        modCANCommands.ToggleDIR()
        modCANCommands.SetNXTPulses(10, 100)
        CAN.cmbAbsThr.SelectedIndex = 11
        CAN.btnSetStallParam.PerformClick()
        ' Setting stall parameters leaves the status labels at their "..." placeholder until a
        ' full status is read.
        Assert.Equal("...", CAN.lblTW.Text)
        CAN.btnGetFullStatus.PerformClick()

        Assert.Equal(New String() {"Motor Standing Still", "No Encoder Count Error", "No Missing Motor detected", "External Steps detected", _
                                   "DIR Polarity Changed", "No Stall detected", "No Hardware Error detected", "PWM Inactive", "11"}, _
                     New String() {CAN.lblTW.Text, CAN.lblTSD.Text, CAN.lblCPFail.Text, CAN.lblWD.Text, _
                                   CAN.lblOpenX.Text, CAN.lblOpenY.Text, CAN.lblOVX.Text, CAN.lblOVY.Text, CAN.lblMSP.Text})
        ' The absolute threshold chosen as index 11 is what lblMSP shows, under the Stall
        ' Threshold: caption.
        Assert.Equal("Stall Threshold:", CAN.label23.Text)
    End Sub

    <Fact>
    Public Sub StallParametersSetAreShownWhenReadBack()
        Dim CAN As frm30624_Pro = OpenCANForm()
        CAN.cmbAbsThr.SelectedIndex = 9
        CAN.cmbDelThrHex.SelectedIndex = 4
        CAN.cmbStallCount.SelectedIndex = 200
        ' Index 200 selects the value 200, and the companion hex combo follows it as &HC8.
        Assert.Equal("&HC8", CAN.cmbStallCountHex.Text)
        CAN.btnSetStallParam.PerformClick()
        CAN.btnGetStallParam.PerformClick()

        Assert.Equal(New String() {"9", "&&H09", "4", "&&H04", "200", "&&HC8"}, _
                     New String() {CAN.lblAbsThr.Text, CAN.lblAbsThrHex.Text, CAN.lblDelThr.Text, CAN.lblDelThrHex.Text, CAN.lblStallCount.Text, CAN.lblStallCountHex.Text})
        Assert.Contains(vbTab & "Delta Threshold: 4 (&H04)", History(CAN))
    End Sub

    <Fact>
    Public Sub SoftAndHardStopEndAContinuousMotion()
        Dim CAN As frm30624_Pro = OpenCANForm()
        ' The same run is made for both stop buttons. Each stop must leave the motor still, with
        ' the actual position equal to the target.
        For Each btnStop As Button In New Button() {CAN.btnSoftStop, CAN.btnHardStop}
            CAN.btnContinuousMotion.PerformClick()
            CAN.btnGetFullStatus.PerformClick()
            Assert.Equal("Motor Moving", CAN.lblTW.Text)
            btnStop.PerformClick()
            CAN.btnGetFullStatus.PerformClick()
            Assert.Equal("Motor Standing Still", CAN.lblTW.Text)
            Assert.Equal(CAN.lblActPos.Text, CAN.lblTarPos.Text)
        Next
        ' Filtering on the trailing period keeps the four command notices in order and drops the
        ' tab-indented value lines.
        Assert.Equal(New String() {"Continuous Motion.", "Soft Stop.", "Continuous Motion.", "Hard Stop."}, _
                     History(CAN).Where(Function(s) s.EndsWith(".")).ToArray())
    End Sub

    <Fact>
    Public Sub APositionOutOfRangeOrNotANumberIsNotSent()
        Dim CAN As frm30624_Pro = OpenCANForm()
        Dim intLines As Integer = CAN.lstCANHistory.Items.Count
        CAN.txtSetPosAbs.Text = "70000"
        ' 70000 does not fit 16 bits, yet the hex box still mirrors it as five-digit &H11170. The
        ' range is checked only on the click.
        Assert.Equal("&H11170", CAN.txtSetPosAbsHex.Text)
        Dim shown = CloseMessageBoxes(Sub() CAN.btnSetPosAbs.PerformClick())
        ' &H1G is not hex, so the decimal box is emptied, and the following click fails the same
        ' check.
        CAN.txtSetPosAbsHex.Text = "&H1G"
        Assert.Equal("", CAN.txtSetPosAbs.Text)
        shown.AddRange(CloseMessageBoxes(Sub() CAN.btnSetPosAbs.PerformClick()))

        ' Both refusals give the same message, add no history line, and leave the module's target
        ' at 0.
        Assert.Equal(2, shown.Count)
        Assert.All(shown, Sub(s) Assert.Equal("btnSetPosAbs_Click Error: The absolute position must be a number from 0 to 65535.", s))
        Assert.Equal(intLines, CAN.lstCANHistory.Items.Count)
        Assert.Equal(0, modCANCommands.GetFullStatus()(10))
    End Sub

    <Fact>
    Public Sub AFailedCommandWritesNoHistoryAndEndsTheRefresh()
        Dim CAN As frm30624_Pro = OpenCANForm()
        Dim intLines As Integer = CAN.lstCANHistory.Items.Count
        ' With FailCode 2, every frame comes back with the code that the error table words as "The
        ' device did not understand the frame."
        AmisEcuSimMKIILib.AmisEcuSimMkII.FailCode = 2
        Dim shown = CloseMessageBoxes(Sub()
                                          ' The eight buttons give eight messages. The ninth comes
                                          ' from the refresh started by ticking the box, which
                                          ' unticks itself and stops its timer after that one
                                          ' failed read.
                                          For Each btnCommand As Button In New Button() {CAN.btnSetMotorParamEx, CAN.btnSetPosAbs, CAN.btnSetStallParam, _
                                                                                          CAN.btnSoftStop, CAN.btnHardStop, CAN.btnContinuousMotion, _
                                                                                          CAN.btnGetMotorParamEx, CAN.btnGetStallParam}
                                              btnCommand.PerformClick()
                                          Next
                                          CAN.chkGetFullStatus.Checked = True
                                          Pump(1500)
                                      End Sub)
        ' Cleared before the asserts so any later read succeeds; Dispose clears it as well if the
        ' test throws earlier.
        AmisEcuSimMKIILib.AmisEcuSimMkII.FailCode = 0

        Assert.Equal(9, shown.Count)
        Assert.All(shown, Sub(s) Assert.Contains("The device did not understand the frame.", s))
        Assert.Equal(intLines, CAN.lstCANHistory.Items.Count)
        ' Failed gets leave the readback labels at their "..." placeholder.
        Assert.Equal("...", CAN.lblRunCurrent.Text)
        Assert.Equal("...", CAN.lblAbsThr.Text)
        Assert.False(CAN.chkGetFullStatus.Checked)
        Assert.False(CAN.tmrRefresh.Enabled)
    End Sub

End Class
