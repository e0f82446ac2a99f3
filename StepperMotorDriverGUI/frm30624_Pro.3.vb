' Handles the menu, tab, combo box and button events of the frm30624_Pro form. Datasheet and
' feature-sheet menu items first probe a web copy with IsWebPageAvailable and open it through the
' shell. If that fails they fall back to a file under the application's Documentation folder, and
' they disable themselves when that file is missing; schematic and picture items go straight to
' the local file. Paired combo boxes keep a readable list and a hex list on the same index.
' btnSetMotorParamEx_Click passes those indexes as byte codes to SetMotorParamEx and, on success,
' writes each chosen value to the history.
Option Explicit On
#Region "New GUI Code"
Partial Public Class frm30624_Pro
    Inherits System.Windows.Forms.Form
    Implements Interfaces.IHost

    ''' <summary>
    ''' Works in three stages, each in its own Try: open the web copy if a request for it succeeds,
    ''' otherwise check that the local datasheet exists, and only then open it. An exception in
    ''' either of the first two stages is shown through modErrorTranslation.ShowError and ends the
    ''' handler. So an exception from the web stage, such as from Process.Start on the URL or from a
    ''' URL that System.Uri rejects, means the local copy is never tried.
    ''' </summary>
    Private Sub ALMEVO30521_DS_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AMIS30521_DS_ToolStripMenuItem.Click
        Dim URL As String = "http://www.vendor.example/pdf/motor_controllers/almevo30521_ds.pdf"
        'First try loading from website
        Try
            ' IsWebPageAvailable runs on the UI thread and waits for the server, so the form stops
            ' responding until the request completes or the default WebRequest timeout of 100
            ' seconds runs out.
            If IsWebPageAvailable(URL) = True Then
                ' Process.Start with a URL hands it to the shell, which opens it in the default
                ' browser; Exit Sub then skips the local fallback.
                Process.Start(URL)
                Exit Sub
            End If
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure .NET Framework 2.0 is installed!", "ALMEVO30521_DS_ToolStripMenuItem_Click Error")

            Exit Sub
        End Try
        'Only try on local machine if cannot get via internet connection
        Try
            ' The path is built from the executable's folder, so the Documentation tree must be
            ' deployed beside the program; the same path is rebuilt for Process.Start below, and
            ' both strings must stay identical.
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\Documentation\Datasheets\ALMEVO-30521_DS.pdf") = False Then
                Windows.Forms.MessageBox.Show("ALMEVO-30521 datasheet could not be found.", "Document missing", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Disabling the item blocks further clicks after the first failed lookup, so a
                ' file copied in later is not picked up while the item stays disabled.
                Me.AMIS30521_DS_ToolStripMenuItem.Enabled = False

                Exit Sub
            End If
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure .NET Framework 2.0 is installed!", "ALMEVO30521_DS_ToolStripMenuItem_Click Error")

            Exit Sub
        End Try
        'Attempt to open the datasheet
        Try
            ' Opening a PDF by path relies on the shell's file association; with no associated
            ' viewer Process.Start throws and the Catch reports it.
            Process.Start(My.Application.Info.DirectoryPath & "\Documentation\Datasheets\ALMEVO-30521_DS.pdf")
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure Adobe Reader and .NET Framework 2.0 are installed!", "ALMEVO30521_DS_ToolStripMenuItem_Click Error")

        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Same web-then-local sequence as the 30521 datasheet handler, using the 30522 URL and local
    ''' file.
    ''' </summary>
    Private Sub ALMEVO30522_DS_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AMIS30522_DS_ToolStripMenuItem.Click
        Dim URL As String = "http://www.vendor.example/pdf/motor_controllers/almevo30522_ds.pdf"

        'First try loading from website
        Try
            If IsWebPageAvailable(URL) = True Then
                Process.Start(URL)
                Exit Sub
            End If
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure .NET Framework 2.0 is installed!", "ALMEVO30521_DS_ToolStripMenuItem_Click Error")

            Exit Sub
        End Try
        'Only try on local machine if cannot get via internet connection
        Try
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\Documentation\Datasheets\ALMEVO-30522_DS.pdf") = False Then
                Windows.Forms.MessageBox.Show("ALMEVO-30522 datasheet could not be found.", "Document missing", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.AMIS30522_DS_ToolStripMenuItem.Enabled = False

                Exit Sub
            End If
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure .NET Framework 2.0 is installed!", "ALMEVO30522_DS_ToolStripMenuItem_Click Error")

            Exit Sub
        End Try
        'Attempt to open the datasheet
        Try
            Process.Start(My.Application.Info.DirectoryPath & "\Documentation\Datasheets\ALMEVO-30522_DS.pdf")
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure Adobe Reader and .NET Framework 2.0 are installed!", "ALMEVO30522_DS_ToolStripMenuItem_Click Error")

        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Same web-then-local sequence as the datasheet handlers, but the local file is looked for in
    ''' Feature_Sheets instead of Datasheets.
    ''' </summary>
    Private Sub ALMEVO30521_FS_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AMIS30521_FS_ToolStripMenuItem.Click
        Dim URL As String = "http://www.vendor.example/pdf/motor_controllers/almevo30521_fs.pdf"
        'First try loading from website
        Try
            If IsWebPageAvailable(URL) = True Then
                Process.Start(URL)
                Exit Sub
            End If
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure .NET Framework 2.0 is installed!", "ALMEVO30521_DS_ToolStripMenuItem_Click Error")

            Exit Sub
        End Try
        'Only try on local machine if cannot get via internet connection
        Try
            ' The existence check and the Process.Start below must name the same Feature_Sheets
            ' path, or a found file would still fail to open.
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\Documentation\Feature_Sheets\ALMEVO-30521_FS.pdf") = False Then
                Windows.Forms.MessageBox.Show("ALMEVO-30521 feature sheet could not be found.", "Document missing", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.AMIS30521_FS_ToolStripMenuItem.Enabled = False

                Exit Sub
            End If
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure .NET Framework 2.0 is installed!", "ALMEVO30521_FS_ToolStripMenuItem_Click Error")

            Exit Sub
        End Try
        'Attempt to open the feature sheet
        Try
            Process.Start(My.Application.Info.DirectoryPath & "\Documentation\Feature_Sheets\ALMEVO-30521_FS.pdf")
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure Adobe Reader and .NET Framework 2.0 are installed!", "ALMEVO30521_FS_ToolStripMenuItem_Click Error")

        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Same web-then-local sequence as the 30521 feature-sheet handler, using the 30522 URL and
    ''' local file.
    ''' </summary>
    Private Sub ALMEVO30522_FS_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AMIS30522_FS_ToolStripMenuItem.Click
        Dim URL As String = "http://www.vendor.example/pdf/motor_controllers/almevo30522_fs.pdf"
        'First try loading from website
        Try
            If IsWebPageAvailable(URL) = True Then
                Process.Start(URL)
                Exit Sub
            End If
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure .NET Framework 2.0 is installed!", "ALMEVO30521_DS_ToolStripMenuItem_Click Error")

            Exit Sub
        End Try
        'Only try on local machine if cannot get via internet connection
        Try
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\Documentation\Feature_Sheets\ALMEVO-30522_FS.pdf") = False Then
                Windows.Forms.MessageBox.Show("ALMEVO-30522 feature sheet could not be found.", "Document missing", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.AMIS30522_FS_ToolStripMenuItem.Enabled = False

                Exit Sub
            End If
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure .NET Framework 2.0 is installed!", "ALMEVO30522_FS_ToolStripMenuItem_Click Error")

            Exit Sub
        End Try
        'Attempt to open the feature sheet
        Try
            Process.Start(My.Application.Info.DirectoryPath & "\Documentation\Feature_Sheets\ALMEVO-30522_FS.pdf")
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure Adobe Reader and .NET Framework 2.0 are installed!", "ALMEVO30522_FS_ToolStripMenuItem_Click Error")

        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the datasheet and feature-sheet handlers, this one has no web stage: it only checks
    ''' for the schematic in the Schematics folder and opens it.
    ''' </summary>
    Private Sub ALMEVO3052xMotherboard_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AMIS3052xMotherboard_ToolStripMenuItem.Click
        Try
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\Documentation\Schematics\0000-000-12873-Schematic.pdf") = False Then
                Windows.Forms.MessageBox.Show("ALMEVO-3052x Motherboard schematic could not be found.", "Document missing", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.AMIS3052xMotherboard_ToolStripMenuItem.Enabled = False

                Exit Sub
            End If
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure .NET Framework 2.0 is installed!", "ALMEVO3052xMotherboard_ToolStripMenuItem_Click Error")

            Exit Sub
        End Try
        'Attempt to open the schematic document
        Try
            Process.Start(My.Application.Info.DirectoryPath & "\Documentation\Schematics\0000-000-12873-Schematic.pdf")
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure Adobe Reader and .NET Framework 2.0 are installed!", "ALMEVO3052xMotherboard_ToolStripMenuItem_Click Error")

        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Same local-only check and open as the motherboard handler, for the daughterboard schematic
    ''' file.
    ''' </summary>
    Private Sub ALMEVO3052xDaughterboard_ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AMIS3052xDaughterboard_ToolStripMenuItem.Click
        Try
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\Documentation\Schematics\0000-000-14131-Schematic.pdf") = False Then
                Windows.Forms.MessageBox.Show("ALMEVO-3052x Daughterboard schematic could not be found.", "Document missing", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.AMIS3052xDaughterboard_ToolStripMenuItem.Enabled = False

                Exit Sub
            End If
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure .NET Framework 2.0 is installed!", "ALMEVO3052xDaughterboard_ToolStripMenuItem_Click Error")

            Exit Sub
        End Try
        'Attempt to open the schematic document
        Try
            Process.Start(My.Application.Info.DirectoryPath & "\Documentation\Schematics\0000-000-14131-Schematic.pdf")
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure Adobe Reader and .NET Framework 2.0 are installed!", "ALMEVO3052xDaughterboard_ToolStripMenuItem_Click Error")

        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Local-only like the schematic handlers; the .jpg opens in whatever program the shell
    ''' associates with that extension.
    ''' </summary>
    Private Sub ALMEVO3052x_Pic_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AMIS3052x_Pic_ToolStripMenuItem.Click
        Try
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\Documentation\Pictures\30521.jpg") = False Then
                Windows.Forms.MessageBox.Show("ALMEVO-3052x picture could not be found.", "Picture missing", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.AMIS3052x_Pic_ToolStripMenuItem.Enabled = False

                Exit Sub
            End If
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure .NET Framework 2.0 is installed!", "ALMEVO3052x_Pic_ToolStripMenuItem_Click Error")

            Exit Sub
        End Try
        'Attempt to open the ALMEVO-3052x picture
        Try
            Process.Start(My.Application.Info.DirectoryPath & "\Documentation\Pictures\30521.jpg")
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure Adobe Reader and .NET Framework 2.0 are installed!", "ALMEVO3052x_Pic_ToolStripMenuItem_Click Error")

        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Reports whether a request to the address gets a response at all. GetResponse throws for
    ''' failures such as an unreachable host, and for HTTP a non-success status such as 404 also
    ''' arrives as a WebException, so both cases return False. The Uri and request are built before
    ''' the Try, so a malformed or unsupported address raises an exception to the caller instead of
    ''' returning False.
    ''' </summary>
    Public Function IsWebPageAvailable(ByVal strWebPage As String) As Boolean
        Dim pageUri As System.Uri = New System.Uri(strWebPage)
        Dim request As Net.WebRequest = Net.WebRequest.Create(pageUri)
        Dim response As Net.WebResponse

        Try
            response = request.GetResponse()
            ' Closing the response releases the connection; only whether a response arrived
            ' matters, and the body is never read.
            response.Close()
            request = Nothing
            Return True
        Catch ex As Exception
            ' Any exception from GetResponse, including a timeout, becomes False, which lets the
            ' datasheet handlers fall back to the local copy.
            request = Nothing
            Return False
        End Try
    End Function

    ''' <summary>
    ''' frmSetSpeed is used through its default instance, and its caption and labels are set before
    ''' every ShowDialog, so the shared dialog always shows the SPI wording when opened from here.
    ''' ShowDialog(Me) makes this form the owner and blocks until the dialog closes.
    ''' </summary>
    Private Sub SetSPISpeedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetSPISpeedToolStripMenuItem.Click
        'Show form dialog to set speed
        frmSetSpeed.Text = "Set SPI Speed"
        frmSetSpeed.lblSpeed.Text = "SPI Speed:"
        frmSetSpeed.lblSpeedUnit.Text = "[kbps]"

        frmSetSpeed.ShowDialog(Me)
    End Sub


    ''' <summary>
    ''' The four refresh-rate items act as a radio group: each handler sets tmrRefresh.Interval in
    ''' milliseconds (RT1 1000 = 1 s, RT2 2 s, RT3 5 s, RT4 10 s) and checks only its own item.
    ''' Adding a fifth item therefore means updating every handler's list of Checked assignments.
    ''' </summary>
    Private Sub RT1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RT1ToolStripMenuItem.Click
        Me.tmrRefresh.Interval = 1000
        Me.RT1ToolStripMenuItem.Checked = True
        Me.RT2ToolStripMenuItem.Checked = False
        Me.RT3ToolStripMenuItem.Checked = False
        Me.RT4ToolStripMenuItem.Checked = False
    End Sub

    Private Sub RT2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RT2ToolStripMenuItem.Click
        Me.tmrRefresh.Interval = 2000
        Me.RT1ToolStripMenuItem.Checked = False
        Me.RT2ToolStripMenuItem.Checked = True
        Me.RT3ToolStripMenuItem.Checked = False
        Me.RT4ToolStripMenuItem.Checked = False
    End Sub

    Private Sub RT3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RT3ToolStripMenuItem.Click
        Me.tmrRefresh.Interval = 5000
        Me.RT1ToolStripMenuItem.Checked = False
        Me.RT2ToolStripMenuItem.Checked = False
        Me.RT3ToolStripMenuItem.Checked = True
        Me.RT4ToolStripMenuItem.Checked = False
    End Sub

    Private Sub RT4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RT4ToolStripMenuItem.Click
        Me.tmrRefresh.Interval = 10000
        Me.RT1ToolStripMenuItem.Checked = False
        Me.RT2ToolStripMenuItem.Checked = False
        Me.RT3ToolStripMenuItem.Checked = False
        Me.RT4ToolStripMenuItem.Checked = True
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        'Show default help page
        Me.ShowHelp("\Help\SPI_Pro\Welcome.mht")
    End Sub

    Private Sub HowDoIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowDoIToolStripMenuItem.Click
        'Show help page
        Me.ShowHelp("\Help\SPI_Pro\How_Do_I\How_Do_I.mht")
    End Sub

    Private Sub FAQToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FAQToolStripMenuItem.Click
        'Show help page
        Me.ShowHelp("\Help\SPI_Pro\FAQ\FAQ.mht")
    End Sub

    ''' <summary>
    ''' The log file is opened from the user's documents folder, where LogSystemInfo writes it (see
    ''' modControl.ShowSystemInfo).
    ''' </summary>
    Private Sub SystemInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemInfoToolStripMenuItem.Click
        ShowSystemInfo()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Show is modeless and uses the default instance, so the About box and this form stay
        ' usable at the same time.
        frmAboutBox.Show()
    End Sub

    ''' <summary>
    ''' Menu enabling is keyed on the selected tab's caption text, so renaming a tab sends it to the
    ''' Else branch with Open, Save and Print all disabled. History and Scripting allow all three;
    ''' Master allows Open and Save but not Print. The handler runs on the control's Click, not on a
    ''' selection change, so the state updates when the tab control is clicked.
    ''' </summary>
    Private Sub tbcSPI_Pro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbc30624_Pro.Click
        If Me.tbc30624_Pro.SelectedTab.Text = "History" Or _
            Me.tbc30624_Pro.SelectedTab.Text = "Scripting" Then
            Me.OpenToolStripMenuItem.Enabled = True
            Me.SaveToolStripMenuItem.Enabled = True
            Me.PrintToolStripMenuItem.Enabled = True
        ElseIf Me.tbc30624_Pro.SelectedTab.Text = "Master" Then
            Me.OpenToolStripMenuItem.Enabled = True
            Me.SaveToolStripMenuItem.Enabled = True
            Me.PrintToolStripMenuItem.Enabled = False
        Else
            Me.OpenToolStripMenuItem.Enabled = False
            Me.SaveToolStripMenuItem.Enabled = False
            Me.PrintToolStripMenuItem.Enabled = False
        End If
    End Sub

#Region "ComboBox SelectedIndexChanged Events (for Macros)"

    ''' <summary>
    ''' Each option appears in two combo boxes, a readable value and its hex code, whose lists must
    ''' be the same length and in the same order; each handler copies its index to the partner.
    ''' Setting the partner fires its own handler, which writes back the same index. Because
    ''' ComboBox raises SelectedIndexChanged only when the index actually changes, the exchange
    ''' stops after one round trip.
    ''' </summary>
    Private Sub cmbHoldCurrent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHoldCurrent.SelectedIndexChanged
        Me.cmbHoldCurrentHex.SelectedIndex = Me.cmbHoldCurrent.SelectedIndex
    End Sub

    Private Sub cmbHoldCurrentHex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHoldCurrentHex.SelectedIndexChanged
        Me.cmbHoldCurrent.SelectedIndex = Me.cmbHoldCurrentHex.SelectedIndex
    End Sub

    Private Sub cmbRunCurrentHex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRunCurrentHex.SelectedIndexChanged
        Me.cmbRunCurrent.SelectedIndex = Me.cmbRunCurrentHex.SelectedIndex
    End Sub

    Private Sub cmbRunCurrent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRunCurrent.SelectedIndexChanged
        Me.cmbRunCurrentHex.SelectedIndex = Me.cmbRunCurrent.SelectedIndex
    End Sub

    Private Sub cmbVmin_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVmin.SelectedIndexChanged
        Me.cmbVminHex.SelectedIndex = Me.cmbVmin.SelectedIndex
    End Sub

    Private Sub cmbVminHex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVminHex.SelectedIndexChanged
        Me.cmbVmin.SelectedIndex = Me.cmbVminHex.SelectedIndex
    End Sub

    Private Sub cmbVmax_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVmax.SelectedIndexChanged
        Me.cmbVmaxHex.SelectedIndex = Me.cmbVmax.SelectedIndex
    End Sub

    Private Sub cmbVmaxHex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVmaxHex.SelectedIndexChanged
        Me.cmbVmax.SelectedIndex = Me.cmbVmaxHex.SelectedIndex
    End Sub

    Private Sub cmbAcc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAcc.SelectedIndexChanged
        Me.cmbAccHex.SelectedIndex = Me.cmbAcc.SelectedIndex
    End Sub

    Private Sub cmbAccHex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAccHex.SelectedIndexChanged
        Me.cmbAcc.SelectedIndex = Me.cmbAccHex.SelectedIndex
    End Sub

    Private Sub cmbStepMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStepMode.SelectedIndexChanged
        Me.cmbStepModeHex.SelectedIndex = Me.cmbStepMode.SelectedIndex
    End Sub

    Private Sub cmbStepModeHex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStepModeHex.SelectedIndexChanged
        Me.cmbStepMode.SelectedIndex = Me.cmbStepModeHex.SelectedIndex
    End Sub

    Private Sub cmbPWMF_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPWMF.SelectedIndexChanged
        Me.cmbPWMFHex.SelectedIndex = Me.cmbPWMF.SelectedIndex
    End Sub

    Private Sub cmbPWMFHex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPWMFHex.SelectedIndexChanged
        Me.cmbPWMF.SelectedIndex = Me.cmbPWMFHex.SelectedIndex
    End Sub

    Private Sub cmbPWMJ_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPWMJ.SelectedIndexChanged
        Me.cmbPWMJHex.SelectedIndex = Me.cmbPWMJ.SelectedIndex
    End Sub

    Private Sub cmbPWMJHex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPWMJHex.SelectedIndexChanged
        Me.cmbPWMJ.SelectedIndex = Me.cmbPWMJHex.SelectedIndex
    End Sub

    Private Sub cmbEMC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEMC.SelectedIndexChanged
        Me.cmbEMCHex.SelectedIndex = Me.cmbEMC.SelectedIndex
    End Sub

    Private Sub cmbEMCHex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEMCHex.SelectedIndexChanged
        Me.cmbEMC.SelectedIndex = Me.cmbEMCHex.SelectedIndex
    End Sub

#End Region

    ''' <summary>
    ''' Each combo box index is passed directly as the parameter's code, so list position i must
    ''' match code i; for example, selecting the third hold-current entry (index 2) sends 2. CByte
    ''' accepts only 0 to 255, so a box with no selection (index -1) raises an OverflowException
    ''' before SetMotorParamEx is called. The argument order (run current before hold current) must
    ''' follow SetMotorParamEx's signature, not the order of the history lines.
    ''' </summary>
    Private Sub btnSetMotorParamEx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetMotorParamEx.Click
        'Set motor parameters for Extended Mode spinning type
        Dim Result As Byte = SetMotorParamEx( _
                    CByte(Me.cmbRunCurrent.SelectedIndex), _
                    CByte(Me.cmbHoldCurrent.SelectedIndex), _
                    CByte(Me.cmbPWMF.SelectedIndex), _
                    CByte(Me.cmbPWMJ.SelectedIndex), _
                    CByte(Me.cmbEMC.SelectedIndex), _
                    CByte(Me.cmbVmin.SelectedIndex), _
                    CByte(Me.cmbVmax.SelectedIndex), _
                    CByte(Me.cmbAcc.SelectedIndex), _
                    CByte(Me.cmbStepMode.SelectedIndex))

        ' When ShowError returns True for the byte result, the user is sent to the setup-error
        ' help page and nothing is logged. Otherwise the history gets a heading, one tab-indented
        ' line per parameter with its value, unit and hex code, and a closing separator.
        If ShowError(Result, "btnSetMotorParamEx_Click Error", True) Then
            Me.ShowHelp("\Help\Welcome\Set_Up_Error.mht")
        Else
            Me.AddHistory("Set Motor Parameters Extended.", False)
            ' SelectedItem.ToString supplies the displayed text of both boxes, so the logged hex
            ' code is exactly the entry kept in step by the paired SelectedIndexChanged handlers.
            Me.AddHistory(vbTab & "Hold Current: " & Me.cmbHoldCurrent.SelectedItem.ToString & "mA (" & Me.cmbHoldCurrentHex.SelectedItem.ToString & ")", False)
            Me.AddHistory(vbTab & "Run Current: " & Me.cmbRunCurrent.SelectedItem.ToString & "mA (" & Me.cmbRunCurrentHex.SelectedItem.ToString & ")", False)
            Me.AddHistory(vbTab & "Minimum Velocity: " & Me.cmbVmin.SelectedItem.ToString & " (" & Me.cmbVminHex.SelectedItem.ToString & ")", False)
            Me.AddHistory(vbTab & "Maximum Velocity: " & Me.cmbVmax.SelectedItem.ToString & " (" & Me.cmbVmaxHex.SelectedItem.ToString & ")", False)
            Me.AddHistory(vbTab & "Acceleration: " & Me.cmbAcc.SelectedItem.ToString & " (" & Me.cmbAccHex.SelectedItem.ToString & ")", False)
            Me.AddHistory(vbTab & "Stepmode: " & Me.cmbStepMode.SelectedItem.ToString & " (" & Me.cmbStepModeHex.SelectedItem.ToString & ")", False)
            Me.AddHistory(vbTab & "PWM Frequency: " & Me.cmbPWMF.SelectedItem.ToString & "kHz (" & Me.cmbPWMFHex.SelectedItem.ToString & ")", False)
            Me.AddHistory(vbTab & "PWM Jitter: " & Me.cmbPWMJ.SelectedItem.ToString & " (" & Me.cmbPWMJHex.SelectedItem.ToString & ")", False)
            Me.AddHistory(vbTab & "EMC Slope: " & Me.cmbEMC.SelectedItem.ToString & "V/us (" & Me.cmbEMCHex.SelectedItem.ToString & ")", False)
            ' HistorySeperator is given the '/' character and 84, closing this block of entries
            ' after all nine parameter lines.
            Me.HistorySeperator("/"c, 84)
        End If
    End Sub

#Region "Links"
    Private Sub lnkSetMotorParamExHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSetMotorParamExHelp.LinkClicked
        ' Opens the Set_CR0 page under Help\SPI_Pro, in the same path style as the help menu
        ' items.
        Me.ShowHelp("\Help\SPI_Pro\Set_CR0.mht")
    End Sub
#End Region

End Class
#End Region
