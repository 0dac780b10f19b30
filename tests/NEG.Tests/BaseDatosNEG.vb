' Databases NEGTEST_CD (data) / NEGTEST_CS (security) (../Comun/BaseDatos.vb) with the tables the business
' libraries read here.
Public Class BaseDatosNEG
    Inherits BaseDatosPruebas

    Public Sub New()
        MyBase.New("NEGTEST_CD", "NEGTEST_CS")
    End Sub

    Protected Overrides Sub Preparar()
        ' The security database gets its own Lugar table holding 'CS', so reading Base tells which
        ' database a connection reached.
        Ejecutar(BDSeguridad, "CREATE TABLE Lugar (Base nvarchar(10) NULL)")
        Ejecutar(BDSeguridad, "INSERT INTO Lugar (Base) VALUES ('CS')")

        ' The same table seeded with 'CD', which the default access kind must return.
        Ejecutar("CREATE TABLE Lugar (Base nvarchar(10) NULL)")
        Ejecutar("INSERT INTO Lugar (Base) VALUES ('CD')")
        ' CfgContador and PedVenta back the counter test: prefix 'PVYY-' with Longitud 5 yields
        ' PVyy-00001 first, then the highest PedVenta number of counter 1 plus one.
        Ejecutar("CREATE TABLE CfgContador (idCfgContador int NOT NULL PRIMARY KEY, Descripcion nvarchar(50) NULL, Prefijo nvarchar(20) NULL, Sufijo nvarchar(20) NULL, Inicio int NULL, Longitud int NULL, idTipContador int NULL, Activo bit NULL)")
        Ejecutar("CREATE TABLE PedVenta (idPedVenta int NOT NULL PRIMARY KEY, NumOficial nvarchar(30) NULL, idCfgContador int NULL)")
        Ejecutar("CREATE TABLE CfgEmpresa (idCfgEmpresa int NOT NULL PRIMARY KEY, DecimalesVenta int NULL, DecimalesCompra int NULL)")
        Ejecutar("INSERT INTO CfgEmpresa (idCfgEmpresa, DecimalesVenta, DecimalesCompra) VALUES (1, 2, 3)")
        ' Invoice 5's lines, 33.75 + 66.25 = 100, are what CalcularSubTotalFactura sums; invoice
        ' 6's row must be left out.
        Ejecutar("CREATE TABLE FaVentaLin (idFaVentaLin int NOT NULL PRIMARY KEY, idFaVenta int NULL, Total float NULL)")
    End Sub

    ''' <summary>A connection to the data database, to set up and read back rows.</summary>
    Public Function Datos() As DATConSQLServer.ConexionSQLSERVER
        ' Each call builds a new connection from the fixture's server and both database names.
        Return New DATConSQLServer.ConexionSQLSERVER(Servidor, BDDatos, BDSeguridad)
    End Function
End Class

''' <summary>
''' Test classes tagged Collection("BaseDatosNEG") share one BaseDatosNEG instance and xUnit runs
''' them one after another.
''' </summary>
<CollectionDefinition("BaseDatosNEG")>
Public Class ColeccionBaseDatosNEG
    Implements ICollectionFixture(Of BaseDatosNEG)
End Class
