-- Area 060 (stock) on the menu: movement history (PREEAHistoricoMovimientosMaterial), regularisation (PRERglStock),
-- stock in all shops (PREConsultaStock), transfer between the internal warehouses (PREEATraspasoAlmacenesInternos) and
-- between shops (PEATraspasoAlmacen2Direcciones): action forms of DLLEXTERNAS; central to shop and the mass sale-price
-- update (EvdeLia); the price update of one material (PREEAActualizacionPVBTarPVEC), the price list management
-- (PREEATarifas), the reception of shipments (PRERecepcionarEnvioInterno).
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
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6010, 'opTarifa_T_General', 'Tarifas', '/RECURSOS/IMAGENES/cabecera.png', 7, 5, 11, 2, NULL, 0, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6011, 'tarlineas', 'Líneas', '/RECURSOS/IMAGENES/cabecera.png', 4, 6010, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6012, 'tarclientes', 'Clientes', '/RECURSOS/IMAGENES/cabecera.png', 4, 6010, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6013, 'tarprygestion', 'Obras / Proyectos', '/RECURSOS/IMAGENES/cabecera.png', 4, 6010, 3, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6014, 'opPedInterno_T_General', 'Pedidos internos', '/RECURSOS/IMAGENES/cabecera.png', 5, 5, 12, 2, 'PREPedInterno', 1, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6015, 'pedinternolinea', 'Líneas', '/RECURSOS/IMAGENES/cabecera.png', 4, 6014, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6016, 'opEnvioInterno_T_General', 'Envios internos', '/RECURSOS/IMAGENES/cabecera.png', 5, 5, 13, 2, 'PREEnvioInterno', 1, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6017, 'enviointernolinea', 'Líneas', '/RECURSOS/IMAGENES/cabecera.png', 4, 6016, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6018, 'PRERecibirPedidoInterno.EA_RecibirPedidosInternos_T_General', 'Recibir pedidos internos', '/RECURSOS/IMAGENES/cabecera.png', 10, 5, 14, 2, 'PRERecibirPedidoInterno', NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6019, 'PRERecibirPedidosInternos.PRERecibirPedidosInternos', 'Recibir pedidos de las tiendas', '/RECURSOS/IMAGENES/cabecera.png', 10, 5, 15, 2, 'PRERecibirPedidosInternos', NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (6020, 'EA_Tarifa_T_General', 'Generar tarifas', '/RECURSOS/IMAGENES/cabecera.png', 6, 5, 16, 2, NULL, NULL, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar)
SELECT 1, idCfgCampo, 1, 1, 1, 1, 1, 1 FROM CfgCampo WHERE idCfgCampo BETWEEN 6000 AND 6099
GO
