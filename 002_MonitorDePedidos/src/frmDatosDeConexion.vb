Option Strict Off
Option Explicit On

''' <summary>
''' Asks for the connection data and stores it in section "Conexión" of cApp.cElINI, in the form
''' HayRegistro reads it, so its next pass connects with it.
''' </summary>
Public Class frmDatosDeConexion
    Inherits Form

    ''' <summary>
    ''' Must match the section the connection reader uses, or the values saved here are never read
    ''' back.
    ''' </summary>
    Const stSeccion As String = "Conexión"

    ' True while the program starts: Cancelar then ends it, as it can't go on without a connection.
    Public blEntrando As Boolean

    ''' <summary>
    ''' The five boxes, in the order the constructor pairs them with stEtiquetas; the password box
    ''' masks what is typed.
    ''' </summary>
    Private txtServidor As New TextBox
    Private txtUsuario As New TextBox
    Private txtContraseña As New TextBox With {.UseSystemPasswordChar = True}
    Private txtPuerto As New TextBox
    Private txtBase As New TextBox
    Private WithEvents cmdAceptar As New Button With {.Text = "Aceptar"}
    Private WithEvents cmdCancelar As New Button With {.Text = "Cancelar"}

    Public Sub New()

        Dim stEtiquetas() As String = {"Servidor", "Usuario", "Contraseña", "Puerto", "Base de datos a usar"}
        Dim txtCajas() As TextBox = {txtServidor, txtUsuario, txtContraseña, txtPuerto, txtBase}

        Text = "Datos de conexión"
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        MaximizeBox = False
        MinimizeBox = False
        ClientSize = New Drawing.Size(370, 200)
        ' One row per box, 30 pixels apart: row 4 (Base de datos a usar) puts its label at y=135
        ' and its box at y=132 with height 20, ending at 152, just above the buttons at 162.
        For inCaja As Integer = 0 To 4
            Controls.Add(New Label With {.Text = stEtiquetas(inCaja), .AutoSize = True, _
                                         .Location = New Drawing.Point(12, 15 + 30 * inCaja)})
            txtCajas(inCaja).SetBounds(160, 12 + 30 * inCaja, 198, 20)
            Controls.Add(txtCajas(inCaja))
        Next
        cmdAceptar.SetBounds(192, 162, 80, 26)
        cmdCancelar.SetBounds(278, 162, 80, 26)
        Controls.Add(cmdAceptar)
        Controls.Add(cmdCancelar)
        ' Enter clicks Aceptar and Esc clicks Cancelar, so Esc also ends the program while it is
        ' starting.
        AcceptButton = cmdAceptar
        CancelButton = cmdCancelar

    End Sub

    Private Sub frmDatosDeConexion_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Server, user and password are kept encoded, so each default is encoded before the lookup
        ' and each result is decoded.
        txtServidor.Text = DesEncripta(LeerInicialesDelIni(stSeccion, "Servidor", Encripta("localhost"), cApp.cElINI))
        txtUsuario.Text = DesEncripta(LeerInicialesDelIni(stSeccion, "Usuario", Encripta("root"), cApp.cElINI))
        ' The password default is a marker text rather than blank; the next line turns that marker
        ' back into an empty box.
        txtContraseña.Text = DesEncripta(LeerInicialesDelIni(stSeccion, "Contraseña", Encripta("DATO VACIO"), cApp.cElINI))
        If txtContraseña.Text = "DATO VACIO" Then txtContraseña.Text = Space(0)
        ' Port and database are stored as plain text and need no decoding.
        txtPuerto.Text = LeerInicialesDelIni(stSeccion, "Puerto", "3306", cApp.cElINI)
        txtBase.Text = LeerInicialesDelIni(stSeccion, "Base de datos a usar", "datos1", cApp.cElINI)

    End Sub

    Private Sub cmdAceptar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAceptar.Click

        Dim cIniIni As New DeINIs

        ' Each key is written in its own call, in the same encoded or plain form that the Load
        ' handler reads back.
        cIniIni.EscribeIni(stSeccion, "Servidor", Encripta(txtServidor.Text), cApp.cElINI)
        cIniIni.EscribeIni(stSeccion, "Usuario", Encripta(txtUsuario.Text), cApp.cElINI)
        cIniIni.EscribeIni(stSeccion, "Contraseña", Encripta(txtContraseña.Text), cApp.cElINI)
        cIniIni.EscribeIni(stSeccion, "Puerto", txtPuerto.Text, cApp.cElINI)
        cIniIni.EscribeIni(stSeccion, "Base de datos a usar", txtBase.Text, cApp.cElINI)
        Close()

    End Sub

    Private Sub cmdCancelar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCancelar.Click

        Close()
        ' The form closes first; with blEntrando set, the process then ends with status 1, the
        ' same status Main gives when the check fails.
        If blEntrando Then Environment.Exit(1)

    End Sub

End Class
