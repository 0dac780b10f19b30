-- Delivery notes (albaranes de venta) that the point of sale writes: the columns in the order of PRETPV's AlVenta.vb
-- and AlVentaLin.vb typed parameter lists.
INSERT INTO AlVenta (idAlVenta, NumOficial, Fecha, FecFin, idCliente, Nombre, RazonSocial, SubTotal, BaseImponible, idTipIva, IvaEuros, Total, idCfgContador, Hora) VALUES (11000, 'TPV-00001', '01/12/2026', '01/12/2026', 2, 'Ana Torres', 'Ana Torres Gil', 12, 12, 1, 2.52, 14.52, 11000, '10:00')
GO
INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, idMaterial, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, Total, idAlmacen) VALUES (11000, 11000, 3, 'Llave inglesa', 1, 14.52, 14.52, 0, 0, 14.52, 1)
GO
