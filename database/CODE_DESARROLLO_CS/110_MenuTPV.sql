-- The point of sale on the menu, under TPV (14): the main window's own list entry (type 2), which it opens as the
-- POS (alventa_f_tpv, PRETPV.AlVenta_F_TPV); under it, the row by whose NombreInterno the POS's load finds
-- its counters; the administrators' permissions on them.
INSERT INTO CfgCampo VALUES (11001, 'opAlVenta_F_TPV', 'Punto de venta', '/RECURSOS/IMAGENES/cabecera.png', 2, 14, 1, 2, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (11000, 'PRETPV.AlVenta_F_TPV', 'Punto de venta', '/RECURSOS/IMAGENES/cabecera.png', 4, 11001, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar)
SELECT 1, idCfgCampo, 1, 1, 1, 1, 1, 1 FROM CfgCampo WHERE idCfgCampo BETWEEN 11000 AND 11099
GO
