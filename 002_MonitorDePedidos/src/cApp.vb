Option Strict Off
Option Explicit On

''' <summary>
''' The program's shared state: its settings file, its one database connection and the connection
''' settings read for it.
''' </summary>
Module cApp

    Public cElINI As String
    Public cnnBdD As New Odbc.OdbcConnection
    Public deBdD As New BasesDD

    Public Sub CierraConexion()

        If cnnBdD.State <> ConnectionState.Closed Then cnnBdD.Close()

    End Sub

End Module
