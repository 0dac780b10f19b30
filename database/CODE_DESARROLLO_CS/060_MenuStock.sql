-- Area 060 (stock) on the menu: movement history (007), regularisation (111), stock in all shops (062), transfer
-- between the internal warehouses (033) and between shops (055): action forms of DLLEXTERNAS; central to shop and
-- the mass sale-price update (001); the price update of one material (081),
-- the price list management (089), the reception of shipments (045).
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6000, 'PREEAHistoricoMovimientosMaterial.EA_HistoricoMovimientosMaterial_T_General', 'Historico de movimientos', '/RECURSOS/IMAGENES/cabecera.png', 10, 5, 1, 2, 'PREEAHistoricoMovimientosMaterial', NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6001, 'PRERglStock.EA_RglStock_T_General', 'Regularizacion de stock', '/RECURSOS/IMAGENES/cabecera.png', 10, 5, 2, 2, 'PRERglStock', NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6002, 'PREConsultaStock.EA_ConsultaStock_T_General', 'Stock en tiendas', '/RECURSOS/IMAGENES/cabecera.png', 10, 5, 3, 2, 'PREConsultaStock', NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6003, 'PREEATraspasoAlmacenesInternos.EA_TraspasoAlmacenesInternos_T_General', 'Traspaso entre almacenes', '/RECURSOS/IMAGENES/cabecera.png', 10, 5, 4, 2, 'PREEATraspasoAlmacenesInternos', NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6004, 'PEATraspasoAlmacen2Direcciones.EA_TraspasoAlmacen2Direcciones_T_General', 'Traspaso entre tiendas', '/RECURSOS/IMAGENES/cabecera.png', 10, 5, 5, 2, 'PEATraspasoAlmacen2Direcciones', NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6005, 'EA_TraspasoAlmacen_T_General', 'Traspaso central a tienda', '/RECURSOS/IMAGENES/cabecera.png', 6, 5, 6, 2, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6006, 'EA_ActualizacionMasivaPrecios_T_General', 'Actualizar precios de venta', '/RECURSOS/IMAGENES/cabecera.png', 6, 5, 7, 2, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6007, 'PREEAActualizacionPVBTarPVEC.EA_ActualizacionPVBTarPVEC_T_General', 'Cambiar precios de un material', '/RECURSOS/IMAGENES/cabecera.png', 10, 5, 8, 2, 'PREEAActualizacionPVBTarPVEC', NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6008, 'PREEATarifas.EA_Tarifas_T_General', 'Gestionar tarifas', '/RECURSOS/IMAGENES/cabecera.png', 10, 5, 9, 2, 'PREEATarifas', NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6009, 'PRERecepcionarEnvioInterno.EA_RecepcionarEnviosInternos_T_General', 'Recepcionar envios', '/RECURSOS/IMAGENES/cabecera.png', 10, 5, 10, 2, 'PRERecepcionarEnvioInterno', NULL, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar)
SELECT 1, idCfgCampo, 1, 1, 1, 1, 1, 1 FROM CfgCampo WHERE idCfgCampo BETWEEN 6000 AND 6099
GO
