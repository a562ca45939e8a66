Option Strict Off
Option Explicit On

' The tests share the program's connection and settings file (cApp), so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs against the MariaDB that the README's setup starts, with the schema loaded.
''' </summary>
Public Class ConexionTests

    ''' <summary>
    ''' Same section name as the settings form, so the keys checked here are the ones it writes.
    ''' </summary>
    Const stSeccion As String = "Conexión"

    ''' <summary>
    ''' A new temp file name on each call, not yet created; cApp.cElINI points at it too, so code
    ''' that reads the settings through cApp uses the same file.
    ''' </summary>
    Private Function IniNuevo() As String

        IniNuevo = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".ini")
        cApp.cElINI = IniNuevo

    End Function

    <Fact>
    Public Sub SinPluginConectaYDejaLasCincoClavesEnElIni()

        Dim stIni As String = IniNuevo()
        Dim cIni As New DeINIs
        Dim stGuardado As String

        ' Starting from a file that doesn't exist, connecting with the defaults must succeed and
        ' leave the keys written.
        Assert.True(LeerDeConexion(deBdD, stIni))
        Assert.Equal("3306", cIni.LeeIni(stSeccion, "Puerto", stIni))
        Assert.Equal("datos1", cIni.LeeIni(stSeccion, "Base de datos a usar", stIni))
        ' Server, user and password must be stored encoded: the saved text differs from the
        ' default, yet it decodes back to it.
        For Each stPar As String() In {New String() {"Contraseña", "DATO VACIO"}, _
                                       New String() {"Usuario", "root"}, _
                                       New String() {"Servidor", "localhost"}}
            stGuardado = cIni.LeeIni(stSeccion, stPar(0), stIni)
            Assert.NotEqual(stPar(1), stGuardado)
            Assert.Equal(stPar(1), DesEncripta(stGuardado))
        Next

    End Sub

    <Fact>
    Public Sub UnPuertoConLetraYUnaContraseñaConPuntoYComaConectan()

        Dim stIni As String = IniNuevo()
        Dim deLocal As New BasesDD With {.cRuta = "localhost", .cPuerto = 3306, .cUsuario = "root", .cPassword = ""}
        ' A password with ';' and '}' tests the braces of the connection string: it goes in as
        ' {a;b}}c}, with the '}' doubled.
        Dim deUsuario As New BasesDD With {.cRuta = "localhost", .cPuerto = 3306, .cUsuario = "prueba_llaves", .cPassword = "a;b}c"}
        Dim cnn As New Odbc.OdbcConnection
        Dim cnnUsuario As New Odbc.OdbcConnection
        ' The user is created on the server with Quote(clave), so the password reaches the server
        ' as a parameter and never as SQL text.
        Dim cmd As New Odbc.OdbcCommand("Create Procedure prueba_crear_usuario(clave Text) Execute Immediate " _
                                        & "Concat('Create User prueba_llaves@localhost Identified By ', Quote(clave))", cnn)

        ' The port is read as far as it is a number.
        Call New DeINIs().EscribeIni(stSeccion, "Puerto", "3306x", stIni)
        Assert.True(LeerDeConexion(deBdD, stIni))

        ' Root with an empty password on datos1 does the setup; False keeps a failure from showing
        ' a message box.
        Assert.True(deLocal.AbrirBdD(cnn, "datos1", deLocal, False))
        Try
            cmd.ExecuteNonQuery()
            cmd.CommandText = "Call prueba_crear_usuario(?)"
            cmd.Parameters.AddWithValue("Clave", deUsuario.cPassword)
            cmd.ExecuteNonQuery()
            ' Logging in as the new user proves the braced password arrived unchanged.
            Assert.True(deUsuario.AbrirBdD(cnnUsuario, "information_schema", deUsuario, False))
        Finally
            ' The inner Try closes the root connection even if a drop fails; 'If Exists' lets
            ' cleanup run when setup stopped partway.
            Try
                cnnUsuario.Close()
                cmd.Parameters.Clear()
                For Each stSql As String In {"Drop Procedure If Exists prueba_crear_usuario", "Drop User If Exists prueba_llaves@localhost"}
                    cmd.CommandText = stSql
                    cmd.ExecuteNonQuery()
                Next
            Finally
                cnn.Close()
            End Try
        End Try

    End Sub

    <Fact>
    Public Sub ElPluginCompradoSeLeeDeLasFilasDeLaLicencia()

        Const inLicencia As Integer = 4321
        ' Thirty-five flags: 14 'N', a lowercase 's' at position 15 (PLUGINMONITOR), then 20 'N'.
        Dim stComprados As String = New String("N"c, PLUGINMONITOR - 1) & "s" & New String("N"c, 20)
        Dim deLocal As New BasesDD With {.cRuta = "localhost", .cPuerto = 3306, .cUsuario = "root", .cPassword = ""}
        Dim cnn As New Odbc.OdbcConnection
        Dim cpPlugins As New Plugins

        Assert.True(deLocal.AbrirBdD(cnn, "generalseldazo", deLocal, False))
        Try
            ' Licence 4321, zero-padded to six digits, follows 30 filler characters in the encoded
            ' REGISTRO row.
            Guardar(cnn, "paneldecontrol", "REGISTRO", New String("x"c, 30) & "004321", "333")
            ' The LDPIC row holds the same six-digit licence followed by the flags.
            Guardar(cnn, "configuracion", "LDPIC", "004321" & stComprados, "P4321ZP")

            ' With position 15 bought, the connection check with the add-on number passes.
            Assert.True(LeerDeConexion(deBdD, IniNuevo(), PLUGINMONITOR))
            cpPlugins.Licencia = inLicencia
            ' The flags are expected back without the licence prefix.
            Assert.Equal(stComprados, cpPlugins.PluginsComprados(deBdD, cApp.cnnBdD))

            ' The row's licence prefix (1234) is not the licence whose key decodes it.
            Borrar(cnn)
            ' Borrar removed both rows, so this check runs with only the mismatched LDPIC row.
            Guardar(cnn, "configuracion", "LDPIC", "001234" & stComprados, "P4321ZP")
            ' A prefix that doesn't match is expected to give 1000 'N', meaning nothing bought.
            Assert.Equal(New String("N"c, 1000), cpPlugins.PluginsComprados(deBdD, cApp.cnnBdD))
        Finally
            Try
                Borrar(cnn)
            Finally
                cnn.Close()
            End Try
        End Try

    End Sub

    <Fact>
    Public Sub PluginCorrectoCuentaLaSMinusculaYNoPasaDelFinal()

        Dim cpPlugins As New Plugins

        ' Positions count from 1, and only a lowercase 's' counts: 3 is 's', 2 is 'N', and 4 is
        ' past the end, which gives False rather than an error.
        Assert.True(cpPlugins.PluginCorrecto("NNs", 3))
        Assert.False(cpPlugins.PluginCorrecto("NNs", 2))
        Assert.False(cpPlugins.PluginCorrecto("NNs", 4))

    End Sub

    Private Sub Guardar(ByVal cnn As Odbc.OdbcConnection, ByVal stTabla As String, _
                        ByVal stDato As String, ByVal stValor As String, ByVal stClave As String)

        ' The value and key go as parameters to the server's Encode; only the table name is joined
        ' into the text.
        Dim cmd As New Odbc.OdbcCommand("Insert Into " & stTabla & " (Dato, Agregado) Values (?, Encode(?, ?))", cnn)

        cmd.Parameters.AddWithValue("Dato", stDato)
        cmd.Parameters.AddWithValue("Valor", stValor)
        cmd.Parameters.AddWithValue("Clave", stClave)
        cmd.ExecuteNonQuery()

    End Sub

    ''' <summary>
    ''' One command and one parameter serve both deletes; only the parameter value and the command
    ''' text change between runs.
    ''' </summary>
    Private Sub Borrar(ByVal cnn As Odbc.OdbcConnection)

        Dim cmd As New Odbc.OdbcCommand

        cmd.Connection = cnn
        cmd.Parameters.AddWithValue("Dato", "REGISTRO")
        cmd.CommandText = "Delete From paneldecontrol Where Dato = ?"
        cmd.ExecuteNonQuery()
        cmd.Parameters(0).Value = "LDPIC"
        cmd.CommandText = "Delete From configuracion Where Dato = ?"
        cmd.ExecuteNonQuery()

    End Sub

End Class
