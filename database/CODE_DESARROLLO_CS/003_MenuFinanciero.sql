-- The menu entry of the financial record form (offers received, PREOftRecibida) with its lines tab, and the
-- administrators' permissions on them.
INSERT INTO CfgCampo VALUES (40, 'opOftRecibida_T_General', 'Ofertas recibidas', '/RECURSOS/IMAGENES/cabecera.png', 5, 1, 4, 2, 'PREOftRecibida', 2, 0)
GO
INSERT INTO CfgCampo VALUES (41, 'oftlinea', 'Lineas', '/RECURSOS/IMAGENES/cabecera.png', 4, 40, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar)
SELECT 1, idCfgCampo, 1, 1, 1, 1, 1, 1 FROM CfgCampo WHERE idCfgCampo IN (40, 41)
GO
