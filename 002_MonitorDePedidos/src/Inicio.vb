Option Strict Off
Option Explicit On

Module Inicio

    ''' <summary>
    ''' This program's position in the list of add-ons bought for the licence.
    ''' </summary>
    Public Const PLUGINMONITOR As Integer = 15

    ''' <summary>
    ''' Reads the settings file beside the program, connects and checks that this add-on was bought.
    ''' The exit status is 0 when it was and 1 when it wasn't.
    ''' </summary>
    Public Sub Main()

        cApp.cElINI = My.Application.Info.DirectoryPath & "\MonitorDePedidos.ini"
        Environment.ExitCode = If(LeerDeConexion(deBdD, cApp.cElINI, PLUGINMONITOR), 0, 1)

    End Sub

End Module
