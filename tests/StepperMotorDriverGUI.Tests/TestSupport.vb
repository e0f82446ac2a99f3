Imports System.Collections.Generic
Imports System.Reflection

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: an adapter connected through the program's own modEcuSimMkII, and a closer for
''' the modal message boxes the program shows, which records what they said.
''' </summary>
Public Module TestSupport

    ''' <summary>
    ''' Loads the adapter object, connects with the program's minimum version and selects the
    ''' channel, as the wizard's set-up test does.
    ''' </summary>
    Public Sub ConnectAdapter(ByVal bytChannel As Byte)
        AmisEcuSimMKIILib.AmisEcuSimMkII.FailCode = 0
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Assert.True(modEcuSimMkII.LoadComObject())
        Assert.Equal(0, CInt(modEcuSimMkII.ConnectEcuSim(&H20)))
        Assert.Equal(0, CInt(modEcuSimMkII.SelectChannel(bytChannel, 0, 0)))
    End Sub

    ''' <summary>
    ''' Runs the action while a timer closes every message box and modal dialog that opens,
    ''' answering it with answer, and returns the "title: text" of each (a dialog's title alone).
    ''' </summary>
    Public Function CloseMessageBoxes(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim shown As New List(Of String)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                        If f.GetType().Name = "MessageBoxForm" Then
                                            Dim text As Object = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                            shown.Add(f.Text & ": " & CStr(text))
                                            f.DialogResult = answer
                                            f.Close()
                                        ElseIf f.Modal Then
                                            shown.Add(f.Text)
                                            f.DialogResult = answer
                                            f.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            closer.Stop()
            closer.Dispose()
        End Try
        Return shown
    End Function

    ''' <summary>Pumps the message loop for about the given time.</summary>
    Public Sub Pump(ByVal intMilliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(intMilliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < until
    End Sub

End Module
