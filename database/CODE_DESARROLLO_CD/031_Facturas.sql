-- Sales invoices as the collections read them (area 020 owns FaVenta and FaVentaLin; ids in area 030's range).
-- Three invoices: two with payment terms, one without.
INSERT INTO FaVenta (idFaVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idTipEstadoFaVenta, idTipFormaPago, idCnPago, SubTotal, BaseImponible, idTipIva, IvaEuros, Total, idTipDiaPago, idCliBanco) VALUES (3001, 'FV-0001', '05/11/2026', 1, 'Construcciones Lema', 'Construcciones Lema S.L.', 0, 2, 3000, 1000, 1000, 1, 210, 1210, 1, 1)
GO
INSERT INTO FaVenta (idFaVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idTipEstadoFaVenta, idTipFormaPago, idCnPago, SubTotal, BaseImponible, idTipIva, IvaEuros, Total, idTipDiaPago, idCliBanco) VALUES (3002, 'FV-0002', '20/11/2026', 2, 'Ana Torres', 'Ana Torres Gil', 0, 2, 1, 200, 200, 1, 42, 242, 0, 2)
GO
INSERT INTO FaVenta (idFaVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idTipEstadoFaVenta, idTipFormaPago, SubTotal, BaseImponible, idTipIva, IvaEuros, Total, idTipDiaPago) VALUES (3003, 'FV-0003', '01/12/2026', 1, 'Construcciones Lema', 'Construcciones Lema S.L.', 0, 1, 50, 50, 1, 10.5, 60.5, 0)
GO
INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, Orden, idMaterial, DesLinea, Cantidad, PreUni, SubTotal, idTipIva, IVAEuros, Total, idTipEstadoFaVentaLin) VALUES (3001, 3001, 1, 3, 'Llave inglesa', 50, 20, 1000, 1, 210, 1210, 0)
GO
INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, Orden, idCntFacturable, DesLinea, Cantidad, PreUni, SubTotal, idTipIva, IVAEuros, Total, idTipEstadoFaVentaLin) VALUES (3002, 3002, 1, 1, 'Mano de obra', 4, 50, 200, 1, 42, 242, 0)
GO
INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, Orden, idMaterial, DesLinea, Cantidad, PreUni, SubTotal, idTipIva, IVAEuros, Total, idTipEstadoFaVentaLin) VALUES (3003, 3003, 1, 1, 'Tuerca M8', 100, 0.5, 50, 1, 10.5, 60.5, 0)
GO
-- Delivery notes (sales) as the shops' sales screens read them (area 020 owns AlVenta and AlVentaLin too), numbered by the
-- delivery notes' counter AV- (1003), which their record form reads when it opens.
INSERT INTO AlVenta (idAlVenta, NumOficial, Fecha, idCliente, RazonSocial, Total, Hora, idCfgContador) VALUES (3001, 'AV-0001', '14/12/2026', 1, 'Construcciones Lema S.L.', 14.52, '10:15:00', 1003)
GO
INSERT INTO AlVenta (idAlVenta, NumOficial, Fecha, idCliente, RazonSocial, Total, Hora, idCfgContador) VALUES (3002, 'AV-0002', '14/12/2026', 2, 'Ana Torres Gil', 6.05, '12:40:00', 1003)
GO
INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, idMaterial, DesLinea, Cantidad, PreUni, Total, idAlmacen) VALUES (3001, 3001, 3, 'Llave inglesa', 1, 12, 14.52, 1)
GO
INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, idMaterial, DesLinea, Cantidad, PreUni, Total, idAlmacen) VALUES (3002, 3002, 1, 'Tuerca M8', 10, 0.5, 6.05, 2)
GO
-- Purchase invoices as the purchase statistics read them (area 040 owns FaCompra too).
INSERT INTO FaCompra (idFaCompra, NumOficial, Fecha, idProveedor, BaseImponible, Total) VALUES (3001, 'FC-0001', '10/11/2026', 1, 400, 484)
GO
INSERT INTO FaCompra (idFaCompra, NumOficial, Fecha, idProveedor, BaseImponible, Total) VALUES (3002, 'FC-0002', '25/11/2026', 2, 100, 121)
GO
-- The invoices' counter (020's sales invoices counter), which their record form checks when it opens.
UPDATE FaVenta SET idCfgContador = 2001 WHERE idFaVenta BETWEEN 3001 AND 3003
GO
