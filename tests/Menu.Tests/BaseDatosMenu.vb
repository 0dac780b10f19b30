' Databases MENUTEST_CD / MENUTEST_CS (../Comun/BaseDatos.vb): the security database loaded from the program's
' own scripts (database/CODE_DESARROLLO_CS: CfgCampo, the permission tables and pControlUsuario), plus a test
' user with its menu entries and their icon.
Public Class BaseDatosMenu
    Inherits BaseDatosPruebas

    Public Const Usuario As Integer = 901
    ' "/" and not "\": Mono hands the path to GDI+ as it is, and GDI+ takes no "\" on Linux.
    Public Const Icono As String = "/RECURSOS/IMG/MenuTest.png"
    Private Shared ReadOnly RutaIcono As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RECURSOS", "IMG", "MenuTest.png")

    Public Sub New()
        MyBase.New("MENUTEST_CD", "MENUTEST_CS")
    End Sub

    Protected Overrides Sub Preparar()
        Directory.CreateDirectory(Path.GetDirectoryName(RutaIcono))
        Using bmp As New Bitmap(16, 16)
            bmp.Save(RutaIcono, Imaging.ImageFormat.Png)
        End Using
        For Each script As String In Directory.GetFiles(Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "database", "CODE_DESARROLLO_CS")), "*.sql").OrderBy(Function(f) f)
            EjecutarScript(BDSeguridad, File.ReadAllText(script))
        Next
        ' The test user belongs to two groups; its menu: two top groups and their screens, a group of
        ' secondary groups (type 8/9) and an entry no one may see.
        SQL("INSERT INTO CfgUsuario (idCfgUsuario, Usuario, Password, idPersonal, Nick) VALUES (901, 'menutest', 'x', 1, 'MT')")
        SQL("INSERT INTO CfgGrupo (idCfgGrupo, Nombre) VALUES (901, 'VENTAS')")
        SQL("INSERT INTO CfgGrupo (idCfgGrupo, Nombre) VALUES (902, 'COMPRAS')")
        SQL("INSERT INTO CfgRUsuGru (idCfgRUsuGru, idCfgGrupo, idCfgUsuario) VALUES (901, 901, 901)")
        SQL("INSERT INTO CfgRUsuGru (idCfgRUsuGru, idCfgGrupo, idCfgUsuario) VALUES (902, 902, 901)")
        Campo(90001, "grVentas", "Ventas", 0, 0, 2, 1)
        Campo(90002, "opFaVenta_T_General", "Facturas", 5, 90001, 2, 2)
        Campo(90003, "opAlVenta_T_General", "Albaranes", 5, 90001, 1, 2)
        Campo(90010, "grCompras", "Compras", 0, 0, 1, 1)
        Campo(90011, "opFaCompra_T_General", "Facturas de compra", 5, 90010, 1, 2)
        Campo(90020, "grAlmacen", "Almacén", 8, 0, 3, 1)
        Campo(90021, "grStock", "Stock", 9, 90020, 1, 1)
        Campo(90022, "opMaterial_T_General", "Artículos", 5, 90021, 1, 2)
        Campo(90030, "opOculto_T_General", "Oculto", 5, 90001, 3, 2)
        ' Grants (Crear, Modificar, Eliminar, Ver): VENTAS and COMPRAS add up on Facturas; the user's own
        ' rows take Eliminar from Albaranes and hide Oculto.
        For Each id As Integer In {90001, 90003, 90030}
            Permiso("CfgRGruCam (idCfgGrupo", 901, id, 1, 1, 1, 1)
        Next
        Permiso("CfgRGruCam (idCfgGrupo", 901, 90002, 0, 1, 0, 1)
        Permiso("CfgRGruCam (idCfgGrupo", 902, 90002, 1, 0, 0, 1)
        For Each id As Integer In {90010, 90011, 90020, 90021, 90022}
            Permiso("CfgRGruCam (idCfgGrupo", 902, id, 1, 1, 1, 1)
        Next
        Permiso("CfgRUsuCam (idCfgUsuario", Usuario, 90003, 1, 1, 0, 1)
        Permiso("CfgRUsuCam (idCfgUsuario", Usuario, 90030, 1, 1, 1, 0)
    End Sub

    Private Sub Permiso(ByVal tabla As String, ByVal quien As Integer, ByVal campo As Integer, ByVal crear As Integer, ByVal modificar As Integer, ByVal eliminar As Integer, ByVal ver As Integer)
        SQL("INSERT INTO " & tabla & ", idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, 1, 1)",
            quien, campo, crear, modificar, eliminar, ver)
    End Sub

    Private Sub SQL(ByVal sentencia As String, ByVal ParamArray valores() As Object)
        Ejecutar(BDSeguridad, sentencia, valores)
    End Sub

    Private Sub Campo(ByVal id As Integer, ByVal interno As String, ByVal externo As String, ByVal tipo As Integer, ByVal padre As Integer, ByVal orden As Integer, ByVal nivel As Integer)
        SQL("INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) " &
            "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, 'PREMenuTest', 1, 0)", id, interno, externo, Icono, tipo, padre, orden, nivel)
    End Sub

    Public Overrides Sub Dispose()
        MyBase.Dispose()
        If File.Exists(RutaIcono) Then File.Delete(RutaIcono)
    End Sub
End Class
