' Databases DIALOGOSTEST_CD / DIALOGOSTEST_CS (../Comun/BaseDatos.vb) with the tables the dialogs under test read
' and write.
Public Class BaseDatosDialogos
    Inherits BaseDatosPruebas

    Public Sub New()
        ' Only the two database names are given, with no schema script as BaseDatosEA passes, so
        ' the tables the tests need are the ones Preparar creates.
        MyBase.New("DIALOGOSTEST_CD", "DIALOGOSTEST_CS")
    End Sub

    Protected Overrides Sub Preparar()
        ' RlPryPre links a project (idPryGestion) and a quantity to a line of any document kind
        ' through its nullable id columns. HerenciaPryTests fills one origin column and reads the
        ' target column afterwards.
        Ejecutar("CREATE TABLE RlPryPre (idRlPryPre int NOT NULL PRIMARY KEY, idPryGestion int NULL, Cantidad float NULL, idFaVentaLin int NULL, idFaCompraLin int NULL, idPreLinea int NULL, idAlVentaLin int NULL, idAlCompraLin int NULL, idPedCompraLinea int NULL, idPedVentaLinea int NULL)")
        Ejecutar("CREATE TABLE PedVentaLinea (idPedVentaLinea int NOT NULL PRIMARY KEY, idPedVenta int NULL, Cantidad float NULL)")
        Ejecutar("CREATE TABLE AlVentaLin (idAlVentaLin int NOT NULL PRIMARY KEY, idAlVenta int NULL, idPedVentaLinea int NULL, Cantidad float NULL)")
        Ejecutar("CREATE TABLE AlCompraLin (idAlCompraLin int NOT NULL PRIMARY KEY, idAlCompraCab int NULL, idPedCompraLinea int NULL, Cantidad float NULL)")
        Ejecutar("CREATE TABLE FaCompraLin (idFaCompraLin int NOT NULL PRIMARY KEY, idFaCompra int NULL, idAlCompraLin int NULL, Cantidad float NULL)")
        ' Empresa and EmpContabilidad serve RutaC19Tests, which inserts company 1 and reads
        ' DirRutaCuaderno19 back from EmpContabilidad.
        Ejecutar("CREATE TABLE Empresa (idEmpresa int NOT NULL PRIMARY KEY, Nombre nvarchar(100) NULL, RazonSocial nvarchar(100) NULL)")
        Ejecutar("CREATE TABLE EmpContabilidad (idEmpContabilidad int NOT NULL PRIMARY KEY, idEmpresa int NULL, DirRutaCuaderno19 nvarchar(250) NULL)")
    End Sub
End Class
