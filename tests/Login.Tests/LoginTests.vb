' The program's login against database/ (loaded by the stand-in): a wrong or empty pair is refused with a
' message, the seeded user gets the main window with the menu built for him.
Public Class LoginTests

    Private Class Login
        Inherits EvdeLia.frmLogin

        Public Function Entrar(ByVal usuario As String, ByVal clave As String) As String
            TextBoxEx1.Text = usuario
            TextBoxEx2.Text = clave
            btnAceptar.PerformClick()
            Application.DoEvents()
            Return lblMensaje.Text
        End Function
    End Class

    Private Shared Function Principal() As EvdeLia.MenuMdi
        Return Application.OpenForms.OfType(Of EvdeLia.MenuMdi).FirstOrDefault()
    End Function

    <Fact>
    Public Sub UnParIncorrectoOVacioSeRechaza()
        Using login As New Login
            login.Show()
            Assert.Equal("Usuario o contraseña incorrectos", login.Entrar("admin", "mala"))
            Assert.Equal("Introduzca el usuario y la contraseña", login.Entrar("admin", ""))
            Assert.True(login.Visible)
            Assert.Null(Principal())
        End Using
    End Sub

    <Fact>
    Public Sub ElUsuarioSembradoEntraConSuMenu()
        Using login As New Login
            login.Show()
            Assert.Equal("", login.Entrar("admin", "admin"))
            Dim menu As EvdeLia.MenuMdi = Principal()
            Try
                Assert.NotNull(menu)
                Assert.False(login.Visible)
                Assert.Equal(1, menu.idUsuario)
                Dim permisos As DataTable = CType(menu, PREMenuMDI.MenuMDI).dtSeguridadUsuario
                Assert.Contains(permisos.Rows.Cast(Of DataRow), Function(r) r("NombreInterno").ToString = "opCnPago_T_General")
            Finally
                If menu IsNot Nothing Then menu.Dispose()
            End Try
        End Using
    End Sub

End Class
