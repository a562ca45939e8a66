' Shared string, number and file helpers, plus the reversible encoding that ParaPlugins applies to
' connection settings in the INI file. Encripta and DesEncripta depend on Mezcla giving the same
' value for a position in both directions.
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

    Public Function AsciiZ(ByRef texto As String) As String

        Dim inPosicionCero As Short

        ' Cuts the text at its first null character, so abc, Chr(0), x gives abc. Text without a
        ' null character is returned unchanged.
        inPosicionCero = InStr(texto, Chr(0))
        If inPosicionCero = 0 Then
            AsciiZ = texto
        Else
            AsciiZ = Left(texto, inPosicionCero - 1)
        End If
    End Function

    Public Function CambXXX(ByVal stMensaje As String, _
                              ByVal stValor As String) As String

        ' Text comparison makes xxx and Xxx match as placeholders too.
        CambXXX = Replace(stMensaje, "XXX", stValor, , , CompareMethod.Text)

    End Function

    Public Function jlVal(ByVal stCantidad As String) As Double

        Dim stNueva As String

        ' Strips dollar signs and thousands commas before Val, so $1,234.50 gives 1234.5. Val
        ' stops at the first character it cannot read, and empty text gives 0.
        stNueva = Replace(stCantidad, "$", "")

        stNueva = Replace(stNueva, ",", "")

        jlVal = Val(stNueva)

    End Function

    Public Function HayArchivo(ByVal stArchivo As String) As Boolean

        HayArchivo = IO.File.Exists(stArchivo)

    End Function

    ''' <summary>
    ''' Encodes a value for the settings file: four hex digits a character, its code mixed with its
    ''' position. DesEncripta turns it back; empty text stays empty.
    ''' </summary>
    Public Function Encripta(ByVal stTexto As String) As String

        Dim stCifrado As String = Space(0)

        For inPosicion As Integer = 1 To Len(stTexto)
            ' Example: A (65) at position 1 XOR Mezcla(1) = 114 gives 51, written as 0033. AscW
            ' stays within FFFF and the mask stays below 256, so four digits always fit.
            stCifrado &= Right("000" & Hex(AscW(Mid(stTexto, inPosicion, 1)) Xor Mezcla(inPosicion)), 4)
        Next
        Encripta = stCifrado

    End Function

    Public Function DesEncripta(ByVal stCifrado As String) As String

        Dim stTexto As String = Space(0)

        ' Integer division ignores trailing characters that do not make a full group of four.
        For inPosicion As Integer = 1 To Len(stCifrado) \ 4
            stTexto &= ChrW(Convert.ToInt32(Mid(stCifrado, 4 * inPosicion - 3, 4), 16) Xor Mezcla(inPosicion))
        Next
        DesEncripta = stTexto

    End Function

    Private Function Mezcla(ByVal inPosicion As Integer) As Integer

        ' Position 1 gives (37 + 77) Mod 256 = 114, and every result lies between 0 and 255.
        Mezcla = (inPosicion * 37 + 77) Mod 256

    End Function
End Module
