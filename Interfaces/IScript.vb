' Scripts are handed the host in Initialize, then started through Main.
Option Strict On
Option Explicit On 

Public Interface IScript

#Region " Initialize "

    Sub Initialize(ByVal Host As IHost)

#End Region

#Region " Main "

    Sub Main()

    Sub MainExit()

    Sub ThreadProc()

#End Region

End Interface
