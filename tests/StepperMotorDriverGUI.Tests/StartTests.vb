Imports Stepper_Motor_Driver_GUI.My

Public Class StartTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
    End Sub

    <Fact>
    Public Sub StartsWithTheSplashScreenThenTheWelcomeForm()
        CloseAllForms()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        ' Sets the update file path on the default welcome instance that the application run will
        ' show.
        MyProject.Forms.frmWelcome.strUpdateFilePath = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "no-update.htm")
        Dim blnSplashSeen As Boolean
        Dim blnWelcomeSeen As Boolean
        Dim watcher As New Timer With {.Interval = 20}
        ' The forms timer ticks on this thread's message loop while Run blocks, and notes which
        ' forms became visible. Closing the welcome form lets the run end.
        AddHandler watcher.Tick, Sub()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                         If TypeOf f Is frmSplashScreen AndAlso f.Visible Then blnSplashSeen = True
                                         If TypeOf f Is frmWelcome AndAlso f.Visible Then
                                             blnWelcomeSeen = True
                                             f.Close()
                                         End If
                                     Next
                                 End Sub
        watcher.Start()
        Call New MyApplication().Run(New String() {})
        watcher.Stop()
        Assert.True(blnSplashSeen)
        Assert.True(blnWelcomeSeen)
    End Sub

    <Fact>
    Public Sub OffersANewerVersionFromTheUpdateFile()
        CloseAllForms()
        Dim strUpdateFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "update.htm")
        ' An update file announcing 99.1 makes the welcome form open frmNewVersion as a modal
        ' dialog, which is closed with Cancel and recorded by title alone.
        IO.File.WriteAllLines(strUpdateFile, {"Version number: 99.1", "Install Wizard location: http://localhost/setup.exe"})
        Dim Welcome As frmWelcome = MyProject.Forms.frmWelcome
        Welcome.strUpdateFilePath = strUpdateFile
        Dim shown = CloseMessageBoxes(Sub()
                                          Welcome.Show()
                                          ' DoEvents lets the form's load and show handlers run
                                          ' while the closer timer is active.
                                          Application.DoEvents()
                                      End Sub, DialogResult.Cancel)
        Assert.Equal(New String() {MyProject.Forms.frmNewVersion.Text}, shown.ToArray())

        ' After CloseAllForms the default instance is fetched again, so Show runs its start-up
        ' check against the rewritten file.
        CloseAllForms()
        IO.File.WriteAllLines(strUpdateFile, {"Version number: 1.0", "Install Wizard location: http://localhost/setup.exe"})
        Welcome = MyProject.Forms.frmWelcome
        Welcome.strUpdateFilePath = strUpdateFile
        ' A file announcing 1.0 offers no newer version, so no dialog opens.
        Assert.Empty(CloseMessageBoxes(Sub()
                                           Welcome.Show()
                                           Application.DoEvents()
                                       End Sub, DialogResult.Cancel))
    End Sub

End Class
