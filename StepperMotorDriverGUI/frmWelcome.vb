Imports System.Drawing.Image
Imports System.IO
Imports System.Net

Public Class frmWelcome

    Dim blnSPIExpertGUIMode As Boolean = False
    ''' <summary>
    ''' Current setting written into CR0 during the 500-family SPI test and expected back unchanged
    ''' in byte 3 of the readback. It starts at 17, and SpecialSettings may replace it with a
    ''' TEST_CURRENT value from 0 to 31.
    ''' </summary>
    Dim intTestCurrent As Integer = 17
    ''' <summary>
    ''' Set only by an "EVK 400" line in the super-user settings file. While it is False, no handler
    ''' here enables rdb400.
    ''' </summary>
    Dim blnEVK400 As Boolean
    ''' <summary>
    ''' Set by an "EVK 500 CAN" line. Only then does step 2 offer the two look-a-like examples for
    ''' the 500-family evaluation kit, after SPI Bus.
    ''' </summary>
    Dim blnEVK500CAN As Boolean
    ''' <summary>
    ''' Set by an "OTP 400" line. While it is False, step 6 removes the OTPRegisters tab page from
    ''' frmSPI_Pro in both SPI modes.
    ''' </summary>
    Dim blnOTP400 As Boolean
    ''' <summary>
    ''' Filled by CheckUpdate from the "Install Wizard location:" line and reset to Nothing unless
    ''' IsWebLink accepts it. The Shown handler passes it on only when CheckUpdate returned True.
    ''' </summary>
    Dim strUpdateLink As String
    ''' <summary>
    ''' CheckUpdate downloads this page and scans it line by line for the version and installer
    ''' lines. The field is Public, so other code can point the check at another page.
    ''' </summary>
    Public strUpdateFilePath As String = "http://www.vendor.example/pub/Collateral/STEPPERGUIUPDATE.HTM"

    ''' <summary>
    ''' Hiding the form in step 6 does not raise this event, so the connection stays open while the
    ''' example form uses it.
    ''' </summary>
    Private Sub frmWelcome_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        DisconnectEcuSim()

    End Sub

    Private Sub frmWelcome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        '   Initialise Form titles
        Me.Text = My.Application.Info.Title & " - Welcome"
        ' Chr(13) & Chr(10) is a carriage return plus line feed, which breaks the label onto two
        ' lines; the same pair separates paragraphs in the other labels and message boxes.
        lblWelcomeTitle.Text = "Welcome to the Contoso Devices " & Chr(13) & Chr(10) & My.Application.Info.Title & "."
        lblWelcomeText.Text = "Follow below steps to get the Evaluation Kit or Motor Modules ongoing as fast and as easy as possible. The guidelines on the right side can help you when needed." & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Enjoy."
        ' Help pages are loaded from Help\Welcome under the application folder. Each wizard step
        ' swaps the page shown in this browser pane.
        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\Welcome.htm")

        '   Load error.ini
        LoadErrorTable()

        '   Load COM object
        If LoadComObject() = False Then
            ' A False result from LoadComObject ends the session: the modal error box waits for
            ' OK, and the form is closed afterwards.
            MessageBox.Show("EcuSim MkII COM object not installed! Please, install COM object." & Chr(13) & Chr(10) & _
                   "Software will be closed.", "COM Object Missing!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End If

        LogSystemInfo("SystemInfoLog")

        ' Both checks compare against the screen working area, which excludes the taskbar. A form
        ' that is too tall gets its left panel 20 pixels wider, and a form that is too wide is
        ' shrunk to the working-area width.
        If Me.Height > My.Computer.Screen.WorkingArea.Height Then
            pnlMainLeft.Width = pnlMainLeft.Width + 20
        End If
        If Me.Width > My.Computer.Screen.WorkingArea.Width Then
            Me.Width = My.Computer.Screen.WorkingArea.Width
        End If

    End Sub

    ''' <summary>
    ''' Shown runs once the form is visible, so the super-user settings are applied before the user
    ''' can leave step 1. The update check runs synchronously on the UI thread, so the form does not
    ''' respond until the download finishes or fails.
    ''' </summary>
    Private Sub frmWelcome_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        '   Special settings
        SpecialSettings()

        '   Check for GUI update
        If CheckUpdate() = True Then
            ' CheckUpdate returns True only after IsWebLink has accepted strUpdateLink, so the
            ' link handed to OpenWebsite here is an http or https address.
            If frmNewVersion.ShowDialog() = DialogResult.OK Then
                frmSPI_Pro.OpenWebsite(strUpdateLink)
            End If
        End If

    End Sub

    '   Function of the buttons available on form frmWelcome. (Step 1 Choose Hardware)
    Private Sub rdbEvalKit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbEvalKit.CheckedChanged

        ' The CheckedChanged handlers fire on unchecking as well as checking. Every Prev handler
        ' that clears radio buttons must therefore disable its Next button after clearing them.
        btnStep1Next.Enabled = True

    End Sub

    Private Sub rdbRefDesign_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbMotorModule.CheckedChanged

        btnStep1Next.Enabled = True

    End Sub

    Private Sub btnStep1Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep1Next.Click

        ' Every Next handler keeps the same order: disable the current panel, fill the next step's
        ' choices and help page, then enable the next panel. This moves the user through the
        ' panels one at a time.
        Me.Cursor = Cursors.WaitCursor

        pnlStep1.Enabled = False

        '   Help
        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\Stepper_Driver_Family.htm")

        pnlStep2.Enabled = True
        
        ' This is the only place rdb400 is enabled, and only for the evaluation kit with the EVK
        ' 400 setting. Step 2's Prev disables it again under the same flag.
        If rdbEvalKit.Checked = True And blnEVK400 = True Then
            rdb400.Enabled = True
        End If

        Me.Cursor = Cursors.Default

    End Sub

    '   Function of the buttons available on form frmWelcome. (Step 2 Choose Stepper Motor Driver Family)
    Private Sub btnStep2Prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep2Prev.Click

        ' Going back from step 2 clears the step-1 and step-2 radio buttons, so the user restarts
        ' from the hardware choice.
        Me.Cursor = Cursors.WaitCursor

        pnlStep2.Enabled = False

        '   Go back
        rdbEvalKit.Checked = False
        rdbMotorModule.Checked = False
        rdb400.Checked = False
        rdb500.Checked = False
        ' Both buttons are disabled after the unchecking above, because those CheckedChanged
        ' handlers turn them back on.
        btnStep1Next.Enabled = False
        btnStep2Next.Enabled = False

        '   Help
        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\Welcome.htm")

        If blnEVK400 = True Then
            rdb400.Enabled = False
        End If

        pnlStep1.Enabled = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub rdb400_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb400.CheckedChanged

        btnStep2Next.Enabled = True

    End Sub

    Private Sub rdb500_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb500.CheckedChanged

        btnStep2Next.Enabled = True

    End Sub

    Private Sub btnStep2Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep2Next.Click

        Me.Cursor = Cursors.WaitCursor

        pnlStep2.Enabled = False

        ' Steps 4 and 6 read this example list back by SelectedIndex, and steps 5 and 6 read it by
        ' Text. Entry order and exact wording must therefore match those checks. For the
        ' evaluation kit, index 0 is always SPI Bus.
        If rdbEvalKit.Checked = True Then

            If rdb400.Checked = True Then
                ' Items are cleared before each fill, so going back and forward again does not
                ' duplicate entries.
                cmbExample.Items.Clear()
                cmbExample.Items.Add("SPI Bus")

                '   Help
                wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_400.htm")
            Else
                cmbExample.Items.Clear()
                cmbExample.Items.Add("SPI Bus")
                ' With EVK 500 CAN set, the two look-a-like entries take indices 1 and 2; these
                ' lead to the CAN set-up in step 5.
                If blnEVK500CAN = True Then
                    cmbExample.Items.Add("AMIS-30622 Look-a-like")
                    cmbExample.Items.Add("AMIS-30624 Look-a-like")
                End If

                '   Help
                wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_500.htm")
            End If

        ElseIf rdbMotorModule.Checked = True Then

            '   Choose an example
            If rdb400.Checked = True Then
                cmbExample.Items.Add("AMIS-30622 Look-a-like")
                cmbExample.Items.Add("AMIS-30624 Look-a-like")

                cmbExample.Items.Clear()

                '   Help
                wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\MM_400.htm")
            Else
                ' The 500-family motor module offers only the two look-a-like entries, at indices
                ' 0 and 1, so step 5 always takes the CAN set-up for it.
                cmbExample.Items.Clear()
                cmbExample.Items.Add("AMIS-30622 Look-a-like")
                cmbExample.Items.Add("AMIS-30624 Look-a-like")

                '   Help
                wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\MM_500.htm")
            End If

        End If

        pnlStep3.Enabled = True
        Me.Cursor = Cursors.Default

    End Sub

    '   Function of the buttons available on form frmWelcome. (Step 3 Choose Example)
    Private Sub btnStep3Prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep3Prev.Click

        Me.Cursor = Cursors.WaitCursor

        pnlStep3.Enabled = False

        '   Go back
        cmbExample.Items.Clear()
        ' After clearing, "..." is shown as placeholder text until the user picks an example
        ' again.
        cmbExample.Text = "..."
        rdb400.Checked = False
        rdb500.Checked = False
        ' Runs after rdb400 and rdb500 are unchecked, because their handlers turn this button back
        ' on.
        btnStep2Next.Enabled = False
        btnStep3Next.Enabled = False

        '   Help
        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\Stepper_Driver_Family.htm")

        pnlStep2.Enabled = True

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' This also fires when btnStep4Prev_Click clears the selection, which is why that handler
    ''' disables btnStep3Next afterwards.
    ''' </summary>
    Private Sub cmbExample_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbExample.SelectedIndexChanged

        btnStep3Next.Enabled = True

    End Sub

    Private Sub btnStep3Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep3Next.Click

        Me.Cursor = Cursors.WaitCursor

        pnlStep3.Enabled = False

        ' The driver list depends only on hardware and family, not on the example chosen in step
        ' 3. Step 6 puts the selected driver text into frmSPI_Pro's title.
        If rdbEvalKit.Checked = True Then

            '   Stepper motor driver
            If rdb400.Checked = True Then
                cmbStepperDriver.Items.Clear()
                cmbStepperDriver.Items.Add("AMIS-30421")

                '   Help
                wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_400_Sample.htm")
            Else
                cmbStepperDriver.Items.Clear()
                cmbStepperDriver.Items.Add("AMIS-30512")
                cmbStepperDriver.Items.Add("AMIS-30521")
                cmbStepperDriver.Items.Add("AMIS-30522")
                cmbStepperDriver.Items.Add("AMIS-30532")
                cmbStepperDriver.Items.Add("AMIS-30542")

                '   Help
                wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_500_Sample.htm")
            End If

        ElseIf rdbMotorModule.Checked = True Then

            '   Stepper motor driver
            If rdb400.Checked = True Then
                cmbStepperDriver.Items.Clear()
                cmbStepperDriver.Items.Add("AMIS-30422")

                '   Help
                wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\MM_400_Sample.htm")
            Else
                cmbStepperDriver.Items.Clear()
                cmbStepperDriver.Items.Add("AMIS-30522")
                cmbStepperDriver.Items.Add("AMIS-30532")
                cmbStepperDriver.Items.Add("AMIS-30542")

                '   Help
                wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\MM_500_Sample.htm")
            End If

        End If


        ' Step 4 opens with no driver selected, so btnStep4Next waits for a pick through
        ' cmbStepperDriver_SelectedIndexChanged.
        pnlStep4.Enabled = True
        Me.Cursor = Cursors.Default

    End Sub

    '   Function of the buttons available on form frmWelcome. (Step 4 Choose Sample)
    Private Sub btnStep4Prev_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep4Prev.Click

        Me.Cursor = Cursors.WaitCursor

        pnlStep4.Enabled = False

        '   Go back
        cmbExample.SelectedItem = Nothing
        cmbStepperDriver.Items.Clear()
        cmbStepperDriver.Text = "..."
        ' Clearing the example selection above forces a new pick in step 3, and that pick
        ' re-enables btnStep3Next. The SelectedIndexChanged raised by the clearing is undone by
        ' this line.
        btnStep3Next.Enabled = False
        btnStep4Next.Enabled = False

        ' Restores the help page that step 2's Next chose for the same hardware and family.
        If rdbEvalKit.Checked = True Then

            If rdb400.Checked = True Then

                '   Help
                wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_400.htm")
            Else

                '   Help
                wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_500.htm")
            End If

        ElseIf rdbMotorModule.Checked = True Then

            '   Stepper motor driver
            If rdb400.Checked = True Then

                '   Help
                wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\MM_400.htm")
            Else


                '   Help
                wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\MM_500.htm")
            End If

        End If

        pnlStep3.Enabled = True
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub cmbStepperDriver_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStepperDriver.SelectedIndexChanged

        btnStep4Next.Enabled = True

    End Sub

    Private Sub btnStep4Next_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep4Next.Click

        Me.Cursor = Cursors.WaitCursor

        pnlStep4.Enabled = False

        If rdbEvalKit.Checked = True Then

            If rdb400.Checked = True Then
                ' All indices within one family open the same page, so the cases differ only by
                ' their label comments. An index with no case, such as -1, leaves the current page
                ' unchanged.
                Select Case cmbExample.SelectedIndex
                    Case 0 ' = "SPI Bus"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_400_SPI_Bus_Example.htm")

                    Case 1 ' = "AMIS-30622 Look-a-like"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_400_SPI_Bus_Example.htm")

                    Case 2 ' = "AMIS-30624 Look-a-like"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_400_SPI_Bus_Example.htm")

                End Select
            Else
                Select Case cmbExample.SelectedIndex
                    Case 0 ' = "SPI Bus"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_500_SPI_Bus_Example.htm")

                    Case 1 ' = "AMIS-30622 Look-a-like"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_500_SPI_Bus_Example.htm")

                    Case 2 ' = "AMIS-30624 Look-a-like"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_500_SPI_Bus_Example.htm")

                End Select
            End If

        ElseIf rdbMotorModule.Checked = True Then

            If rdb400.Checked = True Then
                ' Motor modules have no SPI Bus entry, so index 0 is the first look-a-like, and
                ' both cases show the family's module page.
                Select Case cmbExample.SelectedIndex

                    Case 0 ' = "AMIS-30622 Look-a-like"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\MM_400.htm")

                    Case 1 ' = "AMIS-30624 Look-a-like"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\MM_400.htm")

                End Select
            Else
                Select Case cmbExample.SelectedIndex

                    Case 0 ' = "AMIS-30622 Look-a-like"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\MM_500.htm")

                    Case 1 ' = "AMIS-30624 Look-a-like"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\MM_500.htm")

                End Select
            End If

        End If

        pnlStep5.Enabled = True
        Me.Cursor = Cursors.Default

    End Sub

    '   Function of the buttons available on form frmWelcome. (Step 5 Set-up and test)
    Private Sub btnStep5Prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep5Prev.Click

        Me.Cursor = Cursors.WaitCursor

        pnlStep5.Enabled = False

        '   Go back
        cmbStepperDriver.SelectedItem = Nothing
        ' The SelectedItem reset above raises SelectedIndexChanged and re-enables this button, so
        ' it is disabled afterwards.
        btnStep4Next.Enabled = False

        If rdbEvalKit.Checked = True Then

            '   Help
            If rdb400.Checked = True Then
                wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_400_Sample.htm")
            Else
                wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_500_Sample.htm")
            End If

        ElseIf rdbMotorModule.Checked = True Then

            '   Help
            If rdb400.Checked = True Then
                wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\MM_400_Sample.htm")
            Else
                wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\MM_500_Sample.htm")
            End If

        End If

        pnlStep4.Enabled = True
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnStep5Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep5Next.Click

        Me.Cursor = Cursors.WaitCursor

        ' Holding Ctrl while pressing Next skips every hardware test and sets the module-level
        ' settings directly, so no connection is opened here.
        If My.Computer.Keyboard.CtrlKeyDown() = False Then '   The set-up can be done with this code.

            If cmbExample.Text = "SPI Bus" Then

                '   Set SPI settings in EcuSim MK II
                Me.Cursor = Cursors.WaitCursor
                ' Only a return of 1 aborts and keeps step 5 active for a retry. A return of 0
                ' (passed) or 2 (stepping test failed but allowed) continues to step 6.
                If CheckSPISetUp() = 1 Then
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If

            ElseIf cmbExample.Text = "AMIS-30622 Look-a-like" Or cmbExample.Text = "AMIS-30624 Look-a-like" Then

                '   Set 30624 Look-a-like settings in EcuSim MK II
                Me.Cursor = Cursors.WaitCursor
                ' This check returns only 0 or 1, and both look-a-like entries share it.
                If Check_30624_Look_A_Like_SetUp() = 1 Then
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If

            End If

            Me.Cursor = Cursors.Default

        Else '   The set-up will be bypassed with this code.

            If cmbExample.Text = "SPI Bus" Then

                ' The 500 here matches the rate passed to SPIConfig in CheckSPISetUp, and the CAN
                ' branch below matches the 500 given to CANConfig. The two branches differ in
                ' channel value and in which baud-rate variable they set.
                mbytMinEcuSimVersion = &H20
                mbytEcuSimFlags = &H1
                mintSPIBaudrate = 500 ' kHz
                mbytChannel = &H3
                mbytChannelMode = &H0
                mbytListener = &H0

            ElseIf cmbExample.Text = "AMIS-30622 Look-a-like" Or cmbExample.Text = "AMIS-30624 Look-a-like" Then

                mbytMinEcuSimVersion = &H20
                mbytEcuSimFlags = &H1
                mintCANBaudrate = 500 ' kHz
                mbytChannel = &H4
                mbytChannelMode = &H0
                mbytListener = &H0

            End If

        End If

        pnlStep5.Enabled = False

        ' Professional mode is offered for every example. Expert mode is offered for SPI Bus only
        ' with the 500 family, and always for the look-a-likes. rdbEasyToUse is not changed here.
        If cmbExample.Text = "SPI Bus" Then
            rdbProfessional.Enabled = True
            If rdb500.Checked = True Then
                rdbExpert.Enabled = True
            End If
        ElseIf cmbExample.Text = "AMIS-30622 Look-a-like" Or cmbExample.Text = "AMIS-30624 Look-a-like" Then
            rdbProfessional.Enabled = True
            rdbExpert.Enabled = True
        End If
        pnlStep6.Enabled = True

        '   Available GUI modes
        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\GUI_Mode.htm")

        Me.Cursor = Cursors.Default

    End Sub

    '   Function of the buttons available on form frmWelcome. (Step 6 Choose GUI mode)
    Private Sub btnStep6Prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep6Prev.Click

        ' Going back from step 6 resets the mode choice and disconnects below, so pressing Next in
        ' step 5 again reruns the whole set-up from ConnectEcuSim.
        Me.Cursor = Cursors.WaitCursor

        pnlStep6.Enabled = False

        '   Go back
        rdbEasyToUse.Checked = False
        rdbProfessional.Checked = False
        rdbExpert.Checked = False
        ' Disabled after the unchecking above, whose handlers enable this button.
        btnStep6Next.Enabled = False

        If rdbEvalKit.Checked = True Then

            If rdb400.Checked = True Then
                Select Case cmbExample.SelectedIndex
                    Case 0 ' = "SPI Bus"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_400_SPI_Bus_Example.htm")

                    Case 1 ' = "AMIS-30622 Look-a-like"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_400_SPI_Bus_Example.htm")

                    Case 2 ' = "AMIS-30624 Look-a-like"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_400_SPI_Bus_Example.htm")

                End Select
            Else
                Select Case cmbExample.SelectedIndex
                    Case 0 ' = "SPI Bus"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_500_SPI_Bus_Example.htm")

                    Case 1 ' = "AMIS-30622 Look-a-like"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_500_SPI_Bus_Example.htm")

                    Case 2 ' = "AMIS-30624 Look-a-like"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\EvalKit_500_SPI_Bus_Example.htm")

                End Select
            End If

        ElseIf rdbMotorModule.Checked = True Then

            If rdb400.Checked = True Then
                Select Case cmbExample.SelectedIndex

                    Case 0 ' = "AMIS-30622 Look-a-like"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\MM_400.htm")

                    Case 1 ' = "AMIS-30624 Look-a-like"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\MM_400.htm")

                End Select
            Else

                Select Case cmbExample.SelectedIndex

                    Case 0 ' = "AMIS-30622 Look-a-like"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\MM_500.htm")

                    Case 1 ' = "AMIS-30624 Look-a-like"

                        '   Help
                        wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\MM_500.htm")

                End Select
            End If

        End If

        ' Closing the connection here keeps CheckSPISetUp and Check_30624_Look_A_Like_SetUp
        ' starting from a disconnected state when step 5 is repeated.
        DisconnectEcuSim()

        pnlStep5.Enabled = True
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub rdbEasyToUse_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbEasyToUse.CheckedChanged

        btnStep6Next.Enabled = True

    End Sub

    Private Sub rdbProfessional_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbProfessional.CheckedChanged

        btnStep6Next.Enabled = True

    End Sub

    Private Sub rdbExpert_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbExpert.CheckedChanged

        btnStep6Next.Enabled = True

    End Sub

    Private Sub btnStep6Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep6Next.Click

        ' Each branch configures the default instance of the target form before showing it.
        ' Professional mode removes the Scripting and Master tab pages, while Expert mode keeps
        ' them. TabPages.Item looks pages up by their Name key.
        Me.Cursor = Cursors.WaitCursor

        '   AMIS-30421 example - Professional GUI mode
        If cmbExample.Text = "SPI Bus" And rdbProfessional.Checked = True Then

            '   Form title
            frmSPI_Pro.Text = cmbStepperDriver.Text & " " & My.Application.Info.Title & " - SPI Bus Example - " & "Professional GUI Mode"

            '   Remove Scripting and Master tab-pages
            frmSPI_Pro.tbcSPI_Pro.TabPages.Remove(frmSPI_Pro.tbcSPI_Pro.TabPages.Item("Scripting"))
            frmSPI_Pro.tbcSPI_Pro.TabPages.Remove(frmSPI_Pro.tbcSPI_Pro.TabPages.Item("Master"))

            '   Remove OTP Registers tab-page
            If blnOTP400 = False Then
                frmSPI_Pro.tbcSPI_Pro.TabPages.Remove(frmSPI_Pro.tbcSPI_Pro.TabPages.Item("OTPRegisters"))
            End If

            frmSPI_Pro.Show()
            ' Hide rather than Close keeps this form's FormClosed handler, and with it
            ' DisconnectEcuSim, from running while the example form is open.
            Me.Hide()

            '   AMIS-30421 example - Expert GUI mode
        ElseIf cmbExample.Text = "SPI Bus" And rdbExpert.Checked = True Then

            '   Form title
            frmSPI_Pro.Text = cmbStepperDriver.Text & " " & My.Application.Info.Title & " - SPI Bus Example - " & "Expert GUI Mode"

            '   Remove OTP Registers tab-page
            If blnOTP400 = False Then
                frmSPI_Pro.tbcSPI_Pro.TabPages.Remove(frmSPI_Pro.tbcSPI_Pro.TabPages.Item("OTPRegisters"))
            End If

            frmSPI_Pro.Show()
            Me.Hide()

            '   AMIS-30624 Look-a-like - Professional GUI mode
        ElseIf (cmbExample.Text = "AMIS-30622 Look-a-like" Or cmbExample.Text = "AMIS-30624 Look-a-like") And rdbProfessional.Checked = True Then

            '   Form title
            frm30624_Pro.Text = My.Application.Info.Title & " - " & "AMIS-30624 Look-A-Like Example" & " - " & "Professional GUI Mode"

            '   Remove Scripting tab-pages
            frm30624_Pro.tbc30624_Pro.TabPages.Remove(frm30624_Pro.tbc30624_Pro.TabPages.Item("Scripting"))

            '   Remove Master tab-pages
            frm30624_Pro.tbc30624_Pro.TabPages.Remove(frm30624_Pro.tbc30624_Pro.TabPages.Item("Master"))

            frm30624_Pro.Show()
            Me.Hide()

            '   AMIS-30624 Look-a-like - Expert GUI mode
        ElseIf (cmbExample.Text = "AMIS-30622 Look-a-like" Or cmbExample.Text = "AMIS-30624 Look-a-like") And rdbExpert.Checked = True Then

            '   Form title
            frm30624_Pro.Text = My.Application.Info.Title & " - " & "AMIS-30624 Look-A-Like Example" & " - " & "Expert GUI Mode"

            ' Both look-a-like entries open frm30624_Pro with the same title text. In Expert mode
            ' only the title is changed, so every tab page stays.
            frm30624_Pro.Show()
            Me.Hide()

        End If


    End Sub

    '   Functions, procedures, subs...
    Private Function CheckSPISetUp() As Byte

        ' Returns 0 when the SPI link and the stepping test both pass, 1 when anything fails, and
        ' 2 when only the stepping test fails. Each Read function returns a byte array whose
        ' element 0 is an error code, with register data in later elements. Any non-zero code
        ' shows the error help page and ShowError, then returns 1.
        Dim bytError(3) As Byte
        Dim bytSR3() As Byte
        Dim intPreviousSPI_Status As Integer
        Dim counter As Integer

        ' Open COM channel, set SPI settings
        Me.Cursor = Cursors.WaitCursor
        ' Connecting comes first; every later call in this function relies on the open connection.
        bytError(0) = ConnectEcuSim(&H20) ' Do not check against wrong EcuSim version, wrong firmware version/modules are reported
        If bytError(0) <> 0 Then
            wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\Setup_Error.htm")
            ShowError(bytError(0), "EcuSim MkII Error!", True)
            CheckSPISetUp = 1
            Exit Function
        End If

        bytError(0) = SelectChannel(Channel.SPI, ChannelMode.MASTER, Listener.NONE)
        If bytError(0) <> 0 Then
            wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\Setup_Error.htm")
            ShowError(bytError(0), "EcuSim MkII Error!", True)
            CheckSPISetUp = 1
            Exit Function
        End If

        bytError(0) = SPIConfig(500, WordLength.SPI_08, ClkPhase.First, ClkPolarity.Low)
        If bytError(0) <> 0 Then
            wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\Setup_Error.htm")
            ShowError(bytError(0), "EcuSim MkII Error!", True)
            CheckSPISetUp = 1
            Exit Function
        End If

        ' Check if SPI communication works, set current for SPI communication test
        If rdb400.Checked = True Then
            ' Writing a known CR0 value and reading it back proves the SPI link. The 400 family is
            ' given all zeros, and the 500 family is given intTestCurrent.
            bytError(0) = SetCR0_400(&H0, &H0, &H0)
        Else
            bytError(0) = SetCR0_500(&H0, intTestCurrent)
        End If
        If bytError(0) <> 0 Then
            wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\Setup_Error.htm")
            ShowError(bytError(0), "EcuSim MkII Error!", True)
            CheckSPISetUp = 1
            Exit Function
        End If

        If rdb400.Checked = True Then
            bytSR3 = ReadCR0_400()
        Else
            bytSR3 = ReadCR0_500()
        End If
        If bytSR3(0) <> 0 Then
            wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\Setup_Error.htm")
            ShowError(bytSR3(0), "EcuSim MkII Error!", True)
            CheckSPISetUp = 1
            Exit Function
        End If

        ' And binds tighter than Or, so this reads as (400 and byte 3 not 0) or (500 and byte 3
        ' not intTestCurrent). With the default 17, a 500-family readback of 17 passes and any
        ' other value fails.
        If rdb400.Checked = True And bytSR3(3) <> 0 Or rdb500.Checked = True And bytSR3(3) <> intTestCurrent Then
            ' Connection is not ok, go back
            wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\Setup_Error.htm")
            MessageBox.Show("SPI communication failed. Please check if SPI cable is connected correctly and if motor driver is powered.", "SPI communication failed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Call DisconnectEcuSim()
            CheckSPISetUp = 1
            Exit Function
        End If

        ' Check if status information can be read
        Call GetStatusSetUp(False) ' No errormessages, errors are seen because connected buzzers

        ' Check if NXT pulses are detected, enable motor
        If EnableMotor(1) = False Then CheckSPISetUp = 1 : Exit Function

        ' The silent status read above discards its result, though ShowError still reports
        ' communication errors there. Only this second read, taken after EnableMotor(1), decides
        ' the outcome.
        If GetStatusSetUp(True) = False Then ' Error checking, showing error message is not needed --> Within GetStatus check already done: Status OK
            'errormessage not needed
            wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\Setup_Error.htm")
            Call DisconnectEcuSim()
            CheckSPISetUp = 1
            Exit Function
        End If

        If rdb400.Checked = True Then
            bytSR3 = ReadSR3_400()
        Else
            bytSR3 = ReadSR3_500()
        End If
        If bytSR3(0) <> 0 Then
            wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\Setup_Error.htm")
            ShowError(bytSR3(0), "EcuSim MkII Error!", True)
            CheckSPISetUp = 1
            Exit Function
        End If

        ' Byte 2 of SR3 is the value watched. A different value at any later poll counts as NXT
        ' pulses detected.
        intPreviousSPI_Status = bytSR3(2)

        ' Up to five polls with waits of 33, 100, 155, 222 and 555 ms, so the reads happen about
        ' 33, 133, 288, 510 and 1065 ms after the first one. The first change exits the loop. A
        ' fifth unchanged read disables the motor and returns 2. Thread.Sleep blocks the UI thread
        ' for the whole wait.
        For counter = 0 To 4

            ' Wait an interval
            Select Case counter
                Case 0
                    System.Threading.Thread.Sleep(33)
                Case 1
                    System.Threading.Thread.Sleep(100)
                Case 2
                    System.Threading.Thread.Sleep(155)
                Case 3
                    System.Threading.Thread.Sleep(222)
                Case 4
                    System.Threading.Thread.Sleep(555)
            End Select

            If rdb400.Checked = True Then
                bytSR3 = ReadSR3_400()
            Else
                bytSR3 = ReadSR3_500()
            End If
            If bytSR3(0) <> 0 Then
                wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\Setup_Error.htm")
                ShowError(bytSR3(0), "EcuSim MkII Error!", True)
                CheckSPISetUp = 1
                Exit Function
            Else
                If bytSR3(2) = intPreviousSPI_Status Then
                    If counter = 4 Then
                        If EnableMotor(0) = False Then CheckSPISetUp = 1 : Exit Function
                        MessageBox.Show("No NXT pulses were detected during verification of the motor driver setup. Please check if a pulse generator is connected." & Chr(13) & Chr(10) & _
                        "If so, check if the NXT signal has the correct amplitude and offset, and that the frequency is not too high or too low (logic level of 3.3V and a frequency of 1kHz are good values for the setup test)." & Chr(13) & Chr(10) & _
                        "Because only the stepping test failed, you are allowed to go to the next step. Keep in mind that if you did not connect a pulse generator or the signal settings are not OK, the setup will not work properly!", "Stepping test failed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        CheckSPISetUp = 2
                        Exit Function
                    End If
                Else
                    Exit For
                End If
            End If

        Next counter

        ' Reached only after a change was seen. The motor is disabled again before returning 0, so
        ' a passed test leaves the driver disabled.
        If EnableMotor(0) = False Then CheckSPISetUp = 1 : Exit Function

        CheckSPISetUp = 0

    End Function

    ''' <summary>
    ''' Reads SR0, SR1 and SR2 for the selected family and returns False at the first read error or
    ''' fault flag, or True when none is set. ShowMessageWindow suppresses only ShowMessage; read
    ''' errors still go to ShowError. Flag positions differ by family, such as charge pump in SR0
    ''' for the 500 family but in SR1 for the 400 family.
    ''' </summary>
    Private Function GetStatusSetUp(ByVal ShowMessageWindow As Boolean) As Boolean

        Dim bytSR0() As Byte
        Dim bytSR1() As Byte
        Dim bytSR2() As Byte
        Dim blnTW As Boolean = False

        ' Get status information
        If rdb400.Checked = True Then
            bytSR0 = ReadSR0_400()
        Else
            bytSR0 = ReadSR0_500()
        End If
        If bytSR0(0) <> 0 Then
            ShowError(bytSR0(0), "EcuSim MkII Error!", True)
            GetStatusSetUp = False
            Exit Function
        End If

        ' Check if there are any malfunctions
        If rdb400.Checked = True Then
            ' For the 400 family a thermal warning is SR0 byte 3 equal to 3, and it is only
            ' remembered here. Its report comes after the SR1 checks and the SR2 over-current and
            ' shutdown checks, but before the coil Y check.
            If bytSR0(3) = 3 Then
                blnTW = True
            End If
        Else
            ' For the 500 family the thermal warning flag is SR0 byte 2, and it is reported at
            ' once, before any other register is read.
            If bytSR0(2) = &H1 Then
                If ShowMessageWindow = True Then ShowMessage("Thermal Warning")
                GetStatusSetUp = False
                Exit Function
            End If

            If bytSR0(3) = &H1 Then
                If ShowMessageWindow = True Then ShowMessage("Charge Pump Failure")
                GetStatusSetUp = False
                Exit Function
            End If

            If bytSR0(5) = &H1 Then
                If ShowMessageWindow = True Then ShowMessage("Open Coil X")
                GetStatusSetUp = False
                Exit Function
            End If

            If bytSR0(6) = &H1 Then
                If ShowMessageWindow = True Then ShowMessage("Open Coil Y")
                GetStatusSetUp = False
                Exit Function
            End If
        End If

        If rdb400.Checked = True Then
            bytSR1 = ReadSR1_400()
        Else
            bytSR1 = ReadSR1_500()
        End If
        If bytSR1(0) <> 0 Then
            ShowError(bytSR1(0), "EcuSim MkII Error!", True)
            GetStatusSetUp = False
            Exit Function
        End If

        ' Check if there are any malfunctions
        If bytSR1(2) = &H1 Or bytSR1(3) = &H1 Or bytSR1(4) = &H1 Or bytSR1(5) = &H1 Then
            If ShowMessageWindow = True Then ShowMessage("Over Current detected on X H-Bridge")
            GetStatusSetUp = False
            Exit Function
        End If

        If rdb400.Checked = True Then
            If bytSR1(6) = &H1 Then
                If ShowMessageWindow = True Then ShowMessage("Charge Pump Failure")
                GetStatusSetUp = False
                Exit Function
            End If

            If bytSR1(7) = &H1 Then
                If ShowMessageWindow = True Then ShowMessage("Short or Open Circuit Coil X")
                GetStatusSetUp = False
                Exit Function
            End If
        End If

        If rdb400.Checked = True Then
            bytSR2 = ReadSR2_400()
        Else
            bytSR2 = ReadSR2_500()
        End If
        If bytSR2(0) <> 0 Then
            ShowError(bytSR2(0), "EcuSim MkII Error!", True)
            GetStatusSetUp = False
            Exit Function
        End If

        ' Check if there are any malfunctions
        If bytSR2(2) = &H1 Or bytSR2(3) = &H1 Or bytSR2(4) = &H1 Or bytSR2(5) = &H1 Then
            If ShowMessageWindow = True Then ShowMessage("Over Current detected on Y H-Bridge")
            GetStatusSetUp = False
            Exit Function
        End If

        ' The thermal shutdown check applies to both families.
        If bytSR2(6) = &H1 Then
            If ShowMessageWindow = True Then ShowMessage("Thermal Shutdown")
            GetStatusSetUp = False
            Exit Function
        End If

        If blnTW = True Then
            If ShowMessageWindow = True Then ShowMessage("Thermal Warning")
            GetStatusSetUp = False
            Exit Function
        End If

        If rdb400.Checked = True Then
            If bytSR2(7) = &H1 Then
                If ShowMessageWindow = True Then ShowMessage("Short or Open Circuit Coil Y")
                GetStatusSetUp = False
                Exit Function
            End If
        End If

        GetStatusSetUp = True

    End Function

    ''' <summary>
    ''' Passes bytEnable (callers use 1 to enable, 0 to disable) as the first CR2 argument, reads
    ''' CR2 back and compares byte 2, returning False on any communication error. On a readback
    ''' mismatch, the 400 family only switches the help page and still returns True. The 500 family
    ''' warns, disconnects and returns False.
    ''' </summary>
    Private Function EnableMotor(ByVal bytEnable As Byte) As Boolean

        Dim bytError(5) As Byte
        Dim bytSR3() As Byte

        ' enable motor
        If rdb400.Checked = True Then
            bytError(0) = SetCR2_400(bytEnable, &H0, &H0, &H0, &H0)
        Else
            bytError(0) = SetCR2_500(bytEnable, &H0, &H0, &H0)
        End If
        If bytError(0) <> 0 Then
            wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\Setup_Error.htm")
            ShowError(bytError(0), "EcuSim MkII error!", True)
            EnableMotor = False
            Exit Function
        End If

        If rdb400.Checked = True Then
            bytSR3 = ReadCR2_400()
        Else
            bytSR3 = ReadCR2_500()
        End If
        If bytSR3(0) <> 0 Then
            wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\Setup_Error.htm")
            ShowError(bytSR3(0), "EcuSim MkII error!", True)
            EnableMotor = False
            Exit Function
        End If

        If bytSR3(2) <> bytEnable Then
            ' Motor is not enabled/disabled, go back
            wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\Setup_Error.htm")
            If rdb400.Checked = True Then
                '   no need to do any check
            Else
                MessageBox.Show("SPI communication failed. Please check if SPI cable is connected correctly and if motor driver is powered.", "SPI communication failed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Call DisconnectEcuSim()
                EnableMotor = False
                Exit Function
            End If
        End If

        EnableMotor = True

    End Function

    '   30624 Look-A-Like example - Set up and test
    Private Function Check_30624_Look_A_Like_SetUp() As Byte

        ' Uses the same connect, select and configure order as CheckSPISetUp, but on the CAN
        ' channel. No driver register is written or read back here, so the result is only 0 or 1.
        Dim bytError(3) As Byte

        ' Open COM channel, set CAN settings
        Me.Cursor = Cursors.WaitCursor
        bytError(0) = ConnectEcuSim(&H20) ' Do not check against wrong EcuSim version, wrong firmware version/modules are reported
        If bytError(0) <> 0 Then
            wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\Setup_Error.htm")
            ShowError(bytError(0), "EcuSim MkII Error!", True)
            Check_30624_Look_A_Like_SetUp = 1
            Exit Function
        End If

        bytError(0) = SelectChannel(Channel.CAN, ChannelMode.MASTER, Listener.NONE)
        If bytError(0) <> 0 Then
            wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\Setup_Error.htm")
            ShowError(bytError(0), "EcuSim MkII Error!", True)
            Check_30624_Look_A_Like_SetUp = 1
            Exit Function
        End If

        ' The 500 here matches mintCANBaudrate in the Ctrl bypass of btnStep5Next_Click.
        bytError(0) = CANConfig(500, 1, 5, 2, IDType.Standard, 0, &H3FF)
        If bytError(0) <> 0 Then
            wbbWelcomeHelp.Navigate(My.Application.Info.DirectoryPath & "\Help\Welcome\Setup_Error.htm")
            ShowError(bytError(0), "EcuSim MkII Error!", True)
            Check_30624_Look_A_Like_SetUp = 1
            Exit Function
        End If

        Check_30624_Look_A_Like_SetUp = 0
    End Function

    Private Sub ShowMessage(ByVal ErrorMessage As String)

        ' Used by GetStatusSetUp for driver fault flags, while communication errors go through
        ' ShowError.
        MessageBox.Show("Next problem occured during the set up test: " & ErrorMessage, "Set Up Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)

    End Sub

    ''' <summary>
    ''' If the file is missing, the defaults stay in place. Each line is compared whole and
    ''' case-sensitively against the keywords. Unknown lines are ignored, and a later TEST_CURRENT
    ''' line overrides an earlier one.
    ''' </summary>
    Private Sub SpecialSettings()
        '   function to get some settings that are only made for a super user

        Dim strInputString As String = ""
        Dim strSplitString(1) As String
        Dim SpecialSettingsFile As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & _
                        "\Contoso Devices\Stepper Motor Driver GUI\Settings_SuperUser.txt"

        ' Verify if file exists
        If My.Computer.FileSystem.FileExists(SpecialSettingsFile) = True Then
            Using Reader As New StreamReader(SpecialSettingsFile)

                Do While Reader.EndOfStream = False
                    strInputString = Reader.ReadLine()
                    ' The Case If(...) value equals the line itself whenever the line starts with
                    ' "TEST_CURRENT ", so such lines always match that case. Otherwise the case
                    ' value is "TEST CURRENT", whose split gives "TEST" and fails the name check.
                    Select Case strInputString
                        ' Get some settings that are only made for a super user
                        Case If(strInputString.StartsWith("TEST_CURRENT "), strInputString, "TEST CURRENT")
                            strSplitString = Split(strInputString, " ")
                            ' For example, "TEST_CURRENT 24" splits into two parts (UBound 1), and
                            ' Val gives 24 within 0..31, so intTestCurrent becomes 24.
                            ' "TEST_CURRENT 40" and "TEST_CURRENT 5 6" are ignored. Val returns 0
                            ' for a non-numeric part, so "TEST_CURRENT x" sets 0.
                            If UBound(strSplitString) = 1 Then
                                If strSplitString(0) = "TEST_CURRENT" And Val(strSplitString(1)) >= 0 And Val(strSplitString(1)) <= 31 Then
                                    intTestCurrent = Val(strSplitString(1))
                                End If
                            End If
                        ' This is the only code here that enables rdbMotorModule.
                        Case "MOTOR MODULE 500"
                            'Enable Motor Module 500
                            rdbMotorModule.Enabled = True
                        Case "EVK 400"
                            blnEVK400 = True
                        Case "EVK 500 CAN"
                            blnEVK500CAN = True
                        Case "OTP 400"
                            blnOTP400 = True
                    End Select
                Loop
            End Using
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when a "Version number:" line newer than this build comes before an
    ''' "Install Wizard location:" line holding an http or https link. The installer line ends the
    ''' scan. Any exception gives False, including a network failure, a non-numeric or dot-less
    ''' version, or the end of the stream, where ReadLine returns Nothing and StartsWith throws
    ''' before the Loop Until test.
    ''' </summary>
    Private Function CheckUpdate() As Boolean
        Dim dblMajor As Double
        Dim dblMinor As Double
        Dim strLine As String
        Dim strSplit() As String

        Try
            Using _WebClient As New System.Net.WebClient()
                Using _Stream As New IO.StreamReader(_WebClient.OpenRead(strUpdateFilePath))
                    Do
                        strLine = _Stream.ReadLine
                        If strLine.StartsWith("Version number:") = True Then
                            ' "Version number:" has 15 characters, so Substring(16) also drops the
                            ' following space. "Version number: 3.2" yields major 3 and minor 2.
                            strSplit = Split(strLine.Substring(16), ".")
                            dblMajor = strSplit(0)
                            dblMinor = strSplit(1)

                            ' With a published 3.2, builds 2.9 and 3.1 get True, while 3.2 and 4.0
                            ' get False. Only Major and Minor are compared.
                            If My.Application.Info.Version.Major < dblMajor Then
                                CheckUpdate = True
                            ElseIf My.Application.Info.Version.Major = dblMajor Then
                                If My.Application.Info.Version.Minor < dblMinor Then
                                    CheckUpdate = True
                                Else
                                    CheckUpdate = False
                                End If
                            Else
                                CheckUpdate = False
                            End If

                        ElseIf strLine.StartsWith("Install Wizard location:") = True Then
                            ' "Install Wizard location:" has 24 characters, so Substring(25) skips
                            ' the colon and one space.
                            strUpdateLink = strLine.Substring(25)
                            If IsWebLink(strUpdateLink) = False Then
                                strUpdateLink = Nothing
                                CheckUpdate = False
                            End If
                            Exit Do
                        End If
                    Loop Until strLine Is Nothing
                End Using
            End Using
        Catch ex As Exception
            CheckUpdate = False
        End Try
    End Function

    ''' <summary>
    ''' Accepts only absolute URIs with the http or https scheme. A relative path, an ftp link or a
    ''' malformed string returns False.
    ''' </summary>
    Private Function IsWebLink(ByVal strLink As String) As Boolean
        Dim uriLink As Uri = Nothing
        If Uri.TryCreate(strLink, UriKind.Absolute, uriLink) = False Then
            Return False
        End If
        Return uriLink.Scheme = Uri.UriSchemeHttp OrElse uriLink.Scheme = Uri.UriSchemeHttps
    End Function

End Class
