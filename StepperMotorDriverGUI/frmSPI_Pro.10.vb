Partial Public Class frmSPI_Pro
    Inherits System.Windows.Forms.Form
    Implements Interfaces.IHost

    ''' <summary>
    ''' The History starts with what the wizard chose: the form's title names the driver, the
    ''' example and the GUI mode. blnFirstTime is set once these entries are written.
    ''' </summary>
    Private Sub frmSPI_Pro_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' The flag makes the header below be written once per form: the first call sets it, and
        ' any later call returns before adding an entry.
        If blnFirstTime Then Exit Sub
        blnFirstTime = True

        ' The header is the application title, its version and the long date, then the form
        ' caption indented by a tab; the first entry passes True to AddHistory and the caption
        ' line passes False.
        Me.AddHistory(My.Application.Info.Title & " " & My.Application.Info.Version.ToString & " started on " & Now.ToLongDateString & ".", True)
        Me.AddHistory(vbTab & Me.Text, False)
        ' HistorySeperator is given the slash character and 84, which ends the header before any
        ' entries that later actions log.
        Me.HistorySeperator("/"c, 84)
    End Sub

    Private Sub frmSPI_Pro_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' ConfirmExit receives the event arguments and may set e.Cancel, and the script check that
        ' follows reads e.Cancel, so this call has to come first.
        modControl.ConfirmExit(e)
        ' A running script would keep the program alive after its forms have closed.
        If Not e.Cancel And btnScriptStop.Enabled Then modScripting.StopScript(Script)
    End Sub

    ''' <summary>
    ''' The folder below the user data folder for History or Master files, by the driver family,
    ''' as LoadScript picks the folder of the scripts.
    ''' </summary>
    Private Function DataFolder(ByVal strKind As String) As String
        ' Only this one wizard radio button selects the first family folder; any other wizard
        ' choice gives the second. For example, DataFolder("Master") returns "Master\" followed by
        ' the family folder and "SPI\", a relative path with no leading separator.
        If frmWelcome.rdb400.Checked = True Then
            Return strKind & "\AMIS-304xx\SPI\"
        Else
            Return strKind & "\AMIS-305xx\SPI\"
        End If
    End Function

#Region "History"
    Private Sub cmsHistory_Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsHistory_Open.Click
        LoadHistory()
    End Sub

    Private Sub cmsHistory_SaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsHistory_SaveAs.Click
        SaveHistory()
    End Sub

    Private Sub cmsHistory_Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsHistory_Copy.Click
        modControl.CopyListbox(lstSPIHistory)
    End Sub

    Private Sub cmsHistory_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsHistory_Print.Click
        PrintHistory()
    End Sub

    Private Sub cmsHistory_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsHistory_Clear.Click
        ' Clearing happens at once, with no question asked, so items not saved through SaveHistory
        ' beforehand are gone.
        lstSPIHistory.Items.Clear()
    End Sub

    Private Sub lstSPIHistory_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstSPIHistory.DragEnter
        modControl.DragEnterFile(e)
    End Sub

    Private Sub lstSPIHistory_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstSPIHistory.DragDrop
        ' The drop is handled with the same extension and title that LoadHistory passes, so a
        ' dropped History file is handled under the same names as one opened from the menu.
        modControl.DropListbox(lstSPIHistory, e, "hst", "History")
    End Sub

    Private Sub lnkHistoryHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHistoryHelp.LinkClicked
        ShowHelp("\Help\SPI_Pro\History.mht")
    End Sub

    Private Sub LoadHistory()
        ' DataFolder reads the wizard's family choice on every call, so changing that choice
        ' changes the folder passed on the next load or save.
        modControl.LoadListbox(lstSPIHistory, "Load History", "hst", "History (*.hst)|*.hst", DataFolder("History"), "History")
    End Sub

    Private Sub SaveHistory()
        modControl.SaveListbox(lstSPIHistory, "Save History", "hst", "History (*.hst)|*.hst", DataFolder("History"))
    End Sub

    Private Sub PrintHistory()
        ' strPrintTab has to be set before printing starts, because PrintDocument1_PrintPage reads
        ' it to choose what goes on the page; PrintMaster and the Scripting case of the Print menu
        ' set it in the same way.
        strPrintTab = "History"
        modControl.PrintListbox(PrintDialog1, PrintDocument1, lstSPIHistory, "History")
    End Sub
#End Region

#Region "Master"
    Private Sub btnSendSPIData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendSPIData.Click
        ' Sending hands both boxes to SendMasterData, the data box and the box for replies,
        ' together with a False flag.
        modControl.SendMasterData(txtSPIDataToSend, txtSPIDataReceived, False)
    End Sub

    ''' <summary>
    ''' Like txtScript_TextChanged: the label turns orange when the Master data changed since the
    ''' last load or save.
    ''' </summary>
    Private Sub txtSPIDataToSend_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSPIDataToSend.TextChanged
        ' Any edit turns the label orange, and only MasterLoaded turns it black again. LoadMaster
        ' and the drag-drop handler read this orange colour as their unsaved-changes flag.
        lblLoadedMaster.ForeColor = Color.Orange
        ' The label still shows its designer text only until the first load, save or edit, so that
        ' first edit swaps in a placeholder caption and makes the label visible; once a file name
        ' is shown, later edits change only the colour.
        If lblLoadedMaster.Text = "lblLoadedMaster" Then
            lblLoadedMaster.Text = "Master data not saved"
            lblLoadedMaster.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same as for the data to send; there is only something to locate once data came in.
    ''' </summary>
    Private Sub txtSPIDataReceived_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSPIDataReceived.TextChanged
        ' Reusing the send box's handler means that any change to the received data, including a
        ' reply from sending, also marks the Master data as unsaved.
        txtSPIDataToSend_TextChanged(sender, e)
        ' After the box is cleared its TextLength is 0, so Locate is offered only while there is
        ' received text to search.
        cmsMaster_Locate.Enabled = txtSPIDataReceived.TextLength > 0
    End Sub

    Private Sub cmsMaster_Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsMaster_Open.Click
        LoadMaster()
    End Sub

    Private Sub cmsMaster_SaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsMaster_SaveAs.Click
        SaveMaster()
    End Sub

    Private Sub UndoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem1.Click
        ' Undo acts on the send box alone and reverses its last edit; because this changes the
        ' text, TextChanged runs and the data is marked unsaved.
        txtSPIDataToSend.Undo()
    End Sub

    Private Sub cmsMaster_Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsMaster_Copy.Click
        modControl.CopyTextbox(txtSPIDataToSend, txtSPIDataReceived)
    End Sub

    Private Sub cmsMaster_Locate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsMaster_Locate.Click
        modControl.LocateByte(txtSPIDataReceived)
    End Sub

    Private Sub cmsMaster_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsMaster_Clear.Click
        ' When the boxes held text, clearing them raises TextChanged on each, so the label turns
        ' orange and Locate is disabled, even if the data had just been saved.
        txtSPIDataToSend.Clear()
        txtSPIDataReceived.Clear()
    End Sub

    Private Sub cmsMaster_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsMaster_Print.Click
        PrintMaster()
    End Sub

    Private Sub txtSPIData_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtSPIDataToSend.DragEnter, txtSPIDataReceived.DragEnter
        modControl.DragEnterFile(e)
    End Sub

    Private Sub txtSPIData_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtSPIDataToSend.DragDrop, txtSPIDataReceived.DragDrop
        ' The last argument compares the label colour with orange, so it is True exactly when
        ' there are unsaved edits. MasterLoaded then receives the returned name and ignores it if
        ' it is empty.
        MasterLoaded(modControl.DropTextbox(txtSPIDataToSend, txtSPIDataReceived, e, "mst", "Master data", lblLoadedMaster.ForeColor = Color.Orange))
    End Sub

    Private Sub lnkMasterHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkMasterHelp.LinkClicked
        ShowHelp("\Help\SPI_Pro\Master.mht")
    End Sub

    Private Sub LoadMaster()
        ' The last argument is True when the Master data has unsaved changes.
        MasterLoaded(modControl.LoadTextbox(txtSPIDataToSend, txtSPIDataReceived, "Load Master data", "mst", "Master data (*.mst)|*.mst", _
            DataFolder("Master"), "Master data", lblLoadedMaster.ForeColor = Color.Orange))
    End Sub

    Private Sub SaveMaster()
        ' Saving passes no unsaved flag. A non-empty returned name marks the file as saved in
        ' black, and an empty one leaves the label as it was.
        MasterLoaded(modControl.SaveTextbox(txtSPIDataToSend, txtSPIDataReceived, "Save Master data", "mst", "Master data (*.mst)|*.mst", DataFolder("Master")))
    End Sub

    ''' <summary>
    ''' Loading raised TextChanged and turned the label orange; name and colour are set afterwards
    ''' so the file counts as saved. An empty name (nothing loaded or saved) leaves the label.
    ''' </summary>
    Private Sub MasterLoaded(ByVal strFileName As String)
        If strFileName <> "" Then
            lblLoadedMaster.Text = strFileName
            lblLoadedMaster.ForeColor = Color.Black
            lblLoadedMaster.Visible = True
        End If
    End Sub

    Private Sub PrintMaster()
        strPrintTab = "Master"
        modControl.PrintTextbox(PrintDialog1, PrintDocument1, txtSPIDataToSend, txtSPIDataReceived, "Master")
    End Sub
#End Region

#Region "Scripting"
    ''' <summary>
    ''' Compiles the script; errors are listed below it (text and line), else the script starts
    ''' against this form and only Stop is offered until it is stopped.
    ''' </summary>
    Private Sub btnScriptRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScriptRun.Click
        ' CompileScript fills this list. Each entry is a string array that becomes one row of the
        ' error list view, with its columns in array order.
        Dim Errors As New List(Of String())

        Me.Cursor = Cursors.WaitCursor
        ' The wait cursor covers compiling only. Script can come back as Nothing, in which case
        ' the handler ends after the errors have been listed.
        Script = modScripting.CompileScript(txtScript.Text, Errors)
        ' _compiledScript keeps a second reference to the object that CompileScript returned.
        _compiledScript = Script
        Me.Cursor = Cursors.Default

        lvwErrors.Items.Clear()
        For Each strError As String() In Errors
            lvwErrors.Items.Add(New ListViewItem(strError))
        Next
        ' With no errors the lower panel is collapsed and the label is hidden. For example, three
        ' errors give three rows, an expanded panel and the text "3 error(s) in the script".
        splScript.Panel2Collapsed = (Errors.Count = 0)
        lblErrorScriptTab.Text = Errors.Count & " error(s) in the script"
        lblErrorScriptTab.Visible = (Errors.Count > 0)
        If Script Is Nothing Then Exit Sub

        ' The buttons switch only when StartScript returns True; on False the form stays ready for
        ' another Run. While the script runs, its text is read-only, so the source cannot drift
        ' from what was compiled.
        If modScripting.StartScript(Script, Me) Then
            btnScriptRun.Enabled = False
            btnScriptStop.Enabled = True
            txtScript.ReadOnly = True
        End If
    End Sub

    Private Sub btnScriptStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScriptStop.Click
        ' StopScript is given the same Script object that Run started. btnScriptStop.Enabled also
        ' serves as the running flag read by FormClosing, so it has to be cleared once the script
        ' is stopped.
        modScripting.StopScript(Script)
        btnScriptStop.Enabled = False
        btnScriptRun.Enabled = True
        txtScript.ReadOnly = False
    End Sub
#End Region

#Region "File menu"
    ''' <summary>
    ''' The File items act on the tab shown, so they are only offered on the History, Master and
    ''' Scripting tabs, and not while a script is recorded.
    ''' </summary>
    Private Sub tbcSPI_Pro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbcSPI_Pro.Click
        ' Each tab is recognised by its caption text, so renaming a tab's Text changes this test
        ' and the three Select Case blocks below, which match the same captions.
        Dim blnFileTab As Boolean = Me.tbcSPI_Pro.SelectedTab.Text = "History" Or _
            Me.tbcSPI_Pro.SelectedTab.Text = "Master" Or _
            Me.tbcSPI_Pro.SelectedTab.Text = "Scripting"

        ' The record button's caption holds the recording state: while it reads "Stop Recording",
        ' all four File items are disabled whatever tab is shown.
        If btnRecordScript.Text = "Stop Recording" Then blnFileTab = False
        Me.OpenToolStripMenuItem.Enabled = blnFileTab
        Me.SaveToolStripMenuItem.Enabled = blnFileTab
        Me.SaveAsToolStripMenuItem.Enabled = blnFileTab
        Me.PrintToolStripMenuItem.Enabled = blnFileTab
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' A tab other than the three named here does nothing, because no Case matches it.
        Select Case Me.tbcSPI_Pro.SelectedTab.Text
            Case "History"
                LoadHistory()
            Case "Master"
                LoadMaster()
            Case "Scripting"
                LoadScript()
        End Select
    End Sub

    ''' <summary>
    ''' Save and Save As are handled alike: both call the same save routine for the tab that is
    ''' shown.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click, SaveToolStripMenuItem.Click
        Select Case Me.tbcSPI_Pro.SelectedTab.Text
            Case "History"
                SaveHistory()
            Case "Master"
                SaveMaster()
            Case "Scripting"
                SaveScript()
        End Select
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Select Case Me.tbcSPI_Pro.SelectedTab.Text
            Case "History"
                PrintHistory()
            Case "Master"
                PrintMaster()
            Case "Scripting"
                ' For Scripting the tab name is set here before PrintScript is called, much as
                ' PrintHistory and PrintMaster set it themselves.
                strPrintTab = "Scripting"
                PrintScript()
        End Select
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' PrintPageTab receives the tab name, every printable control and the page arguments, and
        ' the name in strPrintTab decides which content it draws.
        modControl.PrintPageTab(strPrintTab, PrintDialog1, lstSPIHistory, txtSPIDataToSend, txtSPIDataReceived, txtScript, e)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
#End Region

#Region "Documents menu"
    ''' <summary>
    ''' As the CAN form's document items: the web copy when it can be reached, else the copy under
    ''' Documentation\ beside the program; when that is missing too, a message and the item is
    ''' disabled. For a web page (strLocalFile "") only the message is shown.
    ''' </summary>
    Private Sub OpenDocument(ByVal Item As ToolStripMenuItem, ByVal strURL As String, ByVal strLocalFile As String, ByVal strDocument As String)
        ' The local path is built before any check. For example, "Release_Notes.txt" gives the
        ' program folder plus \Documentation\Release_Notes.txt. When strLocalFile is empty the
        ' path ends at the folder and is never used.
        Dim strFile As String = My.Application.Info.DirectoryPath & "\Documentation\" & strLocalFile

        'First try loading from website
        Try
            ' When the web check succeeds, the address opens through Process.Start with the
            ' shell's default handler, and no local copy is tried.
            If IsWebPageAvailable(strURL) = True Then
                Process.Start(strURL)
                Exit Sub
            End If
        Catch ex As Exception
            ' A failure in the web check or in starting the address is reported and ends the
            ' method, so the local copy is not tried in that case.
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure .NET Framework 2.0 is installed!", "OpenDocument Error")
            Exit Sub
        End Try
        ' Web-only items pass an empty local file name, so they stop here with the connection
        ' message and their menu item stays enabled.
        If strLocalFile = "" Then
            MessageBox.Show("Internet connection is needed to view the information. Make sure you are connected to the internet.", "No internet connection!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Only try on local machine if cannot get via internet connection
        If My.Computer.FileSystem.FileExists(strFile) = False Then
            MessageBox.Show(strDocument & " could not be found.", "Document missing", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Disabling the item keeps the same missing file from being requested again from this
            ' menu.
            Item.Enabled = False
            Exit Sub
        End If
        Try
            ' The local file also opens through Process.Start, so the program registered for its
            ' extension (PDF, ZIP or text) handles it.
            Process.Start(strFile)
        Catch ex As Exception
            modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure Adobe Reader and .NET Framework 2.0 are installed!", "OpenDocument Error")
        End Try
    End Sub

    ''' <summary>
    ''' The driver chosen in the wizard, as it stands in the names of its documents.
    ''' </summary>
    Private Function DriverName() As String
        ' The combo box text is read from the wizard form on every call, so the document names
        ' follow the current choice.
        Return frmWelcome.cmbStepperDriver.Text
    End Function

    Private Sub Datasheet_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Datasheet_ToolStripMenuItem.Click
        ' For the web address the driver name is lowercased and loses its hyphens, while the local
        ' name keeps the text as shown. For example, a name "X-12" gives x12_ds.pdf online and
        ' Datasheets\X-12_DS.pdf locally.
        OpenDocument(Datasheet_ToolStripMenuItem, "http://www.vendor.example/pdf/motor_controllers/" & LCase(Replace(DriverName(), "-", "")) & "_ds.pdf", _
                     "Datasheets\" & DriverName() & "_DS.pdf", DriverName() & " datasheet")
    End Sub

    Private Sub Motherboard_Sch_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Motherboard_Sch_ToolStripMenuItem.Click
        OpenDocument(Motherboard_Sch_ToolStripMenuItem, "http://www.vendor.example/pdf/evaluation_kits/motherboard_sch.pdf", _
                     "Schematics\0000-000-12873-Schematic.pdf", "Motherboard schematic")
    End Sub

    Private Sub Daughterboard_Sch_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Daughterboard_Sch_ToolStripMenuItem.Click
        OpenDocument(Daughterboard_Sch_ToolStripMenuItem, "http://www.vendor.example/pdf/evaluation_kits/" & LCase(Replace(DriverName(), "-", "")) & "_daughterboard_sch.pdf", _
                     "Schematics\" & DriverName() & "_Daughterboard_Schematic.pdf", DriverName() & " daughterboard schematic")
    End Sub

    Private Sub Motherboard_BOM_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Motherboard_BOM_ToolStripMenuItem.Click
        OpenDocument(Motherboard_BOM_ToolStripMenuItem, "http://www.vendor.example/pdf/evaluation_kits/motherboard_bom.pdf", _
                     "BOM\Motherboard_BOM.pdf", "Motherboard BOM-list")
    End Sub

    Private Sub Daughterboard_BOM_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Daughterboard_BOM_ToolStripMenuItem.Click
        OpenDocument(Daughterboard_BOM_ToolStripMenuItem, "http://www.vendor.example/pdf/evaluation_kits/" & LCase(Replace(DriverName(), "-", "")) & "_daughterboard_bom.pdf", _
                     "BOM\" & DriverName() & "_Daughterboard_BOM.pdf", DriverName() & " daughterboard BOM-list")
    End Sub

    Private Sub Daughterboard_Gerber_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Daughterboard_Gerber_ToolStripMenuItem.Click
        OpenDocument(Daughterboard_Gerber_ToolStripMenuItem, "http://www.vendor.example/zip/evaluation_kits/" & LCase(Replace(DriverName(), "-", "")) & "_daughterboard_gerber.zip", _
                     "Gerber\" & DriverName() & "_Daughterboard_Gerber.zip", DriverName() & " daughterboard Gerber files")
    End Sub

    Private Sub Daughterboard_Heatsink_Gerber_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Daughterboard_Heatsink_Gerber_ToolStripMenuItem.Click
        OpenDocument(Daughterboard_Heatsink_Gerber_ToolStripMenuItem, "http://www.vendor.example/zip/evaluation_kits/" & LCase(Replace(DriverName(), "-", "")) & "_daughterboard_heatsink_gerber.zip", _
                     "Gerber\" & DriverName() & "_Daughterboard_Heatsink_Gerber.zip", DriverName() & " daughterboard with PCB heatsink Gerber files")
    End Sub

    Private Sub ReleaseNotes_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReleaseNotes_ToolStripMenuItem.Click
        OpenDocument(ReleaseNotes_ToolStripMenuItem, "http://www.vendor.example/software/stepper_motor_driver_gui_release_notes.txt", _
                     "Release_Notes.txt", "Release Notes")
    End Sub

    Private Sub OnlineInfo_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineInfo_ToolStripMenuItem.Click
        OpenDocument(OnlineInfo_ToolStripMenuItem, "https://www.chipmaker.example/PowerSolutions/evalBoard.do?id=AMIS305XXGEVK", "", "Online Info")
    End Sub

    Private Sub WebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebsiteToolStripMenuItem.Click
        OpenDocument(WebsiteToolStripMenuItem, "http://www.chipmaker.example", "", "Website")
    End Sub

    Private Sub ContactInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactInformationToolStripMenuItem.Click
        OpenDocument(ContactInformationToolStripMenuItem, "http://www.chipmaker.example/PowerSolutions/content.do?id=1017", "", "Contact Information")
    End Sub
#End Region

#Region "Options and Help menus"
    ''' <summary>
    ''' The shared speed dialog gets its captions before it is shown.
    ''' </summary>
    Private Sub SetSPISpeedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetSPISpeedToolStripMenuItem.Click
        'Show form dialog to set speed
        frmSetSpeed.Text = "Set SPI Speed"
        ' The captions of the shared frmSetSpeed dialog are overwritten before every showing, and
        ' ShowDialog with Me as owner keeps it modal to this form until it closes.
        frmSetSpeed.lblSpeed.Text = "SPI Speed:"
        frmSetSpeed.lblSpeedUnit.Text = "[kbps]"

        frmSetSpeed.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' The four refresh items act as a radio group for the interval at which the status
    ''' registers are read: 1, 2, 5 or 10 seconds.
    ''' </summary>
    Private Sub RTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RT1ToolStripMenuItem.Click, RT2ToolStripMenuItem.Click, RT3ToolStripMenuItem.Click, RT4ToolStripMenuItem.Click
        ' Select Case True runs the first branch whose test matches the clicked item. Interval is
        ' in milliseconds, so 5000 is the five-second choice.
        Select Case True
            Case sender Is RT1ToolStripMenuItem
                Me.tmrRefreshSR.Interval = 1000
            Case sender Is RT2ToolStripMenuItem
                Me.tmrRefreshSR.Interval = 2000
            Case sender Is RT3ToolStripMenuItem
                Me.tmrRefreshSR.Interval = 5000
            Case sender Is RT4ToolStripMenuItem
                Me.tmrRefreshSR.Interval = 10000
        End Select
        ' Each item is checked only if it is the sender, so exactly one of the four ends up
        ' checked, as in a radio group.
        Me.RT1ToolStripMenuItem.Checked = sender Is RT1ToolStripMenuItem
        Me.RT2ToolStripMenuItem.Checked = sender Is RT2ToolStripMenuItem
        Me.RT3ToolStripMenuItem.Checked = sender Is RT3ToolStripMenuItem
        Me.RT4ToolStripMenuItem.Checked = sender Is RT4ToolStripMenuItem
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        'Show default help page
        Me.ShowHelp("\Help\SPI_Pro\Welcome.mht")
    End Sub

    Private Sub HowDoIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowDoIToolStripMenuItem.Click
        Me.ShowHelp("\Help\SPI_Pro\How_Do_I\How_Do_I.mht")
    End Sub

    Private Sub FAQToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FAQToolStripMenuItem.Click
        Me.ShowHelp("\Help\SPI_Pro\FAQ\FAQ.mht")
    End Sub

    Private Sub SystemInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemInfoToolStripMenuItem.Click
        ShowSystemInfo()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Show opens the About box modelessly, so it can stay open beside this form.
        frmAboutBox.Show()
    End Sub
#End Region

End Class
