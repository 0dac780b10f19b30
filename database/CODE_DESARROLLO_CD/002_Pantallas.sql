-- The screens the menu offers: payment terms (record form, PRECnPago), parameters (simple record form, PREParametros),
-- mass removal of articles (action form, PREEliminacionMasivaArticulos); their lists' saved queries, procedures and
-- rows.
CREATE TABLE CnPago (
    idCnPago INT NOT NULL PRIMARY KEY,
    Descripcion NVARCHAR(100) NULL,
    DtoProntoPago FLOAT NULL,
    RecargoFinanciero FLOAT NULL
)
GO
CREATE TABLE TipPeriodo (
    idTipPeriodo INT NOT NULL PRIMARY KEY,
    desTipPeriodo NVARCHAR(50) NULL,
    ConversionDias INT NULL,
    Codigo NVARCHAR(1) NULL,
    DiasAnyo INT NULL
)
GO
CREATE TABLE CnPPeriodo (
    idCnPPeriodo INT NOT NULL PRIMARY KEY,
    idCnPago INT NULL,
    Periodo FLOAT NULL,
    idTipPeriodo INT NULL,
    Porcentaje FLOAT NULL,
    Fecha DATETIME NULL
)
GO
CREATE TABLE TipParametro (
    idTipParametro INT NOT NULL PRIMARY KEY,
    desTipParametro NVARCHAR(50) NULL
)
GO
CREATE TABLE CfgParametro (
    idCfgParametro INT NOT NULL PRIMARY KEY,
    idCfgCampo INT NULL,
    desCfgCampo NVARCHAR(100) NULL,
    idTipParametro INT NULL,
    nomParametro NVARCHAR(50) NULL,
    Valor NVARCHAR(50) NULL,
    RefParametro NVARCHAR(50) NULL
)
GO
CREATE TABLE CfgInforme (
    idCfgInforme INT NOT NULL PRIMARY KEY,
    idCfgCampo INT NULL,
    NombreInterno NVARCHAR(100) NULL,
    NombreExterno NVARCHAR(100) NULL,
    RutaInforme NVARCHAR(200) NULL,
    SQLValido NVARCHAR(200) NULL,
    NCopias INT NULL,
    VistaPrevia BIT NULL,
    idCfgTipInforme INT NULL
)
GO
-- P<form>: the rows of each related table (@caso) of the record.
CREATE PROCEDURE PCnPago_F_General @CnPago INT, @caso NVARCHAR(50) AS
IF @caso = 'cnpperiodo'
    SELECT CnPPeriodo.idCnPPeriodo, CnPPeriodo.idCnPago, CnPPeriodo.Periodo, CnPPeriodo.idTipPeriodo, CnPPeriodo.Porcentaje, TipPeriodo.desTipPeriodo
    FROM CnPPeriodo LEFT OUTER JOIN TipPeriodo ON CnPPeriodo.idTipPeriodo = TipPeriodo.idTipPeriodo
    WHERE CnPPeriodo.idCnPago = @CnPago ORDER BY CnPPeriodo.idCnPPeriodo
GO
-- <list>_<query>: the saved queries (Consulta) the lists load.
CREATE PROCEDURE CnPago_T_General_Todos AS
SELECT idCnPago, Descripcion, DtoProntoPago, RecargoFinanciero FROM CnPago ORDER BY idCnPago
GO
CREATE PROCEDURE CfgParametro_T_General_Todos AS
SELECT idCfgParametro, nomParametro, Valor, RefParametro FROM CfgParametro ORDER BY idCfgParametro
GO
-- The articles, all of them or those of the type (@tabla mtrtipo) picked in the search.
CREATE PROCEDURE PEA_EA_EliminacionArticulosMasivamente_T_General @id INT = 0, @tabla NVARCHAR(50) = '' AS
SELECT CAST(0 AS BIT) AS Seleccion, idMaterial, Descripcion, idTipEstadoMaterial, Venta, Compra, KitVenta, GestionStock, SubProducto
FROM Material WHERE @tabla <> 'mtrtipo' OR idMtrTipo = @id ORDER BY idMaterial
GO
INSERT INTO Consulta VALUES (1, 1, 'CnPago_T_General', 'Todos', 1)
GO
INSERT INTO Consulta VALUES (2, 1, 'CfgParametro_T_General', 'Todos', 1)
GO
INSERT INTO TipPeriodo (idTipPeriodo, desTipPeriodo) VALUES (0, '')
GO
INSERT INTO TipPeriodo (idTipPeriodo, desTipPeriodo, ConversionDias, Codigo, DiasAnyo) VALUES (1, 'Dias', 1, 'D', 365)
GO
INSERT INTO TipParametro VALUES (0, '')
GO
INSERT INTO TipParametro VALUES (1, 'General')
GO
INSERT INTO CnPago VALUES (0, '', 0, 0)
GO
INSERT INTO CnPago VALUES (1, 'Contado', 0, 0)
GO
INSERT INTO CnPago VALUES (2, 'Giro a 30 dias', 2, 0)
GO
INSERT INTO CfgParametro VALUES (1, 0, '', 1, 'STOCKNEGATIVO', '0', 'SNEGCV')
GO
-- PBuscar_CfgCampo: the menu entries (CfgCampo of the security database @bd) a parameter can belong to.
CREATE PROCEDURE PBuscar_CfgCampo @bd NVARCHAR(128) AS
DECLARE @sql NVARCHAR(4000)
SET @sql = N'SELECT idCfgCampo, NombreExterno, NombreInterno FROM ' + @bd + N'.dbo.CfgCampo ORDER BY idCfgCampo'
EXEC sp_executesql @sql
GO
