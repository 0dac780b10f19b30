-- The stock movement history the articles area writes when it builds sales kits (095): one header per movement and
-- its lines per material and warehouse (the stock movements area reads them).
CREATE TABLE HisMovMat (
    idHisMovMat INT NOT NULL PRIMARY KEY,
    Fecha DATETIME NULL,
    Hora NVARCHAR(8) NULL,
    idTipRegulacion INT NULL,
    idAlVenta INT NULL,
    idAlCompra INT NULL,
    idPersonal INT NULL,
    Observaciones NVARCHAR(4000) NULL,
    NumOficial NVARCHAR(50) NULL
)
GO
CREATE TABLE HisMovMatLinea (
    idHisMovMatLinea INT NOT NULL PRIMARY KEY,
    idHisMovMat INT NULL,
    idMaterial INT NULL,
    idAlmacen INT NULL,
    StockAnterior FLOAT NULL,
    StockActual FLOAT NULL,
    CantidadDesviacion FLOAT NULL,
    Observaciones NVARCHAR(4000) NULL
)
GO
