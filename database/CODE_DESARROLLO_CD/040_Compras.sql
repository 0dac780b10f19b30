-- Purchases (040): purchase orders (EvdeLia.PedCompra_F_General), goods receipts (EvdeLia.AlCompraCab_F_General),
-- purchase invoices (PREFaCompra.FaCompra_F_General), payments (PREGstPago.GstPago_F_General), the action forms that
-- pass one into the next, their lookups, the lists' saved queries, the lines' procedures and the first rows.
-- Headers and lines in the order the record forms bind them (text_<n>, txt<table>_<n>: n = column index).
CREATE TABLE TipEstadoPedCompra (
    idTipEstadoPedCompra INT NOT NULL PRIMARY KEY,
    desTipEstadoPedCompra NVARCHAR(50) NULL
)
GO
INSERT INTO TipEstadoPedCompra VALUES (0, 'Pendiente')
GO
INSERT INTO TipEstadoPedCompra VALUES (1, 'Servido parcialmente')
GO
INSERT INTO TipEstadoPedCompra VALUES (2, 'Servido')
GO
CREATE TABLE TipEstadoPedCompraLinea (
    idTipEstadoPedCompraLinea INT NOT NULL PRIMARY KEY,
    desTipEstadoPedCompraLinea NVARCHAR(50) NULL
)
GO
INSERT INTO TipEstadoPedCompraLinea VALUES (0, 'Pendiente')
GO
INSERT INTO TipEstadoPedCompraLinea VALUES (1, 'Servida parcialmente')
GO
INSERT INTO TipEstadoPedCompraLinea VALUES (2, 'Servida')
GO
CREATE TABLE TipEstadoAlCompraCab (
    idTipEstadoAlCompraCab INT NOT NULL PRIMARY KEY,
    desTipEstadoAlCompraCab NVARCHAR(50) NULL
)
GO
INSERT INTO TipEstadoAlCompraCab VALUES (0, 'Pendiente de facturar')
GO
INSERT INTO TipEstadoAlCompraCab VALUES (1, 'Facturado parcialmente')
GO
INSERT INTO TipEstadoAlCompraCab VALUES (2, 'Facturado')
GO
CREATE TABLE TipEstadoAlCompraLin (
    idTipEstadoAlCompraLin INT NOT NULL PRIMARY KEY,
    desTipEstadoAlCompraLin NVARCHAR(50) NULL
)
GO
INSERT INTO TipEstadoAlCompraLin VALUES (0, 'Pendiente de facturar')
GO
INSERT INTO TipEstadoAlCompraLin VALUES (1, 'Facturada')
GO
CREATE TABLE TipEstadoFaCompra (
    idTipEstadoFaCompra INT NOT NULL PRIMARY KEY,
    desTipEstadoFaCompra NVARCHAR(50) NULL
)
GO
INSERT INTO TipEstadoFaCompra VALUES (0, 'Pendiente de pago')
GO
INSERT INTO TipEstadoFaCompra VALUES (1, 'Pagada')
GO
CREATE TABLE TipEstadoFaCompraLin (
    idTipEstadoFaCompraLin INT NOT NULL PRIMARY KEY,
    desTipEstadoFaCompraLin NVARCHAR(50) NULL
)
GO
INSERT INTO TipEstadoFaCompraLin VALUES (0, 'Pendiente')
GO
CREATE TABLE TipFactura (
    idTipFactura INT NOT NULL PRIMARY KEY,
    desTipFactura NVARCHAR(50) NULL
)
GO
INSERT INTO TipFactura VALUES (0, 'Ordinaria')
GO
INSERT INTO TipFactura VALUES (1, 'Rectificativa')
GO
-- The shade of a purchase invoice line (FaCompraLin.idTipColor, the lines' combo).
CREATE TABLE ProBanco (
    idProBanco INT NOT NULL PRIMARY KEY,
    idProveedor INT NULL,
    Entidad NVARCHAR(10) NULL,
    Oficina NVARCHAR(10) NULL,
    DC NVARCHAR(5) NULL,
    Cuenta NVARCHAR(20) NULL,
    idTipBanco INT NULL,
    Predeterminado BIT NULL DEFAULT 0,
    Observaciones NVARCHAR(400) NULL
)
GO
INSERT INTO ProBanco VALUES (1, 1, '2000', '0001', '11', '0000000002', 2, 1, NULL)
GO
-- The supplier's record form (PREProveedor): its related tables and their lookups.
INSERT INTO ProAnexo (idProAnexo, idProveedor, idTipIva, idTipFormaPago, idCnPago, idTipAgruparPedPro, idTipAgruparAlbPro, idTipDiaPago, Descuento) VALUES (4000, 2, 1, 2, 2, 1, 1, 1, 0)
GO
CREATE TABLE TipAgruparPedPro (
    idTipAgruparPedPro INT NOT NULL PRIMARY KEY,
    desTipAgruparPedPro NVARCHAR(50) NULL
)
GO
INSERT INTO TipAgruparPedPro VALUES (0, 'Un albaran por pedido')
GO
INSERT INTO TipAgruparPedPro VALUES (1, 'Un albaran por proveedor')
GO
CREATE TABLE TipAgruparAlbPro (
    idTipAgruparAlbPro INT NOT NULL PRIMARY KEY,
    desTipAgruparAlbPro NVARCHAR(50) NULL
)
GO
INSERT INTO TipAgruparAlbPro VALUES (0, 'Una factura por albaran')
GO
INSERT INTO TipAgruparAlbPro VALUES (1, 'Una factura por proveedor')
GO
CREATE TABLE TipDomicilioProveedor (
    idTipDomicilioProveedor INT NOT NULL PRIMARY KEY,
    desTipDomicilioProveedor NVARCHAR(50) NULL
)
GO
INSERT INTO TipDomicilioProveedor VALUES (0, '')
GO
INSERT INTO TipDomicilioProveedor VALUES (1, 'Fiscal')
GO
INSERT INTO TipDomicilioProveedor VALUES (2, 'Almacen')
GO
CREATE TABLE ProDomicilio (
    idProDomicilio INT NOT NULL PRIMARY KEY,
    idProveedor INT NULL,
    Domicilio NVARCHAR(200) NULL,
    Poblacion NVARCHAR(100) NULL,
    idTipProvincia INT NULL,
    CP NVARCHAR(10) NULL,
    idTipDomicilioProveedor INT NULL,
    Predeterminado BIT NULL DEFAULT 0
)
GO
INSERT INTO ProDomicilio VALUES (1, 1, 'Calle Mayor 1', 'Oviedo', 1, '33001', 1, 1)
GO
CREATE TABLE ProContacto (
    idProContacto INT NOT NULL PRIMARY KEY,
    idProveedor INT NULL,
    idTipContacto INT NULL,
    Opcion NVARCHAR(100) NULL,
    Observaciones NVARCHAR(400) NULL
)
GO
INSERT INTO ProContacto VALUES (1, 1, 1, '985000001', NULL)
GO
-- A supplier's discounts (prodescuento_<n>): from a date, of a type, its percentage and description, applied to the lines or the header.
CREATE TABLE TipDescuento (
    idTipDescuento INT NOT NULL PRIMARY KEY,
    desTipDescuento NVARCHAR(50) NULL
)
GO
INSERT INTO TipDescuento (idTipDescuento, desTipDescuento) VALUES (1, 'Pronto pago')
GO
INSERT INTO TipDescuento (idTipDescuento, desTipDescuento) VALUES (2, 'Por volumen')
GO
CREATE TABLE ProDescuento (
    idProDescuento INT NOT NULL PRIMARY KEY,
    idProveedor INT NULL,
    FechaInicio DATETIME NULL,
    idTipDescuento INT NULL,
    Descuento FLOAT NULL,
    Descripcion NVARCHAR(200) NULL,
    Lineas BIT NULL DEFAULT 0,
    Cabecera BIT NULL DEFAULT 0
)
GO
INSERT INTO ProDescuento (idProDescuento, idProveedor, FechaInicio, idTipDescuento, Descuento, Descripcion, Lineas, Cabecera) VALUES (1, 1, '2026-12-01', 2, 5, 'Pedidos de mas de 100 unidades', 1, 0)
GO
-- A supplier's related criteria (procriteriorelacionado_<n>), which its evaluations (proevaluacionproveedor_<n>) are
-- scored on: each evaluation's criteria (CritProv) with their weight and the value given.
CREATE TABLE TipCriterioRelacionado (
    idTipCriterioRelacionado INT NOT NULL PRIMARY KEY,
    DesTipCriterioRelacionado NVARCHAR(50) NULL
)
GO
INSERT INTO TipCriterioRelacionado (idTipCriterioRelacionado, DesTipCriterioRelacionado) VALUES (1, 'CALIDAD')
GO
INSERT INTO TipCriterioRelacionado (idTipCriterioRelacionado, DesTipCriterioRelacionado) VALUES (2, 'PLAZO DE ENTREGA')
GO
CREATE TABLE ProCriterioRelacionado (
    idProCriterioRelacionado INT NOT NULL PRIMARY KEY,
    idProveedor INT NULL,
    Descripcion NVARCHAR(200) NULL,
    idTipCriterioRelacionado INT NULL,
    ValorMaximo INT NULL,
    ValorMinimo FLOAT NULL
)
GO
INSERT INTO ProCriterioRelacionado (idProCriterioRelacionado, idProveedor, Descripcion, idTipCriterioRelacionado, ValorMaximo, ValorMinimo) VALUES (1, 1, 'PIEZAS SIN DEFECTOS', 1, 10, 0)
GO
INSERT INTO ProCriterioRelacionado (idProCriterioRelacionado, idProveedor, Descripcion, idTipCriterioRelacionado, ValorMaximo, ValorMinimo) VALUES (2, 1, 'ENTREGAS EN PLAZO', 2, 5, 0)
GO
CREATE TABLE ProEvaluacionProveedor (
    idProEvaluacionProveedor INT NOT NULL PRIMARY KEY,
    idProveedor INT NULL,
    idCritProv INT NULL,
    FecInicio DATETIME NULL,
    FecFin DATETIME NULL,
    ValorEvaluacion FLOAT NULL,
    idPersonal INT NULL,
    EvaluaRealizada NVARCHAR(200) NULL,
    Observaciones NVARCHAR(500) NULL
)
GO
INSERT INTO ProEvaluacionProveedor (idProEvaluacionProveedor, idProveedor, idCritProv, FecInicio, FecFin, ValorEvaluacion, idPersonal, EvaluaRealizada, Observaciones) VALUES (1, 1, 1, '2026-01-01', '2026-06-30', 8, 1, 'Auditoria semestral', 'Sin incidencias')
GO
CREATE TABLE CritProv (
    idCritProv INT NOT NULL PRIMARY KEY,
    idProEvaluacionProveedor INT NULL,
    idCritEvalRelacionado INT NULL,
    Descripcion NVARCHAR(200) NULL,
    idTipCriterioRelacionado INT NULL,
    Peso FLOAT NULL,
    ValorEvaluacion FLOAT NULL
)
GO
INSERT INTO CritProv (idCritProv, idProEvaluacionProveedor, idCritEvalRelacionado, Descripcion, idTipCriterioRelacionado, Peso, ValorEvaluacion) VALUES (1, 1, 1, 'PIEZAS SIN DEFECTOS', 1, 10, 8)
GO
CREATE TABLE ProIdioma (
    idProIdioma INT NOT NULL PRIMARY KEY,
    idProveedor INT NULL,
    idIdiomaPed INT NULL,
    idIdiomaAlb INT NULL,
    idIdiomaFac INT NULL
)
GO
INSERT INTO ProIdioma VALUES (1, 1, 1, 1, 1)
GO
INSERT INTO RlMatPro (idRlMatPro, idMaterial, idProveedor, Precio, PrecioAnterior, ReferenciaProveedor, Descuento) VALUES (2, 3, 2, 7, 0, 'LL-10', 5)
GO
CREATE TABLE AlCompraCab (
    idAlCompraCab INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    Fecha DATETIME NULL,
    idProveedor INT NULL,
    Nombre NVARCHAR(100) NULL,
    RazonSocial NVARCHAR(200) NULL,
    idTipProveedor INT NULL,
    idTipEstadoAlCompraCab INT NULL,
    Observaciones NVARCHAR(400) NULL,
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
    SuAlbaran NVARCHAR(50) NULL,
    SuFechaAlbaran DATETIME NULL
)
GO
CREATE TABLE AlCompraLin (
    idAlCompraLin INT NOT NULL PRIMARY KEY,
    idAlCompraCab INT NULL REFERENCES AlCompraCab (idAlCompraCab) ON DELETE CASCADE,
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
    IVAEuros FLOAT NULL,
    Total FLOAT NULL,
    Observaciones NVARCHAR(400) NULL,
    idPedCompraLinea INT NULL,
    idTipEstadoAlCompraLin INT NULL,
    NombreTarifa NVARCHAR(100) NULL,
    SeguimientoPrecio NVARCHAR(200) NULL,
    idAlmacen INT NULL,
    idTipEstadoStock INT NULL,
    EtiquetaGenerada BIT NULL DEFAULT 0,
    CantidadInterna FLOAT NULL,
    idMtrTalla INT NULL,
    idTipColor INT NULL
)
GO
-- AlCompraLinNSerie is created in 005_Maestros.sql, before its line: the serial rows go with the line.
ALTER TABLE AlCompraLinNSerie ADD FOREIGN KEY (idAlCompraLin) REFERENCES AlCompraLin (idAlCompraLin) ON DELETE CASCADE
GO
-- The goods receipt's and the purchase order's transport and the receipt's annex (EvdeLia.AlCompraCab_F_General,
-- PedCompra_F_General: txtalcompratransporte_<n>, cmbalcompraanexo_<n>, txtpedcompratransporte_<n>); the order's annex
-- is PedCompraAnexo (012_PedidoCompra.sql).
CREATE TABLE AlCompraTransporte (
    idAlCompraTransporte INT NOT NULL PRIMARY KEY,
    idAlCompraCab INT NULL REFERENCES AlCompraCab (idAlCompraCab) ON DELETE CASCADE,
    AgenciaTransporte NVARCHAR(100) NULL,
    CIFTransportista NVARCHAR(20) NULL,
    Nombre NVARCHAR(100) NULL,
    Matricula NVARCHAR(20) NULL,
    PesoBruto FLOAT NULL,
    PesoNeto FLOAT NULL,
    NumBultos INT NULL,
    NumContenedores INT NULL,
    Total FLOAT NULL
)
GO
CREATE TABLE AlCompraAnexo (
    idAlCompraAnexo INT NOT NULL PRIMARY KEY,
    idAlCompraCab INT NULL REFERENCES AlCompraCab (idAlCompraCab) ON DELETE CASCADE,
    idTipFirmReal INT NULL,
    idTipFirmRev INT NULL
)
GO
CREATE TABLE TipFirmAut (idTipFirmAut INT NOT NULL PRIMARY KEY, desTipFirmAut NVARCHAR(50) NULL)
GO
INSERT INTO TipFirmAut VALUES (1, 'Gerencia')
GO
CREATE TABLE PedCompraTransporte (
    idPedCompraTransporte INT NOT NULL PRIMARY KEY,
    idPedCompra INT NULL REFERENCES PedCompra (idPedCompra) ON DELETE CASCADE,
    AgenciaTransporte NVARCHAR(100) NULL,
    CIFTransportista NVARCHAR(20) NULL,
    Nombre NVARCHAR(100) NULL,
    Matricula NVARCHAR(20) NULL,
    PesoBruto FLOAT NULL,
    PesoNeto FLOAT NULL,
    NumBultos INT NULL,
    NumContenedores INT NULL,
    Total FLOAT NULL
)
GO
-- The purchase invoice's transport and annex (PREFaCompra.FaCompra_F_General, txtfacompratransporte_<n>,
-- facompraanexo_<n>).
CREATE TABLE FaCompraTransporte (
    idFaCompraTransporte INT NOT NULL PRIMARY KEY,
    idFaCompra INT NULL REFERENCES FaCompra (idFaCompra) ON DELETE CASCADE,
    idTipAgenciaTrans INT NULL,
    CIFTransportista NVARCHAR(20) NULL,
    Nombre NVARCHAR(100) NULL,
    Matricula NVARCHAR(20) NULL,
    PesoBruto FLOAT NULL,
    PesoNeto FLOAT NULL,
    NumBultos INT NULL,
    NumContenedores INT NULL,
    TotPortes FLOAT NULL
)
GO
CREATE TABLE FaCompraAnexo (
    idFaCompraAnexo INT NOT NULL PRIMARY KEY,
    idFaCompra INT NULL REFERENCES FaCompra (idFaCompra) ON DELETE CASCADE,
    idTipFirmReal INT NULL,
    idTipFirmRev INT NULL,
    idTipFirmAprob INT NULL,
    Observaciones NVARCHAR(4000) NULL
)
GO
CREATE TABLE RlAlCompraLinPry (
    idRlAlCompraLinPry INT NOT NULL PRIMARY KEY,
    idAlCompraLin INT NULL,
    idPryGestion INT NULL,
    cantidad FLOAT NULL
)
GO
-- The project a document line is for (PREAsignacionProyectos, HerenciaPry passes it from order to receipt to invoice).
-- Offer requests to several suppliers (PREPeticionOferta): the request, its lines with each supplier's price and the
-- winner, and the orders' follow-up of where they came from.
-- In the order its record form (PREPeticionOF.PeticionOf_F_General) binds them: the suppliers' and the winner's ids
-- under their names.
CREATE TABLE PeticionOf (
    idPeticionOf INT NOT NULL PRIMARY KEY,
    Fecha DATETIME NULL,
    FechaEntrega DATETIME NULL,
    idProveedor1 INT NULL,
    idProveedor2 INT NULL,
    idProveedor3 INT NULL,
    idProveedor4 INT NULL,
    NumOficial NVARCHAR(50) NULL,
    RazonSocial1 NVARCHAR(200) NULL,
    RazonSocial2 NVARCHAR(200) NULL,
    RazonSocial3 NVARCHAR(200) NULL,
    RazonSocial4 NVARCHAR(200) NULL,
    idCfgContador INT NULL,
    Observaciones NVARCHAR(400) NULL
)
GO
CREATE TABLE PeticionOfLin (
    idPeticionOfLin INT NOT NULL PRIMARY KEY,
    idPeticionOf INT NULL,
    cantidad FLOAT NULL,
    idProveedorG INT NULL,
    RazonSocialG NVARCHAR(200) NULL,
    PrecProv1 FLOAT NULL,
    PrecProv2 FLOAT NULL,
    PrecProv3 FLOAT NULL,
    PrecProv4 FLOAT NULL,
    idTipUnidadMedida INT NULL,
    descLinea NVARCHAR(200) NULL,
    observaciones NVARCHAR(400) NULL,
    idMaterial INT NULL,
    idCntFacturable INT NULL,
    idTipEstadoPetOfertaLin INT NULL
)
GO
INSERT INTO PeticionOf VALUES (1, '2026-12-01', '2026-12-20', 1, 2, NULL, NULL, 'PO-0001', 'Suministros Norte S.L.', 'Ferreteria Sur S.A.', NULL, NULL, NULL, NULL)
GO
INSERT INTO PeticionOfLin VALUES (1, 1, 200, NULL, NULL, 0.19, 0.21, 0, 0, 1, 'Tuerca M8', NULL, 1, -1, 0)
GO
INSERT INTO PeticionOfLin VALUES (2, 1, 5, NULL, NULL, 7.5, 6.8, 0, 0, 1, 'Llave inglesa', NULL, 3, -1, 0)
GO
-- Quote requests (PREPetOferta): the request, its lines with up to four suppliers (price, reference, winner flag), its
-- annex with each supplier's offer number and delivery date; the signatures' lookups.
CREATE TABLE TipEstadoPetOferta (
    idTipEstadoPetOferta INT NOT NULL PRIMARY KEY,
    desTipEstadoPetOferta NVARCHAR(50) NULL
)
GO
INSERT INTO TipEstadoPetOferta VALUES (0, 'Abierta')
GO
INSERT INTO TipEstadoPetOferta VALUES (1, 'Cerrada')
GO
CREATE TABLE PetOferta (
    idPetOferta INT NOT NULL PRIMARY KEY,
    FechaPrevEntrega DATETIME NULL,
    idTipEstadoPetOferta INT NULL,
    FechaPeticion DATETIME NULL,
    FechaEntrega DATETIME NULL,
    FechaRealizacion DATETIME NULL,
    idTipFirmReal INT NULL,
    idTipFirmRev INT NULL,
    idTipFirmAprob INT NULL,
    PersonalAtiende NVARCHAR(100) NULL
)
GO
CREATE TABLE PetOfertaLin (
    idPetOfertaLin INT NOT NULL PRIMARY KEY,
    idPetOferta INT NULL,
    Fecha DATETIME NULL,
    Orden INT NULL,
    idMaterial INT NULL,
    idCntFacturable INT NULL,
    Descripcion NVARCHAR(200) NULL,
    Precio1 FLOAT NULL,
    Precio2 FLOAT NULL,
    Precio3 FLOAT NULL,
    Precio4 FLOAT NULL,
    idProveedor1 INT NULL,
    idProveedor2 INT NULL,
    idProveedor3 INT NULL,
    idProveedor4 INT NULL,
    RazonSocial1 NVARCHAR(200) NULL,
    RazonSocial2 NVARCHAR(200) NULL,
    RazonSocial3 NVARCHAR(200) NULL,
    RazonSocial4 NVARCHAR(200) NULL,
    Referencia1 NVARCHAR(50) NULL,
    Referencia2 NVARCHAR(50) NULL,
    Referencia3 NVARCHAR(50) NULL,
    Referencia4 NVARCHAR(50) NULL,
    Ganador1 BIT NULL DEFAULT 0,
    Ganador2 BIT NULL DEFAULT 0,
    Ganador3 BIT NULL DEFAULT 0,
    Ganador4 BIT NULL DEFAULT 0,
    Observaciones NVARCHAR(400) NULL,
    Cantidad FLOAT NULL,
    Cantidad2 FLOAT NULL,
    Cantidad3 FLOAT NULL,
    Cantidad4 FLOAT NULL
)
GO
CREATE TABLE PetOfertaAnexo (
    idPetOfertaAnexo INT NOT NULL PRIMARY KEY,
    idPetOferta INT NULL,
    NumOficial NVARCHAR(50) NULL,
    idProveedor1 INT NULL,
    NumOferta1 NVARCHAR(50) NULL,
    idProveedor2 INT NULL,
    NumOferta2 NVARCHAR(50) NULL,
    idProveedor3 INT NULL,
    NumOferta3 NVARCHAR(50) NULL,
    idProveedor4 INT NULL,
    NumOferta4 NVARCHAR(50) NULL,
    FechaEntrega1 DATETIME NULL,
    FechaEntrega2 DATETIME NULL,
    FechaEntrega3 DATETIME NULL,
    FechaEntrega4 DATETIME NULL,
    Observaciones NVARCHAR(400) NULL
)
GO
INSERT INTO PetOferta VALUES (1, '2026-12-20', 0, '2026-12-01', NULL, NULL, 0, 0, 0, 'Compras')
GO
INSERT INTO PetOfertaLin (idPetOfertaLin, idPetOferta, Orden, idMaterial, idCntFacturable, Descripcion, Precio1, Precio2, idProveedor1, idProveedor2, idProveedor3, idProveedor4, RazonSocial1, RazonSocial2, Ganador1, Ganador2, Ganador3, Ganador4, Cantidad) VALUES (1, 1, 1, 1, -1, 'Tuerca M8', 0.19, 0.21, 1, 2, 0, 0, 'Suministros Norte S.L.', 'Ferreteria Sur S.A.', 1, 0, 0, 0, 200)
GO
INSERT INTO PetOfertaLin (idPetOfertaLin, idPetOferta, Orden, idMaterial, idCntFacturable, Descripcion, Precio1, Precio2, idProveedor1, idProveedor2, idProveedor3, idProveedor4, RazonSocial1, RazonSocial2, Ganador1, Ganador2, Ganador3, Ganador4, Cantidad) VALUES (2, 1, 2, 3, -1, 'Llave inglesa', 7.5, 6.8, 1, 2, 0, 0, 'Suministros Norte S.L.', 'Ferreteria Sur S.A.', 0, 1, 0, 0, 5)
GO
INSERT INTO PetOferta VALUES (2, '2026-12-22', 0, '2026-12-05', NULL, NULL, 0, 0, 0, 'Taller')
GO
INSERT INTO PetOfertaLin (idPetOfertaLin, idPetOferta, Orden, idMaterial, idCntFacturable, Descripcion, Precio1, Precio2, idProveedor1, idProveedor2, idProveedor3, idProveedor4, RazonSocial1, RazonSocial2, Ganador1, Ganador2, Ganador3, Ganador4, Cantidad) VALUES (3, 2, 1, 4000, -1, 'Taladro', 58, 61, 2, 1, 0, 0, 'Ferreteria Sur S.A.', 'Suministros Norte S.L.', 0, 0, 0, 0, 2)
GO
INSERT INTO PetOfertaAnexo (idPetOfertaAnexo, idPetOferta, NumOficial, idProveedor1, NumOferta1, idProveedor2, NumOferta2) VALUES (1, 1, 'PO-0001', 1, 'OF-11', 2, 'OF-27')
GO
-- The documents' counters (CfgContador) and the menu entries that take each one by default (CfgContCampo).
INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Longitud, Inicio, Activo, idTipContador) VALUES (4000, 'Pedidos de compra', 'PC', '', 5, 1, 1, 1)
GO
INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Longitud, Inicio, Activo, idTipContador) VALUES (4001, 'Albaranes de compra', 'AC', '', 5, 1, 1, 1)
GO
INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Longitud, Inicio, Activo, idTipContador) VALUES (4002, 'Facturas de compra', 'FC', '', 5, 1, 1, 1)
GO
INSERT INTO CfgContCampo (idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido) VALUES (4000, 4000, 4010, 'NumOficial', 1)
GO
INSERT INTO CfgContCampo (idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido) VALUES (4001, 4001, 4020, 'NumOficial', 1)
GO
INSERT INTO CfgContCampo (idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido) VALUES (4002, 4002, 4030, 'NumOficial', 1)
GO
-- The wrench also kept in the workshop, under its safety stock there.
INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, StockSeguridad, LoteMin, Predeterminado, Inventariado, GestionNumSerie, StockNegativo, GestionPtoPedido, Stock) VALUES (4000, 3, 2, 5, 0, 0, 0, 0, 0, 0, 1)
GO
-- First documents: two orders of supplier 1 (one already received), a receipt and its invoice, a payment.
INSERT INTO PedCompra (idPedCompra, NumOficial, FechaPedido, FechaEntrega, idProveedor, Nombre, RazonSocial, idTipProveedor, idTipEstadoPedCompra, idCnPago, idTipFormaPago, SubTotal, DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, Total, idCfgContador, DescProPagoPor, DescProPagoEur, SuPedido, SuFechaPedido) VALUES (1, 'PC00001', '2026-12-01', '2026-12-10', 1, 'Suministros Norte', 'Suministros Norte S.L.', 1, 0, 1, 1, 10, 0, 0, 10, 1, 2.1, 0, 0, 0, 0, 12.1, 4000, 0, 0, NULL, NULL)
GO
INSERT INTO PedCompraLinea (idPedCompraLinea, idPedCompra, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total, Observaciones, idTipEstadoPedCompraLinea, idPedVentaLinea, NombreTarifa, SeguimientoPrecio, CantPteServir, CantServida, idTipColor, idMtrTalla, CantidadInterna) VALUES (1, 1, 1, 2, -1, 'Tornillo M8', 50, 0.2, 10, 0, 0, 1, 2.1, 10, NULL, 0, -1, '', '', 50, 0, NULL, NULL, 50)
GO
INSERT INTO PedCompra (idPedCompra, NumOficial, FechaPedido, FechaEntrega, idProveedor, Nombre, RazonSocial, idTipProveedor, idTipEstadoPedCompra, idCnPago, idTipFormaPago, SubTotal, DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, Total, idCfgContador, DescProPagoPor, DescProPagoEur, SuPedido, SuFechaPedido) VALUES (2, 'PC00002', '2026-12-02', '2026-12-12', 2, 'Ferreteria Sur', 'Ferreteria Sur S.A.', 1, 2, 1, 1, 14, 0, 0, 14, 1, 2.94, 0, 0, 0, 0, 16.94, 4000, 0, 0, NULL, NULL)
GO
INSERT INTO PedCompraLinea (idPedCompraLinea, idPedCompra, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total, Observaciones, idTipEstadoPedCompraLinea, idPedVentaLinea, NombreTarifa, SeguimientoPrecio, CantPteServir, CantServida, idTipColor, idMtrTalla, CantidadInterna) VALUES (2, 2, 1, 3, -1, 'Llave inglesa', 2, 7, 14, 0, 0, 1, 2.94, 14, NULL, 2, -1, '', '', 0, 2, NULL, NULL, 2)
GO
INSERT INTO PedCompra (idPedCompra, NumOficial, FechaPedido, FechaEntrega, idProveedor, Nombre, RazonSocial, idTipProveedor, idTipEstadoPedCompra, idCnPago, idTipFormaPago, SubTotal, DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, Total, idCfgContador, DescProPagoPor, DescProPagoEur, SuPedido, SuFechaPedido) VALUES (3, 'PC00003', '2026-12-03', '2026-12-15', 2, 'Ferreteria Sur', 'Ferreteria Sur S.A.', 1, 0, 1, 1, 21, 0, 0, 21, 1, 4.41, 0, 0, 0, 0, 25.41, 4000, 0, 0, NULL, NULL)
GO
INSERT INTO PedCompraLinea (idPedCompraLinea, idPedCompra, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total, Observaciones, idTipEstadoPedCompraLinea, idPedVentaLinea, NombreTarifa, SeguimientoPrecio, CantPteServir, CantServida, idTipColor, idMtrTalla, CantidadInterna) VALUES (4, 3, 1, 3, -1, 'Llave inglesa', 3, 7, 21, 0, 0, 1, 4.41, 21, NULL, 0, -1, '', '', 3, 0, NULL, NULL, 3)
GO
-- A drill kept by serial number in the central warehouse, two ordered in PC00003: ticking its line to receive it asks
-- for their serials (PRENSerie.FrmNSerie from PREEAPedCompra).
INSERT INTO Material (idMaterial, Descripcion, CodigoBarra, FechaAlta, idTipEstadoMaterial, Venta, Compra, KitVenta, GestionStock, SubProducto, Referencia, idMtrTipo) VALUES (4000, 'Taladro', '8404000000017', '01/01/2026', 1, 1, 1, 0, 1, 0, 'TA-01', 2)
GO
INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, StockSeguridad, LoteMin, Predeterminado, Inventariado, GestionNumSerie, StockNegativo, GestionPtoPedido, Stock) VALUES (4001, 4000, 1, 0, 0, 1, 0, 1, 0, 0, 0)
GO
INSERT INTO MatAnexo (idMatAnexo, idMaterial, idMtrTipo, idMtrFamilia, StockActual, PrecioVenta, idTipIva, PrecMedComp, idProveedor, PrecUltComp, idSubFamilia, PrecioVentaIva, PrecioCoste, GenerarCaracteristicas, Iva, EnAlmacen) VALUES (4000, 4000, 2, 2, 0, 90, 1, 60, 2, 60, 1, 108.9, 60, 0, 1, 1)
GO
INSERT INTO PedCompraLinea (idPedCompraLinea, idPedCompra, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total, Observaciones, idTipEstadoPedCompraLinea, idPedVentaLinea, NombreTarifa, SeguimientoPrecio, CantPteServir, CantServida, idTipColor, idMtrTalla, CantidadInterna) VALUES (4000, 3, 2, 4000, -1, 'Taladro', 2, 0, 0, 0, 0, 1, 0, 0, NULL, 0, -1, '', '', 2, 0, NULL, NULL, 2)
GO
INSERT INTO AlCompraCab VALUES (1, 'AC00001', '2026-12-05', 2, 'Ferreteria Sur', 'Ferreteria Sur S.A.', 1, 2, NULL, 1, 1, 14, 0, 0, 14, 1, 2.94, 0, 0, 0, 0, 16.94, 4001, 0, 0, 'ALB-77', '2026-12-05')
GO
INSERT INTO AlCompraLin VALUES (1, 1, 1, 3, -1, 'Llave inglesa', 2, 7, 14, 0, 0, 1, 2.94, 14, NULL, 2, 1, '', '', 1, 1, 0, 2, NULL, NULL)
GO
INSERT INTO AlCompraCab VALUES (2, 'AC00002', '2026-12-07', 1, 'Suministros Norte', 'Suministros Norte S.L.', 1, 0, NULL, 1, 1, 2, 0, 0, 2, 1, 0.42, 0, 0, 0, 0, 2.42, 4001, 0, 0, 'N-15', '2026-12-07')
GO
INSERT INTO AlCompraLin VALUES (2, 2, 1, 1, -1, 'Tuerca M8', 10, 0.2, 2, 0, 0, 1, 0.42, 2, NULL, NULL, 0, '', '', 1, 1, 0, 10, NULL, NULL)
GO
INSERT INTO AlCompraCab VALUES (3, 'AC00003', '2026-12-08', 2, 'Ferreteria Sur', 'Ferreteria Sur S.A.', 1, 0, NULL, 1, 1, 7, 0, 0, 7, 1, 1.47, 0, 0, 0, 0, 8.47, 4001, 0, 0, 'ALB-80', '2026-12-08')
GO
INSERT INTO AlCompraLin VALUES (3, 3, 1, 3, -1, 'Llave inglesa', 1, 7, 7, 0, 0, 1, 1.47, 7, NULL, NULL, 0, '', '', 1, 1, 0, 1, NULL, NULL)
GO
INSERT INTO FaCompra (idFaCompra, NumOficial, Fecha, idProveedor, Nombre, RazonSocial, idTipEstadoFaCompra, idTipProveedor, idTipFactura, idCnPago, idTipFormaPago, SubTotal, DescPor, DescEur, BaseImponible, idTipIva, IVAEuros, RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, Total, idCfgContador, idTipDiaPago, Observaciones, DescProPagoPor, DescProPagoEur, idTipIRPF, IRPFEur, TotalSinRetencion, Contabilizado, SuFactura, SuFechaFactura) VALUES (1, 'FC00001', '2026-12-06', 2, 'Ferreteria Sur', 'Ferreteria Sur S.A.', 0, 1, 0, 1, 1, 14, 0, 0, 14, 1, 2.94, 0, 0, 0, 0, 16.94, 4002, 0, NULL, 0, 0, 0, 0, 16.94, 0, 'F-2026-881', '2026-12-06')
GO
INSERT INTO FaCompraLin (idFaCompraLin, idFaCompra, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, SubTotal, DescPor, DescEur, idTipIva, IvaEuros, Total, Observaciones, idAlCompraLin, idTipEstadoFaCompraLin, NombreTarifa, SeguimientoPrecio, idTipColor, idMtrTalla, CantidadInterna) VALUES (1, 1, 1, 3, -1, 'Llave inglesa', 2, 7, 14, 0, 0, 1, 2.94, 14, NULL, 1, 0, '', '', NULL, NULL, 2)
GO
INSERT INTO FaCompraTransporte (idFaCompraTransporte, idFaCompra, idTipAgenciaTrans, CIFTransportista, Nombre, Matricula, PesoBruto, PesoNeto, NumBultos, NumContenedores, TotPortes) VALUES (1, 1, NULL, 'B11111111', 'Transportes Rapidos', '1234-ABC', 12.5, 11, 2, 0, 15)
GO
INSERT INTO FaCompraAnexo (idFaCompraAnexo, idFaCompra, idTipFirmReal, idTipFirmRev, idTipFirmAprob, Observaciones) VALUES (1, 1, 1, 0, 0, 'Entregado en el almacen central')
GO
INSERT INTO CfgBanco (idCfgBanco, idTipBanco, NumCuenta) VALUES (4000, 1, '0001-0001-11-0000000001')
GO
INSERT INTO GstPago (idGstPago, idFaCompra, FechaFactura, FechaVencimiento, FechaPago, idTipFormaPago, idProveedor, Nombre, RazonSocial, idProBanco, DesProBanco, idCfgBanco, idTipSituacionPago, Importe, Observaciones, NumFactura, ImporteFactura) VALUES (1, 1, '06/12/2026', '2027-01-05', NULL, 1, 2, 'Ferreteria Sur', 'Ferreteria Sur S.A.', NULL, NULL, 4000, 0, 16.94, NULL, 'FC00001', 16.94)
GO
-- P<form>: the rows of each related table (@caso) of the record: the table's columns in order, then descriptions.
CREATE PROCEDURE PProveedor_F_General @Proveedor INT, @caso NVARCHAR(50) AS
IF @caso = 'proanexo'
    SELECT ProAnexo.*, CnPago.Descripcion, TipDiaPago.desTipDiaPago, TipDiaPago.Dia1, TipDiaPago.Dia2, TipDiaPago.Dia3,
        TipIdentificacion.desTipIdentificacion, TipIva.DesTipIva, TipFormaPago.desTipFormaPago, TipAgruparPedPro.desTipAgruparPedPro,
        TipAgruparAlbPro.desTipAgruparAlbPro
    FROM ProAnexo LEFT OUTER JOIN TipIva ON ProAnexo.idTipIva = TipIva.idTipIva
        LEFT OUTER JOIN CnPago ON ProAnexo.idCnPago = CnPago.idCnPago
        LEFT OUTER JOIN TipDiaPago ON ProAnexo.idTipDiaPago = TipDiaPago.idTipDiaPago
        LEFT OUTER JOIN TipIdentificacion ON ProAnexo.idTipIdentificacion = TipIdentificacion.idTipIdentificacion
        LEFT OUTER JOIN TipFormaPago ON ProAnexo.idTipFormaPago = TipFormaPago.idTipFormaPago
        LEFT OUTER JOIN TipAgruparPedPro ON ProAnexo.idTipAgruparPedPro = TipAgruparPedPro.idTipAgruparPedPro
        LEFT OUTER JOIN TipAgruparAlbPro ON ProAnexo.idTipAgruparAlbPro = TipAgruparAlbPro.idTipAgruparAlbPro
    WHERE ProAnexo.idProveedor = @Proveedor ORDER BY ProAnexo.idProAnexo
IF @caso = 'prodomicilio'
    SELECT ProDomicilio.*, TipProvincia.desTipProvincia, TipDomicilioProveedor.desTipDomicilioProveedor
    FROM ProDomicilio LEFT OUTER JOIN TipProvincia ON ProDomicilio.idTipProvincia = TipProvincia.idTipProvincia
        LEFT OUTER JOIN TipDomicilioProveedor ON ProDomicilio.idTipDomicilioProveedor = TipDomicilioProveedor.idTipDomicilioProveedor
    WHERE ProDomicilio.idProveedor = @Proveedor ORDER BY ProDomicilio.idProDomicilio
IF @caso = 'procontacto'
    SELECT ProContacto.*, TipContacto.desTipContacto FROM ProContacto LEFT OUTER JOIN TipContacto ON ProContacto.idTipContacto = TipContacto.idTipContacto
    WHERE ProContacto.idProveedor = @Proveedor ORDER BY ProContacto.idProContacto
IF @caso = 'probanco'
    SELECT ProBanco.*, TipBanco.desTipBanco FROM ProBanco LEFT OUTER JOIN TipBanco ON ProBanco.idTipBanco = TipBanco.idTipBanco
    WHERE ProBanco.idProveedor = @Proveedor ORDER BY ProBanco.idProBanco
IF @caso = 'proidioma'
    SELECT ProIdioma.*, Ped.desTipIdioma AS IdiomaPedido, Alb.desTipIdioma AS IdiomaAlbaran, Fac.desTipIdioma AS IdiomaFactura
    FROM ProIdioma LEFT OUTER JOIN TipIdioma Ped ON ProIdioma.idIdiomaPed = Ped.idTipIdioma
        LEFT OUTER JOIN TipIdioma Alb ON ProIdioma.idIdiomaAlb = Alb.idTipIdioma LEFT OUTER JOIN TipIdioma Fac ON ProIdioma.idIdiomaFac = Fac.idTipIdioma
    WHERE ProIdioma.idProveedor = @Proveedor ORDER BY ProIdioma.idProIdioma
IF @caso = 'rlmatpro'
    SELECT RlMatPro.idRlMatPro, RlMatPro.idMaterial, RlMatPro.idProveedor, RlMatPro.Precio, RlMatPro.PrecioAnterior,
        RlMatPro.ReferenciaProveedor, RlMatPro.Descuento, Material.Descripcion
    FROM RlMatPro LEFT OUTER JOIN Material ON RlMatPro.idMaterial = Material.idMaterial
    WHERE RlMatPro.idProveedor = @Proveedor ORDER BY RlMatPro.idRlMatPro
IF @caso = 'prodescuento'
    SELECT ProDescuento.*, TipDescuento.desTipDescuento
    FROM ProDescuento LEFT OUTER JOIN TipDescuento ON ProDescuento.idTipDescuento = TipDescuento.idTipDescuento
    WHERE ProDescuento.idProveedor = @Proveedor ORDER BY ProDescuento.idProDescuento
IF @caso = 'procriteriorelacionado'
    SELECT ProCriterioRelacionado.*, TipCriterioRelacionado.DesTipCriterioRelacionado
    FROM ProCriterioRelacionado LEFT OUTER JOIN TipCriterioRelacionado ON ProCriterioRelacionado.idTipCriterioRelacionado = TipCriterioRelacionado.idTipCriterioRelacionado
    WHERE ProCriterioRelacionado.idProveedor = @Proveedor ORDER BY ProCriterioRelacionado.idProCriterioRelacionado
IF @caso = 'proevaluacionproveedor'
    SELECT ProEvaluacionProveedor.*, CritProv.Descripcion, TipCriterioRelacionado.DesTipCriterioRelacionado, CritProv.Peso, Personal.Nombre
    FROM ProEvaluacionProveedor LEFT OUTER JOIN CritProv ON ProEvaluacionProveedor.idCritProv = CritProv.idCritProv
        LEFT OUTER JOIN TipCriterioRelacionado ON CritProv.idTipCriterioRelacionado = TipCriterioRelacionado.idTipCriterioRelacionado
        LEFT OUTER JOIN Personal ON ProEvaluacionProveedor.idPersonal = Personal.idPersonal
    WHERE ProEvaluacionProveedor.idProveedor = @Proveedor ORDER BY ProEvaluacionProveedor.idProEvaluacionProveedor
GO
-- The evaluation's criterion search (critevalprov_<n>): id, type, weight (its highest value) and description.
CREATE PROCEDURE PBuscar_critevalrelacionado @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT ProCriterioRelacionado.idProCriterioRelacionado, TipCriterioRelacionado.DesTipCriterioRelacionado,
    ProCriterioRelacionado.ValorMaximo AS Peso, ProCriterioRelacionado.Descripcion
FROM ProCriterioRelacionado LEFT OUTER JOIN TipCriterioRelacionado ON ProCriterioRelacionado.idTipCriterioRelacionado = TipCriterioRelacionado.idTipCriterioRelacionado
ORDER BY ProCriterioRelacionado.idProCriterioRelacionado
GO
CREATE PROCEDURE PPedCompra_F_General @PedCompra INT, @caso NVARCHAR(50) AS
IF @caso = 'pedcompralinea'
    SELECT PedCompraLinea.*, TipIva.DesTipIva, TipEstadoPedCompraLinea.desTipEstadoPedCompraLinea
    FROM PedCompraLinea LEFT OUTER JOIN TipIva ON PedCompraLinea.idTipIva = TipIva.idTipIva
        LEFT OUTER JOIN TipEstadoPedCompraLinea ON PedCompraLinea.idTipEstadoPedCompraLinea = TipEstadoPedCompraLinea.idTipEstadoPedCompraLinea
    WHERE PedCompraLinea.idPedCompra = @PedCompra ORDER BY PedCompraLinea.Orden, PedCompraLinea.idPedCompraLinea
IF @caso = 'pedcompratransporte'
    SELECT * FROM PedCompraTransporte WHERE idPedCompra = @PedCompra ORDER BY idPedCompraTransporte
IF @caso = 'pedcompraanexo'
    SELECT PedCompraAnexo.*, TipFirmReal.desTipFirmReal, TipFirmRev.desTipFirmRev, TipFirmAut.desTipFirmAut
    FROM PedCompraAnexo LEFT OUTER JOIN TipFirmReal ON PedCompraAnexo.idTipFirmReal = TipFirmReal.idTipFirmReal
        LEFT OUTER JOIN TipFirmRev ON PedCompraAnexo.idTipFirmRev = TipFirmRev.idTipFirmRev
        LEFT OUTER JOIN TipFirmAut ON PedCompraAnexo.idTipFirmAut = TipFirmAut.idTipFirmAut
    WHERE PedCompraAnexo.idPedCompra = @PedCompra ORDER BY PedCompraAnexo.idPedCompraAnexo
GO
CREATE PROCEDURE PAlCompraCab_F_General @AlCompraCab INT, @caso NVARCHAR(50) AS
IF @caso = 'alcompralin'
    SELECT AlCompraLin.idAlCompraLin, AlCompraLin.idAlCompraCab, AlCompraLin.Orden, AlCompraLin.idMaterial, AlCompraLin.idCntFacturable,
        AlCompraLin.DesLinea, AlCompraLin.Cantidad, AlCompraLin.PreUni, AlCompraLin.SubTotal, AlCompraLin.DescPor, AlCompraLin.DescEur,
        AlCompraLin.idTipIva, AlCompraLin.IVAEuros, AlCompraLin.Total, AlCompraLin.Observaciones, AlCompraLin.idPedCompraLinea,
        AlCompraLin.idTipEstadoAlCompraLin, AlCompraLin.NombreTarifa, AlCompraLin.SeguimientoPrecio, AlCompraLin.idAlmacen,
        AlCompraLin.idTipEstadoStock, AlCompraLin.EtiquetaGenerada, Almacen.NomAlmacen, AlCompraLin.CantidadInterna, TipIva.DesTipIva, TipEstadoAlCompraLin.desTipEstadoAlCompraLin, TipEstadoStock.desTipEstadoStock
    FROM AlCompraLin LEFT OUTER JOIN TipIva ON AlCompraLin.idTipIva = TipIva.idTipIva
        LEFT OUTER JOIN Almacen ON AlCompraLin.idAlmacen = Almacen.idAlmacen
        LEFT OUTER JOIN TipEstadoAlCompraLin ON AlCompraLin.idTipEstadoAlCompraLin = TipEstadoAlCompraLin.idTipEstadoAlCompraLin
        LEFT OUTER JOIN TipEstadoStock ON AlCompraLin.idTipEstadoStock = TipEstadoStock.idTipEstadoStock
    WHERE AlCompraLin.idAlCompraCab = @AlCompraCab ORDER BY AlCompraLin.Orden, AlCompraLin.idAlCompraLin
IF @caso = 'alcompratransporte'
    SELECT * FROM AlCompraTransporte WHERE idAlCompraCab = @AlCompraCab ORDER BY idAlCompraTransporte
IF @caso = 'alcompraanexo'
    SELECT AlCompraAnexo.*, TipFirmReal.desTipFirmReal, TipFirmRev.desTipFirmRev
    FROM AlCompraAnexo LEFT OUTER JOIN TipFirmReal ON AlCompraAnexo.idTipFirmReal = TipFirmReal.idTipFirmReal
        LEFT OUTER JOIN TipFirmRev ON AlCompraAnexo.idTipFirmRev = TipFirmRev.idTipFirmRev
    WHERE AlCompraAnexo.idAlCompraCab = @AlCompraCab ORDER BY AlCompraAnexo.idAlCompraAnexo
GO
CREATE PROCEDURE PFaCompra_F_General @FaCompra INT, @caso NVARCHAR(50) AS
IF @caso = 'facompralin'
    SELECT FaCompraLin.*, TipIva.DesTipIva, TipEstadoFaCompraLin.desTipEstadoFaCompraLin, TipColor.desTipColor,
        CAST(NULL AS NVARCHAR(50)) AS CodigoTalla, CAST(NULL AS NVARCHAR(50)) AS DescripcionTalla
    FROM FaCompraLin LEFT OUTER JOIN TipIva ON FaCompraLin.idTipIva = TipIva.idTipIva
        LEFT OUTER JOIN TipEstadoFaCompraLin ON FaCompraLin.idTipEstadoFaCompraLin = TipEstadoFaCompraLin.idTipEstadoFaCompraLin
        LEFT OUTER JOIN TipColor ON FaCompraLin.idTipColor = TipColor.idTipColor
    WHERE FaCompraLin.idFaCompra = @FaCompra ORDER BY FaCompraLin.Orden, FaCompraLin.idFaCompraLin
IF @caso = 'facompratransporte'
    SELECT * FROM FaCompraTransporte WHERE idFaCompra = @FaCompra ORDER BY idFaCompraTransporte
IF @caso = 'facompraanexo'
    SELECT FaCompraAnexo.*, TipFirmReal.desTipFirmReal, TipFirmRev.desTipFirmRev, TipFirmAprob.desTipFirmAprob
    FROM FaCompraAnexo LEFT OUTER JOIN TipFirmReal ON FaCompraAnexo.idTipFirmReal = TipFirmReal.idTipFirmReal
        LEFT OUTER JOIN TipFirmRev ON FaCompraAnexo.idTipFirmRev = TipFirmRev.idTipFirmRev
        LEFT OUTER JOIN TipFirmAprob ON FaCompraAnexo.idTipFirmAprob = TipFirmAprob.idTipFirmAprob
    WHERE FaCompraAnexo.idFaCompra = @FaCompra ORDER BY FaCompraAnexo.idFaCompraAnexo
GO
-- PBuscar_<entity>: the rows a search window offers (@opcional = the record, @caso = the related table).
CREATE PROCEDURE PBuscar_MaterialCompra @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT Material.idMaterial, MtrTipo.Tipo, Material.Descripcion
FROM Material LEFT OUTER JOIN MtrTipo ON Material.idMtrTipo = MtrTipo.idMtrTipo
WHERE Material.Compra = 1 ORDER BY Material.Descripcion
GO
-- The supplier's materials tab (rlmatpro, EXEC PBuscar_matpro <idProveedor>,''): the purchase materials the supplier
-- does not list yet; id to txtrlmatpro_1, description to material_1 (the form then reads its cost in MatAnexo).
CREATE PROCEDURE PBuscar_matpro @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT Material.idMaterial, MtrTipo.Tipo, Material.Descripcion
FROM Material LEFT OUTER JOIN MtrTipo ON Material.idMtrTipo = MtrTipo.idMtrTipo
WHERE Material.Compra = 1 AND NOT EXISTS (SELECT * FROM RlMatPro WHERE RlMatPro.idMaterial = Material.idMaterial AND RlMatPro.idProveedor = @opcional)
ORDER BY Material.Descripcion
GO
-- The name a document table shows in the messages of the passes between documents (NEGPrilaLin): its description
-- (extended property MS_Description), else the table's own name.
CREATE FUNCTION TABLA_DESC (@tabla NVARCHAR(128)) RETURNS NVARCHAR(200) AS
BEGIN
    RETURN (ISNULL((SELECT TOP 1 CAST(value AS NVARCHAR(200)) FROM fn_listextendedproperty('MS_Description', 'user', 'dbo', 'table', @tabla, NULL, NULL)), @tabla))
END
GO
-- PEA_<form>: the action forms' grids. Orders to receipts (PREEAPedCompra): the order lines still to be served, the
-- quantity to receive (CantidadValida, editable) and the material's default warehouse (as text: '' when it has none).
CREATE PROCEDURE PEA_EA_PedCompra_T_General @id INT = 0, @tabla NVARCHAR(50) = '' AS
SELECT CAST(0 AS BIT) AS Seleccion, PedCompra.idPedCompra, PedCompra.NumOficial, PedCompra.FechaPedido, PedCompra.idProveedor,
    PedCompra.RazonSocial, PedCompraLinea.idPedCompraLinea, PedCompraLinea.idMaterial, PedCompraLinea.idCntFacturable,
    PedCompraLinea.DesLinea, PedCompraLinea.Cantidad, PedCompraLinea.CantServida, PedCompraLinea.CantPteServir,
    PedCompraLinea.CantPteServir AS CantidadValida, PedCompraLinea.PreUni, PedCompra.DescPor, PedCompraLinea.DescPor AS DescPor1,
    ISNULL(CAST(MatAlmacen.idAlmacen AS NVARCHAR(10)), '') AS idAlmacen, Almacen.NomAlmacen
FROM PedCompraLinea INNER JOIN PedCompra ON PedCompraLinea.idPedCompra = PedCompra.idPedCompra
    LEFT OUTER JOIN MatAlmacen ON PedCompraLinea.idMaterial = MatAlmacen.idMaterial AND MatAlmacen.Predeterminado = 1
    LEFT OUTER JOIN Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen
WHERE PedCompraLinea.CantPteServir > 0
ORDER BY PedCompra.idPedCompra, PedCompraLinea.Orden
GO
-- A receipt line's order line (AlCompraCab_F_General, txtalcompralin_15): the order lines still to be served, with
-- their order and supplier.
CREATE PROCEDURE PBuscar_pedcompralinea @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT PedCompraLinea.idPedCompraLinea, PedCompra.NumOficial, PedCompra.RazonSocial, PedCompraLinea.DesLinea,
    PedCompraLinea.CantPteServir, PedCompraLinea.PreUni
FROM PedCompraLinea INNER JOIN PedCompra ON PedCompraLinea.idPedCompra = PedCompra.idPedCompra
WHERE PedCompraLinea.CantPteServir > 0
ORDER BY PedCompra.RazonSocial, PedCompra.idPedCompra, PedCompraLinea.Orden
GO
-- The temporary table the grouping by supplier fills with the ticked lines (PREEAPedCompra and PREEAAlCompraCab).
CREATE PROCEDURE PEA_EA_PedCompra_CrearTablaAuxiliar AS
IF EXISTS (SELECT * FROM sysobjects WHERE name = 'TablaLineasSeleccionadas') DROP TABLE TablaLineasSeleccionadas
CREATE TABLE TablaLineasSeleccionadas (idPedCompra INT NULL, idPedCompraLinea INT NULL, idAlCompraCab INT NULL, idAlCompraLin INT NULL,
    descPor FLOAT NULL, descPorLin FLOAT NULL, idProveedor INT NULL)
GO
-- Supplier offers to purchase orders (PREPeticionOferta): the request lines still open, each supplier's price and the
-- winner; the first column is the cell the screen turns into the winner's search button; an empty supplier slot is 0,
-- as the search takes it.
CREATE PROCEDURE PEA_EA_PeticionOf_T_General @id INT = 0, @tabla NVARCHAR(50) = '' AS
SELECT CAST('' AS NVARCHAR(10)) AS Proveedor, PeticionOfLin.idPeticionOfLin, PeticionOf.NumOficial, PeticionOfLin.descLinea AS Descripcion,
    PeticionOfLin.cantidad AS Cantidad, ISNULL(PeticionOf.idProveedor1, 0) AS idProveedor1, P1.RazonSocial AS RazonSocial1, PeticionOfLin.PrecProv1,
    ISNULL(PeticionOf.idProveedor2, 0) AS idProveedor2, P2.RazonSocial AS RazonSocial2, PeticionOfLin.PrecProv2, ISNULL(PeticionOf.idProveedor3, 0) AS idProveedor3, P3.RazonSocial AS RazonSocial3,
    PeticionOfLin.PrecProv3, ISNULL(PeticionOf.idProveedor4, 0) AS idProveedor4, P4.RazonSocial AS RazonSocial4, PeticionOfLin.PrecProv4, PeticionOfLin.idProveedorG,
    PeticionOfLin.RazonSocialG, PeticionOf.idPeticionOf, PeticionOf.FechaEntrega
FROM PeticionOfLin INNER JOIN PeticionOf ON PeticionOfLin.idPeticionOf = PeticionOf.idPeticionOf
    LEFT OUTER JOIN Proveedor P1 ON PeticionOf.idProveedor1 = P1.idProveedor LEFT OUTER JOIN Proveedor P2 ON PeticionOf.idProveedor2 = P2.idProveedor
    LEFT OUTER JOIN Proveedor P3 ON PeticionOf.idProveedor3 = P3.idProveedor LEFT OUTER JOIN Proveedor P4 ON PeticionOf.idProveedor4 = P4.idProveedor
WHERE ISNULL(PeticionOfLin.idTipEstadoPetOfertaLin, 0) = 0
ORDER BY PeticionOf.idPeticionOf, PeticionOfLin.idPeticionOfLin
GO
-- The suppliers of a request's four slots, for choosing the winner.
CREATE PROCEDURE PBuscar_ProveedorGanador @idProveedor1 INT = 0, @idProveedor2 INT = 0, @idProveedor3 INT = 0, @idProveedor4 INT = 0 AS
SELECT idProveedor, Nombre, RazonSocial FROM Proveedor
WHERE idProveedor IN (@idProveedor1, @idProveedor2, @idProveedor3, @idProveedor4) ORDER BY RazonSocial
GO
-- An offer request line's first supplier (PREPetOferta, read by name): the suppliers of the line's material (RlMatPro).
CREATE PROCEDURE PBuscar_proveedor1 @idMaterial INT, @hayex INT = 0 AS
SELECT Proveedor.idProveedor, Proveedor.RazonSocial, ISNULL(RlMatPro.ReferenciaProveedor, 'NO DEFINIDA') AS ReferenciaProveedor
FROM RlMatPro INNER JOIN Proveedor ON RlMatPro.idProveedor = Proveedor.idProveedor
WHERE RlMatPro.idMaterial = @idMaterial ORDER BY Proveedor.RazonSocial
GO
-- Safety stock (PREControlStockSeguridad): the materials of each warehouse under their safety stock and the quantity
-- that brings them back.
CREATE PROCEDURE PEA_EA_ControlStockSeguridad_T_General @id INT = 0, @tabla NVARCHAR(50) = '' AS
SELECT CAST(0 AS BIT) AS Seleccion, MatAlmacen.idMatAlmacen, MatAlmacen.idMaterial, MatAlmacen.idAlmacen, Material.Descripcion AS Material,
    Almacen.NomAlmacen AS Almacen, MatAlmacen.Stock, MatAlmacen.StockSeguridad, MatAlmacen.StockSeguridad - MatAlmacen.Stock AS [Cantidad a Pedir],
    MatAlmacen.LoteMin, MatAlmacen.Predeterminado, MatAlmacen.Inventariado, MatAlmacen.GestionNumSerie, MatAlmacen.StockNegativo,
    MatAlmacen.GestionPtoPedido
FROM MatAlmacen INNER JOIN Material ON MatAlmacen.idMaterial = Material.idMaterial
    LEFT OUTER JOIN Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen
WHERE MatAlmacen.Stock < MatAlmacen.StockSeguridad
ORDER BY Material.Descripcion
GO
-- The counters a menu entry may number its documents with (the counter searches of the documents' screens).
-- Split a receipt line across projects (PREDesgloseAlbaran): the receipt lines of materials; the warehouse cell's
-- button opens the split.
CREATE PROCEDURE PEA_EA_DesgloseAlbaran_T_General @id INT = 0, @tabla NVARCHAR(50) = '' AS
SELECT CAST(0 AS BIT) AS Seleccion, AlCompraLin.idAlCompraLin, AlCompraCab.NumOficial, AlCompraCab.Fecha, AlCompraCab.RazonSocial,
    AlCompraLin.idMaterial, AlCompraLin.DesLinea, AlCompraLin.Cantidad, ISNULL(Almacen.NomAlmacen, '') AS NomAlmacen
FROM AlCompraLin INNER JOIN AlCompraCab ON AlCompraLin.idAlCompraCab = AlCompraCab.idAlCompraCab
    LEFT OUTER JOIN Almacen ON AlCompraLin.idAlmacen = Almacen.idAlmacen
WHERE AlCompraLin.idMaterial > 0
ORDER BY AlCompraCab.idAlCompraCab, AlCompraLin.Orden
GO
-- Receipts to invoices (PREEAAlCompraCab): the receipt lines not yet invoiced, with the supplier's invoice number to
-- give (SuFactura).
CREATE PROCEDURE PEA_EA_AlCompraCab_T_General @id INT = 0, @tabla NVARCHAR(50) = '' AS
SELECT CAST(0 AS BIT) AS Seleccion, AlCompraCab.idAlCompraCab, AlCompraCab.NumOficial, AlCompraCab.Fecha, AlCompraCab.idProveedor,
    AlCompraCab.RazonSocial, AlCompraCab.SuAlbaran, CAST('' AS NVARCHAR(50)) AS SuFactura, AlCompraLin.idAlCompraLin, AlCompraLin.idMaterial,
    AlCompraLin.DesLinea, AlCompraLin.Cantidad, AlCompraLin.PreUni, AlCompraLin.Total, AlCompraCab.DescPor, AlCompraLin.DescPor AS DescPor1
FROM AlCompraLin INNER JOIN AlCompraCab ON AlCompraLin.idAlCompraCab = AlCompraCab.idAlCompraCab
WHERE ISNULL(AlCompraLin.idTipEstadoAlCompraLin, 0) = 0
ORDER BY AlCompraCab.idAlCompraCab, AlCompraLin.Orden
GO
-- The purchase invoice line's receipt-line button (PREFaCompra, @idCaso the invoice's supplier): that supplier's
-- receipt lines not yet invoiced; the line's id goes to txtfacompralin_15.
CREATE PROCEDURE PBuscar_alcompralin @idProveedor INT = 0, @caso NVARCHAR(50) = '' AS
SELECT AlCompraLin.idAlCompraLin, AlCompraCab.NumOficial, AlCompraCab.Fecha, AlCompraCab.SuAlbaran, AlCompraLin.DesLinea, AlCompraLin.Cantidad,
    AlCompraLin.PreUni, AlCompraLin.Total
FROM AlCompraLin INNER JOIN AlCompraCab ON AlCompraLin.idAlCompraCab = AlCompraCab.idAlCompraCab
WHERE AlCompraCab.idProveedor = @idProveedor AND ISNULL(AlCompraLin.idTipEstadoAlCompraLin, 0) = 0
ORDER BY AlCompraCab.idAlCompraCab, AlCompraLin.Orden
GO
CREATE PROCEDURE PEA_EA_AlCompra_CrearTablaAuxiliar AS
EXEC PEA_EA_PedCompra_CrearTablaAuxiliar
GO
-- The counters' types; the receipts to invoices check looks for the invoices' counter under idCfgCampo 13.
INSERT INTO CfgContCampo (idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido) VALUES (4003, 4002, 13, 'NumOficial', 0)
GO
-- The orders' counter as the offer requests' pass takes it (ContadorPredefinido(102)).
INSERT INTO CfgContCampo (idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido) VALUES (4004, 4000, 102, 'NumOficial', 1)
GO
-- Whether a goods receipt may leave the stock negative (SNEGCC, read by PREEAPedCompra).
INSERT INTO CfgParametro (idCfgParametro, idCfgCampo, desCfgCampo, idTipParametro, nomParametro, Valor, RefParametro) VALUES (4000, 4020, 'Albaranes de compra', NULL, 'Stock negativo en compras', '0', 'SNEGCC')
GO
CREATE PROCEDURE PPeticionOf_F_General @PeticionOf INT, @caso NVARCHAR(50) AS
IF @caso = 'peticionoflin'
    SELECT PeticionOfLin.*, TipUnidadMedida.desTipUnidadMedida
    FROM PeticionOfLin LEFT OUTER JOIN TipUnidadMedida ON PeticionOfLin.idTipUnidadMedida = TipUnidadMedida.idTipUnidadMedida
    WHERE PeticionOfLin.idPeticionOf = @PeticionOf ORDER BY PeticionOfLin.idPeticionOfLin
GO
CREATE PROCEDURE PeticionOf_T_General_Todos AS
SELECT idPeticionOf, NumOficial, Fecha, FechaEntrega, RazonSocial1, RazonSocial2, RazonSocial3, RazonSocial4 FROM PeticionOf ORDER BY idPeticionOf
GO
CREATE PROCEDURE PPetOferta_F_General @PetOferta INT, @caso NVARCHAR(50) AS
IF @caso = 'petofertalin'
    SELECT PetOfertaLin.* FROM PetOfertaLin WHERE PetOfertaLin.idPetOferta = @PetOferta ORDER BY PetOfertaLin.Orden, PetOfertaLin.idPetOfertaLin
IF @caso = 'petofertaanexo'
    SELECT PetOfertaAnexo.* FROM PetOfertaAnexo WHERE PetOfertaAnexo.idPetOferta = @PetOferta ORDER BY PetOfertaAnexo.idPetOfertaAnexo
GO
CREATE PROCEDURE PetOferta_T_General_Todos AS
SELECT PetOferta.idPetOferta, PetOferta.FechaPeticion, PetOferta.FechaPrevEntrega, TipEstadoPetOferta.desTipEstadoPetOferta, PetOferta.PersonalAtiende
FROM PetOferta LEFT OUTER JOIN TipEstadoPetOferta ON PetOferta.idTipEstadoPetOferta = TipEstadoPetOferta.idTipEstadoPetOferta
ORDER BY PetOferta.idPetOferta
GO
-- <X>_RPT: the prints' data (one row per line, with its header), for the lists' reports of CfgInforme.
CREATE PROCEDURE PedidoCompra_RPT @id INT AS
SELECT PedCompra.NumOficial, PedCompra.FechaPedido, PedCompra.FechaEntrega, PedCompra.RazonSocial, PedCompra.BaseImponible,
    PedCompra.IvaEuros, PedCompra.Total, PedCompraLinea.DesLinea, PedCompraLinea.Cantidad, PedCompraLinea.PreUni, PedCompraLinea.Total AS TotalLinea
FROM PedCompra INNER JOIN PedCompraLinea ON PedCompra.idPedCompra = PedCompraLinea.idPedCompra
WHERE PedCompra.idPedCompra = @id ORDER BY PedCompraLinea.Orden
GO
CREATE PROCEDURE AlbaranCompra_RPT @id INT AS
SELECT AlCompraCab.NumOficial, AlCompraCab.Fecha, AlCompraCab.SuAlbaran, AlCompraCab.RazonSocial, AlCompraCab.Total,
    AlCompraLin.DesLinea, AlCompraLin.Cantidad, AlCompraLin.PreUni, AlCompraLin.Total AS TotalLinea
FROM AlCompraCab INNER JOIN AlCompraLin ON AlCompraCab.idAlCompraCab = AlCompraLin.idAlCompraCab
WHERE AlCompraCab.idAlCompraCab = @id ORDER BY AlCompraLin.Orden
GO
CREATE PROCEDURE FacturaCompra_RPT @id INT, @observaciones NVARCHAR(4000) = '' AS
SELECT FaCompra.NumOficial, FaCompra.Fecha, FaCompra.SuFactura, FaCompra.RazonSocial, FaCompra.BaseImponible, FaCompra.IVAEuros,
    FaCompra.Total, FaCompraLin.DesLinea, FaCompraLin.Cantidad, FaCompraLin.PreUni, FaCompraLin.Total AS TotalLinea, @observaciones AS Observaciones
FROM FaCompra INNER JOIN FaCompraLin ON FaCompra.idFaCompra = FaCompraLin.idFaCompra
WHERE FaCompra.idFaCompra = @id ORDER BY FaCompraLin.Orden
GO
-- A quote request as one supplier slot (@proveedor 'Proveedor1' .. 'Proveedor4') receives it, signed by the user.
CREATE PROCEDURE PeticionOferta_RPT @id INT, @proveedor NVARCHAR(20), @usuario NVARCHAR(100) AS
SELECT PetOferta.idPetOferta, PetOferta.FechaPeticion, PetOferta.FechaPrevEntrega, @usuario AS Usuario,
    CASE @proveedor WHEN 'Proveedor1' THEN PetOfertaLin.RazonSocial1 WHEN 'Proveedor2' THEN PetOfertaLin.RazonSocial2
        WHEN 'Proveedor3' THEN PetOfertaLin.RazonSocial3 ELSE PetOfertaLin.RazonSocial4 END AS Proveedor,
    PetOfertaLin.Descripcion, PetOfertaLin.Cantidad, PetOfertaLin.Observaciones
FROM PetOferta INNER JOIN PetOfertaLin ON PetOferta.idPetOferta = PetOfertaLin.idPetOferta
WHERE PetOferta.idPetOferta = @id ORDER BY PetOfertaLin.Orden
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, NCopias, VistaPrevia, idCfgTipInforme) VALUES (4060, 4060, 'PetOferta1.rpt', 'Peticion de oferta', '\RECURSOS\RPT\', 1, 1, 2)
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, NCopias, VistaPrevia, idCfgTipInforme) VALUES (4010, 4010, 'PedidoCompra.rpt', 'Pedido de compra', '\RECURSOS\RPT\', 1, 1, 2)
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, NCopias, VistaPrevia, idCfgTipInforme) VALUES (4020, 4020, 'AlbaranCompra.rpt', 'Albaran de compra', '\RECURSOS\RPT\', 1, 1, 2)
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, NCopias, VistaPrevia, idCfgTipInforme) VALUES (4030, 4030, 'FacturaCompra.rpt', 'Factura de compra', '\RECURSOS\RPT\', 1, 1, 2)
GO
-- The purchase invoice emailed to its supplier from the list (+ Utilidades, Enviar Email): its print as a PDF attachment.
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, NCopias, VistaPrevia, idCfgTipInforme) VALUES (4031, NULL, 'FCEmail.rpt', 'Factura de compra por email', '\RECURSOS\RPT\', 1, 0, 2)
GO
-- <list>_<query>: the lists' saved queries (Consulta).
CREATE PROCEDURE Proveedor_T_General_Todos AS
SELECT Proveedor.idProveedor, Proveedor.Nombre, Proveedor.RazonSocial, TipProveedor.DesTipProveedor, Proveedor.EstadoHomologacion
FROM Proveedor LEFT OUTER JOIN TipProveedor ON Proveedor.idTipProveedor = TipProveedor.idTipProveedor
ORDER BY Proveedor.idProveedor
GO
CREATE PROCEDURE PedCompra_T_General_Todos AS
SELECT PedCompra.idPedCompra, PedCompra.NumOficial, PedCompra.FechaPedido, PedCompra.FechaEntrega, PedCompra.idProveedor,
    PedCompra.RazonSocial, TipEstadoPedCompra.desTipEstadoPedCompra, PedCompra.Total
FROM PedCompra LEFT OUTER JOIN TipEstadoPedCompra ON PedCompra.idTipEstadoPedCompra = TipEstadoPedCompra.idTipEstadoPedCompra
ORDER BY PedCompra.idPedCompra
GO
CREATE PROCEDURE AlCompraCab_T_General_Todos AS
SELECT AlCompraCab.idAlCompraCab, AlCompraCab.NumOficial, AlCompraCab.Fecha, AlCompraCab.idProveedor, AlCompraCab.RazonSocial,
    AlCompraCab.SuAlbaran, TipEstadoAlCompraCab.desTipEstadoAlCompraCab, AlCompraCab.Total
FROM AlCompraCab LEFT OUTER JOIN TipEstadoAlCompraCab ON AlCompraCab.idTipEstadoAlCompraCab = TipEstadoAlCompraCab.idTipEstadoAlCompraCab
ORDER BY AlCompraCab.idAlCompraCab
GO
CREATE PROCEDURE FaCompra_T_General_Todos AS
SELECT FaCompra.idFaCompra, FaCompra.NumOficial, FaCompra.Fecha, FaCompra.idProveedor, FaCompra.RazonSocial, FaCompra.SuFactura,
    TipEstadoFaCompra.desTipEstadoFaCompra, FaCompra.Total
FROM FaCompra LEFT OUTER JOIN TipEstadoFaCompra ON FaCompra.idTipEstadoFaCompra = TipEstadoFaCompra.idTipEstadoFaCompra
ORDER BY FaCompra.idFaCompra
GO
CREATE PROCEDURE GstPago_T_General_Todos AS
SELECT GstPago.idGstPago, GstPago.NumFactura, GstPago.RazonSocial, GstPago.FechaVencimiento, GstPago.Importe,
    TipSituacionPago.desTipSituacionPago
FROM GstPago LEFT OUTER JOIN TipSituacionPago ON GstPago.idTipSituacionPago = TipSituacionPago.idTipSituacionPago
ORDER BY GstPago.idGstPago
GO
INSERT INTO Consulta VALUES (4000, 1, 'Proveedor_T_General', 'Todos', 1)
GO
INSERT INTO Consulta VALUES (4010, 1, 'PedCompra_T_General', 'Todos', 1)
GO
INSERT INTO Consulta VALUES (4020, 1, 'AlCompraCab_T_General', 'Todos', 1)
GO
INSERT INTO Consulta VALUES (4030, 1, 'FaCompra_T_General', 'Todos', 1)
GO
INSERT INTO Consulta VALUES (4040, 1, 'GstPago_T_General', 'Todos', 1)
GO
INSERT INTO Consulta VALUES (4060, 1, 'PetOferta_T_General', 'Todos', 1)
GO
INSERT INTO Consulta VALUES (4070, 1, 'PeticionOf_T_General', 'Todos', 1)
GO
