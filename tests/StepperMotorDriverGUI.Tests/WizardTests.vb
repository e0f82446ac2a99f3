Imports Stepper_Motor_Driver_GUI.My

''' <summary>
''' xUnit makes a new instance of this class for each test and disposes it afterwards, so
''' CloseAllForms runs after every test: it disposes all forms and puts back the user's super-user
''' file.
''' </summary>
Public Class WizardTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
    End Sub

    <Fact>
    Public Sub TheSPIPathOpensTheSPIFormWithTheChosenDriversCurrents()
        ' OpenSPIForm uses expert mode by default, which is why the Scripting tab must be there.
        Dim SPI As frmSPI_Pro = OpenSPIForm()
        Assert.True(SPI.Visible)
        Assert.False(MyProject.Forms.frmWelcome.Visible)
        Assert.StartsWith("AMIS-30521 ", SPI.Text)
        Assert.Equal(frmStall_Pro.intCurrentTable_52x, SPI.cmbCur.Items.Cast(Of String).ToArray())
        Assert.NotNull(SPI.tbcSPI_Pro.TabPages("Scripting"))
        Assert.Null(SPI.tbcSPI_Pro.TabPages("PreDriver"))
        ' The set-up test left the motor disabled and the test current in CR0.
        Assert.Equal(0, CInt(modSPICommands.ReadCR2_500()(2)))
        Assert.Equal(17, CInt(modSPICommands.ReadCR0_500()(3)))
    End Sub

    <Fact>
    Public Sub TheProfessionalModeHasNoScriptingOrMasterTab()
        ' False makes RunSetUpAndChooseMode pick professional mode instead of expert.
        Dim SPI As frmSPI_Pro = OpenSPIForm(False)
        Assert.Null(SPI.tbcSPI_Pro.TabPages("Scripting"))
        Assert.Null(SPI.tbcSPI_Pro.TabPages("Master"))
        Assert.NotNull(SPI.tbcSPI_Pro.TabPages("History"))
    End Sub

    <Fact>
    Public Sub TheCANPathNeedsTheSuperUserFileAndOpensThe30624Form()
        ' With no lines, ShowWelcome deletes the super-user file, so step 3 offers only the SPI
        ' Bus example; the CAN example appears only once OpenCANForm writes "EVK 500 CAN" into
        ' that file.
        Dim Welcome As frmWelcome = ShowWelcome()
        Welcome.rdbEvalKit.Checked = True
        Welcome.btnStep1Next.PerformClick()
        Welcome.rdb500.Checked = True
        Welcome.btnStep2Next.PerformClick()
        Assert.Equal(New String() {"SPI Bus"}, Welcome.cmbExample.Items.Cast(Of String).ToArray())

        ' OpenCANForm goes through ShowWelcome, which disposes this welcome form first, so the
        ' wizard is walked again on a fresh default instance.
        Dim CAN As frm30624_Pro = OpenCANForm()
        Assert.True(CAN.Visible)
        Assert.Equal(modEcuSimMkII.Channel.CAN, CType(modEcuSimMkII.ReadEcuSimStatus()(8), modEcuSimMkII.Channel))
        Assert.Equal(frmStall_Pro.intCurrentTable_52x, CAN.cmbRunCurrent.Items.Cast(Of String).ToArray())
        Assert.Equal(CAN.cmbRunCurrent.Items.Count, CAN.cmbRunCurrentHex.Items.Count)
    End Sub

    <Fact>
    Public Sub AFailingSetUpTestKeepsTheWizardOnStep5()
        Dim Welcome As frmWelcome = ShowWelcome()
        ChooseUpToStep5(Welcome, False, "SPI Bus", "AMIS-30521")
        ' This is set only after steps 1 to 4, so only the set-up test of step 5 meets the
        ' failure. It is reset right after the click.
        AmisEcuSimMKIILib.AmisEcuSimMkII.FailCode = 2
        Dim shown = CloseMessageBoxes(Sub() Welcome.btnStep5Next.PerformClick())
        AmisEcuSimMKIILib.AmisEcuSimMkII.FailCode = 0
        Assert.Contains(shown, Function(s) s.StartsWith("EcuSim MkII Error!: Next error occured: The device did not understand the frame."))
        ' Step 5 still enabled and step 6 still disabled means the wizard did not move on.
        Assert.True(Welcome.pnlStep5.Enabled)
        Assert.False(Welcome.pnlStep6.Enabled)
    End Sub

    <Fact>
    Public Sub SetSPISpeedShowsTheAdaptersSpeedAndAppliesTheNewOne()
        Dim SPI As frmSPI_Pro = OpenSPIForm()
        Dim intShown As Integer
        ' A Windows Forms timer ticks on the UI thread's message loop. It can therefore fill in
        ' and confirm the speed dialog before PerformClick on the menu item returns.
        Dim answer As New Timer With {.Interval = 50}
        AddHandler answer.Tick, Sub()
                                    For Each SetSpeed As frmSetSpeed In Application.OpenForms.OfType(Of frmSetSpeed).ToArray()
                                        If SetSpeed.Visible Then
                                            intShown = CInt(SetSpeed.nudSpeed.Value)
                                            SetSpeed.nudSpeed.Value = 750
                                            SetSpeed.btnOK.PerformClick()
                                        End If
                                    Next
                                End Sub
        answer.Start()
        SPI.SetSPISpeedToolStripMenuItem.PerformClick()
        answer.Stop()
        ' 500 is what the dialog showed before the change. The next assertion checks that the
        ' adapter then reports 750.
        Assert.Equal(500, intShown)
        Assert.Equal(New Integer() {0, 750}, modEcuSimMkII.GetSPISpeed())
    End Sub

End Class
