Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Collection
Imports System.Data.Odbc


Module Rutinas

    Declare Function ShellExecute Lib "shell32.dll" Alias _
                   "ShellExecuteA" (ByVal hwnd As Integer, _
                                    ByVal lpOperation As String, _
                                    ByVal lpFile As String, _
                                    ByVal lpParameters As String, _
                                    ByVal lpDirectory As String, _
                                    ByVal nShowCmd As Integer) As Integer

    ''' <summary>
    ''' Cuts the text at the first Chr(0), so "abc" &amp; Chr(0) &amp; Chr(0) becomes "abc". Text
    ''' without Chr(0) is returned unchanged.
    ''' </summary>
    Public Function AsciiZ(ByRef texto As String) As String

        Dim inPosicionCero As Short

        inPosicionCero = InStr(texto, Chr(0))
        If inPosicionCero = 0 Then
            AsciiZ = texto
        Else
            AsciiZ = Left(texto, inPosicionCero - 1)
        End If
    End Function

    Public Function CambXXX(ByVal stMensaje As String, _
                              ByVal stValor As String) As String

        ' Text comparison also replaces "xxx" and "Xxx".
        CambXXX = Replace(stMensaje, "XXX", stValor, , , CompareMethod.Text)

    End Function

    ''' <summary>
    ''' Strips "$" and "," before Val, so "$1,234.50" gives 1234.5. Val stops at the first character
    ''' it can't read, and empty text gives 0.
    ''' </summary>
    Public Function jlVal(ByVal stCantidad As String) As Double

        Dim stNueva As String

        stNueva = Replace(stCantidad, "$", "")

        stNueva = Replace(stNueva, ",", "")

        jlVal = Val(stNueva)

    End Function
End Module
