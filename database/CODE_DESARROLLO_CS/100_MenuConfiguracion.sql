-- Configuration and tools (area 100): the entries under the group Configuración (13), the root row of the menu tree
-- that the users and permissions screen (PREAccesosUsuarios) starts from (its groups hang from id 0), and the
-- administrators' permissions on the entries.
INSERT INTO CfgCampo VALUES (0, 'menuhorizontal', 'Menú', '/RECURSOS/IMAGENES/cabecera.png', 0, NULL, 0, 0, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (10000, 'PREAccesosUsuarios.FRMAccesos', 'Usuarios, grupos y permisos', '/RECURSOS/IMAGENES/cabecera.png', 5, 13, 1, 2, 'PREAccesosUsuarios', 3, 0)
GO
INSERT INTO CfgCampo VALUES (10001, 'opCfgContador_T_General', 'Contadores', '/RECURSOS/IMAGENES/cabecera.png', 7, 13, 2, 2, NULL, 1, 0)
GO
INSERT INTO CfgCampo VALUES (10002, 'cfgcontcampo', 'Tablas', '/RECURSOS/IMAGENES/cabecera.png', 4, 10001, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar)
SELECT 1, idCfgCampo, 1, 1, 1, 1, 1, 1 FROM CfgCampo WHERE idCfgCampo BETWEEN 10000 AND 10099
GO
-- Company data (PREEmpresa, an action form of DLLEXTERNAS).
INSERT INTO CfgCampo VALUES (10003, 'PREEmpresa.PREEmpresa', 'Empresa', '/RECURSOS/IMAGENES/cabecera.png', 10, 13, 3, 2, 'PREEmpresa', NULL, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar) VALUES (1, 10003, 1, 1, 1, 1, 1, 1)
GO
-- Report header and footer images (PRECabeceraPieInforme, a record form of DLLEXTERNAS from its stock list) with the
-- reports they go to.
INSERT INTO CfgCampo VALUES (10004, 'opCabeceraPieInforme_T_General', 'Cabecera y pie de informes', '/RECURSOS/IMAGENES/cabecera.png', 5, 13, 4, 2, 'PRECabeceraPieInforme', 1, 0)
GO
INSERT INTO CfgCampo VALUES (10005, 'CabeceraPieInformeInf', 'Informes', '/RECURSOS/IMAGENES/cabecera.png', 4, 10004, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar)
SELECT 1, idCfgCampo, 1, 1, 1, 1, 1, 1 FROM CfgCampo WHERE idCfgCampo IN (10004, 10005)
GO
-- The lookup tables (PREFormTablaTipo) from the menu: the program's own tipos_t_general list entry.
INSERT INTO CfgCampo VALUES (10006, 'optipos_t_general', 'Tablas tipo', '/RECURSOS/IMAGENES/cabecera.png', 2, 13, 5, 2, NULL, NULL, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar) VALUES (1, 10006, 1, 1, 1, 1, 1, 1)
GO
-- Program versions (EvdeLia.VersionProgramas_F_General): the main window's list of a part (type 5) shows the saved
-- query and opens the program's simple record form (idCfgTipoFicha 0); the list class of PREFormTabla is not an
-- advanced grid that the menu can cast, so the stock list of that part stands for it.
INSERT INTO CfgCampo VALUES (10007, 'opVersionProgramas_T_General', 'Versiones de programas', '/RECURSOS/IMAGENES/cabecera.png', 5, 13, 6, 2, 'PREFormTabla', 0, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar) VALUES (1, 10007, 1, 1, 1, 1, 1, 1)
GO
