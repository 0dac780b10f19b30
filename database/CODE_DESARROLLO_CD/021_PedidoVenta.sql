-- What the delivery notes' chain reads of the sales orders: the order lines a note line comes from, and their states.
-- One order of the client 2001 served by the note AV00002 (its line 3).
INSERT INTO PedVenta (idPedVenta, NumOficial, Fecha, idCliente, idTipEstadoPedVenta) VALUES (2000, 'PV02000', '2026-11-28', 2001, 2)
GO
INSERT INTO PedVentaLinea (idPedVentaLinea, idPedVenta, idMaterial, DesLinea, Cantidad, CantServida, CantPteServir, idTipEstadoPedVentaLinea, idPreLinea) VALUES (2000, 2000, 3, 'Llave inglesa', 2, 2, 0, 1, -1)
GO
-- The quote lines an order line comes from (none for this order: -1).
