Imports Stepper_Motor_Driver_GUI.My

''' <summary>
''' The register jobs of the SPI form, done through its buttons with the adapter stand-in, and the
''' rules they rest on: the field packing of modSPICommands, errors, the family switch and the
''' value/hex combo boxes.
''' </summary>
Public Class SPIFormRegisterTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit disposes the class after each test, so a FailCode left set by a failing assertion is
    ''' cleared and the wizard's forms are closed before the next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        AmisEcuSimMKIILib.AmisEcuSimMkII.FailCode = 0
        CloseAllForms()
    End Sub

    ''' <summary>
    ''' The SPI form as the wizard opens it, with the super-user lines given: for an AMIS-30421 in
    ''' the Professional mode (the only one the wizard offers it) or an AMIS-30521 in the Expert mode.
    ''' </summary>
    Private Function OpenForm(ByVal bln400 As Boolean, ParamArray strSuperUserLines() As String) As frmSPI_Pro
        Dim Welcome As frmWelcome = ShowWelcome(strSuperUserLines)
        ChooseUpToStep5(Welcome, bln400, "SPI Bus", If(bln400, "AMIS-30421", "AMIS-30521"))
        RunSetUpAndChooseMode(Welcome, Not bln400)
        Return MyProject.Forms.frmSPI_Pro
    End Function

    Private Function ChipRegister(ByVal bytAddress As Byte) As Byte
        ' Reads a chip register past the form: the frame is the address with a zero data byte, and
        ' element 2 of the reply holds the value.
        Return modEcuSimMkII.SendReadData(New Byte() {bytAddress, 0})(2)
    End Function

    Private Function History(ByVal SPI As frmSPI_Pro) As String()
        Return SPI.lstSPIHistory.Items.Cast(Of String).ToArray()
    End Function

    <Fact>
    Public Sub TheWatchdogAndControlRegistersAreSetAndReadBack()
        Dim SPI As frmSPI_Pro = OpenSPIForm()
        SPI.cmbWDEn.SelectedIndex = 1 : SPI.cmbWDTHex.SelectedIndex = 10
        SPI.cmbSM.SelectedIndex = 2 : SPI.cmbCur.SelectedIndex = 17
        SPI.cmbDirHex.SelectedIndex = 1 : SPI.cmbPWMJ.SelectedIndex = 1 : SPI.cmbEMC.SelectedIndex = 2
        SPI.cmbSleep.SelectedIndex = 1 : SPI.cmbSLAG.SelectedIndex = 1
        SPI.cmbModeControl.SelectedIndex = 2 : SPI.cmbStrobeB.SelectedIndex = 1 : SPI.cmbStrobeC.SelectedIndex = 1 : SPI.cmbStrobeE.SelectedIndex = 3
        ' Writes WR and CR0 to CR3 from the selections above before any of them is read back.
        For Each btnSet As Button In {SPI.btnWRSet, SPI.btnCR0Set, SPI.btnCR1Set, SPI.btnCR2Set, SPI.btnCR3Set}
            btnSet.PerformClick()
        Next
        Assert.Contains("Set Control Register 0 (CR0).", History(SPI))
        Assert.Contains(vbTab & "Peak Coil Current: " & SPI.cmbCur.Items(17).ToString & "mA (&H11)", History(SPI))

        For Each btnRead As Button In {SPI.btnWRRead, SPI.btnCR0Read, SPI.btnCR1Read, SPI.btnCR2Read, SPI.btnCR3Read}
            btnRead.PerformClick()
        Next
        ' Labels show "&&H" because a WinForms label turns "&&" into one "&". CR0 reads &H51,
        ' which is step mode 2 shifted five (&H40) plus current index 17 (&H11).
        Assert.Equal({"&&HD0", "&&H51", "&&H86", "&&H60", "&&H97"}, {SPI.lblWRRead.Text, SPI.lblCR0Read.Text, SPI.lblCR1Read.Text, SPI.lblCR2Read.Text, SPI.lblCR3Read.Text})
        Assert.Equal("352 ms", SPI.lblWDT.Text)
        Assert.Equal("&&H0A", SPI.lblWDTHex.Text)
        Assert.Equal(SPI.cmbCur.Items(17).ToString & " mA", SPI.lblCurrent.Text)
        Assert.Equal("50 V/us", SPI.lblEMC.Text)
        Assert.Equal("On", SPI.lblSleep.Text)
        Assert.Equal("6.5 us", SPI.lblStrobeE.Text)
    End Sub

    <Fact>
    Public Sub ANewPWMFrequencyFlashesStrobeCUntilCR3IsSetAndRead()
        Dim SPI As frmSPI_Pro = OpenSPIForm()
        ' A new PWM frequency in CR1 starts the Strobe C warning: the label shows and its flash
        ' timer runs.
        SPI.cmbPWMF.SelectedIndex = 1
        SPI.btnCR1Set.PerformClick()
        Assert.True(SPI.lblStrobeC_PWM.Visible)
        Assert.True(SPI.tmrStrobeC.Enabled)
        SPI.btnCR3Set.PerformClick()
        Assert.False(SPI.lblStrobeC_PWM.Visible)
        ' Setting CR3 hides the label, but the timer keeps running until CR3 is read back.
        Assert.True(SPI.tmrStrobeC.Enabled)
        SPI.btnCR3Read.PerformClick()
        Assert.False(SPI.tmrStrobeC.Enabled)
    End Sub

    <Fact>
    Public Sub StatusRegistersAreReadByTheButtonsAndByTheTimers()
        Dim SPI As frmSPI_Pro = OpenSPIForm()
        ' Writing with bit 7 set on the address (&H84) stores a raw fault for the button to
        ' decode.
        modEcuSimMkII.SendData(New Byte() {&H84, &H40}) ' thermal warning in SR0
        SPI.btnSR0Read.PerformClick()
        ' The fault is cleared again at once, while the labels keep what the button read.
        modEcuSimMkII.SendData(New Byte() {&H84, 0})
        Assert.Equal("&&HC0", SPI.lblSR0Read.Text)
        Assert.Equal("Thermal Warning: Yes", SPI.lblTW.Text)
        Assert.Equal("Open Coil X: No", SPI.lblOpenX.Text)

        ' SR3 counts while the motor is enabled
        SPI.cmbMotEn.SelectedIndex = 1
        SPI.btnCR2Set.PerformClick()
        SPI.chkSR3Read.Checked = True
        ' The refresh timer reads SR3 on its own ticks, so the loop is pumped long enough to
        ' replace "..." and then to show a different reading.
        Pump(1300)
        Dim strFirst As String = SPI.lblSR3.Text
        Pump(1100)
        Assert.NotEqual("...", strFirst)
        Assert.NotEqual(strFirst, SPI.lblSR3.Text)
        SPI.chkSR3Read.Checked = False
        Assert.False(SPI.tmrRefreshSR.Enabled)

        ' Checking SLA also refreshes SR3: with the motor still enabled, the label moves within
        ' 400 ms.
        SPI.chkCheckSLA.Checked = True
        strFirst = SPI.lblSR3.Text
        Pump(400)
        SPI.chkCheckSLA.Checked = False
        Assert.NotEqual(strFirst, SPI.lblSR3.Text)
        modSPICommands.SetCR2_500(0, 0, 0, 0)
    End Sub

    <Fact>
    Public Sub AFailedOrOutOfRangeWriteShowsTheErrorAndWritesNoHistory()
        Dim SPI As frmSPI_Pro = OpenForm(False, "OTP 400")
        Dim intLines As Integer = SPI.lstSPIHistory.Items.Count
        AmisEcuSimMKIILib.AmisEcuSimMkII.FailCode = 2
        ' FailCode 2 makes the CR2 write fail, and the handler reports this in a message box
        ' titled with its own name.
        Dim shown = CloseMessageBoxes(Sub() SPI.btnCR2Set.PerformClick())
        AmisEcuSimMKIILib.AmisEcuSimMkII.FailCode = 0
        Assert.Contains(shown, Function(s) s.StartsWith("btnCR2Set_Click Error: Next error occured: The device did not understand the frame."))

        ' OSC[3:0] typed in as &H40
        SPI.tbcSPI_Pro.SelectedTab = SPI.OTPRegisters
        ' Clearing the selection first lets Text hold a string that is no list item, as if it were
        ' typed.
        SPI.cmbOSC_500.SelectedIndex = -1
        SPI.cmbOSC_500.Text = "&H40"
        ' Seeds register &H11 with &H33 through its write address &H91, so a refused load can be
        ' seen to leave it unchanged.
        modEcuSimMkII.SendData(New Byte() {&H91, &H33})
        shown = CloseMessageBoxes(Sub() SPI.btnLoadOTD_500.PerformClick())
        ' &H40 is 64, above the 15 that the four-bit OSC field holds, so the load is refused
        ' before anything is sent.
        Assert.Contains(shown, Function(s) s.StartsWith("btnLoadOTD_500_Click Error: Next error occured: The value does not fit its register field"))
        Assert.Equal(&H33, CInt(ChipRegister(&H11)))
        ' and as text that is no number
        SPI.cmbOSC_500.Text = "xyz"
        shown = CloseMessageBoxes(Sub() SPI.btnLoadOTD_500.PerformClick())
        Assert.Contains(shown, Function(s) s.StartsWith("btnLoadOTD_500_Click Error: "))
        Assert.Equal(&H33, CInt(ChipRegister(&H11)))
        Assert.Equal(intLines, SPI.lstSPIHistory.Items.Count)
    End Sub

    <Fact>
    Public Sub ARecordedScriptGetsTheIHostCallOfEachSetAndRead()
        Dim SPI As frmSPI_Pro = OpenSPIForm()
        SPI.tbcSPI_Pro.SelectedTab = SPI.Scripting
        ' Starting a recording asks a question first, and answering Yes turns the button into Stop
        ' Recording.
        CloseMessageBoxes(Sub() SPI.btnRecordScript.PerformClick(), DialogResult.Yes)
        Assert.Equal("Stop Recording", SPI.btnRecordScript.Text)
        SPI.tbcSPI_Pro.SelectedTab = SPI.SPI_Registers
        SPI.cmbSM.SelectedIndex = 2 : SPI.cmbCur.SelectedIndex = 17
        SPI.btnCR0Set.PerformClick()
        SPI.btnSR3Read.PerformClick()
        SPI.tbcSPI_Pro.SelectedTab = SPI.Scripting
        SPI.btnRecordScript.PerformClick()
        ' Stopping writes each recorded call as one line, two tabs in and ending in CRLF, in click
        ' order.
        Assert.Contains(vbTab & vbTab & "Host.AMIS305xx_SetCR0(&H51)" & vbCrLf & vbTab & vbTab & "bytReturnResult = Host.AMIS305xx_ReadSR3" & vbCrLf, SPI.txtScript.Text)
    End Sub

    <Fact>
    Public Sub PreDriverRegistersAreSetAndReadBack()
        Dim SPI As frmSPI_Pro = OpenForm(True, "EVK 400")
        SPI.tbcSPI_Pro.SelectedTab = SPI.PreDriver
        SPI.cmbTOP_ION1.SelectedIndex = 13
        SPI.btnSetPDRV0.PerformClick()
        SPI.cmbTOP_t1.SelectedIndex = 2 : SPI.cmbBOT_t1_Hex.SelectedIndex = 7
        ' PDRV7 packs TOP_t1 above BOT_t1: 2 shifted four places plus 7 gives the &H27 read below.
        SPI.btnPDRV7Set.PerformClick()
        SPI.cmbRegulationMode.SelectedIndex = 1 : SPI.cmbCompensationDelay.SelectedIndex = 3
        ' PWMCR takes the regulation mode in bit 6 and the compensation delay in the low bits:
        ' &H40 plus 3 is &H43.
        SPI.btnPWMCRSet.PerformClick()
        Assert.Contains(vbTab & "TOP_ION1: 4.5mA", History(SPI))

        For Each btnRead As Button In {SPI.btnPDRV0Read, SPI.btnPDRV7Read, SPI.btnPWMCRRead}
            btnRead.PerformClick()
        Next
        ' PDRV0 reads &H0D, the TOP_ION1 index 13 itself, which is 1 times 8 plus 5 in its two
        ' parts.
        Assert.Equal({"&&H0D", "&&H27", "&&H43"}, {SPI.lblPDRV0Read.Text, SPI.lblPDRV7Read.Text, SPI.lblPWMCRRead.Text})
        Assert.Equal("4.5 mA", SPI.lblTOP_ION1.Text)
        Assert.Equal("1.5 mA", SPI.lblTOP_ION1_Lsb.Text)
        Assert.Equal("1250 ns", SPI.lblBOT_t1.Text)
        Assert.Equal("64 clk", SPI.lblCompensationDelay.Text)
    End Sub

    <Fact>
    Public Sub OTPMemoryIsLoadedZappedAndReadInBothFamilies()
        Dim SPI As frmSPI_Pro = OpenForm(True, "EVK 400", "OTP 400")
        SPI.tbcSPI_Pro.SelectedTab = SPI.OTPRegisters
        SPI.cmbOSC_400.SelectedIndex = 21 : SPI.cmbTSD_400.SelectedIndex = 2 : SPI.cmbBG_400.SelectedIndex = 42
        SPI.cmbVREG_400.SelectedIndex = 9 : SPI.cmbLOCKBT_400.SelectedIndex = 1
        ' &H55 is TSD 2 shifted five (&H40) plus OSC 21 (&H15), and &H19 is LOCKBT 1 shifted four
        ' plus VREG 9.
        SPI.btnLoadOTP_400.PerformClick()
        SPI.btnReadOTP_400.PerformClick()
        Assert.Contains("Load OTP Memory.", History(SPI))
        Assert.Equal({"&&H55", "&&H2A", "&&H19"}, {SPI.lblOTPDataRegister0_400.Text, SPI.lblOTPDataRegister1_400.Text, SPI.lblOTPDataRegister2_400.Text})
        Assert.Equal("&&H2A", SPI.lblBG_400.Text)
        ' Loading fills only the data registers, and &H14 stays 0 until the zap.
        Assert.Equal(0, CInt(ChipRegister(&H14)))

        ' The zap asks "Zap OTP?" first and is answered Yes here, after which &H14 reads 1.
        Dim shown = CloseMessageBoxes(Sub() SPI.btnZapOTP_400.PerformClick(), DialogResult.Yes)
        Assert.Contains(shown, Function(s) s.StartsWith("Zap OTP?: "))
        Assert.Contains("Zap OTP Memory.", History(SPI))
        Assert.Equal(1, CInt(ChipRegister(&H14)))
        modEcuSimMkII.SendData(New Byte() {&H94, 0})

        SPI = OpenForm(False, "OTP 400")
        SPI.tbcSPI_Pro.SelectedTab = SPI.OTPRegisters
        SPI.cmbOSC_500.SelectedIndex = 5 : SPI.cmbIREF_500.SelectedIndex = 10 : SPI.cmbLOCK_500.SelectedIndex = 1
        SPI.btnLoadOTD_500.PerformClick()
        SPI.btnReadOTP_500.PerformClick()
        Assert.Contains("Load OTP Memory.", History(SPI))
        Assert.Equal({"&&HA5", "&&H00", "&&H01"}, {SPI.lblOTPDataRegister0_500.Text, SPI.lblOTPDataRegister1_500.Text, SPI.lblOTPDataRegister2_500.Text})
        Assert.Equal("&&H0A", SPI.lblIREF_500.Text)
    End Sub

    <Fact>
    Public Sub TheChosenFamilyDecidesTheFieldsAndTheLayoutOfCR0()
        Dim SPI As frmSPI_Pro = OpenForm(True, "EVK 400")
        ' The AMIS-30421 family adds the PreDriver tab, hides the WR panel and swaps the step-mode
        ' and EMC groups for its own.
        Assert.NotNull(SPI.tbcSPI_Pro.TabPages("PreDriver"))
        Assert.False(SPI.pnlWR.Visible)
        Assert.True(SPI.grpPSG.Visible And SPI.grpSLAOFF.Visible And SPI.lblShortX.Visible)
        Assert.False(SPI.grpSetSM.Visible Or SPI.grpEMC.Visible Or SPI.lblTW.Visible)
        Assert.Equal({8, 8}, {SPI.cmbCur.Items.Count, SPI.cmbCurHex.Items.Count})
        SPI.cmbMinSLATime.SelectedIndex = 1 : SPI.cmbCur.SelectedIndex = 5 : SPI.cmbPSG.SelectedIndex = 3
        SPI.btnCR0Set.PerformClick()
        SPI.btnCR0Read.PerformClick()
        ' &H6B is MinSLATime 1 shifted six (&H40), current 5 shifted three (&H28) and PSG 3.
        Assert.Equal("&&H6B", SPI.lblCR0Read.Text)
        Assert.Equal("270 mV", SPI.lblPSG.Text)

        SPI = OpenSPIForm()
        Assert.True(SPI.pnlWR.Visible And SPI.grpSetSM.Visible And SPI.grpEMC.Visible)
        Assert.False(SPI.grpPSG.Visible Or SPI.grpSLAOFF.Visible Or SPI.grpShortTimLimit.Visible)
        Assert.False(SPI.btnZapOTP_500.Enabled)
    End Sub

    <Fact>
    Public Sub EveryValueComboKeepsItsHexTwinInStep()
        Dim SPI As frmSPI_Pro = OpenForm(True, "EVK 400")
        Dim Combos As New Dictionary(Of String, ComboBox)
        ' Recurses through the whole control tree, because combos sit inside tab pages, groups and
        ' panels, and keys each combo by its name.
        Dim AddCombos As Action(Of Control) = Sub(Parent)
                                                  For Each Child As Control In Parent.Controls
                                                      If TypeOf Child Is ComboBox Then Combos(Child.Name) = CType(Child, ComboBox)
                                                      AddCombos(Child)
                                                  Next
                                              End Sub
        AddCombos(SPI)
        Dim intPairs As Integer = 0
        For Each strName As String In Combos.Keys.Where(Function(n) n.EndsWith("Hex"))
            ' The value twin drops "Hex" and a trailing underscore: cmbCurHex pairs with cmbCur,
            ' and cmbBOT_t1_Hex with cmbBOT_t1.
            Dim strValue As String = strName.Substring(0, strName.Length - 3).TrimEnd("_"c)
            If Not Combos.ContainsKey(strValue) Then Continue For
            intPairs += 1
            ' Moving the hex combo to its last entry must move the value combo to the same index,
            ' and a value combo at 0 must bring the hex combo back.
            Combos(strName).SelectedIndex = Combos(strName).Items.Count - 1
            Assert.Equal(Combos(strName).Items.Count - 1, Combos(strValue).SelectedIndex)
            Combos(strValue).SelectedIndex = 0
            Assert.Equal(0, Combos(strName).SelectedIndex)
        Next
        Assert.Equal(44, intPairs)

        SPI.cmbTOP_ION1.SelectedIndex = 127
        ' Index 127 splits as 15 times 8 plus 7 into the high and low hex combos.
        Assert.Equal({15, 7}, {SPI.cmbTOP_ION1_Msb_Hex.SelectedIndex, SPI.cmbTOP_ION1_Lsb_Hex.SelectedIndex})
        SPI.cmbTOP_ION1_Lsb.SelectedIndex = 2
        Assert.Equal("31.75", SPI.cmbTOP_ION1.Text)
    End Sub

    <Fact>
    Public Sub PacksThe400FamilyRegisters()
        ConnectAdapter(modEcuSimMkII.Channel.SPI)
        ' &HAB is 2 shifted six (&H80), 5 shifted three (&H28) and 3, the layout that the form
        ' test reads as &H6B.
        modSPICommands.SetCR0_400(2, 5, 3)
        Assert.Equal(New Byte() {0, &HAB, 2, 5, 3}, modSPICommands.ReadCR0_400())
        modSPICommands.SetCR1_400(1, 0, 1, 0, 1, 0, 2)
        Assert.Equal(New Byte() {0, &HAA, 1, 0, 1, 0, 1, 0, 2}, modSPICommands.ReadCR1_400())
        modSPICommands.SetCR2_400(0, 1, 1, 0, 1)
        Assert.Equal(New Byte() {0, &H68, 0, 1, 1, 0, 1}, modSPICommands.ReadCR2_400())
        modSPICommands.SetPWMCR_400(1, 2, 0, 1, 3)
        Assert.Equal(New Byte() {0, &H67, 1, 2, 0, 1, 3}, modSPICommands.ReadPWMCR_400())
        modSPICommands.SetPDRV_400(0, 15, 7)
        modSPICommands.SetPDRV_400(4, 12, 3)
        modSPICommands.SetPDRV_400(7, 5, 2)
        ' PDRV0 puts its first field three places up (15 × 8 + 7 = &H7F), while PDRV4 puts it four
        ' up (12 × 16 + 3 = &HC3).
        Assert.Equal(New Byte() {0, &H7F, 15, 7}, modSPICommands.ReadPDRV_400(0))
        Assert.Equal(New Byte() {0, &HC3, 12, 3}, modSPICommands.ReadPDRV_400(4))
        ' PWMCR sits at &H8 and PDRV n at &H9 + n, so PDRV4 is at &HD and PDRV7 at &H10.
        Assert.Equal({&H67, &H7F, &HC3, &H52}, {&H8, &H9, &HD, &H10}.Select(Function(a) CInt(ChipRegister(CByte(a)))))

        ' Out of range: nothing is sent
        Assert.Equal(&HFF, CInt(modSPICommands.SetPDRV_400(7, 8, 0)))
        Assert.Equal(&HFF, CInt(modSPICommands.SetPDRV_400(8, 0, 0)))
        Assert.Equal(&H52, CInt(ChipRegister(&H10)))
    End Sub

    <Fact>
    Public Sub PacksTheOTPRegistersOfBothFamilies()
        ConnectAdapter(modEcuSimMkII.Channel.SPI)
        modSPICommands.LoadOTP_400(21, 2, 42, 9, 1)
        Assert.Equal(New Byte() {0, &H55, &H2A, &H19, 21, 2, 42, 9, 1}, modSPICommands.ReadOTP_400())
        modSPICommands.LoadOTP_500(5, 10, 1, 6, 12, 1)
        ' &HCD is 12 shifted four (&HC0), 6 shifted one (&H0C) and 1, and the third register holds
        ' the last 1 alone.
        Assert.Equal(New Byte() {0, &HA5, &HCD, &H1, 5, 10, 1, 6, 12, 1}, modSPICommands.ReadOTP_500())
        Assert.Equal({&HA5, &HCD, &H1}, {&H11, &H12, &H13}.Select(Function(a) CInt(ChipRegister(CByte(a)))))
        ' 16 does not fit the four-bit OSC field, so the load is refused.
        Assert.Equal(&HFF, CInt(modSPICommands.LoadOTP_500(16, 0, 0, 0, 0, 0)))
    End Sub

End Class
