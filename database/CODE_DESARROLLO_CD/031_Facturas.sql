-- Sales invoices as the collections read them (area 030's copy; area 020 owns FaVenta and FaVentaLin: the two
-- copies are one table each once merged). Three invoices: two with payment terms, one without.
INSERT INTO FaVenta (idFaVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idTipEstadoFaVenta, idTipFormaPago, idCnPago, SubTotal, BaseImponible, idTipIva, IvaEuros, Total, idTipDiaPago, idCliBanco) VALUES (2, 'FV-0002', '20/11/2026', 2, 'Ana Torres', 'Ana Torres Gil', 0, 2, 1, 200, 200, 1, 42, 242, 0, 2)
GO
INSERT INTO FaVenta (idFaVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idTipEstadoFaVenta, idTipFormaPago, SubTotal, BaseImponible, idTipIva, IvaEuros, Total, idTipDiaPago) VALUES (3, 'FV-0003', '01/12/2026', 1, 'Construcciones Lema', 'Construcciones Lema S.L.', 0, 1, 50, 50, 1, 10.5, 60.5, 0)
GO
INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, Orden, idMaterial, DesLinea, Cantidad, PreUni, SubTotal, idTipIva, IVAEuros, Total, idTipEstadoFaVentaLin) VALUES (3, 3, 1, 1, 'Tuerca M8', 100, 0.5, 50, 1, 10.5, 60.5, 0)
GO
-- Purchase invoices as the purchase statistics read them (area 040 owns FaCompra too).
INSERT INTO FaCompra (idFaCompra, NumOficial, Fecha, idProveedor, BaseImponible, Total) VALUES (2, 'FC-0002', '25/11/2026', 2, 100, 121)
GO
