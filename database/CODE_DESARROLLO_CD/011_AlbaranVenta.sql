-- Sales delivery notes as the orders to delivery notes action (088 EA_PedVenta_T_General, through 068
-- NEGPrilaLin.Ventas) writes them: header, lines, annex, the lines' serial numbers, and the stock movements' history;
-- the delivery notes' counter, the action's grid (PEA_) and the list's saved query. The area of delivery notes and
-- invoices (020) holds the record form's column order; this is what the orders' generation needs.
CREATE TABLE AlVenta (
    idAlVenta INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    Fecha DATETIME NULL,
    idCliente INT NULL,
    Nombre NVARCHAR(100) NULL,
    RazonSocial NVARCHAR(200) NULL,
    idTipEstadoAlVenta INT NULL,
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
CREATE TABLE AlVentaLin (
    idAlVentaLin INT NOT NULL PRIMARY KEY,
    idAlVenta INT NULL,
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
    idPedVentaLinea INT NULL,
    idTipEstadoAlVentaLin INT NULL,
    NombreTarifa NVARCHAR(100) NULL,
    SeguimientoPrecio NVARCHAR(100) NULL,
    idAlmacen INT NULL,
    idTipEstadoStock INT NULL,
    EtiquetaGenerada BIT NULL DEFAULT 0,
    idTipColor INT NULL,
    idMtrTalla INT NULL,
    CantidadInterna FLOAT NULL
)
GO
CREATE TABLE AlVentaAnexo (
    idAlVentaAnexo INT NOT NULL PRIMARY KEY,
    idAlVenta INT NULL,
    idPersonal INT NULL
)
GO
CREATE TABLE AlVentaLinNSerie (
    idAlVentaLinNSerie INT NOT NULL PRIMARY KEY,
    Cantidad FLOAT NULL,
    idAlVentaLin INT NULL,
    idMatNSerie INT NULL,
    idOrdenTrabajoLin INT NULL,
    idPedVentaLin INT NULL,
    Stockado FLOAT NULL
)
GO
CREATE TABLE HisMovMat (
    idHisMovMat INT NOT NULL PRIMARY KEY,
    Fecha DATETIME NULL,
    Hora NVARCHAR(8) NULL,
    idTipRegulacion INT NULL,
    idAlVenta INT NULL,
    idAlCompra INT NULL,
    idPersonal INT NULL,
    Observaciones NVARCHAR(4000) NULL,
    Documento NVARCHAR(50) NULL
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
-- The pending lines of the sales orders; CantidadValida is what the user sends now (all that is pending); the
-- warehouse as text, as the action compares it with "" when the material keeps stock.
CREATE PROCEDURE PEA_EA_PedVenta_T_General AS
SELECT CAST(0 AS BIT) AS Seleccion, PedVenta.idPedVenta, PedVentaLinea.idPedVentaLinea, PedVenta.NumOficial, PedVenta.idCliente,
    PedVenta.RazonSocial, PedVentaLinea.idMaterial, PedVentaLinea.idCntFacturable, PedVentaLinea.DesLinea, PedVentaLinea.Cantidad,
    PedVentaLinea.CantServida, PedVentaLinea.CantPteServir, PedVentaLinea.CantPteServir AS CantidadValida, PedVentaLinea.PreUni,
    PedVentaLinea.DescPor AS DescPor1, CAST(MatAlmacen.idAlmacen AS NVARCHAR(10)) AS idAlmacen, Almacen.NomAlmacen, -1 AS idPedCompraLinea
FROM PedVentaLinea INNER JOIN PedVenta ON PedVentaLinea.idPedVenta = PedVenta.idPedVenta
    LEFT OUTER JOIN MatAlmacen ON PedVentaLinea.idMaterial = MatAlmacen.idMaterial AND MatAlmacen.Predeterminado = 1
    LEFT OUTER JOIN Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen
WHERE PedVentaLinea.CantPteServir > 0
ORDER BY PedVenta.idPedVenta, PedVentaLinea.Orden
GO
CREATE PROCEDURE AlVenta_T_General_Todos AS
SELECT AlVenta.idAlVenta, AlVenta.NumOficial, AlVenta.Fecha, AlVenta.idCliente, AlVenta.RazonSocial, AlVenta.BaseImponible, AlVenta.Total
FROM AlVenta ORDER BY AlVenta.idAlVenta
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (1002, 1, 'AlVenta_T_General', 'Todos', 1)
GO
INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Longitud, Inicio, Activo, idTipContador) VALUES (1003, 'Albaranes de venta', 'AV-', '', 4, 1, 1, 1)
GO
INSERT INTO CfgContCampo (idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido) VALUES (1003, 1003, 1040, 'NumOficial', 1)
GO
