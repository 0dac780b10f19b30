-- The second shop's articles, warehouses and stock, as the central's stock screens read and write them (062 stock in
-- all shops, 055 transfer between shops: the columns in the order of its INSERTs).
CREATE TABLE Material (
    idMaterial INT NOT NULL PRIMARY KEY,
    Descripcion NVARCHAR(100) NULL,
    CodigoBarra NVARCHAR(50) NULL,
    FechaAlta DATETIME NULL,
    idTipEstadoMaterial INT NULL,
    Venta BIT NULL,
    Compra BIT NULL,
    KitVenta BIT NULL,
    GestionStock BIT NULL,
    SubProducto BIT NULL,
    Referencia NVARCHAR(50) NULL
)
GO
CREATE TABLE MatAnexo (
    idMatAnexo INT NOT NULL PRIMARY KEY,
    idMaterial INT NULL,
    idMtrTipo INT NULL,
    idMtrFamilia INT NULL,
    idTipUniMedInt INT NULL,
    idTipUniMedCom INT NULL,
    idTipUniMedVen INT NULL,
    StockActual FLOAT NULL,
    PesoBruto FLOAT NULL,
    PesoNeto FLOAT NULL,
    PrecioVenta FLOAT NULL,
    idTipIva INT NULL,
    CuentaContableVenta NVARCHAR(50) NULL,
    PrecMedComp FLOAT NULL,
    idProveedor INT NULL,
    PrecUltComp FLOAT NULL,
    FechaUltComp DATETIME NULL,
    CuentaContableComp NVARCHAR(50) NULL,
    idSubFamilia INT NULL,
    Observaciones NVARCHAR(500) NULL,
    PrecioVentaIva FLOAT NULL,
    PrecioCoste FLOAT NULL,
    GenerarCaracteristicas BIT NULL,
    Iva BIT NULL
)
GO
CREATE TABLE Almacen (
    idAlmacen INT NOT NULL PRIMARY KEY,
    NomAlmacen NVARCHAR(100) NULL,
    Descripcion NVARCHAR(200) NULL,
    Activo BIT NULL
)
GO
CREATE TABLE MatAlmacen (
    idMatAlmacen INT NOT NULL PRIMARY KEY,
    idMaterial INT NULL,
    idAlmacen INT NULL,
    StockSeguridad FLOAT NULL,
    LoteMin FLOAT NULL,
    Predeterminado BIT NULL,
    Inventariado BIT NULL,
    GestionNumSerie BIT NULL,
    StockNegativo BIT NULL,
    GestionPtoPedido BIT NULL,
    Stock FLOAT NULL
)
GO
CREATE PROCEDURE PEA_EA_ConsultaStock_T_General @id INT, @tabla NVARCHAR(50) AS
SELECT Material.idMaterial, Material.CodigoBarra, Material.Descripcion, Almacen.NomAlmacen, MatAlmacen.Stock, MatAlmacen.StockSeguridad
FROM MatAlmacen INNER JOIN Material ON MatAlmacen.idMaterial = Material.idMaterial
    INNER JOIN Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen
WHERE @tabla <> 'ALMACEN' OR MatAlmacen.idAlmacen = @id
ORDER BY Material.idMaterial
GO
INSERT INTO Material (idMaterial, Descripcion, CodigoBarra, idTipEstadoMaterial) VALUES (2, 'Tornillo M8', '8400000000028', 1)
GO
INSERT INTO Material (idMaterial, Descripcion, CodigoBarra, idTipEstadoMaterial) VALUES (3, 'Llave inglesa', '8400000000035', 1)
GO
INSERT INTO Almacen (idAlmacen, NomAlmacen, Descripcion, Activo) VALUES (1, 'Tienda', 'Almacen de la tienda 2', 1)
GO
INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, StockSeguridad, Stock) VALUES (1, 2, 1, 5, 30)
GO
INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, StockSeguridad, Stock) VALUES (2, 3, 1, 1, 3)
GO
