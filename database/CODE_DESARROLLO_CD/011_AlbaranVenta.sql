-- Sales delivery notes as the orders to delivery notes action (PREEAPedVenta.EA_PedVenta_T_General, through
-- NEGPrilaLin.Ventas) writes them: header, lines, annex, the lines' serial numbers, and the stock movements' history;
-- the delivery notes' counter, the action's grid (PEA_) and the list's saved query. The area of delivery notes and
-- invoices (020) holds the record form's column order; this is what the orders' generation needs.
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
-- The delivery note line's order-line button (PREAlVenta, @opcional 0, @caso alventalin): the order lines still to be
-- served, with their order and client; the line's id goes to txtalventalin_15.
CREATE PROCEDURE PBuscar_pedventalinea @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT PedVentaLinea.idPedVentaLinea, PedVenta.NumOficial, PedVenta.RazonSocial, PedVentaLinea.DesLinea, PedVentaLinea.Cantidad,
    PedVentaLinea.CantPteServir, PedVentaLinea.PreUni
FROM PedVentaLinea INNER JOIN PedVenta ON PedVentaLinea.idPedVenta = PedVenta.idPedVenta
WHERE PedVentaLinea.CantPteServir > 0
ORDER BY PedVenta.idPedVenta, PedVentaLinea.Orden
GO
INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Longitud, Inicio, Activo, idTipContador) VALUES (1003, 'Albaranes de venta', 'AV-', '', 4, 1, 1, 1)
GO
INSERT INTO CfgContCampo (idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido) VALUES (1003, 1003, 1040, 'NumOficial', 1)
GO
