-- Configuration and tools (area 100): users' agenda visibility and departments (043), counter types and the
-- counters' list and tables (001 CfgContador), with their saved queries, procedures and first rows.
CREATE TABLE PerAgeSeg (
    idPerAgeSeg INT NOT NULL PRIMARY KEY,
    idPersonal INT NULL,
    idPersonalSeguridad INT NULL
)
GO
CREATE PROCEDURE CfgContador_T_General_Todos AS
SELECT CfgContador.idCfgContador, CfgContador.Descripcion, CfgContador.Prefijo, CfgContador.Sufijo, CfgContador.Longitud,
       CfgContador.Inicio, CfgContador.Activo, TipContador.desTipContador
FROM CfgContador LEFT OUTER JOIN TipContador ON CfgContador.idTipContador = TipContador.idTipContador ORDER BY CfgContador.idCfgContador
GO
CREATE PROCEDURE PCfgContador_F_General @CfgContador INT, @caso NVARCHAR(50) AS
IF @caso = 'cfgcontcampo'
    SELECT idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido FROM CfgContCampo
    WHERE idCfgContador = @CfgContador ORDER BY idCfgContCampo
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (10000, 1, 'CfgContador_T_General', 'Todos', 1)
GO
INSERT INTO PerAgeSeg VALUES (1, 1, 1)
GO
INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Longitud, Inicio, Activo, idTipContador) VALUES (10000, 'Presupuestos por año', 'P-YYYY-', '', 5, 1, 1, 1)
GO
INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Longitud, Inicio, Activo, idTipContador) VALUES (10001, 'Pedidos de compra', 'PC', '/YY', 4, 100, 1, 2)
GO
INSERT INTO CfgContCampo (idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido) VALUES (10000, 10000, 10001, 'Contadores', 0)
GO
-- A second saved query of the counters' list: the active ones.
CREATE PROCEDURE CfgContador_T_General_Activos AS
SELECT CfgContador.idCfgContador, CfgContador.Descripcion, CfgContador.Prefijo, CfgContador.Sufijo, CfgContador.Longitud,
       CfgContador.Inicio, CfgContador.Activo, TipContador.desTipContador
FROM CfgContador LEFT OUTER JOIN TipContador ON CfgContador.idTipContador = TipContador.idTipContador
WHERE CfgContador.Activo = 1 ORDER BY CfgContador.idCfgContador
GO
-- The lookup tables (Tip*) that the lookup-table screen (094) lists: those with a description (sysproperties type 3).
EXEC sp_addextendedproperty 'MS_Description', 'Tipos de contador', 'user', 'dbo', 'table', 'TipContador'
GO
EXEC sp_addextendedproperty 'MS_Description', 'Departamentos', 'user', 'dbo', 'table', 'TipDepartamento'
GO
-- Report header and footer images (008): the image files' paths and sizes (the record form's fields 0-7), the
-- images themselves (UPLOADCABECERA / UPLOADPIE), and the reports (CfgInforme) that print them.
CREATE TABLE CabeceraPieInforme (
    idCabeceraPieInforme INT NOT NULL PRIMARY KEY,
    Descripcion NVARCHAR(100) NULL,
    RutaCabecera NVARCHAR(400) NULL,
    AltoCabecera INT NULL,
    AnchoCabecera INT NULL,
    RutaPie NVARCHAR(400) NULL,
    AltoPie INT NULL,
    AnchoPie INT NULL,
    ImagenCabecera VARBINARY(MAX) NULL,
    ImagenPie VARBINARY(MAX) NULL
)
GO
CREATE TABLE CabeceraPieInformeInf (
    idCabeceraPieInformeInf INT NOT NULL PRIMARY KEY,
    idCabeceraPieInforme INT NULL,
    idCfgInforme INT NULL
)
GO
CREATE PROCEDURE CabeceraPieInforme_T_General_Todos AS
SELECT idCabeceraPieInforme, Descripcion, RutaCabecera, RutaPie FROM CabeceraPieInforme ORDER BY idCabeceraPieInforme
GO
CREATE PROCEDURE PCabeceraPieInforme_F_General @CabeceraPieInforme INT, @caso NVARCHAR(50) AS
IF @caso = 'CabeceraPieInformeInf'
    SELECT CabeceraPieInformeInf.idCabeceraPieInformeInf, CabeceraPieInformeInf.idCabeceraPieInforme, CabeceraPieInformeInf.idCfgInforme, CfgInforme.NombreExterno
    FROM CabeceraPieInformeInf LEFT OUTER JOIN CfgInforme ON CabeceraPieInformeInf.idCfgInforme = CfgInforme.idCfgInforme
    WHERE CabeceraPieInformeInf.idCabeceraPieInforme = @CabeceraPieInforme ORDER BY CabeceraPieInformeInf.idCabeceraPieInformeInf
GO
CREATE PROCEDURE PBuscar_CfgInforme @id INT = 0, @texto NVARCHAR(100) = '' AS
SELECT idCfgInforme, NombreExterno, NombreInterno FROM CfgInforme ORDER BY idCfgInforme
GO
CREATE PROCEDURE UPLOADCABECERA @opcional VARBINARY(MAX), @caso INT AS
UPDATE CabeceraPieInforme SET ImagenCabecera = @opcional WHERE idCabeceraPieInforme = @caso
GO
CREATE PROCEDURE UPLOADPIE @opcional VARBINARY(MAX), @caso INT AS
UPDATE CabeceraPieInforme SET ImagenPie = @opcional WHERE idCabeceraPieInforme = @caso
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (10001, 1, 'CabeceraPieInforme_T_General', 'Todos', 1)
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, NCopias, VistaPrevia) VALUES (10000, 10001, 'CfgContador_RPT', 'Listado de contadores', '\RECURSOS\RPT\CfgContador.rpt', 1, 1)
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, NCopias, VistaPrevia) VALUES (10001, 10003, 'Empresa_RPT', 'Ficha de empresa', '\RECURSOS\RPT\Empresa.rpt', 1, 1)
GO
INSERT INTO CabeceraPieInforme (idCabeceraPieInforme, Descripcion, RutaCabecera, AltoCabecera, AnchoCabecera, RutaPie, AltoPie, AnchoPie) VALUES (10000, 'General', '', 80, 600, '', 40, 600)
GO
INSERT INTO CabeceraPieInformeInf (idCabeceraPieInformeInf, idCabeceraPieInforme, idCfgInforme) VALUES (10000, 10000, 10000)
GO
-- Conditional grid styles of a saved query (097): the column, the condition and its values, the colours and font size.
CREATE TABLE CfgTipCondicionEstilo (
    idCfgTipCondicionEstilo INT NOT NULL PRIMARY KEY,
    DesCfgTipCondicionEstilo NVARCHAR(100) NULL
)
GO
CREATE TABLE ConEstilo (
    IdConEstilo INT NOT NULL PRIMARY KEY,
    IdConsulta INT NULL,
    NombreColumna NVARCHAR(100) NULL,
    IdCfgTipCondicionEstilo INT NULL,
    Valor1 NVARCHAR(50) NULL,
    Valor2 NVARCHAR(50) NULL,
    ColorFondo NVARCHAR(20) NULL,
    ColorFondo2 NVARCHAR(20) NULL,
    TipoDegradado INT NULL,
    TamañoFuente NVARCHAR(10) NULL
)
GO
INSERT INTO CfgTipCondicionEstilo VALUES (1, 'Igual a')
GO
INSERT INTO CfgTipCondicionEstilo VALUES (2, 'Mayor que')
GO
INSERT INTO CfgTipCondicionEstilo VALUES (3, 'Entre')
GO
