' Runs the scripting tab of the SPI form: recording a script, loading, saving, printing and
' dropping script files, jumping to script errors, and implementing the host interface that
' running scripts call. Recording builds a fixed class skeleton in strFirstPartScript and
' strSecondPartScript, and UpdateScript joins these with strRecordedScript into txtScript. Editor
' state is read from the controls, not kept in flags: an enabled btnScriptStop means a script is
' running, the btnRecordScript caption means recording, and an orange lblLoadedScript means
' unsaved changes. Most IHost members pass straight through to the SPI, CAN, I2C/LIN and adapter
' command modules, and a few first split a packed register byte into fields.
Option Strict On
Option Explicit On

Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Imports System.Threading
Imports System.Windows.Forms

Partial Public Class frmSPI_Pro
    Inherits System.Windows.Forms.Form
    Implements Interfaces.IHost

    ''' <summary>
    ''' Turns recording on and off. The button caption is the only record of which state is active,
    ''' so this handler and the others compare against the exact captions "Record Script" and "Stop
    ''' Recording".
    ''' </summary>
    Private Sub btnRecordScript_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecordScript.Click
        ' An enabled Stop button is taken to mean a script is running. In that case the handler
        ' refuses to record and changes no control.
        If btnScriptStop.Enabled = True Then 'Script can't be recorded when a script is still running
            MessageBox.Show("It's not possible to record a script when a script running." & vbCrLf & _
            "Stop the script first and try again.", "Script can not be recorded.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If btnRecordScript.Text = "Record Script" Then
            'Check if we want to record a new script(yes), or insert commands in an existing script(no)
            Select Case frmScriptMessage.ShowDialog()
                ' Yes from frmScriptMessage starts a fresh script, and both skeleton strings are
                ' rebuilt below, replacing any skeleton kept from before.
                Case Windows.Forms.DialogResult.Yes 'Record a new script
                    blnRecordNewScript = True 'Record a new script

                    ' Orange and visible together mean the editor holds text that was never saved.
                    ' Only then is the user asked to confirm, because stopping this recording
                    ' replaces the editor text.
                    If lblLoadedScript.ForeColor = Color.Orange And lblLoadedScript.Visible = True Then
                        If MessageBox.Show("Are you sure you want to record a new script?" & vbCrLf & _
                        "Current script will be lost when a new script is recorded." & vbCrLf & _
                        "Select No to abort recording and save your script first.", "Record script?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                            Exit Sub
                        End If
                    End If

                    'Create structure of the script, so the script is always correct.
                    strFirstPartScript = "Imports System.Windows.Forms" & vbCrLf & _
                        "Imports System.Threading" & vbCrLf & vbCrLf & _
                        "Public Class Script" & vbCrLf & vbTab & _
                        "Implements Interfaces.IScript" & vbCrLf & vbCrLf & _
                        vbTab & "Dim Host As Interfaces.IHost" & vbCrLf & vbCrLf & _
                        vbTab & "Dim t As New Thread(AddressOf ThreadProc)" & vbCrLf & vbCrLf & _
                        vbTab & "Public Sub Initialize(ByVal Host As Interfaces.IHost) Implements Interfaces.IScript.Initialize" & vbCrLf & _
                        vbTab & vbTab & "Me.Host = Host" & vbCrLf & vbTab & "End Sub" & vbCrLf & vbCrLf & _
                        vbTab & "Public Sub Main() Implements Interfaces.IScript.Main" & vbCrLf & _
                        vbTab & vbTab & "t.Start()" & vbCrLf & vbTab & "End Sub" & vbCrLf & vbCrLf & _
                        vbTab & "Public Sub ThreadProc() Implements Interfaces.IScript.ThreadProc" & vbCrLf & _
                        vbTab & vbTab & "Dim bytReturnResult() as Byte" & vbCrLf
                    ' The closing part ends ThreadProc and adds MainExit, which aborts the thread
                    ' that Main started. The opening part stops right after bytReturnResult is
                    ' declared inside ThreadProc, so recorded commands sit in the thread body and
                    ' can assign their results to that array.
                    strSecondPartScript = vbTab & "End Sub" & vbCrLf & vbCrLf & _
                        vbTab & "Public Sub MainExit() Implements Interfaces.IScript.MainExit" & vbCrLf & _
                        vbTab & vbTab & "t.Abort()" & vbCrLf & _
                        vbTab & "End Sub" & vbCrLf & vbCrLf & "End Class"

                ' No keeps the existing skeleton strings as they are and only shows
                ' frmScriptInsert. Cancelling that dialog exits before any control is changed.
                Case Windows.Forms.DialogResult.No 'Commands will be recorded in an existing script (structure already available).
                    blnRecordNewScript = False 'Insert record in existing script
                    If frmScriptInsert.ShowDialog() = DialogResult.Cancel Then Exit Sub
                ' Closing frmScriptMessage any other way exits without changing state.
                Case Else
                    Exit Sub
            End Select

            ' Both branches start from an empty recording, so the text assembled on stop holds
            ' only what strRecordedScript gathers during this session.
            strRecordedScript = Nothing

            ' From here the form is in recording mode. The blink timer starts, running and editing
            ' are blocked, and the SR0 to SR3 read and SLA check boxes are unchecked and disabled
            ' along with the four master SPI panels.
            btnRecordScript.Text = "Stop Recording"
            tmrRecordScript.Enabled = True
            lblScriptRecording.Visible = True
            btnScriptRun.Enabled = False
            txtScript.ReadOnly = True

            chkSR0Read.Checked = False
            chkSR1Read.Checked = False
            chkSR2Read.Checked = False
            chkSR3Read.Checked = False
            chkCheckSLA.Checked = False
            chkSR0Read.Enabled = False
            chkSR1Read.Enabled = False
            chkSR2Read.Enabled = False
            chkSR3Read.Enabled = False
            chkCheckSLA.Enabled = False

            pnlMasterSPI_Panel1.Enabled = False
            pnlMasterSPI_Panel2.Enabled = False
            pnlMasterSPI_Panel3.Enabled = False
            pnlMasterSPI_Panel4.Enabled = False

            ' The file menu items and the scripting context menu are disabled as well, so nothing
            ' can be opened, saved or printed while recording.
            OpenToolStripMenuItem.Enabled = False
            SaveToolStripMenuItem.Enabled = False
            SaveAsToolStripMenuItem.Enabled = False
            PrintToolStripMenuItem.Enabled = False

            cmsScripting.Enabled = False
        Else
            ' On stop the caption is restored first, and then UpdateScript writes the assembled
            ' script into txtScript before running and editing are allowed again.
            btnRecordScript.Text = "Record Script"
            tmrRecordScript.Enabled = False
            lblScriptRecording.Visible = False
            UpdateScript()
            btnScriptRun.Enabled = True
            txtScript.ReadOnly = False

            chkSR0Read.Enabled = True
            chkSR1Read.Enabled = True
            chkSR2Read.Enabled = True
            chkSR3Read.Enabled = True
            chkCheckSLA.Enabled = True

            pnlMasterSPI_Panel1.Enabled = True
            pnlMasterSPI_Panel2.Enabled = True
            pnlMasterSPI_Panel3.Enabled = True
            pnlMasterSPI_Panel4.Enabled = True

            OpenToolStripMenuItem.Enabled = True
            SaveToolStripMenuItem.Enabled = True
            SaveAsToolStripMenuItem.Enabled = True
            PrintToolStripMenuItem.Enabled = True

            cmsScripting.Enabled = True
            ' Undo is disabled last. The text set by UpdateScript raised TextChanged after the
            ' caption was already back to "Record Script", and that event enabled Undo.
            cmsScripting_Undo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the editor text from the three shared strings. The first part already ends with a
    ''' line break, so the extra vbCrLf leaves one blank line before the recorded commands. Setting
    ''' Text raises txtScript_TextChanged, which turns the label orange to mark the script as
    ''' unsaved.
    ''' </summary>
    Public Sub UpdateScript() Implements Interfaces.IHost.UpdateScript
        'Always copy script to textbox before running script
        txtScript.Text = strFirstPartScript & vbCrLf & strRecordedScript & strSecondPartScript
    End Sub

    ''' <summary>
    ''' While tmrRecordScript is enabled, each tick toggles the recording label's visibility, which
    ''' makes it blink. Stopping the recording sets the label hidden explicitly, so it never stays
    ''' visible.
    ''' </summary>
    Private Sub tmrRecordScript_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRecordScript.Tick
        lblScriptRecording.Visible = Not (lblScriptRecording.Visible)
    End Sub

    ''' <summary>
    ''' The second column of the activated error row holds the script line number as text. A line of
    ''' 0 means the error has no position, and then only the focus moves to the editor.
    ''' </summary>
    Private Sub lvwErrors_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwErrors.ItemActivate
        'Select and scroll to the error line in the script when clicked on an script error.
        Dim intErrorLine As Integer = Convert.ToInt32(lvwErrors.SelectedItems.Item(0).SubItems(1).Text)
        If intErrorLine <> 0 Then
            Dim intCount As Integer = 1
            Dim intIndex As Integer = 0

            While intCount < intErrorLine
                intIndex = txtScript.Text.IndexOf(Environment.NewLine, intIndex + 1)
                intCount += 1
            End While
            txtScript.SelectionStart = intIndex
            ' The length runs to the next line break, or to the end of the text on the last line,
            ' so the whole error line is highlighted.
            Dim intLineEnd As Integer = txtScript.Text.IndexOf(Environment.NewLine, intIndex + 1)
            ' Continuing the example, the search from 7 finds no further break, so the end becomes
            ' the text length of 10 and the selection length is 4.
            If intLineEnd < 0 Then intLineEnd = txtScript.Text.Length
            txtScript.SelectionLength = intLineEnd - intIndex
            txtScript.ScrollToCaret()
        End If

        ' Focus is set in every case, so the caret and any selection show in the editor.
        txtScript.Focus()
    End Sub

    ''' <summary>
    ''' Shows a warning when a key is pressed while a script runs or while recording. The running
    ''' check comes first, so only one message appears when both hold.
    ''' </summary>
    Private Sub txtScript_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtScript.KeyDown
        If btnScriptStop.Enabled = True Then
            MessageBox.Show(Me, "Script not editable while running. First stop script.", _
            "Script not editable", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If btnRecordScript.Text = "Stop Recording" Then
            MessageBox.Show(Me, "Script not editable while recording. First stop recording.", _
            "Script not editable", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Any text change turns the label orange. The record, drop and load paths read that colour as
    ''' the cue to ask before the text is discarded.
    ''' </summary>
    Private Sub txtScript_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtScript.TextChanged
        lblLoadedScript.ForeColor = Color.Orange
        ' If the label still carries its designer text, no file has been loaded or saved yet, so
        ' it gets a placeholder and is made visible.
        If lblLoadedScript.Text = "lblLoadedScript" Then
            lblLoadedScript.Text = "Script not saved"
            lblLoadedScript.Visible = True
        End If
        ' Undo is offered only when not recording.
        If btnRecordScript.Text = "Record Script" Then cmsScripting_Undo.Enabled = True
    End Sub

    Private Sub cmsScriptingOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsScripting_Open.Click
        LoadScript()
    End Sub

    ''' <summary>
    ''' This is wired to the Save As item of the context menu and goes through SaveScript, which
    ''' asks modControl.SaveTextbox for the target path.
    ''' </summary>
    Private Sub cmsScriptingSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsScripting_SaveAs.Click
        SaveScript()
    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsScripting_Undo.Click
        txtScript.Undo()
    End Sub

    Private Sub cmsScriptingCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsScripting_Copy.Click
        modControl.CopyTextbox(txtScript)
    End Sub

    Private Sub cmsScriptingPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsScripting_Print.Click
        ' strPrintTab is set before printing. PrintScript itself passes only the print controls,
        ' the editor and a title.
        strPrintTab = "Scripting"
        PrintScript()
    End Sub

    ''' <summary>
    ''' Loads a dropped file into the editor after a chain of guards: exactly one file, a path
    ''' ending in scp, no running script, no recording, and confirmation when there are unsaved
    ''' changes. Each guard exits without touching the editor.
    ''' </summary>
    Private Sub txtScript_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtScript.DragDrop
        Dim strFiles() As String 'Get filenames from drag and drop
        strFiles = CType(e.Data.GetData(DataFormats.FileDrop), String())

        'Filter out wrong drag and drops.
        If strFiles.Length > 1 Then
            MessageBox.Show("It's not allowed to drag and drop more than 1 file!", "Incorrect drag and drop", _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Only the last three characters of the full dropped path are compared.
        If (Microsoft.VisualBasic.Right(strFiles(0), 3) <> "scp") Then
            MessageBox.Show("Only Scripting files may be dropped here (*.scp)!", "Incorrect Script file", _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Check if file may be loaded
        If btnScriptStop.Enabled = True Then
            MessageBox.Show(Me, "Script can not be loaded while a script is running" & vbCrLf & _
            "Stop script first.", "Script can not be loaded", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If btnRecordScript.Text = "Stop Recording" Then
            MessageBox.Show(Me, "Script can not be loaded while a script is being recorded" & vbCrLf & _
            "Stop recording first.", "Script can not be loaded", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Ask user if Script may be loaded
        If lblLoadedScript.ForeColor = Color.Orange Then
            If MessageBox.Show("When loading the Script, the current Script will be cleared. " & _
                "Press OK to continue (current Script will be lost). Press Cancel to cancel this action.", _
                "Load Script?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        'Load file
        If Not LoadTextbox(txtScript, strFiles(0)) Then Exit Sub
        ' The label is updated after loading because filling txtScript raises TextChanged, which
        ' turns it orange. Setting it to black afterwards marks the loaded file as saved. A False
        ' result from LoadTextbox leaves the label unchanged.
        lblLoadedScript.Text = strFiles(0)
        lblLoadedScript.ForeColor = Color.Black
        lblLoadedScript.Visible = True
    End Sub

    ''' <summary>
    ''' Only file drops get the Copy cursor and anything else shows None, so txtScript_DragDrop is
    ''' normally reached with a file list.
    ''' </summary>
    Private Sub txtScript_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtScript.DragEnter
        'Check drag and drop and set correct icon
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' Chooses one of two default script folders from the device option in frmWelcome. It then
    ''' passes the editor to modControl.LoadTextbox together with a Boolean telling whether there
    ''' are unsaved changes (the label is orange).
    ''' </summary>
    Private Sub LoadScript()
        Dim strLoadedScript As String
        'Determine devicetype
        If frmWelcome.rdb400.Checked = True Then
            strLoadedScript = "Scripts\AMIS-304xx\SPI\"
        Else
            strLoadedScript = "Scripts\AMIS-305xx\SPI\"
        End If

        strLoadedScript = modControl.LoadTextbox(txtScript, "Load Script", "scp", "Script (*.scp)|*.scp", strLoadedScript, "Script File", _
            lblLoadedScript.ForeColor = Color.Orange)
        ' A non-empty result is the loaded path. The label is reset to black after the load's
        ' TextChanged turned it orange, while an empty result leaves the label as it was.
        If strLoadedScript <> "" Then
            lblLoadedScript.Text = strLoadedScript
            lblLoadedScript.ForeColor = Color.Black
            lblLoadedScript.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Works like LoadScript: it picks the default folder the same way, and a non-empty path
    ''' returned by modControl.SaveTextbox becomes the label text in black, which marks the editor
    ''' as saved.
    ''' </summary>
    Private Sub SaveScript()
        Dim strScript As String
        'Save script
        'Determine devicetype
        If frmWelcome.rdb400.Checked = True Then
            strScript = "Scripts\AMIS-304xx\SPI\"
        Else
            strScript = "Scripts\AMIS-305xx\SPI\"
        End If


        strScript = modControl.SaveTextbox(txtScript, "Save Script", "scp", "Scripts (*.scp)|*.scp", strScript)
        If strScript <> "" Then
            lblLoadedScript.Text = strScript
            lblLoadedScript.ForeColor = Color.Black
            lblLoadedScript.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Prints the editor contents with the form's own print dialog and document, titled Script.
    ''' </summary>
    Private Sub PrintScript()
        PrintTextbox(PrintDialog1, PrintDocument1, txtScript, "Script")
    End Sub

    Private Sub lnkScriptingHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkScriptingHelp.LinkClicked
        'Show help file with explanation how to use scripting 
        ShowHelp("\Help\EvalKit\AMIS-305xx\SPI_Expert\Scripting.htm")
    End Sub

    Private Sub lnkMotorDriverCommands_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkMotorDriverCommands.LinkClicked
        'Show help file with Motor Driver commands 
        ShowHelp("\Help\EvalKit\AMIS-305xx\SPI_Expert\Scripting_Commands.htm")
    End Sub

#Region "IHost GUI and Scripting Commands"
    ''' <summary>
    ''' Returns the editor control itself, so anything done through this property acts on txtScript
    ''' and raises its events.
    ''' </summary>
    Public ReadOnly Property TextBox() As System.Windows.Forms.TextBox Implements Interfaces.IHost.TextBox
        Get
            'Shows errors in the script
            Return txtScript
        End Get
    End Property

    ''' <summary>
    ''' The getter returns the stored full path. The setter takes only a file name, places it in the
    ''' LogFiles folder under My Documents, and creates the folder chain first if it is missing. If
    ''' either step throws, a message is shown and strLogFile keeps its previous value.
    ''' </summary>
    Public Property SetLogFile() As String Implements Interfaces.IHost.SetLogFile
        'Set name for the logfile.
        'The logfile will be created in the map LogFiles.
        Get
            Return strLogFile
        End Get
        Set(ByVal strFile As String)
            Try
                If My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\EvlaNix\Stepper Motor Driver GUI\LogFiles") = False Then
                    My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\EvlaNix\Stepper Motor Driver GUI\LogFiles")
                End If
                strLogFile = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\EvlaNix\Stepper Motor Driver GUI\LogFiles\" & strFile
            Catch ex As System.IO.DirectoryNotFoundException
                MessageBox.Show("Can't create a new directory! Log file is always saved in directory LogFiles.", "Can't create directory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Catch ex As Exception
                MessageBox.Show(ex.Message & vbCrLf & ex.Source & ex.StackTrace, "SetLogFile Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Appends the text plus CRLF to the path returned by the SetLogFile getter, in append mode, so
    ''' lines from earlier writes to the same file are kept. SetLogFile must be assigned before the
    ''' first call.
    ''' </summary>
    Public Sub WriteToLog(ByVal strString As String) Implements Interfaces.IHost.WriteToLog
        'Write text to logfile.
        My.Computer.FileSystem.WriteAllText(SetLogFile, strString & vbCrLf, True)
    End Sub

    ''' <summary>
    ''' Passes the code and title to modErrorTranslation.ShowError with False as the third argument
    ''' and returns its Boolean unchanged.
    ''' </summary>
    Public Function ShowErrorMessage(ByVal bytErrorCode As Byte, Optional ByVal strErrorTitle As String = "") As Boolean Implements Interfaces.IHost.ShowErrorMessage
        'This function will show errors reported by the GUI to the user
        If modErrorTranslation.ShowError(bytErrorCode, strErrorTitle, False) = True Then
            'Return True when there is an error to be shown.
            Return True
        Else
            'Return False when there is no error.
            Return False
        End If
    End Function

    ''' <summary>
    ''' Splits the packed byte into bit 7 and bits 3 to 6, and drops bits 0 to 2. Integer division
    ''' binds tighter than Mod, so no parentheses are needed. Example: 168 (10101000) gives 168\128
    ''' = 1 and (168\8) Mod 16 = 21 Mod 16 = 5.
    ''' </summary>
    Public Function AMIS305xx_SetWR(ByVal bytWRData As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetWR
        'The Set... functions, will read a register (or it's part, only working on variable parts 'field' in sereral registers)
        'and update it with the value the user enters. It will overwrite the existing value.
        'Set Watchdog functions, config register ...
        Return modSPICommands.SetWR_500(CType(bytWRData \ 128, Byte), CType(bytWRData \ 8 Mod 16, Byte))
    End Function

    ''' <summary>
    ''' The single-field setters pass their byte straight to the matching SPI command with no
    ''' splitting, and each returns that command's status byte.
    ''' </summary>
    Public Function AMIS305xx_SetWatchdogEnable(ByVal bytWDEN As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetWatchdogEnable
        Return modSPICommands.SetWatchdogEnable_500(bytWDEN)
    End Function

    Public Function AMIS305xx_SetWatchdogTimeout(ByVal bytWDT As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetWatchdogTimeout
        Return modSPICommands.SetWatchdogTimeout_500(bytWDT)
    End Function

    ''' <summary>
    ''' Each Read property calls its modSPICommands function in the getter, so every access performs
    ''' a new read. Reading the property twice makes two calls, and the two results can differ.
    ''' </summary>
    Public ReadOnly Property AMIS305xx_ReadWR() As Byte() Implements Interfaces.IHost.AMIS305xx_ReadWR
        'The ReadAll... functions will return every bit from a register.
        'ReadAll Watchdog functions, config register ...
        Get
            Return modSPICommands.ReadWR_500
        End Get
    End Property

    ''' <summary>
    ''' Splits the byte into bits 5 to 7 and bits 0 to 4. Example: 106 gives 106\32 = 3 and 106 Mod
    ''' 32 = 10.
    ''' </summary>
    Public Function AMIS305xx_SetCR0(ByVal bytCR0Data As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetCR0
        Return modSPICommands.SetCR0_500(CType(bytCR0Data \ 32, Byte), CType(bytCR0Data Mod 32, Byte))
    End Function

    Public Function AMIS305xx_SetSteppingMode(ByVal bytSteppingMode As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetSteppingMode
        Return modSPICommands.SetSteppingMode_500(bytSteppingMode)
    End Function

    Public Function AMIS305xx_SetCurrent(ByVal bytCurrent As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetCurrent
        Return modSPICommands.SetCurrent_500(bytCurrent)
    End Function

    Public ReadOnly Property AMIS305xx_ReadCR0() As Byte() Implements Interfaces.IHost.AMIS305xx_ReadCR0
        Get
            Return modSPICommands.ReadCR0_500()
        End Get
    End Property

    ''' <summary>
    ''' Extracts bit 7, bit 6, bit 3, bit 2 and bits 0 to 1 as five fields, and does not pass bits 4
    ''' and 5. Example: 205 (11001101) gives 1, then (205\64) Mod 2 = 1, (205\8) Mod 2 = 1, (205\4)
    ''' Mod 2 = 1, and 205 Mod 4 = 1.
    ''' </summary>
    Public Function AMIS305xx_SetCR1(ByVal bytCR1Data As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetCR1
        'Config register 1
        Return modSPICommands.SetCR1_500(CType(bytCR1Data \ 128, Byte), CType(bytCR1Data \ 64 Mod 2, Byte), CType(bytCR1Data \ 8 Mod 2, Byte), CType(bytCR1Data \ 4 Mod 2, Byte), CType(bytCR1Data Mod 4, Byte))
    End Function

    Public Function AMIS305xx_SetDirCtrl(ByVal bytDirCtrl As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetDirCtrl
        Return modSPICommands.SetDirCtrl_500(bytDirCtrl)
    End Function

    Public Function AMIS305xx_SetNXTPolarity(ByVal bytNXTP As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetNXTPolarity
        Return modSPICommands.SetNXTPolarity_500(bytNXTP)
    End Function

    Public Function AMIS305xx_SetPWMFrequency(ByVal bytPWMF As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetPWMFrequency
        Return modSPICommands.SetPWMFrequency_500(bytPWMF)
    End Function

    Public Function AMIS305xx_SetPWMJitter(ByVal bytPWMJ As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetPWMJitter
        Return modSPICommands.SetPWMJitter_500(bytPWMJ)
    End Function

    Public Function AMIS305xx_SetEMCSlope(ByVal bytEMC As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetEMCSlope
        Return modSPICommands.SetEMCSlope_500(bytEMC)
    End Function

    Public ReadOnly Property AMIS305xx_ReadCR1() As Byte() Implements Interfaces.IHost.AMIS305xx_ReadCR1
        Get
            Return modSPICommands.ReadCR1_500
        End Get
    End Property

    ''' <summary>
    ''' Passes only the top four bits, one field each, and ignores the lower nibble. Example: 160
    ''' (10100000) gives 1, then (160\64) Mod 2 = 0, (160\32) Mod 2 = 1, and (160\16) Mod 2 = 0.
    ''' </summary>
    Public Function AMIS305xx_SetCR2(ByVal bytCR2Data As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetCR2
        'Config register 2
        Return modSPICommands.SetCR2_500(CType(bytCR2Data \ 128, Byte), CType(bytCR2Data \ 64 Mod 2, Byte), CType(bytCR2Data \ 32 Mod 2, Byte), CType(bytCR2Data \ 16 Mod 2, Byte))
    End Function

    Public Function AMIS305xx_SetMotorEnable(ByVal bytMotEn As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetMotorEnable
        Return modSPICommands.SetMotorEnable_500(bytMotEn)
    End Function

    Public Function AMIS305xx_SetSleepMode(ByVal bytSlp As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetSleepMode
        Return modSPICommands.SetSleepMode_500(bytSlp)
    End Function

    Public Function AMIS305xx_SetSLAGain(ByVal bytSLAG As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetSLAGain
        Return modSPICommands.SetSLAGain_500(bytSLAG)
    End Function

    Public Function AMIS305xx_SetSLATransparency(ByVal bytSLAT As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetSLATransparency
        Return modSPICommands.SetSLATransparency_500(bytSLAT)
    End Function

    Public ReadOnly Property AMIS305xx_ReadCR2() As Byte() Implements Interfaces.IHost.AMIS305xx_ReadCR2
        Get
            Return modSPICommands.ReadCR2_500
        End Get
    End Property

    ''' <summary>
    ''' Splits the byte into bits 6 to 7, bits 4 to 5, bit 2 and bits 0 to 1, and does not pass bit
    ''' 3. Example: 181 (10110101) gives 181\64 = 2, (181\16) Mod 4 = 11 Mod 4 = 3, (181\4) Mod 2 =
    ''' 1, and 181 Mod 4 = 1.
    ''' </summary>
    Public Function AMIS305xx_SetCR3(ByVal bytCR3Data As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetCR3
        'Config register 3
        Return modSPICommands.SetCR3_500(CType(bytCR3Data \ 64, Byte), CType(bytCR3Data \ 16 Mod 4, Byte), CType(bytCR3Data \ 4 Mod 2, Byte), CType(bytCR3Data Mod 4, Byte))
    End Function

    Public Function AMIS305xx_SetModeControl(ByVal bytModeControl As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetModeControl
        Return modSPICommands.SetModeControl_500(bytModeControl)
    End Function

    Public Function AMIS305xx_SetDonMaskComp(ByVal bytDonMaskComp As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetDonMaskComp
        Return modSPICommands.SetDonMaskComp_500(bytDonMaskComp)
    End Function

    Public Function AMIS305xx_SetSwitchTimeTopBot(ByVal bytSwitchTimeTopBot As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetSwitchTimeTopBot
        Return modSPICommands.SetSwitchTimeTopBot_500(bytSwitchTimeTopBot)
    End Function

    Public Function AMIS305xx_SetCompBridgeActTime(ByVal bytCompBridgeActTime As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetCompBridgeActTime
        Return modSPICommands.SetCompBridgeActTime_500(bytCompBridgeActTime)
    End Function

    Public ReadOnly Property AMIS305xx_ReadCR3() As Byte() Implements Interfaces.IHost.AMIS305xx_ReadCR3
        Get
            Return modSPICommands.ReadCR3_500
        End Get
    End Property

    ''' <summary>
    ''' The status registers have only read members in this interface. There are no matching Set
    ''' members.
    ''' </summary>
    Public ReadOnly Property AMIS305xx_ReadSR0() As Byte() Implements Interfaces.IHost.AMIS305xx_ReadSR0
        'Status register 0
        Get
            Return modSPICommands.ReadSR0_500
        End Get
    End Property

    Public ReadOnly Property AMIS305xx_ReadSR1() As Byte() Implements Interfaces.IHost.AMIS305xx_ReadSR1
        'Status register 1
        Get
            Return modSPICommands.ReadSR1_500
        End Get
    End Property

    Public ReadOnly Property AMIS305xx_ReadSR2() As Byte() Implements Interfaces.IHost.AMIS305xx_ReadSR2
        'Status register 2
        Get
            Return modSPICommands.ReadSR2_500
        End Get
    End Property

    Public ReadOnly Property AMIS305xx_ReadSR3() As Byte() Implements Interfaces.IHost.AMIS305xx_ReadSR3
        'Status register 3
        Get
            Return modSPICommands.ReadSR3_500
        End Get
    End Property

    ''' <summary>
    ''' From here the members forward to the CAN command module, passing the arguments in the same
    ''' order without checking or converting them.
    ''' </summary>
    Public Function AMIS305xx_SetMotorParamEx(ByVal bytRunCurrent As Byte, ByVal bytHoldCurrent As Byte, ByVal bytPWMF As Byte, ByVal bytPWMJ As Byte, ByVal bytEMC As Byte, ByVal bytVmin As Byte, ByVal bytVmax As Byte, ByVal bytAcc As Byte, ByVal bytStepMode As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetMotorParamEx
        Return modCANCommands.SetMotorParamEx(bytRunCurrent, bytHoldCurrent, bytPWMF, bytPWMJ, bytEMC, bytVmin, bytVmax, bytAcc, bytStepMode)
    End Function

    Public ReadOnly Property AMIS305xx_GetMotorParamEx() As Byte() Implements Interfaces.IHost.AMIS305xx_GetMotorParamEx
        Get
            Return modCANCommands.GetMotorParamEx()
        End Get
    End Property

    ''' <summary>
    ''' This full-status read returns an Integer array, unlike GetFullStatusEx, which returns bytes.
    ''' </summary>
    Public ReadOnly Property AMIS305xx_GetFullStatus() As Integer() Implements Interfaces.IHost.AMIS305xx_GetFullStatus
        Get
            Return modCANCommands.GetFullStatus()
        End Get
    End Property

    Public ReadOnly Property AMIS305xx_GetFullStatusEx() As Byte() Implements Interfaces.IHost.AMIS305xx_GetFullStatusEx
        Get
            Return modCANCommands.GetFullStatusEx()
        End Get
    End Property

    ''' <summary>
    ''' The target position is a full Integer, the only non-Byte argument among these CAN wrappers.
    ''' </summary>
    Public Function AMIS305xx_SetPosAbs(ByVal intTarPos As Integer) As Byte Implements Interfaces.IHost.AMIS305xx_SetPosAbs
        Return modCANCommands.SetPosAbs(intTarPos)
    End Function

    Public Function AMIS305xx_SetStallParam(ByVal bytAbsThr As Byte, ByVal bytDelThr As Byte, ByVal bytStallCount As Byte) As Byte Implements Interfaces.IHost.AMIS305xx_SetStallParam
        Return modCANCommands.SetStallParam(bytAbsThr, bytDelThr, bytStallCount)
    End Function

    Public ReadOnly Property AMIS305xx_GetStallParam() As Byte() Implements Interfaces.IHost.AMIS305xx_GetStallParam
        Get
            Return modCANCommands.GetStallParam()
        End Get
    End Property

    Public Function AMIS305xx_SoftStop() As Byte Implements Interfaces.IHost.AMIS305xx_SoftStop
        Return modCANCommands.SoftStop()
    End Function

    Public Function AMIS305xx_HardStop() As Byte Implements Interfaces.IHost.AMIS305xx_HardStop
        Return modCANCommands.HardStop()
    End Function

    Public Function AMIS305xx_ContinuousMotion() As Byte Implements Interfaces.IHost.AMIS305xx_ContinuousMotion
        Return modCANCommands.ContinuousMotion()
    End Function

    Public Function AMIS305xx_ResetPosition() As Byte Implements Interfaces.IHost.AMIS305xx_ResetPosition
        Return modCANCommands.ResetPosition()
    End Function

    ''' <summary>
    ''' The adapter members select a channel and configure the SPI, CAN, I2C and LIN buses by
    ''' passing every argument through unchanged. Each returns the status byte of the called
    ''' routine.
    ''' </summary>
    Public Function EcuSimMkII_SelectChannel(ByVal bytChannel As Byte, ByVal bytChannelMode As Byte, ByVal bytListener As Byte) As Byte Implements Interfaces.IHost.EcuSimMkII_SelectChannel
        Return modEcuSimMkII.SelectChannel(bytChannel, bytChannelMode, bytListener)
    End Function

    Public ReadOnly Property EcuSimMkII_GetStatus() As Integer() Implements Interfaces.IHost.EcuSimMkII_GetStatus
        Get
            Return modEcuSimMkII.ReadEcuSimStatus
        End Get
    End Property

    ''' <summary>
    ''' The speed properties query the adapter in their getters, so every access performs a new read
    ''' that returns an Integer array.
    ''' </summary>
    Public ReadOnly Property EcuSimMkII_GetSPISpeed() As Integer() Implements Interfaces.IHost.EcuSimMkII_GetSPISpeed
        Get
            Return modEcuSimMkII.GetSPISpeed
        End Get
    End Property

    Public ReadOnly Property EcuSimMkII_GetCANSpeed() As Integer() Implements Interfaces.IHost.EcuSimMkII_GetCANSpeed
        Get
            Return modEcuSimMkII.GetCANSpeed
        End Get
    End Property

    Public ReadOnly Property EcuSimMkII_GetI2CSpeed() As Integer() Implements Interfaces.IHost.EcuSimMkII_GetI2CSpeed
        Get
            Return modEcuSimMkII.GetI2CSpeed
        End Get
    End Property

    Public ReadOnly Property EcuSimMkII_GetLINSpeed() As Integer() Implements Interfaces.IHost.EcuSimMkII_GetLINSpeed
        Get
            Return modEcuSimMkII.GetLINSpeed
        End Get
    End Property

    Public Function EcuSimMkII_SPIConfig(ByVal intBaudrate As Integer, ByVal bytWordLength As Byte, ByVal bytClkPhase As Byte, ByVal bytClkPolarity As Byte) As Byte Implements Interfaces.IHost.EcuSimMkII_SPIConfig
        Return modEcuSimMkII.SPIConfig(intBaudrate, bytWordLength, bytClkPhase, bytClkPolarity)
    End Function

    Public Function EcuSimMkII_CANConfig(ByVal intBaudrate As Integer, ByVal bytSJW As Byte, ByVal bytTSEG1 As Byte, ByVal bytTSEG2 As Byte, ByVal bytIDType As Byte, ByVal intFilterLow As Byte, ByVal intFilterHigh As Byte) As Byte Implements Interfaces.IHost.EcuSimMkII_CANConfig
        Return modEcuSimMkII.CANConfig(intBaudrate, bytSJW, bytTSEG1, bytTSEG2, bytIDType, intFilterLow, intFilterHigh)
    End Function

    Public Function EcuSimMkII_I2CConfig(ByVal intBaudrate As Integer, ByVal bytAddressingMode As Byte, ByVal intAddress As Integer, ByVal bytIgnoreGenCalls As Byte) As Byte Implements Interfaces.IHost.EcuSimMkII_I2CConfig
        Return modEcuSimMkII.I2CConfig(intBaudrate, bytAddressingMode, intAddress, bytIgnoreGenCalls)
    End Function

    Public Function EcuSimMkII_LINConfig(ByVal intBaudrate As Integer, ByVal bytCRCType As Byte) As Byte Implements Interfaces.IHost.EcuSimMkII_LINConfig
        Return modEcuSimMkII.LINConfig(intBaudrate, bytCRCType)
    End Function

    ''' <summary>
    ''' The I2C and LIN wrappers take the node address first and forward all parameters unchanged to
    ''' modI2CLINCommands. Each I2C member has a LIN twin with the same signature that calls the LIN
    ''' routine instead.
    ''' </summary>
    Public Function I2C_SetMotorParam(ByVal bytAddress As Byte, ByVal bytIrun As Byte, ByVal bytIhold As Byte, ByVal bytVmax As Byte, _
    ByVal bytVmin As Byte, ByVal intSecPos As Integer, ByVal bytShaft As Byte, ByVal bytAcc As Byte, _
    ByVal bytPWMFreq As Byte, ByVal bytAccShape As Byte, ByVal bytStepMode As Byte, ByVal bytPWMJEn As Byte) As Byte Implements Interfaces.IHost.I2C_SetMotorParam
        Return modI2CLINCommands.I2CSetMotorParam(bytAddress, bytIrun, bytIhold, bytVmax, bytVmin, intSecPos, _
                                bytShaft, bytAcc, bytPWMFreq, bytAccShape, bytStepMode, bytPWMJEn)
    End Function

    ''' <summary>
    ''' Returns the full status of the addressed node as a byte array.
    ''' </summary>
    Public Function I2C_GetFullStatus1(ByVal bytAddress As Byte) As Byte() Implements Interfaces.IHost.I2C_GetFullStatus1
        Return modI2CLINCommands.I2CGetFullStatus1(bytAddress)
    End Function

    Public Function I2C_SetPosition(ByVal bytAddress As Byte, ByVal intPosition As Integer) As Byte Implements Interfaces.IHost.I2C_SetPosition
        Return modI2CLINCommands.I2CSetPosition(bytAddress, intPosition)
    End Function

    Public Function I2C_SetStallParam(ByVal bytAddress As Byte, ByVal bytIrun As Byte, ByVal bytIhold As Byte, ByVal bytVmax As Byte, _
    ByVal bytVmin As Byte, ByVal bytMinSamples As Byte, ByVal bytShaft As Byte, ByVal bytAcc As Byte, ByVal bytAbsThr As Byte, _
    ByVal bytDelThr As Byte, ByVal bytFS2StallEn As Byte, ByVal bytAccShape As Byte, ByVal bytStepMode As Byte, ByVal bytDC100En As Byte, _
    ByVal bytPWMJen As Byte) As Byte Implements Interfaces.IHost.I2C_SetStallParam
        Return modI2CLINCommands.I2CSetStallParam(bytAddress, bytIrun, bytIhold, bytVmax, bytVmin, bytMinSamples, bytShaft, bytAcc, _
                                bytAbsThr, bytDelThr, bytFS2StallEn, bytAccShape, bytStepMode, bytDC100En, bytPWMJen)
    End Function

    Public Function I2C_ResetPosition(ByVal bytAddress As Byte) As Byte Implements Interfaces.IHost.I2C_ResetPosition
        Return modI2CLINCommands.I2CResetPosition(bytAddress)
    End Function

    Public Function LIN_SetMotorParam(ByVal bytAddress As Byte, ByVal bytIrun As Byte, ByVal bytIhold As Byte, ByVal bytVmax As Byte, _
    ByVal bytVmin As Byte, ByVal intSecPos As Integer, ByVal bytShaft As Byte, ByVal bytAcc As Byte, _
    ByVal bytPWMFreq As Byte, ByVal bytAccShape As Byte, ByVal bytStepMode As Byte, ByVal bytPWMJEn As Byte) As Byte Implements Interfaces.IHost.LIN_SetMotorParam
        Return modI2CLINCommands.LINSetMotorParam(bytAddress, bytIrun, bytIhold, bytVmax, bytVmin, intSecPos, _
                                bytShaft, bytAcc, bytPWMFreq, bytAccShape, bytStepMode, bytPWMJEn)
    End Function

    Public Function LIN_GetFullStatus1(ByVal bytAddress As Byte) As Byte() Implements Interfaces.IHost.LIN_GetFullStatus1
        Return modI2CLINCommands.LINGetFullStatus1(bytAddress)
    End Function

    Public Function LIN_SetPosition(ByVal bytAddress As Byte, ByVal intPosition As Integer) As Byte Implements Interfaces.IHost.LIN_SetPosition
        Return modI2CLINCommands.LINSetPosition(bytAddress, intPosition)
    End Function

    Public Function LIN_SetStallParam(ByVal bytAddress As Byte, ByVal bytIrun As Byte, ByVal bytIhold As Byte, ByVal bytVmax As Byte, _
    ByVal bytVmin As Byte, ByVal bytMinSamples As Byte, ByVal bytShaft As Byte, ByVal bytAcc As Byte, ByVal bytAbsThr As Byte, _
    ByVal bytDelThr As Byte, ByVal bytFS2StallEn As Byte, ByVal bytAccShape As Byte, ByVal bytStepMode As Byte, ByVal bytDC100En As Byte, _
    ByVal bytPWMJen As Byte) As Byte Implements Interfaces.IHost.LIN_SetStallParam
        Return modI2CLINCommands.LINSetStallParam(bytAddress, bytIrun, bytIhold, bytVmax, bytVmin, bytMinSamples, bytShaft, bytAcc, _
                                bytAbsThr, bytDelThr, bytFS2StallEn, bytAccShape, bytStepMode, bytDC100En, bytPWMJen)
    End Function

    ''' <summary>
    ''' Sends four DynID and ROMP pairs to the addressed LIN node in one call. This member has no
    ''' I2C counterpart here.
    ''' </summary>
    Public Function LIN_AssignID(ByVal bytAddress As Byte, ByVal bytDynID1 As Byte, ByVal bytROMP1 As Byte, ByVal bytDynID2 As Byte, _
    ByVal bytROMP2 As Byte, ByVal bytDynID3 As Byte, ByVal bytROMP3 As Byte, ByVal bytDynID4 As Byte, _
    ByVal bytROMP4 As Byte) As Byte Implements Interfaces.IHost.LIN_AssignID
        Return modI2CLINCommands.LINAssignID(bytAddress, bytDynID1, bytROMP1, bytDynID2, bytROMP2, bytDynID3, bytROMP3, bytDynID4, bytROMP4)
    End Function

    ''' <summary>
    ''' Forwards to LINResetPosition, the LIN counterpart of I2C_ResetPosition.
    ''' </summary>
    Public Function LIN_ResetPosition(ByVal bytAddress As Byte) As Byte Implements Interfaces.IHost.LIN_ResetPosition
        Return modI2CLINCommands.LINResetPosition(bytAddress)
    End Function

#End Region
    End Class
