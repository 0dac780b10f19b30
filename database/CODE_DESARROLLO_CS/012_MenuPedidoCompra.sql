-- The purchase orders' list (its record form is 087's), which the sales orders to purchase orders action names as
-- the destination of what it generates; the area of purchases (040) holds the rest.
INSERT INTO CfgCampo VALUES (1050, 'opPedCompra_T_General', 'Pedidos de compra', '/RECURSOS/IMAGENES/cabecera.png', 5, 3, 50, 2, 'PREEAPedCompra', 2, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar) VALUES (1, 1050, 1, 1, 1, 1, 1, 1)
GO
