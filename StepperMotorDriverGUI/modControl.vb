Option Explicit On

Imports System
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO.Ports
Imports System.text
''' <summary>
''' Shared helpers for file, print and clipboard actions on list boxes and text boxes. mintPrintLine
''' and PrintFont are module-level state, so only one print job may use them at a time.
''' </summary>
Module modControl

  ''' <summary>
  ''' Each Print routine resets this to 0 before PrintDocument.Print(). The PrintPage routines
  ''' advance it, so it carries the position from one page call to the next.
  ''' </summary>
  Private mintPrintLine As Integer 'Line number from which printing should start
  ''' <summary>
  ''' The Print routines create this font. The PrintPage routines draw with it, so they must not run
  ''' before one of those has set it.
  ''' </summary>
  Private PrintFont As Font

  'Variable that keeps the program path variable.
  Private strUserDataFolder As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\EvlaNix\Stepper Motor Driver GUI\"
  ''' <summary>
  ''' Returns the loaded file name, or "" when the dialog or the confirmation is cancelled or
  ''' loading fails. The confirmation comes after a file is chosen, so cancelling at either step
  ''' leaves the list unchanged.
  ''' </summary>
  Public Function LoadListbox(ByVal Listbox As ListBox, ByVal strDialogTitle As String, ByVal strDialogDefaultExt As String, ByVal strDialogFilter As String, _
                                               ByVal strDirectory As String, ByVal strListboxDescription As String) As String
    'Declare OpenFileDialog
    Dim OpenFileDialog As New OpenFileDialog
    'Set the title of the dialog box
    OpenFileDialog.Title = strDialogTitle
    OpenFileDialog.DefaultExt = strDialogDefaultExt
    OpenFileDialog.Filter = strDialogFilter
    OpenFileDialog.FileName = ""
    'Set the initial directory to the Docs folder and not to My Documentsfolder
    If Not My.Computer.FileSystem.DirectoryExists(strUserDataFolder & strDirectory) Then
      ' Falls back to My Documents when the data subfolder is missing; loading never creates it.
      ' strDirectory is appended straight after the trailing backslash of strUserDataFolder, so it
      ' should not begin with a separator.
      OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
    Else
      OpenFileDialog.InitialDirectory = strUserDataFolder & strDirectory
    End If

    Try
      Dim strFileName As String
      'Show the dialog box
      If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
        If MessageBox.Show("When loading the " & strListboxDescription & " the current " & strListboxDescription & " will be cleared." & vbCrLf & _
                           "Press OK to continue (current " & strListboxDescription & " will be lost). Press Cancel to cancel this action.", "Load " _
                           & strListboxDescription & "?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Cancel Then
          Return ""
        End If
        'Set strFileName to the file loaded
        strFileName = OpenFileDialog.FileName
        ' Calls the two-argument overload. An exception it throws lands in the Catch below, and
        ' the function then returns "".
        LoadListbox(Listbox, strFileName)
        Return strFileName
      End If
    Catch ex As Exception
      Call ShowError(ex.Message, ex.Source, ex.StackTrace, "Check if .NET Framework 2.0 is installed. If so, report error to EvlaNix.", System.Reflection.MethodInfo.GetCurrentMethod.Name & " Error")
    End Try
    Return ""
  End Function

  ''' <summary>
  ''' Replaces the list contents with one item per line of the file. The list is cleared before
  ''' reading and this overload has no Try, so a read failure leaves a partly filled list and the
  ''' exception goes to the caller.
  ''' </summary>
  Public Sub LoadListbox(ByVal listbox As ListBox, ByVal strFileName As String)
    'Clear the Listbox
    listbox.Items.Clear()

    'Read the content of the loaded file and copy it into the listbox.
    Using myStreamReader As StreamReader = New StreamReader(strFileName)
      ' An empty file leaves the list empty.
      Do While myStreamReader.EndOfStream = False
        listbox.Items.Add(myStreamReader.ReadLine())
      Loop
    End Using
  End Sub

  ''' <summary>
  ''' Saves every item, one per line, whether or not any are selected. If creating the folder fails,
  ''' the error is shown and the dialog still opens.
  ''' </summary>
  Public Sub SaveListbox(ByVal Listbox As ListBox, ByVal strDialogTitle As String, ByVal strDialogDefaultExt As String, _
                         ByVal strDialogFilter As String, ByVal strDirectory As String)
    'Declare a SaveFileDialog
    Dim SaveFileDialog As New SaveFileDialog
    'Set the title of the dialog box
    SaveFileDialog.Title = strDialogTitle
    SaveFileDialog.DefaultExt = strDialogDefaultExt
    SaveFileDialog.Filter = strDialogFilter
    SaveFileDialog.RestoreDirectory = True
    'Set the initial directory to the Docs folder and not the My Documents folder
    If Not My.Computer.FileSystem.DirectoryExists(strUserDataFolder & strDirectory) Then
      Try
        ' CreateDirectory also creates any missing parent folders.
        My.Computer.FileSystem.CreateDirectory(strUserDataFolder & strDirectory)
      Catch ex As Exception
        Dim ErrorMsg As String = ex.Message
        Dim ErrorSource As String = ex.Source
        Dim ErrorStackTrace As String = ex.StackTrace
        Call ShowError(ErrorMsg, ErrorSource, ErrorStackTrace, "This error was cased during creation of the directory " & _
                       strDirectory & ". Create manually a directory " & strDirectory & " and try again.", System.Reflection.MethodInfo.GetCurrentMethod.Name & " Error")
      End Try
    End If
    SaveFileDialog.InitialDirectory = strUserDataFolder & strDirectory
    Try
      Dim strFileName As String
      'Show the dialog box
      If SaveFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
        strFileName = SaveFileDialog.FileName
        'Copy the content of the indicated Listbox into the selected file
        SaveListbox(Listbox, strFileName)
        SaveFileDialog.Dispose()
      End If
    Catch ex As Exception
      Call ShowError(ex.Message, ex.Source, ex.StackTrace, "Check if .NET Framework 2.0 is installed. If so, report error to EvlaNix.", System.Reflection.MethodInfo.GetCurrentMethod.Name & " Error")
    End Try
  End Sub

  ''' <summary>
  ''' Writes every item, one per line, into the file. This overload has no Try, so a write failure
  ''' goes to the caller.
  ''' </summary>
  Public Sub SaveListbox(ByVal Listbox As ListBox, ByVal strFileName As String)
    Using myStreamWriter As New StreamWriter(strFileName)
      For intIndex As Integer = 0 To Listbox.Items.Count - 1
        ' WriteLine writes each item's ToString text. The StreamWriter overwrites an existing
        ' file rather than appending.
        myStreamWriter.WriteLine(Listbox.Items.Item(intIndex))
      Next
    End Using
  End Sub

  ''' <summary>
  ''' Two-box form for files in the SEND:/RECEIVED: layout that SaveTextbox writes. Passing
  ''' blnWarningMsg as False skips the confirmation. Returns the file name, or "" on cancel or
  ''' error.
  ''' </summary>
  Public Function LoadTextbox(ByVal Textbox1 As TextBox, ByVal Textbox2 As TextBox, ByVal strDialogTitle As String, ByVal strDialogDefaultExt As String, ByVal strDialogFilter As String, _
                              ByVal strDirectory As String, ByVal strTextboxDescription As String, ByVal blnWarningMsg As Boolean) As String
    'Declare OpenFileDialog
    Dim OpenFileDialog As New OpenFileDialog
    'Set the title of the dialog box
    OpenFileDialog.Title = strDialogTitle
    OpenFileDialog.DefaultExt = strDialogDefaultExt
    OpenFileDialog.Filter = strDialogFilter
    OpenFileDialog.FileName = ""
    OpenFileDialog.RestoreDirectory = True
    'Set the initial directory
    If Not My.Computer.FileSystem.DirectoryExists(strUserDataFolder & strDirectory) Then
      OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
    Else
      OpenFileDialog.InitialDirectory = strUserDataFolder & strDirectory
    End If

    Try
      Dim strFileName As String
      'Show the dialog box
      If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
        If blnWarningMsg Then
          'Show warning message
          If MessageBox.Show("When loading the " & strTextboxDescription & " the current " & strTextboxDescription & " will be cleared. " & _
                             "Press OK to continue (current " & strTextboxDescription & " will be lost). Press Cancel to cancel this action.", "Load " _
                             & strTextboxDescription & "?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Cancel Then
            Return ""
          End If
        End If
        'Set strFileName to the file loaded
        strFileName = OpenFileDialog.FileName
        If Not LoadTextbox(Textbox1, Textbox2, strFileName) Then Return ""
        Return strFileName
      End If
    Catch ex As Exception
      Call ShowError(ex.Message, ex.Source, ex.StackTrace, "Check if .NET Framework 2.0 is installed. If so, report error to EvlaNix.", "LoadTextbox Error")
    End Try
    Return ""
  End Function

  ''' <summary>
  ''' Reads a master file. Blank lines and lines starting with # are skipped everywhere, so blank
  ''' lines inside the sent text are not restored. The first other line must be exactly "SEND:";
  ''' otherwise an error message is shown and both boxes stay cleared. Lines after it go to
  ''' Textbox1, and those after "RECEIVED:" to Textbox2, each followed by vbCrLf. Returns False
  ''' when the file could not be loaded.
  ''' </summary>
  Public Function LoadTextbox(ByVal Textbox1 As TextBox, ByVal Textbox2 As TextBox, ByVal strFileName As String) As Boolean
    'Load the content of the loaded Sender into textbox.
    Dim line As String
    Dim FirstLineRead As Boolean = False
    Dim SendSection As Boolean = False
    Textbox1.Clear()
    Textbox2.Clear()
    Try
      'Read the content of the loaded file and copy it into the textboxes.
      Using myStreamReader As StreamReader = New StreamReader(strFileName)
        'Check if the first line equals "SEND:".
        Do While myStreamReader.EndOfStream = False
          line = myStreamReader.ReadLine()
          'Only do something if the line is not empty and not starting with a #
          If Not Left(line, 1) = "#" And Not line = "" Then
            ' The markers are compared exactly, so extra spaces or a different letter case make
            ' them unrecognised.
            If Not FirstLineRead And Not line = "SEND:" Then
              MessageBox.Show("First line that doesn't start with '#' should be ""SEND:""!" & vbCrLf & "Master file could not be read.", "Incorrect Master file.", MessageBoxButtons.OK, MessageBoxIcon.Error)
              Return False
            Else
              FirstLineRead = True
            End If
            If Not SendSection And Not line = "RECEIVED:" And Not line = "SEND:" Then
              Textbox1.Text = Textbox1.Text & line & vbCrLf
            ElseIf SendSection Then
              Textbox2.Text = Textbox2.Text & line & vbCrLf
            Else
              ' The "SEND:" line itself is not copied. Lines after "RECEIVED:" go to
              ' Textbox2.
              If line = "RECEIVED:" Then SendSection = True
            End If
          End If
        Loop
      End Using
    Catch ex As Exception
      Call ShowError(ex.Message, ex.Source, ex.StackTrace, "Check if .NET Framework 2.0 is installed. If so, report error to EvlaNix.", "LoadTextBox Error")
      Return False
    End Try
    Return True
  End Function

  ''' <summary>
  ''' Writes two # comment lines, then "SEND:", Textbox1, "RECEIVED:" and Textbox2. A failed folder
  ''' creation aborts and returns "".
  ''' </summary>
  Public Function SaveTextbox(ByVal Textbox1 As TextBox, ByVal Textbox2 As TextBox, ByVal strDialogTitle As String, ByVal strDialogDefaultExt As String, ByVal strDialogFilter As String, ByVal strDirectory As String) As String
    'Declare a SaveFileDialog
    Dim SaveFileDialog As New SaveFileDialog
    'Set the title of the dialog box
    SaveFileDialog.Title = strDialogTitle
    SaveFileDialog.DefaultExt = strDialogDefaultExt
    SaveFileDialog.Filter = strDialogFilter
    SaveFileDialog.RestoreDirectory = True
    'Set the initial directory to the Docs folder and not the My Documents folder
    If Not My.Computer.FileSystem.DirectoryExists(strUserDataFolder & strDirectory) Then
      Try
        My.Computer.FileSystem.CreateDirectory(strUserDataFolder & strDirectory)
      Catch ex As Exception
        Dim ErrorMsg As String = ex.Message
        Dim ErrorSource As String = ex.Source
        Dim ErrorStackTrace As String = ex.StackTrace
        Call ShowError(ErrorMsg, ErrorSource, ErrorStackTrace, "This error was cased during creation of the directory " & _
                       strDirectory & ". Create manually a directory " & strDirectory & " and try again.", "SaveTextbox Error")
        Return ""
      End Try
    End If
    SaveFileDialog.InitialDirectory = strUserDataFolder & strDirectory
    Try
      Dim strFileName As String
      'Show the dialog box
      If SaveFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
        'Copy the content of the indicated (Send and reply) Textbox into the selected file
        strFileName = SaveFileDialog.FileName
        Using myStreamWriter As New StreamWriter(SaveFileDialog.FileName)
          ' WriteLine plus vbCrLf leaves a blank line after each header line. The loader skips
          ' blank and # lines, so both are ignored on load. CStr formats the time by the current
          ' culture.
          myStreamWriter.WriteLine("#This Master data was saved on " & CStr(My.Computer.Clock.LocalTime) & "." & vbCrLf)
          myStreamWriter.WriteLine("#Comment can be added by adding # at the beginning of the line." & vbCrLf)
          myStreamWriter.WriteLine("SEND:")
          ' The extra vbCrLf puts a blank line before "RECEIVED:", which the loader also skips.
          myStreamWriter.WriteLine(Textbox1.Text & vbCrLf)
          myStreamWriter.WriteLine("RECEIVED:")
          myStreamWriter.WriteLine(Textbox2.Text)
        End Using
        Return strFileName
      End If
    Catch ex As Exception
      Call ShowError(ex.Message, ex.Source, ex.StackTrace, "Check if .NET Framework 2.0 is installed. If so, report error to EvlaNix.", "SaveTextbox Error")
    End Try
    Return ""
  End Function
  ''' <summary>
  ''' One-box form that loads the whole file as-is into Textbox. Returns the file name, or "" on
  ''' cancel or error.
  ''' </summary>
  Public Function LoadTextbox(ByVal Textbox As TextBox, ByVal strDialogTitle As String, ByVal strDialogDefaultExt As String, ByVal strDialogFilter As String, _
                              ByVal strDirectory As String, ByVal strTextboxDescription As String, ByVal blnWarningMsg As Boolean) As String
    'Declare OpenFileDialog
    Dim OpenFileDialog As New OpenFileDialog
    'Set the title of the dialog box
    OpenFileDialog.Title = strDialogTitle
    OpenFileDialog.DefaultExt = strDialogDefaultExt
    OpenFileDialog.Filter = strDialogFilter
    OpenFileDialog.FileName = ""
    OpenFileDialog.RestoreDirectory = True
    'Set the initial directory
    If Not My.Computer.FileSystem.DirectoryExists(strUserDataFolder & strDirectory) Then
      OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
    Else
      OpenFileDialog.InitialDirectory = strUserDataFolder & strDirectory
    End If

    Try
      Dim strFileName As String
      'Show the dialog box
      If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
        If blnWarningMsg Then
          'Show warning message
          If MessageBox.Show("When loading the " & strTextboxDescription & " the current " & strTextboxDescription & " will be cleared. " & _
                             "Press OK to continue (current " & strTextboxDescription & " will be lost). Press Cancel to cancel this action.", "Load " _
                             & strTextboxDescription & "?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Cancel Then
            Return ""
          End If
        End If
        'Set strFileName to the file loaded
        strFileName = OpenFileDialog.FileName
        If Not LoadTextbox(Textbox, strFileName) Then Return ""
        Return strFileName
      End If
    Catch ex As Exception
      Call ShowError(ex.Message, ex.Source, ex.StackTrace, "Check if .NET Framework 2.0 is installed. If so, report error to EvlaNix.", "LoadTextbox Error")
    End Try
    Return ""
  End Function

  ''' <summary>
  ''' ReadToEnd keeps the file's line endings. The box is cleared first, so it stays empty if
  ''' reading fails, and False is returned.
  ''' </summary>
  Public Function LoadTextbox(ByVal Textbox As TextBox, ByVal strFileName As String) As Boolean
    'Load the content of the loaded Sender into textbox.
    Dim strTextboxContent As String
    Textbox.Clear()
    Try
      'Read the content of the loaded file and copy it into the textbox.
      Using myStreamReader As StreamReader = New StreamReader(strFileName)
        strTextboxContent = myStreamReader.ReadToEnd()
      End Using
      Textbox.Text = strTextboxContent
    Catch ex As Exception
      Call ShowError(ex.Message, ex.Source, ex.StackTrace, "Check if .NET Framework 2.0 is installed. If so, report error to EvlaNix.", "LoadTextBox Error")
      Return False
    End Try
    Return True
  End Function

  ''' <summary>
  ''' Writes Textbox.Text followed by one line ending. A failed folder creation aborts and returns
  ''' "".
  ''' </summary>
  Public Function SaveTextbox(ByVal Textbox As TextBox, ByVal strDialogTitle As String, ByVal strDialogDefaultExt As String, ByVal strDialogFilter As String, ByVal strDirectory As String) As String
    'Declare a SaveFileDialog
    Dim SaveFileDialog As New SaveFileDialog
    'Set the title of the dialog box
    SaveFileDialog.Title = strDialogTitle
    SaveFileDialog.DefaultExt = strDialogDefaultExt
    SaveFileDialog.Filter = strDialogFilter
    SaveFileDialog.RestoreDirectory = True
    'Set the initial directory to the Docs folder and not the My Documents folder
    If Not My.Computer.FileSystem.DirectoryExists(strUserDataFolder & strDirectory) Then
      Try
        My.Computer.FileSystem.CreateDirectory(strUserDataFolder & strDirectory)
      Catch ex As Exception
        Dim ErrorMsg As String = ex.Message
        Dim ErrorSource As String = ex.Source
        Dim ErrorStackTrace As String = ex.StackTrace
        Call ShowError(ErrorMsg, ErrorSource, ErrorStackTrace, "This error was cased during creation of the directory " & _
                       strDirectory & ". Create manually a directory " & strDirectory & " and try again.", "SaveTextbox Error")
        Return ""
      End Try
    End If
    SaveFileDialog.InitialDirectory = strUserDataFolder & strDirectory
    Try
      Dim strFileName As String
      'Show the dialog box
      If SaveFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
        'Copy the content of the Textbox into the selected file.
        strFileName = SaveFileDialog.FileName
        Using myStreamWriter As New StreamWriter(SaveFileDialog.FileName)
          myStreamWriter.WriteLine(Textbox.Text)
        End Using
        Return strFileName
      End If
    Catch ex As Exception
      Call ShowError(ex.Message, ex.Source, ex.StackTrace, "Check if .NET Framework 2.0 is installed. If so, report error to EvlaNix.", "SaveTextbox Error")
    End Try
    Return ""
  End Function
  ''' <summary>
  ''' Prepares and starts printing a list. PrintPageListbox draws the pages and reads the PrintRange
  ''' of the PrintDialog it is given, so it must receive this same dialog.
  ''' </summary>
  Public Sub PrintListbox(ByVal PrintDialog As PrintDialog, ByVal PrintDocument As PrintDocument, ByVal Listbox As Listbox, ByVal strDocName As String)
    Try
      'Only allow the 'Selection' print range when items are selected.
      If Listbox.SelectedItems.Count = 0 Then
        ' Without a selection the Selection range would print nothing, so it is disabled.
        PrintDialog.AllowSelection = False
      Else
        PrintDialog.AllowSelection = True
      End If
      'Show the print dialog box
      If PrintDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
        'Set the printer properties.
        PrintDocument.DocumentName = strDocName
        ' PrintPageListbox uses these settings' PrintRange to choose between all items and the
        ' selected ones.
        PrintDocument.PrinterSettings = PrintDialog.PrinterSettings

        'Create the font to be used when printing the text
        PrintFont = New Font("Arial", 10, FontStyle.Regular)

        'Set the text line number at zero
        mintPrintLine = 0

        'Start printing the document
        PrintDocument.Print()
      End If
    Catch ex As Exception
      ShowError(ex.Message, ex.Source, ex.StackTrace, "", System.Reflection.MethodInfo.GetCurrentMethod().Name & " Error")
    End Try
  End Sub
  ''' <summary>
  ''' Draws one page of the list, one line every 15 units down from the top margin. mintPrintLine
  ''' counts the items already printed, and HasMorePages stays true while items remain. Ranges other
  ''' than AllPages and Selection draw nothing. In the Selection range mintPrintLine indexes
  ''' SelectedItems, so selected items print one after another without the gaps between them.
  ''' </summary>
  Public Sub PrintPageListbox(ByVal Printdialog As PrintDialog, ByVal Listbox As ListBox, ByVal e As PrintPageEventArgs)
    Dim shortLinesPerPage As Short = 0
    Dim shortVerticalPosition As Short = 0
    Dim intPageEndLine As Integer

    Try
      ' MarginBounds is in hundredths of an inch, so a height of 900 gives 60 lines per page.
      ' Storing the Double result in a Short rounds it: 1000 / 15 = 66.67 becomes 67.
      shortLinesPerPage = e.MarginBounds.Height / 15

      'Set the last line of the page.
      intPageEndLine = mintPrintLine + shortLinesPerPage

      If Printdialog.PrinterSettings.PrintRange = PrintRange.AllPages Then
        'Loop from current text line to page end line
        Do While mintPrintLine < intPageEndLine
          'Check if there are more pages.
          If mintPrintLine = Listbox.Items.Count Then Exit Do
          'Write text line to temporary graphics page
          e.Graphics.DrawString(Listbox.Items(mintPrintLine), PrintFont, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top + (15 * shortVerticalPosition))
          'Print to next text line
          mintPrintLine = mintPrintLine + 1
          'Go 15 pixels down
          shortVerticalPosition = shortVerticalPosition + 1
        Loop
        'Determine whether more pages should be printed
        If mintPrintLine < Listbox.Items.Count Then
          ' Requests another PrintPage call, which continues from mintPrintLine.
          e.HasMorePages = True
        Else
          e.HasMorePages = False
        End If
      ElseIf Printdialog.PrinterSettings.PrintRange = PrintRange.Selection Then
        'Loop from current text line to page end line
        Do While mintPrintLine < intPageEndLine
          'Check if there are more pages.
          If mintPrintLine = Listbox.SelectedItems.Count Then Exit Do
          'Write text line to temporary graphics page
          e.Graphics.DrawString(Listbox.SelectedItems(mintPrintLine), PrintFont, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top + (15 * shortVerticalPosition))
          'Print to next text line
          mintPrintLine = mintPrintLine + 1
          'Go 15 pixels down
          shortVerticalPosition = shortVerticalPosition + 1
        Loop
        'Determine whether more pages should be printed
        If mintPrintLine < Listbox.SelectedItems.Count Then
          e.HasMorePages = True
        Else
          e.HasMorePages = False
        End If
      End If

    Catch ex As Exception
      ShowError(ex.Message, ex.Source, ex.StackTrace, "", System.Reflection.MethodInfo.GetCurrentMethod().Name & " Error")
    End Try
  End Sub

  ''' <summary>
  ''' Two-box print. Selection is disabled because PrintPageTextbox for two boxes draws only in the
  ''' AllPages range.
  ''' </summary>
  Public Sub PrintTextbox(ByVal PrintDialog As PrintDialog, ByVal PrintDocument As PrintDocument, ByVal Textbox1 As Textbox, ByVal Textbox2 As Textbox, ByVal strDocName As String)
    Try
      'Only allow the 'All pages' print range.
      PrintDialog.AllowSelection = False
      'Show the print dialog box
      If PrintDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
        'Set the printer properties.
        PrintDocument.DocumentName = strDocName
        PrintDocument.PrinterSettings = PrintDialog.PrinterSettings

        'Create the font to be used when printing the text
        PrintFont = New Font("Arial", 10, FontStyle.Regular)

        'Set the text line number at zero
        mintPrintLine = 0

        'Start printing the document
        PrintDocument.Print()
      End If
    Catch ex As Exception
      ShowError(ex.Message, ex.Source, ex.StackTrace, "", System.Reflection.MethodInfo.GetCurrentMethod().Name & " Error")
    End Try
  End Sub
  ''' <summary>
  ''' Draws a header, both boxes and their labels as one string from the top margin. HasMorePages is
  ''' never set here, so it keeps its default of False and only one page is printed.
  ''' </summary>
  Public Sub PrintPageTextbox(ByVal Printdialog As PrintDialog, ByVal Textbox1 As Textbox, ByVal Textbox2 As Textbox, ByVal e As PrintPageEventArgs)

    Dim shortLinesPerPage As Short = 0
    Dim shortVerticalPosition As Short = 0
    Dim strText As String
    Dim intPageEndLine As Integer

    shortLinesPerPage = e.MarginBounds.Height / 15

    'Set the last line of the page.
    intPageEndLine = mintPrintLine + shortLinesPerPage

    Try
      shortLinesPerPage = e.MarginBounds.Height / 15

      'Set the last line of the page.
      intPageEndLine = mintPrintLine + shortLinesPerPage

      If Printdialog.PrinterSettings.PrintRange = PrintRange.AllPages Then
        ' The time is taken when the page is drawn, not when the file was saved.
        strText = "Master data printed on " & CStr(My.Computer.Clock.LocalTime) & vbCrLf & vbCrLf
        strText = strText & "SEND:" & vbCrLf & Textbox1.Text & vbCrLf & vbCrLf
        strText = strText & "RECEIVE:" & vbCrLf & Textbox2.Text
        'Write text line to temporary graphics page
        e.Graphics.DrawString(strText, PrintFont, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top)
      End If

    Catch ex As Exception
      ShowError(ex.Message, ex.Source, ex.StackTrace, "", System.Reflection.MethodInfo.GetCurrentMethod().Name & " Error")
    End Try
  End Sub
  ''' <summary>
  ''' One-box print that offers the Selection range only when some text is selected.
  ''' </summary>
  Public Sub PrintTextbox(ByVal PrintDialog As PrintDialog, ByVal PrintDocument As PrintDocument, ByVal Textbox As Textbox, ByVal strDocName As String)
    Try
      'Only allow the 'Selection' print range when text is selected.
      If Textbox.SelectionLength = 0 Then
        PrintDialog.AllowSelection = False
      Else
        PrintDialog.AllowSelection = True
      End If

      'Show the print dialog box
      If PrintDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
        'Set the printer properties.
        PrintDocument.DocumentName = strDocName
        PrintDocument.PrinterSettings = PrintDialog.PrinterSettings

        'Create the font to be used when printing the text
        PrintFont = New Font("Arial", 10, FontStyle.Regular)

        'Set the text line number at zero
        mintPrintLine = 0

        'Start printing the document
        PrintDocument.Print()
      End If
    Catch ex As Exception
      ShowError(ex.Message, ex.Source, ex.StackTrace, "", System.Reflection.MethodInfo.GetCurrentMethod().Name & " Error")
    End Try
  End Sub
  ''' <summary>
  ''' Draws one page of the box text, or of its selected text, split at carriage returns.
  ''' mintPrintLine counts the lines already printed.
  ''' </summary>
  Public Sub PrintPageTextbox(ByVal Printdialog As PrintDialog, ByVal Textbox As TextBox, ByVal e As PrintPageEventArgs)

    Dim shortLinesPerPage As Short = 0
    Dim shortVerticalPosition As Short = 0
    Dim strLine() As String
    Dim intPageEndLine As Integer

    ' Same arithmetic as PrintPageListbox: a margin height of 900 gives 60 lines.
    shortLinesPerPage = e.MarginBounds.Height / 15

    'Set the last line of the page.
    intPageEndLine = mintPrintLine + shortLinesPerPage

    Try
      'Calculated number of lines on one page.
      shortLinesPerPage = e.MarginBounds.Height / 15

      'Set the last line of the page.
      intPageEndLine = mintPrintLine + shortLinesPerPage

      If Printdialog.PrinterSettings.PrintRange = PrintRange.AllPages Then
        'Create string line that contains each line of the Textbox.Text string.
        strLine = Replace(Textbox.Text, vbCrLf, vbCr).Split(vbCr)

        'Loop from current text line to page end line
        Do While mintPrintLine < intPageEndLine
          'Check if there are more pages.
          If mintPrintLine = strLine.Length Then Exit Do
          'Write text line to temporary graphics page
          e.Graphics.DrawString(strLine(mintPrintLine), PrintFont, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top + (15 * shortVerticalPosition))
          'Print to next text line
          mintPrintLine = mintPrintLine + 1
          'Go 15 pixels down
          shortVerticalPosition = shortVerticalPosition + 1
        Loop
        'Determine whether more pages should be printed
        If mintPrintLine < strLine.Length Then
          e.HasMorePages = True
        Else
          e.HasMorePages = False
        End If
      ElseIf Printdialog.PrinterSettings.PrintRange = PrintRange.Selection Then
        'Create string line that contains each line of the selected text.
        strLine = Replace(Textbox.SelectedText, vbCrLf, vbCr).Split(vbCr)
        'Loop from current text line to page end line
        Do While mintPrintLine < intPageEndLine
          'Check if there are more pages.
          If mintPrintLine = strLine.Length Then Exit Do
          'Write text line to temporary graphics page
          e.Graphics.DrawString(strLine(mintPrintLine), PrintFont, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top + (15 * shortVerticalPosition))
          'Print to next text line
          mintPrintLine = mintPrintLine + 1
          'Go 15 pixels down
          shortVerticalPosition = shortVerticalPosition + 1
        Loop
        'Determine whether more pages should be printed
        If mintPrintLine < strLine.Length Then
          e.HasMorePages = True
        Else
          e.HasMorePages = False
        End If
      End If
    Catch ex As Exception
      ShowError(ex.Message, ex.Source, ex.StackTrace, "", System.Reflection.MethodInfo.GetCurrentMethod().Name & " Error")
    End Try
  End Sub

  ''' <summary>
  ''' Copies the selected items, or every item when none is selected, each followed by a line
  ''' ending. With an empty list strSelection stays Nothing; Clipboard.SetText then raises an error,
  ''' which the Catch reports.
  ''' </summary>
  Public Sub CopyListbox(ByVal Listbox As Listbox)
    Dim strSelection As String = Nothing
    Dim intIndex As Integer
    Try
      'Copy the selection of the Listbox to the Windows Clipboard.
      If Listbox.SelectedItems.count <> 0 Then
        For intIndex = 0 To Listbox.SelectedItems.count - 1
          strSelection = strSelection & Listbox.SelectedItems(intIndex) & vbNewLine
        Next
      Else
        For intIndex = 0 To Listbox.Items.count - 1
          strSelection = strSelection & Listbox.Items(intIndex) & vbNewLine
        Next
      End If
      ' Clipboard calls need an STA thread. Any exception they raise is reported by the Catch.
      Clipboard.Clear()
      Clipboard.SetText(strSelection)
    Catch ex As Exception
      ShowError(ex.Message, ex.Source, ex.StackTrace, "Content could not be copied to the clipboard.", System.Reflection.MethodInfo.GetCurrentMethod().Name & " Error")
    End Try
  End Sub
  ''' <summary>
  ''' Copies the selected text, or all text when nothing is selected. Joining Nothing with &amp;
  ''' yields the other string. An empty box gives an empty string, which Clipboard.SetText rejects,
  ''' so the error dialog appears.
  ''' </summary>
  Public Sub CopyTextbox(ByVal Textbox As Textbox)
    'Copy the content of the Textbox to the Windows Clipboard.
    Dim strSelection As String = Nothing
    Try
      If Textbox.SelectionLength <> 0 Then
        strSelection = strSelection & Textbox.SelectedText
      Else
        strSelection = strSelection & Textbox.Text
      End If
      Clipboard.Clear()
      Clipboard.SetText(strSelection)
    Catch ex As Exception
      ShowError(ex.Message, ex.Source, ex.StackTrace, "Content could not be copied to the clipboard.", System.Reflection.MethodInfo.GetCurrentMethod().Name & " Error")
    End Try
  End Sub

  Public Sub CopyTextbox(ByVal Textbox1 As Textbox, ByVal Textbox2 As Textbox)
    'Copy the content of the Textbox to the Windows Clipboard.
    Dim strSelection As String = Nothing
    Try
      ' Uses the same SEND:/RECEIVED: markers as the saved master file, but without its comment
      ' lines.
      strSelection = "SEND:" & vbCrLf & Textbox1.Text & vbCrLf
      strSelection = strSelection & "RECEIVED:" & vbCrLf & Textbox2.Text
      Clipboard.Clear()
      Clipboard.SetText(strSelection)
    Catch ex As Exception
      ShowError(ex.Message, ex.Source, ex.StackTrace, "Content could not be copied to the clipboard.", "CopyListbox Error")
    End Try
  End Sub

  ''' <summary>
  ''' Adds one line to a history list, with the time in front when blnTimeStamp is set, and
  ''' scrolls the list so that the new line shows.
  ''' </summary>
  Public Sub AddHistory(ByVal Listbox As ListBox, ByVal strText As String, ByVal blnTimeStamp As Boolean)
    If blnTimeStamp Then strText = Now.ToLongTimeString & " " & strText
    Listbox.Items.Add(strText)
    Listbox.TopIndex = Listbox.Items.Count - 1
  End Sub

  ''' <summary>
  ''' Shows the help page, a path below the application folder that starts with a backslash, in
  ''' the help form that Help holds; a new one is made when there is none or it was closed.
  ''' </summary>
  Public Sub ShowHelp(ByRef Help As frmHelp, ByVal strHelpFile As String)
    If Help Is Nothing OrElse Help.IsDisposed Then Help = New frmHelp
    Help.wbbHelp.Navigate(My.Application.Info.DirectoryPath & strHelpFile)
    Help.Show()
    Help.BringToFront()
  End Sub

  ''' <summary>
  ''' Writes the system information log and opens it from the user's documents folder, where
  ''' LogSystemInfo writes it. If LogSystemInfo did not produce it, nothing is shown; if no program
  ''' opens .txt files, the error is shown.
  ''' </summary>
  Public Sub ShowSystemInfo()
    Dim strLogFile As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Northwind Electronics\Stepper Motor Driver GUI\SystemInfoLog.txt"

    Call LogSystemInfo("SystemInfoLog")
    If My.Computer.FileSystem.FileExists(strLogFile) Then
      Try
        Process.Start(strLogFile)
      Catch ex As Exception
        modErrorTranslation.ShowError(ex.Message, ex.Source, ex.StackTrace, "Make sure a program that opens .txt files is installed!", "SystemInfoToolStripMenuItem_Click Error")
      End Try
    End If
  End Sub

  ''' <summary>
  ''' Of the four coil current tables, the one of the driver chosen in the welcome wizard; Nothing
  ''' for a driver without one.
  ''' </summary>
  Public Function CurrentTable(ByVal Table51x() As String, ByVal Table52x() As String, ByVal Table53x() As String, ByVal Table54x() As String) As String()
    Select Case frmWelcome.cmbStepperDriver.Text
      Case "AMIS-30511", "AMIS-30512"
        Return Table51x
      Case "AMIS-30521", "AMIS-30522"
        Return Table52x
      Case "AMIS-30531", "AMIS-30532"
        Return Table53x
      Case "AMIS-30541", "AMIS-30542"
        Return Table54x
      Case Else
        Return Nothing
    End Select
  End Function

  ''' <summary>
  ''' Selects the first item of every combo box below the control that has items and no selection.
  ''' </summary>
  Public Sub SelectFirstItems(ByVal Parent As Control)
    For Each Child As Control In Parent.Controls
      Dim Combo As ComboBox = TryCast(Child, ComboBox)
      If Combo IsNot Nothing AndAlso Combo.Items.Count > 0 AndAlso Combo.SelectedIndex = -1 Then Combo.SelectedIndex = 0
      SelectFirstItems(Child)
    Next
  End Sub

  ''' <summary>
  ''' Shows the copy cursor while files are dragged over a control that takes a dropped file.
  ''' </summary>
  Public Sub DragEnterFile(ByVal e As DragEventArgs)
    If e.Data.GetDataPresent(DataFormats.FileDrop) Then
      e.Effect = DragDropEffects.Copy
    Else
      e.Effect = DragDropEffects.None
    End If
  End Sub

  ''' <summary>
  ''' Loads the file dropped on a list, one item a line. Returns the file name, or "" when more
  ''' than one file or a file without the extension strExtension was dropped, or the question
  ''' asked for a list that has items was cancelled.
  ''' </summary>
  Public Function DropListbox(ByVal Listbox As ListBox, ByVal e As DragEventArgs, ByVal strExtension As String, ByVal strListboxDescription As String) As String
    Dim strFileName As String = DroppedFile(e, strExtension, strListboxDescription)
    If strFileName = "" OrElse Not ConfirmLoad(strListboxDescription, Listbox.Items.Count > 0) Then Return ""
    Try
      LoadListbox(Listbox, strFileName)
      Return strFileName
    Catch ex As Exception
      Call ShowError(ex.Message, ex.Source, ex.StackTrace, "Check if .NET Framework 2.0 is installed. If so, report error to EvlaNix.", "DropListbox Error")
    End Try
    Return ""
  End Function

  ''' <summary>
  ''' Two-box form: loads a master file (SEND:/RECEIVED:) dropped on either box. The same checks
  ''' as DropListbox; the question is asked when blnWarningMsg is set.
  ''' </summary>
  Public Function DropTextbox(ByVal Textbox1 As TextBox, ByVal Textbox2 As TextBox, ByVal e As DragEventArgs, ByVal strExtension As String, _
                              ByVal strTextboxDescription As String, ByVal blnWarningMsg As Boolean) As String
    Dim strFileName As String = DroppedFile(e, strExtension, strTextboxDescription)
    If strFileName = "" OrElse Not ConfirmLoad(strTextboxDescription, blnWarningMsg) Then Return ""
    If Not LoadTextbox(Textbox1, Textbox2, strFileName) Then Return ""
    Return strFileName
  End Function

  ''' <summary>
  ''' One-box form: loads the whole dropped file into the box.
  ''' </summary>
  Public Function DropTextbox(ByVal Textbox As TextBox, ByVal e As DragEventArgs, ByVal strExtension As String, _
                              ByVal strTextboxDescription As String, ByVal blnWarningMsg As Boolean) As String
    Dim strFileName As String = DroppedFile(e, strExtension, strTextboxDescription)
    If strFileName = "" OrElse Not ConfirmLoad(strTextboxDescription, blnWarningMsg) Then Return ""
    If Not LoadTextbox(Textbox, strFileName) Then Return ""
    Return strFileName
  End Function

  ''' <summary>
  ''' The one file of a drop when its extension is strExtension (any letter case); else "" after
  ''' a message.
  ''' </summary>
  Private Function DroppedFile(ByVal e As DragEventArgs, ByVal strExtension As String, ByVal strFileDescription As String) As String
    Dim strFiles() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())

    'Filter out wrong drag and drops.
    If strFiles.Length > 1 Then
      MessageBox.Show("It's not allowed to drag and drop more than 1 file!", "Incorrect drag and drop", _
      MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      Return ""
    End If
    If LCase(Path.GetExtension(strFiles(0))) <> "." & strExtension Then
      MessageBox.Show("Only " & strFileDescription & " files may be dropped here (*." & strExtension & ")!", "Incorrect " & strFileDescription & " file", _
      MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      Return ""
    End If
    Return strFiles(0)
  End Function

  ''' <summary>
  ''' The question LoadListbox asks before it replaces a list; True without asking when
  ''' blnWarningMsg is not set.
  ''' </summary>
  Private Function ConfirmLoad(ByVal strDescription As String, ByVal blnWarningMsg As Boolean) As Boolean
    If Not blnWarningMsg Then Return True
    Return MessageBox.Show("When loading the " & strDescription & " the current " & strDescription & " will be cleared." & vbCrLf & _
                           "Press OK to continue (current " & strDescription & " will be lost). Press Cancel to cancel this action.", "Load " _
                           & strDescription & "?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK
  End Function

  ''' <summary>
  ''' Sends the bytes typed in TextboxSend through SendReadData and writes the bytes of the reply,
  ''' hex, in TextboxReceived. The bytes are hex numbers of one or two digits, an "&amp;H" in front
  ''' allowed, with spaces, commas or line breaks between them. A CAN frame gets room for a reply
  ''' of up to 8 data bytes; an SPI reply is as long as the frame. Text that is not hex bytes and a
  ''' reply code give a message and leave TextboxReceived as it was (False).
  ''' </summary>
  Public Function SendMasterData(ByVal TextboxSend As TextBox, ByVal TextboxReceived As TextBox, ByVal blnCANMessage As Boolean) As Boolean
    Dim strBytes() As String = TextboxSend.Text.Split(New Char() {" "c, ","c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
    Dim bytData(strBytes.Length - 1) As Byte
    Dim bytReceived() As Byte
    Dim strReceived As String = ""
    Dim intIndex As Integer

    For intIndex = 0 To strBytes.Length - 1
      If Not HexByte(strBytes(intIndex), bytData(intIndex)) Then
        MessageBox.Show("""" & strBytes(intIndex) & """ is not a hex byte." & vbCrLf & "Type the bytes to send as hex numbers of 1 or 2 digits, e.g. 01 00.", _
                        "Incorrect Master data", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Return False
      End If
    Next
    If bytData.Length = 0 Then
      MessageBox.Show("Type the bytes to send as hex numbers of 1 or 2 digits, e.g. 01 00.", "No Master data", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      Return False
    End If

    If blnCANMessage Then
      bytReceived = SendReadData(bytData, True, 8)
    Else
      bytReceived = SendReadData(bytData)
    End If
    ' Index 0 is the reply code of the adapter, the bytes received follow it.
    If ShowError(bytReceived(0), "Master Error") Then Return False
    For intIndex = 1 To bytReceived.Length - 1
      If intIndex > 1 Then strReceived &= " "
      strReceived &= bytReceived(intIndex).ToString("X2")
    Next
    TextboxReceived.Text = strReceived
    Return True
  End Function

  ''' <summary>
  ''' Asks for a byte (hex) and selects where it next stands in TextboxReceived, after the current
  ''' selection, or else from the top.
  ''' </summary>
  Public Sub LocateByte(ByVal TextboxReceived As TextBox)
    Dim strByte As String = InputBox("Byte to locate in the data received (hex):", "Locate").Trim()
    Dim bytByte As Byte
    Dim mtcByte As System.Text.RegularExpressions.Match

    If strByte = "" Then Exit Sub
    If Not HexByte(strByte, bytByte) Then
      MessageBox.Show("""" & strByte & """ is not a hex byte.", "Locate", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      Exit Sub
    End If

    ' A byte is two hex digits with no other hex digit beside them.
    Dim rgxByte As New System.Text.RegularExpressions.Regex("(?<![0-9A-Fa-f])" & bytByte.ToString("X2") & "(?![0-9A-Fa-f])", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
    mtcByte = rgxByte.Match(TextboxReceived.Text, Math.Min(TextboxReceived.SelectionStart + TextboxReceived.SelectionLength, TextboxReceived.TextLength))
    If Not mtcByte.Success Then mtcByte = rgxByte.Match(TextboxReceived.Text)
    If Not mtcByte.Success Then
      MessageBox.Show("Byte " & bytByte.ToString("X2") & " is not in the data received.", "Locate", MessageBoxButtons.OK, MessageBoxIcon.Information)
      Exit Sub
    End If
    TextboxReceived.Focus()
    TextboxReceived.Select(mtcByte.Index, 2)
    TextboxReceived.ScrollToCaret()
  End Sub

  ''' <summary>
  ''' One byte written in hex: one or two digits, an "&amp;H" in front allowed.
  ''' </summary>
  Private Function HexByte(ByVal strByte As String, ByRef bytByte As Byte) As Boolean
    If strByte.ToUpper().StartsWith("&H") Then strByte = strByte.Substring(2)
    If strByte.Length < 1 Or strByte.Length > 2 Then Return False
    Return Byte.TryParse(strByte, Globalization.NumberStyles.AllowHexSpecifier, Nothing, bytByte)
  End Function

  ''' <summary>
  ''' Draws one page of what the tab named strPrintTab prints: the history list, the two master
  ''' boxes or the script. Each Print routine of a form sets strPrintTab before printing.
  ''' </summary>
  Public Sub PrintPageTab(ByVal strPrintTab As String, ByVal PrintDialog As PrintDialog, ByVal Listbox As ListBox, ByVal Textbox1 As TextBox, _
                          ByVal Textbox2 As TextBox, ByVal TextboxScript As TextBox, ByVal e As PrintPageEventArgs)
    Select Case strPrintTab
      Case "History"
        PrintPageListbox(PrintDialog, Listbox, e)
      Case "Master"
        PrintPageTextbox(PrintDialog, Textbox1, Textbox2, e)
      Case "Scripting"
        PrintPageTextbox(PrintDialog, TextboxScript, e)
    End Select
  End Sub

  ''' <summary>
  ''' The closing question of the register forms, as frmStall_Pro asks it: Yes also closes the
  ''' welcome form, which ends the program; No keeps the form open.
  ''' </summary>
  Public Sub ConfirmExit(ByVal e As FormClosingEventArgs)
    'Ask for confirmation and also close the welcome form
    If MessageBox.Show("Are you sure you want to exit?" & ControlChars.CrLf & _
                       "Choose No to cancel exit.", "Are you sure you want to exit?", MessageBoxButtons.YesNo, _
                       MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
      frmWelcome.Close()
    Else
      e.Cancel = True
    End If
  End Sub

  ''' <summary>
  ''' A value in the "&amp;H00" notation of the designer's hex combo boxes.
  ''' </summary>
  Public Function RegisterHex(ByVal intValue As Integer) As String
    Return "&H" & Hex(intValue).PadLeft(2, "0"c)
  End Function

  ''' <summary>
  ''' Fills a value combo box (when given) with 0 to intCount - 1 and its hex twin with the same
  ''' values in hex notation.
  ''' </summary>
  Public Sub FillIndexCombos(ByVal cmbValue As ComboBox, ByVal cmbHex As ComboBox, ByVal intCount As Integer)
    For intIndex As Integer = 0 To intCount - 1
      If cmbValue IsNot Nothing Then cmbValue.Items.Add(CStr(intIndex))
      cmbHex.Items.Add(RegisterHex(intIndex))
    Next
  End Sub

End Module
