-- Data database of the action-form tests: the articles that EA_EliminacionArticulosMasivamente_T_General
-- (PREEliminacionMasivaArticulos) lists through its PEA_ procedure and takes out of use (idTipEstadoMaterial 3).
IF EXISTS (SELECT * FROM sysobjects WHERE name='Material') DROP TABLE Material
GO
CREATE TABLE Material (idMaterial INT NOT NULL PRIMARY KEY, Descripcion NVARCHAR(100) NULL, idTipEstadoMaterial INT NULL,
    Venta BIT NULL, Compra BIT NULL, KitVenta BIT NULL, GestionStock BIT NULL, SubProducto BIT NULL)
GO
INSERT INTO Material VALUES (7, 'Tuerca M8', 1, 1, 1, 0, 1, 0)
GO
INSERT INTO Material VALUES (8, 'Tornillo M8', 1, 1, 1, 0, 1, 0)
GO
IF EXISTS (SELECT * FROM sysobjects WHERE name='PEA_EA_EliminacionArticulosMasivamente_T_General') DROP PROCEDURE PEA_EA_EliminacionArticulosMasivamente_T_General
GO
CREATE PROCEDURE PEA_EA_EliminacionArticulosMasivamente_T_General @id INT, @tabla NVARCHAR(50) AS
SELECT CAST(0 AS BIT) AS Seleccion, idMaterial, Descripcion, idTipEstadoMaterial, Venta, Compra, KitVenta, GestionStock, SubProducto
FROM Material ORDER BY idMaterial
GO
