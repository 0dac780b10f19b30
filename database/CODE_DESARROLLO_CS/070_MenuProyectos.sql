-- Area 070 (projects, service, loans, treasury, fixed assets) on the menu: projects (PREPryGestion) with the related
-- tables its record form shows; other expenses (PREOtrosGastos), the VAT forecasts (PREPrevIva, PrevIva), the treasury
-- forecast (PREPrevTesoreria), the internal hourly cost (EvdeLia), fixed assets
-- (PREInmovilizado) with their related tables, loans (EvdeLia), work reports (PREPartesTrabajo2).
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7000, 'opPryGestion_T_General', 'Proyectos', '/RECURSOS/IMAGENES/cabecera.png', 5, 6, 1, 2, 'PREPryGestion', 1, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7001, 'rlprycli', 'Clientes', '/RECURSOS/IMAGENES/cabecera.png', 4, 7000, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7002, 'rlpryper', 'Personal', '/RECURSOS/IMAGENES/cabecera.png', 4, 7000, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7003, 'rlprypro', 'Proveedores', '/RECURSOS/IMAGENES/cabecera.png', 4, 7000, 3, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7004, 'prycontratomantenimiento', 'Contrato Mantenimiento', '/RECURSOS/IMAGENES/cabecera.png', 4, 7000, 4, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7005, 'pryfacturaemitida', 'Facturas Emitidas', '/RECURSOS/IMAGENES/cabecera.png', 4, 7000, 5, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7006, 'pryfacturarecibida', 'Facturas Recibidas', '/RECURSOS/IMAGENES/cabecera.png', 4, 7000, 6, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7007, 'prygestioncobro', 'Gestión Cobro', '/RECURSOS/IMAGENES/cabecera.png', 4, 7000, 7, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7008, 'pryanalisis', 'Análisis', '/RECURSOS/IMAGENES/cabecera.png', 4, 7000, 8, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7009, 'pryhistobloqueo', 'Histórico Bloqueo', '/RECURSOS/IMAGENES/cabecera.png', 4, 7000, 9, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7010, 'prydepuracion', 'Depuración', '/RECURSOS/IMAGENES/cabecera.png', 4, 7000, 10, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7011, 'prypersonal', 'Personal Proyecto', '/RECURSOS/IMAGENES/cabecera.png', 4, 7000, 11, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7012, 'prypartestrabajo', 'Partes de Trabajo', '/RECURSOS/IMAGENES/cabecera.png', 4, 7000, 12, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7020, 'PREOtrosGastos.EA_OtrosGastos_T_General', 'Otros Gastos', '/RECURSOS/IMAGENES/cabecera.png', 10, 7, 10, 2, 'PREOtrosGastos', NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7021, 'PREPrevIva.EA_PrevIva_T_General', 'Previsión IVA', '/RECURSOS/IMAGENES/cabecera.png', 5, 7, 11, 2, 'PREPrevIva', 3, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7022, 'PrevIva.PrevIva', 'Previsión IVA (anterior)', '/RECURSOS/IMAGENES/cabecera.png', 5, 7, 12, 2, 'PrevIva', 3, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7023, 'PREPrevTesoreria.EA_PrevTesoreria_T_General', 'Previsión Tesorería', '/RECURSOS/IMAGENES/cabecera.png', 10, 7, 13, 2, 'PREPrevTesoreria', NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7024, 'EA_CosteHoraInterno_T_General', 'Coste hora interno', '/RECURSOS/IMAGENES/cabecera.png', 6, 7, 14, 2, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7030, 'opInmovilizado_T_General', 'Inmovilizado', '/RECURSOS/IMAGENES/cabecera.png', 5, 7, 15, 2, 'PREInmovilizado', 1, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7031, 'inmanexo', 'Compra', '/RECURSOS/IMAGENES/cabecera.png', 4, 7030, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7032, 'inmgarantia', 'Garantía', '/RECURSOS/IMAGENES/cabecera.png', 4, 7030, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7033, 'inmcontrolaveria', 'Averías', '/RECURSOS/IMAGENES/cabecera.png', 4, 7030, 3, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7034, 'inmmantenimiento', 'Planificación mantenimiento', '/RECURSOS/IMAGENES/cabecera.png', 4, 7030, 4, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7035, 'inmrealmantenimiento', 'Mantenimiento realizado', '/RECURSOS/IMAGENES/cabecera.png', 4, 7030, 5, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7040, 'opPrestamo_T_General', 'Préstamos', '/RECURSOS/IMAGENES/cabecera.png', 7, 6, 2, 2, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7041, 'prsanexo', 'Anexo', '/RECURSOS/IMAGENES/cabecera.png', 4, 7040, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7042, 'prslinea', 'Líneas', '/RECURSOS/IMAGENES/cabecera.png', 4, 7040, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7043, 'prsseguimiento', 'Seguimiento', '/RECURSOS/IMAGENES/cabecera.png', 4, 7040, 3, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7050, 'PREPartesTrabajo2.PREPartesTrabajo2', 'Partes de trabajo', '/RECURSOS/IMAGENES/cabecera.png', 5, 6, 3, 2, 'PREPartesTrabajo2', 3, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7060, 'opOrdenTrabajo_T_General', 'Órdenes de trabajo', '/RECURSOS/IMAGENES/cabecera.png', 5, 6, 4, 2, 'PREOrdenTrabajo', 1, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7061, 'ordentrabajoanexo', 'Anexo', '/RECURSOS/IMAGENES/cabecera.png', 4, 7060, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7062, 'ordentrabajolin', 'Líneas', '/RECURSOS/IMAGENES/cabecera.png', 4, 7060, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7063, 'PRECrearOrdenTrabajo.frmCrearOrdenTrabajo', 'Orden de trabajo rápida', '/RECURSOS/IMAGENES/cabecera.png', 5, 6, 5, 2, 'PRECrearOrdenTrabajo', 3, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7064, 'PREEAOrdenTrabajoAlbaran.EA_OrdenTrabajoAlbaran_T_General', 'Órdenes de trabajo a albaranes', '/RECURSOS/IMAGENES/cabecera.png', 10, 6, 6, 2, 'PREEAOrdenTrabajoAlbaran', NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (7044, 'PREDevolucion.EA_Devolucion_T_General', 'Devoluciones de préstamos', '/RECURSOS/IMAGENES/cabecera.png', 10, 6, 7, 2, 'PREDevolucion', NULL, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar)
SELECT 1, idCfgCampo, 1, 1, 1, 1, 1, 1 FROM CfgCampo WHERE idCfgCampo BETWEEN 7000 AND 7099
GO
