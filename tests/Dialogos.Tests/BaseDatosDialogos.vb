' Databases DIALOGOSTEST_CD / DIALOGOSTEST_CS on the SQL Server stand-in (stubs/SqlServer/up.sh) with the tables the
' dialogs under test read and write, and gest_bd.cfg beside the assemblies pointing at them. The previous gest_bd.cfg
' is put back when the tests end.
Public Class BaseDatosDialogos
    Implements IDisposable

    Public Const Servidor As String = "127.0.0.1,14330"
    Public Const BDDatos As String = "DIALOGOSTEST_CD"
    Public Const BDSeguridad As String = "DIALOGOSTEST_CS"

    Private ReadOnly mRutaCfg As String
    Private ReadOnly mCfgAnterior As String

    Public Sub New()
        mRutaCfg = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "gest_bd.cfg")
        mCfgAnterior = If(File.Exists(mRutaCfg), File.ReadAllText(mRutaCfg), Nothing)
        File.WriteAllLines(mRutaCfg, {Servidor, BDDatos, BDSeguridad})

        Dim master As New DATConSQLServer.ConexionSQLSERVER(Servidor, "master", "master")
        For Each bd As String In {BDDatos, BDSeguridad}
            master.EjecutarSQL("IF DB_ID('" & bd & "') IS NOT NULL DROP DATABASE " & bd)
            master.EjecutarSQL("CREATE DATABASE " & bd)
        Next
        Ejecutar("CREATE TABLE RlPryPre (idRlPryPre int NOT NULL PRIMARY KEY, idPryGestion int NULL, Cantidad float NULL, idFaVentaLin int NULL, idFaCompraLin int NULL, idPreLinea int NULL, idAlVentaLin int NULL, idAlCompraLin int NULL, idPedCompraLinea int NULL, idPedVentaLinea int NULL)")
        Ejecutar("CREATE TABLE PedVentaLinea (idPedVentaLinea int NOT NULL PRIMARY KEY, idPedVenta int NULL, Cantidad float NULL)")
        Ejecutar("CREATE TABLE AlVentaLin (idAlVentaLin int NOT NULL PRIMARY KEY, idAlVenta int NULL, idPedVentaLinea int NULL, Cantidad float NULL)")
        Ejecutar("CREATE TABLE AlCompraLin (idAlCompraLin int NOT NULL PRIMARY KEY, idAlCompraCab int NULL, idPedCompraLinea int NULL, Cantidad float NULL)")
        Ejecutar("CREATE TABLE FaCompraLin (idFaCompraLin int NOT NULL PRIMARY KEY, idFaCompra int NULL, idAlCompraLin int NULL, Cantidad float NULL)")
        Ejecutar("CREATE TABLE Empresa (idEmpresa int NOT NULL PRIMARY KEY, Nombre nvarchar(100) NULL, RazonSocial nvarchar(100) NULL)")
        Ejecutar("CREATE TABLE EmpContabilidad (idEmpContabilidad int NOT NULL PRIMARY KEY, idEmpresa int NULL, DirRutaCuaderno19 nvarchar(250) NULL)")
    End Sub

    Public Sub Ejecutar(ByVal sql As String)
        Call New DATConSQLServer.ConexionSQLSERVER(Servidor, BDDatos, BDSeguridad).EjecutarSQL(sql)
    End Sub

    Public Function Consultar(ByVal sql As String) As DataTable
        Return New DATConSQLServer.ConexionSQLSERVER(Servidor, BDDatos, BDSeguridad).CargarDataTable(sql)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If mCfgAnterior Is Nothing Then File.Delete(mRutaCfg) Else File.WriteAllText(mRutaCfg, mCfgAnterior)
    End Sub
End Class
