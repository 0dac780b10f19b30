-- Tables that several areas use (shared/GUIDE.md): staff, articles and their types, suppliers, VAT types, clients,
-- warehouses and stock, projects, document counters, the shops (CfgEmpSede), with their first rows.
CREATE TABLE Personal (
    idPersonal INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(100) NULL,
    Apellido1 NVARCHAR(100) NULL,
    Apellido2 NVARCHAR(100) NULL
)
GO
INSERT INTO Personal VALUES (1, 'Administrador', 'del', 'Sistema')
GO
CREATE TABLE Material (
    idMaterial INT NOT NULL PRIMARY KEY,
    Descripcion NVARCHAR(100) NULL,
    idTipEstadoMaterial INT NULL,
    Venta BIT NULL,
    Compra BIT NULL,
    KitVenta BIT NULL,
    GestionStock BIT NULL,
    SubProducto BIT NULL,
    idMtrTipo INT NULL
)
GO
CREATE TABLE MtrTipo (
    idMtrTipo INT NOT NULL PRIMARY KEY,
    Tipo NVARCHAR(100) NULL
)
GO
INSERT INTO MtrTipo VALUES (1, 'Tornilleria')
GO
INSERT INTO MtrTipo VALUES (2, 'Herramienta')
GO
INSERT INTO Material VALUES (1, 'Tuerca M8', 1, 1, 1, 0, 1, 0, 1)
GO
INSERT INTO Material VALUES (2, 'Tornillo M8', 1, 1, 1, 0, 1, 0, 1)
GO
INSERT INTO Material VALUES (3, 'Llave inglesa', 1, 1, 1, 0, 1, 0, 2)
GO
CREATE TABLE Proveedor (
    idProveedor INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(100) NULL,
    RazonSocial NVARCHAR(200) NULL
)
GO
CREATE TABLE TipIva (
    idTipIva INT NOT NULL PRIMARY KEY,
    DesTipIva NVARCHAR(50) NULL,
    ValorReal FLOAT NULL
)
GO
INSERT INTO TipIva VALUES (0, '', 0)
GO
INSERT INTO TipIva VALUES (1, 'General 21%', 21)
GO
INSERT INTO TipIva VALUES (2, 'Reducido 10%', 10)
GO
INSERT INTO Proveedor VALUES (1, 'Suministros Norte', 'Suministros Norte S.L.')
GO
CREATE TABLE ProAnexo (
    idProAnexo INT NOT NULL PRIMARY KEY,
    idProveedor INT NULL,
    Descuento FLOAT NULL
)
GO
INSERT INTO ProAnexo VALUES (1, 1, 3)
GO
CREATE TABLE TipProveedor (
    idTipProveedor INT NOT NULL PRIMARY KEY,
    DesTipProveedor NVARCHAR(50) NULL
)
GO
INSERT INTO TipProveedor VALUES (0, '')
GO
INSERT INTO TipProveedor VALUES (1, 'Nacional')
GO
INSERT INTO Proveedor VALUES (2, 'Ferreteria Sur', 'Ferreteria Sur S.A.')
GO
CREATE TABLE TipCliente (
    idTipCliente INT NOT NULL PRIMARY KEY,
    DesTipCliente NVARCHAR(50) NULL
)
GO
INSERT INTO TipCliente VALUES (0, '')
GO
INSERT INTO TipCliente VALUES (1, 'Empresa')
GO
INSERT INTO TipCliente VALUES (2, 'Particular')
GO
CREATE TABLE Cliente (
    idCliente INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(100) NULL,
    RazonSocial NVARCHAR(200) NULL,
    idTipCliente INT NULL,
    TextoEditable NVARCHAR(200) NULL,
    Activo BIT NULL
)
GO
INSERT INTO Cliente (idCliente, Nombre, RazonSocial, idTipCliente, Activo) VALUES (1, 'Construcciones Lema', 'Construcciones Lema S.L.', 1, 1)
GO
INSERT INTO Cliente (idCliente, Nombre, RazonSocial, idTipCliente, Activo) VALUES (2, 'Ana Torres', 'Ana Torres Gil', 2, 1)
GO
CREATE TABLE Almacen (
    idAlmacen INT NOT NULL PRIMARY KEY,
    NomAlmacen NVARCHAR(100) NULL,
    Descripcion NVARCHAR(200) NULL,
    Activo BIT NULL
)
GO
INSERT INTO Almacen (idAlmacen, NomAlmacen, Descripcion, Activo) VALUES (1, 'Central', 'Almacen central', 1)
GO
INSERT INTO Almacen (idAlmacen, NomAlmacen, Descripcion, Activo) VALUES (2, 'Taller', 'Almacen del taller', 1)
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
INSERT INTO MatAlmacen VALUES (1, 1, 1, 10, 0, 1, 0, 0, 0, 0, 50)
GO
INSERT INTO MatAlmacen VALUES (2, 2, 1, 10, 0, 1, 0, 0, 0, 0, 5)
GO
INSERT INTO MatAlmacen VALUES (3, 3, 1, 1, 0, 1, 0, 0, 0, 0, 4)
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
INSERT INTO MatAnexo (idMatAnexo, idMaterial, idMtrTipo, StockActual, PrecioVenta, idTipIva, PrecMedComp, idProveedor, PrecUltComp, PrecioVentaIva, PrecioCoste) VALUES (1, 1, 1, 50, 0.5, 1, 0.2, 1, 0.2, 0.605, 0.2)
GO
INSERT INTO MatAnexo (idMatAnexo, idMaterial, idMtrTipo, StockActual, PrecioVenta, idTipIva, PrecMedComp, idProveedor, PrecUltComp, PrecioVentaIva, PrecioCoste) VALUES (2, 2, 1, 5, 0.3, 1, 0.1, 1, 0.1, 0.363, 0.1)
GO
INSERT INTO MatAnexo (idMatAnexo, idMaterial, idMtrTipo, StockActual, PrecioVenta, idTipIva, PrecMedComp, idProveedor, PrecUltComp, PrecioVentaIva, PrecioCoste) VALUES (3, 3, 2, 4, 12, 1, 7, 2, 7, 14.52, 7)
GO
CREATE TABLE PryGestion (
    idPryGestion INT NOT NULL PRIMARY KEY,
    FechaInicio DATETIME NULL,
    FechaFinPrevista DATETIME NULL,
    FechaFin DATETIME NULL,
    idTipPryGestion INT NULL DEFAULT 1,
    Nombre NVARCHAR(200) NULL,
    DesarrolloBase BIT NULL DEFAULT 0,
    Ruta NVARCHAR(500) NULL,
    Bloqueado BIT NULL DEFAULT 0,
    Campo9 NVARCHAR(50) NULL,
    Campo10 NVARCHAR(50) NULL,
    NumOficial NVARCHAR(50) NULL,
    idCfgContador INT NULL,
    idTipEstadoAlVenta INT NULL,
    CodObraCliente NVARCHAR(50) NULL,
    Ubicacion NVARCHAR(200) NULL,
    idTipEstadoPry INT NULL DEFAULT 1,
    idPresupuesto INT NULL,
    idCliente INT NULL,
    EstadoProyecto BIT NULL,
    idTarifa INT NULL
)
GO
INSERT INTO PryGestion (idPryGestion, Nombre, idCliente, NumOficial, EstadoProyecto) VALUES (1, 'Reforma nave', 1, 'PRY-0001', 0)
GO
INSERT INTO PryGestion (idPryGestion, Nombre, idCliente, NumOficial, EstadoProyecto) VALUES (2, 'Cocina Torres', 2, 'PRY-0002', 0)
GO
CREATE TABLE CfgContador (
    idCfgContador INT NOT NULL PRIMARY KEY,
    Descripcion NVARCHAR(100) NULL,
    Prefijo NVARCHAR(20) NULL,
    Sufijo NVARCHAR(20) NULL,
    Longitud INT NULL,
    Inicio INT NULL,
    Activo BIT NULL,
    idTipContador INT NULL
)
GO
CREATE TABLE CfgContCampo (
    idCfgContCampo INT NOT NULL PRIMARY KEY,
    idCfgContador INT NULL,
    idCfgCampo INT NULL,
    NombreCampo NVARCHAR(100) NULL,
    Predefinido BIT NULL DEFAULT 0
)
GO
-- The shops: this one (BBDDLocal) and a second shop's databases on the same stand-in (database/CODE_TIENDA2_*).
CREATE TABLE CfgEmpSede (
    idCfgEmpSede INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(100) NULL,
    Central BIT NULL,
    BBDDDatos NVARCHAR(100) NULL,
    BBDDSeguridad NVARCHAR(100) NULL,
    IP NVARCHAR(100) NULL,
    BBDDLocal BIT NULL
)
GO
INSERT INTO CfgEmpSede VALUES (1, 'Central', 1, 'CODE_DESARROLLO_CD', 'CODE_DESARROLLO_CS', '127.0.0.1,14330', 1)
GO
-- Provinces (company data 015, clients' and suppliers' addresses); the first row is the empty choice.
CREATE TABLE TipProvincia (
    idTipProvincia INT NOT NULL PRIMARY KEY,
    desTipProvincia NVARCHAR(100) NULL
)
GO
INSERT INTO TipProvincia (idTipProvincia, desTipProvincia) VALUES (0, '')
GO
INSERT INTO TipProvincia (idTipProvincia, desTipProvincia) VALUES (1, 'Madrid')
GO
INSERT INTO TipProvincia (idTipProvincia, desTipProvincia) VALUES (2, 'Valencia')
GO
