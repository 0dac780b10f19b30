' The user's menu as the main window loads it after the login (NEGMenuMDI.CargarSeguridad): the permission
' table that pControlUsuario builds from CfgCampo and the grants, the top menu pages and the NavBar groups.
Imports DevExpress.XtraNavBar

Public Class MenuTests
    Implements IClassFixture(Of BaseDatosMenu)

    Private ReadOnly mBD As BaseDatosMenu

    Public Sub New(ByVal bd As BaseDatosMenu)
        mBD = bd
    End Sub

    Private Shared Function Cargar(ByRef navegador As ComponentFactory.Krypton.Navigator.KryptonNavigator, ByRef navBar As NavBarControl) As DataTable
        navegador = New ComponentFactory.Krypton.Navigator.KryptonNavigator
        navBar = New NavBarControl
        Return New NEGMenuMDI.General().CargarSeguridad(navegador, "TMPMenuTest_901", navBar, BaseDatosMenu.Usuario)
    End Function

    <Fact>
    Public Sub ElMenuDelUsuarioSeCargaDeCfgCampoYSusPermisos()
        EnHiloUI(Sub()
                     Dim navegador As ComponentFactory.Krypton.Navigator.KryptonNavigator = Nothing
                     Dim navBar As NavBarControl = Nothing
                     Dim dt As DataTable = Cargar(navegador, navBar)

                     ' Only what the user may see; top menus in Orden, each with its "type|id" tag.
                     Assert.Equal({90001, 90002, 90003, 90010, 90011, 90020, 90021, 90022}, dt.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("idCfgCampo"))).OrderBy(Function(i) i).ToArray())
                     Assert.Equal({"grCompras", "grVentas", "grAlmacen"}, navegador.Pages.Select(Function(p) p.Name).ToArray())
                     Assert.Equal("0|90001", navegador.Pages(1).Tag.ToString)

                     ' One NavBar group per top menu (a type 8 menu gets its type 9 groups), its screens in Orden.
                     Dim grupos = navBar.Groups.Cast(Of NavBarGroup).ToList()
                     Assert.Equal({"grCompras", "grVentas", "grAlmacen", "grStock"}, grupos.Select(Function(g) g.Name).ToArray())
                     Assert.Equal({"opAlVenta_T_General", "opFaVenta_T_General"}, grupos(1).ItemLinks.Select(Function(l) l.ItemName).ToArray())
                     Assert.Equal("90002", grupos(1).ItemLinks(1).Item.Tag.ToString)
                     Assert.Equal({"opMaterial_T_General"}, grupos(3).ItemLinks.Select(Function(l) l.ItemName).ToArray())
                     Assert.Empty(grupos(2).ItemLinks)
                 End Sub)
    End Sub

    ''' <summary>
    ''' The main window disables Nuevo/Modificar/Eliminar where a permission reads "0" (ComprobarSeguridadNEM);
    ''' the user's groups add up, and the user's own row stands before them.
    ''' </summary>
    <Fact>
    Public Sub LosPermisosSumanGruposYElUsuarioManda()
        EnHiloUI(Sub()
                     Dim navegador As ComponentFactory.Krypton.Navigator.KryptonNavigator = Nothing
                     Dim navBar As NavBarControl = Nothing
                     Dim dt As DataTable = Cargar(navegador, navBar)
                     Dim permisos = Function(id As Integer) String.Join(",", {"Crear", "Modificar", "Eliminar"}.Select(Function(c) dt.Select("idCfgCampo=" & id)(0)(c).ToString))

                     Assert.Equal("1,1,0", permisos(90002))
                     Assert.Equal("1,1,0", permisos(90003))
                     Assert.Equal("1,1,1", permisos(90011))
                     Assert.Empty(dt.Select("idCfgCampo=90030"))
                 End Sub)
    End Sub
End Class
