-- Tables that several areas read and write, each created once here.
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
    GestionNumSerie BIT NULL DEFAULT 0,
    StockNegativo BIT NULL,
    GestionPtoPedido BIT NULL,
    Stock FLOAT NULL
)
GO
CREATE TABLE MatAnexo (
    idMatAnexo INT NOT NULL PRIMARY KEY,
    idMaterial INT NULL,
    idMtrTipo INT NULL DEFAULT 0,
    idMtrFamilia INT NULL DEFAULT 0,
    idTipUniMedInt INT NULL DEFAULT 1,
    idTipUniMedCom INT NULL DEFAULT 1,
    idTipUniMedVen INT NULL DEFAULT 1,
    StockActual FLOAT NULL DEFAULT 0,
    PesoBruto FLOAT NULL DEFAULT 0,
    PesoNeto FLOAT NULL DEFAULT 0,
    PrecioVenta FLOAT NULL DEFAULT 0,
    idTipIva INT NULL DEFAULT 0,
    CuentaContableVenta NVARCHAR(50) NULL,
    PrecMedComp FLOAT NULL DEFAULT 0,
    idProveedor INT NULL DEFAULT -1,
    PrecUltComp FLOAT NULL DEFAULT 0,
    FechaUltComp NVARCHAR(20) NULL,
    CuentaContableComp NVARCHAR(50) NULL,
    idSubFamilia INT NULL DEFAULT 0,
    Observaciones NVARCHAR(500) NULL,
    PrecioVentaIva FLOAT NULL DEFAULT 0,
    PrecioCoste FLOAT NULL DEFAULT 0,
    GenerarCaracteristicas BIT NULL DEFAULT 0,
    Iva BIT NULL DEFAULT 0,
    EnAlmacen BIT NULL DEFAULT 0
)
GO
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
