-- Tables that several areas use (shared/GUIDE.md): staff, articles and their types, suppliers, VAT types, clients,
-- warehouses and stock, projects, document counters, the shops (CfgEmpSede), with their first rows.
CREATE TABLE Personal (
    idPersonal INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(100) NULL,
    Apellido1 NVARCHAR(100) NULL,
    Apellido2 NVARCHAR(100) NULL,
    PredeterminadoTPV BIT NULL DEFAULT 0,
    idTipEstadoPersonal INT NULL
)
GO
INSERT INTO Personal (idPersonal, Nombre, Apellido1, Apellido2) VALUES (1, 'Administrador', 'del', 'Sistema')
GO
-- Material and MtrTipo in the order their record forms bind them (PREMaterial text_N, PREMtrTipo text_N: N = column
-- ordinal).
CREATE TABLE Material (
    idMaterial INT NOT NULL PRIMARY KEY,
    Descripcion NVARCHAR(100) NULL,
    CodigoBarra NVARCHAR(50) NULL,
    FechaAlta DATETIME NULL,
    idTipEstadoMaterial INT NULL,
    Venta BIT NULL DEFAULT 0,
    Compra BIT NULL DEFAULT 0,
    KitVenta BIT NULL DEFAULT 0,
    GestionStock BIT NULL DEFAULT 0,
    SubProducto BIT NULL DEFAULT 0,
    Referencia NVARCHAR(50) NULL,
    idMtrTipo INT NULL
)
GO
CREATE TABLE MtrTipo (
    idMtrTipo INT NOT NULL PRIMARY KEY,
    Tipo NVARCHAR(100) NULL,
    Venta BIT NULL,
    Compra BIT NULL,
    KitVenta BIT NULL,
    GestionStock BIT NULL,
    SubProducto BIT NULL
)
GO
INSERT INTO MtrTipo (idMtrTipo, Tipo, Venta, Compra, KitVenta, GestionStock, SubProducto) VALUES (1, 'Tornilleria', 1, 1, 0, 1, 0)
GO
INSERT INTO MtrTipo (idMtrTipo, Tipo, Venta, Compra, KitVenta, GestionStock, SubProducto) VALUES (2, 'Herramienta', 1, 1, 0, 1, 0)
GO
INSERT INTO Material (idMaterial, Descripcion, CodigoBarra, FechaAlta, idTipEstadoMaterial, Venta, Compra, KitVenta, GestionStock, SubProducto, Referencia, idMtrTipo) VALUES (1, 'Tuerca M8', '8400000000011', '01/01/2026', 1, 1, 1, 0, 1, 0, 'TU-M8', 1)
GO
INSERT INTO Material (idMaterial, Descripcion, CodigoBarra, FechaAlta, idTipEstadoMaterial, Venta, Compra, KitVenta, GestionStock, SubProducto, Referencia, idMtrTipo) VALUES (2, 'Tornillo M8', '8400000000028', '01/01/2026', 1, 1, 1, 0, 1, 0, 'TO-M8', 1)
GO
INSERT INTO Material (idMaterial, Descripcion, CodigoBarra, FechaAlta, idTipEstadoMaterial, Venta, Compra, KitVenta, GestionStock, SubProducto, Referencia, idMtrTipo) VALUES (3, 'Llave inglesa', '8400000000035', '01/01/2026', 1, 1, 1, 0, 1, 0, 'LL-01', 2)
GO
-- Proveedor in the order its record form (PREProveedor.Proveedor_F_General) binds it: text_<n> = column n.
CREATE TABLE Proveedor (
    idProveedor INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(100) NULL,
    RazonSocial NVARCHAR(200) NULL,
    idTipProveedor INT NULL,
    EstadoHomologacion NVARCHAR(100) NULL
)
GO
CREATE TABLE TipIva (
    idTipIva INT NOT NULL PRIMARY KEY,
    DesTipIva NVARCHAR(50) NULL,
    ValorReal FLOAT NULL,
    RE FLOAT NULL,
    CCIVACompra NVARCHAR(50) NULL
)
GO
INSERT INTO TipIva (idTipIva, DesTipIva, ValorReal, RE) VALUES (0, '', 0, 0)
GO
INSERT INTO TipIva (idTipIva, DesTipIva, ValorReal, RE) VALUES (1, 'General 21%', 21, 5.2)
GO
INSERT INTO TipIva (idTipIva, DesTipIva, ValorReal, RE) VALUES (2, 'Reducido 10%', 10, 1.4)
GO
INSERT INTO TipIva (idTipIva, DesTipIva, ValorReal, RE) VALUES (3, 'Superreducido 4%', 4, 0.5)
GO
INSERT INTO Proveedor (idProveedor, Nombre, RazonSocial, idTipProveedor, EstadoHomologacion) VALUES (1, 'Suministros Norte', 'Suministros Norte S.L.', 1, 'Homologado')
GO
-- ProAnexo in the order the supplier's record form binds it (txtproanexo_<n>, cmbproanexo_<n>).
CREATE TABLE ProAnexo (
    idProAnexo INT NOT NULL PRIMARY KEY,
    idProveedor INT NULL,
    idTipIdentificacion INT NULL,
    OpcionIdentificacion NVARCHAR(50) NULL,
    Notas NVARCHAR(400) NULL,
    idTipIva INT NULL,
    idTipFormaPago INT NULL,
    idCnPago INT NULL,
    idTipAgruparPedPro INT NULL,
    idTipAgruparAlbPro INT NULL,
    idTipDiaPago INT NULL,
    Descuento FLOAT NULL,
    CCProveedor NVARCHAR(50) NULL,
    CCCompras NVARCHAR(50) NULL
)
GO
INSERT INTO ProAnexo (idProAnexo, idProveedor, idTipIva, idTipFormaPago, idCnPago, idTipAgruparPedPro, idTipAgruparAlbPro, idTipDiaPago, Descuento) VALUES (1, 1, 1, 1, 1, 0, 0, 0, 3)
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
INSERT INTO Proveedor (idProveedor, Nombre, RazonSocial, idTipProveedor, EstadoHomologacion) VALUES (2, 'Ferreteria Sur', 'Ferreteria Sur S.A.', 1, 'Homologado')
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
    TextoEditable NVARCHAR(200) NULL DEFAULT 0,
    Activo BIT NULL DEFAULT 1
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
    GestionNumSerie BIT NULL DEFAULT 0,
    StockNegativo BIT NULL,
    GestionPtoPedido BIT NULL,
    Stock FLOAT NULL
)
GO
INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, StockSeguridad, LoteMin, Predeterminado, Inventariado, GestionNumSerie, StockNegativo, GestionPtoPedido, Stock) VALUES (1, 1, 1, 10, 0, 1, 0, 0, 0, 0, 50)
GO
INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, StockSeguridad, LoteMin, Predeterminado, Inventariado, GestionNumSerie, StockNegativo, GestionPtoPedido, Stock) VALUES (2, 2, 1, 10, 0, 1, 0, 0, 0, 0, 5)
GO
INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, StockSeguridad, LoteMin, Predeterminado, Inventariado, GestionNumSerie, StockNegativo, GestionPtoPedido, Stock) VALUES (3, 3, 1, 1, 0, 1, 0, 0, 0, 0, 4)
GO
-- MatAnexo in the order of the transfers' INSERTs without column list (PEATraspasoAlmacen2Direcciones,
-- NEGTraspasoAlmacen, EvdeLia), EnAlmacen after Iva; the defaults give an annex made on screen the units and figures
-- those INSERTs read. The last purchase's date is kept as the text the form and the copy write ('' before any
-- purchase).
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
INSERT INTO MatAnexo (idMatAnexo, idMaterial, idMtrTipo, idMtrFamilia, StockActual, PesoBruto, PesoNeto, PrecioVenta, idTipIva, CuentaContableVenta, PrecMedComp, idProveedor, PrecUltComp, FechaUltComp, CuentaContableComp, idSubFamilia, Observaciones, PrecioVentaIva, PrecioCoste, GenerarCaracteristicas, Iva, EnAlmacen, idTipUniMedInt, idTipUniMedCom, idTipUniMedVen) VALUES (1, 1, 1, 1, 62, 0.01, 0.009, 0.5, 1, NULL, 0.2, 1, 0.2, '01/12/2026', NULL, 1, NULL, 0.605, 0.2, 0, 1, 1, 1, 1, 1)
GO
INSERT INTO MatAnexo (idMatAnexo, idMaterial, idMtrTipo, idMtrFamilia, StockActual, PesoBruto, PesoNeto, PrecioVenta, idTipIva, CuentaContableVenta, PrecMedComp, idProveedor, PrecUltComp, FechaUltComp, CuentaContableComp, idSubFamilia, Observaciones, PrecioVentaIva, PrecioCoste, GenerarCaracteristicas, Iva, EnAlmacen, idTipUniMedInt, idTipUniMedCom, idTipUniMedVen) VALUES (2, 2, 1, 1, 5, 0.012, 0.011, 0.3, 1, NULL, 0.1, 1, 0.1, '01/12/2026', NULL, 1, NULL, 0.363, 0.1, 0, 1, 1, 1, 1, 1)
GO
INSERT INTO MatAnexo (idMatAnexo, idMaterial, idMtrTipo, idMtrFamilia, StockActual, PesoBruto, PesoNeto, PrecioVenta, idTipIva, CuentaContableVenta, PrecMedComp, idProveedor, PrecUltComp, FechaUltComp, CuentaContableComp, idSubFamilia, Observaciones, PrecioVentaIva, PrecioCoste, GenerarCaracteristicas, Iva, EnAlmacen, idTipUniMedInt, idTipUniMedCom, idTipUniMedVen) VALUES (3, 3, 2, 2, 5, 0.4, 0.38, 12, 1, NULL, 7, 2, 7, '02/12/2026', NULL, 3, NULL, 14.52, 7, 0, 1, 1, 1, 1, 1)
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
    EstadoProyecto BIT NULL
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
INSERT INTO CfgEmpSede VALUES (1, 'CENTRAL', 1, 'CODE_DESARROLLO_CD', 'CODE_DESARROLLO_CS', '127.0.0.1,14330', 1)
GO
INSERT INTO CfgEmpSede VALUES (2, 'TIENDA2', 0, 'CODE_TIENDA2_CD', 'CODE_TIENDA2_CS', '127.0.0.1,14330', 0)
GO
CREATE TABLE cliIdioma (
    idcliidioma INT NOT NULL PRIMARY KEY,
    idCliente INT NULL,
    idIdiomaPed INT NULL,
    idIdiomaAlb INT NULL,
    idIdiomaFac INT NULL,
    idIdiomaPres INT NULL
)
GO
CREATE TABLE CntFacturable (
    idCntFacturable INT NOT NULL PRIMARY KEY,
    Descripcion NVARCHAR(200) NULL,
    Precio FLOAT NULL,
    idTipIva INT NULL
)
GO
CREATE TABLE RlCntCli (
    idRlCntCli INT NOT NULL PRIMARY KEY,
    idCntFacturable INT NULL,
    idCliente INT NULL,
    NumRefInterna NVARCHAR(50) NULL,
    NumReferencia NVARCHAR(50) NULL,
    Precio FLOAT NULL,
    NumContrato NVARCHAR(50) NULL,
    Descuento NVARCHAR(20) NULL
)
GO
CREATE TABLE RlMatCli (
    idRlMatCli INT NOT NULL PRIMARY KEY,
    idMaterial INT NULL,
    idCliente INT NULL,
    Descripcion NVARCHAR(200) NULL,
    Referencia NVARCHAR(50) NULL,
    Descuento NVARCHAR(20) NULL,
    Precio FLOAT NULL,
    NumContrato NVARCHAR(50) NULL,
    FechaActualizacion DATETIME NULL,
    idProveedor INT NULL,
    Opcion NVARCHAR(20) NULL,
    PrecioOpcion FLOAT NULL,
    IncrementoOpcion FLOAT NULL,
    DescuentoProveedor NVARCHAR(20) NULL,
    Observaciones NVARCHAR(200) NULL
)
GO
-- Tables that several areas read and write, each created once here.
CREATE TABLE AlVenta (
    idAlVenta INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    Fecha DATETIME NULL,
    FecFin DATETIME NULL,
    idCliente INT NULL,
    Nombre NVARCHAR(200) NULL,
    RazonSocial NVARCHAR(200) NULL,
    idTipEstadoAlVenta INT NULL,
    Observaciones NVARCHAR(4000) NULL,
    idTipFormaPago INT NULL,
    idCnPago INT NULL,
    SubTotal FLOAT NULL,
    DescPor FLOAT NULL,
    DescEur FLOAT NULL,
    BaseImponible FLOAT NULL,
    idTipIva INT NULL,
    IvaEuros FLOAT NULL,
    RecargEquivPor FLOAT NULL,
    RecargEquivEur FLOAT NULL,
    RecargFinanPor FLOAT NULL,
    RecargFinanEur FLOAT NULL,
    Total FLOAT NULL,
    idCfgContador INT NULL,
    idCliBanco INT NULL,
    DescProPagoPor FLOAT NULL,
    DescProPagoEur FLOAT NULL,
    idCliDomicilio INT NULL,
    Direccion NVARCHAR(200) NULL,
    Poblacion NVARCHAR(100) NULL,
    Provincia NVARCHAR(100) NULL,
    CP NVARCHAR(10) NULL,
    Hora NVARCHAR(8) NULL,
    idPryGestion INT NULL
)
GO
CREATE TABLE AlVentaAnexo (
    idAlVentaAnexo INT NOT NULL PRIMARY KEY,
    idAlVenta INT NULL REFERENCES AlVenta (idAlVenta) ON DELETE CASCADE,
    FechaPrevistaEntrega DATETIME NULL,
    FechaRealPresentacion DATETIME NULL,
    FechaEntregaCliente DATETIME NULL,
    FechaInicioValidacion DATETIME NULL,
    FechaFinValidacion DATETIME NULL,
    idTipEstado INT NULL,
    idTipFirmReal INT NULL,
    idTipFirmRev INT NULL,
    idTipFirmAprob INT NULL,
    idPersonal INT NULL,
    Observaciones NVARCHAR(4000) NULL
)
GO
CREATE TABLE AlVentaLin (
    idAlVentaLin INT NOT NULL PRIMARY KEY,
    idAlVenta INT NULL REFERENCES AlVenta (idAlVenta) ON DELETE CASCADE,
    Orden INT NULL,
    idMaterial INT NULL,
    idCntFacturable INT NULL,
    DesLinea NVARCHAR(4000) NULL,
    Cantidad FLOAT NULL,
    PreUni FLOAT NULL,
    SubTotal FLOAT NULL,
    DescPor FLOAT NULL,
    DescEur FLOAT NULL,
    idTipIva INT NULL,
    IvaEuros FLOAT NULL,
    Total FLOAT NULL,
    Observaciones NVARCHAR(4000) NULL,
    idPedVentaLinea INT NULL,
    idTipEstadoAlVentaLin INT NULL,
    NombreTarifa NVARCHAR(100) NULL,
    SeguimientoPrecio NVARCHAR(100) NULL,
    idAlmacen INT NULL,
    idTipEstadoStock INT NULL,
    EtiquetaGenerada BIT NULL DEFAULT 0,
    idTipColor INT NULL,
    idMtrTalla INT NULL,
    CantidadInterna FLOAT NULL,
    idOrdenTrabajoLin INT NULL,
    idPrsLinea INT NULL
)
GO
CREATE TABLE AlVentaLinNSerie (
    idAlVentaLinNSerie INT NOT NULL PRIMARY KEY,
    Cantidad FLOAT NULL,
    idAlVentaLin INT NULL REFERENCES AlVentaLin (idAlVentaLin) ON DELETE CASCADE,
    idMatNSerie INT NULL,
    idOrdenTrabajoLin INT NULL,
    idPedVentaLin INT NULL,
    Stockado FLOAT NULL
)
GO
-- A client's anexo made on screen starts with its keys only: it takes no payment method (0) and Contado (CnPago 1),
-- the terms the documents' client fill joins (NEGFichas.Financiero.EnlazarFormaCondicionPago) and an invoice copy
-- reads.
CREATE TABLE CliAnexo (
    idCliAnexo INT NOT NULL PRIMARY KEY,
    idCliente INT NULL,
    idTipIdentificacion INT NULL,
    Identificacion NVARCHAR(50) NULL,
    Riesgo BIT NULL DEFAULT 0,
    CantidadRiesgo FLOAT NULL,
    Notas NVARCHAR(500) NULL,
    idTipEstadoCliente INT NULL,
    idTipIva INT NULL,
    idTipFormaPago INT NULL DEFAULT 0,
    idCnPago INT NULL DEFAULT 1,
    idTipAgruparPreCli INT NULL,
    idTipAgruparPedCli INT NULL,
    idTipAgruparAlbCli INT NULL,
    CCCliente NVARCHAR(50) NULL,
    CCVentas NVARCHAR(50) NULL,
    idTipDiaPago INT NULL,
    idTipIdioma INT NULL,
    NumCopiasFactura INT NULL,
    DuracionMaxima INT NULL,
    idTipEntidadAseguradora INT NULL
)
GO
CREATE TABLE CliBanco (
    idCliBanco INT NOT NULL PRIMARY KEY,
    idCliente INT NULL,
    Entidad NVARCHAR(4) NULL,
    Sucursal NVARCHAR(4) NULL,
    DC NVARCHAR(2) NULL,
    Cuenta NVARCHAR(10) NULL,
    idTipBanco INT NULL,
    Predeterminado BIT NULL DEFAULT 0,
    Observaciones NVARCHAR(400) NULL,
    idPEDVENTA INT NULL,
    idAlVenta INT NULL
)
GO
CREATE TABLE CliContacto (
    idCliContacto INT NOT NULL PRIMARY KEY,
    idCliente INT NULL,
    idTipContacto INT NULL,
    Opcion NVARCHAR(100) NULL,
    Observaciones NVARCHAR(400) NULL
)
GO
CREATE TABLE CliDomicilio (
    idCliDomicilio INT NOT NULL PRIMARY KEY,
    idCliente INT NULL,
    Direccion NVARCHAR(200) NULL,
    Poblacion NVARCHAR(100) NULL,
    idTipProvincia INT NULL,
    CP NVARCHAR(10) NULL,
    idTipDomicilioCliente INT NULL,
    Predeterminado BIT NULL DEFAULT 0,
    Nombre NVARCHAR(100) NULL
)
GO
CREATE TABLE Empresa (
    idEmpresa INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(200) NULL,
    RazonSocial NVARCHAR(200) NULL,
    CIF NVARCHAR(20) NULL,
    SufijoRemesas NVARCHAR(3) NULL
)
GO
CREATE TABLE FaVenta (
    idFaVenta INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    Fecha DATETIME NULL,
    idCliente INT NULL,
    Nombre NVARCHAR(200) NULL,
    RazonSocial NVARCHAR(200) NULL,
    idCliDomicilio INT NULL,
    Direccion NVARCHAR(200) NULL,
    Poblacion NVARCHAR(100) NULL,
    Provincia NVARCHAR(100) NULL,
    CP NVARCHAR(10) NULL,
    idCfgContador INT NULL,
    idTipEstadoFaVenta INT NULL,
    idTipFormaPago INT NULL,
    idCnPago INT NULL,
    SubTotal FLOAT NULL,
    DescPor FLOAT NULL,
    DescEur FLOAT NULL,
    BaseImponible FLOAT NULL,
    idTipIva INT NULL,
    IvaEuros FLOAT NULL,
    RecargEquivPor FLOAT NULL,
    RecargEquivEur FLOAT NULL,
    RecargFinanPor FLOAT NULL,
    RecargFinanEur FLOAT NULL,
    Total FLOAT NULL,
    idTipDiaPago INT NULL,
    Observaciones NVARCHAR(4000) NULL,
    idCliBanco INT NULL,
    DescProPagoPor FLOAT NULL,
    DescProPagoEur FLOAT NULL,
    idTipIRPF INT NULL,
    IRPFEur FLOAT NULL,
    TotalSinRetencion FLOAT NULL,
    Contabilizado BIT NULL DEFAULT 0,
    idPryGestion INT NULL,
    Hora NVARCHAR(8) NULL,
    numremesa INT NULL
)
GO
CREATE TABLE FaVentaLin (
    idFaVentaLin INT NOT NULL PRIMARY KEY,
    idFaVenta INT NULL REFERENCES FaVenta (idFaVenta) ON DELETE CASCADE,
    Orden INT NULL,
    idMaterial INT NULL,
    idCntFacturable INT NULL,
    DesLinea NVARCHAR(4000) NULL,
    Cantidad FLOAT NULL,
    PreUni FLOAT NULL,
    SubTotal FLOAT NULL,
    DescPor FLOAT NULL,
    DescEur FLOAT NULL,
    idTipIva INT NULL,
    IvaEuros FLOAT NULL,
    Total FLOAT NULL,
    Observaciones NVARCHAR(4000) NULL,
    idAlVentaLin INT NULL,
    idTipEstadoFaVentaLin INT NULL,
    NombreTarifa NVARCHAR(100) NULL,
    SeguimientoPrecio NVARCHAR(100) NULL,
    idTipColor INT NULL,
    idMtrTalla INT NULL,
    CantidadInterna FLOAT NULL,
    CCVenta NVARCHAR(50) NULL
)
GO
CREATE TABLE FaVentaRetencion (
    idFaVentaRetencion INT NOT NULL PRIMARY KEY,
    idFaVenta INT NULL REFERENCES FaVenta (idFaVenta) ON DELETE CASCADE,
    idTipRetencion INT NULL,
    RetencionPor FLOAT NULL,
    RetencionEur FLOAT NULL,
    Fecha DATETIME NULL
)
GO
CREATE TABLE MatUdMedidaAB (
    idMatUdMedidaAB INT NOT NULL PRIMARY KEY,
    idMaterial INT NULL,
    idTipUniMedA INT NULL,
    UnidadA NVARCHAR(50) NULL,
    idTipUniMedB INT NULL,
    UnidadB NVARCHAR(50) NULL,
    Factor FLOAT NULL
)
GO
CREATE TABLE MtrGrupoTalla (
    idMtrGrupoTalla INT NOT NULL PRIMARY KEY,
    DesMtrGrupoTalla NVARCHAR(50) NULL,
    Nombre NVARCHAR(50) NULL
)
GO
CREATE TABLE MtrTalla (
    idMtrTalla INT NOT NULL PRIMARY KEY,
    idMtrGrupoTalla INT NULL,
    Nombre NVARCHAR(50) NULL,
    Abreviatura NVARCHAR(10) NULL,
    Orden INT NULL
)
GO
CREATE TABLE PedVenta (
    idPedVenta INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    Fecha DATETIME NULL,
    idCliente INT NULL,
    Nombre NVARCHAR(100) NULL,
    RazonSocial NVARCHAR(200) NULL,
    idTipEstadoPedVenta INT NULL,
    idCnPago INT NULL,
    idTipFormaPago INT NULL,
    SubTotal FLOAT NULL,
    DescPor FLOAT NULL,
    DescEur FLOAT NULL,
    BaseImponible FLOAT NULL,
    idTipIva INT NULL,
    IvaEuros FLOAT NULL,
    RecargEquivPor FLOAT NULL,
    RecargEquivEur FLOAT NULL,
    RecargFinanPor FLOAT NULL,
    RecargFinanEur FLOAT NULL,
    Total FLOAT NULL,
    idCfgContador INT NULL,
    idCliBanco INT NULL,
    DescProPagoPor FLOAT NULL,
    DescProPagoEur FLOAT NULL,
    idCliDomicilio INT NULL,
    Direccion NVARCHAR(200) NULL,
    Poblacion NVARCHAR(100) NULL,
    Provincia NVARCHAR(100) NULL,
    CP NVARCHAR(10) NULL,
    idPryGestion INT NULL,
    Hora NVARCHAR(8) NULL
)
GO
CREATE TABLE PedVentaLinea (
    idPedVentaLinea INT NOT NULL PRIMARY KEY,
    idPedVenta INT NULL REFERENCES PedVenta (idPedVenta) ON DELETE CASCADE,
    Orden INT NULL,
    idMaterial INT NULL,
    idCntFacturable INT NULL,
    DesLinea NVARCHAR(400) NULL,
    Cantidad FLOAT NULL,
    PreUni FLOAT NULL,
    Subtotal FLOAT NULL,
    DescPor FLOAT NULL,
    DescEur FLOAT NULL,
    idTipIva INT NULL,
    IvaEuros FLOAT NULL,
    Total FLOAT NULL,
    Observaciones NVARCHAR(1000) NULL,
    idPreLinea INT NULL,
    idTipEstadoPedVentaLinea INT NULL,
    GeneradoCompra BIT NULL DEFAULT 0,
    NombreTarifa NVARCHAR(100) NULL,
    SeguimientoPrecio NVARCHAR(100) NULL,
    CantPteServir FLOAT NULL,
    CantServida FLOAT NULL,
    idTipColor INT NULL,
    idMtrTalla INT NULL,
    idPedCompra INT NULL,
    CantidadInterna FLOAT NULL
)
GO
-- An occasional customer's NIF goes with its document: created after the order's tables, the quote's key
-- is added with Presupuesto (010_Ventas.sql).
CREATE TABLE CliVariosNIF (
    idCliVariosNIF INT NOT NULL PRIMARY KEY,
    NIF NVARCHAR(20) NULL,
    idPresupuesto INT NULL,
    idPedVenta INT NULL REFERENCES PedVenta (idPedVenta) ON DELETE CASCADE,
    idAlVenta INT NULL REFERENCES AlVenta (idAlVenta) ON DELETE CASCADE,
    idFaVenta INT NULL REFERENCES FaVenta (idFaVenta) ON DELETE CASCADE
)
GO
CREATE TABLE PreLinea (
    idPreLinea INT NOT NULL PRIMARY KEY,
    idPresupuesto INT NULL,
    Orden INT NULL,
    idMaterial INT NULL,
    idCntFacturable INT NULL,
    DesLinea NVARCHAR(400) NULL,
    Cantidad FLOAT NULL,
    PreUni FLOAT NULL,
    Subtotal FLOAT NULL,
    DescPor FLOAT NULL,
    DescEur FLOAT NULL,
    idTipIva INT NULL,
    IvaEuros FLOAT NULL,
    Total FLOAT NULL,
    Observaciones NVARCHAR(1000) NULL,
    idTipEstadoPreLinea INT NULL,
    NombreTarifa NVARCHAR(100) NULL,
    SeguimientoPrecio NVARCHAR(100) NULL,
    CantPtePedir FLOAT NULL,
    CantPedida FLOAT NULL,
    CantidadInterna FLOAT NULL
)
GO
CREATE TABLE RLMatUdMedida (
    idRLMatUdMedida INT NOT NULL PRIMARY KEY,
    idMaterial INT NULL,
    idTipUnidadMedida INT NULL,
    Venta BIT NULL,
    Compra BIT NULL,
    Interna BIT NULL
)
GO
CREATE TABLE RlPerCli (
    idRlPerCli INT NOT NULL PRIMARY KEY,
    idPersonal INT NULL,
    idCliente INT NULL
)
GO
CREATE TABLE TipAgruparAlbCli (
    idTipAgruparAlbCli INT NOT NULL PRIMARY KEY,
    DesTipAgruparAlbCli NVARCHAR(50) NULL
)
GO
INSERT INTO TipAgruparAlbCli (idTipAgruparAlbCli, DesTipAgruparAlbCli) VALUES (0, 'Por albaran')
GO
INSERT INTO TipAgruparAlbCli (idTipAgruparAlbCli, DesTipAgruparAlbCli) VALUES (1, 'Por cliente')
GO
CREATE TABLE TipDomicilioCliente (
    idTipDomicilioCliente INT NOT NULL PRIMARY KEY,
    desTipDomicilioCliente NVARCHAR(50) NULL
)
GO
INSERT INTO TipDomicilioCliente (idTipDomicilioCliente, desTipDomicilioCliente) VALUES (5, 'Envio')
GO
INSERT INTO TipDomicilioCliente (idTipDomicilioCliente, desTipDomicilioCliente) VALUES (0, '')
GO
INSERT INTO TipDomicilioCliente (idTipDomicilioCliente, desTipDomicilioCliente) VALUES (1, 'Facturacion')
GO
INSERT INTO TipDomicilioCliente (idTipDomicilioCliente, desTipDomicilioCliente) VALUES (2, 'Envio')
GO
INSERT INTO TipDomicilioCliente (idTipDomicilioCliente, DesTipDomicilioCliente) VALUES (4, 'Facturacion')
GO
CREATE TABLE TipEstadoPedVenta (
    idTipEstadoPedVenta INT NOT NULL PRIMARY KEY,
    desTipEstadoPedVenta NVARCHAR(50) NULL
)
GO
INSERT INTO TipEstadoPedVenta (idTipEstadoPedVenta, desTipEstadoPedVenta) VALUES (0, 'PREPARADO')
GO
INSERT INTO TipEstadoPedVenta (idTipEstadoPedVenta, desTipEstadoPedVenta) VALUES (1, 'PARCIALMENTE SERVIDO')
GO
INSERT INTO TipEstadoPedVenta (idTipEstadoPedVenta, desTipEstadoPedVenta) VALUES (2, 'SERVIDO')
GO
CREATE TABLE TipEstadoPedVentaLinea (
    idTipEstadoPedVentaLinea INT NOT NULL PRIMARY KEY,
    desTipEstadoPedVentaLinea NVARCHAR(50) NULL
)
GO
INSERT INTO TipEstadoPedVentaLinea (idTipEstadoPedVentaLinea, desTipEstadoPedVentaLinea) VALUES (0, 'PENDIENTE')
GO
INSERT INTO TipEstadoPedVentaLinea (idTipEstadoPedVentaLinea, desTipEstadoPedVentaLinea) VALUES (1, 'SERVIDO PARCIAL')
GO
INSERT INTO TipEstadoPedVentaLinea (idTipEstadoPedVentaLinea, desTipEstadoPedVentaLinea) VALUES (2, 'SERVIDO')
GO
CREATE TABLE AlCompraLinNSerie (
    idALCompraLinNSerie INT NOT NULL PRIMARY KEY,
    idAlCompraLin INT NULL,
    idMatNSerie INT NULL,
    Cantidad FLOAT NULL,
    idPedCompraLin INT NULL
)
GO
CREATE TABLE CfgBanco (
    idCfgBanco INT NOT NULL PRIMARY KEY,
    idTipBanco INT NULL,
    Entidad NVARCHAR(4) NULL,
    Sucursal NVARCHAR(4) NULL,
    DC NVARCHAR(2) NULL,
    Cuenta NVARCHAR(10) NULL,
    Predeterminado BIT NULL,
    NumCuenta NVARCHAR(50) NULL
)
GO
CREATE TABLE FaCompra (
    idFaCompra INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    Fecha DATETIME NULL,
    idProveedor INT NULL,
    Nombre NVARCHAR(100) NULL,
    RazonSocial NVARCHAR(200) NULL,
    idTipEstadoFaCompra INT NULL,
    idTipProveedor INT NULL,
    idTipFactura INT NULL,
    idCnPago INT NULL,
    idTipFormaPago INT NULL,
    SubTotal FLOAT NULL,
    DescPor FLOAT NULL,
    DescEur FLOAT NULL,
    BaseImponible FLOAT NULL,
    idTipIva INT NULL,
    IVAEuros FLOAT NULL,
    RecargEquivPor FLOAT NULL,
    RecargEquivEur FLOAT NULL,
    RecargFinanPor FLOAT NULL,
    RecargFinanEur FLOAT NULL,
    Total FLOAT NULL,
    idCfgContador INT NULL,
    idTipDiaPago INT NULL,
    Observaciones NVARCHAR(400) NULL,
    DescProPagoPor FLOAT NULL,
    DescProPagoEur FLOAT NULL,
    idTipIRPF INT NULL,
    IRPFEur FLOAT NULL,
    TotalSinRetencion FLOAT NULL,
    Contabilizado BIT NULL DEFAULT 0,
    SuFactura NVARCHAR(50) NULL,
    SuFechaFactura DATETIME NULL
)
GO
CREATE TABLE PedCompra (
    idPedCompra INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    FechaPedido DATETIME NULL,
    FechaEntrega DATETIME NULL,
    idProveedor INT NULL,
    Nombre NVARCHAR(100) NULL,
    RazonSocial NVARCHAR(200) NULL,
    idTipProveedor INT NULL,
    idTipEstadoPedCompra INT NULL,
    idCnPago INT NULL,
    idTipFormaPago INT NULL,
    SubTotal FLOAT NULL,
    DescPor FLOAT NULL,
    DescEur FLOAT NULL,
    BaseImponible FLOAT NULL,
    idTipIva INT NULL,
    IvaEuros FLOAT NULL,
    RecargEquivPor FLOAT NULL,
    RecargEquivEur FLOAT NULL,
    RecargFinanPor FLOAT NULL,
    RecargFinanEur FLOAT NULL,
    Total FLOAT NULL,
    idCfgContador INT NULL,
    DescProPagoPor FLOAT NULL,
    DescProPagoEur FLOAT NULL,
    SuPedido NVARCHAR(50) NULL,
    SuFechaPedido DATETIME NULL
)
GO
CREATE TABLE PedCompraLinea (
    idPedCompraLinea INT NOT NULL PRIMARY KEY,
    idPedCompra INT NULL REFERENCES PedCompra (idPedCompra) ON DELETE CASCADE,
    Orden INT NULL,
    idMaterial INT NULL,
    idCntFacturable INT NULL,
    DesLinea NVARCHAR(200) NULL,
    Cantidad FLOAT NULL,
    PreUni FLOAT NULL,
    Subtotal FLOAT NULL,
    DescPor FLOAT NULL,
    DescEur FLOAT NULL,
    idTipIva INT NULL,
    IvaEuros FLOAT NULL,
    Total FLOAT NULL,
    Observaciones NVARCHAR(400) NULL,
    idTipEstadoPedCompraLinea INT NULL,
    idPedVentaLinea INT NULL,
    NombreTarifa NVARCHAR(100) NULL,
    SeguimientoPrecio NVARCHAR(200) NULL,
    CantPteServir FLOAT NULL,
    CantServida FLOAT NULL,
    idTipColor INT NULL,
    idMtrTalla INT NULL,
    CantidadInterna FLOAT NULL
)
GO
CREATE TABLE PedCompraSeguimiento (
    idPedCompraSeguimiento INT NOT NULL PRIMARY KEY,
    idPedCompra INT NULL,
    idPedVenta INT NULL,
    idPedVentaLinea INT NULL,
    idPetOferta INT NULL
)
GO
CREATE TABLE RlMatPro (
    idRlMatPro INT NOT NULL PRIMARY KEY,
    idMaterial INT NULL,
    idProveedor INT NULL,
    Precio FLOAT NULL,
    Observaciones NVARCHAR(200) NULL,
    ReferenciaProveedor NVARCHAR(50) NULL,
    Descuento FLOAT NULL,
    PrecioAnterior FLOAT NULL
)
GO
CREATE TABLE TipBanco (
    idTipBanco INT NOT NULL PRIMARY KEY,
    desTipBanco NVARCHAR(50) NULL,
    Entidad NVARCHAR(4) NULL
)
GO
INSERT INTO TipBanco (idTipBanco, desTipBanco, Entidad) VALUES (0, '', '')
GO
INSERT INTO TipBanco (idTipBanco, desTipBanco, Entidad) VALUES (1, 'Banco Norte', '2100')
GO
INSERT INTO TipBanco (idTipBanco, desTipBanco, Entidad) VALUES (2, 'Caja Sur', '0049')
GO
CREATE TABLE TipColor (
    idTipColor INT NOT NULL PRIMARY KEY,
    desTipColor NVARCHAR(50) NULL
)
GO
INSERT INTO TipColor (idTipColor, desTipColor) VALUES (0, '')
GO
INSERT INTO TipColor (idTipColor, desTipColor) VALUES (1, 'Natural')
GO
INSERT INTO TipColor (idTipColor, desTipColor) VALUES (2, 'Blanco')
GO
CREATE TABLE TipContacto (
    idTipContacto INT NOT NULL PRIMARY KEY,
    desTipContacto NVARCHAR(50) NULL
)
GO
INSERT INTO TipContacto (idTipContacto, desTipContacto) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipContacto (idTipContacto, desTipContacto) VALUES (1, 'Telefono')
GO
-- E-mail contacts are read and written as type 3 (quotes, orders and invoices mailed, PREEnviarEmail, PREPedVenta,
-- PREPresupuesto).
INSERT INTO TipContacto (idTipContacto, desTipContacto) VALUES (3, 'Email')
GO
CREATE TABLE TipContador (
    idTipContador INT NOT NULL PRIMARY KEY,
    desTipContador NVARCHAR(100) NULL
)
GO
INSERT INTO TipContador (idTipContador, desTipContador) VALUES (0, '')
GO
INSERT INTO TipContador (idTipContador, desTipContador) VALUES (1, 'Ventas')
GO
INSERT INTO TipContador (idTipContador, desTipContador) VALUES (2, 'Compras')
GO
INSERT INTO TipContador (idTipContador, DesTipContador) VALUES (11000, 'TICKET')
GO
INSERT INTO TipContador (idTipContador, DesTipContador) VALUES (11001, 'VALE')
GO
CREATE TABLE TipDiaPago (
    idTipDiaPago INT NOT NULL PRIMARY KEY,
    desTipDiaPago NVARCHAR(50) NULL,
    Dia1 INT NULL,
    Dia2 INT NULL,
    Dia3 INT NULL
)
GO
INSERT INTO TipDiaPago (idTipDiaPago, desTipDiaPago, Dia1, Dia2, Dia3) VALUES (0, 'Cualquier dia', 0, 0, 0)
GO
INSERT INTO TipDiaPago (idTipDiaPago, desTipDiaPago, Dia1, Dia2, Dia3) VALUES (1, 'Dias 10 y 25', 10, 25, 0)
GO
CREATE TABLE TipEstadoStock (
    idTipEstadoStock INT NOT NULL PRIMARY KEY,
    DesTipEstadoStock NVARCHAR(50) NULL
)
GO
INSERT INTO TipEstadoStock (idTipEstadoStock, DesTipEstadoStock) VALUES (0, 'Sin actualizar')
GO
INSERT INTO TipEstadoStock (idTipEstadoStock, DesTipEstadoStock) VALUES (1, 'Actualizado')
GO
CREATE TABLE TipEstado (idTipEstado INT NOT NULL PRIMARY KEY, desTipEstado NVARCHAR(50) NULL)
GO
INSERT INTO TipEstado (idTipEstado, desTipEstado) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipEstado (idTipEstado, desTipEstado) VALUES (1, 'Abierta')
GO
INSERT INTO TipEstado (idTipEstado, desTipEstado) VALUES (2, 'Cerrada')
GO
CREATE TABLE TipFirmReal (
    idTipFirmReal INT NOT NULL PRIMARY KEY,
    desTipFirmReal NVARCHAR(50) NULL
)
GO
INSERT INTO TipFirmReal (idTipFirmReal, desTipFirmReal) VALUES (0, '')
GO
INSERT INTO TipFirmReal (idTipFirmReal, desTipFirmReal) VALUES (1, 'Firmado')
GO
CREATE TABLE TipFirmRev (
    idTipFirmRev INT NOT NULL PRIMARY KEY,
    desTipFirmRev NVARCHAR(50) NULL
)
GO
INSERT INTO TipFirmRev (idTipFirmRev, desTipFirmRev) VALUES (0, '')
GO
INSERT INTO TipFirmRev (idTipFirmRev, desTipFirmRev) VALUES (1, 'Revisado')
GO
CREATE TABLE TipFormaPago (
    idTipFormaPago INT NOT NULL PRIMARY KEY,
    desTipFormaPago NVARCHAR(50) NULL
)
GO
INSERT INTO TipFormaPago (idTipFormaPago, desTipFormaPago) VALUES (0, '')
GO
INSERT INTO TipFormaPago (idTipFormaPago, desTipFormaPago) VALUES (1, 'Transferencia')
GO
INSERT INTO TipFormaPago (idTipFormaPago, desTipFormaPago) VALUES (2, 'Recibo')
GO
INSERT INTO TipFormaPago (idTipFormaPago, desTipFormaPago) VALUES (3, 'Transferencia')
GO
CREATE TABLE TipIdentificacion (
    idTipIdentificacion INT NOT NULL PRIMARY KEY,
    desTipIdentificacion NVARCHAR(50) NULL
)
GO
INSERT INTO TipIdentificacion (idTipIdentificacion, desTipIdentificacion) VALUES (0, '')
GO
INSERT INTO TipIdentificacion (idTipIdentificacion, desTipIdentificacion) VALUES (1, 'NIF')
GO
INSERT INTO TipIdentificacion (idTipIdentificacion, desTipIdentificacion) VALUES (2, 'CIF')
GO
CREATE TABLE TipIdioma (
    idTipIdioma INT NOT NULL PRIMARY KEY,
    desTipIdioma NVARCHAR(50) NULL,
    SufInformes NVARCHAR(10) NULL
)
GO
INSERT INTO TipIdioma (idTipIdioma, desTipIdioma) VALUES (0, '')
GO
INSERT INTO TipIdioma (idTipIdioma, desTipIdioma) VALUES (1, 'ESPAÑOL')
GO
INSERT INTO TipIdioma (idTipIdioma, desTipIdioma) VALUES (2, 'INGLES')
GO
CREATE TABLE TipIRPF (
    idTipIRPF INT NOT NULL PRIMARY KEY,
    DesTipIRPF NVARCHAR(50) NULL,
    ValorReal FLOAT NULL,
    CCCompra NVARCHAR(50) NULL
)
GO
INSERT INTO TipIRPF (idTipIRPF, DesTipIRPF, ValorReal) VALUES (0, '', 0)
GO
INSERT INTO TipIRPF (idTipIRPF, DesTipIRPF, ValorReal) VALUES (1, 'IRPF 15%', 15)
GO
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
INSERT INTO TipProvincia (idTipProvincia, DesTipProvincia) VALUES (27, 'Lugo')
GO
INSERT INTO TipProvincia (idTipProvincia, DesTipProvincia) VALUES (32, 'Ourense')
GO
CREATE TABLE TipUnidadMedida (
    idTipUnidadMedida INT NOT NULL PRIMARY KEY,
    DesTipUnidadMedida NVARCHAR(50) NULL
)
GO
INSERT INTO TipUnidadMedida (idTipUnidadMedida, DesTipUnidadMedida) VALUES (1, 'U')
GO
INSERT INTO TipUnidadMedida (idTipUnidadMedida, DesTipUnidadMedida) VALUES (2, 'CAJA')
GO
INSERT INTO TipUnidadMedida (idTipUnidadMedida, desTipUnidadMedida) VALUES (0, '')
GO
-- Stock movements (written by sales, stock regularisation, kits and purchases): the columns of the code's own
-- CREATE TABLE (NEGPrilaLin.Ventas.crearHisMovMat), with the document number the later inserts add.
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
CREATE TABLE PerComision (
    idPerComision INT NOT NULL PRIMARY KEY,
    idMtrTipo INT NULL,
    idCliente INT NULL,
    idPersonal INT NULL,
    ComisionPor FLOAT NULL,
    Comision FLOAT NULL
)
GO
CREATE TABLE TipDepartamento (
    idTipDepartamento INT NOT NULL PRIMARY KEY,
    desTipDepartamento NVARCHAR(50) NULL
)
GO
INSERT INTO TipDepartamento (idTipDepartamento, desTipDepartamento) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipDepartamento (idTipDepartamento, desTipDepartamento) VALUES (1, 'Administracion')
GO
INSERT INTO TipDepartamento (idTipDepartamento, desTipDepartamento) VALUES (2, 'Taller')
GO
CREATE TABLE TipFirmAprob (
    idTipFirmAprob INT NOT NULL PRIMARY KEY,
    desTipFirmAprob NVARCHAR(50) NULL
)
GO
INSERT INTO TipFirmAprob (idTipFirmAprob, desTipFirmAprob) VALUES (0, '')
GO
INSERT INTO TipFirmAprob (idTipFirmAprob, desTipFirmAprob) VALUES (1, 'Aprobado')
GO
INSERT INTO TipFirmAprob (idTipFirmAprob, desTipFirmAprob) VALUES (2, 'Responsable de calidad')
GO
CREATE TABLE FaCompraLin (
    idFaCompraLin INT NOT NULL PRIMARY KEY,
    idFaCompra INT NULL REFERENCES FaCompra (idFaCompra) ON DELETE CASCADE,
    Orden INT NULL,
    idMaterial INT NULL,
    idCntFacturable INT NULL,
    DesLinea NVARCHAR(200) NULL,
    Cantidad FLOAT NULL,
    PreUni FLOAT NULL,
    SubTotal FLOAT NULL,
    DescPor FLOAT NULL,
    DescEur FLOAT NULL,
    idTipIva INT NULL,
    IvaEuros FLOAT NULL,
    Total FLOAT NULL,
    Observaciones NVARCHAR(400) NULL,
    idAlCompraLin INT NULL,
    idTipEstadoFaCompraLin INT NULL,
    NombreTarifa NVARCHAR(100) NULL,
    SeguimientoPrecio NVARCHAR(200) NULL,
    idTipColor INT NULL,
    idMtrTalla INT NULL,
    CantidadInterna FLOAT NULL,
    Descripcion NVARCHAR(200) NULL
)
GO
CREATE TABLE GstPago (
    idGstPago INT NOT NULL PRIMARY KEY,
    idFaCompra INT NULL,
    FechaFactura NVARCHAR(50) NULL,
    FechaVencimiento DATETIME NULL,
    FechaPago DATETIME NULL,
    idTipFormaPago INT NULL,
    idProveedor INT NULL,
    Nombre NVARCHAR(100) NULL,
    RazonSocial NVARCHAR(200) NULL,
    idProBanco INT NULL,
    DesProBanco NVARCHAR(100) NULL,
    idCfgBanco INT NULL,
    idTipSituacionPago INT NULL,
    Importe FLOAT NULL,
    Observaciones NVARCHAR(400) NULL,
    NumFactura NVARCHAR(50) NULL,
    ImporteFactura FLOAT NULL
)
GO
CREATE TABLE Inmovilizado (
    idInmovilizado INT NOT NULL PRIMARY KEY,
    Referencia NVARCHAR(50) NULL,
    Nombre NVARCHAR(200) NULL,
    idTipFamiliaInmovilizado INT NULL DEFAULT 1,
    NumSerie NVARCHAR(50) NULL
)
GO
CREATE TABLE PerAnexo (
    idPerAnexo INT NOT NULL PRIMARY KEY,
    idPersonal INT NULL,
    idTipIdentificacion INT NULL,
    Identificacion NVARCHAR(50) NULL,
    Empresa NVARCHAR(100) NULL,
    NumSeguridadSocial NVARCHAR(50) NULL,
    NumLibroMatricula NVARCHAR(50) NULL,
    idTipEstadoPersonal INT NULL,
    Edad FLOAT NULL,
    SalarioBrutoAnual FLOAT NULL,
    SalarioNetoAnual FLOAT NULL,
    CosteHora FLOAT NULL,
    idTipEstadoCivil INT NULL,
    idTipPersonal INT NULL,
    idTipDepartamento INT NULL,
    Fecha DATETIME NULL
)
GO
CREATE TABLE PerContrato (
    idPerContrato INT NOT NULL PRIMARY KEY,
    idPersonal INT NULL,
    idTipContrato INT NULL,
    FecInicio DATETIME NULL,
    FecFin DATETIME NULL,
    Meses INT NULL,
    DocumentosAnexos NVARCHAR(400) NULL
)
GO
CREATE TABLE PerNominas (
    idPerNominas INT NOT NULL PRIMARY KEY,
    idPersonal INT NULL,
    FechaInicio DATETIME NULL,
    FechaFin DATETIME NULL,
    NumDias INT NULL,
    idTipNomina INT NULL,
    ImporteBruto FLOAT NULL,
    ImporteNeto FLOAT NULL,
    FechaVencimiento DATETIME NULL,
    idTipBanco INT NULL,
    idCfgBanco INT NULL,
    ImporteDeducir FLOAT NULL
)
GO
CREATE TABLE RlPryPre (
    idRlPryPre INT NOT NULL PRIMARY KEY,
    idPryGestion INT NULL,
    Cantidad FLOAT NULL,
    idFaVentaLin INT NULL,
    idFaCompraLin INT NULL,
    idPreLinea INT NULL,
    idAlVentaLin INT NULL,
    idAlCompraLin INT NULL,
    idPedCompraLinea INT NULL,
    idPedVentaLinea INT NULL
)
GO
CREATE TABLE TipContrato (
    idTipContrato INT NOT NULL PRIMARY KEY,
    desTipContrato NVARCHAR(50) NULL
)
GO
INSERT INTO TipContrato (idTipContrato, desTipContrato) VALUES (1, 'Bolsa de horas')
GO
INSERT INTO TipContrato (idTipContrato, desTipContrato) VALUES (2, 'Anual')
GO
INSERT INTO TipContrato (idTipContrato, desTipContrato) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipContrato (idTipContrato, desTipContrato) VALUES (3, 'Obra y servicio')
GO
CREATE TABLE TipEstadoAlVenta (
    idTipEstadoAlVenta INT NOT NULL PRIMARY KEY,
    DesTipEstadoAlVenta NVARCHAR(50) NULL
)
GO
INSERT INTO TipEstadoAlVenta (idTipEstadoAlVenta, DesTipEstadoAlVenta) VALUES (0, 'No facturado')
GO
INSERT INTO TipEstadoAlVenta (idTipEstadoAlVenta, DesTipEstadoAlVenta) VALUES (1, 'Parcialmente facturado')
GO
INSERT INTO TipEstadoAlVenta (idTipEstadoAlVenta, DesTipEstadoAlVenta) VALUES (2, 'Facturado')
GO
CREATE TABLE TipEstadoPrsLinea (
    idTipEstadoPrsLinea INT NOT NULL PRIMARY KEY,
    desTipEstadoPrsLinea NVARCHAR(50) NULL
)
GO
INSERT INTO TipEstadoPrsLinea (idTipEstadoPrsLinea, desTipEstadoPrsLinea) VALUES (0, 'PENDIENTE')
GO
INSERT INTO TipEstadoPrsLinea (idTipEstadoPrsLinea, desTipEstadoPrsLinea) VALUES (1, 'PEDIDO')
GO
INSERT INTO TipEstadoPrsLinea (idTipEstadoPrsLinea, desTipEstadoPrsLinea) VALUES (2, 'RECHAZADO')
GO
CREATE TABLE TipSituacionPago (
    idTipSituacionPago INT NOT NULL PRIMARY KEY,
    desTipSituacionPago NVARCHAR(50) NULL
)
GO
INSERT INTO TipSituacionPago (idTipSituacionPago, desTipSituacionPago) VALUES (0, 'Pendiente')
GO
INSERT INTO TipSituacionPago (idTipSituacionPago, desTipSituacionPago) VALUES (1, 'Pagado')
GO
-- Work orders and their lines, with the columns the code reads (the serials' traceability, PRENSerie, joins them).
CREATE TABLE OrdenTrabajo (
    idOrdenTrabajo INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    FechaEntrada DATETIME NULL,
    idCliente INT NULL,
    Nombre NVARCHAR(100) NULL,
    RazonSocial NVARCHAR(200) NULL,
    idCliContacto INT NULL,
    TipoContacto NVARCHAR(50) NULL,
    Contacto NVARCHAR(100) NULL,
    PreferenciasContacto NVARCHAR(200) NULL,
    idMaterial INT NULL,
    Material NVARCHAR(200) NULL,
    Presupuesto BIT NULL DEFAULT 0,
    Garantia BIT NULL DEFAULT 0,
    Taller BIT NULL DEFAULT 0,
    Externo BIT NULL DEFAULT 0,
    Revisado BIT NULL DEFAULT 0,
    SubTotal FLOAT NULL,
    DescPor FLOAT NULL,
    DescEur FLOAT NULL,
    BaseImponible FLOAT NULL,
    idTipIva INT NULL DEFAULT 1,
    IvaEuros FLOAT NULL,
    Total FLOAT NULL,
    idCfgContador INT NULL,
    idTipEstadoOrdenTrabajo INT NULL DEFAULT 1,
    FechaSalida DATETIME NULL,
    Mantenimiento BIT NULL DEFAULT 0
)
GO
CREATE TABLE OrdenTrabajoLin (
    idOrdenTrabajoLin INT NOT NULL PRIMARY KEY,
    idOrdenTrabajo INT NULL,
    Fecha DATETIME NULL,
    HoraInicio NVARCHAR(10) NULL,
    HoraFin NVARCHAR(10) NULL,
    idMaterial INT NULL,
    idCntFacturable INT NULL,
    DesLinea NVARCHAR(200) NULL,
    Cantidad FLOAT NULL,
    PreUni FLOAT NULL,
    SubTotal FLOAT NULL,
    DescPor FLOAT NULL,
    DescEur FLOAT NULL,
    Total FLOAT NULL,
    Tiempo INT NULL,
    idPersonal INT NULL,
    SolucionExterna BIT NULL DEFAULT 0,
    idProveedor INT NULL,
    NombreTarifa NVARCHAR(100) NULL,
    SeguimientoPrecio NVARCHAR(100) NULL,
    idPedVentaLinea INT NULL,
    Orden INT NULL,
    idAlmacen INT NULL
)
GO
