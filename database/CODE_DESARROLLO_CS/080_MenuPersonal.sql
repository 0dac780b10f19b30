-- Area 080 (staff, quality and the accounting exports) on the menu: staff (PREPersonal) with the related tables its
-- record form shows; job positions (PREPuesto), courses (EvdeLia), process monitoring (PRESegProceso), quality records
-- (EvdeLia): courses and records are simple record forms of the program (idCfgTipoFicha 0) under the stock grid of
-- PREFormTablaAdvGrid; the quality staff grid (PreGestionCalidadPersonal) as a plain form of DLLEXTERNAS; internal
-- audits, a list of the program (type 7); improvement actions (PREAccMejora) with their annex and plan; the Golden
-- export (PREEAGolden) under Contabilidad.
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8000, 'opPersonal_T_General', 'Personal', '/RECURSOS/IMAGENES/cabecera.png', 5, 9, 1, 2, 'PREPersonal', 1, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8001, 'peranexo', 'Anexo', '/RECURSOS/IMAGENES/cabecera.png', 4, 8000, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8002, 'percliente', 'Clientes', '/RECURSOS/IMAGENES/cabecera.png', 4, 8000, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8003, 'percontrato', 'Contratos', '/RECURSOS/IMAGENES/cabecera.png', 4, 8000, 3, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8004, 'perbanco', 'Bancos', '/RECURSOS/IMAGENES/cabecera.png', 4, 8000, 4, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8005, 'percontacto', 'Contactos', '/RECURSOS/IMAGENES/cabecera.png', 4, 8000, 5, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8006, 'perdomicilio', 'Domicilios', '/RECURSOS/IMAGENES/cabecera.png', 4, 8000, 6, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8007, 'perexperienciaprofesional', 'Experiencia profesional', '/RECURSOS/IMAGENES/cabecera.png', 4, 8000, 7, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8008, 'performacion', 'Formacion', '/RECURSOS/IMAGENES/cabecera.png', 4, 8000, 8, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8009, 'perincidencia', 'Incidencias', '/RECURSOS/IMAGENES/cabecera.png', 4, 8000, 9, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8010, 'perperfil', 'Puestos de trabajo', '/RECURSOS/IMAGENES/cabecera.png', 4, 8000, 10, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8011, 'pervacaciones', 'Vacaciones', '/RECURSOS/IMAGENES/cabecera.png', 4, 8000, 11, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8012, 'rlpercli', 'Personal Cliente', '/RECURSOS/IMAGENES/cabecera.png', 4, 8000, 12, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8013, 'percriteriorelacionado', 'Criterios', '/RECURSOS/IMAGENES/cabecera.png', 4, 8000, 13, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8014, 'pernominas', 'Nominas', '/RECURSOS/IMAGENES/cabecera.png', 4, 8000, 14, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8015, 'percomision', 'Comisiones', '/RECURSOS/IMAGENES/cabecera.png', 4, 8000, 15, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8020, 'opPuesto_T_General', 'Puestos de trabajo', '/RECURSOS/IMAGENES/cabecera.png', 5, 9, 2, 2, 'PREPuesto', 1, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8021, 'puecaracteristica', 'Caracteristicas', '/RECURSOS/IMAGENES/cabecera.png', 4, 8020, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8022, 'rlpuecur', 'Cursos', '/RECURSOS/IMAGENES/cabecera.png', 4, 8020, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8023, 'opCurso_T_General', 'Cursos', '/RECURSOS/IMAGENES/cabecera.png', 5, 9, 3, 2, 'PREFormTablaAdvGrid', 0, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8024, 'opSegProceso_T_General', 'Seguimiento de procesos', '/RECURSOS/IMAGENES/cabecera.png', 5, 9, 4, 2, 'PRESegProceso', 1, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8025, 'segindicador', 'Indicadores', '/RECURSOS/IMAGENES/cabecera.png', 4, 8024, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8026, 'opContRegCalidad_T_General', 'Registros de calidad', '/RECURSOS/IMAGENES/cabecera.png', 5, 9, 5, 2, 'PREFormTablaAdvGrid', 0, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8027, 'PreGestionCalidadPersonal.CalidadPersonal', 'Personal de calidad', '/RECURSOS/IMAGENES/cabecera.png', 5, 9, 6, 2, 'PreGestionCalidadPersonal', 3, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8028, 'opAuditInt_T_General', 'Auditorias internas', '/RECURSOS/IMAGENES/cabecera.png', 7, 9, 7, 2, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8029, 'opAccMejora_T_General', 'Acciones de mejora', '/RECURSOS/IMAGENES/cabecera.png', 5, 9, 8, 2, 'PREAccMejora', 1, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8030, 'accanexo', 'Anexo', '/RECURSOS/IMAGENES/cabecera.png', 4, 8029, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8031, 'accplanaccionseguimiento', 'Plan y seguimiento', '/RECURSOS/IMAGENES/cabecera.png', 4, 8029, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (8040, 'PREEAGolden.EA_Golden_T_General', 'Exportar a Golden', '/RECURSOS/IMAGENES/cabecera.png', 10, 8, 1, 2, 'PREEAGolden', NULL, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar)
SELECT 1, idCfgCampo, 1, 1, 1, 1, 1, 1 FROM CfgCampo WHERE idCfgCampo BETWEEN 8000 AND 8099
GO
