-- The sales delivery notes' list (its record form is 076 AlVenta_F_General), which the orders to delivery notes
-- action names as the destination of what it generates; the area of delivery notes (020) holds the rest.
INSERT INTO CfgCampo VALUES (1040, 'opAlVenta_T_General', 'Albaranes de venta', '/RECURSOS/IMAGENES/cabecera.png', 5, 2, 5, 2, 'PREAlVenta', 2, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar) VALUES (1, 1040, 1, 1, 1, 1, 1, 1)
GO
