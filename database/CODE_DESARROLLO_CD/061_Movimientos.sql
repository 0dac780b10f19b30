-- Stock movement history (area 060; sales and purchases write it too): one HisMovMat per movement (a
-- regularisation, a delivery note) with a HisMovMatLinea per material and warehouse; the regularisation types.
CREATE TABLE TipRegulacion (
    idTipRegulacion INT NOT NULL PRIMARY KEY,
    DesTipRegulacion NVARCHAR(100) NULL
)
GO
INSERT INTO TipRegulacion (idTipRegulacion, DesTipRegulacion) VALUES (0, '')
GO
INSERT INTO TipRegulacion (idTipRegulacion, DesTipRegulacion) VALUES (1, 'Inventario')
GO
INSERT INTO TipRegulacion (idTipRegulacion, DesTipRegulacion) VALUES (2, 'Rotura')
GO
INSERT INTO HisMovMat (idHisMovMat, Fecha, Hora, idTipRegulacion, idAlVenta, idAlCompra, idPersonal, Observaciones) VALUES (6000, '01/12/2026', '10:00:00', 1, -1, -1, 1, 'Inventario de diciembre')
GO
INSERT INTO HisMovMatLinea (idHisMovMatLinea, idHisMovMat, idMaterial, idAlmacen, StockAnterior, StockActual, CantidadDesviacion, Observaciones) VALUES (6000, 6000, 1, 1, 48, 50, 2, 'Recuento')
GO
INSERT INTO HisMovMatLinea (idHisMovMatLinea, idHisMovMat, idMaterial, idAlmacen, StockAnterior, StockActual, CantidadDesviacion, Observaciones) VALUES (6001, 6000, 3, 1, 5, 4, -1, 'Una rota')
GO
