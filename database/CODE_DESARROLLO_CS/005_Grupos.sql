-- The menu's groups, one per area (shared/GUIDE.md); each area's script adds its entries under its group, with the
-- ids of its number (010: 1000-1099, 020: 2000-2099, ... 110: 11000-11099) and the administrators' permissions.
INSERT INTO CfgCampo VALUES (2, 'Ventas', 'Ventas', '/RECURSOS/IMAGENES/cabecera.png', 1, 0, 2, 1, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (3, 'Compras', 'Compras', '/RECURSOS/IMAGENES/cabecera.png', 1, 0, 3, 1, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (4, 'Articulos', 'Artículos', '/RECURSOS/IMAGENES/cabecera.png', 1, 0, 4, 1, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (5, 'Stock', 'Stock', '/RECURSOS/IMAGENES/cabecera.png', 1, 0, 5, 1, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (6, 'Proyectos', 'Proyectos', '/RECURSOS/IMAGENES/cabecera.png', 1, 0, 6, 1, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (7, 'Tesoreria', 'Tesorería', '/RECURSOS/IMAGENES/cabecera.png', 1, 0, 7, 1, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (8, 'Contabilidad', 'Contabilidad', '/RECURSOS/IMAGENES/cabecera.png', 1, 0, 8, 1, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9, 'Personal', 'Personal', '/RECURSOS/IMAGENES/cabecera.png', 1, 0, 9, 1, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (12, 'Residencia', 'Residencia', '/RECURSOS/IMAGENES/cabecera.png', 1, 0, 10, 1, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (13, 'Configuracion', 'Configuración', '/RECURSOS/IMAGENES/cabecera.png', 1, 0, 11, 1, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (14, 'TPV', 'TPV', '/RECURSOS/IMAGENES/cabecera.png', 1, 0, 12, 1, NULL, NULL, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar)
SELECT 1, idCfgCampo, 1, 1, 1, 1, 1, 1 FROM CfgCampo WHERE idCfgCampo IN (2, 3, 4, 5, 6, 7, 8, 9, 12, 13, 14)
GO
