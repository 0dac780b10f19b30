''' <summary>
''' Login of the program: PRELogin.frmLogin writes gest_bd.cfg for the chosen server and database,
''' then this form checks the user and password against CfgUsuario (security database) and opens
''' the main window with the user's menu.
''' </summary>
Public Class frmLogin
    Inherits PRELogin.frmLogin

    ' The login stays the program's main form, hidden while the main window it opened is used: when that window
    ' closes (its Closing handlers run first), the login closes too and the program ends.
    Private WithEvents principal As MenuMdi

    Public Sub New()
        MyBase.New()
        Dim updater As New NEGUpdater.General
        updater.actualizarSistema(Me, My.Application.CommandLineArgs)
    End Sub

    ' Runs after the base handler, so gest_bd.cfg already points at the chosen database.
    Private Sub btnAceptarLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            lblMensaje.Text = ""
            If TextBoxEx1.Text.Trim = "" OrElse TextBoxEx2.Text = "" Then
                lblMensaje.Text = "Introduzca el usuario y la contraseña"
                Exit Sub
            End If
            Dim conexion As New DATConSQLServer.ConexionSQLSERVER
            conexion.AgregarParametro("Usuario", TextBoxEx1.Text.Trim)
            conexion.AgregarParametro("Password", TextBoxEx2.Text)
            dtUsuario = conexion.CargarDataTable("SELECT * FROM CfgUsuario WHERE Usuario = @Usuario AND Password = @Password", DATConSQLServer.ConexionSQLSERVER.tipoConsulta.Texto, DATConSQLServer.ConexionSQLSERVER.tipoAcceso.S)
            If dtUsuario.Rows.Count <> 1 Then
                lblMensaje.Text = "Usuario o contraseña incorrectos"
                TextBoxEx2.Text = ""
                Exit Sub
            End If

            MenuMdi.idUsuario = CInt(dtUsuario.Rows(0)("idCfgUsuario"))
            MenuMdi.TablaTemporal = "TMPSeguridad_" & MenuMdi.idUsuario & "_" & Guid.NewGuid.ToString("N")
            MenuMdi.tablaTEMPeliminada = False
            MenuMdi.NavBar.Groups.Clear()
            MenuMdi.CargarDatosMenus(MenuMdi.idUsuario, MenuMdi.TablaTemporal)
            ' MenuMdi keeps its own copy of the permission table; the base's menu reads its own.
            CType(MenuMdi, PREMenuMDI.MenuMDI).dtSeguridadUsuario = MenuMdi.dtSeguridadUsuario
            TextBoxEx2.Text = ""
            principal = MenuMdi
            MenuMdi.Show()
            MenuMdi.WindowState = FormWindowState.Maximized
            Me.Visible = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmLogin", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub principal_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles principal.FormClosed
        Close()
    End Sub

End Class
