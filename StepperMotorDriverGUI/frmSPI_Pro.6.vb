' Exposes the script editor's text and the stored compiled script through the IHost interface.
Imports Interfaces

Partial Public Class frmSPI_Pro
    Inherits System.Windows.Forms.Form
    Implements IHost

    Public Property ScriptSource() As String Implements Interfaces.IHost.ScriptSource
        Get
            Return txtScript.Text
        End Get
        Set(ByVal Value As String)
            txtScript.Text = Value
            ' Clears any selection left after replacing the text.
            txtScript.SelectionLength = 0
        End Set
    End Property

    ''' <summary>
    ''' Read-only, so IHost callers cannot replace the field.
    ''' </summary>
    Public ReadOnly Property CompiledScript() As IScript Implements Interfaces.IHost.CompiledScript
        Get
            Return _compiledScript
        End Get
    End Property
End Class
