Option Strict Off
Option Explicit On

''' <summary>
''' Connection settings and the routines that open the database and read a row through ODBC.
''' </summary>
Public Class BasesDD

    Public cPuerto As Integer
    Public cPassword As String
    Public cUsuario As String
    Public cRuta As String
    Public cMiBase As String

    ''' <summary>
    ''' Closes cnn when open, points it at stBase on the server of deConexion and opens it. A
    ''' failure gives False, and is told to the user with its text when blAvisar is True.
    ''' </summary>
    Public Function AbrirBdD(ByVal cnn As Odbc.OdbcConnection, _
                             ByVal stBase As String, _
                             ByVal deConexion As BasesDD, _
                             ByVal blAvisar As Boolean) As Boolean

        Try
            If cnn.State <> ConnectionState.Closed Then cnn.Close()
            cnn.ConnectionString = "Driver={MariaDB Unicode};Server=" & EntreLlaves(deConexion.cRuta) _
                                   & ";Port=" & deConexion.cPuerto _
                                   & ";Database=" & EntreLlaves(stBase) _
                                   & ";Uid=" & EntreLlaves(deConexion.cUsuario) _
                                   & ";Pwd=" & EntreLlaves(deConexion.cPassword) & ";"
            cnn.Open()
            AbrirBdD = True
        Catch ex As Exception
            If blAvisar Then MsgBox(ex.Message, vbExclamation, "Conexión")
            AbrirBdD = False
        End Try

    End Function

    ''' <summary>
    ''' A value of the connection string in braces, so ";" and "}" in it don't end it early.
    ''' </summary>
    Private Function EntreLlaves(ByVal stValor As String) As String

        EntreLlaves = "{" & Replace(stValor, "}", "}}") & "}"

    End Function

    ''' <summary>
    ''' Runs "Select stCampos From stTablaYCondicion" into dsTabla and hands back its first row in
    ''' drFila. True only when a row came back.
    ''' </summary>
    Public Function AbrirTabla(ByVal cdaTabla As Odbc.OdbcDataAdapter, _
                               ByVal dsTabla As DataSet, _
                               ByVal cnn As Odbc.OdbcConnection, _
                               ByVal stTablaYCondicion As String, _
                               ByVal stCampos As String, _
                               ByRef drFila As DataRow) As Boolean

        AbrirTabla = False
        cdaTabla.SelectCommand = New Odbc.OdbcCommand("Select " & stCampos & " From " & stTablaYCondicion, cnn)
        cdaTabla.Fill(dsTabla)
        If dsTabla.Tables(0).Rows.Count > 0 Then
            drFila = dsTabla.Tables(0).Rows(0)
            AbrirTabla = True
        End If

    End Function

End Class
