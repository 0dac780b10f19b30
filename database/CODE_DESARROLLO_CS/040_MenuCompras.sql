-- The purchases' menu entries (group Compras, 3): suppliers, purchase orders, goods receipts, purchase invoices and
-- payments with the related tables their record forms show (type 4), and the administrators' permissions on them.
INSERT INTO CfgCampo VALUES (4000, 'opProveedor_T_General', 'Proveedores', '/RECURSOS/IMAGENES/cabecera.png', 5, 3, 1, 2, 'PREProveedor', 1, 0)
GO
INSERT INTO CfgCampo VALUES (4001, 'proanexo', 'Anexo', '/RECURSOS/IMAGENES/cabecera.png', 4, 4000, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4002, 'prodomicilio', 'Domicilios', '/RECURSOS/IMAGENES/cabecera.png', 4, 4000, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4003, 'procontacto', 'Contactos', '/RECURSOS/IMAGENES/cabecera.png', 4, 4000, 3, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4004, 'probanco', 'Bancos', '/RECURSOS/IMAGENES/cabecera.png', 4, 4000, 4, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4005, 'proidioma', 'Idiomas', '/RECURSOS/IMAGENES/cabecera.png', 4, 4000, 5, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4006, 'rlmatpro', 'Materiales', '/RECURSOS/IMAGENES/cabecera.png', 4, 4000, 6, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4007, 'prodescuento', 'Descuentos', '/RECURSOS/IMAGENES/cabecera.png', 4, 4000, 7, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4008, 'procriteriorelacionado', 'Criterios relacionados', '/RECURSOS/IMAGENES/cabecera.png', 4, 4000, 8, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4009, 'proevaluacionproveedor', 'Evaluaciones', '/RECURSOS/IMAGENES/cabecera.png', 4, 4000, 9, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4010, 'opPedCompra_T_General', 'Pedidos de compra', '/RECURSOS/IMAGENES/cabecera.png', 7, 3, 2, 2, 'PREPedCompra', NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4011, 'pedcompralinea', 'Lineas', '/RECURSOS/IMAGENES/cabecera.png', 4, 4010, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4012, 'pedcompratransporte', 'Transporte', '/RECURSOS/IMAGENES/cabecera.png', 4, 4010, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4013, 'pedcompraanexo', 'Anexo', '/RECURSOS/IMAGENES/cabecera.png', 4, 4010, 3, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4020, 'opAlCompraCab_T_General', 'Albaranes de compra', '/RECURSOS/IMAGENES/cabecera.png', 7, 3, 3, 2, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4021, 'alcompralin', 'Lineas', '/RECURSOS/IMAGENES/cabecera.png', 4, 4020, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4022, 'alcompratransporte', 'Transporte', '/RECURSOS/IMAGENES/cabecera.png', 4, 4020, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4023, 'alcompraanexo', 'Anexo', '/RECURSOS/IMAGENES/cabecera.png', 4, 4020, 3, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4030, 'opFaCompra_T_General', 'Facturas de compra', '/RECURSOS/IMAGENES/cabecera.png', 5, 3, 4, 2, 'PREFaCompra', 2, 1)
GO
INSERT INTO CfgCampo VALUES (4031, 'facompralin', 'Lineas', '/RECURSOS/IMAGENES/cabecera.png', 4, 4030, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4032, 'facompratransporte', 'Transporte', '/RECURSOS/IMAGENES/cabecera.png', 4, 4030, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4033, 'facompraanexo', 'Anexo', '/RECURSOS/IMAGENES/cabecera.png', 4, 4030, 3, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4040, 'opGstPago_T_General', 'Pagos', '/RECURSOS/IMAGENES/cabecera.png', 5, 3, 5, 2, 'PREGstPago', 0, 0)
GO
INSERT INTO CfgCampo VALUES (4050, 'PREEAPedCompra.EA_PedCompra_T_General', 'Pedidos a albaranes', '/RECURSOS/IMAGENES/cabecera.png', 10, 3, 6, 2, 'PREEAPedCompra', NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4051, 'PREEAAlCompraCab.EA_AlCompraCab_T_General', 'Albaranes a facturas', '/RECURSOS/IMAGENES/cabecera.png', 10, 3, 7, 2, 'PREEAAlCompraCab', NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4052, 'PREControlStockSeguridad.EA_ControlStockSeguridad_T_General', 'Stock de seguridad', '/RECURSOS/IMAGENES/cabecera.png', 10, 3, 8, 2, 'PREControlStockSeguridad', NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4053, 'PREDesgloseAlbaran.EA_DesgloseAlbaran_T_General', 'Desglose de albaranes por proyecto', '/RECURSOS/IMAGENES/cabecera.png', 10, 3, 9, 2, 'PREDesgloseAlbaran', NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4054, 'PREPeticionOferta.EA_PeticionOf_T_General', 'Ofertas de proveedores a pedidos', '/RECURSOS/IMAGENES/cabecera.png', 10, 3, 10, 2, 'PREPeticionOferta', NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4060, 'opPetOferta_T_General', 'Peticiones de oferta', '/RECURSOS/IMAGENES/cabecera.png', 5, 3, 11, 2, 'PREPetOferta', 1, 1)
GO
INSERT INTO CfgCampo VALUES (4061, 'petofertalin', 'Lineas', '/RECURSOS/IMAGENES/cabecera.png', 4, 4060, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4062, 'petofertaanexo', 'Anexo', '/RECURSOS/IMAGENES/cabecera.png', 4, 4060, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4070, 'opPeticionOf_T_General', 'Peticiones a proveedores', '/RECURSOS/IMAGENES/cabecera.png', 5, 3, 12, 2, 'PREPeticionOF', 1, 0)
GO
INSERT INTO CfgCampo VALUES (4071, 'peticionoflin', 'Lineas', '/RECURSOS/IMAGENES/cabecera.png', 4, 4070, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar)
SELECT 1, idCfgCampo, 1, 1, 1, 1, 1, 1 FROM CfgCampo WHERE idCfgCampo BETWEEN 4000 AND 4099
GO
