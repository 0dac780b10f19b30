-- Articles (050): the articles list with its record form's tabs, material types with their families, material
-- characteristics, batch labels, care labels and the new-colour dialog, under the group Articulos (4); the
-- administrators' permissions on them.
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5000, 'opMaterial_T_General', 'Artículos', '/RECURSOS/IMAGENES/cabecera.png', 5, 4, 1, 2, 'PREMaterial', 1, 1)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5001, 'matanexo', 'Anexo', '/RECURSOS/IMAGENES/cabecera.png', 4, 5000, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5002, 'rlmatpro', 'Proveedor', '/RECURSOS/IMAGENES/cabecera.png', 4, 5000, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5003, 'matalmacen', 'Almacén', '/RECURSOS/IMAGENES/cabecera.png', 4, 5000, 3, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5004, 'rlmatcli', 'Cliente', '/RECURSOS/IMAGENES/cabecera.png', 4, 5000, 4, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5005, 'matalternativo', 'Alternativo', '/RECURSOS/IMAGENES/cabecera.png', 4, 5000, 5, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5006, 'matidioma', 'Idioma', '/RECURSOS/IMAGENES/cabecera.png', 4, 5000, 6, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5007, 'matespecificacion', 'Especificaciones', '/RECURSOS/IMAGENES/cabecera.png', 4, 5000, 7, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5008, 'matcaracteristicas', 'Características', '/RECURSOS/IMAGENES/cabecera.png', 4, 5000, 8, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5009, 'matestructura', 'Estructura', '/RECURSOS/IMAGENES/cabecera.png', 4, 5000, 9, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5010, 'mattalcol', 'Talla y Color', '/RECURSOS/IMAGENES/cabecera.png', 4, 5000, 10, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5011, 'matpartida', 'Partidas', '/RECURSOS/IMAGENES/cabecera.png', 4, 5000, 11, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5012, 'matcodrelacional', 'Código Relacional', '/RECURSOS/IMAGENES/cabecera.png', 4, 5000, 12, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5013, 'matetiquetas', 'Etiquetas', '/RECURSOS/IMAGENES/cabecera.png', 4, 5000, 13, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5014, 'rlmatudmedida', 'Uds. de Medida', '/RECURSOS/IMAGENES/cabecera.png', 4, 5000, 14, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5015, 'matudmedidaab', 'Uds. de Medida A/B', '/RECURSOS/IMAGENES/cabecera.png', 4, 5000, 15, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5020, 'opMtrTipo_T_General', 'Tipos de material', '/RECURSOS/IMAGENES/cabecera.png', 5, 4, 2, 2, 'PREMtrTipo', 1, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5021, 'mtrfamilia', 'Familias', '/RECURSOS/IMAGENES/cabecera.png', 4, 5020, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5030, 'opCaracteristicaMaterial_T_General', 'Características de material', '/RECURSOS/IMAGENES/cabecera.png', 7, 4, 3, 2, NULL, 1, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5031, 'carvalor', 'Valores', '/RECURSOS/IMAGENES/cabecera.png', 4, 5030, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5040, 'PREImprimirEtiquetas.EA_ImprimirEtiquetas_T_General', 'Imprimir Etiquetas', '/RECURSOS/IMAGENES/cabecera.png', 10, 4, 4, 2, 'PREImprimirEtiquetas', NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5050, 'PREEAImprimirTirillas.EA_ImprimirTirillas_T_General', 'Etiquetas de composición', '/RECURSOS/IMAGENES/cabecera.png', 10, 4, 5, 2, 'PREEAImprimirTirillas', NULL, 0)
GO
INSERT INTO CfgCampo (idCfgCampo, NombreInterno, NombreExterno, Icono, idCfgTipoCampo, idCfgCampoPadre, Orden, Nivel, NombreEnsamblado, idCfgTipoFicha, CargaTabla) VALUES (5060, 'PREEAColor.frmColor', 'Nuevo color o tono', '/RECURSOS/IMAGENES/cabecera.png', 5, 4, 6, 2, 'PREEAColor', 3, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar)
SELECT 1, idCfgCampo, 1, 1, 1, 1, 1, 1 FROM CfgCampo WHERE idCfgCampo BETWEEN 5000 AND 5099
GO
