' Databases NEGTEST_CD (data) / NEGTEST_CS (security) on the SQL Server stand-in (stubs/SqlServer/up.sh; its
' port from STANDIN_PORT, as in stubs/SqlServer/standin.settings), with the tables the business libraries
' read here, and gest_bd.cfg beside the assemblies pointing at them. The previous gest_bd.cfg is put back
' when the tests end.
Public Class BaseDatosNEG
    Implements IDisposable

    Public Shared ReadOnly Servidor As String = "127.0.0.1," & If(Environment.GetEnvironmentVariable("STANDIN_PORT"), "14330")
    Public Const BDDatos As String = "NEGTEST_CD"
    Public Const BDSeguridad As String = "NEGTEST_CS"

    Private ReadOnly mRutaCfg As String
    Private ReadOnly mCfgAnterior As String

    Public Sub New()
        mRutaCfg = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "gest_bd.cfg")
        mCfgAnterior = If(File.Exists(mRutaCfg), File.ReadAllText(mRutaCfg), Nothing)
        File.WriteAllLines(mRutaCfg, {Servidor, BDDatos, BDSeguridad})

        Dim master As New DATConSQLServer.ConexionSQLSERVER(Servidor, "master", "master")
        For Each bd As String In {BDDatos, BDSeguridad}
            Try
                master.EjecutarSQL("DROP DATABASE " & bd)
            Catch ex As SqlClient.SqlException
                ' Not there yet.
            End Try
            master.EjecutarSQL("CREATE DATABASE " & bd)
        Next

        Dim cs As New DATConSQLServer.ConexionSQLSERVER(Servidor, BDSeguridad, BDSeguridad)
        cs.EjecutarSQL("CREATE TABLE Lugar (Base nvarchar(10) NULL)")
        cs.EjecutarSQL("INSERT INTO Lugar (Base) VALUES ('CS')")

        Dim cd As New DATConSQLServer.ConexionSQLSERVER(Servidor, BDDatos, BDDatos)
        cd.EjecutarSQL("CREATE TABLE Lugar (Base nvarchar(10) NULL)")
        cd.EjecutarSQL("INSERT INTO Lugar (Base) VALUES ('CD')")
        cd.EjecutarSQL("CREATE TABLE CfgContador (idCfgContador int NOT NULL PRIMARY KEY, Descripcion nvarchar(50) NULL, Prefijo nvarchar(20) NULL, Sufijo nvarchar(20) NULL, Inicio int NULL, Longitud int NULL, idTipContador int NULL, Activo bit NULL)")
        cd.EjecutarSQL("CREATE TABLE PedVenta (idPedVenta int NOT NULL PRIMARY KEY, NumOficial nvarchar(30) NULL, idCfgContador int NULL)")
        cd.EjecutarSQL("CREATE TABLE CfgEmpresa (idCfgEmpresa int NOT NULL PRIMARY KEY, DecimalesVenta int NULL, DecimalesCompra int NULL)")
        cd.EjecutarSQL("INSERT INTO CfgEmpresa (idCfgEmpresa, DecimalesVenta, DecimalesCompra) VALUES (1, 2, 3)")
        cd.EjecutarSQL("CREATE TABLE FaVentaLin (idFaVentaLin int NOT NULL PRIMARY KEY, idFaVenta int NULL, Total float NULL)")
    End Sub

    ''' <summary>A connection to the data database, to set up and read back rows.</summary>
    Public Function Datos() As DATConSQLServer.ConexionSQLSERVER
        Return New DATConSQLServer.ConexionSQLSERVER(Servidor, BDDatos, BDSeguridad)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If mCfgAnterior Is Nothing Then File.Delete(mRutaCfg) Else File.WriteAllText(mRutaCfg, mCfgAnterior)
    End Sub
End Class

<CollectionDefinition("BaseDatosNEG")>
Public Class ColeccionBaseDatosNEG
    Implements ICollectionFixture(Of BaseDatosNEG)
End Class
