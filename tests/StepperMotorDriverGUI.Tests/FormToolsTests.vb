Imports System.Reflection
Imports Stepper_Motor_Driver_GUI.My

''' <summary>
''' The History, Master and Scripting tabs, the File menu and the closing of the SPI form, and of
''' the CAN form where its way differs.
''' </summary>
Public Class FormToolsTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets a folder with a unique name, so runs do not share files. Dispose
    ''' deletes it with its contents.
    ''' </summary>
    Private ReadOnly strFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), "FormToolsTests" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        IO.Directory.CreateDirectory(strFolder)
    End Sub

    ''' <summary>
    ''' Forms are closed before the folder is deleted. FailCode is reset for the test that makes the
    ''' Master send fail.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
        AmisEcuSimMKIILib.AmisEcuSimMkII.FailCode = 0
        IO.Directory.Delete(strFolder, True)
    End Sub

    ''' <summary>Drops the files on the control, as the mouse does.</summary>
    Private Shared Sub Drop(ByVal Target As Control, ParamArray strFiles() As String)
        ' A FileDrop DataObject carries the paths as a string array, as a shell drop does.
        ' OnDragDrop is protected, so reflection raises the DragDrop event without a mouse.
        Dim e As New DragEventArgs(New DataObject(DataFormats.FileDrop, strFiles), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
        GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, New Object() {e})
    End Sub

    ''' <summary>Waits (pumping) until the condition holds, at most 10 s.</summary>
    Private Shared Function WaitFor(ByVal Condition As Func(Of Boolean)) As Boolean
        ' A timeout returns False instead of throwing, so the caller's Assert.True reports the
        ' failed wait.
        Dim until As Date = Now.AddSeconds(10)
        Do Until Condition()
            If Now > until Then Return False
            Pump(50)
        Loop
        Return True
    End Function

    ''' <summary>A script of the recorder's layout whose ThreadProc holds the given lines.</summary>
    Private Shared Function ScriptText(ParamArray strLines() As String) As String
        Return "Imports System.Threading" & vbCrLf & _
            "Public Class Script" & vbCrLf & _
            vbTab & "Implements Interfaces.IScript" & vbCrLf & _
            vbTab & "Dim Host As Interfaces.IHost" & vbCrLf & _
            vbTab & "Dim t As New Thread(AddressOf ThreadProc)" & vbCrLf & _
            vbTab & "Public Sub Initialize(ByVal Host As Interfaces.IHost) Implements Interfaces.IScript.Initialize" & vbCrLf & _
            vbTab & vbTab & "Me.Host = Host" & vbCrLf & _
            vbTab & "End Sub" & vbCrLf & _
            vbTab & "Public Sub Main() Implements Interfaces.IScript.Main" & vbCrLf & _
            vbTab & vbTab & "t.Start()" & vbCrLf & _
            vbTab & "End Sub" & vbCrLf & _
            vbTab & "Public Sub ThreadProc() Implements Interfaces.IScript.ThreadProc" & vbCrLf & _
            String.Join(vbCrLf, strLines) & vbCrLf & _
            vbTab & "End Sub" & vbCrLf & _
            vbTab & "Public Sub MainExit() Implements Interfaces.IScript.MainExit" & vbCrLf & _
            vbTab & vbTab & "t.Abort()" & vbCrLf & _
            vbTab & "End Sub" & vbCrLf & _
            "End Class"
    End Function

    <Fact>
    Public Sub TheHistoryStartsWithTheWizardsChoiceAndADroppedFileBringsItBack()
        Dim SPI As frmSPI_Pro = OpenSPIForm()
        Dim strFile As String = IO.Path.Combine(strFolder, "Session.hst")
        ' The first two history lines are the start stamp and the form's title, written when the
        ' form opened.
        Assert.Contains(" started on ", CStr(SPI.lstSPIHistory.Items(0)))
        Assert.Equal(vbTab & SPI.Text, CStr(SPI.lstSPIHistory.Items(1)))
        SPI.AddHistory("Set CR0.", False)
        Dim strSaved() As String = SPI.lstSPIHistory.Items.Cast(Of String).ToArray()
        ' The saved .hst file is dropped back on the cleared list, which must reload the same
        ' lines in the same order.
        modControl.SaveListbox(SPI.lstSPIHistory, strFile)

        SPI.cmsHistory_Clear.PerformClick()
        Assert.Equal(0, SPI.lstSPIHistory.Items.Count)
        Drop(SPI.lstSPIHistory, strFile)
        Assert.Equal(strSaved, SPI.lstSPIHistory.Items.Cast(Of String).ToArray())
    End Sub

    <Fact>
    Public Sub AMasterFrameIsSentAndItsReplyShown()
        Dim SPI As frmSPI_Pro = OpenSPIForm()
        SPI.tbcSPI_Pro.SelectedTab = SPI.tbcSPI_Pro.TabPages("Master")
        ' Write CR0 = &H45, then read CR0.
        SPI.txtSPIDataToSend.Text = "81 45" & vbCrLf & "01 00"
        SPI.btnSendSPIData.PerformClick()
        ' The received box holds one four-byte reply, whose last byte is the 45 written by the
        ' first frame.
        Assert.Equal("00 00 00 45", SPI.txtSPIDataReceived.Text)
        ' New sent data marks the master data as unsaved and enables Locate.
        Assert.Equal("Master data not saved", SPI.lblLoadedMaster.Text)
        Assert.True(SPI.cmsMaster_Locate.Enabled)

        ' A saved file brings back both boxes; a file that fails to load leaves the label.
        Dim strFile As String = IO.Path.Combine(strFolder, "Frame.mst")
        Dim strBadFile As String = IO.Path.Combine(strFolder, "Bad.mst")
        ' A master file has a SEND: block and a RECEIVED: block, each loaded into its box with a
        ' trailing line break. The # line is not loaded.
        IO.File.WriteAllText(strFile, "#Saved" & vbCrLf & "SEND:" & vbCrLf & "81 45" & vbCrLf & vbCrLf & "RECEIVED:" & vbCrLf & "00 00 00 45" & vbCrLf)
        ' A file holding only RECEIVED: is refused with a message, and the label keeps naming the
        ' last file that loaded.
        IO.File.WriteAllText(strBadFile, "RECEIVED:" & vbCrLf)
        CloseMessageBoxes(Sub() Drop(SPI.txtSPIDataToSend, strFile))
        Assert.Equal("81 45" & vbCrLf, SPI.txtSPIDataToSend.Text)
        Assert.Equal("00 00 00 45" & vbCrLf, SPI.txtSPIDataReceived.Text)
        Assert.Equal(strFile, SPI.lblLoadedMaster.Text)
        Dim shown = CloseMessageBoxes(Sub() Drop(SPI.txtSPIDataToSend, strBadFile))
        Assert.Contains(shown, Function(s) s.StartsWith("Incorrect Master file.: "))
        Assert.Equal(strFile, SPI.lblLoadedMaster.Text)
    End Sub

    <Fact>
    Public Sub AMasterFrameOfTheCANFormWaitsForTextAndGetsAReplyOfEightDataBytes()
        Dim CAN As frm30624_Pro = OpenCANForm()
        CAN.tbc30624_Pro.SelectedTab = CAN.tbc30624_Pro.TabPages("Master")
        ' Send stays disabled while the box is empty.
        Assert.False(CAN.btnSendCANData.Enabled)
        ' SetStallParam 5, 6, 7, then GetStallParam.
        CAN.txtCANDataToSend.Text = "02 00 04 96 05 06 07"
        CAN.btnSendCANData.PerformClick()
        ' Each reply is three bytes followed by eight data bytes, zero-filled when the command
        ' returns nothing. The second reply carries back the 05 06 07 written by the first.
        Assert.Equal("01 00 96 00 00 00 00 00 00 00 00", CAN.txtCANDataReceived.Text)
        CAN.txtCANDataToSend.Text = "02 00 01 87"
        CAN.btnSendCANData.PerformClick()
        Assert.Equal("03 00 87 05 06 07 04 00 00 00 00", CAN.txtCANDataReceived.Text)
    End Sub

    <Fact>
    Public Sub ARecordedScriptRunsAgainstTheFormAsHost()
        Dim SPI As frmSPI_Pro = OpenSPIForm()
        SPI.tbcSPI_Pro.SelectedTab = SPI.tbcSPI_Pro.TabPages("Scripting")
        ' Record asks a yes/no question first. Yes starts recording and disables Save until
        ' recording stops.
        CloseMessageBoxes(Sub() SPI.btnRecordScript.PerformClick(), DialogResult.Yes)
        Assert.Equal("Stop Recording", SPI.btnRecordScript.Text)
        Assert.False(SPI.SaveToolStripMenuItem.Enabled)
        ' A line is appended to the recording directly, so the script produced when recording
        ' stops calls SetCR0 with &H45.
        SPI.strRecordedScript &= vbTab & vbTab & "bytReturnResult = New Byte() {Host.AMIS305xx_SetCR0(&H45)}" & vbCrLf
        SPI.btnRecordScript.PerformClick()
        Assert.True(SPI.SaveToolStripMenuItem.Enabled)

        SPI.btnScriptRun.PerformClick()
        Assert.Equal(0, SPI.lvwErrors.Items.Count)
        Assert.True(SPI.btnScriptStop.Enabled)
        ' Run compiles the text and keeps the instance, so Script and CompiledScript refer to the
        ' same object.
        Assert.Same(SPI.Script, SPI.CompiledScript)
        ' The script writes from its own thread, so the test polls the register until the write
        ' shows.
        Assert.True(WaitFor(Function() modSPICommands.ReadCR0_500()(3) = 5))
        Assert.Equal(2, CInt(modSPICommands.ReadCR0_500()(2)))
        SPI.btnScriptStop.PerformClick()
        Assert.True(SPI.btnScriptRun.Enabled)

        SPI.txtScript.Text = "Line 1" & vbCrLf & "Line 2" & vbCrLf & "Line 3"
        Dim Insert As frmScriptInsert = MyProject.Forms.frmScriptInsert
        Insert.Show()
        Insert.lstScript.SelectedIndex = 1
        Insert.btnOK.PerformClick()
        Assert.Equal("Line 1" & vbCrLf, SPI.strFirstPartScript)
        Assert.Equal("Line 2" & vbCrLf & "Line 3" & vbCrLf, SPI.strSecondPartScript)
    End Sub

    <Fact>
    Public Sub AScriptErrorIsListedAtItsLine()
        Dim SPI As frmSPI_Pro = OpenSPIForm()
        SPI.tbcSPI_Pro.SelectedTab = SPI.tbcSPI_Pro.TabPages("Scripting")
        SPI.txtScript.Text = ScriptText(vbTab & vbTab & "Host.AMIS305xx_SetCR0(&H45)", vbTab & vbTab & "Host.NoSuchCommand()")
        SPI.btnScriptRun.PerformClick()
        ' The unknown call is listed with 14, its line in the text, in the second column. A
        ' compile error shows the error label, opens the error panel and leaves Stop disabled.
        Assert.Equal(1, SPI.lvwErrors.Items.Count)
        Assert.Contains("NoSuchCommand", SPI.lvwErrors.Items(0).Text)
        Assert.Equal("14", SPI.lvwErrors.Items(0).SubItems(1).Text)
        Assert.True(SPI.lblErrorScriptTab.Visible)
        Assert.False(SPI.splScript.Panel2Collapsed)
        Assert.False(SPI.btnScriptStop.Enabled)

        ' Activating an error on the last line, which has no line break after it, selects that line.
        SPI.txtScript.Text = ScriptText(vbTab & vbTab & "Host.AMIS305xx_SetCR0(&H45)") & vbCrLf & "Junk"
        SPI.btnScriptRun.PerformClick()
        Dim Item As ListViewItem = SPI.lvwErrors.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = "19")
        Item.Selected = True
        ' OnItemActivate is protected, so reflection raises ItemActivate as a double-click would.
        GetType(ListView).GetMethod("OnItemActivate", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(SPI.lvwErrors, New Object() {EventArgs.Empty})
        Assert.Equal("Junk", SPI.txtScript.SelectedText.Trim())
    End Sub

    <Fact>
    Public Sub TheCANFormCompilesAScriptBeforeItRunsIt()
        Dim CAN As frm30624_Pro = OpenCANForm()
        CAN.tbc30624_Pro.SelectedTab = CAN.tbc30624_Pro.TabPages("Scripting")
        ' The first click makes the script editable. The second compiles it and, on success, makes
        ' it read-only again.
        CAN.btnEditAndCompile.PerformClick()
        Assert.False(CAN.txtScript.ReadOnly)
        CAN.txtScript.Text = ScriptText(vbTab & vbTab & "Host.NoSuchCommand()")
        Dim shown = CloseMessageBoxes(Sub() CAN.btnEditAndCompile.PerformClick())
        Assert.Single(shown)
        Assert.StartsWith("Script not compiled: Line 13: ", shown(0))
        Assert.False(CAN.btnScriptRun.Enabled)

        CAN.txtScript.Text = ScriptText(vbTab & vbTab & "Host.AMIS305xx_SetStallParam(9, 6, 7)")
        CAN.btnEditAndCompile.PerformClick()
        Assert.True(CAN.txtScript.ReadOnly)
        CAN.btnScriptRun.PerformClick()
        Assert.True(CAN.btnScriptStop.Enabled)
        ' GetStallParam puts the status byte first, so element 1 is the first value the script
        ' set, 9.
        Assert.True(WaitFor(Function() modCANCommands.GetStallParam()(1) = 9))
        CAN.btnScriptStop.PerformClick()
        Assert.True(CAN.btnScriptRun.Enabled)
    End Sub

    <Fact>
    Public Sub MasterRefusesTextThatIsNotHexBytesAndShowsAReplyCode()
        Dim SPI As frmSPI_Pro = OpenSPIForm()
        SPI.tbcSPI_Pro.SelectedTab = SPI.tbcSPI_Pro.TabPages("Master")
        SPI.txtSPIDataToSend.Text = "01 0G"
        Dim shown = CloseMessageBoxes(Sub() SPI.btnSendSPIData.PerformClick())
        ' Each token must be one or two hex digits: 0G fails on its letter and 100 on its length,
        ' and nothing is received.
        Assert.Equal({"Incorrect Master data: ""0G"" is not a hex byte." & vbCrLf & "Type the bytes to send as hex numbers of 1 or 2 digits, e.g. 01 00."}, shown.ToArray())
        SPI.txtSPIDataToSend.Text = "01 100"
        shown = CloseMessageBoxes(Sub() SPI.btnSendSPIData.PerformClick())
        Assert.StartsWith("Incorrect Master data: ""100"" is not a hex byte.", shown.Single())
        Assert.Equal("", SPI.txtSPIDataReceived.Text)

        SPI.txtSPIDataToSend.Text = "01 00"
        ' With a failing adapter, the reply box stays empty and the message carries the error
        ' table's text.
        AmisEcuSimMKIILib.AmisEcuSimMkII.FailCode = 2
        shown = CloseMessageBoxes(Sub() SPI.btnSendSPIData.PerformClick())
        Assert.StartsWith("Master Error: Next error occured: The device did not understand the frame.", shown.Single())
        Assert.Equal("", SPI.txtSPIDataReceived.Text)
    End Sub

    <Fact>
    Public Sub AWrongFileDroppedIsRefused()
        Dim SPI As frmSPI_Pro = OpenSPIForm()
        Dim strText As String = IO.Path.Combine(strFolder, "Notes.txt")
        Dim strHistory As String = IO.Path.Combine(strFolder, "Session.hst")
        IO.File.WriteAllText(strText, "not a history")
        IO.File.WriteAllText(strHistory, "a history")
        Dim intCount As Integer = SPI.lstSPIHistory.Items.Count

        Dim shown = CloseMessageBoxes(Sub() Drop(SPI.lstSPIHistory, strText))
        Assert.Equal({"Incorrect History file: Only History files may be dropped here (*.hst)!"}, shown.ToArray())
        ' Two .hst files are still refused, so the count of files is checked apart from their
        ' extension.
        shown = CloseMessageBoxes(Sub() Drop(SPI.lstSPIHistory, strHistory, strHistory))
        Assert.Equal({"Incorrect drag and drop: It's not allowed to drag and drop more than 1 file!"}, shown.ToArray())
        shown = CloseMessageBoxes(Sub() Drop(SPI.txtSPIDataReceived, strHistory))
        Assert.Equal({"Incorrect Master data file: Only Master data files may be dropped here (*.mst)!"}, shown.ToArray())
        ' No refused drop changes the history list.
        Assert.Equal(intCount, SPI.lstSPIHistory.Items.Count)
    End Sub

    <Fact>
    Public Sub TheFileMenuIsOfferedOnTheHistoryMasterAndScriptingTabs()
        Dim SPI As frmSPI_Pro = OpenSPIForm()
        ' The File menu is updated on a click of the tab control, so the protected OnClick is
        ' raised for each tab in turn. Only History, Master and Scripting enable Open, Save As and
        ' Print.
        Dim OnClick As MethodInfo = GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each Tab As TabPage In SPI.tbcSPI_Pro.TabPages
            SPI.tbcSPI_Pro.SelectedTab = Tab
            OnClick.Invoke(SPI.tbcSPI_Pro, New Object() {EventArgs.Empty})
            Dim blnFileTab As Boolean = {"History", "Master", "Scripting"}.Contains(Tab.Text)
            Assert.Equal(blnFileTab, SPI.OpenToolStripMenuItem.Enabled)
            Assert.Equal(blnFileTab, SPI.SaveAsToolStripMenuItem.Enabled)
            Assert.Equal(blnFileTab, SPI.PrintToolStripMenuItem.Enabled)
        Next
    End Sub

    ''' <summary>
    ''' The log is opened where LogSystemInfo writes it. This machine has no program for .txt files,
    ''' so opening it shows the error, and the program goes on.
    ''' </summary>
    <Fact>
    Public Sub SystemInformationOpensTheLogLogSystemInfoWrote()
        Dim SPI As frmSPI_Pro = OpenSPIForm()
        Dim strLogFile As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Northwind Electronics", "Stepper Motor Driver GUI", "SystemInfoLog.txt")
        ' The log's write time must be at most one second older than the click, so a log left by
        ' an earlier run cannot pass.
        Dim datBefore As Date = Now.AddSeconds(-1)
        Dim shown = CloseMessageBoxes(Sub() SPI.SystemInfoToolStripMenuItem.PerformClick())
        Assert.True(IO.File.GetLastWriteTime(strLogFile) >= datBefore)
        Assert.Contains(shown, Function(s) s.StartsWith("SystemInfoToolStripMenuItem_Click Error: "))
    End Sub

    <Fact>
    Public Sub ClosingAsksFirstAndYesEndsTheProgram()
        Dim SPI As frmSPI_Pro = OpenSPIForm()
        Dim Welcome As frmWelcome = MyProject.Forms.frmWelcome
        Dim shown = CloseMessageBoxes(Sub() SPI.Close(), DialogResult.No)
        ' Each captured text joins the caption and the message with ": ".
        Assert.Equal({"Are you sure you want to exit?: Are you sure you want to exit?" & vbCrLf & "Choose No to cancel exit."}, shown.ToArray())
        Assert.True(SPI.Visible)

        ' No cancelled the close and left the form visible. Yes closes it and disposes the welcome
        ' form too.
        CloseMessageBoxes(Sub() SPI.Close(), DialogResult.Yes)
        Assert.False(SPI.Visible)
        Assert.True(Welcome.IsDisposed)
    End Sub

End Class
