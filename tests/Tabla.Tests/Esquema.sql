-- Data database of the list, action and search tests: a list with two saved queries, the
-- material prices that the action form updates, and the search procedure of materials.
IF EXISTS (SELECT * FROM sysobjects WHERE name='Consulta') DROP TABLE Consulta
GO
CREATE TABLE Consulta (idConsulta INT NOT NULL PRIMARY KEY, idUsuario INT NULL, NombreForm NVARCHAR(200) NULL, NombreConsulta NVARCHAR(200) NULL, Predefinida BIT NULL)
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (1, 1, 'Proveedor_T_General', 'Todos', 1)
GO
IF EXISTS (SELECT * FROM sysobjects WHERE name='Proveedor') DROP TABLE Proveedor
GO
CREATE TABLE Proveedor (idProveedor INT NOT NULL PRIMARY KEY, RazonSocial NVARCHAR(100) NULL, Activo BIT NULL)
GO
INSERT INTO Proveedor (idProveedor, RazonSocial, Activo) VALUES (1, 'Hierros del Norte', 1)
GO
INSERT INTO Proveedor (idProveedor, RazonSocial, Activo) VALUES (2, 'Maderas Ruiz', 0)
GO
INSERT INTO Proveedor (idProveedor, RazonSocial, Activo) VALUES (3, 'Pinturas Sol', 1)
GO
IF EXISTS (SELECT * FROM sysobjects WHERE name='Proveedor_T_General_Todos') DROP PROCEDURE Proveedor_T_General_Todos
GO
CREATE PROCEDURE Proveedor_T_General_Todos AS
SELECT idProveedor, RazonSocial FROM Proveedor ORDER BY idProveedor
GO
IF EXISTS (SELECT * FROM sysobjects WHERE name='Proveedor_T_General_Activos') DROP PROCEDURE Proveedor_T_General_Activos
GO
CREATE PROCEDURE Proveedor_T_General_Activos AS
SELECT idProveedor, RazonSocial FROM Proveedor WHERE Activo = 1 ORDER BY idProveedor
GO
IF EXISTS (SELECT * FROM sysobjects WHERE name='Material') DROP TABLE Material
GO
CREATE TABLE Material (idMaterial INT NOT NULL PRIMARY KEY, Descripcion NVARCHAR(100) NULL)
GO
INSERT INTO Material (idMaterial, Descripcion) VALUES (7, 'Tuerca M8')
GO
INSERT INTO Material (idMaterial, Descripcion) VALUES (8, 'Tornillo M8')
GO
IF EXISTS (SELECT * FROM sysobjects WHERE name='MatAnexo') DROP TABLE MatAnexo
GO
CREATE TABLE MatAnexo (idMatAnexo INT NOT NULL PRIMARY KEY, idMaterial INT NULL, PrecioVenta DECIMAL(18,4) NULL)
GO
INSERT INTO MatAnexo (idMatAnexo, idMaterial, PrecioVenta) VALUES (71, 7, 10)
GO
INSERT INTO MatAnexo (idMatAnexo, idMaterial, PrecioVenta) VALUES (72, 7, 20)
GO
INSERT INTO MatAnexo (idMatAnexo, idMaterial, PrecioVenta) VALUES (81, 8, 30)
GO
IF EXISTS (SELECT * FROM sysobjects WHERE name='PBuscar_Material') DROP PROCEDURE PBuscar_Material
GO
CREATE PROCEDURE PBuscar_Material AS
SELECT idMaterial, Descripcion FROM Material ORDER BY idMaterial
GO
IF EXISTS (SELECT * FROM sysobjects WHERE name='PEA_EA_ActualizacionPVBTarPVEC_T_General') DROP PROCEDURE PEA_EA_ActualizacionPVBTarPVEC_T_General
GO
CREATE PROCEDURE PEA_EA_ActualizacionPVBTarPVEC_T_General @idMaterial INT, @Valor DECIMAL(18,4) AS
SELECT CAST(0 AS BIT) AS Seleccion, 'PV' AS Tipo, idMatAnexo AS IDTabla, PrecioVenta,
       PrecioVenta + @Valor AS PrecioConEuros, PrecioVenta * (1 + @Valor / 100) AS PrecioConPorcentaje
FROM MatAnexo WHERE idMaterial = @idMaterial ORDER BY idMatAnexo
GO
IF EXISTS (SELECT * FROM sysobjects WHERE name='Cliente') DROP TABLE Cliente
GO
CREATE TABLE Cliente (idCliente INT NOT NULL PRIMARY KEY, RazonSocial NVARCHAR(100) NULL)
GO
INSERT INTO Cliente (idCliente, RazonSocial) VALUES (1, 'Talleres Gil')
GO
INSERT INTO Cliente (idCliente, RazonSocial) VALUES (2, 'Construcciones Vega')
GO
CREATE TABLE TABLAPRUEBA_CS.dbo.CfgCampo (idCfgCampo INT NOT NULL PRIMARY KEY, NombreInterno NVARCHAR(100) NULL)
GO
INSERT INTO TABLAPRUEBA_CS.dbo.CfgCampo (idCfgCampo, NombreInterno) VALUES (12, 'opAlVenta_T_General')
GO
IF EXISTS (SELECT * FROM sysobjects WHERE name='CfgParametro') DROP TABLE CfgParametro
GO
CREATE TABLE CfgParametro (nomParametro NVARCHAR(100) NOT NULL PRIMARY KEY, Valor NVARCHAR(100) NULL)
GO
INSERT INTO CfgParametro (nomParametro, Valor) VALUES ('STOCKNEGATIVO', '0')
GO
IF EXISTS (SELECT * FROM sysobjects WHERE name='PEA_EA_Devolucion_T_General') DROP PROCEDURE PEA_EA_Devolucion_T_General
GO
CREATE PROCEDURE PEA_EA_Devolucion_T_General AS
SELECT CAST(0 AS BIT) AS Seleccion, idCliente, RazonSocial FROM Cliente WHERE idCliente < 0
GO
