-- Purchase orders as the sales orders to purchase orders action (PREPedVentaCompra.EA_PedVentaCompra_T_General, through
-- NEGPrilaLin.PedidoVentaCompra) writes them: header, lines, annex and the link to the sales order lines; the
-- supplier's VAT, payment terms and form; the purchase orders' counter and the action's grid (PEA_). The area of
-- purchases (040) holds the record form's column order; this is what the generation from sales orders needs.
-- The annex in the order its record form's Anexo page binds it (EvdeLia.PedCompra_F_General, pedcompraanexo_<n>).
CREATE TABLE PedCompraAnexo (
    idPedCompraAnexo INT NOT NULL PRIMARY KEY,
    idPedCompra INT NULL REFERENCES PedCompra (idPedCompra) ON DELETE CASCADE,
    idTipFirmReal INT NULL,
    idTipFirmRev INT NULL,
    idTipFirmAut INT NULL,
    Observaciones NVARCHAR(1000) NULL,
    PersonalAtendio NVARCHAR(100) NULL
)
GO
-- The sales order lines not yet ordered to a supplier.
CREATE PROCEDURE PEA_EA_PedVentaCompra_T_General AS
SELECT CAST(0 AS BIT) AS Seleccion, PedVenta.idPedVenta, PedVentaLinea.idPedVentaLinea, PedVenta.NumOficial, PedVenta.RazonSocial,
    PedVentaLinea.idMaterial, PedVentaLinea.DesLinea, PedVentaLinea.Cantidad, PedVentaLinea.PreUni
FROM PedVentaLinea INNER JOIN PedVenta ON PedVentaLinea.idPedVenta = PedVenta.idPedVenta
WHERE ISNULL(PedVentaLinea.GeneradoCompra, 0) = 0 AND PedVentaLinea.idMaterial > 0
ORDER BY PedVenta.idPedVenta, PedVentaLinea.Orden
GO
INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Longitud, Inicio, Activo, idTipContador) VALUES (1004, 'Pedidos de compra', 'PC-', '', 4, 1, 1, 1)
GO
INSERT INTO CfgContCampo (idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido) VALUES (1004, 1004, 4010, 'NumOficial', 1)
GO
INSERT INTO RlMatPro (idRlMatPro, idProveedor, idMaterial, Precio, Descuento) VALUES (1, 1, 3, 6.5, 0)
GO
UPDATE ProAnexo SET idTipIva = 1, idCnPago = 2, idTipFormaPago = 1 WHERE idProveedor = 1
GO
UPDATE Proveedor SET idTipProveedor = 1
GO
