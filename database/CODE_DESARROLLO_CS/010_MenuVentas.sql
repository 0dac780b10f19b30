-- The sales entries under the group Ventas (2): quotes (PREPresupuesto) and sales orders (PREPedVenta), lists of their
-- parts with financial record forms and the related tables these show; the action forms orders to delivery notes
-- (PREEAPedVenta) and sales orders to purchase orders (PREPedVentaCompra); and the administrators' permissions on them.
INSERT INTO CfgCampo VALUES (1000, 'opPresupuesto_T_General', 'Presupuestos', '/RECURSOS/IMAGENES/cabecera.png', 5, 2, 1, 2, 'PREPresupuesto', 2, 1)
GO
INSERT INTO CfgCampo VALUES (1001, 'prelinea', 'Lineas', '/RECURSOS/IMAGENES/cabecera.png', 4, 1000, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (1002, 'pretransporte', 'Transporte', '/RECURSOS/IMAGENES/cabecera.png', 4, 1000, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (1003, 'prepersonal', 'Personal', '/RECURSOS/IMAGENES/cabecera.png', 4, 1000, 3, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (1004, 'preanexo', 'Anexo', '/RECURSOS/IMAGENES/cabecera.png', 4, 1000, 4, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (1010, 'opPedVenta_T_General', 'Pedidos de venta', '/RECURSOS/IMAGENES/cabecera.png', 5, 2, 2, 2, 'PREPedVenta', 2, 1)
GO
INSERT INTO CfgCampo VALUES (1011, 'pedventalinea', 'Lineas', '/RECURSOS/IMAGENES/cabecera.png', 4, 1010, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (1012, 'pedventatransporte', 'Transporte', '/RECURSOS/IMAGENES/cabecera.png', 4, 1010, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (1013, 'pedventaanexo', 'Anexo', '/RECURSOS/IMAGENES/cabecera.png', 4, 1010, 3, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (1020, 'PREEAPedVenta.EA_PedVenta_T_General', 'Generar Albaranes', '/RECURSOS/IMAGENES/cabecera.png', 10, 2, 3, 2, 'PREEAPedVenta', NULL, 0)
GO
INSERT INTO CfgCampo VALUES (1030, 'PREPedVentaCompra.EA_PedVentaCompra_T_General', 'Generar Pedidos Compra', '/RECURSOS/IMAGENES/cabecera.png', 10, 2, 4, 2, 'PREPedVentaCompra', NULL, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar)
SELECT 1, idCfgCampo, 1, 1, 1, 1, 1, 1 FROM CfgCampo WHERE idCfgCampo BETWEEN 1000 AND 1099
GO
