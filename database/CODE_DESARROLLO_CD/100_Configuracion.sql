-- Configuration and tools (area 100): users' agenda visibility and departments (PREAccesosUsuarios), counter types and
-- the counters' list and tables (EvdeLia's CfgContador), with their saved queries, procedures and first rows.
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
-- The lookup tables (Tip*) that the lookup-table screen (PREFormTablaTipo) lists: those with a description
-- (sysproperties type 3).
EXEC sp_addextendedproperty 'MS_Description', 'Tipos de contador', 'user', 'dbo', 'table', 'TipContador'
GO
EXEC sp_addextendedproperty 'MS_Description', 'Departamentos', 'user', 'dbo', 'table', 'TipDepartamento'
GO
-- Report header and footer images (PRECabeceraPieInforme): the image files' paths and sizes (the record form's fields
-- 0-7), the images themselves (UPLOADCABECERA / UPLOADPIE), and the reports (CfgInforme) that print them.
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
-- Conditional grid styles of a saved query (PREHerramientaEstilosGrid): the column, the condition and its values, the
-- colours and font size.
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
-- Program versions and field types (EvdeLia.VersionProgramas_F_General): each version of a program (TipProyecto names
-- its data and security databases), the field it adds or changes in a table of them, and the field types seen.
CREATE TABLE TipProyecto (
    idTipProyecto INT NOT NULL PRIMARY KEY,
    desTipProyecto NVARCHAR(50) NULL,
    BBDDDatos NVARCHAR(128) NULL,
    BBDDSeguridad NVARCHAR(128) NULL
)
GO
INSERT INTO TipProyecto (idTipProyecto, desTipProyecto, BBDDDatos, BBDDSeguridad) VALUES (0, 'NO DEFINIDO', '', '')
GO
INSERT INTO TipProyecto (idTipProyecto, desTipProyecto, BBDDDatos, BBDDSeguridad) VALUES (1, 'EvdeLia', 'CODE_DESARROLLO_CD', 'CODE_DESARROLLO_CS')
GO
INSERT INTO TipProyecto (idTipProyecto, desTipProyecto, BBDDDatos, BBDDSeguridad) VALUES (2, 'Tienda 2', 'CODE_TIENDA2_CD', 'CODE_TIENDA2_CS')
GO
CREATE TABLE TipVersionProgramas (
    idTipVersionProgramas INT NOT NULL PRIMARY KEY,
    desTipVersionProgramas NVARCHAR(50) NULL
)
GO
INSERT INTO TipVersionProgramas (idTipVersionProgramas, desTipVersionProgramas) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipVersionProgramas (idTipVersionProgramas, desTipVersionProgramas) VALUES (1, 'Abierta')
GO
INSERT INTO TipVersionProgramas (idTipVersionProgramas, desTipVersionProgramas) VALUES (2, 'Cerrada')
GO
INSERT INTO TipVersionProgramas (idTipVersionProgramas, desTipVersionProgramas) VALUES (3, 'Copia')
GO
CREATE TABLE TipBBDD (
    idTipBBDD INT NOT NULL PRIMARY KEY,
    desTipBBDD NVARCHAR(50) NULL
)
GO
INSERT INTO TipBBDD (idTipBBDD, desTipBBDD) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipBBDD (idTipBBDD, desTipBBDD) VALUES (1, 'Datos')
GO
INSERT INTO TipBBDD (idTipBBDD, desTipBBDD) VALUES (2, 'Seguridad')
GO
CREATE TABLE TipBBDDEstado (
    idTipBBDDEstado INT NOT NULL PRIMARY KEY,
    desTipBBDDEstado NVARCHAR(50) NULL
)
GO
INSERT INTO TipBBDDEstado (idTipBBDDEstado, desTipBBDDEstado) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipBBDDEstado (idTipBBDDEstado, desTipBBDDEstado) VALUES (1, 'Nuevo campo')
GO
INSERT INTO TipBBDDEstado (idTipBBDDEstado, desTipBBDDEstado) VALUES (2, 'Modificar campo')
GO
INSERT INTO TipBBDDEstado (idTipBBDDEstado, desTipBBDDEstado) VALUES (3, 'Borrar campo')
GO
CREATE TABLE TipCfgCampoEstado (
    idTipCfgCampoEstado INT NOT NULL PRIMARY KEY,
    desTipCfgCampoEstado NVARCHAR(50) NULL
)
GO
INSERT INTO TipCfgCampoEstado (idTipCfgCampoEstado, desTipCfgCampoEstado) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipCfgCampoEstado (idTipCfgCampoEstado, desTipCfgCampoEstado) VALUES (1, 'Nueva entrada')
GO
INSERT INTO TipCfgCampoEstado (idTipCfgCampoEstado, desTipCfgCampoEstado) VALUES (2, 'Modificada')
GO
CREATE TABLE TipDesarrolloBase (
    idTipDesarrolloBase INT NOT NULL PRIMARY KEY,
    desTipDesarrolloBase NVARCHAR(50) NULL
)
GO
INSERT INTO TipDesarrolloBase (idTipDesarrolloBase, desTipDesarrolloBase) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipDesarrolloBase (idTipDesarrolloBase, desTipDesarrolloBase) VALUES (1, 'Nuevo')
GO
INSERT INTO TipDesarrolloBase (idTipDesarrolloBase, desTipDesarrolloBase) VALUES (2, 'Modificado')
GO
CREATE TABLE TipDatoCampo (
    idTipDatoCampo INT NOT NULL PRIMARY KEY,
    desTipDatoCampo NVARCHAR(50) NULL
)
GO
INSERT INTO TipDatoCampo (idTipDatoCampo, desTipDatoCampo) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipDatoCampo (idTipDatoCampo, desTipDatoCampo) VALUES (1, 'int')
GO
INSERT INTO TipDatoCampo (idTipDatoCampo, desTipDatoCampo) VALUES (2, 'nvarchar')
GO
INSERT INTO TipDatoCampo (idTipDatoCampo, desTipDatoCampo) VALUES (3, 'datetime')
GO
INSERT INTO TipDatoCampo (idTipDatoCampo, desTipDatoCampo) VALUES (4, 'bit')
GO
CREATE TABLE VersionProgramas (
    idVersionProgramas INT NOT NULL PRIMARY KEY,
    idTipProyecto INT NULL DEFAULT 0,
    Programa NVARCHAR(100) NULL,
    FechaProg DATETIME NULL,
    NumVersion NVARCHAR(20) NULL,
    BBDD NVARCHAR(128) NULL,
    Activo BIT NULL DEFAULT 0,
    idTipVersionProgramas INT NULL DEFAULT 0,
    idTipBBDD INT NULL DEFAULT 0,
    idTipBBDDEstado INT NULL DEFAULT 0,
    NombreCampo NVARCHAR(128) NULL,
    MotivoBBDD NVARCHAR(200) NULL,
    CfgCampo NVARCHAR(200) NULL,
    idTipCfgCampoEstado INT NULL DEFAULT 0,
    MotivoCfgCampo NVARCHAR(200) NULL,
    DesarrolloBase NVARCHAR(200) NULL,
    idTipDesarrolloBase INT NULL DEFAULT 0,
    MotivoDesarrolloBase NVARCHAR(200) NULL,
    idTablaBBDD INT NULL,
    TablaBBDD NVARCHAR(128) NULL,
    idTipDatoCampo INT NULL DEFAULT 0,
    Longitud INT NULL,
    PermitirNulos BIT NULL DEFAULT 0
)
GO
INSERT INTO VersionProgramas (idVersionProgramas, idTipProyecto, Programa, FechaProg, NumVersion, BBDD, Activo, idTipVersionProgramas, idTipBBDD, idTipBBDDEstado, NombreCampo, MotivoBBDD, CfgCampo, idTipCfgCampoEstado, MotivoCfgCampo, DesarrolloBase, idTipDesarrolloBase, MotivoDesarrolloBase, idTablaBBDD, TablaBBDD, idTipDatoCampo, Longitud, PermitirNulos) VALUES (1, 1, 'EvdeLia', '01/12/2026', '1.0', 'CODE_DESARROLLO_CD', 1, 2, 1, 1, 'Observaciones', 'Notas del beneficiario', 'usucurso', 1, '', '', 0, '', 9063, 'usucurso', 2, 500, 1)
GO
INSERT INTO VersionProgramas (idVersionProgramas, idTipProyecto, Programa, FechaProg, NumVersion, BBDD, Activo, idTipVersionProgramas, idTipBBDD, idTipBBDDEstado, NombreCampo, MotivoBBDD, CfgCampo, idTipCfgCampoEstado, MotivoCfgCampo, DesarrolloBase, idTipDesarrolloBase, MotivoDesarrolloBase, idTablaBBDD, TablaBBDD, idTipDatoCampo, Longitud, PermitirNulos) VALUES (2, 1, 'EvdeLia', '10/12/2026', '1.1', 'CODE_DESARROLLO_CD', 1, 1, 1, 2, 'Lugar', 'Más largo', 'usucurso', 2, '', '', 0, '', 9063, 'usucurso', 2, 100, 1)
GO
CREATE PROCEDURE VersionProgramas_T_General_Todos AS
SELECT VersionProgramas.idVersionProgramas, VersionProgramas.Programa, VersionProgramas.NumVersion, VersionProgramas.FechaProg,
    TipVersionProgramas.desTipVersionProgramas, VersionProgramas.TablaBBDD, VersionProgramas.NombreCampo
FROM VersionProgramas LEFT OUTER JOIN TipVersionProgramas ON VersionProgramas.idTipVersionProgramas = TipVersionProgramas.idTipVersionProgramas
ORDER BY VersionProgramas.idVersionProgramas
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (10002, 1, 'VersionProgramas_T_General', 'Todos', 1)
GO
-- The tables of the version's program (@opcional, its TipProyecto): its security database's related-table entries.
CREATE PROCEDURE PBuscar_tablaBBDD @opcional INT = 0, @caso NVARCHAR(50) = '' AS
DECLARE @bd NVARCHAR(128)
SET @bd = (SELECT BBDDSeguridad FROM TipProyecto WHERE idTipProyecto = @opcional)
DECLARE @sql NVARCHAR(4000)
SET @sql = N'SELECT idCfgCampo, NombreInterno, NombreExterno FROM ' + @bd + N'.dbo.CfgCampo WHERE idCfgTipoCampo = 4 ORDER BY idCfgCampo'
EXEC sp_executesql @sql
GO
