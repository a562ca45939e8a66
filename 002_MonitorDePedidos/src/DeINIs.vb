Option Strict Off
Option Explicit On

''' <summary>
''' Reads and writes keys of an INI file in UTF-8. Section and key names compare without case.
''' </summary>
Public Class DeINIs

    ''' <summary>
    ''' The value of stClave in section stSeccion, or an empty string when the file, the section or
    ''' the key is missing.
    ''' </summary>
    Public Function LeeIni(ByVal stSeccion As String, _
                           ByVal stClave As String, _
                           ByVal stArchivo As String) As String

        Dim lsLineas As List(Of String) = Lineas(stArchivo)
        Dim inFinSeccion As Integer
        Dim inClave As Integer = BuscarClave(lsLineas, stSeccion, stClave, inFinSeccion)

        LeeIni = Space(0)
        If inClave >= 0 Then
            LeeIni = Trim(Mid(lsLineas(inClave), InStr(lsLineas(inClave), "=") + 1))
        End If

    End Function

    ''' <summary>
    ''' Writes stClave=stValor in section stSeccion, replacing the key's line or adding it at the
    ''' end of the section; the file and the section are created when missing.
    ''' </summary>
    Public Sub EscribeIni(ByVal stSeccion As String, _
                          ByVal stClave As String, _
                          ByVal stValor As String, _
                          ByVal stArchivo As String)

        Dim lsLineas As List(Of String) = Lineas(stArchivo)
        Dim inFinSeccion As Integer
        Dim inClave As Integer = BuscarClave(lsLineas, stSeccion, stClave, inFinSeccion)

        If inClave >= 0 Then
            lsLineas(inClave) = stClave & "=" & stValor
        ElseIf inFinSeccion >= 0 Then
            lsLineas.Insert(inFinSeccion + 1, stClave & "=" & stValor)
        Else
            lsLineas.Add("[" & stSeccion & "]")
            lsLineas.Add(stClave & "=" & stValor)
        End If
        IO.File.WriteAllLines(stArchivo, lsLineas, Text.Encoding.UTF8)

    End Sub

    Private Function Lineas(ByVal stArchivo As String) As List(Of String)

        Lineas = New List(Of String)
        If IO.File.Exists(stArchivo) Then Lineas.AddRange(IO.File.ReadAllLines(stArchivo, Text.Encoding.UTF8))

    End Function

    ''' <summary>
    ''' The index of the key's line, or -1. inFinSeccion gets the last non-blank line of the section
    ''' (its header when it holds nothing), or -1 when there is no such section.
    ''' </summary>
    Private Function BuscarClave(ByVal lsLineas As List(Of String), _
                                 ByVal stSeccion As String, _
                                 ByVal stClave As String, _
                                 ByRef inFinSeccion As Integer) As Integer

        Dim blEnSeccion As Boolean
        Dim stLinea As String
        Dim inIgual As Integer

        BuscarClave = -1
        inFinSeccion = -1
        For inLinea As Integer = 0 To lsLineas.Count - 1
            stLinea = Trim(lsLineas(inLinea))
            inIgual = InStr(stLinea, "=")
            If Left(stLinea, 1) = "[" Then
                blEnSeccion = String.Compare(stLinea, "[" & stSeccion & "]", True) = 0
                If blEnSeccion Then inFinSeccion = inLinea
            ElseIf blEnSeccion AndAlso stLinea <> Space(0) Then
                inFinSeccion = inLinea
                If BuscarClave < 0 AndAlso inIgual > 0 AndAlso String.Compare(Trim(Left(stLinea, inIgual - 1)), stClave, True) = 0 Then
                    BuscarClave = inLinea
                End If
            End If
        Next

    End Function

End Class
