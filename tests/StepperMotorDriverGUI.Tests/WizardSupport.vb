Imports Stepper_Motor_Driver_GUI.My

''' <summary>
''' Walks the program's welcome wizard the way a user does, with the adapter stand-in, to open the
''' SPI or the CAN form; and closes every form the program opened again.
''' </summary>
Public Module WizardSupport

    ''' <summary>The super-user file that SpecialSettings reads.</summary>
    Public ReadOnly SuperUserFile As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Contoso Devices", "Stepper Motor Driver GUI", "Settings_SuperUser.txt")

    ''' <summary>The super-user file the user had before the tests (Nothing: none), which CloseAllForms puts back.</summary>
    Private ReadOnly bytUsersSuperUserFile() As Byte = If(IO.File.Exists(SuperUserFile), IO.File.ReadAllBytes(SuperUserFile), Nothing)

    ''' <summary>
    ''' Shows a fresh welcome form, with the update check pointed at a file in the test folder and
    ''' the super-user file holding the given lines (none: no file).
    ''' </summary>
    Public Function ShowWelcome(ParamArray strSuperUserLines() As String) As frmWelcome
        CloseAllForms()
        AmisEcuSimMKIILib.AmisEcuSimMkII.FailCode = 0
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        If strSuperUserLines.Length > 0 Then
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(SuperUserFile))
            IO.File.WriteAllLines(SuperUserFile, strSuperUserLines)
        ElseIf IO.File.Exists(SuperUserFile) Then
            IO.File.Delete(SuperUserFile)
        End If
        Dim Welcome As frmWelcome = MyProject.Forms.frmWelcome
        Welcome.strUpdateFilePath = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "no-update.htm")
        Welcome.Show()
        Application.DoEvents()
        Return Welcome
    End Function

    ''' <summary>
    ''' Steps 1 to 4: Evaluation Kit, the family, the example and the driver sample.
    ''' </summary>
    Public Sub ChooseUpToStep5(ByVal Welcome As frmWelcome, ByVal bln400 As Boolean, ByVal strExample As String, ByVal strDriver As String)
        Welcome.rdbEvalKit.Checked = True
        Welcome.btnStep1Next.PerformClick()
        If bln400 Then Welcome.rdb400.Checked = True Else Welcome.rdb500.Checked = True
        Welcome.btnStep2Next.PerformClick()
        Welcome.cmbExample.SelectedItem = strExample
        Welcome.btnStep3Next.PerformClick()
        Welcome.cmbStepperDriver.SelectedItem = strDriver
        Welcome.btnStep4Next.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Step 5 (the set-up test) and step 6 in the given GUI mode; returns the messages shown.
    ''' </summary>
    Public Function RunSetUpAndChooseMode(ByVal Welcome As frmWelcome, ByVal blnExpert As Boolean) As List(Of String)
        Dim shown = CloseMessageBoxes(Sub() Welcome.btnStep5Next.PerformClick())
        If blnExpert Then Welcome.rdbExpert.Checked = True Else Welcome.rdbProfessional.Checked = True
        Welcome.btnStep6Next.PerformClick()
        Application.DoEvents()
        Return shown
    End Function

    ''' <summary>The SPI form as the wizard opens it for an AMIS-30521 of the 500 family.</summary>
    Public Function OpenSPIForm(Optional ByVal blnExpert As Boolean = True) As frmSPI_Pro
        Dim Welcome As frmWelcome = ShowWelcome()
        ChooseUpToStep5(Welcome, False, "SPI Bus", "AMIS-30521")
        RunSetUpAndChooseMode(Welcome, blnExpert)
        Return MyProject.Forms.frmSPI_Pro
    End Function

    ''' <summary>The CAN form as the wizard opens it for the AMIS-30624 look-alike example.</summary>
    Public Function OpenCANForm(Optional ByVal blnExpert As Boolean = True) As frm30624_Pro
        Dim Welcome As frmWelcome = ShowWelcome("EVK 500 CAN")
        ChooseUpToStep5(Welcome, False, "AMIS-30624 Look-a-like", "AMIS-30522")
        RunSetUpAndChooseMode(Welcome, blnExpert)
        Return MyProject.Forms.frm30624_Pro
    End Function

    ''' <summary>
    ''' Disposes every open form (no closing questions), so the next test gets fresh default
    ''' instances, and puts back the super-user file the user had (or removes the tests' one).
    ''' </summary>
    Public Sub CloseAllForms()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Dispose()
        Next
        Application.DoEvents()
        If IO.File.Exists(SuperUserFile) Then IO.File.Delete(SuperUserFile)
        If bytUsersSuperUserFile IsNot Nothing Then IO.File.WriteAllBytes(SuperUserFile, bytUsersSuperUserFile)
    End Sub

End Module
