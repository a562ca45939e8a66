Option Strict Off
Option Explicit On

Public Class IniYRutinasTests

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own temp file.
    ''' </summary>
    Private ReadOnly stIni As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".ini")

    <Fact>
    Public Sub LeerInicialesDelIniConservaElValorYEscribeElQueFalta()

        Dim cIni As New DeINIs

        ' An existing key keeps its value; a missing one returns the default and is also written
        ' to the file.
        cIni.EscribeIni("Conexión", "Puerto", "3307", stIni)
        Assert.Equal("3307", LeerInicialesDelIni("Conexión", "Puerto", "3306", stIni))
        Assert.Equal("datos1", LeerInicialesDelIni("Conexión", "Base de datos a usar", "datos1", stIni))
        Assert.Equal("datos1", cIni.LeeIni("Conexión", "Base de datos a usar", stIni))

    End Sub

    <Fact>
    Public Sub EscribeIniCambiaSoloSuClaveYLeeIniDaVacioLoQueFalta()

        Dim cIni As New DeINIs

        ' The sample holds a comment line, a blank line, a lowercase section and a key with spaces
        ' around '='.
        IO.File.WriteAllLines(stIni, {"; ajustes", "[Otra]", "Puerto=1", "", "[conexión]", "puerto = 2", "Usuario=x"})
        cIni.EscribeIni("Conexión", "Puerto", "3", stIni)
        cIni.EscribeIni("Otra", "Base", "b", stIni)
        cIni.EscribeIni("Nueva", "Clave", "v", stIni)
        ' 'Base=b' goes after the last non-blank line of [Otra], ahead of the blank line; 'puerto
        ' = 2' is rewritten with the caller's spelling; [Nueva] goes at the end.
        Assert.Equal({"; ajustes", "[Otra]", "Puerto=1", "Base=b", "", "[conexión]", "Puerto=3", "Usuario=x", "[Nueva]", "Clave=v"}, _
                     IO.File.ReadAllLines(stIni))
        Assert.Equal("1", cIni.LeeIni("Otra", "Puerto", stIni))
        Assert.Equal("", cIni.LeeIni("Conexión", "Falta", stIni))
        Assert.Equal("", cIni.LeeIni("Falta", "Puerto", stIni))
        ' A missing file reads as empty, the same as a missing section or key.
        Assert.Equal("", cIni.LeeIni("Conexión", "Puerto", stIni & ".falta"))

    End Sub

    <Fact>
    Public Sub LasRutinasHacenLoQueDicenSusComentarios()

        ' AsciiZ drops trailing nulls and leaves text without them unchanged.
        Assert.Equal("abc", AsciiZ("abc" & Chr(0) & Chr(0)))
        Assert.Equal("abc", AsciiZ("abc"))
        ' CambXXX replaces the placeholder whatever its case.
        Assert.Equal("Hola Ana y Ana", CambXXX("Hola XXX y xxx", "Ana"))
        ' jlVal skips '$' and ',', stops at the first letter, and gives 0 for empty text.
        Assert.Equal(1234.5, jlVal("$1,234.50"))
        Assert.Equal(12, jlVal("12abc"))
        Assert.Equal(0, jlVal(""))
        Assert.Equal("Contraseña ñ€ 12", DesEncripta(Encripta("Contraseña ñ€ 12")))
        Assert.Equal("", Encripta(""))

    End Sub

End Class
