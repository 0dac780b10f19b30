-- The menu: one group with the screens that the program holds, and the administrators' permissions on them.
INSERT INTO CfgCampo VALUES (1, 'Maestros', 'Maestros', '/RECURSOS/IMAGENES/cabecera.png', 1, 0, 1, 1, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (10, 'opCnPago_T_General', 'Condiciones de pago', '/RECURSOS/IMAGENES/cabecera.png', 5, 1, 1, 2, 'PRECnPago', 1, 0)
GO
INSERT INTO CfgCampo VALUES (11, 'cnpperiodo', 'Periodos', '/RECURSOS/IMAGENES/cabecera.png', 4, 10, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (20, 'opCfgParametro_T_General', 'Parametros', '/RECURSOS/IMAGENES/cabecera.png', 5, 1, 2, 2, 'PREParametros', 0, 0)
GO
INSERT INTO CfgCampo VALUES (30, 'PREEliminacionMasivaArticulos.EA_EliminacionArticulosMasivamente_T_General', 'Baja masiva de articulos', '/RECURSOS/IMAGENES/cabecera.png', 10, 1, 3, 2, 'PREEliminacionMasivaArticulos', NULL, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar)
SELECT 1, idCfgCampo, 1, 1, 1, 1, 1, 1 FROM CfgCampo
GO
