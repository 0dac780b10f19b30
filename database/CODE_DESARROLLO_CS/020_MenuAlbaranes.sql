-- Sales delivery notes and invoices under Ventas (2): the two lists with the related tables their record forms
-- show, the action forms of DLLEXTERNAS, and the administrators' permissions on them.
INSERT INTO CfgCampo VALUES (2000, 'opAlVenta_T_General', 'Albaranes de venta', '/RECURSOS/IMAGENES/cabecera.png', 5, 2, 1, 2, 'PREAlVenta', 1, 0)
GO
INSERT INTO CfgCampo VALUES (2001, 'alventalin', 'Lineas', '/RECURSOS/IMAGENES/cabecera.png', 4, 2000, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (2002, 'alventatransporte', 'Transporte', '/RECURSOS/IMAGENES/cabecera.png', 4, 2000, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (2003, 'alventaanexo', 'Anexo', '/RECURSOS/IMAGENES/cabecera.png', 4, 2000, 3, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (2010, 'opFaVenta_T_General', 'Facturas de venta', '/RECURSOS/IMAGENES/cabecera.png', 5, 2, 2, 2, 'PREFaVenta', 1, 1)
GO
INSERT INTO CfgCampo VALUES (2011, 'faventalin', 'Lineas', '/RECURSOS/IMAGENES/cabecera.png', 4, 2010, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (2012, 'faventatransporte', 'Transporte', '/RECURSOS/IMAGENES/cabecera.png', 4, 2010, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (2013, 'faventaanexo', 'Anexo', '/RECURSOS/IMAGENES/cabecera.png', 4, 2010, 3, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (2014, 'faventaretencion', 'Retención Garantía', '/RECURSOS/IMAGENES/cabecera.png', 4, 2010, 4, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (2020, 'PREEAAlVenta.EA_AlVenta_T_General', 'Albaranes a facturas', '/RECURSOS/IMAGENES/cabecera.png', 10, 2, 3, 2, 'PREEAAlVenta', NULL, 0)
GO
INSERT INTO CfgCampo VALUES (2021, 'PREActualizarAlVenta.EA_ActualizarAlVenta_T_General', 'Actualizar stock de albaranes', '/RECURSOS/IMAGENES/cabecera.png', 10, 2, 4, 2, 'PREActualizarAlVenta', NULL, 0)
GO
INSERT INTO CfgCampo VALUES (2022, 'PREEAActualizarLineasFactura.EA_ActualizarLineasFactura_T_General', 'Actualizar lineas de facturas', '/RECURSOS/IMAGENES/cabecera.png', 10, 2, 5, 2, 'PREEAActualizarLineasFactura', NULL, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar)
SELECT 1, idCfgCampo, 1, 1, 1, 1, 1, 1 FROM CfgCampo WHERE idCfgCampo BETWEEN 2000 AND 2099
GO
