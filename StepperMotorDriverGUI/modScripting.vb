Option Explicit On

Imports System.IO
Imports System.Reflection
Imports Microsoft.CodeAnalysis
Imports Microsoft.CodeAnalysis.VisualBasic

''' <summary>
''' Compiles, starts and stops the scripts of the Scripting tabs, for the SPI and the CAN form
''' alike. A script is the text of a class that implements Interfaces.IScript, as the recorder
''' writes it. It is compiled in memory by the Visual Basic compiler of the Roslyn package (Mono
''' has none behind VBCodeProvider) and runs against the form that hosts it.
''' </summary>
Module modScripting

  ''' <summary>
  ''' Compiles the script text against the framework, Windows Forms, the Visual Basic runtime and
  ''' the Interfaces assembly, with the imports a Visual Basic project has by default. Returns the
  ''' script object, or Nothing when the text has errors: each error is then one item of Errors,
  ''' its text and its line (1-based; 0 when the error has no line), ready for a ListViewItem.
  ''' </summary>
  Public Function CompileScript(ByVal strSource As String, ByVal Errors As List(Of String())) As Interfaces.IScript
    Dim References As New List(Of MetadataReference)
    For Each typReference As Type In New Type() {GetType(Object), GetType(Uri), GetType(Drawing.Color), GetType(Form), _
                                                 GetType(Microsoft.VisualBasic.Strings), GetType(Interfaces.IScript)}
      References.Add(MetadataReference.CreateFromFile(typReference.Assembly.Location))
    Next
    Dim Options As New VisualBasicCompilationOptions(OutputKind.DynamicallyLinkedLibrary, _
      globalImports:=GlobalImport.Parse("Microsoft.VisualBasic", "System", "System.Collections", "System.Collections.Generic", "System.Diagnostics"))
    ' Every compilation gets its own assembly name, so a script can be compiled and loaded again.
    Dim ScriptCompilation As VisualBasicCompilation = VisualBasicCompilation.Create("Script" & Guid.NewGuid().ToString("N"), _
      New SyntaxTree() {VisualBasicSyntaxTree.ParseText(strSource)}, References, Options)

    Errors.Clear()
    Using msAssembly As New MemoryStream
      Dim Result As Microsoft.CodeAnalysis.Emit.EmitResult = ScriptCompilation.Emit(msAssembly)
      ' Warnings (an unused variable, for instance) don't stop a script.
      For Each dgnError As Diagnostic In Result.Diagnostics
        If dgnError.Severity = DiagnosticSeverity.Error Then
          Errors.Add(New String() {dgnError.GetMessage(), _
            CStr(IIf(dgnError.Location.IsInSource, dgnError.Location.GetLineSpan().StartLinePosition.Line + 1, 0))})
        End If
      Next
      If Not Result.Success Then Return Nothing

      'Make the class of the script
      For Each typScript As Type In Assembly.Load(msAssembly.ToArray()).GetTypes()
        If GetType(Interfaces.IScript).IsAssignableFrom(typScript) And Not typScript.IsAbstract Then
          Return CType(Activator.CreateInstance(typScript), Interfaces.IScript)
        End If
      Next
    End Using

    Errors.Add(New String() {"The script has no class that implements Interfaces.IScript.", "0"})
    Return Nothing
  End Function

  ''' <summary>
  ''' Hands the host to the script and calls its Main. False, after the error is shown, when the
  ''' script throws.
  ''' </summary>
  Public Function StartScript(ByVal Script As Interfaces.IScript, ByVal Host As Interfaces.IHost) As Boolean
    Try
      Script.Initialize(Host)
      Script.Main()
      Return True
    Catch ex As Exception
      ShowError(ex.Message, ex.Source, ex.StackTrace, "Check the script and run it again.", "Script Error")
      Return False
    End Try
  End Function

  ''' <summary>
  ''' Calls the script's MainExit, which ends what Main started.
  ''' </summary>
  Public Sub StopScript(ByVal Script As Interfaces.IScript)
    Try
      Script.MainExit()
    Catch ex As Exception
      ShowError(ex.Message, ex.Source, ex.StackTrace, "Check the MainExit of the script.", "Script Error")
    End Try
  End Sub

End Module
