' Handles closing and the History, Master and Scripting tabs of the form. Each menu item, drag or
' link passes its list box or text boxes to a modControl routine, together with that tab's title,
' extension, filter and folder. The File menu picks the routine by the text of the selected tab.
' Printing sets strPrintTab before it starts, so that the single PrintDocument1_PrintPage handler
' knows which contents to lay out. Scripting keeps one compiled script in Script, and the enabled
' states of the Edit, Run and Stop buttons track its life: an enabled Stop button is what closing,
' loading and dropping read as "a script is running".
Partial Public Class frm30624_Pro
    Inherits System.Windows.Forms.Form
    Implements Interfaces.IHost

    Private Sub frm30624_Pro_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' This runs before the script check, which reads e.Cancel afterwards: a close that
        ' ConfirmExit cancels leaves a running script running.
        modControl.ConfirmExit(e)
        ' A running script would keep the program alive after its forms have closed.
        If Not e.Cancel And btnScriptStop.Enabled Then modScripting.StopScript(Script)
    End Sub

#Region "History"
    Private Sub cmsHistoryOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsHistoryOpen.Click
        LoadHistory()
    End Sub

    Private Sub cmsHistorySave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsHistorySave.Click
        SaveHistory()
    End Sub

    Private Sub cmsHistoryCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsHistoryCopy.Click
        modControl.CopyListbox(lstCANHistory)
    End Sub

    Private Sub cmsHistoryPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsHistoryPrint.Click
        PrintHistory()
    End Sub

    Private Sub cmsHistoryClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsHistoryClear.Click
        lstCANHistory.Items.Clear()
    End Sub

    Private Sub lstCANHistory_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstCANHistory.DragEnter
        modControl.DragEnterFile(e)
    End Sub

    Private Sub lstCANHistory_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstCANHistory.DragDrop
        ' The extension is the one LoadHistory and SaveHistory use, so a dropped file is of the
        ' same kind the menu saves.
        modControl.DropListbox(lstCANHistory, e, "hst", "History")
    End Sub

    Private Sub lnkHistoryHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHistoryHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\History.mht")
    End Sub

    Private Sub LoadHistory()
        ' Load and save share the extension, filter and folder, so a saved history reopens from
        ' the same place.
        modControl.LoadListbox(lstCANHistory, "Load History", "hst", "History (*.hst)|*.hst", "History\AMIS-30624\CAN\", "History")
    End Sub

    Private Sub SaveHistory()
        modControl.SaveListbox(lstCANHistory, "Save History", "hst", "History (*.hst)|*.hst", "History\AMIS-30624\CAN\")
    End Sub

    Private Sub PrintHistory()
        ' This must be set before PrintListbox, because the PrintPage events raised while printing
        ' read it to choose what to lay out.
        strPrintTab = "History"
        modControl.PrintListbox(PrintDialog1, PrintDocument1, lstCANHistory, "History")
    End Sub
#End Region

#Region "Master"
    Private Sub btnSendCANData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendCANData.Click
        modControl.SendMasterData(txtCANDataToSend, txtCANDataReceived, True)
    End Sub

    ''' <summary>
    ''' Send is offered once there is something to send.
    ''' </summary>
    Private Sub txtCANDataToSend_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCANDataToSend.TextChanged
        ' Emptying the box, by typing or by Clear, disables Send again.
        btnSendCANData.Enabled = txtCANDataToSend.TextLength > 0
    End Sub

    Private Sub cmsMasterOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsMasterOpen.Click
        LoadMaster()
    End Sub

    Private Sub cmsMasterSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsMasterSave.Click
        SaveMaster()
    End Sub

    Private Sub cmsMasterCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsMasterCopy.Click
        modControl.CopyTextbox(txtCANDataToSend, txtCANDataReceived)
    End Sub

    Private Sub cmsMasterLocate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsMasterLocate.Click
        modControl.LocateByte(txtCANDataReceived)
    End Sub

    Private Sub cmsMasterClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsMasterClear.Click
        ' Clearing the sent box also disables Send through txtCANDataToSend_TextChanged.
        txtCANDataToSend.Clear()
        txtCANDataReceived.Clear()
    End Sub

    Private Sub cmsMasterPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsMasterPrint.Click
        PrintMaster()
    End Sub

    Private Sub txtCANData_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtCANDataToSend.DragEnter, txtCANDataReceived.DragEnter
        modControl.DragEnterFile(e)
    End Sub

    Private Sub txtCANData_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtCANDataToSend.DragDrop, txtCANDataReceived.DragDrop
        ' Both boxes take drops the same way, and each passes whether the sent box already holds
        ' text, as LoadMaster does.
        modControl.DropTextbox(txtCANDataToSend, txtCANDataReceived, e, "mst", "Master data", txtCANDataToSend.TextLength > 0)
    End Sub

    Private Sub lnkMasterHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkMasterHelp.LinkClicked
        Me.ShowHelp("\Help\SPI_Pro\Master.mht")
    End Sub

    Private Sub LoadMaster()
        modControl.LoadTextbox(txtCANDataToSend, txtCANDataReceived, "Load Master data", "mst", "Master data (*.mst)|*.mst", _
            "Master\AMIS-30624\CAN\", "Master data", txtCANDataToSend.TextLength > 0)
    End Sub

    Private Sub SaveMaster()
        modControl.SaveTextbox(txtCANDataToSend, txtCANDataReceived, "Save Master data", "mst", "Master data (*.mst)|*.mst", "Master\AMIS-30624\CAN\")
    End Sub

    Private Sub PrintMaster()
        strPrintTab = "Master"
        modControl.PrintTextbox(PrintDialog1, PrintDocument1, txtCANDataToSend, txtCANDataReceived, "Master")
    End Sub
#End Region

#Region "Scripting"
    ''' <summary>
    ''' First click: the script becomes editable. Second click: it is compiled; with errors it
    ''' stays editable and the errors are shown with their lines, else it is locked again and can
    ''' be run.
    ''' </summary>
    Private Sub btnEditAndCompile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditAndCompile.Click
        ' Each entry is a pair: index 0 is the message and index 1 is the line, in the order the
        ' loop below reads them.
        Dim Errors As New List(Of String())
        Dim strErrors As String = Nothing

        ' ReadOnly is the mode flag: a locked script is either compiled or not yet edited, and the
        ' first click only unlocks it.
        If txtScript.ReadOnly Then
            txtScript.ReadOnly = False
            btnEditAndCompile.Text = "Compile"
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        ' The result replaces Script, and it is Nothing when compiling failed. A failed compile
        ' therefore also drops the previously compiled script.
        Script = modScripting.CompileScript(txtScript.Text, Errors)
        Me.Cursor = Cursors.Default
        If Script Is Nothing Then
            For Each strError As String() In Errors
                strErrors = strErrors & "Line " & strError(1) & ": " & strError(0) & vbCrLf
            Next
            MessageBox.Show(strErrors, "Script not compiled", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        txtScript.ReadOnly = True
        ' A button shows "&&" as one "&", so the text reads "Edit & Compile".
        btnEditAndCompile.Text = "Edit && Compile"
        ' Run is offered only after a successful compile; txtScript_TextChanged takes it away
        ' again.
        btnScriptRun.Enabled = True
    End Sub

    Private Sub btnScriptRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScriptRun.Click
        ' When StartScript reports failure, the buttons stay as they were and Run can be tried
        ' again.
        If modScripting.StartScript(Script, Me) Then
            btnScriptRun.Enabled = False
            ' While the script runs, compiling and running are locked out and only Stop is
            ' offered. Closing and loading also read the enabled Stop button.
            btnEditAndCompile.Enabled = False
            btnScriptStop.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' A script runs once, so a fresh one of the compiled class waits for the next Run.
    ''' </summary>
    Private Sub btnScriptStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScriptStop.Click
        modScripting.StopScript(Script)
        ' Activator.CreateInstance needs a public parameterless constructor on the compiled class;
        ' the new instance is what the next Run starts.
        Script = CType(Activator.CreateInstance(Script.GetType()), Interfaces.IScript)
        btnScriptStop.Enabled = False
        btnEditAndCompile.Enabled = True
        btnScriptRun.Enabled = True
    End Sub

    ''' <summary>
    ''' A changed script has to be compiled again before it can run.
    ''' </summary>
    Private Sub txtScript_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtScript.TextChanged
        btnScriptRun.Enabled = False
    End Sub

    Private Sub cmsScriptingOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsScriptingOpen.Click
        LoadScript()
    End Sub

    Private Sub cmsScriptingSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsScriptingSave.Click
        SaveScript()
    End Sub

    Private Sub cmsScriptingCopy1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsScriptingCopy1.Click
        modControl.CopyTextbox(txtScript)
    End Sub

    Private Sub cmsScriptingPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsScriptingPrint.Click
        PrintScript()
    End Sub

    Private Sub txtScript_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtScript.DragEnter
        modControl.DragEnterFile(e)
    End Sub

    Private Sub txtScript_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtScript.DragDrop
        ' ScriptRunning has already shown its message when it returns True, so the drop is simply
        ' ignored.
        If ScriptRunning() Then Exit Sub
        modControl.DropTextbox(txtScript, e, "scp", "Scripting", True)
    End Sub

    Private Sub lnkScriptingHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkScriptingHelp.LinkClicked
        'Show help file with explanation how to use scripting
        Me.ShowHelp("\Help\EvalKit\AMIS-305xx\SPI_Expert\Scripting.htm")
    End Sub

    ''' <summary>
    ''' True, after a message, while a script runs: its text can't be replaced then.
    ''' </summary>
    Private Function ScriptRunning() As Boolean
        If btnScriptStop.Enabled = True Then
            MessageBox.Show(Me, "Script can not be loaded while a script is running" & vbCrLf & _
            "Stop script first.", "Script can not be loaded", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        Return btnScriptStop.Enabled
    End Function

    Private Sub LoadScript()
        ' Saving and printing have no such guard, since they leave the text in place.
        If ScriptRunning() Then Exit Sub
        modControl.LoadTextbox(txtScript, "Load Script", "scp", "Script (*.scp)|*.scp", "Scripts\AMIS-30624\CAN\", "Script File", True)
    End Sub

    Private Sub SaveScript()
        modControl.SaveTextbox(txtScript, "Save Script", "scp", "Scripts (*.scp)|*.scp", "Scripts\AMIS-30624\CAN\")
    End Sub

    Private Sub PrintScript()
        strPrintTab = "Scripting"
        modControl.PrintTextbox(PrintDialog1, PrintDocument1, txtScript, "Script")
    End Sub
#End Region

#Region "File menu"
    ''' <summary>
    ''' The File items act on the tab shown; tbcSPI_Pro_Click offers them per tab.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' The match is on the tab page's caption, so renaming a tab silently stops these items
        ' acting on it. Any other tab does nothing.
        Select Case Me.tbc30624_Pro.SelectedTab.Text
            Case "History"
                LoadHistory()
            Case "Master"
                LoadMaster()
            Case "Scripting"
                LoadScript()
        End Select
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Select Case Me.tbc30624_Pro.SelectedTab.Text
            Case "History"
                SaveHistory()
            Case "Master"
                SaveMaster()
            Case "Scripting"
                SaveScript()
        End Select
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Select Case Me.tbc30624_Pro.SelectedTab.Text
            Case "History"
                PrintHistory()
            Case "Master"
                PrintMaster()
            Case "Scripting"
                PrintScript()
        End Select
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Every tab's controls are passed, and strPrintTab, set by the Print routine that started
        ' the job, decides which of them is printed.
        modControl.PrintPageTab(strPrintTab, PrintDialog1, lstCANHistory, txtCANDataToSend, txtCANDataReceived, txtScript, e)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Close raises FormClosing, so Exit goes through the same confirmation and script stop as
        ' the window's close button.
        Me.Close()
    End Sub
#End Region

End Class
