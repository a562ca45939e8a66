' Decides which numbered plugins a licence has bought. PluginsComprados reads a decoded flag
' string from the configuracion table and accepts it only when its first six characters match the
' licence set through Licencia. PluginCorrecto then tests one position of that string for S.
Option Strict Off
Option Explicit On

Public Class Plugins

    ''' <summary>
    ''' Length of the fallback flag string, all N, which is returned whenever nothing valid is read.
    ''' </summary>
    Const LOSPLUGINS As Short = 1000

    Private mvLicencia As Integer

    Public WriteOnly Property Licencia() As Integer
        Set(ByVal Value As Integer)
            mvLicencia = Value
        End Set
    End Property

    Public Sub New()

        MyBase.New()

        mvLicencia = 0
        Exit Sub

    End Sub
    Public Function PluginsComprados(ByVal deBdD As BasesDD, ByVal cnnBdD As Odbc.OdbcConnection) As String

        Dim cdaEstaOp As New Odbc.OdbcDataAdapter
        Dim dsEstaOp As New DataSet
        Dim drEstaOp As DataRow
        Dim stReg As String
        Dim stLicencia As String
        Dim stPlugins As String

        Const stNo As String = "N"
        Dim stTrucho As String

        stTrucho = New String(stNo, LOSPLUGINS)

        stPlugins = stTrucho

        drEstaOp = Nothing

        If deBdD.AbrirBdD(cnnBdD, "generalseldazo", deBdD, True) Then
            ' These diagnostic message boxes appear only if ParaPruebas.txt exists in the
            ' application folder.
            If HayArchivo(My.Application.Info.DirectoryPath & "\ParaPruebas.txt") Then
                MsgBox("Sí conectó a la base de datos")
            End If

            If deBdD.AbrirTabla(cdaEstaOp, dsEstaOp, cnnBdD, "configuracion" _
                                & " where " _
                                & "Dato='LDPIC'", _
                                "Cast(Decode(Agregado,'P" & mvLicencia & "ZP') as char) as Plugins", _
                                drEstaOp) Then
                stReg = drEstaOp(0).ToString
                stLicencia = Left(stReg, 6)
                ' Example: with licence 123456 and decoded text 123456NSN, the list is NSN and
                ' plugin 2 is enabled. Any mismatch keeps the all-N list.
                If Val(stLicencia) = mvLicencia Then
                    stPlugins = Mid(stReg, 7)
                Else
                    stPlugins = stTrucho
                End If
            End If
            If HayArchivo(My.Application.Info.DirectoryPath & "\ParaPruebas.txt") Then
                MsgBox(stPlugins)
            End If

        Else
            If HayArchivo(My.Application.Info.DirectoryPath & "\ParaPruebas.txt") Then
                MsgBox("No conectó a la base de datos")
            End If
        End If
        PluginsComprados = stPlugins

    End Function
    Public Function PluginCorrecto(ByRef stListaPlugIns As String, _
                                   ByRef inPlugIn As Short) As Boolean

        ' Positions are 1-based and compared case-insensitively. A position past the end of the
        ' list makes Mid return an empty string, so the result is False.
        PluginCorrecto = Mid(UCase(stListaPlugIns), inPlugIn, 1) = "S"

    End Function
End Class
