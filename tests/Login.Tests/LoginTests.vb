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

    ''' <summary>Signs in as the seeded user and hands the login and the main window to cuerpo.</summary>
    Private Shared Sub ConElMenu(ByVal cuerpo As Action(Of Login, EvdeLia.MenuMdi))
        Using login As New Login
            login.Show()
            Assert.Equal("", login.Entrar("admin", "admin"))
            Dim menu As EvdeLia.MenuMdi = Principal()
            Try
                Assert.NotNull(menu)
                cuerpo(login, menu)
            Finally
                If menu IsNot Nothing Then menu.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ElUsuarioSembradoEntraConSuMenu()
        ConElMenu(Sub(login, menu)
                      Assert.False(login.Visible)
                      Assert.Equal(1, menu.idUsuario)
                      Dim permisos As DataTable = CType(menu, PREMenuMDI.MenuMDI).dtSeguridadUsuario
                      Assert.Contains(permisos.Rows.Cast(Of DataRow), Function(r) r("NombreInterno").ToString = "opCnPago_T_General")
                  End Sub)
    End Sub

    ''' <summary>Closing the main window (its title bar's X) closes the hidden login, the program's main form, so the program ends.</summary>
    <Fact>
    Public Sub CerrarLaVentanaPrincipalCierraElLogin()
        ConElMenu(Sub(login, menu)
                      menu.Close()
                      Assert.True(login.IsDisposed)
                  End Sub)
    End Sub

    ''' <summary>
    ''' The same with a record form open from its list (Usuarios servicios sociales, a row double-clicked): the list closes
    ''' first, and the record form's closing after it shows no message.
    ''' </summary>
    <Fact>
    Public Sub CerrarLaVentanaPrincipalConUnaFichaAbiertaNoAvisa()
        Using avisos As New Mensajes
            ConElMenu(Sub(login, menu)
                          Dim enlace = menu.NavBar.Groups.Cast(Of DevExpress.XtraNavBar.NavBarGroup).SelectMany(Function(g) g.ItemLinks.Cast(Of DevExpress.XtraNavBar.NavBarItemLink)).First(Function(l) l.ItemName = "opUsuario_T_General")
                          menu.NavBar.PerformLinkClick(enlace)
                          Application.DoEvents()
                          CType(menu.ActiveMdiChild, PREFormTablaAdvGrid.frmTabla).GC_DoubleClick(Nothing, EventArgs.Empty)
                          Application.DoEvents()
                          Assert.Equal(2, menu.MdiChildren.Length)
                          menu.Close()
                          Assert.True(login.IsDisposed)
                      End Sub)
            Assert.Empty(avisos.Textos)
        End Using
    End Sub

    ''' <summary>
    ''' A list opened while the user has no predefined query for it (Condiciones de pago, a stock list of PRECnPago), from the
    ''' NavBar (PREMenuMDI's CrearEnsambladoTabla) or by EvdeLia's CrearEnsambladoCopia: the query manager offers the list's
    ''' queries, and the one the user accepts is the query of the list that opens.
    ''' </summary>
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub SinConsultaPredefinidaLaListaAbreLaQueSeEligeEnElGestor(ByVal porLaCopia As Boolean)
        Dim conexion As New DATConSQLServer.ConexionSQLSERVER
        conexion.EjecutarSQL("UPDATE Consulta SET Predefinida=0 WHERE idConsulta=1")
        Try
            Using avisos As New Mensajes
                ConElMenu(Sub(login, menu)
                              Dim ofrecidas As String() = Nothing
                              Dim reloj As New Timer With {.Interval = 200}
                              AddHandler reloj.Tick, Sub()
                                                         Dim gestor = Application.OpenForms.OfType(Of PREGestionConsultasAdvGrid.PREConsultasAdvGrid)().FirstOrDefault()
                                                         If gestor Is Nothing Then Exit Sub
                                                         reloj.Stop()
                                                         Dim consultas = CType(gestor.Controls.Find("lstConsultas", True).Single(), ListBox)
                                                         ofrecidas = consultas.Items.Cast(Of String).ToArray()
                                                         consultas.SelectedItem = "Todos"
                                                         CType(gestor.Controls.Find(If(ofrecidas.Contains("Todos"), "btnAceptar", "btnCancelar"), True).Single(), Button).PerformClick()
                                                     End Sub
                              reloj.Start()
                              If porLaCopia Then
                                  GetType(EvdeLia.MenuMdi).GetMethod("CrearEnsambladoCopia", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(menu, New Object() {"opCnPago_T_General", 10, "PRECnPago"})
                              Else
                                  menu.NavBar.PerformLinkClick(menu.NavBar.Groups.Cast(Of DevExpress.XtraNavBar.NavBarGroup).SelectMany(Function(g) g.ItemLinks.Cast(Of DevExpress.XtraNavBar.NavBarItemLink)).First(Function(l) l.ItemName = "opCnPago_T_General"))
                              End If
                              Application.DoEvents()
                              reloj.Dispose()
                              Assert.Equal({"Todos"}, ofrecidas)
                              Dim lista = CType(menu.ActiveMdiChild, PREFormTablaAdvGrid.frmTabla)
                              Assert.Equal(1, lista.idConsulta)
                              Assert.True(CType(lista.GC.MainView, DevExpress.XtraGrid.Views.Grid.GridView).RowCount > 0)
                          End Sub)
                Assert.Empty(avisos.Textos)
            End Using
        Finally
            conexion.EjecutarSQL("UPDATE Consulta SET Predefinida=1 WHERE idConsulta=1")
        End Try
    End Sub

    ''' <summary>
    ''' The main window's tray icon (EvdeLia): its menu offers the sticky note, which opens as a borderless yellow note kept
    ''' on top.
    ''' </summary>
    <Fact>
    Public Sub LaBandejaAbreLaNotaDeUsuario()
        ConElMenu(Sub(login, menu)
                      Dim elementos = menu.NotifyIcon1.ContextMenu.MenuItems.Cast(Of MenuItem)()
                      Assert.Equal({"&Restaurar", "-", "&Acerca de...", "-", "&Cambiar de Usuario", "&Nota de usuario", "&Salir"}, elementos.Select(Function(m) m.Text).ToArray())
                      elementos.Single(Function(m) m.Text = "&Nota de usuario").PerformClick()
                      Dim nota As Form = Application.OpenForms.Cast(Of Form).Last()
                      Assert.Equal(FormBorderStyle.None, nota.FormBorderStyle)
                      Assert.True(nota.TopMost)
                      Assert.True(CType(nota.Controls(0), TextBox).Multiline)
                      nota.Close()
                  End Sub)
    End Sub

    ''' <summary>
    ''' The main window's second bar (krBotonesMDI) on lists whose record form is built in their part: Nuevo opens it on a
    ''' new record, as the top bar's Nuevo does (Parametros, a SIMPLE entry of PREParametros; Tipos de material, an entry of PREMtrTipo).
    ''' </summary>
    <Theory>
    <InlineData("opCfgParametro_T_General", "PREParametros.CfgParametro_F_General")>
    <InlineData("opMtrTipo_T_General", "PREMtrTipo.MtrTipo_F_General")>
    Public Sub LaSegundaBarraAbreLaFichaDeSuParte(ByVal lista As String, ByVal ficha As String)
        Using avisos As New Mensajes
            ConElMenu(Sub(login, menu)
                          Dim enlace = menu.NavBar.Groups.Cast(Of DevExpress.XtraNavBar.NavBarGroup).SelectMany(Function(g) g.ItemLinks.Cast(Of DevExpress.XtraNavBar.NavBarItemLink)).First(Function(l) l.ItemName = lista)
                          menu.NavBar.PerformLinkClick(enlace)
                          Application.DoEvents()
                          menu.krBotonesMDI.SelectedPage = menu.krBotonesMDI.Pages("PNuevo")
                          Application.DoEvents()
                          Dim abierta As Object = menu.MdiChildren.FirstOrDefault(Function(f) f.GetType.FullName = ficha)
                          Assert.NotNull(abierta)
                          Assert.Equal(1, CInt(abierta.estadoPrincipal))
                      End Sub)
            Assert.Empty(avisos.Textos)
        End Using
    End Sub

    ''' <summary>
    ''' The second bar's Eliminar, left on by a list (Condiciones de pago), pressed and confirmed on a window that is no list
    ''' (Mis Documentos, opened from the same bar): nothing can be deleted there, and the bar says why instead of ending silently.
    ''' </summary>
    <Fact>
    Public Sub EliminarQueFallaLoDice()
        ConElMenu(Sub(login, menu)
                      menu.NavBar.PerformLinkClick(menu.NavBar.Groups.Cast(Of DevExpress.XtraNavBar.NavBarGroup).SelectMany(Function(g) g.ItemLinks.Cast(Of DevExpress.XtraNavBar.NavBarItemLink)).First(Function(l) l.ItemName = "opCnPago_T_General"))
                      Application.DoEvents()
                      menu.krBotonesMDI.SelectedPage = menu.krBotonesMDI.Pages("PMisDoc")
                      Application.DoEvents()
                      Assert.Equal("FRMDocumento", menu.ActiveMdiChild.Name)
                      Assert.True(menu.krBotonesMDI.Enabled AndAlso menu.krBotonesMDI.Pages("PEliminar").Enabled)
                      Dim titulos As New List(Of String)
                      Using reloj As New Timer With {.Interval = 100}
                          AddHandler reloj.Tick, Sub()
                                                     For Each caja As Form In Application.OpenForms.Cast(Of Form).Where(Function(c) c.GetType.Name.Contains("MessageBox") AndAlso c.DialogResult <> DialogResult.Yes).ToList()
                                                         titulos.Add(caja.Text)
                                                         caja.DialogResult = DialogResult.Yes
                                                     Next
                                                 End Sub
                          reloj.Start()
                          menu.krBotonesMDI.SelectedPage = menu.krBotonesMDI.Pages("PEliminar")
                      End Using
                      Assert.Equal({"Eliminar registro", "Barra de Botones"}, titulos)
                  End Sub)
    End Sub

End Class
