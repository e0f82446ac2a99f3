Option Explicit On
Imports AmisEcuSimMKIILib
Imports Microsoft.Win32
Imports System.Security.Cryptography

Partial Public Class frmSPI_Pro
    Inherits System.Windows.Forms.Form
    Implements Interfaces.IHost

#Region " Windows Form Designer generated code "
#End Region

End Class
