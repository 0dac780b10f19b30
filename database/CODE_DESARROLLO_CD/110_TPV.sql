-- Point of sale (PRETPV, NEGTPV): shifts, cash journal, till, vouchers, the TPV's configuration, the
-- lookups of its combos, the stock history its sales write, and the prints' data.
CREATE TABLE TPVApeCie (
    idTPVApeCie INT NOT NULL PRIMARY KEY,
    ApeCie BIT NULL,
    DiaApeCie DATETIME NULL,
    HoraApe NVARCHAR(8) NULL,
    idVendedorApe INT NULL
)
GO
CREATE TABLE TPVDiario (
    idTPVDiario INT NOT NULL PRIMARY KEY,
    Fecha DATETIME NULL,
    Hora NVARCHAR(8) NULL,
    idVendedor INT NULL,
    Credito FLOAT NULL,
    Cheque FLOAT NULL,
    Efectivo FLOAT NULL,
    Cambio FLOAT NULL,
    Tarjeta FLOAT NULL,
    Vale FLOAT NULL,
    ValeDevolucion FLOAT NULL,
    Motivo NVARCHAR(200) NULL,
    CantidadCaja FLOAT NULL,
    idAlVenta INT NULL,
    EstadoTurno BIT NULL,
    idTPVApeCie INT NULL,
    idAlVentaTPV INT NULL,
    idAlVentaTPVVale INT NULL
)
GO
-- The till per day (NEGTPV AperturaCaja, ActualizarCaja, CantidadCaja) and its movements (MovimientoCaja).
CREATE TABLE TPVCaja (
    idTPVCaja INT NOT NULL PRIMARY KEY,
    Fecha DATETIME NULL,
    Hora NVARCHAR(8) NULL,
    Cantidad FLOAT NULL,
    Credito FLOAT NULL,
    Cheque FLOAT NULL,
    Efectivo FLOAT NULL,
    Tarjeta FLOAT NULL,
    Vale FLOAT NULL,
    ValeDevolucion FLOAT NULL
)
GO
CREATE TABLE TPVCajaMovimiento (
    idTPVCajaMovimiento INT NOT NULL PRIMARY KEY,
    Fecha DATETIME NULL,
    Hora NVARCHAR(8) NULL,
    Cantidad FLOAT NULL,
    idCfgUsuario INT NULL,
    Usuario NVARCHAR(100) NULL,
    Motivo NVARCHAR(200) NULL,
    CantidadCaja FLOAT NULL,
    Tipo NVARCHAR(20) NULL,
    idTipConceptoCobro INT NULL,
    idTipConceptoPago INT NULL,
    Credito FLOAT NULL,
    Cheque FLOAT NULL,
    Efectivo FLOAT NULL,
    Tarjeta FLOAT NULL,
    Vale FLOAT NULL,
    ValeDevolucion FLOAT NULL
)
GO
-- A sale's payment (frmTPVCobrar CrearAlVentaTPV, CrearAlVentaTPVVale: 13 values without a column list).
CREATE TABLE AlVentaTPV (
    idAlVentaTPV INT NOT NULL PRIMARY KEY,
    idAlVenta INT NULL,
    Fecha DATETIME NULL,
    Total FLOAT NULL,
    Cambio FLOAT NULL,
    Credito FLOAT NULL,
    Cheque FLOAT NULL,
    Efectivo FLOAT NULL,
    Tarjeta FLOAT NULL,
    Vale FLOAT NULL,
    ValeDevolucion FLOAT NULL,
    Cobrado BIT NULL,
    idVendedor INT NULL
)
GO
CREATE TABLE AlVentaTPVVale (
    idAlVentaTPVVale INT NOT NULL PRIMARY KEY,
    idAlVentaTPV INT NULL,
    NumOficial NVARCHAR(50) NULL,
    Fecha DATETIME NULL,
    FechaCaduca DATETIME NULL,
    Importe FLOAT NULL,
    ImportePendiente FLOAT NULL,
    idCfgContador INT NULL,
    Usado BIT NULL,
    Cliente NVARCHAR(200) NULL,
    DNI NVARCHAR(20) NULL
)
GO
CREATE TABLE AlVentaTPVValeDevolucion (
    idAlVentaTPVValeDevolucion INT NOT NULL PRIMARY KEY,
    idAlVentaTPVVale INT NULL,
    idAlVentaTPV INT NULL,
    Tienda NVARCHAR(100) NULL
)
GO
-- One row: the TPV's default client, VAT type, ticket counter, voucher expiry (days) and shop name.
CREATE TABLE CfgTPV (
    idCfgTPV INT NOT NULL,
    idCliente INT NULL,
    idTipIva INT NULL,
    idCfgContador INT NULL,
    CaducidadVale NVARCHAR(10) NULL,
    NombreTienda NVARCHAR(100) NULL
)
GO
CREATE TABLE TipConceptoCobro (
    idTipConceptoCobro INT NOT NULL PRIMARY KEY,
    DesTipConceptoCobro NVARCHAR(100) NULL
)
GO
CREATE TABLE TipConceptoPago (
    idTipConceptoPago INT NOT NULL PRIMARY KEY,
    DesTipConceptoPago NVARCHAR(100) NULL
)
GO
CREATE TABLE TipFormaPagoTPV (
    idTipFormaPagoTPV INT NOT NULL PRIMARY KEY,
    DesTipFormaPagoTPV NVARCHAR(100) NULL
)
GO
-- The ticket: the sale's header and lines with how it was paid (Ticket_TPV.rpt, Ticket_R_TPV.rpt).
CREATE PROCEDURE PTICKET_RPT @idAlVenta INT, @FormaPago NVARCHAR(200) = '', @FormaDevolucion NVARCHAR(200) = '' AS
SELECT AlVenta.idAlVenta, AlVenta.NumOficial, AlVenta.Fecha, AlVenta.Hora, AlVenta.RazonSocial, AlVentaLin.DesLinea, AlVentaLin.Cantidad,
       AlVentaLin.PreUni, AlVentaLin.DescPor, AlVentaLin.Total AS TotalLinea, AlVenta.BaseImponible, AlVenta.IvaEuros, AlVenta.Total,
       @FormaPago AS FormaPago, @FormaDevolucion AS FormaDevolucion
FROM AlVenta INNER JOIN AlVentaLin ON AlVenta.idAlVenta = AlVentaLin.idAlVenta
WHERE AlVenta.idAlVenta = @idAlVenta ORDER BY AlVentaLin.idAlVentaLin
GO
-- The voucher (Vale_TPV.rpt).
CREATE PROCEDURE PVALE_RPT @idAlVentaTPVVale INT AS
SELECT NumOficial, Fecha, FechaCaduca, Importe, ImportePendiente, Cliente, DNI FROM AlVentaTPVVale WHERE idAlVentaTPVVale = @idAlVentaTPVVale
GO
-- The close of the day (InformeCierre.rpt): the day's journal by reason, with the amounts of each payment method.
CREATE PROCEDURE PInformeCierre @Fecha DATETIME AS
SELECT Motivo, COUNT(*) AS Movimientos, SUM(Credito) AS Credito, SUM(Cheque) AS Cheque, SUM(Efectivo) AS Efectivo, SUM(Cambio) AS Cambio,
       SUM(Tarjeta) AS Tarjeta, SUM(Vale) AS Vale, SUM(ValeDevolucion) AS ValeDevolucion, MAX(CantidadCaja) AS CantidadCaja
FROM TPVDiario WHERE DATEDIFF(day, Fecha, @Fecha) = 0 GROUP BY Motivo
GO
INSERT INTO TipConceptoCobro VALUES (0, '')
GO
INSERT INTO TipConceptoCobro VALUES (1, 'Cambio')
GO
INSERT INTO TipConceptoCobro VALUES (2, 'Cobro a cliente')
GO
INSERT INTO TipConceptoPago VALUES (0, '')
GO
INSERT INTO TipConceptoPago VALUES (1, 'Pago a proveedor')
GO
INSERT INTO TipConceptoPago VALUES (2, 'Gastos varios')
GO
INSERT INTO TipFormaPagoTPV VALUES (0, 'Credito')
GO
INSERT INTO TipFormaPagoTPV VALUES (1, 'Cheque')
GO
INSERT INTO TipFormaPagoTPV VALUES (2, 'Efectivo')
GO
INSERT INTO TipFormaPagoTPV VALUES (3, 'Tarjeta')
GO
-- The tickets' and the vouchers' counters, offered to the POS's menu entry (idCfgCampo 11000).
INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Longitud, Inicio, Activo, idTipContador) VALUES (11000, 'Tickets TPV', 'TPV-', '', 5, 1, 1, 11000)
GO
INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Longitud, Inicio, Activo, idTipContador) VALUES (11001, 'Vales TPV', 'VAL-', '', 5, 1, 1, 11001)
GO
INSERT INTO CfgContCampo (idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido) VALUES (11000, 11000, 11000, 'NumOficial', 1)
GO
INSERT INTO CfgContCampo (idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido) VALUES (11001, 11001, 11000, 'NumOficial', 0)
GO
INSERT INTO CfgTPV VALUES (0, 2, 1, 11000, '30', 'Tienda Centro')
GO
-- The day before: its cash closed with 300 left, and the till it left.
INSERT INTO TPVApeCie VALUES (11000, 0, '01/12/2026', '09:00', 1)
GO
INSERT INTO TPVDiario VALUES (11000, '01/12/2026', '09:00', 1, 0, 0, 0, 0, 0, 0, 0, 'ENTRADA DE APERTURA', 300, -1, 1, 11000, -1, -1)
GO
INSERT INTO TPVDiario VALUES (11001, '01/12/2026', '10:00', 1, 0, 0, 14.52, 0, 0, 0, 0, 'VENTA', 314.52, 11000, 1, 11000, 11000, -1)
GO
INSERT INTO TPVDiario VALUES (11002, '01/12/2026', '20:00', 1, 0, 0, -14.52, 0, 0, 0, 0, 'SALIDA DE CIERRE', 300, -1, 1, 11000, -1, -1)
GO
INSERT INTO TPVDiario VALUES (11003, '01/12/2026', '20:00', 1, 0, 0, 0, 0, 0, 0, 0, 'CIERRE DE CAJA', 300, -1, 1, 11000, -1, -1)
GO
INSERT INTO TPVCaja VALUES (11000, '01/12/2026', '20:00', 300, 0, 0, 300, 0, 0, 0)
GO
INSERT INTO AlVentaTPV VALUES (11000, 11000, '01/12/2026', 14.52, 0, 0, 0, 14.52, 0, 0, 0, 1, 1)
GO
-- Two vouchers: one still with 20 to spend, one spent.
INSERT INTO AlVentaTPV VALUES (11001, -1, '01/12/2026', 20, 0, 0, 0, 0, 0, 20, 0, 0, 1)
GO
INSERT INTO AlVentaTPVVale VALUES (11000, 11001, 'VAL-00001', '01/12/2026', '31/12/2030', 20, 20, 11001, 0, 'Ana Torres', '12345678Z')
GO
INSERT INTO AlVentaTPV VALUES (11002, -1, '01/12/2026', 5, 0, 0, 0, 0, 0, 5, 0, 1, 1)
GO
INSERT INTO AlVentaTPVVale VALUES (11001, 11002, 'VAL-00002', '01/12/2026', '31/12/2030', 5, 0, 11001, 1, 'Luis Pardo', '87654321X')
GO
-- Two sellers (one the TPV's default) and two articles sold by barcode, with their price and stock.
INSERT INTO Personal (idPersonal, Nombre, Apellido1, Apellido2, PredeterminadoTPV) VALUES (11000, 'Marta', 'Ruiz', 'Sanz', 1)
GO
INSERT INTO Personal (idPersonal, Nombre, Apellido1, Apellido2, PredeterminadoTPV) VALUES (11001, 'Pedro', 'Gil', 'Mora', 0)
GO
INSERT INTO Material (idMaterial, Descripcion, idTipEstadoMaterial, Venta, Compra, KitVenta, GestionStock, SubProducto, idMtrTipo, CodigoBarra) VALUES (11000, 'Martillo', 1, 1, 1, 0, 1, 0, 2, '8411000000011')
GO
INSERT INTO Material (idMaterial, Descripcion, idTipEstadoMaterial, Venta, Compra, KitVenta, GestionStock, SubProducto, idMtrTipo, CodigoBarra) VALUES (11001, 'Destornillador', 1, 1, 1, 0, 1, 0, 2, '8411000000028')
GO
INSERT INTO MatAnexo (idMatAnexo, idMaterial, idMtrTipo, StockActual, PrecioVenta, idTipIva, PrecioVentaIva) VALUES (11000, 11000, 2, 10, 10, 1, 12.1)
GO
INSERT INTO MatAnexo (idMatAnexo, idMaterial, idMtrTipo, StockActual, PrecioVenta, idTipIva, PrecioVentaIva) VALUES (11001, 11001, 2, 8, 5, 1, 6.05)
GO
INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, Predeterminado, StockNegativo, Stock) VALUES (11000, 11000, 1, 1, 0, 10)
GO
INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, Predeterminado, StockNegativo, Stock) VALUES (11001, 11001, 1, 1, 0, 8)
GO
