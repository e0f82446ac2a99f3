' Holds the settings window for stall-detection tests of a stepper motor driver: coil current,
' stepping mode, direction, PWM frequency, maximum speed and motor steps. On load it fills the
' coil-current list from one of the shared tables, chosen by the driver name selected on
' frmWelcome. It then sets default selections, which fires the change handlers. Speed is typed
' into one numeric box whose unit is switched by cmbVmax, and bytVmaxUnit remembers the unit of
' the value now in that box so SetVmaxRange can convert from it. Menu items open web pages only
' after a reachability check, and hovering over most controls loads a matching local help page
' into the embedded browser.
Imports System.IO
Imports AmisEcuSimMKIILib
Imports Stepper_Motor_Driver_GUI.modErrorTranslation
Imports Stepper_Motor_Driver_GUI.modParse


''' <summary>
''' The form reads frmWelcome.cmbStepperDriver both when loading and when choosing a web link, so
''' frmWelcome must still exist with an item selected for as long as this form is used.
''' </summary>
Public Class frmStall_Pro

    'Global variables
    'Defining the Coil Current Table for the range of Products for the AMIS-305xx
    Friend Shared intCurrentTable_51x() As String = {"15", "30", "45", "50", "55", "61", "67", "74", "82", _
                                               "91", "100", "110", "122", "135", "149", "164", "181", _
                                               "200", "221", "244", "269", "297", "328", "362", "400", _
                                               "441", "487", "538", "594", "656", "724", "800"}

    Friend Shared intCurrentTable_52x() As String = {"33", "64", "95", "104", "115", "126", "138", "153", "166", _
                                               "190", "205", "230", "250", "275", "300", "325", "365", _
                                               "400", "440", "485", "530", "585", "630", "750", "825", _
                                               "895", "975", "1065", "1155", "1245", "1365", "1480"}

    Friend Shared intCurrentTable_53x() As String = {"66", "135", "189", "200", "221", "244", "269", "297", "328", _
                                               "366", "400", "442", "488", "538", "594", "654", "735", _
                                               "800", "883", "975", "1077", "1189", "1255", "1485", "1625", _
                                               "1767", "1950", "2153", "2378", "2552", "2775", "3015"}
    'The current table shows the maximum motor current per phase (the peak current per phase)
    Friend Shared intCurrentTable_54x() As String = {"122", "230", "350", "370", "410", "455", "500", "550", "615", _
                                               "680", "750", "840", "916", "1010", "1110", "1205", "1390", _
                                               "1520", "1680", "1810", "2000", "2165", "2400", "2650", "2880", _
                                               "3090", "3325", "3570", "3825", "4090", "4370", "4750"}

    ''' <summary>
    ''' This table repeats its last value for the top positions, but the load loop stops after index
    ''' 25 for this model, so only the first 26 entries reach the list.
    ''' </summary>
    Private intCurrentTable_543() As String = {"122", "230", "350", "370", "410", "455", "500", "550", "615", _
                                               "680", "750", "840", "916", "1010", "1110", "1205", "1390", _
                                               "1520", "1680", "1810", "2000", "2165", "2400", "2650", "2880", _
                                               "3090", "3090", "3090", "3090", "3090", "3090", "3090"}

    ''' <summary>
    ''' Relative path of the help page now shown in wbbHelp. It stays Nothing until the first
    ''' ShowHelp call, and ShowHelp uses it to skip reloading the same page.
    ''' </summary>
    Private strCurrentHelpFile As String
    ''' <summary>
    ''' Unit of the value currently held in nudVmax: 0 is Hz, 1 is kHz, 2 is FS/s and 3 is RPM,
    ''' matching the cmbVmax indexes. It starts at 0 because the box first holds a Hz value.
    ''' </summary>
    Private bytVmaxUnit As Byte = 0
    ''' <summary>
    ''' Indexed by cmbSteppingMode.SelectedIndex, so that combo must not offer more than seven
    ''' items. Step frequency in Hz equals full steps per second times this factor; for example,
    ''' index 0 turns 100 FS/s into 3200 Hz.
    ''' </summary>
    Private intSteppingFactor() As Integer = {32, 16, 8, 4, 2, 2, 1}
    Private decNXTFrequency As Decimal

    ''' <summary>
    ''' Any close, including the Exit menu item, passes through this confirmation. Answering Yes
    ''' also closes frmWelcome, and answering No cancels the close and leaves both forms open.
    ''' </summary>
    Private Sub frmStall_Pro_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'Ask for confirmation and also close the welcome form
        If MessageBox.Show("Are you sure you want to exit?" & ControlChars.CrLf & _
                           "Choose No to cancel exit.", "Are you sure you want to exit?", MessageBoxButtons.YesNo, _
                           MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            frmWelcome.Close()
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub frmStall_Pro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The counter is a Byte and the loop runs it from 0 to 31, one pass per table entry.
        Dim Counter As Byte = 0

        Do
            ' The selected driver name picks the table. Names that share a case share the same
            ' current steps.
            Select Case frmWelcome.cmbStepperDriver.Items(frmWelcome.cmbStepperDriver.SelectedIndex)
                Case "AMIS-30511", "AMIS-30512"
                    cmbCoilCurrent.Items.Add(intCurrentTable_51x(Counter))

                Case "AMIS-30521", "AMIS-30522"
                    cmbCoilCurrent.Items.Add(intCurrentTable_52x(Counter))

                Case "AMIS-30531", "AMIS-30532"
                    cmbCoilCurrent.Items.Add(intCurrentTable_53x(Counter))

                Case "AMIS-30541", "AMIS-30542"
                    cmbCoilCurrent.Items.Add(intCurrentTable_54x(Counter))

                Case "AMIS-30543"
                    cmbCoilCurrent.Items.Add(intCurrentTable_543(Counter))
                    ' For this model the loop leaves after adding index 25, so the list holds 26
                    ' values instead of 32.
                    If Counter = 25 Then Exit Do

            End Select

            'Next step
            Counter = Counter + 1
        Loop While Counter <= 31
        ' Setting SelectedIndex fires SelectedIndexChanged when the value changes. The next three
        ' lines therefore run SetVmaxRange twice and SetStepsMotor once. With cmbVmax at 0 and
        ' bytVmaxUnit still 0, SetVmaxRange converts nothing and only sets the Hz range of 31 to
        ' 1000000.
        cmbCoilCurrent.SelectedIndex = 0

        cmbSteppingMode.SelectedIndex = 0
        cmbVmax.SelectedIndex = 0
        cmbSteps.SelectedIndex = 0
        ' This runs after SetStepsMotor has already inverted the designer value, so the box starts
        ' at 200 steps per revolution whatever that inversion produced.
        nudSteps.Value = 200

        ' Loads the welcome help page into the embedded browser and records it as the current
        ' page.
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Stall_Demo_Welcome.htm")
    End Sub

    ''' <summary>
    ''' Goes through FormClosing, so the user is still asked to confirm.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub MotherboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotherboardToolStripMenuItem.Click
        If Not (Me.OpenWebsite("https://www.chipmaker.example/PowerSolutions/evalBoard.do?id=AMIS305XXGEVK")) Then
            MessageBox.Show("Internet connection is needed to view the information. Make sure you are connected to the internet.", "No internet connection!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub DaughterboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DaughterboardToolStripMenuItem.Click
        ' Every branch that reaches the OpenWebsite call below assigns this variable first. The
        ' other branches leave the method early.
        Dim strWebSiteLink As String
        Select Case frmWelcome.cmbStepperDriver.Items(frmWelcome.cmbStepperDriver.SelectedIndex)
            Case "AMIS-30511", "AMIS-30512"
                strWebSiteLink = "https://www.chipmaker.example/PowerSolutions/vanityUrl.do?requri=/am305122r1dbgevb"

            Case "AMIS-30521"
                strWebSiteLink = "https://www.chipmaker.example/PowerSolutions/vanityUrl.do?requri=/am305212r1dbgevb"

            Case "AMIS-30522"
                strWebSiteLink = "https://www.chipmaker.example/PowerSolutions/vanityUrl.do?requri=/am305222r1dbgevb"

            Case "AMIS-30531", "AMIS-30532"
                strWebSiteLink = "https://www.chipmaker.example/PowerSolutions/vanityUrl.do?requri=/am305321r1dbgevb"

            Case "AMIS-30541", "AMIS-30542"
                strWebSiteLink = "https://www.chipmaker.example/PowerSolutions/vanityUrl.do?requri=/am305421r1dbgevb"

            Case "AMIS-30543"
                ' This model has no link, so a message is shown and no page is opened.
                MessageBox.Show("No information available at this moment.", "No info", MessageBoxButtons.OK, _
                                            MessageBoxIcon.Exclamation)
                Exit Sub

            ' A driver name matching no case exits silently, without a message.
            Case Else
                Exit Sub
        End Select

        If Not (Me.OpenWebsite(strWebSiteLink)) Then
            MessageBox.Show("Internet connection is needed to view the information. Make sure you are connected to the internet.", "No internet connection!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub OlimexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OlimexToolStripMenuItem.Click
        If Not (Me.OpenWebsite("https://www.olimex.com/dev/index.html")) Then
            MessageBox.Show("Internet connection is needed to view the information. Make sure you are connected to the internet.", "No internet connection!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub ContactInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactInformationToolStripMenuItem.Click
        If Not (Me.OpenWebsite("http://www.chipmaker.example/PowerSolutions/content.do?id=1017")) Then
            MessageBox.Show("Internet connection is needed to view the information. Make sure you are connected to the internet.", "No internet connection!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub WebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebsiteToolStripMenuItem.Click
        If Not (Me.OpenWebsite("http://www.chipmaker.example")) Then
            MessageBox.Show("Internet connection is needed to view the information. Make sure you are connected to the internet.", "No internet connection!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub ReleaseNotesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReleaseNotesToolStripMenuItem.Click
        Const CstrFileName As String = "\release notes.txt"
        'Open the file CstrFileName from hard disk
        Try
            ' The release notes file is looked up next to the running executable. The name
            ' constant begins with a backslash, so plain concatenation yields a valid path.
            If Not (My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & CstrFileName)) Then
                MessageBox.Show("Release Notes could not be found.", "Release Notes missing", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' Disabling the menu item stops the user from repeating a lookup that has already
                ' failed during this session.
                Me.ReleaseNotesToolStripMenuItem.Enabled = False
                Exit Sub
            End If
        Catch ex As Exception

            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure .NET Framework 2.0 is installed!", "ReleaseNotesToolStripMenuItem_Click Error")

            Exit Sub
        End Try

        Try
            ' Opens the text file with whatever program the system associates with it.
            Process.Start(My.Application.Info.DirectoryPath & CstrFileName)
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure Adobe Reader and .NET Framework 2.0 are installed!", _
                                          "ReleaseNotesToolStripMenuItem_Click Error")
        End Try
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Shown modelessly, so this form stays usable while the about box is open.
        frmAboutBox.Show()
    End Sub

    ''' <summary>
    ''' Returns True only if a request to the address receives a response. A malformed address makes
    ''' the Uri constructor throw before the Try, so the caller sees that exception. Any failure
    ''' inside the Try, including HTTP error statuses and lost connectivity, returns False.
    ''' </summary>
    Public Function IsWebPageAvailable(ByVal strWebPage As String) As Boolean
        Dim uriWeb As New Uri(strWebPage)
        Dim webRequest As System.Net.WebRequest
        Dim webResponse As System.Net.WebResponse

        webRequest = System.Net.WebRequest.Create(uriWeb)

        Try
            webResponse = webRequest.GetResponse()
            ' Closing the response releases the underlying connection. The request is only a
            ' probe, so the response body is never read.
            webResponse.Close()
            webRequest = Nothing

            Return True

        Catch ex As Exception
            webRequest = Nothing
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Shows a wait cursor during the blocking reachability probe and restores the arrow on every
    ''' return path. It returns True only when the page answered and Process.Start opened it in the
    ''' default browser. When it returns False, every caller shows its own no-connection message, so
    ''' an exception here produces both an error dialog and that message.
    ''' </summary>
    Public Function OpenWebsite(ByVal strLink As String) As Boolean
        Me.Cursor = Cursors.WaitCursor

        Try
            If (Me.IsWebPageAvailable(strLink)) Then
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

    ''' <summary>
    ''' A change of stepping mode alters the factor used by the FS/s and RPM conversions and limits,
    ''' so the speed range is recomputed.
    ''' </summary>
    Private Sub cmbSteppingMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSteppingMode.SelectedIndexChanged
        SetVmaxRange()
    End Sub

    Private Sub cmbVmax_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVmax.SelectedIndexChanged
        SetVmaxRange()
    End Sub

    ''' <summary>
    ''' Switches the steps box between steps per revolution and step angle.
    ''' </summary>
    Private Sub cmbSteps_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSteps.SelectedIndexChanged
        SetStepsMotor()
    End Sub

    ''' <summary>
    ''' Converts the value in nudVmax from the unit recorded in bytVmaxUnit into the unit now chosen
    ''' in cmbVmax, then sets that unit's limits. The limits are widened first to 0 through 1000000
    ''' because NumericUpDown throws when Value is set outside Minimum and Maximum, and a converted
    ''' value may lie outside the old range. When only the stepping mode changes, the unit stays the
    ''' same, no conversion runs, and only the limits are recalculated.
    ''' </summary>
    Private Sub SetVmaxRange()
        nudVmax.Minimum = 0
        nudVmax.Maximum = 1000000

        Select Case cmbVmax.SelectedIndex
            Case 0 'Hz
                lblVmax.Text = "Max Step Freq:"
                lblVmax.Left = lblPWMF.Right - lblVmax.Width
                Select Case bytVmaxUnit
                    Case 0 : 'Do Nothing, already right
                    Case 1 : nudVmax.Value = nudVmax.Value * 1000 'Khz to Hz
                    Case 2 : nudVmax.Value = nudVmax.Value * intSteppingFactor(cmbSteppingMode.SelectedIndex) 'FS/s to Hz
                    ' Steps per revolution come from nudSteps directly in steps mode, or as 360
                    ' divided by the angle in degree mode. Example: 30 RPM at 200 steps with
                    ' factor 32 gives 30 * 200 * 32 / 60 = 3200 Hz.
                    Case 3 : nudVmax.Value = nudVmax.Value * IIf(cmbSteps.SelectedIndex = 0, nudSteps.Value, 360 / nudSteps.Value) * intSteppingFactor(cmbSteppingMode.SelectedIndex) / 60 'RPM to Hz
                End Select
                ' 31 Hz to 1000000 Hz is the base step-frequency range. The kHz, FS/s and RPM
                ' limits are derived from these two numbers.
                nudVmax.Minimum = 31
                nudVmax.Maximum = 1000000
                bytVmaxUnit = 0 'Hz

            Case 1 'kHz
                lblVmax.Text = "Max Step Freq:"
                lblVmax.Left = lblPWMF.Right - lblVmax.Width
                Select Case bytVmaxUnit
                    Case 0 : nudVmax.Value = nudVmax.Value / 1000 'Hz to Khz
                    Case 1 : 'Do Nothing, already right
                    ' Example: 100 FS/s with factor 32 becomes 100 / 1000 * 32 = 3.2 kHz.
                    Case 2 : nudVmax.Value = (nudVmax.Value / 1000) * intSteppingFactor(cmbSteppingMode.SelectedIndex) 'FS/s to Khz
                    Case 3 : nudVmax.Value = nudVmax.Value * IIf(cmbSteps.SelectedIndex = 0, nudSteps.Value, 360 / nudSteps.Value) * intSteppingFactor(cmbSteppingMode.SelectedIndex) / 60000 'RPM to Khz
                End Select
                nudVmax.Minimum = 1
                nudVmax.Maximum = 1000
                bytVmaxUnit = 1 'Khz

            Case 2 'FS/s
                lblVmax.Text = "Max Velocity:"
                lblVmax.Left = lblPWMF.Right - lblVmax.Width
                Select Case bytVmaxUnit
                    ' Example: 3200 Hz with factor 32 becomes 100 FS/s.
                    Case 0 : nudVmax.Value = nudVmax.Value / intSteppingFactor(cmbSteppingMode.SelectedIndex) 'Hz to FS/S
                    Case 1 : nudVmax.Value = nudVmax.Value * 1000 / intSteppingFactor(cmbSteppingMode.SelectedIndex) 'Khz to FS/S
                    Case 2 : 'Do Nothing, already right
                    Case 3 : nudVmax.Value = nudVmax.Value * IIf(cmbSteps.SelectedIndex = 0, nudSteps.Value, 360 / nudSteps.Value) / 60 'RPM to FS/S
                End Select
                ' Dividing the Hz limits by the factor keeps the same frequency bounds. With
                ' factor 32 the range is 0.96875 to 31250 FS/s.
                nudVmax.Minimum = 31 / intSteppingFactor(cmbSteppingMode.SelectedIndex)
                nudVmax.Maximum = 1000000 / intSteppingFactor(cmbSteppingMode.SelectedIndex)
                bytVmaxUnit = 2 'FS/S

            Case 3 'RPM
                lblVmax.Text = "Max Speed:"
                lblVmax.Left = lblPWMF.Right - lblVmax.Width
                Select Case bytVmaxUnit
                    ' Example: 3200 Hz, factor 32 and 200 steps give 3200 * 60 / (32 * 200) = 30
                    ' RPM.
                    Case 0 : nudVmax.Value = nudVmax.Value * 60 / (intSteppingFactor(cmbSteppingMode.SelectedIndex) * IIf(cmbSteps.SelectedIndex = 0, nudSteps.Value, 360 / nudSteps.Value)) 'Hz to RPM
                    Case 1 : nudVmax.Value = nudVmax.Value * 60000 / (intSteppingFactor(cmbSteppingMode.SelectedIndex) * IIf(cmbSteps.SelectedIndex = 0, nudSteps.Value, 360 / nudSteps.Value)) 'Khz to RPM
                    Case 2 : nudVmax.Value = nudVmax.Value * 60 / IIf(cmbSteps.SelectedIndex = 0, nudSteps.Value, 360 / nudSteps.Value) 'FS/S to RPM
                    Case 3 : 'Do Nothing, already right
                End Select
                ' 1860 is 31 Hz times 60, and 60000000 is 1000000 Hz times 60. With factor 32 and
                ' 200 steps, the range is 0.290625 to 9375 RPM.
                nudVmax.Minimum = 1860 / (intSteppingFactor(cmbSteppingMode.SelectedIndex) * IIf(cmbSteps.SelectedIndex = 0, nudSteps.Value, 360 / nudSteps.Value)) 'Compute min speed from PWM freq
                nudVmax.Maximum = 60000000 / (intSteppingFactor(cmbSteppingMode.SelectedIndex) * IIf(cmbSteps.SelectedIndex = 0, nudSteps.Value, 360 / nudSteps.Value)) 'Compute max speed from PWM freq
                bytVmaxUnit = 3 'RPM
        End Select
    End Sub

    ''' <summary>
    ''' Always replaces the value with 360 divided by itself, which converts both ways: 200 steps
    ''' gives 1.8 degrees, and 1.8 degrees gives 200 steps. This works only because the combo has
    ''' two items, so each change of index switches the mode. The limits are widened first so the
    ''' converted value can be assigned before the mode's own range applies.
    ''' </summary>
    Private Sub SetStepsMotor()
        nudSteps.Minimum = 0
        nudSteps.Maximum = 36000

        Select Case cmbSteps.SelectedIndex
            Case 0 'fs/r
                lblSteps.Text = "Steps:"
                lblSteps.Left = lblVmax.Right - lblSteps.Width
                nudSteps.Value = 360 / nudSteps.Value
                nudSteps.DecimalPlaces = 0
                nudSteps.Minimum = 1
                nudSteps.Maximum = 600

            Case 1 'degree
                lblSteps.Text = "Step Angle:"
                lblSteps.Left = lblVmax.Right - lblSteps.Width
                nudSteps.Value = 360 / nudSteps.Value
                nudSteps.DecimalPlaces = 2
                nudSteps.Minimum = 0.01D
                nudSteps.Maximum = 360
        End Select
    End Sub

    ''' <summary>
    ''' Turns the speed setting into a step frequency in Hz with the same formulas as SetVmaxRange.
    ''' It then searches downward from the current sample count for the largest count that still
    ''' leaves a positive sample interval, and writes the resulting interval and count back to the
    ''' numeric boxes.
    ''' </summary>
    Private Sub SampleCount()
        Dim decFreq As Decimal
        ' The value in nudVmax is read in the unit chosen in cmbVmax, which SetVmaxRange keeps in
        ' step with bytVmaxUnit.
        Select Case cmbVmax.SelectedIndex
            Case 0  'Hz
                decFreq = nudVmax.Value
            Case 1  'kHz
                decFreq = (nudVmax.Value * 1000)
            Case 2  'FS/s
                decFreq = nudVmax.Value * intSteppingFactor(cmbSteppingMode.SelectedIndex)
            Case 3  'RPM
                decFreq = (nudVmax.Value * intSteppingFactor(cmbSteppingMode.SelectedIndex) * IIf(cmbSteps.SelectedIndex = 0, nudSteps.Value, 360 / nudSteps.Value)) / 60
        End Select

        ' The search starts from the count the user entered, so the result is never above it.
        Dim intSampleCount As Integer = Convert.ToInt32(nudADCSMPCNT.Value)
        Dim intTemp As Integer

        ' The sample count is lowered until the interval comes out positive. The loop ends with
        ' intSampleCount at 0 when no interval fits.
        While (intSampleCount > 0)
            ' 1000000 / decFreq is the step period in µs. Example: 1000 Hz gives 1000 µs.
            ' Subtracting an update delay of 50 and a transient delay of 150 leaves 800, and
            ' dividing by a sample count of 1 gives 800 µs.
            intTemp = Convert.ToInt32(Math.Floor((1000000 / decFreq - nudADCSUDLY.Value - nudADCTRDLY.Value) / intSampleCount))
            If (intTemp > 0) Then
                Exit While
            End If
            intSampleCount -= 1
        End While

        ' A count of zero means that even a single sample leaves no positive interval, so the
        ' boxes keep their old values and only an error is shown.
        If (intSampleCount = 0) Then
            MessageBox.Show("Coil Current Zero Crossing is too short for stall detection!" & ControlChars.CrLf & _
            "Lower speed, decrease stepping mode or adjust BEMF sample parameters!", _
            "Stall Detection not possibe!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            If (intTemp > 16000) Then
                'Sample interval above the maximum
            End If
            ' intTemp still holds the interval computed for the count at which the loop stopped.
            nudADCSMPDLY.Value = intTemp
            nudADCSMPCNT.Value = intSampleCount
        End If

    End Sub

    ''' <summary>
    ''' Several labels and inputs for the same setting share one help page. Hovering over any of
    ''' them calls ShowHelp with that page, and repeated calls for the same page do nothing.
    ''' </summary>
    Private Sub cmbCoilCurrent_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCoilCurrent.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Coil_Current.htm")
    End Sub

    Private Sub lblCoilCurrent_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCoilCurrent.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Coil_Current.htm")
    End Sub

    Private Sub lblCoilCurrentUnit_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCoilCurrentUnit.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Coil_Current.htm")
    End Sub

    Private Sub lblSteppingMode_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSteppingMode.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Stepping_Mode.htm")
    End Sub

    Private Sub cmbSteppingMode_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSteppingMode.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Stepping_Mode.htm")
    End Sub

    Private Sub lblDir_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDir.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Direction.htm")
    End Sub

    Private Sub rdbDir0_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbDir0.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Direction.htm")
    End Sub

    Private Sub rdbDir1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbDir1.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Direction.htm")
    End Sub

    Private Sub lblPWMF_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPWMF.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\PWMF.htm")
    End Sub

    Private Sub rdbPWMFDouble_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbPWMFDouble.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\PWMF.htm")
    End Sub

    Private Sub rdbPWMFSingle_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbPWMFSingle.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\PWMF.htm")
    End Sub

    Private Sub lblVmax_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVmax.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Rotation_Speed.htm")
    End Sub

    Private Sub cmbVmax_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVmax.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Rotation_Speed.htm")
    End Sub

    Private Sub nudVmax_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudVmax.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Rotation_Speed.htm")
    End Sub

    Private Sub cmbSteps_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSteps.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Motor_Steps.htm")
    End Sub

    Private Sub lblSteps_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSteps.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Motor_Steps.htm")
    End Sub

    Private Sub nudSteps_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudSteps.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Motor_Steps.htm")
    End Sub

    Private Sub lblInom_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInom.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Nominal_Current.htm")
    End Sub

    Private Sub lblInomUnit_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInomUnit.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Nominal_Current.htm")
    End Sub

    Private Sub nudInom_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudInom.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Nominal_Current.htm")
    End Sub

    Private Sub lblTnom_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTnom.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Nominal_Torque.htm")
    End Sub

    Private Sub lblTnomUnit_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTnomUnit.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Nominal_Torque.htm")
    End Sub

    Private Sub nudTnom_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudTnom.MouseEnter
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\Stall_Pro\Nominal_Torque.htm")
    End Sub

    ''' <summary>
    ''' Navigates only when the requested page differs from the one recorded. On the first call the
    ''' recorded path is Nothing, which compares as unequal to any path, so the page loads. The
    ''' relative path starts with a backslash and is appended to the application directory.
    ''' </summary>
    Private Sub ShowHelp(ByVal strHelpFile As String)
        If Not (String.Compare(strCurrentHelpFile, strHelpFile) = 0) Then
            wbbHelp.Navigate(My.Application.Info.DirectoryPath & strHelpFile)
            ' Update forces an immediate repaint of the browser control after the navigation is
            ' started.
            wbbHelp.Update()
            strCurrentHelpFile = strHelpFile
        End If
    End Sub

End Class
