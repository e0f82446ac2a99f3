' Keeps a table of up to 256 error messages and hints loaded from a tab-separated text file, shows
' errors to the user in message boxes, and appends each shown message to a per-day log file in the
' user's Documents folder. The ShowError overloads all end in LogError (the byte-code overload
' only when asked). On its first call, LogError creates the log folder, trims old logs and fixes
' the log file name through SetErrorLog. LoadErrorTable must run before a byte code is shown or
' looked up; otherwise the table entries are still Nothing and the text after each prefix is
' blank. LogSystemInfo gathers machine, runtime and installed-tool details from the registry and
' the My namespace into a separate report file, and logs write failures through LogError.
Option Explicit On

Module modErrorTranslation
    ''' <summary>
    ''' Indexed directly by byte error code, so entries 0 through 255 cover every Byte value; codes
    ''' never filled by LoadErrorTable stay Nothing.
    ''' </summary>
    Private mstrErrorString(255) As String
    Private mstrErrorHint(255) As String
    ''' <summary>
    ''' Stays Nothing until the first LogError call, which both prepares the log folder and sets
    ''' this name; every later call in the same run reuses it.
    ''' </summary>
    Private mstrErrorLogFileName As String = Nothing
    
    '*** Loads the ErrorCodes file (*.txt) with all possible error codes
    Public Sub LoadErrorTable()

        Try
            ' Resolved against the process's current working directory, so the file is found only
            ' when that directory holds ErrorCodes.txt; a missing file lands in the
            ' FileNotFoundException handler below.
            Dim objFileStream As System.IO.FileStream = New System.IO.FileStream(My.Computer.FileSystem.CurrentDirectory & "\ErrorCodes.txt", IO.FileMode.Open, IO.FileAccess.Read)
            Dim objStreamReader As System.IO.StreamReader = New System.IO.StreamReader(objFileStream)

            ' Each entry is three lines: a marker line containing "Errorcode:" with the numeric
            ' code in its second tab field, then a text line and a hint line whose third tab field
            ' holds the message. Lines without the marker are skipped.
            Do Until objStreamReader.EndOfStream = True
                Dim strSplitArray As String()
                Dim strSplitArray2 As String()
                Dim strSplitArray4 As String()
                Dim strTemp As String

                strTemp = objStreamReader.ReadLine()
                ' InStr returns the 1-based position of the marker or 0, and the If treats any
                ' nonzero position as True.
                If InStr(1, strTemp, "Errorcode:") Then
                    'Get error code linenumber
                    strSplitArray = Split(strTemp, vbTab)

                    'Get error code
                    strTemp = objStreamReader.ReadLine
                    ' The text line is consumed even when its field check fails, so the hint is
                    ' always taken from the second line after the marker.
                    strSplitArray2 = Split(strTemp, vbTab)
                    If UBound(strSplitArray2) >= 2 Then
                        ' Val reads the leading number of the field, e.g. "12" gives 12, and a
                        ' non-numeric field gives 0, so such entries land in slot 0. An index
                        ' above 255 throws, which is reported through the general handler and ends
                        ' loading at that entry.
                        mstrErrorString(Val(strSplitArray(1))) = Trim(strSplitArray2(2))
                    End If

                    strTemp = objStreamReader.ReadLine
                    strSplitArray4 = Split(strTemp, vbTab)
                    If UBound(strSplitArray4) >= 2 Then
                        mstrErrorHint(Val(strSplitArray(1))) = Trim(strSplitArray4(2))
                    End If
                End If
            Loop

            objStreamReader.Close()
            objFileStream.Close()
        Catch objIOException As System.IO.FileNotFoundException
            ShowError("ErrorCodes.txt could not be found! Please, make sure this file is available. If not, reinstall the software.", "LoadErrorTable Error")
        Catch objEx As Exception
            ' Passing an empty hint makes the five-argument overload substitute its default
            ' reporting instruction.
            ShowError(objEx.Message, objEx.Source, objEx.StackTrace, "", "LoadErrorTable Error")
        End Try

    End Sub

    '*** Shows the message first, then logs the message to the "ErrorLogYYYYMMDD.txt" file
    Public Sub ShowError(ByVal strExMessage As String, ByVal strExSource As String, ByVal strExStackTrace As String, ByVal strHint As String, ByVal strErrorTitle As String)

        ' Callers pass an empty hint when they have nothing specific; it is replaced by a default
        ' asking the user to send back the error log.
        If strHint = "" Then
            strHint = "Report this error to Northwind Electronics by sending back the ErrorLog file (\ErrorLogs\ErrorLog_Dxxxxxxxx.txt)."
        End If

        ' Message, source and stack trace each get their own line, followed by a blank line and
        ' the hint; the same text is shown and then logged.
        Dim strMessageBoxText As String = _
            "Following exception error occured: " & vbNewLine & _
            strExMessage & vbNewLine & _
            strExSource & vbNewLine & _
            strExStackTrace & vbNewLine & vbNewLine & _
            strHint
        MessageBox.Show(strMessageBoxText, strErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)

        LogError(strMessageBoxText)
    End Sub

    '*** Shows the message first, then logs the message to the "ErrorLogYYYYMMDD.txt" file
    Public Function ShowError(ByVal bytErrorCode As Byte, ByVal strErrorTitle As String, Optional ByVal blnLogError As Boolean = True) As Boolean
        Try
            ' For a Byte, Nothing equals 0, so code 0 means no error: nothing is shown and False
            ' is returned. Any other code shows its looked-up text and hint and returns True,
            ' letting callers test whether an error was reported.
            If bytErrorCode <> Nothing Then
                Dim strMessageBoxText As String = "Next error occured: " & mstrErrorString(bytErrorCode) & vbNewLine & vbNewLine & _
                                                  "Hint: " & mstrErrorHint(bytErrorCode)
                MessageBox.Show(strMessageBoxText, strErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)

                ' Passing False for blnLogError shows the message without writing it to the log.
                If blnLogError = True Then LogError(strMessageBoxText)
                Return True
            Else
                Return False
            End If
        Catch objEx As Exception
            ' After this handler the function falls through and returns the Boolean default,
            ' False.
            ShowError(objEx.Message, objEx.Source, objEx.StackTrace, "", "ShowError Error")
        End Try
    End Function

    '*** Shows the warning message first, then log the warning to the "ErrorLogYYYYMMDD.txt" file
    Public Sub ShowError(ByVal strErrorString As String, ByVal strErrorTitle As String)
        ' Plain-text overload: the string is shown and logged unchanged, with no prefix or hint
        ' added.
        MessageBox.Show(strErrorString, strErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        LogError(strErrorString)

    End Sub

    '*** Sets the name of the "ErrorLogYYYYMMDD.txt" file for the current day
    Private Sub SetErrorLog()

        ' Builds ErrorLog_D plus year, two-digit month and two-digit day, e.g. month 3 and day 9
        ' give "0309". The padding keeps the names the same length, so an alphabetical sort is
        ' also a date sort, which LogError relies on when deleting the oldest file. The clock is
        ' read separately for each part.
        mstrErrorLogFileName = "ErrorLog_D" & _
                                My.Computer.Clock.LocalTime.Year & _
                                IIf(My.Computer.Clock.LocalTime.Month < 10, "0" & My.Computer.Clock.LocalTime.Month, My.Computer.Clock.LocalTime.Month) & _
                                IIf(My.Computer.Clock.LocalTime.Day < 10, "0" & My.Computer.Clock.LocalTime.Day, My.Computer.Clock.LocalTime.Day) & _
                                ".txt"
    End Sub


    '*** Adds the error message with the current time to the "ErrorLogYYYYMMDD.txt" file
    Private Sub LogError(ByVal strErrorString As String)
        Dim intCount As Integer
        ' Per-user folder under Documents; the name held in mstrErrorLogFileName is appended to it
        ' for every write.
        Dim strPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Northwind Electronics\Stepper Motor Driver GUI\ErrorLogs"
        Dim strSortedList As String() = Nothing

        'Sets the errorlog filename (in case this function is called for the first time)
        If mstrErrorLogFileName = Nothing Then
            Try
                'Create "ErrorLogs" map if it does not exists yet
                If My.Computer.FileSystem.DirectoryExists(strPath) = False Then
                    My.Computer.FileSystem.CreateDirectory(strPath)
                End If

                'Delete the oldest logfile if there are more than 10 logfiles
                If My.Computer.FileSystem.GetDirectoryInfo(strPath).GetFiles("ErrorLog_D*.txt").Length > 10 Then
                    ' The file list is queried again on each pass, and the name array grows one
                    ' slot at a time with ReDim Preserve.
                    For intCount = 0 To My.Computer.FileSystem.GetDirectoryInfo(strPath).GetFiles("ErrorLog_D*.txt").Length - 1
                        ReDim Preserve strSortedList(0 To intCount)
                        strSortedList(intCount) = My.Computer.FileSystem.GetDirectoryInfo(strPath).GetFiles("ErrorLog_D*.txt").GetValue(intCount).ToString
                    Next intCount

                    ' Because each name carries a zero-padded date, the first entry after sorting
                    ' is the oldest log.
                    Array.Sort(strSortedList)
                    My.Computer.FileSystem.DeleteFile(strPath & "\" & strSortedList(0))
                End If

            Catch objUnauth As UnauthorizedAccessException
                ' These handlers only inform the user; execution still continues to set the file
                ' name and attempt the write below.
                MessageBox.Show("No authorization to log errors. Please, make sure you have correct authorization to operate the software.", "LogError Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch objEx As Exception
                MessageBox.Show("Next error occured: " & vbNewLine & objEx.Message & vbNewLine & objEx.Source & vbNewLine & objEx.StackTrace, "LogError Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            'Sets up a new ErrorLogYYYYMMDD.txt file
            SetErrorLog()
        End If

        ' Each entry is the local time, the message, and a trailing blank line that separates it
        ' from the next entry.
        strErrorString = My.Computer.Clock.LocalTime & vbCrLf & _
                        strErrorString & vbCrLf & _
                        vbCrLf

        'Adds the contents of the error at the end of the current ErrorLogYYYYMMDD.txt file
        Try
            ' The True argument appends, creating the file when it does not exist yet.
            My.Computer.FileSystem.WriteAllText(strPath & "\" & mstrErrorLogFileName, strErrorString, True)

            'Inform the user if the current ErrorLogYYYYMMDD.txt file is extremely big. This means that a lot of errors are logged today.
            If My.Computer.FileSystem.GetFileInfo(strPath & "\" & mstrErrorLogFileName).Length > 1000000 Then
                MessageBox.Show("The error log file " & mstrErrorLogFileName & " got extremely big. " & _
                                "This means that a lot of errors are logged today." & vbCrLf & _
                                "Please, report these errors by sending back this error log file.", _
                                "Too many errors reported today", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch objReadOnly As UnauthorizedAccessException
            MessageBox.Show("Error can not be logged because Error Log File is read only! Please, make sure this file can be written.", "Error logging problem", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch objEx As Exception
            MessageBox.Show("Next error occured: " & vbNewLine & objEx.Message & vbNewLine & objEx.Source & vbNewLine & objEx.StackTrace & "Please, report this error.", "LogError Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '*** Writes the system information to the file with the given name
    Public Sub LogSystemInfo(ByVal strFileName As String)

        ' Each section below has its own Try, so a missing key or file affects only its own line
        ' of the report; that value is replaced by a problem text with the exception's message,
        ' source and stack trace.
        Dim bytReturnArray() As Byte
        Dim intCount As Integer
        Dim objRegistryKey As Microsoft.Win32.RegistryKey
        Dim strProcessorInfo As String = Nothing
        Dim strDotNETFramework As String = Nothing
        Dim strKeyNames As String() = Nothing
        Dim strAdobeAcrobatReader As String = Nothing
        Dim strFlash As String = Nothing

        Dim strInternetExplorer As String = Nothing
        Dim strEcuSimMK2COMVersion As String = Nothing
        Dim strEcuSimMkIICOMPath As String = Nothing
        Dim strEcuSimMk2FWVersion As String = Nothing
        Dim strMinicube2Programmer As String = Nothing
        Dim strIARVersion As String = Nothing
        Dim strAdministratorRights As String = Nothing

        'Get processor information
        Try
            objRegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("Hardware\Description\System\CentralProcessor", False)
            ' The number of processor subkeys serves as a count, and each one is then opened by
            ' its position number.
            strKeyNames = objRegistryKey.GetSubKeyNames
            objRegistryKey.Close()
            For intCount = 0 To strKeyNames.Length - 1
                objRegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("Hardware\Description\System\CentralProcessor\" & intCount, False)
                strProcessorInfo = strProcessorInfo & objRegistryKey.GetValue("ProcessorNameString") & ", "
                objRegistryKey.Close()
            Next

            ' Left drops the trailing ", " after the last item, e.g. "A, B, " becomes "A, B". When
            ' nothing was appended the string is still Nothing, so .Length throws and the catch
            ' fills in the problem text instead; the sections below follow the same pattern.
            strProcessorInfo = Trim(Left(strProcessorInfo, strProcessorInfo.Length - 2))
        Catch objEx As Exception
            strProcessorInfo = "Problem during reading register! (" & objEx.Message & ", " & objEx.Source & ", " & objEx.StackTrace & ")"
        End Try

        'Get .NET Framework information
        Try
            objRegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\.NETFramework\Policy\Upgrades", False)
            strKeyNames = objRegistryKey.GetValueNames
            objRegistryKey.Close()
            ' Value names, not subkeys, are listed here; with none, UBound is -1 and the loop is
            ' skipped.
            For intCount = 0 To UBound(strKeyNames)
                strDotNETFramework = strDotNETFramework & strKeyNames(intCount) & ", "
            Next
            strDotNETFramework = Trim(Left(strDotNETFramework, strDotNETFramework.Length - 2))
        Catch objEx As Exception
            strDotNETFramework = "Problem during reading register! (" & objEx.Message & ", " & objEx.Source & ", " & objEx.StackTrace & ")"""
        End Try

        'Get Adobe Acrobat Reader Version
        Try
            objRegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("Software\Adobe\Acrobat Reader", False)
            strKeyNames = objRegistryKey.GetSubKeyNames
            objRegistryKey.Close()
            For intCount = 0 To UBound(strKeyNames)
                strAdobeAcrobatReader = strAdobeAcrobatReader & strKeyNames(intCount) & ", "
            Next
            strAdobeAcrobatReader = Trim(Left(strAdobeAcrobatReader, strAdobeAcrobatReader.Length - 2))
        Catch objEx As Exception
            strAdobeAcrobatReader = "Problem during reading register! (" & objEx.Message & ", " & objEx.Source & ", " & objEx.StackTrace & ")"""
        End Try

        'Get Flash Version
        Try
            objRegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("Software\Macromedia\Flashplayer", False)
            ' CType returns Nothing when the value is absent, which then appears as an empty field
            ' in the report.
            strFlash = CType(objRegistryKey.GetValue("CurrentVersion"), String)
            objRegistryKey.Close()
        Catch objEx As Exception
            strFlash = "Problem during reading register! (" & objEx.Message & ", " & objEx.Source & ", " & objEx.StackTrace & ")"""
        End Try

        'Get Internet Explorer Version
        Try
            objRegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Internet Explorer", False)
            strInternetExplorer = CType(objRegistryKey.GetValue("Version"), String)
            objRegistryKey.Close()
        Catch objEx As Exception
            strInternetExplorer = "Problem during reading register! (" & objEx.Message & ", " & objEx.Source & ", " & objEx.StackTrace & ")"""
        End Try

        'Get EcuSim MK2 COM-object version
        Try
            Dim objFileVersion As FileVersionInfo

            objRegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\App Paths\EcuSimMkIILib.exe", False)
            ' An empty value name reads the key's default value, a file path; the version is then
            ' taken from that file's version resource.
            strEcuSimMK2COMVersion = objRegistryKey.GetValue("")
            objRegistryKey.Close()

            objFileVersion = FileVersionInfo.GetVersionInfo(strEcuSimMK2COMVersion)
            strEcuSimMK2COMVersion = objFileVersion.FileVersion
        Catch objEx As Exception
            strEcuSimMK2COMVersion = "Problem during reading register! (" & objEx.Message & ", " & objEx.Source & ", " & objEx.StackTrace & ")"""
        End Try

        'Get EcuSim MK2 path
        Try
            ' The same key is read again so the path itself is reported, whether or not the
            ' version lookup above succeeded.
            objRegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\App Paths\EcuSimMkIILib.exe", False)
            strEcuSimMkIICOMPath = objRegistryKey.GetValue("")
            objRegistryKey.Close()
        Catch objEx As Exception
            strEcuSimMkIICOMPath = "Problem during reading register! (" & objEx.Message & ", " & objEx.Source & ", " & objEx.StackTrace & ")"""
        End Try

        'Get EcuSim MKII Firmware version
        Try
            ' The first byte of GetFirmwareVersion's result is treated as an error code and the
            ' second as the version.
            bytReturnArray = GetFirmwareVersion()
            ' A nonzero first byte is looked up in the error table, so its text depends on
            ' LoadErrorTable having run.
            If bytReturnArray(0) <> Nothing Then
                strEcuSimMk2FWVersion = (mstrErrorString(bytReturnArray(0)))
            Else
                ' The version byte is split into high and low nibbles, e.g. &H23 (35) gives 35 \
                ' 16 = 2 and 35 Mod 16 = 3, reported as "2.3".
                strEcuSimMk2FWVersion = (bytReturnArray(1) \ &H10) & "." & (bytReturnArray(1) Mod &H10)
            End If
        Catch objEx As Exception
            strEcuSimMk2FWVersion = "Error during reading register! (" & objEx.Message & ", " & objEx.Source & ", " & objEx.StackTrace & ")"""
        End Try

        'Get Minicube2 Programmer Version (= designation for NEC Flash Programmer, QB-M.uPD78F0500)
        Try
            Dim objIOBrowser As System.IO.DirectoryInfo
            Dim objDirs As System.IO.DirectoryInfo()

            objRegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("Software\NEC Electronics Tools\Installer\Settings", False)
            strMinicube2Programmer = CType(objRegistryKey.GetValue("RootDir"), String)
            objRegistryKey.Close()
            ' The names of the subfolders under QBP in the install root are reported as the
            ' installed versions.
            objIOBrowser = New System.IO.DirectoryInfo(strMinicube2Programmer & "\QBP")
            objDirs = objIOBrowser.GetDirectories()

            ' Reset because the variable held the root path until now.
            strMinicube2Programmer = ""
            For intCount = 0 To objDirs.Length - 1
                strMinicube2Programmer = strMinicube2Programmer & objDirs(intCount).Name & ", "
            Next
            strMinicube2Programmer = Trim(Left(strMinicube2Programmer, strMinicube2Programmer.Length - 2))

        Catch objEx As Exception
            strMinicube2Programmer = "Error during reading register or directories! (" & objEx.Message & ", " & objEx.Source & ", " & objEx.StackTrace & ")"""
        End Try

        'Get IAR version
        Try
            objRegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("Software\IAR Systems\Installed Products", False)
            strKeyNames = objRegistryKey.GetSubKeyNames
            objRegistryKey.Close()
            For intCount = 0 To UBound(strKeyNames)
                ' Unlike the processor loop, subkeys are opened by their names here.
                objRegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey("Software\IAR Systems\Installed Products\" & strKeyNames(intCount))
                strIARVersion = strIARVersion & objRegistryKey.GetValue("ProductVersion") & ", "
                objRegistryKey.Close()
            Next
            strIARVersion = Trim(Left(strIARVersion, strIARVersion.Length - 2))
        Catch objEx As Exception
            strIARVersion = "Error during reading register! (" & objEx.Message & ", " & objEx.Source & ", " & objEx.StackTrace & ")"""
        End Try

        'Get administrator rights of the user
        If My.User.IsInRole(ApplicationServices.BuiltInRole.Administrator) Then
            strAdministratorRights = "Yes"
        ElseIf My.User.IsInRole(ApplicationServices.BuiltInRole.Guest) Then
            strAdministratorRights = "No, user is a Guest"
        ElseIf My.User.IsInRole(ApplicationServices.BuiltInRole.SystemOperator) Then
            strAdministratorRights = "No, user is a System Operator"
        Else
            strAdministratorRights = "No, has no administrator rights, nor is a Guest or System Operator"
        End If

        Dim strSystemInformation As String = _
                "SYSTEM INFORMATION LOG" & vbNewLine & vbNewLine & _
                "This file logs all important system information. Send this file back (together with the Error Log) in case an error occurs." & vbNewLine & _
                "This file does not contain private information." & vbNewLine & vbNewLine & _
                "Date and time: " & My.Computer.Clock.LocalTime & vbNewLine & vbNewLine & _
                "Software Program Title: " & My.Application.Info.Title & vbNewLine & _
                "Product Name: " & My.Application.Info.ProductName & vbNewLine & _
                "Version Number: " & My.Application.Info.Version.ToString & vbNewLine & _
                "Installed Path: " & My.Application.Info.DirectoryPath & vbNewLine & _
                "EcuSim MkII COM-object Version Number: " & strEcuSimMK2COMVersion & vbNewLine & _
                "EcuSim MkII COM-object Path: " & strEcuSimMkIICOMPath & vbNewLine & _
                "EcuSim MkII Firmware Version: " & strEcuSimMk2FWVersion & vbNewLine & vbNewLine & _
                "Operating System (OS): " & My.Computer.Info.OSFullName & vbNewLine & _
                "Operating System Platform: " & My.Computer.Info.OSPlatform & vbNewLine & _
                "Operating System Version: " & My.Computer.Info.OSVersion & vbNewLine & _
                "Culture Name: " & My.Computer.Info.InstalledUICulture.EnglishName & vbNewLine & _
                "Windows Language: " & My.Computer.Info.InstalledUICulture.ThreeLetterWindowsLanguageName & vbNewLine & vbNewLine & _
                "Processor Information: " & strProcessorInfo & vbNewLine & vbNewLine & _
                "Total Physical Memory: " & My.Computer.Info.TotalPhysicalMemory & " (= equal to bytes RAM)" & vbNewLine & _
                "Available Physical Memory: " & My.Computer.Info.AvailablePhysicalMemory & vbNewLine & _
                "Total Virtual Memory: " & My.Computer.Info.TotalVirtualMemory & vbNewLine & _
                "Available Virtual Memory: " & My.Computer.Info.AvailableVirtualMemory & vbNewLine & vbNewLine & _
                ".NET Framework Version: " & strDotNETFramework & vbNewLine & vbNewLine & _
                "Adobe Acrobat Reader Version: " & strAdobeAcrobatReader & vbNewLine & vbNewLine & _
                "Adobe Flash Player Version: " & strFlash & vbNewLine & vbNewLine & _
                "Internet Explorer Version: " & strInternetExplorer & vbNewLine & vbNewLine & _
                "Minicube2 QB Programmer Version: " & strMinicube2Programmer & vbNewLine & vbNewLine & _
                "IAR Embedded Workbench Version: " & strIARVersion & vbNewLine & vbNewLine & _
                "Administrator Rights: " & strAdministratorRights

        'Writes the system information to the file
        Try
            ' Ensures the folder exists; CreateDirectory does nothing when it is already there.
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Northwind Electronics\Stepper Motor Driver GUI")
            ' Written with append set to False, so an existing report of the same name is
            ' overwritten; ".txt" is added to the given name.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Northwind Electronics\Stepper Motor Driver GUI\" & strFileName & ".txt", strSystemInformation, False)
        Catch objEx As Exception
            ' Write failures go to the error log only, with no message box here.
            LogError("Next error occured: " & objEx.Message & ", " & objEx.Source & ", " & objEx.StackTrace)
        End Try
    End Sub

End Module
