-- Area 030 (customers and collections) on the menu: customers (PRECliente) and catalogues (PRECatalogo) with their
-- related tables, collections (PREGstCobro) and the actions on them, statistics (PREEAEstadisticasVentasCompras), the
-- shops' sales (PREVentasAyer, PREVentasEntreTiendas, EvdeLia), billable concepts (EvdeLia).
-- The invoices-to-collections screen (PREEAFaVenta) reads the id of the invoices' list, opFaVenta_T_General (area 020).
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3000, 'opCliente_T_General', 'Clientes', '/RECURSOS/IMAGENES/cabecera.png', 5, 2, 1, 2, 'PRECliente', 1, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3001, 'clianexo', 'Anexo', '/RECURSOS/IMAGENES/cabecera.png', 4, 3000, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3002, 'clidomicilio', 'Domicilios', '/RECURSOS/IMAGENES/cabecera.png', 4, 3000, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3003, 'clicontacto', 'Contactos', '/RECURSOS/IMAGENES/cabecera.png', 4, 3000, 3, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3004, 'clibanco', 'Bancos', '/RECURSOS/IMAGENES/cabecera.png', 4, 3000, 4, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3005, 'rlpercli', 'Personal Cliente', '/RECURSOS/IMAGENES/cabecera.png', 4, 3000, 5, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3006, 'rlmatcli', 'Precios Material', '/RECURSOS/IMAGENES/cabecera.png', 4, 3000, 6, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3007, 'rlcntcli', 'Conceptos Facturables', '/RECURSOS/IMAGENES/cabecera.png', 4, 3000, 7, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3008, 'cliespecialidad', 'Especialidad', '/RECURSOS/IMAGENES/cabecera.png', 4, 3000, 8, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3009, 'cliidioma', 'Idiomas', '/RECURSOS/IMAGENES/cabecera.png', 4, 3000, 9, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3010, 'rlcatcli', 'Catalogos', '/RECURSOS/IMAGENES/cabecera.png', 4, 3000, 10, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3011, 'norlcatcli', 'Sin catalogo', '/RECURSOS/IMAGENES/cabecera.png', 4, 3000, 11, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3020, 'opGstCobro_T_General', 'Cobros', '/RECURSOS/IMAGENES/cabecera.png', 5, 7, 1, 2, 'PREGstCobro', 0, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3021, 'PREEAFaVenta.EA_FaVenta_T_General', 'Generar Cobros', '/RECURSOS/IMAGENES/cabecera.png', 10, 7, 2, 2, 'PREEAFaVenta', NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3022, 'PREEACobrarCobros.EA_CobrarCobros_T_General', 'Cobrar Cobros', '/RECURSOS/IMAGENES/cabecera.png', 10, 7, 3, 2, 'PREEACobrarCobros', NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3023, 'EA_CUADERNO19_T_General', 'Generar Cuaderno 19', '/RECURSOS/IMAGENES/cabecera.png', 6, 7, 4, 2, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3024, 'PRECuadernillo19.PRERutaC19', 'Ruta Cuaderno 19', '/RECURSOS/IMAGENES/cabecera.png', 5, 7, 5, 2, 'PRECuadernillo19', 3, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3025, 'PREEAEstadisticasVentasCompras.EA_EstadisticasVentasCompras_T_General', 'Estadisticas Ventas y Compras', '/RECURSOS/IMAGENES/cabecera.png', 10, 2, 2, 2, 'PREEAEstadisticasVentasCompras', NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3026, 'PREVentasAyer.VentasAyer', 'Ventas de ayer', '/RECURSOS/IMAGENES/cabecera.png', 10, 2, 3, 2, 'PREVentasAyer', NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3027, 'PREVentasEntreTiendas.PREVentasEntreTiendas', 'Ventas entre tiendas', '/RECURSOS/IMAGENES/cabecera.png', 10, 2, 4, 2, 'PREVentasEntreTiendas', NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3028, 'EA_VentasTiendas_T_General', 'Ventas tiendas', '/RECURSOS/IMAGENES/cabecera.png', 6, 2, 5, 2, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3029, 'opCatalogo_T_General', 'Catalogos', '/RECURSOS/IMAGENES/cabecera.png', 5, 2, 6, 2, 'PRECatalogo', 1, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3030, 'catanexo', 'Estanterias', '/RECURSOS/IMAGENES/cabecera.png', 4, 3029, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3031, 'rlcatcli', 'Clientes con catalogo', '/RECURSOS/IMAGENES/cabecera.png', 4, 3029, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3032, 'norlcatclli', 'Clientes sin catalogo', '/RECURSOS/IMAGENES/cabecera.png', 4, 3029, 3, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (3033, 'opCntFacturable_T_General', 'Conceptos facturables', '/RECURSOS/IMAGENES/cabecera.png', 7, 2, 7, 2, NULL, NULL, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar)
SELECT 1, idCfgCampo, 1, 1, 1, 1, 1, 1 FROM CfgCampo WHERE idCfgCampo BETWEEN 3000 AND 3099
GO
