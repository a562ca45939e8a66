' Loads the database connection settings from the INI file, opens the connection, and can check
' that a plugin number is enabled for the installation's licence. LeerDeConexion clears the
' caller's BasesDD and calls HayRegistro. HayRegistro retries the connection until it opens.
' Unless the plugin number is -9, it then checks the licence from LicenciaDePlugins through
' PluginComprado and the Plugins class. LeerInicialesDelIni stores a default for each missing key,
' so the INI file fills itself in on first run.
Option Strict Off
Option Explicit On

Module ParaPlugins

    ''' <summary>
    ''' Returns 0 when the connection opened and the plugin check passed or was skipped. Returns 2
    ''' when the plugin is not enabled, after showing the connection dialog again.
    ''' </summary>
    Private Function HayRegistro(ByRef deBaseDD As BasesDD, _
                                     ByVal inPlugin As Integer) As Byte

        Dim stSeccion As String

        HayRegistro = 0

        stSeccion = "Conexión"
        ' Only a successful AbrirBdD leaves this loop. Each failure shows the connection dialog
        ' modally, and the next pass rereads every value, picking up whatever the dialog saved.
        Do While True
            deBaseDD.cPuerto = CInt(Val(LeerInicialesDelIni(stSeccion, _
                                "Puerto", _
                                "3306", cApp.cElINI)))
            ' LeerInicialesDelIni treats an empty value as missing, so an empty password is stored
            ' as the encoded marker DATO VACIO and turned back into an empty string here.
            deBaseDD.cPassword = DesEncripta(LeerInicialesDelIni(stSeccion, _
                                "Contraseña", Encripta("DATO VACIO"), cApp.cElINI))
            If deBaseDD.cPassword = "DATO VACIO" Then _
                deBaseDD.cPassword = Space(0)

            deBaseDD.cUsuario = DesEncripta(LeerInicialesDelIni(stSeccion, _
                          "Usuario", Encripta("root"), cApp.cElINI))
            deBaseDD.cRuta = DesEncripta(LeerInicialesDelIni(stSeccion, _
                        "Servidor", Encripta("localhost"), cApp.cElINI))

            deBaseDD.cMiBase = LeerInicialesDelIni(stSeccion, _
                            "Base de datos a usar", _
                            "datos1", _
                            cApp.cElINI)

            If deBdD.AbrirBdD(cApp.cnnBdD, deBaseDD.cMiBase, deBdD, False) Then
                Exit Do
            Else
                frmDatosDeConexion.blEntrando = True
                frmDatosDeConexion.ShowDialog()
            End If
        Loop
        Dim lnLicencia As Long
        lnLicencia = LicenciaDePlugins()
        ' -9 is LeerDeConexion's default and skips the plugin check; the licence above is read
        ' either way.
        If inPlugin <> -9 Then
            If Not PluginComprado(inPlugin, lnLicencia, deBdD, cApp.cnnBdD) Then
                frmDatosDeConexion.blEntrando = True
                frmDatosDeConexion.ShowDialog()
                HayRegistro = 2
            End If
        End If

    End Function

    ''' <summary>
    ''' Reads the licence number from characters 31 to 36 of the REGISTRO row in generalseldazo,
    ''' decoded by the SQL itself. Returns 0 if the database or the row cannot be opened, and calls
    ''' CierraConexion whether or not the read succeeded.
    ''' </summary>
    Private Function LicenciaDePlugins() As Long

        Dim cdaEstaOp As New Odbc.OdbcDataAdapter
        Dim dsEstaOp As New DataSet
        Dim drEstaOp As DataRow
        Dim stReg As String
        Dim stLicencia As String

        LicenciaDePlugins = 0

        If deBdD.AbrirBdD(cApp.cnnBdD, "generalseldazo", deBdD, False) Then

            drEstaOp = Nothing

            If deBdD.AbrirTabla(cdaEstaOp, dsEstaOp, cApp.cnnBdD, "paneldecontrol" _
                                & " where " _
                                & "Dato='REGISTRO'", _
                                "Cast(DeCode(Agregado,'333') as char) as Licencia", _
                                drEstaOp) Then
                stReg = drEstaOp(0).ToString
                stLicencia = Mid(stReg, 31, 6)
                LicenciaDePlugins = jlVal(stLicencia)
            End If
        End If

        CierraConexion()

    End Function
    Public Function PluginComprado(ByVal inPlugin As Integer, _
                                   ByVal lnLicencia As Long, _
                                   ByVal deBaseDD As BasesDD, _
                                   ByVal cnnBdD As Odbc.OdbcConnection) As Boolean

        Dim cpPlugins As New Plugins
        Dim stListaDePlugins As String

        PluginComprado = False

        cpPlugins.Licencia = lnLicencia

        stListaDePlugins = cpPlugins.PluginsComprados(deBaseDD, _
                                                      cnnBdD)


        PluginComprado = cpPlugins.PluginCorrecto(stListaDePlugins, _
                                          inPlugin)

        If Not PluginComprado Then
            MsgBox("Este programa no fue adquirido para la licencia " _
                   & lnLicencia & " de SeldaZo Premium", vbCritical, "Alerta")
        End If
        cpPlugins = Nothing
    End Function
    Public Function LeerInicialesDelIni(ByVal stSeccion As String, _
                                       ByVal stDato As String, _
                                       ByVal stDefault As String, _
                                       ByVal stArchivoIni As String) As String

        Dim cIniIni As New DeINIs
        Dim stValor As String

        ' When the key is missing or empty, the default is written and the loop reads again, so
        ' the result is what the file now holds. For example, a missing Puerto becomes 3306 both
        ' on disk and in the return value.
        Do
            'BUSCA EN EL ARCHIVO DE CONFIGURACIÓN
            stValor = cIniIni.LeeIni(stSeccion, _
                                    stDato, _
                                    stArchivoIni)

            If stValor = Space(0) Then
                cIniIni.EscribeIni(stSeccion, _
                                  stDato, _
                                  stDefault, _
                                  stArchivoIni)
            Else
                Exit Do
            End If

        Loop

        LeerInicialesDelIni = stValor

        cIniIni = Nothing

    End Function

    Public Function LeerDeConexion(ByRef deBaseDD As BasesDD, _
                                    ByVal stArchivoIni As String, _
                                    Optional ByVal inPlugin As Integer = -9) As Object

        Dim blEstoEs As Byte

        ' Returns an Object holding True, or False when HayRegistro reports a failed plugin check.
        ' A connection that never opens keeps HayRegistro looping instead of returning.
        LeerDeConexion = True

        deBaseDD.cPuerto = 0
        deBaseDD.cPassword = Space(0)
        deBaseDD.cUsuario = Space(0)
        deBaseDD.cRuta = Space(0)

        blEstoEs = HayRegistro(deBaseDD, inPlugin)

        If blEstoEs Then
            LeerDeConexion = False
        End If

    End Function

End Module
