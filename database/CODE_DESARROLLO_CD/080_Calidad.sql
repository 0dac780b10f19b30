-- Job positions (PREPuesto) with their characteristics and courses, courses (EvdeLia), process monitoring
-- (PRESegProceso) with its indicators, quality records (EvdeLia): tables in the order the forms bind them (text_<n> /
-- txt<table>_<n>).
-- TipFirmAprob: the approval signatures the position's and the process's combos list (the sales area uses it too).
CREATE TABLE TipProcesoSeg (idTipProcesoSeg INT NOT NULL PRIMARY KEY, desTipProcesoSeg NVARCHAR(50) NULL)
GO
CREATE TABLE TipConservacion (idTipConservacion INT NOT NULL PRIMARY KEY, desTipConservacion NVARCHAR(50) NULL)
GO
CREATE TABLE Curso (
    idCurso INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(100) NULL,
    FechaInicio DATETIME NULL,
    FechaFin DATETIME NULL,
    Observaciones NVARCHAR(400) NULL,
    DuracionHoras FLOAT NULL
)
GO
CREATE TABLE PueCaracteristica (
    idPueCaracteristica INT NOT NULL PRIMARY KEY,
    idPuesto INT NULL,
    Experiencia NVARCHAR(400) NULL,
    Formacion NVARCHAR(400) NULL,
    Habilidades NVARCHAR(400) NULL,
    Registros NVARCHAR(400) NULL
)
GO
CREATE TABLE RlPueCur (
    idRlPueCur INT NOT NULL PRIMARY KEY,
    idPuesto INT NULL,
    idCurso INT NULL
)
GO
CREATE TABLE SegProceso (
    idSegProceso INT NOT NULL PRIMARY KEY,
    FechaDesde DATETIME NULL,
    FechaHasta DATETIME NULL,
    Descripcion NVARCHAR(400) NULL,
    idTipFirmAprob INT NULL
)
GO
CREATE TABLE SegIndicador (
    idSegIndicador INT NOT NULL PRIMARY KEY,
    idSegProceso INT NULL,
    idTipProcesoSeg INT NULL,
    Nombre NVARCHAR(100) NULL,
    Frecuencia NVARCHAR(100) NULL,
    idPersonal INT NULL,
    ValorOptimo FLOAT NULL,
    ValorCritico FLOAT NULL
)
GO
CREATE TABLE ContRegCalidad (
    idContRegCalidad INT NOT NULL PRIMARY KEY,
    Codigo NVARCHAR(50) NULL,
    FechaAlta DATETIME NULL,
    NombreRegistro NVARCHAR(100) NULL,
    Identificacion NVARCHAR(100) NULL,
    AreaGenera NVARCHAR(100) NULL,
    LugarAlmacenamiento NVARCHAR(400) NULL,
    idTipConservacion INT NULL,
    idGstDocumentacion INT NULL
)
GO
-- The documents a quality record is kept in (its search box shows the document's format, column 3).
CREATE TABLE GstDocumentacion (
    idGstDocumentacion INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(100) NULL,
    Formato NVARCHAR(50) NULL
)
GO
-- PPuesto_F_General: the characteristics and the courses (name, observations) of one position.
CREATE PROCEDURE PPuesto_F_General @Puesto INT, @caso NVARCHAR(50) AS
IF @caso = 'puecaracteristica'
    SELECT * FROM PueCaracteristica WHERE idPuesto = @Puesto ORDER BY idPueCaracteristica
IF @caso = 'rlpuecur'
    SELECT RlPueCur.*, Curso.Nombre AS Curso, Curso.Observaciones
    FROM RlPueCur LEFT OUTER JOIN Curso ON RlPueCur.idCurso = Curso.idCurso
    WHERE RlPueCur.idPuesto = @Puesto ORDER BY RlPueCur.idRlPueCur
GO
-- PSegProceso_F_General: the indicators of one process with the person responsible (column 8, the box's Tag) and
-- their process type.
CREATE PROCEDURE PSegProceso_F_General @SegProceso INT, @caso NVARCHAR(50) AS
IF @caso = 'segindicador'
    SELECT SegIndicador.*, Personal.Nombre AS Responsable, TipProcesoSeg.desTipProcesoSeg
    FROM SegIndicador LEFT OUTER JOIN TipProcesoSeg ON SegIndicador.idTipProcesoSeg = TipProcesoSeg.idTipProcesoSeg
        LEFT OUTER JOIN Personal ON SegIndicador.idPersonal = Personal.idPersonal
    WHERE SegIndicador.idSegProceso = @SegProceso ORDER BY SegIndicador.idSegIndicador
GO
CREATE PROCEDURE Puesto_T_General_Todos AS
SELECT Puesto.idPuesto, Puesto.Nombre, Puesto.FechaDefinicion, Puesto.PrecioHora, TipFirmAprob.desTipFirmAprob
FROM Puesto LEFT OUTER JOIN TipFirmAprob ON Puesto.idTipFirmAprob = TipFirmAprob.idTipFirmAprob ORDER BY Puesto.idPuesto
GO
-- PBuscar_puesto: the positions the staff member's Experiencia and Perfil tabs offer (@opcional = the staff member):
-- id and name to both tabs, the price per hour and the position's courses (RlPueCur) to the profile's boxes 7 and 8.
CREATE PROCEDURE PBuscar_puesto @opcional INT = 0, @caso NVARCHAR(50) = '' AS
DECLARE @idPuesto INT, @curso NVARCHAR(100)
SELECT idPuesto, Nombre, FechaDefinicion, PrecioHora, CAST('' AS NVARCHAR(400)) AS CursosRequeridos INTO #Puesto FROM Puesto
DECLARE cursos CURSOR FOR SELECT RlPueCur.idPuesto, Curso.Nombre FROM RlPueCur INNER JOIN Curso ON RlPueCur.idCurso = Curso.idCurso ORDER BY RlPueCur.idRlPueCur
OPEN cursos
FETCH NEXT FROM cursos INTO @idPuesto, @curso
WHILE @@FETCH_STATUS = 0
BEGIN
    UPDATE #Puesto SET CursosRequeridos = CursosRequeridos + CASE WHEN CursosRequeridos = '' THEN '' ELSE ', ' END + @curso WHERE idPuesto = @idPuesto
    FETCH NEXT FROM cursos INTO @idPuesto, @curso
END
CLOSE cursos
DEALLOCATE cursos
SELECT * FROM #Puesto ORDER BY Nombre
GO
CREATE PROCEDURE Curso_T_General_Todos AS
SELECT idCurso, Nombre, FechaInicio, FechaFin, DuracionHoras FROM Curso ORDER BY idCurso
GO
CREATE PROCEDURE SegProceso_T_General_Todos AS
SELECT SegProceso.idSegProceso, SegProceso.Descripcion, SegProceso.FechaDesde, SegProceso.FechaHasta, TipFirmAprob.desTipFirmAprob
FROM SegProceso LEFT OUTER JOIN TipFirmAprob ON SegProceso.idTipFirmAprob = TipFirmAprob.idTipFirmAprob ORDER BY SegProceso.idSegProceso
GO
CREATE PROCEDURE ContRegCalidad_T_General_Todos AS
SELECT ContRegCalidad.idContRegCalidad, ContRegCalidad.NombreRegistro, ContRegCalidad.FechaAlta, ContRegCalidad.AreaGenera,
    ContRegCalidad.LugarAlmacenamiento, TipConservacion.desTipConservacion
FROM ContRegCalidad LEFT OUTER JOIN TipConservacion ON ContRegCalidad.idTipConservacion = TipConservacion.idTipConservacion
ORDER BY ContRegCalidad.idContRegCalidad
GO
-- The quality record's document (text_8 its id, text_9 its format).
CREATE PROCEDURE PBuscar_gstdocumentacion @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idGstDocumentacion, Nombre, Formato FROM GstDocumentacion ORDER BY Nombre
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (8001, 1, 'Puesto_T_General', 'Todos', 1)
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (8002, 1, 'Curso_T_General', 'Todos', 1)
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (8003, 1, 'SegProceso_T_General', 'Todos', 1)
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (8004, 1, 'ContRegCalidad_T_General', 'Todos', 1)
GO
INSERT INTO TipProcesoSeg (idTipProcesoSeg, desTipProcesoSeg) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipProcesoSeg (idTipProcesoSeg, desTipProcesoSeg) VALUES (1, 'Compras')
GO
INSERT INTO TipProcesoSeg (idTipProcesoSeg, desTipProcesoSeg) VALUES (2, 'Produccion')
GO
INSERT INTO TipConservacion (idTipConservacion, desTipConservacion) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipConservacion (idTipConservacion, desTipConservacion) VALUES (1, '1 año')
GO
INSERT INTO TipConservacion (idTipConservacion, desTipConservacion) VALUES (2, '5 años')
GO
INSERT INTO Curso (idCurso, Nombre, FechaInicio, FechaFin, Observaciones, DuracionHoras) VALUES (8000, 'Prevencion de riesgos', '12/01/2026', '16/01/2026', 'Obligatorio en taller', 20)
GO
INSERT INTO Curso (idCurso, Nombre, FechaInicio, FechaFin, Observaciones, DuracionHoras) VALUES (8001, 'Soldadura MIG', '02/03/2026', '27/03/2026', 'Nivel basico', 60)
GO
INSERT INTO PueCaracteristica (idPueCaracteristica, idPuesto, Experiencia, Formacion, Habilidades, Registros) VALUES (8000, 8000, '2 años en taller', 'FP Mecanica', 'Trabajo en equipo', 'Ficha de puesto')
GO
INSERT INTO RlPueCur (idRlPueCur, idPuesto, idCurso) VALUES (8000, 8000, 8000)
GO
INSERT INTO SegProceso (idSegProceso, FechaDesde, FechaHasta, Descripcion, idTipFirmAprob) VALUES (8000, '01/01/2026', '31/12/2026', 'Compras a proveedores', 2)
GO
INSERT INTO SegProceso (idSegProceso, FechaDesde, FechaHasta, Descripcion, idTipFirmAprob) VALUES (8001, '01/01/2026', '30/06/2026', 'Montaje en taller', 1)
GO
INSERT INTO SegIndicador (idSegIndicador, idSegProceso, idTipProcesoSeg, Nombre, Frecuencia, idPersonal, ValorOptimo, ValorCritico) VALUES (8000, 8000, 1, 'Pedidos con retraso', 'Mensual', 8000, 2, 10)
GO
INSERT INTO ContRegCalidad (idContRegCalidad, Codigo, FechaAlta, NombreRegistro, Identificacion, AreaGenera, LugarAlmacenamiento, idTipConservacion, idGstDocumentacion) VALUES (8000, 'RC-01', '15/01/2026', 'Partes de no conformidad', 'PNC', 'Calidad', '/srv/calidad/pnc/', 2, 8000)
GO
INSERT INTO ContRegCalidad (idContRegCalidad, Codigo, FechaAlta, NombreRegistro, Identificacion, AreaGenera, LugarAlmacenamiento, idTipConservacion, idGstDocumentacion) VALUES (8001, 'RC-02', '20/01/2026', 'Actas de formacion', 'ACT', 'Personal', '/srv/calidad/formacion/', 1, 8001)
GO
INSERT INTO GstDocumentacion (idGstDocumentacion, Nombre, Formato) VALUES (8000, 'Parte de no conformidad', 'PDF')
GO
INSERT INTO GstDocumentacion (idGstDocumentacion, Nombre, Formato) VALUES (8001, 'Acta de formacion', 'Papel')
GO
