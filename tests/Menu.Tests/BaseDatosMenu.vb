' Databases MENUTEST_CD / MENUTEST_CS on the SQL Server stand-in (stubs/SqlServer/up.sh): the security
' database loaded from the program's own scripts (database/CODE_DESARROLLO_CS: CfgCampo, the permission
' tables and pControlUsuario), plus a test user with its menu entries; gest_bd.cfg beside the assemblies
' points at them. The previous gest_bd.cfg is put back when the tests end.
Public Class BaseDatosMenu
    Implements IDisposable

    Public Const Servidor As String = "127.0.0.1,14330"
    Public Const BDDatos As String = "MENUTEST_CD"
    Public Const BDSeguridad As String = "MENUTEST_CS"
    Public Const Usuario As Integer = 901
    ' "/" and not "\": Mono hands the path to GDI+ as it is, and GDI+ takes no "\" on Linux.
    Public Const Icono As String = "/RECURSOS/IMG/MenuTest.png"

    Private ReadOnly mRutaCfg As String
    Private ReadOnly mCfgAnterior As String
    Private ReadOnly mRutaIcono As String

    Public Sub New()
        Dim dirApp As String = AppDomain.CurrentDomain.BaseDirectory
        mRutaCfg = Path.Combine(dirApp, "gest_bd.cfg")
        mCfgAnterior = If(File.Exists(mRutaCfg), File.ReadAllText(mRutaCfg), Nothing)
        File.WriteAllLines(mRutaCfg, {Servidor, BDDatos, BDSeguridad})
        mRutaIcono = Path.Combine(dirApp, "RECURSOS", "IMG", "MenuTest.png")
        Directory.CreateDirectory(Path.GetDirectoryName(mRutaIcono))
        Using bmp As New Bitmap(16, 16)
            bmp.Save(mRutaIcono, Imaging.ImageFormat.Png)
        End Using

        Dim master As New DATConSQLServer.ConexionSQLSERVER(Servidor, "master", "master")
        For Each bd As String In {BDDatos, BDSeguridad}
            Try
                master.EjecutarSQL("DROP DATABASE " & bd)
            Catch ex As SqlClient.SqlException When ex.Number = 3701 ' it did not exist
            End Try
            master.EjecutarSQL("CREATE DATABASE " & bd)
        Next
        Dim seg As New DATConSQLServer.ConexionSQLSERVER(Servidor, BDSeguridad, BDSeguridad)
        Dim scripts As String = Path.GetFullPath(Path.Combine(dirApp, "..", "database", "CODE_DESARROLLO_CS"))
        For Each script As String In Directory.GetFiles(scripts, "*.sql").OrderBy(Function(f) f)
            For Each lote As String In Text.RegularExpressions.Regex.Split(File.ReadAllText(script), "^\s*GO\s*$", Text.RegularExpressions.RegexOptions.Multiline Or Text.RegularExpressions.RegexOptions.IgnoreCase)
                If lote.Trim <> "" Then seg.EjecutarSQL(lote)
            Next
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
        SQL("INSERT INTO " & tabla & ", idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar) VALUES (" &
            quien & ", " & campo & ", " & crear & ", " & modificar & ", " & eliminar & ", " & ver & ", 1, 1)")
    End Sub

    Public Sub SQL(ByVal sentencia As String)
        Dim seg As New DATConSQLServer.ConexionSQLSERVER(Servidor, BDDatos, BDSeguridad)
        seg.EjecutarSQL(sentencia, DATConSQLServer.ConexionSQLSERVER.tipoAcceso.Produccion)
    End Sub

    Private Sub Campo(ByVal id As Integer, ByVal interno As String, ByVal externo As String, ByVal tipo As Integer, ByVal padre As Integer, ByVal orden As Integer, ByVal nivel As Integer)
        SQL("INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) " &
            "VALUES (" & id & ", '" & interno & "', '" & externo & "', '" & Icono & "', " & tipo & ", " & padre & ", " & orden & ", " & nivel & ", 'PREMenuTest', 1, 0)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If mCfgAnterior Is Nothing Then File.Delete(mRutaCfg) Else File.WriteAllText(mRutaCfg, mCfgAnterior)
        File.Delete(mRutaIcono)
    End Sub
End Class
