Option Strict On

Imports Interfaces

Partial Public Class frmSPI_Pro
    Inherits System.Windows.Forms.Form
    Implements IHost

End Class
