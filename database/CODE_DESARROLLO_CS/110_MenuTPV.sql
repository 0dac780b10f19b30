-- The point of sale on the menu, under TPV (14): a plain form of DLLEXTERNAS (type 5, idCfgTipoFicha 3) whose load
-- finds its own entry by this NombreInterno; the administrators' permissions on it.
INSERT INTO CfgCampo VALUES (11000, 'PRETPV.AlVenta_F_TPV', 'Punto de venta', '/RECURSOS/IMAGENES/cabecera.png', 5, 14, 1, 2, 'PRETPV', 3, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar)
SELECT 1, idCfgCampo, 1, 1, 1, 1, 1, 1 FROM CfgCampo WHERE idCfgCampo BETWEEN 11000 AND 11099
GO
