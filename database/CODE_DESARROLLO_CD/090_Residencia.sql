-- Residence, clinic, social services and sports: the tables, procedures and rows of their screens.
-- Residence configuration (PREConfiguracionResidencia.frmConfiguracionResidencia): general data, floors, rooms, places,
-- dining rooms, tables, seats. The screen inserts by position, so the column order is the screen's.
CREATE TABLE CfgResidencia (
    idCfgResidencia INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(100) NULL,
    Domicilio NVARCHAR(200) NULL,
    Poblacion NVARCHAR(100) NULL,
    Provincia NVARCHAR(100) NULL,
    CP NVARCHAR(10) NULL,
    Telefono NVARCHAR(20) NULL,
    Fax NVARCHAR(20) NULL,
    CIF NVARCHAR(20) NULL,
    Entidad NVARCHAR(4) NULL,
    Oficina NVARCHAR(4) NULL,
    DC NVARCHAR(2) NULL,
    CuentaBanco NVARCHAR(10) NULL,
    Sufijo NVARCHAR(10) NULL,
    Gerente NVARCHAR(100) NULL,
    NumPlantas INT NULL,
    NumPlazasConcertadas INT NULL,
    PaCaja NVARCHAR(20) NULL,
    NombreCorto NVARCHAR(50) NULL,
    ProgramaConta NVARCHAR(50) NULL,
    DirRutaConta NVARCHAR(200) NULL,
    CtaResidente NVARCHAR(20) NULL,
    CtaCentroDia NVARCHAR(20) NULL,
    CtaIvaRep NVARCHAR(20) NULL,
    CtaIvaSop NVARCHAR(20) NULL,
    CtaCompras NVARCHAR(20) NULL
)
GO
CREATE TABLE CfgPlaza (
    idCfgPlaza INT NOT NULL PRIMARY KEY,
    idResidente INT NULL
)
GO
CREATE TABLE TipHabitacion (
    idTipHabitacion INT NOT NULL PRIMARY KEY,
    desTipHabitacion NVARCHAR(50) NULL,
    NumPlazas INT NULL
)
GO
CREATE TABLE TipPlaza (
    idTipPlaza INT NOT NULL PRIMARY KEY,
    desTipPlaza NVARCHAR(50) NULL
)
GO
CREATE TABLE TipComedor (
    idTipComedor INT NOT NULL PRIMARY KEY,
    desTipComedor NVARCHAR(50) NULL
)
GO
CREATE TABLE TipEstadoPuestoMesa (
    idTipEstadoPuestoMesa INT NOT NULL PRIMARY KEY,
    desTipEstadoPuestoMesa NVARCHAR(50) NULL
)
GO
CREATE TABLE CfgPlanta (
    idCfgPlanta INT NOT NULL PRIMARY KEY,
    Descripcion NVARCHAR(100) NULL,
    NumHabitacion INT NULL
)
GO
CREATE TABLE CfgPlaHabitacion (
    idCfgPlaHabitacion INT NOT NULL PRIMARY KEY,
    idCfgPlanta INT NULL,
    Orden INT NULL,
    Descripcion NVARCHAR(200) NULL,
    idTipHabitacion INT NULL,
    NumPlazas INT NULL
)
GO
CREATE TABLE CfgPlaHabitacionPlaza (
    idCfgPlaHabitacionPlaza INT NOT NULL PRIMARY KEY,
    idCfgPlaHabitacion INT NULL,
    Descripcion NVARCHAR(200) NULL,
    idTipPlaza INT NULL,
    idTipEstadoPlaza INT NULL,
    idResidente INT NULL
)
GO
CREATE TABLE CfgComedor (
    idCfgComedor INT NOT NULL PRIMARY KEY,
    Descripcion NVARCHAR(100) NULL,
    NumMesas INT NULL,
    idCfgPlanta INT NULL,
    idTipComedor INT NULL
)
GO
CREATE TABLE CfgComMesa (
    idCfgComMesa INT NOT NULL PRIMARY KEY,
    idCfgComedor INT NULL,
    NumMesa INT NULL,
    DesMesa NVARCHAR(200) NULL,
    NumPuestos INT NULL
)
GO
CREATE TABLE CfgComMesaPuesto (
    idCfgComMesaPuesto INT NOT NULL PRIMARY KEY,
    idCfgComMesa INT NULL,
    idResidente INT NULL,
    Descripcion NVARCHAR(200) NULL,
    idTipEstadoPuestoMesa INT NULL
)
GO
INSERT INTO TipHabitacion (idTipHabitacion, desTipHabitacion, NumPlazas) VALUES (1, 'Individual', 1)
GO
INSERT INTO TipHabitacion (idTipHabitacion, desTipHabitacion, NumPlazas) VALUES (2, 'Doble', 2)
GO
INSERT INTO TipPlaza (idTipPlaza, desTipPlaza) VALUES (1, 'Privada')
GO
INSERT INTO TipPlaza (idTipPlaza, desTipPlaza) VALUES (2, 'Concertada')
GO
INSERT INTO TipComedor (idTipComedor, desTipComedor) VALUES (1, 'Residentes')
GO
INSERT INTO TipComedor (idTipComedor, desTipComedor) VALUES (2, 'Asistidos')
GO
INSERT INTO TipEstadoPuestoMesa (idTipEstadoPuestoMesa, desTipEstadoPuestoMesa) VALUES (1, 'Libre')
GO
INSERT INTO TipEstadoPuestoMesa (idTipEstadoPuestoMesa, desTipEstadoPuestoMesa) VALUES (2, 'Ocupado')
GO
INSERT INTO CfgPlanta (idCfgPlanta, Descripcion, NumHabitacion) VALUES (1, 'Planta baja', 2)
GO
INSERT INTO CfgPlaHabitacion (idCfgPlaHabitacion, idCfgPlanta, Orden, Descripcion, idTipHabitacion, NumPlazas) VALUES (1, 1, 1, 'Planta baja, Habitacion 1', 2, 2)
GO
INSERT INTO CfgPlaHabitacion (idCfgPlaHabitacion, idCfgPlanta, Orden, Descripcion, idTipHabitacion, NumPlazas) VALUES (2, 1, 2, 'Planta baja, Habitacion 2', 1, 1)
GO
INSERT INTO CfgPlaHabitacionPlaza (idCfgPlaHabitacionPlaza, idCfgPlaHabitacion, Descripcion, idTipPlaza, idTipEstadoPlaza, idResidente) VALUES (1, 1, 'Planta baja, Habitacion 1, Plaza 1', 1, 0, 1)
GO
INSERT INTO CfgPlaHabitacionPlaza (idCfgPlaHabitacionPlaza, idCfgPlaHabitacion, Descripcion, idTipPlaza, idTipEstadoPlaza, idResidente) VALUES (2, 1, 'Planta baja, Habitacion 1, Plaza 2', 2, 0, 2)
GO
-- Medical equipment (EvdeLia's EquiMedic_T_General / EquiMedic_F_General): the equipment (column 6 keeps the fixed
-- asset's name that text_6 shows) and its checks (tab equcomprobacion), the fixed assets and staff it searches.
CREATE TABLE TipVerificacion (
    idTipVerificacion INT NOT NULL PRIMARY KEY,
    desTipVerificacion NVARCHAR(50) NULL
)
GO
CREATE TABLE EquiMedic (
    idEquiMedic INT NOT NULL PRIMARY KEY,
    idInmovilizado INT NULL,
    Caracteristicas NVARCHAR(200) NULL,
    idTipVerificacion INT NULL,
    CriterioAceptacion NVARCHAR(200) NULL,
    FrecuenciaVerificacion NVARCHAR(100) NULL,
    NomInmovilizado NVARCHAR(100) NULL
)
GO
CREATE TABLE EquComprobacion (
    idEquComprobacion INT NOT NULL PRIMARY KEY,
    idEquiMedic INT NULL,
    Fecha DATETIME NULL,
    Aceptado BIT NULL DEFAULT 0,
    ResultadoMedicion NVARCHAR(100) NULL,
    idPersonal INT NULL,
    Observaciones NVARCHAR(200) NULL
)
GO
CREATE PROCEDURE EquiMedic_T_General_Todos AS
SELECT EquiMedic.idEquiMedic, EquiMedic.NomInmovilizado, EquiMedic.Caracteristicas, TipVerificacion.desTipVerificacion, EquiMedic.FrecuenciaVerificacion
FROM EquiMedic LEFT OUTER JOIN TipVerificacion ON EquiMedic.idTipVerificacion = TipVerificacion.idTipVerificacion ORDER BY EquiMedic.idEquiMedic
GO
CREATE PROCEDURE PEquiMedic_F_General @EquiMedic INT, @caso NVARCHAR(50) AS
IF @caso = 'equcomprobacion'
    SELECT EquComprobacion.idEquComprobacion, EquComprobacion.idEquiMedic, EquComprobacion.Fecha, EquComprobacion.Aceptado, EquComprobacion.ResultadoMedicion,
        EquComprobacion.idPersonal, EquComprobacion.Observaciones, Personal.Nombre
    FROM EquComprobacion LEFT OUTER JOIN Personal ON EquComprobacion.idPersonal = Personal.idPersonal
    WHERE EquComprobacion.idEquiMedic = @EquiMedic ORDER BY EquComprobacion.idEquComprobacion
GO
CREATE PROCEDURE PBuscar_Inmovilizado @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idInmovilizado, NumSerie, Nombre FROM Inmovilizado ORDER BY idInmovilizado
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (9000, 1, 'EquiMedic_T_General', 'Todos', 1)
GO
INSERT INTO TipVerificacion (idTipVerificacion, desTipVerificacion) VALUES (0, '')
GO
INSERT INTO TipVerificacion (idTipVerificacion, desTipVerificacion) VALUES (1, 'Verificación')
GO
INSERT INTO TipVerificacion (idTipVerificacion, desTipVerificacion) VALUES (2, 'Calibración')
GO
INSERT INTO EquiMedic (idEquiMedic, idInmovilizado, Caracteristicas, idTipVerificacion, CriterioAceptacion, FrecuenciaVerificacion, NomInmovilizado) VALUES (1, 1, 'Brazo, 40-260 mmHg', 2, '+-3 mmHg', 'Anual', 'Tensiómetro digital')
GO
INSERT INTO EquComprobacion (idEquComprobacion, idEquiMedic, Fecha, Aceptado, ResultadoMedicion, idPersonal, Observaciones) VALUES (1, 1, '10/01/2026', 1, '+1 mmHg', 1, 'Sin incidencias')
GO
INSERT INTO EquiMedic (idEquiMedic, idInmovilizado, Caracteristicas, idTipVerificacion, CriterioAceptacion, FrecuenciaVerificacion, NomInmovilizado) VALUES (2, 2, 'Adulto, 0-200 kg', 1, '+-100 g', 'Semestral', 'Báscula clínica')
GO
INSERT INTO EquComprobacion (idEquComprobacion, idEquiMedic, Fecha, Aceptado, ResultadoMedicion, idPersonal, Observaciones) VALUES (2, 2, '15/06/2026', 1, '+50 g', 1, '')
GO
-- Residents, their contact persons (PREPersonasContacto: RlResFam links a resident with a family member,
-- FamContacto holds the member's phones) and the resident data of the clinical history (NEGHistoriaClinica).
CREATE TABLE Residente (
    idResidente INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(100) NULL,
    Apellido1 NVARCHAR(100) NULL,
    Apellido2 NVARCHAR(100) NULL,
    EstadoResidente INT NULL
)
GO
CREATE TABLE TipSexo (
    idTipSexo INT NOT NULL PRIMARY KEY,
    desTipSexo NVARCHAR(50) NULL
)
GO
CREATE TABLE ResAnexo (
    idResAnexo INT NOT NULL PRIMARY KEY,
    idResidente INT NULL,
    NumSegSocial NVARCHAR(20) NULL,
    NumIdentificacion NVARCHAR(20) NULL,
    LetraIdentificacion NVARCHAR(1) NULL,
    idTipSexo INT NULL,
    Fecha DATETIME NULL
)
GO
CREATE TABLE ResNacimiento (
    idResNacimiento INT NOT NULL PRIMARY KEY,
    idResidente INT NULL,
    Fecha DATETIME NULL
)
GO
CREATE TABLE TipParentesco (
    idTipParentesco INT NOT NULL PRIMARY KEY,
    desTipParentesco NVARCHAR(50) NULL
)
GO
CREATE TABLE Familiar (
    idFamiliar INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(100) NULL,
    Apellido1 NVARCHAR(100) NULL,
    Apellido2 NVARCHAR(100) NULL,
    idTipIdentificacion INT NULL
)
GO
CREATE TABLE FamContacto (
    idFamContacto INT NOT NULL PRIMARY KEY,
    idFamiliar INT NULL,
    NumTelefono NVARCHAR(20) NULL
)
GO
CREATE TABLE RlResFam (
    idRlResFam INT NOT NULL PRIMARY KEY,
    idResidente INT NULL,
    idFamiliar INT NULL,
    idTipParentesco INT NULL,
    Responsable BIT NULL,
    Tutor BIT NULL,
    Defensor BIT NULL
)
GO
INSERT INTO Residente (idResidente, Nombre, Apellido1, Apellido2, EstadoResidente) VALUES (1, 'Carmen', 'López', 'Gil', 1)
GO
INSERT INTO Residente (idResidente, Nombre, Apellido1, Apellido2, EstadoResidente) VALUES (2, 'José', 'Martín', 'Sanz', 1)
GO
INSERT INTO TipSexo (idTipSexo, desTipSexo) VALUES (1, 'HOMBRE')
GO
INSERT INTO TipSexo (idTipSexo, desTipSexo) VALUES (2, 'MUJER')
GO
INSERT INTO ResAnexo (idResAnexo, idResidente, NumSegSocial, NumIdentificacion, LetraIdentificacion, idTipSexo, Fecha) VALUES (1, 1, '281234567890', '12345678', 'Z', 2, '01/03/2024')
GO
INSERT INTO ResAnexo (idResAnexo, idResidente, NumSegSocial, NumIdentificacion, LetraIdentificacion, idTipSexo, Fecha) VALUES (2, 2, '289876543210', '87654321', 'X', 1, '15/06/2025')
GO
INSERT INTO ResNacimiento (idResNacimiento, idResidente, Fecha) VALUES (1, 1, '20/05/1938')
GO
INSERT INTO ResNacimiento (idResNacimiento, idResidente, Fecha) VALUES (2, 2, '02/11/1941')
GO
INSERT INTO TipParentesco (idTipParentesco, desTipParentesco) VALUES (0, '')
GO
INSERT INTO TipParentesco (idTipParentesco, desTipParentesco) VALUES (1, 'Hijo/a')
GO
INSERT INTO TipParentesco (idTipParentesco, desTipParentesco) VALUES (2, 'Sobrino/a')
GO
INSERT INTO Familiar (idFamiliar, Nombre, Apellido1, Apellido2, idTipIdentificacion) VALUES (1, 'Lucía', 'Pérez', 'López', 1)
GO
INSERT INTO Familiar (idFamiliar, Nombre, Apellido1, Apellido2, idTipIdentificacion) VALUES (2, 'Pablo', 'Martín', 'Ruiz', 1)
GO
INSERT INTO FamContacto (idFamContacto, idFamiliar, NumTelefono) VALUES (1, 1, '600111222')
GO
INSERT INTO FamContacto (idFamContacto, idFamiliar, NumTelefono) VALUES (2, 2, '600333444')
GO
INSERT INTO RlResFam (idRlResFam, idResidente, idFamiliar, idTipParentesco, Responsable, Tutor, Defensor) VALUES (1, 1, 1, 1, 1, 0, 0)
GO
INSERT INTO RlResFam (idRlResFam, idResidente, idFamiliar, idTipParentesco, Responsable, Tutor, Defensor) VALUES (2, 2, 2, 2, 0, 1, 0)
GO
-- Sports: seasons, competitions with their configuration, teams and their members (PREEATarjetas, player cards),
-- matchdays, matches, fields and referees (PREEAClasificacion, standings, and NEGPartido).
CREATE TABLE Temporada (
    idTemporada INT NOT NULL PRIMARY KEY,
    Temporada NVARCHAR(50) NULL,
    Actual BIT NULL
)
GO
CREATE TABLE Competicion (
    idCompeticion INT NOT NULL PRIMARY KEY,
    Competicion NVARCHAR(100) NULL
)
GO
CREATE TABLE CategoriaCompeticion (
    idCategoriaCompeticion INT NOT NULL PRIMARY KEY,
    CategoriaCompeticion NVARCHAR(50) NULL
)
GO
CREATE TABLE TipDivision (
    idTipDivision INT NOT NULL PRIMARY KEY,
    DesTipDivision NVARCHAR(50) NULL
)
GO
CREATE TABLE TipNivel (
    idTipNivel INT NOT NULL PRIMARY KEY,
    DesTipNivel NVARCHAR(50) NULL
)
GO
CREATE TABLE ComConfiguracion (
    idComConfiguracion INT NOT NULL PRIMARY KEY,
    idCompeticion INT NULL,
    idTemporada INT NULL,
    idCategoriaCompeticion INT NULL,
    idTipDivision INT NULL,
    idTipNivel INT NULL
)
GO
CREATE TABLE Equipo (
    idEquipo INT NOT NULL PRIMARY KEY,
    Equipo NVARCHAR(100) NULL,
    NumOficial NVARCHAR(20) NULL,
    Ciudad NVARCHAR(100) NULL
)
GO
CREATE TABLE ComEquipo (
    idComEquipo INT NOT NULL PRIMARY KEY,
    idCompeticion INT NULL,
    idEquipo INT NULL,
    Equipo NVARCHAR(100) NULL
)
GO
CREATE TABLE EquCompeticion (
    idEquCompeticion INT NOT NULL PRIMARY KEY,
    idEquipo INT NULL,
    idTemporada INT NULL,
    idCategoriaCompeticion INT NULL,
    idTipDivision INT NULL,
    idTipNivel INT NULL
)
GO
CREATE TABLE EquComponente (
    idEquComponente INT NOT NULL PRIMARY KEY,
    idEquipo INT NULL,
    idPersonal INT NULL,
    idTemporada INT NULL,
    NIF NVARCHAR(20) NULL,
    Foto NVARCHAR(250) NULL,
    Fecha DATETIME NULL,
    PagaMutua BIT NULL
)
GO
CREATE TABLE ComJornada (
    idComJornada INT NOT NULL PRIMARY KEY,
    idCompeticion INT NULL,
    NumJornada INT NULL,
    Fecha DATETIME NULL
)
GO
CREATE TABLE Campo (
    idCampo INT NOT NULL PRIMARY KEY,
    Codigo NVARCHAR(20) NULL,
    Campo NVARCHAR(100) NULL
)
GO
CREATE TABLE Arbitro (
    idArbitro INT NOT NULL PRIMARY KEY,
    Licencia NVARCHAR(20) NULL,
    Nombre NVARCHAR(100) NULL
)
GO
CREATE TABLE TipEstadoPartido (
    idTipEstadoPartido INT NOT NULL PRIMARY KEY,
    DesTipEstadoPartido NVARCHAR(50) NULL
)
GO
CREATE TABLE TipListado (
    idTipListado INT NOT NULL PRIMARY KEY,
    DesTipListado NVARCHAR(50) NULL
)
GO
CREATE TABLE ComPartido (
    idComPartido INT NOT NULL PRIMARY KEY,
    idCompeticion INT NULL,
    NumJornada INT NULL,
    idEquipoLocal INT NULL,
    idEquipoVisitante INT NULL,
    GolesLocal INT NULL,
    GolesVisitante INT NULL,
    idCampo INT NULL,
    Fecha NVARCHAR(10) NULL,
    Hora NVARCHAR(8) NULL
)
GO
CREATE TABLE ComPartidoArbitraje (
    idComPartidoArbitraje INT NOT NULL PRIMARY KEY,
    idComPartido INT NULL,
    idArbitro1 INT NULL,
    idArbitro2 INT NULL,
    idCrono INT NULL
)
GO
CREATE TABLE ComPartidoAsistencia (
    idComPartidoAsistencia INT NOT NULL PRIMARY KEY,
    idComPartido INT NULL,
    idEquComponente INT NULL
)
GO
CREATE PROCEDURE PBuscar_Competicion @opcional INT = -1, @caso INT = -1 AS
SELECT idCompeticion, Competicion FROM Competicion ORDER BY idCompeticion
GO
CREATE PROCEDURE PBuscar_Campo @opcional INT = -1, @caso INT = -1 AS
SELECT idCampo, Codigo, Campo FROM Campo ORDER BY idCampo
GO
CREATE PROCEDURE PBuscar_Arbitro @opcional INT = -1, @caso INT = -1 AS
SELECT idArbitro, Licencia, Nombre FROM Arbitro ORDER BY idArbitro
GO
-- The matches of a matchday (@tipListado 1) or the standings up to it (2), with their field and referees.
CREATE PROCEDURE PEA_EA_Clasificacion_T_General @tipListado INT, @idCompeticion INT, @jornada INT AS
IF @tipListado = 2
    EXEC Clasificacion_RPT 0, @idCompeticion, @jornada
ELSE
    SELECT ComPartido.idComPartido, ComPartido.NumJornada AS Jornada, Local.Equipo AS Local, ComPartido.GolesLocal, ComPartido.GolesVisitante,
        Visitante.Equipo AS Visitante, ComPartido.Fecha, ComPartido.Hora, ComPartido.idCampo, Campo.Campo,
        ComPartidoArbitraje.idArbitro1, A1.Nombre AS Arbitro1, ComPartidoArbitraje.idArbitro2, A2.Nombre AS Arbitro2,
        ComPartidoArbitraje.idCrono, A3.Nombre AS Crono
    FROM ComPartido LEFT OUTER JOIN Equipo Local ON ComPartido.idEquipoLocal = Local.idEquipo
        LEFT OUTER JOIN Equipo Visitante ON ComPartido.idEquipoVisitante = Visitante.idEquipo
        LEFT OUTER JOIN Campo ON ComPartido.idCampo = Campo.idCampo
        LEFT OUTER JOIN ComPartidoArbitraje ON ComPartido.idComPartido = ComPartidoArbitraje.idComPartido
        LEFT OUTER JOIN Arbitro A1 ON ComPartidoArbitraje.idArbitro1 = A1.idArbitro
        LEFT OUTER JOIN Arbitro A2 ON ComPartidoArbitraje.idArbitro2 = A2.idArbitro
        LEFT OUTER JOIN Arbitro A3 ON ComPartidoArbitraje.idCrono = A3.idArbitro
    WHERE ComPartido.idCompeticion = @idCompeticion AND ComPartido.NumJornada = @jornada
    ORDER BY ComPartido.idComPartido
GO
-- Clasificacion.rpt's data: each team's played, won, drawn and lost matches, goals and points (3 a win, 1 a draw)
-- over the played matches of the competition up to @jornada (0: all of them).
CREATE PROCEDURE Clasificacion_RPT @opcional INT, @idCompeticion INT, @jornada INT AS
SELECT Equipo.Equipo, COUNT(*) AS Jugados,
    SUM(CASE WHEN P.GF > P.GC THEN 1 ELSE 0 END) AS Ganados,
    SUM(CASE WHEN P.GF = P.GC THEN 1 ELSE 0 END) AS Empatados,
    SUM(CASE WHEN P.GF < P.GC THEN 1 ELSE 0 END) AS Perdidos,
    SUM(P.GF) AS GolesFavor, SUM(P.GC) AS GolesContra,
    SUM(CASE WHEN P.GF > P.GC THEN 3 WHEN P.GF = P.GC THEN 1 ELSE 0 END) AS Puntos
FROM (SELECT idEquipoLocal AS idEquipo, GolesLocal AS GF, GolesVisitante AS GC FROM ComPartido
        WHERE idCompeticion = @idCompeticion AND (@jornada = 0 OR NumJornada <= @jornada) AND GolesLocal IS NOT NULL
      UNION ALL
      SELECT idEquipoVisitante, GolesVisitante, GolesLocal FROM ComPartido
        WHERE idCompeticion = @idCompeticion AND (@jornada = 0 OR NumJornada <= @jornada) AND GolesLocal IS NOT NULL) P
    INNER JOIN Equipo ON P.idEquipo = Equipo.idEquipo
GROUP BY Equipo.Equipo
ORDER BY Puntos DESC, GolesFavor DESC
GO
INSERT INTO Temporada (idTemporada, Temporada, Actual) VALUES (1, '2026/2027', 1)
GO
INSERT INTO Competicion (idCompeticion, Competicion) VALUES (1, 'Liga Senior')
GO
INSERT INTO Competicion (idCompeticion, Competicion) VALUES (2, 'Copa Veteranos')
GO
INSERT INTO CategoriaCompeticion (idCategoriaCompeticion, CategoriaCompeticion) VALUES (1, 'Senior')
GO
INSERT INTO TipDivision (idTipDivision, DesTipDivision) VALUES (1, 'Primera')
GO
INSERT INTO TipNivel (idTipNivel, DesTipNivel) VALUES (1, 'Regional')
GO
INSERT INTO ComConfiguracion (idComConfiguracion, idCompeticion, idTemporada, idCategoriaCompeticion, idTipDivision, idTipNivel) VALUES (1, 1, 1, 1, 1, 1)
GO
INSERT INTO ComConfiguracion (idComConfiguracion, idCompeticion, idTemporada, idCategoriaCompeticion, idTipDivision, idTipNivel) VALUES (2, 2, 1, 1, 1, 1)
GO
INSERT INTO Equipo (idEquipo, Equipo, NumOficial, Ciudad) VALUES (1, 'Atlético Olmos', 'Z-101', 'Zaragoza')
GO
INSERT INTO Equipo (idEquipo, Equipo, NumOficial, Ciudad) VALUES (2, 'Deportivo Ebro', 'Z-102', 'Zaragoza')
GO
INSERT INTO Equipo (idEquipo, Equipo, NumOficial, Ciudad) VALUES (3, 'Unión Moncayo', 'Z-103', 'Tarazona')
GO
INSERT INTO ComEquipo (idComEquipo, idCompeticion, idEquipo, Equipo) VALUES (1, 1, 1, 'Atlético Olmos')
GO
INSERT INTO ComEquipo (idComEquipo, idCompeticion, idEquipo, Equipo) VALUES (2, 1, 2, 'Deportivo Ebro')
GO
INSERT INTO ComEquipo (idComEquipo, idCompeticion, idEquipo, Equipo) VALUES (3, 1, 3, 'Unión Moncayo')
GO
INSERT INTO EquCompeticion (idEquCompeticion, idEquipo, idTemporada, idCategoriaCompeticion, idTipDivision, idTipNivel) VALUES (1, 1, 1, 1, 1, 1)
GO
INSERT INTO ComJornada (idComJornada, idCompeticion, NumJornada, Fecha) VALUES (1, 1, 1, '05/12/2026')
GO
INSERT INTO ComJornada (idComJornada, idCompeticion, NumJornada, Fecha) VALUES (2, 1, 2, '12/12/2026')
GO
INSERT INTO Campo (idCampo, Codigo, Campo) VALUES (1, 'C1', 'Campo Municipal')
GO
INSERT INTO Campo (idCampo, Codigo, Campo) VALUES (2, 'C2', 'Polideportivo Norte')
GO
INSERT INTO Arbitro (idArbitro, Licencia, Nombre) VALUES (1, 'AR-11', 'Marta Soler')
GO
INSERT INTO Arbitro (idArbitro, Licencia, Nombre) VALUES (2, 'AR-12', 'Jorge Vidal')
GO
INSERT INTO TipEstadoPartido (idTipEstadoPartido, DesTipEstadoPartido) VALUES (1, 'Jugado')
GO
INSERT INTO TipListado (idTipListado, DesTipListado) VALUES (1, 'Resultados')
GO
INSERT INTO TipListado (idTipListado, DesTipListado) VALUES (2, 'Clasificación')
GO
INSERT INTO ComPartido (idComPartido, idCompeticion, NumJornada, idEquipoLocal, idEquipoVisitante, GolesLocal, GolesVisitante, idCampo, Fecha, Hora) VALUES (1, 1, 1, 1, 2, 2, 1, 1, '05/12/2026', '17:00')
GO
INSERT INTO ComPartido (idComPartido, idCompeticion, NumJornada, idEquipoLocal, idEquipoVisitante, GolesLocal, GolesVisitante, idCampo, Fecha, Hora) VALUES (2, 1, 2, 3, 1, 0, 0, 2, '12/12/2026', '18:00')
GO
INSERT INTO ComPartido (idComPartido, idCompeticion, NumJornada, idEquipoLocal, idEquipoVisitante, GolesLocal, GolesVisitante, idCampo, Fecha, Hora) VALUES (3, 1, 2, 2, 3, 3, 1, NULL, '12/12/2026', '19:30')
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, SQLValido, NCopias, VistaPrevia, idCfgTipInforme) VALUES (9030, 9030, 'Clasificacion.rpt', 'Clasificación', '\RECURSOS\RPT\', NULL, 1, 1, 2)
GO
-- Player cards (PREEATarjetas.EA_Tarjetas_T_General): the team's members in the season with their card data; the cards
-- table TMPTarjetas is made by the screen, the photo goes in with UPLOADTMPTARJETASPER and PTarjetas_RPT reads one.
CREATE PROCEDURE PEA_EA_Tarjetas_T_General @idEquipo INT, @Equipo NVARCHAR(100), @NumOficial NVARCHAR(20), @idCompeticion INT,
    @Competicion NVARCHAR(100), @idCategoria INT, @Categoria NVARCHAR(50), @idDivision INT, @Division NVARCHAR(50),
    @idNivel INT, @Nivel NVARCHAR(50) AS
SELECT CAST(0 AS BIT) AS Seleccion, Personal.idPersonal, Personal.Nombre + ' ' + Personal.Apellido1 + ' ' + Personal.Apellido2 AS Personal,
    EquComponente.NIF, EquComponente.Foto, EquComponente.Fecha, Temporada.idTemporada, Temporada.Temporada, EquComponente.PagaMutua,
    @idEquipo AS idEquipo, @Equipo AS Equipo, @NumOficial AS NumOficial, Equipo.Ciudad AS CiudadEquipo, @idCompeticion AS idCompeticion,
    @Competicion AS Competicion, @idCategoria AS idCategoria, @Categoria AS Categoria, @idDivision AS idDivision, @Division AS Division,
    @idNivel AS idNivel, @Nivel AS Nivel
FROM EquComponente INNER JOIN Personal ON EquComponente.idPersonal = Personal.idPersonal
    INNER JOIN Temporada ON EquComponente.idTemporada = Temporada.idTemporada
    INNER JOIN Equipo ON EquComponente.idEquipo = Equipo.idEquipo
WHERE EquComponente.idEquipo = @idEquipo AND Temporada.Actual = 1
ORDER BY Personal.idPersonal
GO
CREATE PROCEDURE UPLOADTMPTARJETASPER @opcional IMAGE, @caso INT AS
UPDATE TMPTarjetas SET FotoImg = @opcional WHERE idPersonal = @caso
GO
CREATE PROCEDURE PTarjetas_RPT @idPersonal NVARCHAR(10) AS
SELECT * FROM TMPTarjetas WHERE idPersonal = CAST(@idPersonal AS INT)
GO
INSERT INTO Personal (idPersonal, Nombre, Apellido1, Apellido2) VALUES (9000, 'Sergio', 'Lahoz', 'Gracia')
GO
INSERT INTO Personal (idPersonal, Nombre, Apellido1, Apellido2) VALUES (9001, 'Iván', 'Royo', 'Pardo')
GO
INSERT INTO Personal (idPersonal, Nombre, Apellido1, Apellido2) VALUES (9002, 'Raúl', 'Tena', 'Bueno')
GO
INSERT INTO PerAnexo (idPerAnexo, idPersonal, idTipEstadoPersonal, idTipPersonal) VALUES (9000, 9000, 1, 1)
GO
INSERT INTO PerAnexo (idPerAnexo, idPersonal, idTipEstadoPersonal, idTipPersonal) VALUES (9001, 9001, 1, 1)
GO
INSERT INTO PerAnexo (idPerAnexo, idPersonal, idTipEstadoPersonal, idTipPersonal) VALUES (9002, 9002, 1, 1)
GO
INSERT INTO EquComponente (idEquComponente, idEquipo, idPersonal, idTemporada, NIF, Foto, Fecha, PagaMutua) VALUES (1, 1, 9000, 1, '11111111H', 'RECURSOS/IMAGENES/cabecera.png', '01/09/2026', 1)
GO
INSERT INTO EquComponente (idEquComponente, idEquipo, idPersonal, idTemporada, NIF, Foto, Fecha, PagaMutua) VALUES (2, 1, 9001, 1, '22222222J', 'RECURSOS/IMAGENES/cabecera.png', '01/09/2026', 0)
GO
INSERT INTO EquComponente (idEquComponente, idEquipo, idPersonal, idTemporada, NIF, Foto, Fecha, PagaMutua) VALUES (3, 1, 9002, 1, '', 'RECURSOS/IMAGENES/cabecera.png', '01/09/2026', 0)
GO
-- Medical appointments (PREAgendaMedico: frmCita, frmNuevoReg, frmNuevoTratamiento, frmImprimirCitas): billing
-- entities, their patients and billable concepts, treatments, the appointments (the screen inserts by position) and the
-- day's print.
CREATE TABLE TipAgeCita (
    idTipAgeCita INT NOT NULL PRIMARY KEY,
    DesTipAgeCita NVARCHAR(50) NULL
)
GO
CREATE TABLE TipRegistro (
    idTipRegistro INT NOT NULL PRIMARY KEY,
    DesTipRegistro NVARCHAR(50) NULL
)
GO
CREATE TABLE TipSala (
    idTipSala INT NOT NULL PRIMARY KEY,
    DesTipSala NVARCHAR(50) NULL
)
GO
CREATE TABLE EntFacturable (
    idEntFacturable INT NOT NULL PRIMARY KEY,
    RazonSocial NVARCHAR(200) NULL
)
GO
CREATE TABLE Paciente (
    idPaciente INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(100) NULL,
    Apellido1 NVARCHAR(100) NULL,
    Apellido2 NVARCHAR(100) NULL
)
GO
CREATE TABLE RlEntPac (
    idRlEntPac INT NOT NULL PRIMARY KEY,
    idEntFacturable INT NULL,
    idPaciente INT NULL
)
GO
CREATE TABLE RlEntCnt (
    idRlEntCnt INT NOT NULL PRIMARY KEY,
    idEntFacturable INT NULL,
    idCntFacturable INT NULL,
    Precio FLOAT NULL,
    NumSesiones INT NULL
)
GO
CREATE TABLE AgeTratamiento (
    idAgeTratamiento INT NOT NULL PRIMARY KEY,
    idPaciente INT NULL,
    Tratamiento NVARCHAR(200) NULL
)
GO
CREATE TABLE AgeCita (
    idAgeCita INT NOT NULL PRIMARY KEY,
    idTipAgeCita INT NULL,
    Fecha DATETIME NULL,
    HoraInicio NVARCHAR(8) NULL,
    HoraFin NVARCHAR(8) NULL,
    idEntFacturable INT NULL,
    idPaciente INT NULL,
    idPersonal INT NULL,
    idRlEntCnt INT NULL,
    idTipSala INT NULL,
    idTipRegistro INT NULL,
    Observaciones NVARCHAR(500) NULL,
    Documentacion NVARCHAR(500) NULL,
    Recepcionada INT NULL,
    Confirmar INT NULL,
    idAgeDiario INT NULL,
    idFaVenta INT NULL,
    idAgeTratamiento INT NULL
)
GO
-- The appointments of @Fecha, of one professional (@Todos 'PERSONAL') or all, of one billing entity or all (-1),
-- received / confirmed or not (1 / 0; -1 either).
CREATE PROCEDURE PAgendaMedico_CitasDiarias_RPT @Profesional INT, @Fecha DATETIME, @Todos NVARCHAR(10), @identidad INT,
    @Recepcionada INT, @Confirmada INT AS
SELECT AgeCita.idAgeCita, AgeCita.Fecha, AgeCita.HoraInicio, AgeCita.HoraFin,
    Paciente.Nombre + ' ' + Paciente.Apellido1 + ' ' + Paciente.Apellido2 AS Paciente, EntFacturable.RazonSocial,
    Personal.Nombre + ' ' + Personal.Apellido1 AS Profesional, TipAgeCita.DesTipAgeCita, TipSala.DesTipSala,
    AgeTratamiento.Tratamiento, AgeCita.Observaciones, AgeCita.Recepcionada, AgeCita.Confirmar
FROM AgeCita LEFT OUTER JOIN Paciente ON AgeCita.idPaciente = Paciente.idPaciente
    LEFT OUTER JOIN EntFacturable ON AgeCita.idEntFacturable = EntFacturable.idEntFacturable
    LEFT OUTER JOIN Personal ON AgeCita.idPersonal = Personal.idPersonal
    LEFT OUTER JOIN TipAgeCita ON AgeCita.idTipAgeCita = TipAgeCita.idTipAgeCita
    LEFT OUTER JOIN TipSala ON AgeCita.idTipSala = TipSala.idTipSala
    LEFT OUTER JOIN AgeTratamiento ON AgeCita.idAgeTratamiento = AgeTratamiento.idAgeTratamiento
WHERE AgeCita.Fecha = @Fecha AND (@Todos = 'TODOS' OR AgeCita.idPersonal = @Profesional)
    AND (@identidad = -1 OR AgeCita.idEntFacturable = @identidad)
    AND (@Recepcionada = -1 OR AgeCita.Recepcionada = @Recepcionada) AND (@Confirmada = -1 OR AgeCita.Confirmar = @Confirmada)
ORDER BY AgeCita.HoraInicio
GO
INSERT INTO TipAgeCita (idTipAgeCita, DesTipAgeCita) VALUES (1, 'Consulta')
GO
INSERT INTO TipAgeCita (idTipAgeCita, DesTipAgeCita) VALUES (2, 'Revisión')
GO
INSERT INTO TipRegistro (idTipRegistro, DesTipRegistro) VALUES (1, 'Presencial')
GO
INSERT INTO TipRegistro (idTipRegistro, DesTipRegistro) VALUES (2, 'Telefónica')
GO
INSERT INTO TipSala (idTipSala, DesTipSala) VALUES (1, 'Sala 1')
GO
INSERT INTO TipSala (idTipSala, DesTipSala) VALUES (2, 'Fisioterapia')
GO
INSERT INTO EntFacturable (idEntFacturable, RazonSocial) VALUES (1, 'Mutua Aragonesa')
GO
INSERT INTO EntFacturable (idEntFacturable, RazonSocial) VALUES (2, 'Particular')
GO
INSERT INTO Paciente (idPaciente, Nombre, Apellido1, Apellido2) VALUES (1, 'Ana', 'Sanz', 'Ruiz')
GO
INSERT INTO Paciente (idPaciente, Nombre, Apellido1, Apellido2) VALUES (2, 'Luis', 'Gil', 'Mora')
GO
INSERT INTO RlEntPac (idRlEntPac, idEntFacturable, idPaciente) VALUES (1, 1, 1)
GO
INSERT INTO RlEntPac (idRlEntPac, idEntFacturable, idPaciente) VALUES (2, 2, 2)
GO
INSERT INTO RlEntCnt (idRlEntCnt, idEntFacturable, idCntFacturable, Precio, NumSesiones) VALUES (1, 1, 1, 30, 10)
GO
INSERT INTO AgeTratamiento (idAgeTratamiento, idPaciente, Tratamiento) VALUES (1, 1, 'Rehabilitación de rodilla')
GO
INSERT INTO AgeCita VALUES (1, 1, '15/12/2026', '09:00', '09:30', 1, 1, 1, 1, 2, 1, 'Primera sesión', '', 1, 1, NULL, NULL, 1)
GO
INSERT INTO AgeCita VALUES (2, 2, '15/12/2026', '10:00', '10:20', 2, 2, 1, NULL, 1, 1, '', '', 0, 1, NULL, NULL, NULL)
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, SQLValido, NCopias, VistaPrevia, idCfgTipInforme) VALUES (9050, 9050, 'InformeCitasDiarias.rpt', 'Citas del día', '\RECURSOS\RPT\', NULL, 1, 1, 2)
GO
-- Agenda and communications (PREAgenda.Agenda_T_Comunicacion, EvdeLia.Agenda_F_Comunicacion, NEGAgenda): the entries,
-- their links to staff, residents, clients, suppliers and projects, the staff's computers for the network notice,
-- and the days of warning per menu entry.
CREATE TABLE AgeDiario (
    idAgeDiario INT NOT NULL PRIMARY KEY,
    Descripcion NVARCHAR(500) NULL,
    Fecha DATETIME NULL,
    HoraInicio NVARCHAR(8) NULL,
    HoraFinal NVARCHAR(8) NULL,
    idClasificacionAgeDiario INT NULL,
    idTipEstadoDia INT NULL,
    Asunto NVARCHAR(200) NULL,
    FecInicio DATETIME NULL,
    FecFin DATETIME NULL,
    idTablaRel INT NULL,
    NomTablaRel NVARCHAR(100) NULL,
    NomFormulario NVARCHAR(100) NULL,
    DiasAntelacion INT NULL DEFAULT 0,
    idTipCita INT NULL,
    Ubicacion NVARCHAR(200) NULL
)
GO
CREATE TABLE RLAgePer (
    idRlAgePer INT NOT NULL PRIMARY KEY,
    idAgeDiario INT NULL,
    idPersonal INT NULL,
    Propietario BIT NULL,
    Leido BIT NULL,
    Confirmado BIT NULL,
    idPerLeyenda INT NULL
)
GO
CREATE TABLE RLAgeRes (
    idRlAgeRes INT NOT NULL PRIMARY KEY,
    idAgeDiario INT NULL,
    idResidente INT NULL
)
GO
CREATE TABLE RLAgeCli (
    IdRLAgeCli INT NOT NULL PRIMARY KEY,
    idAgeDiario INT NULL,
    idCliente INT NULL
)
GO
CREATE TABLE RLAgePro (
    IdRLAgePro INT NOT NULL PRIMARY KEY,
    idAgeDiario INT NULL,
    idProveedor INT NULL
)
GO
CREATE TABLE RLAgePry (
    IdRLAgePry INT NOT NULL PRIMARY KEY,
    idAgeDiario INT NULL,
    idPryGestion INT NULL
)
GO
CREATE TABLE UpdateEquipoRed (
    idUpdateEquipoRed INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(100) NULL,
    idPersonal INT NULL
)
GO
CREATE TABLE CfgConfigAvisoAgenda (
    idCfgConfigAvisoAgenda INT NOT NULL PRIMARY KEY,
    idCfgCampo INT NULL,
    DiasAviso INT NULL
)
GO
-- The network notice (net send to the named computer) has no network to go to here: the call is answered and
-- nothing is sent.
CREATE PROCEDURE ENVIOMENSAJE @mensaje NVARCHAR(500), @equipo NVARCHAR(100) AS
RETURN 0
GO
INSERT INTO UpdateEquipoRed (idUpdateEquipoRed, Nombre, idPersonal) VALUES (1, 'PC-RECEPCION', 9000)
GO
INSERT INTO CfgConfigAvisoAgenda (idCfgConfigAvisoAgenda, idCfgCampo, DiasAviso) VALUES (1, 9050, 2)
GO
INSERT INTO AgeDiario (idAgeDiario, Descripcion, Fecha, HoraInicio, HoraFinal, idClasificacionAgeDiario, idTipEstadoDia, Asunto, FecInicio, FecFin, DiasAntelacion, idTipCita) VALUES (1, 'Revisar la medicación de la planta baja', '15/12/2026', '09:00', '10:00', 0, 0, 'Medicación', '15/12/2026', '15/12/2026', 0, 1)
GO
INSERT INTO AgeDiario (idAgeDiario, Descripcion, Fecha, HoraInicio, HoraFinal, idClasificacionAgeDiario, idTipEstadoDia, Asunto, FecInicio, FecFin, DiasAntelacion, idTipCita) VALUES (2, 'Reunión con las familias', '17/12/2026', '17:00', '18:00', 0, 0, 'Familias', '17/12/2026', '17/12/2026', 3, 1)
GO
INSERT INTO RLAgePer (idRlAgePer, idAgeDiario, idPersonal, Propietario, Leido, Confirmado, idPerLeyenda) VALUES (1, 1, 1, 1, 1, 0, 3)
GO
INSERT INTO RLAgePer (idRlAgePer, idAgeDiario, idPersonal, Propietario, Leido, Confirmado, idPerLeyenda) VALUES (2, 2, 1, 1, 0, 0, 3)
GO
INSERT INTO RLAgeRes (idRlAgeRes, idAgeDiario, idResidente) VALUES (1, 1, 1)
GO
-- Social-services beneficiaries (PREUsuario's Usuario_T_General / Usuario_F_General): the beneficiary (header boxes
-- text_0..10) and the tabs joined so far: reception (usuacogida), resources (usuaccion), courses (usucurso) and related
-- beneficiaries (usurelausuario, BtnUsuario).
CREATE TABLE TipAñoFotocopiadoDNI (
    idTipAñoFotocopiadoDNI INT NOT NULL PRIMARY KEY,
    desTipAñoFotocopiadoDNI NVARCHAR(50) NULL
)
GO
CREATE TABLE TipAccion (
    idTipAccion INT NOT NULL PRIMARY KEY,
    desTipAccion NVARCHAR(50) NULL
)
GO
CREATE TABLE TipCurso (
    idTipCurso INT NOT NULL PRIMARY KEY,
    desTipCurso NVARCHAR(50) NULL
)
GO
CREATE TABLE Usuario (
    idUsuario INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(100) NULL,
    Apellidos NVARCHAR(200) NULL,
    NumExpediente NVARCHAR(20) NULL,
    NumVisitas INT NULL,
    PrimeraVisita NVARCHAR(10) NULL,
    UltimaVisita NVARCHAR(10) NULL,
    Sancion BIT NULL DEFAULT 0,
    InfoSancion NVARCHAR(200) NULL,
    FotocopiaDNI BIT NULL DEFAULT 0,
    idTipAñoFotocopiadoDNI INT NULL DEFAULT 0
)
GO
CREATE TABLE UsuAcogida (
    idUsuAcogida INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    Fecha DATETIME NULL,
    Acogida NVARCHAR(100) NULL,
    Observaciones NVARCHAR(500) NULL,
    IMI NVARCHAR(20) NULL,
    NumLotes INT NULL,
    NumCarnet NVARCHAR(20) NULL
)
GO
CREATE TABLE UsuAccion (
    idUsuAccion INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    Fecha DATETIME NULL,
    idTipAccion INT NULL DEFAULT 0,
    Cantidad FLOAT NULL,
    Importe FLOAT NULL
)
GO
CREATE TABLE UsuCurso (
    idUsuCurso INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    idTipCurso INT NULL DEFAULT 0,
    Fecha DATETIME NULL,
    Descripcion NVARCHAR(200) NULL,
    Lugar NVARCHAR(100) NULL,
    Observaciones NVARCHAR(500) NULL
)
GO
CREATE TABLE UsuRelaUsuario (
    idUsuRelaUsuario INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    idTipParentesco INT NULL DEFAULT 0,
    idUsuarioRel INT NULL,
    NomUsuarioRel NVARCHAR(100) NULL
)
GO
-- The beneficiaries' other tabs (annex, resources, mediator, employment, housing, assistance, contracts,
-- psychological support, legal advice), each with its lookup tables.
CREATE TABLE TipPais (
    idTipPais INT NOT NULL PRIMARY KEY,
    desTipPais NVARCHAR(50) NULL
)
GO
INSERT INTO TipPais (idTipPais, desTipPais) VALUES (0, '')
GO
INSERT INTO TipPais (idTipPais, desTipPais) VALUES (1, 'Marruecos')
GO
INSERT INTO TipPais (idTipPais, desTipPais) VALUES (2, 'Rumanía')
GO
CREATE TABLE TipNacionalidad (
    idTipNacionalidad INT NOT NULL PRIMARY KEY,
    desTipNacionalidad NVARCHAR(50) NULL
)
GO
INSERT INTO TipNacionalidad (idTipNacionalidad, desTipNacionalidad) VALUES (0, '')
GO
INSERT INTO TipNacionalidad (idTipNacionalidad, desTipNacionalidad) VALUES (1, 'Marroquí')
GO
INSERT INTO TipNacionalidad (idTipNacionalidad, desTipNacionalidad) VALUES (2, 'Rumana')
GO
CREATE TABLE TipPermiso (
    idTipPermiso INT NOT NULL PRIMARY KEY,
    desTipPermiso NVARCHAR(50) NULL
)
GO
INSERT INTO TipPermiso (idTipPermiso, desTipPermiso) VALUES (0, '')
GO
INSERT INTO TipPermiso (idTipPermiso, desTipPermiso) VALUES (1, 'Residencia')
GO
INSERT INTO TipPermiso (idTipPermiso, desTipPermiso) VALUES (2, 'Residencia y trabajo')
GO
CREATE TABLE TipNivelEstudio (
    idTipNivelEstudio INT NOT NULL PRIMARY KEY,
    desTipNivelEstudio NVARCHAR(50) NULL
)
GO
INSERT INTO TipNivelEstudio (idTipNivelEstudio, desTipNivelEstudio) VALUES (0, '')
GO
INSERT INTO TipNivelEstudio (idTipNivelEstudio, desTipNivelEstudio) VALUES (1, 'Primarios')
GO
INSERT INTO TipNivelEstudio (idTipNivelEstudio, desTipNivelEstudio) VALUES (2, 'Secundarios')
GO
CREATE TABLE TipSituacionLaboral (
    idTipSituacionLaboral INT NOT NULL PRIMARY KEY,
    desTipSituacionLaboral NVARCHAR(50) NULL
)
GO
INSERT INTO TipSituacionLaboral (idTipSituacionLaboral, desTipSituacionLaboral) VALUES (0, '')
GO
INSERT INTO TipSituacionLaboral (idTipSituacionLaboral, desTipSituacionLaboral) VALUES (1, 'Desempleado')
GO
INSERT INTO TipSituacionLaboral (idTipSituacionLaboral, desTipSituacionLaboral) VALUES (2, 'Ocupado')
GO
INSERT INTO TipSituacionLaboral (idTipSituacionLaboral, desTipSituacionLaboral) VALUES (3, 'Inactivo')
GO
CREATE TABLE TipCatalogacionEdad (
    idTipCatalogacionEdad INT NOT NULL PRIMARY KEY,
    desTipCatalogacionEdad NVARCHAR(50) NULL
)
GO
INSERT INTO TipCatalogacionEdad (idTipCatalogacionEdad, desTipCatalogacionEdad) VALUES (0, '')
GO
INSERT INTO TipCatalogacionEdad (idTipCatalogacionEdad, desTipCatalogacionEdad) VALUES (1, 'Menor de 25')
GO
INSERT INTO TipCatalogacionEdad (idTipCatalogacionEdad, desTipCatalogacionEdad) VALUES (2, 'De 25 a 45')
GO
INSERT INTO TipCatalogacionEdad (idTipCatalogacionEdad, desTipCatalogacionEdad) VALUES (3, 'Mayor de 45')
GO
CREATE TABLE TipEdadParo (
    idTipEdadParo INT NOT NULL PRIMARY KEY,
    desTipEdadParo NVARCHAR(50) NULL
)
GO
INSERT INTO TipEdadParo (idTipEdadParo, desTipEdadParo) VALUES (0, '')
GO
INSERT INTO TipEdadParo (idTipEdadParo, desTipEdadParo) VALUES (1, 'Corta duración')
GO
INSERT INTO TipEdadParo (idTipEdadParo, desTipEdadParo) VALUES (2, 'Larga duración')
GO
CREATE TABLE TipCaracteristicaSector (
    idTipCaracteristicaSector INT NOT NULL PRIMARY KEY,
    desTipCaracteristicaSector NVARCHAR(50) NULL
)
GO
INSERT INTO TipCaracteristicaSector (idTipCaracteristicaSector, desTipCaracteristicaSector) VALUES (0, '')
GO
INSERT INTO TipCaracteristicaSector (idTipCaracteristicaSector, desTipCaracteristicaSector) VALUES (1, 'Agricultura')
GO
INSERT INTO TipCaracteristicaSector (idTipCaracteristicaSector, desTipCaracteristicaSector) VALUES (2, 'Industria')
GO
INSERT INTO TipCaracteristicaSector (idTipCaracteristicaSector, desTipCaracteristicaSector) VALUES (3, 'Construcción')
GO
INSERT INTO TipCaracteristicaSector (idTipCaracteristicaSector, desTipCaracteristicaSector) VALUES (4, 'Servicios')
GO
INSERT INTO TipCaracteristicaSector (idTipCaracteristicaSector, desTipCaracteristicaSector) VALUES (5, 'Hostelería')
GO
INSERT INTO TipCaracteristicaSector (idTipCaracteristicaSector, desTipCaracteristicaSector) VALUES (6, 'Otros')
GO
CREATE TABLE TipSectorEco (
    idTipSectorEco INT NOT NULL PRIMARY KEY,
    desTipSectorEco NVARCHAR(50) NULL
)
GO
INSERT INTO TipSectorEco (idTipSectorEco, desTipSectorEco) VALUES (0, '')
GO
INSERT INTO TipSectorEco (idTipSectorEco, desTipSectorEco) VALUES (1, 'Hostelería')
GO
INSERT INTO TipSectorEco (idTipSectorEco, desTipSectorEco) VALUES (2, 'Agricultura')
GO
CREATE TABLE TipAyuAcogida (
    idTipAyuAcogida INT NOT NULL PRIMARY KEY,
    desTipAyuAcogida NVARCHAR(50) NULL
)
GO
INSERT INTO TipAyuAcogida (idTipAyuAcogida, desTipAyuAcogida) VALUES (0, '')
GO
INSERT INTO TipAyuAcogida (idTipAyuAcogida, desTipAyuAcogida) VALUES (1, 'Ropa')
GO
INSERT INTO TipAyuAcogida (idTipAyuAcogida, desTipAyuAcogida) VALUES (2, 'Alimentos')
GO
CREATE TABLE TipAtencion (
    idTipAtencion INT NOT NULL PRIMARY KEY,
    desTipAtencion NVARCHAR(50) NULL
)
GO
INSERT INTO TipAtencion (idTipAtencion, desTipAtencion) VALUES (0, '')
GO
INSERT INTO TipAtencion (idTipAtencion, desTipAtencion) VALUES (1, 'Acompañamiento')
GO
INSERT INTO TipAtencion (idTipAtencion, desTipAtencion) VALUES (2, 'Traducción oral')
GO
CREATE TABLE TipTraduccionEscritas (
    idTipTraduccionEscritas INT NOT NULL PRIMARY KEY,
    desTipTraduccionEscritas NVARCHAR(50) NULL
)
GO
INSERT INTO TipTraduccionEscritas (idTipTraduccionEscritas, desTipTraduccionEscritas) VALUES (0, '')
GO
INSERT INTO TipTraduccionEscritas (idTipTraduccionEscritas, desTipTraduccionEscritas) VALUES (1, 'Documento sanitario')
GO
INSERT INTO TipTraduccionEscritas (idTipTraduccionEscritas, desTipTraduccionEscritas) VALUES (2, 'Documento escolar')
GO
CREATE TABLE TipSalida (
    idTipSalida INT NOT NULL PRIMARY KEY,
    desTipSalida NVARCHAR(50) NULL
)
GO
INSERT INTO TipSalida (idTipSalida, desTipSalida) VALUES (0, '')
GO
INSERT INTO TipSalida (idTipSalida, desTipSalida) VALUES (1, 'Centro de salud')
GO
INSERT INTO TipSalida (idTipSalida, desTipSalida) VALUES (2, 'Ayuntamiento')
GO
CREATE TABLE TipZonaVivienda (
    idTipZonaVivienda INT NOT NULL PRIMARY KEY,
    desTipZonaVivienda NVARCHAR(50) NULL
)
GO
INSERT INTO TipZonaVivienda (idTipZonaVivienda, desTipZonaVivienda) VALUES (0, '')
GO
INSERT INTO TipZonaVivienda (idTipZonaVivienda, desTipZonaVivienda) VALUES (1, 'Centro')
GO
INSERT INTO TipZonaVivienda (idTipZonaVivienda, desTipZonaVivienda) VALUES (2, 'Periferia')
GO
CREATE TABLE TipTurnoAsistencia (
    idTipTurnoAsistencia INT NOT NULL PRIMARY KEY,
    desTipTurnoAsistencia NVARCHAR(50) NULL
)
GO
INSERT INTO TipTurnoAsistencia (idTipTurnoAsistencia, desTipTurnoAsistencia) VALUES (0, '')
GO
INSERT INTO TipTurnoAsistencia (idTipTurnoAsistencia, desTipTurnoAsistencia) VALUES (1, 'Mañana')
GO
INSERT INTO TipTurnoAsistencia (idTipTurnoAsistencia, desTipTurnoAsistencia) VALUES (2, 'Tarde')
GO
CREATE TABLE TipJornada (
    idTipJornada INT NOT NULL PRIMARY KEY,
    desTipJornada NVARCHAR(50) NULL
)
GO
INSERT INTO TipJornada (idTipJornada, desTipJornada) VALUES (0, '')
GO
INSERT INTO TipJornada (idTipJornada, desTipJornada) VALUES (1, 'Completa')
GO
INSERT INTO TipJornada (idTipJornada, desTipJornada) VALUES (2, 'Parcial')
GO
CREATE TABLE TipSesion (
    idTipSesion INT NOT NULL PRIMARY KEY,
    desTipSesion NVARCHAR(50) NULL
)
GO
INSERT INTO TipSesion (idTipSesion, desTipSesion) VALUES (0, '')
GO
INSERT INTO TipSesion (idTipSesion, desTipSesion) VALUES (1, 'Individual')
GO
INSERT INTO TipSesion (idTipSesion, desTipSesion) VALUES (2, 'Grupal')
GO
CREATE TABLE TipAtencionPersonalizada (
    idTipAtencionPersonalizada INT NOT NULL PRIMARY KEY,
    desTipAtencionPersonalizada NVARCHAR(50) NULL
)
GO
INSERT INTO TipAtencionPersonalizada (idTipAtencionPersonalizada, desTipAtencionPersonalizada) VALUES (0, '')
GO
INSERT INTO TipAtencionPersonalizada (idTipAtencionPersonalizada, desTipAtencionPersonalizada) VALUES (1, 'Sí')
GO
INSERT INTO TipAtencionPersonalizada (idTipAtencionPersonalizada, desTipAtencionPersonalizada) VALUES (2, 'No')
GO
CREATE TABLE TipDerivadoPor (
    idTipDerivadoPor INT NOT NULL PRIMARY KEY,
    desTipDerivadoPor NVARCHAR(50) NULL
)
GO
INSERT INTO TipDerivadoPor (idTipDerivadoPor, desTipDerivadoPor) VALUES (0, '')
GO
INSERT INTO TipDerivadoPor (idTipDerivadoPor, desTipDerivadoPor) VALUES (1, 'Servicios sociales')
GO
INSERT INTO TipDerivadoPor (idTipDerivadoPor, desTipDerivadoPor) VALUES (2, 'Cruz Roja')
GO
CREATE TABLE TipDerivacion (
    idTipDerivacion INT NOT NULL PRIMARY KEY,
    desTipDerivacion NVARCHAR(50) NULL
)
GO
INSERT INTO TipDerivacion (idTipDerivacion, desTipDerivacion) VALUES (0, '')
GO
INSERT INTO TipDerivacion (idTipDerivacion, desTipDerivacion) VALUES (1, 'Salud mental')
GO
INSERT INTO TipDerivacion (idTipDerivacion, desTipDerivacion) VALUES (2, 'Trabajo social')
GO
CREATE TABLE TipSeguimiento (
    idTipSeguimiento INT NOT NULL PRIMARY KEY,
    desTipSeguimiento NVARCHAR(50) NULL
)
GO
INSERT INTO TipSeguimiento (idTipSeguimiento, desTipSeguimiento) VALUES (0, '')
GO
INSERT INTO TipSeguimiento (idTipSeguimiento, desTipSeguimiento) VALUES (1, 'Mensual')
GO
INSERT INTO TipSeguimiento (idTipSeguimiento, desTipSeguimiento) VALUES (2, 'Trimestral')
GO
CREATE TABLE TipEstatusLegal (
    idTipEstatusLegal INT NOT NULL PRIMARY KEY,
    desTipEstatusLegal NVARCHAR(50) NULL
)
GO
INSERT INTO TipEstatusLegal (idTipEstatusLegal, desTipEstatusLegal) VALUES (0, '')
GO
INSERT INTO TipEstatusLegal (idTipEstatusLegal, desTipEstatusLegal) VALUES (1, 'Regular')
GO
INSERT INTO TipEstatusLegal (idTipEstatusLegal, desTipEstatusLegal) VALUES (2, 'Irregular')
GO
CREATE TABLE TipAutorizacionTrabajo (
    idTipAutorizacionTrabajo INT NOT NULL PRIMARY KEY,
    desTipAutorizacionTrabajo NVARCHAR(50) NULL
)
GO
INSERT INTO TipAutorizacionTrabajo (idTipAutorizacionTrabajo, desTipAutorizacionTrabajo) VALUES (0, '')
GO
INSERT INTO TipAutorizacionTrabajo (idTipAutorizacionTrabajo, desTipAutorizacionTrabajo) VALUES (1, 'Con autorización')
GO
INSERT INTO TipAutorizacionTrabajo (idTipAutorizacionTrabajo, desTipAutorizacionTrabajo) VALUES (2, 'Sin autorización')
GO
CREATE TABLE TipReagrupacion (
    idTipReagrupacion INT NOT NULL PRIMARY KEY,
    desTipReagrupacion NVARCHAR(50) NULL
)
GO
INSERT INTO TipReagrupacion (idTipReagrupacion, desTipReagrupacion) VALUES (0, '')
GO
INSERT INTO TipReagrupacion (idTipReagrupacion, desTipReagrupacion) VALUES (1, 'Solicitada')
GO
INSERT INTO TipReagrupacion (idTipReagrupacion, desTipReagrupacion) VALUES (2, 'Concedida')
GO
CREATE TABLE TipLaboral (
    idTipLaboral INT NOT NULL PRIMARY KEY,
    desTipLaboral NVARCHAR(50) NULL
)
GO
INSERT INTO TipLaboral (idTipLaboral, desTipLaboral) VALUES (0, '')
GO
INSERT INTO TipLaboral (idTipLaboral, desTipLaboral) VALUES (1, 'Despido')
GO
INSERT INTO TipLaboral (idTipLaboral, desTipLaboral) VALUES (2, 'Reclamación de salarios')
GO
CREATE TABLE TipFamilia (
    idTipFamilia INT NOT NULL PRIMARY KEY,
    desTipFamilia NVARCHAR(50) NULL
)
GO
INSERT INTO TipFamilia (idTipFamilia, desTipFamilia) VALUES (0, '')
GO
INSERT INTO TipFamilia (idTipFamilia, desTipFamilia) VALUES (1, 'Separación')
GO
INSERT INTO TipFamilia (idTipFamilia, desTipFamilia) VALUES (2, 'Custodia')
GO
CREATE TABLE TipPenal (
    idTipPenal INT NOT NULL PRIMARY KEY,
    desTipPenal NVARCHAR(50) NULL
)
GO
INSERT INTO TipPenal (idTipPenal, desTipPenal) VALUES (0, '')
GO
INSERT INTO TipPenal (idTipPenal, desTipPenal) VALUES (1, 'Antecedentes')
GO
INSERT INTO TipPenal (idTipPenal, desTipPenal) VALUES (2, 'Juicio pendiente')
GO
CREATE TABLE TipConsumo (
    idTipConsumo INT NOT NULL PRIMARY KEY,
    desTipConsumo NVARCHAR(50) NULL
)
GO
INSERT INTO TipConsumo (idTipConsumo, desTipConsumo) VALUES (0, '')
GO
INSERT INTO TipConsumo (idTipConsumo, desTipConsumo) VALUES (1, 'Reclamación')
GO
INSERT INTO TipConsumo (idTipConsumo, desTipConsumo) VALUES (2, 'Contrato')
GO
CREATE TABLE TipCivil (
    idTipCivil INT NOT NULL PRIMARY KEY,
    desTipCivil NVARCHAR(50) NULL
)
GO
INSERT INTO TipCivil (idTipCivil, desTipCivil) VALUES (0, '')
GO
INSERT INTO TipCivil (idTipCivil, desTipCivil) VALUES (1, 'Arrendamiento')
GO
INSERT INTO TipCivil (idTipCivil, desTipCivil) VALUES (2, 'Herencia')
GO
CREATE TABLE TipOtros (
    idTipOtros INT NOT NULL PRIMARY KEY,
    desTipOtros NVARCHAR(50) NULL
)
GO
INSERT INTO TipOtros (idTipOtros, desTipOtros) VALUES (0, '')
GO
INSERT INTO TipOtros (idTipOtros, desTipOtros) VALUES (1, 'Empadronamiento')
GO
INSERT INTO TipOtros (idTipOtros, desTipOtros) VALUES (2, 'Nacionalidad')
GO
CREATE TABLE TipDerivadoPorAsJur (
    idTipDerivadoPorAsJur INT NOT NULL PRIMARY KEY,
    desTipDerivadoPorAsJur NVARCHAR(50) NULL
)
GO
INSERT INTO TipDerivadoPorAsJur (idTipDerivadoPorAsJur, desTipDerivadoPorAsJur) VALUES (0, '')
GO
INSERT INTO TipDerivadoPorAsJur (idTipDerivadoPorAsJur, desTipDerivadoPorAsJur) VALUES (1, 'Servicios sociales')
GO
INSERT INTO TipDerivadoPorAsJur (idTipDerivadoPorAsJur, desTipDerivadoPorAsJur) VALUES (2, 'ONG')
GO
CREATE TABLE TipDerivacionAsJur (
    idTipDerivacionAsJur INT NOT NULL PRIMARY KEY,
    desTipDerivacionAsJur NVARCHAR(50) NULL
)
GO
INSERT INTO TipDerivacionAsJur (idTipDerivacionAsJur, desTipDerivacionAsJur) VALUES (0, '')
GO
INSERT INTO TipDerivacionAsJur (idTipDerivacionAsJur, desTipDerivacionAsJur) VALUES (1, 'Abogado de oficio')
GO
INSERT INTO TipDerivacionAsJur (idTipDerivacionAsJur, desTipDerivacionAsJur) VALUES (2, 'Colegio de abogados')
GO
CREATE TABLE TipAdministrativo (
    idTipAdministrativo INT NOT NULL PRIMARY KEY,
    desTipAdministrativo NVARCHAR(50) NULL
)
GO
INSERT INTO TipAdministrativo (idTipAdministrativo, desTipAdministrativo) VALUES (0, '')
GO
INSERT INTO TipAdministrativo (idTipAdministrativo, desTipAdministrativo) VALUES (1, 'Renovación')
GO
INSERT INTO TipAdministrativo (idTipAdministrativo, desTipAdministrativo) VALUES (2, 'Arraigo')
GO
CREATE TABLE TipNacionJuridica (
    idTipNacionJuridica INT NOT NULL PRIMARY KEY,
    desTipNacionJuridica NVARCHAR(50) NULL
)
GO
INSERT INTO TipNacionJuridica (idTipNacionJuridica, desTipNacionJuridica) VALUES (0, '')
GO
INSERT INTO TipNacionJuridica (idTipNacionJuridica, desTipNacionJuridica) VALUES (1, 'Marruecos')
GO
INSERT INTO TipNacionJuridica (idTipNacionJuridica, desTipNacionJuridica) VALUES (2, 'Rumanía')
GO
CREATE TABLE UsuAnexo (
    idUsuAnexo INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    Pasaporte NVARCHAR(20) NULL,
    NIE NVARCHAR(20) NULL,
    idTipSexo INT NULL DEFAULT 0,
    FechaNacimiento DATETIME NULL,
    Edad NVARCHAR(10) NULL,
    idTipPais INT NULL DEFAULT 0,
    idTipNacionalidad INT NULL DEFAULT 0,
    idTipEstadoCivil INT NULL DEFAULT 0,
    FechaLlegada DATETIME NULL,
    TiempoLlegada NVARCHAR(50) NULL,
    idTipPermiso INT NULL DEFAULT 0,
    idTipNivelEstudio INT NULL DEFAULT 0,
    idTipEstatusLegal INT NULL DEFAULT 0,
    idTipSituacionLaboral INT NULL DEFAULT 0,
    NumAdultos NVARCHAR(10) NULL,
    NumNinos NVARCHAR(10) NULL,
    MiembrosFamilia NVARCHAR(10) NULL,
    idTipCatalogacionEdad INT NULL DEFAULT 0,
    idTipEdadParo INT NULL DEFAULT 0,
    PoblacionGitana BIT NULL DEFAULT 0,
    InmigranteEuropeo BIT NULL DEFAULT 0,
    idTipCaracteristicaSector INT NULL DEFAULT 0,
    Observaciones NVARCHAR(500) NULL,
    Empresa NVARCHAR(100) NULL,
    idTipSectorEco INT NULL DEFAULT 0,
    FechaInsercion DATETIME NULL,
    Certificados NVARCHAR(200) NULL
)
GO
INSERT INTO UsuAnexo (idUsuAnexo, idUsuario, Pasaporte, NIE, idTipSexo, FechaNacimiento, Edad, idTipPais, idTipNacionalidad, idTipEstadoCivil, FechaLlegada, TiempoLlegada, idTipPermiso, idTipNivelEstudio, idTipEstatusLegal, idTipSituacionLaboral, NumAdultos, NumNinos, MiembrosFamilia, idTipCatalogacionEdad, idTipEdadParo, PoblacionGitana, InmigranteEuropeo, idTipCaracteristicaSector, Observaciones, Empresa, idTipSectorEco, FechaInsercion, Certificados) VALUES (1, 1, 'AB123456', 'X1234567L', 2, '14/03/1990', '36', 1, 1, 0, '01/06/2024', '2 años', 1, 2, 1, 1, '1', '2', '3', 2, 1, 0, 0, 1, '', 'Hostal Sol', 1, '02/11/2026', '')
GO
INSERT INTO UsuAnexo (idUsuAnexo, idUsuario, Pasaporte, NIE, idTipSexo, FechaNacimiento, Edad, idTipPais, idTipNacionalidad, idTipEstadoCivil, FechaLlegada, TiempoLlegada, idTipPermiso, idTipNivelEstudio, idTipEstatusLegal, idTipSituacionLaboral, NumAdultos, NumNinos, MiembrosFamilia, idTipCatalogacionEdad, idTipEdadParo, PoblacionGitana, InmigranteEuropeo, idTipCaracteristicaSector, Observaciones, Empresa, idTipSectorEco, FechaInsercion, Certificados) VALUES (2, 2, 'RO998877', 'Y7654321M', 1, '02/08/2003', '23', 2, 2, 0, '15/09/2026', '3 meses', 2, 1, 1, 1, '1', '0', '1', 1, 2, 1, 1, 2, '', '', 2, '01/12/2026', '')
GO
CREATE TABLE UsuAyuAcogida (
    idUsuAyuAcogida INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    Fecha DATETIME NULL,
    idTipAyuAcogida INT NULL DEFAULT 0,
    NumLotes NVARCHAR(20) NULL,
    NumCarnet NVARCHAR(20) NULL,
    Observaciones NVARCHAR(500) NULL
)
GO
INSERT INTO UsuAyuAcogida (idUsuAyuAcogida, idUsuario, Fecha, idTipAyuAcogida, NumLotes, NumCarnet, Observaciones) VALUES (1, 1, '02/10/2026', 1, '2', 'C-0101', 'Lote de bienvenida')
GO
INSERT INTO UsuAyuAcogida (idUsuAyuAcogida, idUsuario, Fecha, idTipAyuAcogida, NumLotes, NumCarnet, Observaciones) VALUES (2, 2, '21/11/2026', 2, '1', 'C-0102', '')
GO
CREATE TABLE UsuMedIntercultural (
    idUsuMedIntercultural INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    Fecha DATETIME NULL,
    idTipAtencion INT NULL DEFAULT 0,
    Observaciones NVARCHAR(500) NULL,
    idTipTraduccionEscritas INT NULL DEFAULT 0,
    idTipSalida INT NULL DEFAULT 0
)
GO
INSERT INTO UsuMedIntercultural (idUsuMedIntercultural, idUsuario, Fecha, idTipAtencion, Observaciones, idTipTraduccionEscritas, idTipSalida) VALUES (1, 1, '05/10/2026', 1, 'Cita en el centro de salud', 1, 0)
GO
INSERT INTO UsuMedIntercultural (idUsuMedIntercultural, idUsuario, Fecha, idTipAtencion, Observaciones, idTipTraduccionEscritas, idTipSalida) VALUES (2, 2, '22/11/2026', 2, '', 0, 1)
GO
CREATE TABLE UsuEmpleo (
    idUsuEmpleo INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    Fecha DATETIME NULL,
    Descripcion NVARCHAR(500) NULL,
    FechaDemanda DATETIME NULL
)
GO
INSERT INTO UsuEmpleo (idUsuEmpleo, idUsuario, Fecha, Descripcion, FechaDemanda) VALUES (1, 1, '12/10/2026', 'Hostelería, cocina', '15/10/2026')
GO
INSERT INTO UsuEmpleo (idUsuEmpleo, idUsuario, Fecha, Descripcion, FechaDemanda) VALUES (2, 2, '23/11/2026', 'Construcción', '25/11/2026')
GO
CREATE TABLE UsuVivienda (
    idUsuVivienda INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    NumHabitaciones NVARCHAR(10) NULL,
    Amueblado BIT NULL DEFAULT 0,
    Observaciones NVARCHAR(500) NULL,
    NumHabitacionesBusca NVARCHAR(10) NULL,
    AmuebladoBusca BIT NULL DEFAULT 0,
    ObservacionesBusca NVARCHAR(500) NULL,
    idTipZonaVivienda INT NULL DEFAULT 0,
    IngresosFamiliares FLOAT NULL,
    CantidadPagar FLOAT NULL,
    MotivoBusqueda NVARCHAR(500) NULL,
    AgenciaInmobiliaria BIT NULL DEFAULT 0,
    Activo BIT NULL DEFAULT 0
)
GO
INSERT INTO UsuVivienda (idUsuVivienda, idUsuario, NumHabitaciones, Amueblado, Observaciones, NumHabitacionesBusca, AmuebladoBusca, ObservacionesBusca, idTipZonaVivienda, IngresosFamiliares, CantidadPagar, MotivoBusqueda, AgenciaInmobiliaria, Activo) VALUES (1, 1, '2', 1, 'Piso compartido', '3', 0, 'Tres habitaciones cerca del trabajo', 1, 900, 350, 'Fin del contrato de alquiler', 0, 1)
GO
INSERT INTO UsuVivienda (idUsuVivienda, idUsuario, NumHabitaciones, Amueblado, Observaciones, NumHabitacionesBusca, AmuebladoBusca, ObservacionesBusca, idTipZonaVivienda, IngresosFamiliares, CantidadPagar, MotivoBusqueda, AgenciaInmobiliaria, Activo) VALUES (2, 2, '', 0, '', '1', 1, 'Habitación amueblada', 2, 600, 250, 'Llegada reciente', 1, 1)
GO
CREATE TABLE UsuAsistencia (
    idUsuAsistencia INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    NumCarnet NVARCHAR(20) NULL,
    Fecha DATETIME NULL,
    Observaciones NVARCHAR(500) NULL,
    idTipTurnoAsistencia INT NULL DEFAULT 0
)
GO
INSERT INTO UsuAsistencia (idUsuAsistencia, idUsuario, NumCarnet, Fecha, Observaciones, idTipTurnoAsistencia) VALUES (1, 1, 'C-0101', '03/11/2026', 'Comedor', 1)
GO
INSERT INTO UsuAsistencia (idUsuAsistencia, idUsuario, NumCarnet, Fecha, Observaciones, idTipTurnoAsistencia) VALUES (2, 2, 'C-0102', '24/11/2026', '', 2)
GO
CREATE TABLE UsuContrato (
    idUsuContrato INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    Alta DATETIME NULL,
    Baja DATETIME NULL,
    ObjetoTrabajo NVARCHAR(200) NULL,
    idTipContrato INT NULL DEFAULT 0,
    idTipJornada INT NULL DEFAULT 0,
    PYME BIT NULL DEFAULT 0
)
GO
INSERT INTO UsuContrato (idUsuContrato, idUsuario, Alta, Baja, ObjetoTrabajo, idTipContrato, idTipJornada, PYME) VALUES (1, 1, '02/11/2026', '31/12/2026', 'Ayudante de cocina', 3, 1, 1)
GO
INSERT INTO UsuContrato (idUsuContrato, idUsuario, Alta, Baja, ObjetoTrabajo, idTipContrato, idTipJornada, PYME) VALUES (2, 2, '01/12/2026', NULL, 'Peón', 2, 2, 0)
GO
CREATE TABLE UsuAsesoriaPsicologica (
    idUsuAsesoriaPsicologica INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    Fecha DATETIME NULL,
    idTipSesion INT NULL DEFAULT 0,
    Acude BIT NULL DEFAULT 0,
    idTipAtencionPersonalizada INT NULL DEFAULT 0,
    Observaciones NVARCHAR(500) NULL,
    idTipDerivadoPor INT NULL DEFAULT 0,
    idTipDerivacion INT NULL DEFAULT 0,
    idTipSeguimiento INT NULL DEFAULT 0
)
GO
INSERT INTO UsuAsesoriaPsicologica (idUsuAsesoriaPsicologica, idUsuario, Fecha, idTipSesion, Acude, idTipAtencionPersonalizada, Observaciones, idTipDerivadoPor, idTipDerivacion, idTipSeguimiento) VALUES (1, 1, '06/10/2026', 1, 1, 1, 'Primera sesión', 1, 0, 1)
GO
INSERT INTO UsuAsesoriaPsicologica (idUsuAsesoriaPsicologica, idUsuario, Fecha, idTipSesion, Acude, idTipAtencionPersonalizada, Observaciones, idTipDerivadoPor, idTipDerivacion, idTipSeguimiento) VALUES (2, 2, '26/11/2026', 2, 0, 2, '', 2, 1, 2)
GO
CREATE TABLE UsuAsesoriaJuridica (
    idUsuAsesoriaJuridica INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    Fecha DATETIME NULL,
    idTipEstatusLegal INT NULL DEFAULT 0,
    idTipAutorizacionTrabajo INT NULL DEFAULT 0,
    idTipReagrupacion INT NULL DEFAULT 0,
    idTipLaboral INT NULL DEFAULT 0,
    idTipFamilia INT NULL DEFAULT 0,
    idTipPenal INT NULL DEFAULT 0,
    idTipConsumo INT NULL DEFAULT 0,
    idTipCivil INT NULL DEFAULT 0,
    idTipOtros INT NULL DEFAULT 0,
    idTipDerivadoPorAsJur INT NULL DEFAULT 0,
    idTipDerivacionAsJur INT NULL DEFAULT 0,
    Pais NVARCHAR(50) NULL,
    Observaciones NVARCHAR(500) NULL,
    idTipAdministrativo INT NULL DEFAULT 0,
    idTipNacionJuridica INT NULL DEFAULT 0
)
GO
INSERT INTO UsuAsesoriaJuridica (idUsuAsesoriaJuridica, idUsuario, Fecha, idTipEstatusLegal, idTipAutorizacionTrabajo, idTipReagrupacion, idTipLaboral, idTipFamilia, idTipPenal, idTipConsumo, idTipCivil, idTipOtros, idTipDerivadoPorAsJur, idTipDerivacionAsJur, Pais, Observaciones, idTipAdministrativo, idTipNacionJuridica) VALUES (1, 1, '07/10/2026', 1, 1, 0, 1, 0, 0, 0, 0, 0, 1, 1, 'Marruecos', 'Renovación del permiso', 1, 1)
GO
INSERT INTO UsuAsesoriaJuridica (idUsuAsesoriaJuridica, idUsuario, Fecha, idTipEstatusLegal, idTipAutorizacionTrabajo, idTipReagrupacion, idTipLaboral, idTipFamilia, idTipPenal, idTipConsumo, idTipCivil, idTipOtros, idTipDerivadoPorAsJur, idTipDerivacionAsJur, Pais, Observaciones, idTipAdministrativo, idTipNacionJuridica) VALUES (2, 2, '27/11/2026', 2, 2, 1, 0, 1, 0, 0, 0, 0, 2, 2, 'Rumanía', '', 2, 2)
GO
-- The beneficiaries' address, contact, training, language, housing mediation and employment annex tabs (laid out as
-- their boxes' Tags bind them), with the lookup tables their combos read that no other area has.
CREATE TABLE TipTitulos (
    idTipTitulos INT NOT NULL PRIMARY KEY,
    desTipTitulos NVARCHAR(50) NULL
)
GO
INSERT INTO TipTitulos (idTipTitulos, desTipTitulos) VALUES (0, '')
GO
INSERT INTO TipTitulos (idTipTitulos, desTipTitulos) VALUES (1, 'Sin homologar')
GO
INSERT INTO TipTitulos (idTipTitulos, desTipTitulos) VALUES (2, 'Homologado')
GO
CREATE TABLE TipEscolarizacion (
    idTipEscolarizacion INT NOT NULL PRIMARY KEY,
    desTipEscolarizacion NVARCHAR(50) NULL
)
GO
INSERT INTO TipEscolarizacion (idTipEscolarizacion, desTipEscolarizacion) VALUES (0, '')
GO
INSERT INTO TipEscolarizacion (idTipEscolarizacion, desTipEscolarizacion) VALUES (1, 'Escolarizado')
GO
INSERT INTO TipEscolarizacion (idTipEscolarizacion, desTipEscolarizacion) VALUES (2, 'No escolarizado')
GO
CREATE TABLE TipApoyoEscolar (
    idTipApoyoEscolar INT NOT NULL PRIMARY KEY,
    desTipApoyoEscolar NVARCHAR(50) NULL
)
GO
INSERT INTO TipApoyoEscolar (idTipApoyoEscolar, desTipApoyoEscolar) VALUES (0, '')
GO
INSERT INTO TipApoyoEscolar (idTipApoyoEscolar, desTipApoyoEscolar) VALUES (1, 'Refuerzo')
GO
INSERT INTO TipApoyoEscolar (idTipApoyoEscolar, desTipApoyoEscolar) VALUES (2, 'Deberes')
GO
CREATE TABLE TipCursoEspañol (
    idTipCursoEspañol INT NOT NULL PRIMARY KEY,
    desTipCursoEspañol NVARCHAR(50) NULL
)
GO
INSERT INTO TipCursoEspañol (idTipCursoEspañol, desTipCursoEspañol) VALUES (0, '')
GO
INSERT INTO TipCursoEspañol (idTipCursoEspañol, desTipCursoEspañol) VALUES (1, 'Inicial')
GO
INSERT INTO TipCursoEspañol (idTipCursoEspañol, desTipCursoEspañol) VALUES (2, 'Avanzado')
GO
CREATE TABLE TipNivelIdioma (
    idTipNivelIdioma INT NOT NULL PRIMARY KEY,
    desTipNivelIdioma NVARCHAR(50) NULL
)
GO
INSERT INTO TipNivelIdioma (idTipNivelIdioma, desTipNivelIdioma) VALUES (0, '')
GO
INSERT INTO TipNivelIdioma (idTipNivelIdioma, desTipNivelIdioma) VALUES (1, 'Básico')
GO
INSERT INTO TipNivelIdioma (idTipNivelIdioma, desTipNivelIdioma) VALUES (2, 'Alto')
GO
CREATE TABLE TipInformacion (
    idTipInformacion INT NOT NULL PRIMARY KEY,
    desTipInformacion NVARCHAR(50) NULL
)
GO
INSERT INTO TipInformacion (idTipInformacion, desTipInformacion) VALUES (0, '')
GO
INSERT INTO TipInformacion (idTipInformacion, desTipInformacion) VALUES (1, 'Alquiler')
GO
INSERT INTO TipInformacion (idTipInformacion, desTipInformacion) VALUES (2, 'Compra')
GO
CREATE TABLE TipMediacion (
    idTipMediacion INT NOT NULL PRIMARY KEY,
    desTipMediacion NVARCHAR(50) NULL
)
GO
INSERT INTO TipMediacion (idTipMediacion, desTipMediacion) VALUES (0, '')
GO
INSERT INTO TipMediacion (idTipMediacion, desTipMediacion) VALUES (1, 'Con propietario')
GO
INSERT INTO TipMediacion (idTipMediacion, desTipMediacion) VALUES (2, 'Con inmobiliaria')
GO
CREATE TABLE TipAyuda (
    idTipAyuda INT NOT NULL PRIMARY KEY,
    desTipAyuda NVARCHAR(50) NULL
)
GO
INSERT INTO TipAyuda (idTipAyuda, desTipAyuda) VALUES (0, '')
GO
INSERT INTO TipAyuda (idTipAyuda, desTipAyuda) VALUES (1, 'Fianza')
GO
INSERT INTO TipAyuda (idTipAyuda, desTipAyuda) VALUES (2, 'Mensualidad')
GO
CREATE TABLE TipResultado (
    idTipResultado INT NOT NULL PRIMARY KEY,
    desTipResultado NVARCHAR(50) NULL
)
GO
INSERT INTO TipResultado (idTipResultado, desTipResultado) VALUES (0, '')
GO
INSERT INTO TipResultado (idTipResultado, desTipResultado) VALUES (1, 'Favorable')
GO
INSERT INTO TipResultado (idTipResultado, desTipResultado) VALUES (2, 'Desfavorable')
GO
CREATE TABLE TipTrabajo (
    idTipTrabajo INT NOT NULL PRIMARY KEY,
    desTipTrabajo NVARCHAR(50) NULL
)
GO
INSERT INTO TipTrabajo (idTipTrabajo, desTipTrabajo) VALUES (0, '')
GO
INSERT INTO TipTrabajo (idTipTrabajo, desTipTrabajo) VALUES (1, 'Hostelería')
GO
INSERT INTO TipTrabajo (idTipTrabajo, desTipTrabajo) VALUES (2, 'Limpieza')
GO
CREATE TABLE TipExperienciaProfesional (
    idTipExperienciaProfesional INT NOT NULL PRIMARY KEY,
    desTipExperienciaProfesional NVARCHAR(50) NULL
)
GO
INSERT INTO TipExperienciaProfesional (idTipExperienciaProfesional, desTipExperienciaProfesional) VALUES (0, '')
GO
INSERT INTO TipExperienciaProfesional (idTipExperienciaProfesional, desTipExperienciaProfesional) VALUES (1, 'Sin experiencia')
GO
INSERT INTO TipExperienciaProfesional (idTipExperienciaProfesional, desTipExperienciaProfesional) VALUES (2, 'Más de un año')
GO
CREATE TABLE TipActividadEco (
    idTipActividadEco INT NOT NULL PRIMARY KEY,
    desTipActividadEco NVARCHAR(50) NULL
)
GO
INSERT INTO TipActividadEco (idTipActividadEco, desTipActividadEco) VALUES (0, '')
GO
INSERT INTO TipActividadEco (idTipActividadEco, desTipActividadEco) VALUES (1, 'Servicios')
GO
INSERT INTO TipActividadEco (idTipActividadEco, desTipActividadEco) VALUES (2, 'Industria')
GO
CREATE TABLE TipNivelInformatico (
    idTipNivelInformatico INT NOT NULL PRIMARY KEY,
    desTipNivelInformatico NVARCHAR(50) NULL
)
GO
INSERT INTO TipNivelInformatico (idTipNivelInformatico, desTipNivelInformatico) VALUES (0, '')
GO
INSERT INTO TipNivelInformatico (idTipNivelInformatico, desTipNivelInformatico) VALUES (1, 'Básico')
GO
INSERT INTO TipNivelInformatico (idTipNivelInformatico, desTipNivelInformatico) VALUES (2, 'Avanzado')
GO
CREATE TABLE TipNivelEspañol (
    idTipNivelEspañol INT NOT NULL PRIMARY KEY,
    desTipNivelEspañol NVARCHAR(50) NULL
)
GO
INSERT INTO TipNivelEspañol (idTipNivelEspañol, desTipNivelEspañol) VALUES (0, '')
GO
INSERT INTO TipNivelEspañol (idTipNivelEspañol, desTipNivelEspañol) VALUES (1, 'Básico')
GO
INSERT INTO TipNivelEspañol (idTipNivelEspañol, desTipNivelEspañol) VALUES (2, 'Fluido')
GO
CREATE TABLE UsuDomicilio (
    idUsuDomicilio INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    Direccion NVARCHAR(200) NULL,
    Poblacion NVARCHAR(200) NULL,
    idTipProvincia INT NULL DEFAULT 0,
    CP NVARCHAR(10) NULL,
    idTipDomicilio INT NULL DEFAULT 0
)
GO
INSERT INTO UsuDomicilio (idUsuDomicilio, idUsuario, Direccion, Poblacion, idTipProvincia, CP, idTipDomicilio) VALUES (1, 1, 'Calle del Carmen 12, 2º B', 'Madrid', 1, '28013', 1)
GO
INSERT INTO UsuDomicilio (idUsuDomicilio, idUsuario, Direccion, Poblacion, idTipProvincia, CP, idTipDomicilio) VALUES (2, 2, 'Avenida del Puerto 40', 'Valencia', 2, '46023', 1)
GO
CREATE TABLE UsuContacto (
    idUsuContacto INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    idTipContacto INT NULL DEFAULT 0,
    Opcion NVARCHAR(100) NULL,
    Observaciones NVARCHAR(4000) NULL
)
GO
INSERT INTO UsuContacto (idUsuContacto, idUsuario, idTipContacto, Opcion, Observaciones) VALUES (1, 1, 1, '600555111', 'Por las tardes')
GO
INSERT INTO UsuContacto (idUsuContacto, idUsuario, idTipContacto, Opcion, Observaciones) VALUES (2, 2, 3, 'iulian.p@correo.es', '')
GO
CREATE TABLE UsuFormacion (
    idUsuFormacion INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    Fecha DATETIME NULL,
    idTipTitulos INT NULL DEFAULT 0,
    idTipEscolarizacion INT NULL DEFAULT 0,
    idTipApoyoEscolar INT NULL DEFAULT 0,
    OtrosServicios NVARCHAR(500) NULL,
    idTipCursoEspañol INT NULL DEFAULT 0,
    NumCarnet NVARCHAR(20) NULL,
    Observaciones NVARCHAR(500) NULL
)
GO
INSERT INTO UsuFormacion (idUsuFormacion, idUsuario, Fecha, idTipTitulos, idTipEscolarizacion, idTipApoyoEscolar, OtrosServicios, idTipCursoEspañol, NumCarnet, Observaciones) VALUES (1, 1, '14/10/2026', 1, 1, 1, 'Biblioteca', 1, 'C-0101', '')
GO
INSERT INTO UsuFormacion (idUsuFormacion, idUsuario, Fecha, idTipTitulos, idTipEscolarizacion, idTipApoyoEscolar, OtrosServicios, idTipCursoEspañol, NumCarnet, Observaciones) VALUES (2, 2, '28/11/2026', 0, 2, 0, '', 2, 'C-0102', 'Título en trámite')
GO
CREATE TABLE UsuIdioma (
    idUsuIdioma INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    idTipIdioma INT NULL DEFAULT 0,
    idTipNivelIdioma INT NULL DEFAULT 0
)
GO
INSERT INTO UsuIdioma (idUsuIdioma, idUsuario, idTipIdioma, idTipNivelIdioma) VALUES (1, 1, 1, 1)
GO
INSERT INTO UsuIdioma (idUsuIdioma, idUsuario, idTipIdioma, idTipNivelIdioma) VALUES (2, 2, 2, 2)
GO
CREATE TABLE UsuMediacionVivienda (
    idUsuMediacionVivienda INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    idTipInformacion INT NULL DEFAULT 0,
    idTipMediacion INT NULL DEFAULT 0,
    idTipAyuda INT NULL DEFAULT 0,
    idTipResultado INT NULL DEFAULT 0,
    Seguimiento NVARCHAR(500) NULL
)
GO
INSERT INTO UsuMediacionVivienda (idUsuMediacionVivienda, idUsuario, idTipInformacion, idTipMediacion, idTipAyuda, idTipResultado, Seguimiento) VALUES (1, 1, 1, 1, 1, 1, 'Piso encontrado en el barrio')
GO
INSERT INTO UsuMediacionVivienda (idUsuMediacionVivienda, idUsuario, idTipInformacion, idTipMediacion, idTipAyuda, idTipResultado, Seguimiento) VALUES (2, 2, 1, 2, 2, 2, '')
GO
CREATE TABLE UsuEmpleoAnexo (
    idUsuEmpleoAnexo INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    Orientacion BIT NULL DEFAULT 0,
    CV BIT NULL DEFAULT 0,
    EntrevistaTrabajo BIT NULL DEFAULT 0,
    AltaSS BIT NULL DEFAULT 0,
    ContratoSinAlta BIT NULL DEFAULT 0,
    TallerInternet BIT NULL DEFAULT 0,
    DerivacionCursos BIT NULL DEFAULT 0,
    Coche BIT NULL DEFAULT 0,
    PermisoConducir BIT NULL DEFAULT 0,
    Observaciones NVARCHAR(MAX) NULL,
    idTipTrabajo INT NULL DEFAULT 0,
    idTipExperienciaProfesional INT NULL DEFAULT 0,
    idTipActividadEco INT NULL DEFAULT 0,
    idTipNivelInformatico INT NULL DEFAULT 0,
    idTipNivelEspañol INT NULL DEFAULT 0,
    idTipSectorEco INT NULL DEFAULT 0,
    Beneficiario BIT NULL DEFAULT 0
)
GO
INSERT INTO UsuEmpleoAnexo (idUsuEmpleoAnexo, idUsuario, Orientacion, CV, EntrevistaTrabajo, AltaSS, ContratoSinAlta, TallerInternet, DerivacionCursos, Coche, PermisoConducir, Observaciones, idTipTrabajo, idTipExperienciaProfesional, idTipActividadEco, idTipNivelInformatico, idTipNivelEspañol, idTipSectorEco, Beneficiario) VALUES (1, 1, 1, 1, 1, 0, 0, 1, 0, 0, 0, 'Busca empleo en cocina', 1, 2, 1, 1, 1, 1, 1)
GO
INSERT INTO UsuEmpleoAnexo (idUsuEmpleoAnexo, idUsuario, Orientacion, CV, EntrevistaTrabajo, AltaSS, ContratoSinAlta, TallerInternet, DerivacionCursos, Coche, PermisoConducir, Observaciones, idTipTrabajo, idTipExperienciaProfesional, idTipActividadEco, idTipNivelInformatico, idTipNivelEspañol, idTipSectorEco, Beneficiario) VALUES (2, 2, 1, 0, 0, 0, 0, 0, 1, 0, 1, '', 0, 1, 2, 0, 2, 2, 0)
GO
CREATE PROCEDURE Usuario_T_General_Todos AS
SELECT idUsuario, NumExpediente, Nombre, Apellidos, NumVisitas, PrimeraVisita, UltimaVisita FROM Usuario ORDER BY idUsuario
GO
CREATE PROCEDURE PUsuario_F_General @Usuario INT, @caso NVARCHAR(50) AS
IF @caso = 'usuacogida'
    SELECT idUsuAcogida, idUsuario, Fecha, Acogida, Observaciones, IMI, NumLotes, NumCarnet FROM UsuAcogida WHERE idUsuario = @Usuario ORDER BY idUsuAcogida
IF @caso = 'usuaccion'
    SELECT UsuAccion.idUsuAccion, UsuAccion.idUsuario, UsuAccion.Fecha, UsuAccion.idTipAccion, UsuAccion.Cantidad, UsuAccion.Importe, TipAccion.desTipAccion
    FROM UsuAccion LEFT OUTER JOIN TipAccion ON UsuAccion.idTipAccion = TipAccion.idTipAccion WHERE UsuAccion.idUsuario = @Usuario ORDER BY UsuAccion.idUsuAccion
IF @caso = 'usurelausuario'
    SELECT UsuRelaUsuario.idUsuRelaUsuario, UsuRelaUsuario.idUsuario, UsuRelaUsuario.idTipParentesco, UsuRelaUsuario.idUsuarioRel, UsuRelaUsuario.NomUsuarioRel, TipParentesco.desTipParentesco
    FROM UsuRelaUsuario LEFT OUTER JOIN TipParentesco ON UsuRelaUsuario.idTipParentesco = TipParentesco.idTipParentesco WHERE UsuRelaUsuario.idUsuario = @Usuario ORDER BY UsuRelaUsuario.idUsuRelaUsuario
IF @caso = 'usucurso'
    SELECT UsuCurso.idUsuCurso, UsuCurso.idUsuario, UsuCurso.idTipCurso, UsuCurso.Fecha, UsuCurso.Descripcion, UsuCurso.Lugar, UsuCurso.Observaciones, TipCurso.desTipCurso
    FROM UsuCurso LEFT OUTER JOIN TipCurso ON UsuCurso.idTipCurso = TipCurso.idTipCurso WHERE UsuCurso.idUsuario = @Usuario ORDER BY UsuCurso.idUsuCurso
IF @caso = 'usuanexo'
    SELECT UsuAnexo.idUsuAnexo, UsuAnexo.idUsuario, UsuAnexo.Pasaporte, UsuAnexo.NIE, UsuAnexo.idTipSexo, UsuAnexo.FechaNacimiento, UsuAnexo.Edad, UsuAnexo.idTipPais, UsuAnexo.idTipNacionalidad, UsuAnexo.idTipEstadoCivil, UsuAnexo.FechaLlegada, UsuAnexo.TiempoLlegada, UsuAnexo.idTipPermiso, UsuAnexo.idTipNivelEstudio, UsuAnexo.idTipEstatusLegal, UsuAnexo.idTipSituacionLaboral, UsuAnexo.NumAdultos, UsuAnexo.NumNinos, UsuAnexo.MiembrosFamilia, UsuAnexo.idTipCatalogacionEdad, UsuAnexo.idTipEdadParo, UsuAnexo.PoblacionGitana, UsuAnexo.InmigranteEuropeo, UsuAnexo.idTipCaracteristicaSector, UsuAnexo.Observaciones, UsuAnexo.Empresa, UsuAnexo.idTipSectorEco, UsuAnexo.FechaInsercion, UsuAnexo.Certificados, TipSexo.desTipSexo, TipPais.desTipPais, TipNacionalidad.desTipNacionalidad, TipEstadoCivil.desTipEstadoCivil, TipPermiso.desTipPermiso, TipNivelEstudio.desTipNivelEstudio, TipEstatusLegal.desTipEstatusLegal, TipSituacionLaboral.desTipSituacionLaboral, TipCatalogacionEdad.desTipCatalogacionEdad, TipEdadParo.desTipEdadParo, TipCaracteristicaSector.desTipCaracteristicaSector, TipSectorEco.desTipSectorEco
    FROM UsuAnexo LEFT OUTER JOIN TipSexo ON UsuAnexo.idTipSexo = TipSexo.idTipSexo LEFT OUTER JOIN TipPais ON UsuAnexo.idTipPais = TipPais.idTipPais LEFT OUTER JOIN TipNacionalidad ON UsuAnexo.idTipNacionalidad = TipNacionalidad.idTipNacionalidad LEFT OUTER JOIN TipEstadoCivil ON UsuAnexo.idTipEstadoCivil = TipEstadoCivil.idTipEstadoCivil LEFT OUTER JOIN TipPermiso ON UsuAnexo.idTipPermiso = TipPermiso.idTipPermiso LEFT OUTER JOIN TipNivelEstudio ON UsuAnexo.idTipNivelEstudio = TipNivelEstudio.idTipNivelEstudio LEFT OUTER JOIN TipEstatusLegal ON UsuAnexo.idTipEstatusLegal = TipEstatusLegal.idTipEstatusLegal LEFT OUTER JOIN TipSituacionLaboral ON UsuAnexo.idTipSituacionLaboral = TipSituacionLaboral.idTipSituacionLaboral LEFT OUTER JOIN TipCatalogacionEdad ON UsuAnexo.idTipCatalogacionEdad = TipCatalogacionEdad.idTipCatalogacionEdad LEFT OUTER JOIN TipEdadParo ON UsuAnexo.idTipEdadParo = TipEdadParo.idTipEdadParo LEFT OUTER JOIN TipCaracteristicaSector ON UsuAnexo.idTipCaracteristicaSector = TipCaracteristicaSector.idTipCaracteristicaSector LEFT OUTER JOIN TipSectorEco ON UsuAnexo.idTipSectorEco = TipSectorEco.idTipSectorEco WHERE UsuAnexo.idUsuario = @Usuario ORDER BY UsuAnexo.idUsuAnexo
IF @caso = 'usuayuacogida'
    SELECT UsuAyuAcogida.idUsuAyuAcogida, UsuAyuAcogida.idUsuario, UsuAyuAcogida.Fecha, UsuAyuAcogida.idTipAyuAcogida, UsuAyuAcogida.NumLotes, UsuAyuAcogida.NumCarnet, UsuAyuAcogida.Observaciones, TipAyuAcogida.desTipAyuAcogida
    FROM UsuAyuAcogida LEFT OUTER JOIN TipAyuAcogida ON UsuAyuAcogida.idTipAyuAcogida = TipAyuAcogida.idTipAyuAcogida WHERE UsuAyuAcogida.idUsuario = @Usuario ORDER BY UsuAyuAcogida.idUsuAyuAcogida
IF @caso = 'usumedintercultural'
    SELECT UsuMedIntercultural.idUsuMedIntercultural, UsuMedIntercultural.idUsuario, UsuMedIntercultural.Fecha, UsuMedIntercultural.idTipAtencion, UsuMedIntercultural.Observaciones, UsuMedIntercultural.idTipTraduccionEscritas, UsuMedIntercultural.idTipSalida, TipAtencion.desTipAtencion, TipTraduccionEscritas.desTipTraduccionEscritas, TipSalida.desTipSalida
    FROM UsuMedIntercultural LEFT OUTER JOIN TipAtencion ON UsuMedIntercultural.idTipAtencion = TipAtencion.idTipAtencion LEFT OUTER JOIN TipTraduccionEscritas ON UsuMedIntercultural.idTipTraduccionEscritas = TipTraduccionEscritas.idTipTraduccionEscritas LEFT OUTER JOIN TipSalida ON UsuMedIntercultural.idTipSalida = TipSalida.idTipSalida WHERE UsuMedIntercultural.idUsuario = @Usuario ORDER BY UsuMedIntercultural.idUsuMedIntercultural
IF @caso = 'usuempleo'
    SELECT UsuEmpleo.idUsuEmpleo, UsuEmpleo.idUsuario, UsuEmpleo.Fecha, UsuEmpleo.Descripcion, UsuEmpleo.FechaDemanda
    FROM UsuEmpleo WHERE UsuEmpleo.idUsuario = @Usuario ORDER BY UsuEmpleo.idUsuEmpleo
IF @caso = 'usuvivienda'
    SELECT UsuVivienda.idUsuVivienda, UsuVivienda.idUsuario, UsuVivienda.NumHabitaciones, UsuVivienda.Amueblado, UsuVivienda.Observaciones, UsuVivienda.NumHabitacionesBusca, UsuVivienda.AmuebladoBusca, UsuVivienda.ObservacionesBusca, UsuVivienda.idTipZonaVivienda, UsuVivienda.IngresosFamiliares, UsuVivienda.CantidadPagar, UsuVivienda.MotivoBusqueda, UsuVivienda.AgenciaInmobiliaria, UsuVivienda.Activo, TipZonaVivienda.desTipZonaVivienda
    FROM UsuVivienda LEFT OUTER JOIN TipZonaVivienda ON UsuVivienda.idTipZonaVivienda = TipZonaVivienda.idTipZonaVivienda WHERE UsuVivienda.idUsuario = @Usuario ORDER BY UsuVivienda.idUsuVivienda
IF @caso = 'usuasistencia'
    SELECT UsuAsistencia.idUsuAsistencia, UsuAsistencia.idUsuario, UsuAsistencia.NumCarnet, UsuAsistencia.Fecha, UsuAsistencia.Observaciones, UsuAsistencia.idTipTurnoAsistencia, TipTurnoAsistencia.desTipTurnoAsistencia
    FROM UsuAsistencia LEFT OUTER JOIN TipTurnoAsistencia ON UsuAsistencia.idTipTurnoAsistencia = TipTurnoAsistencia.idTipTurnoAsistencia WHERE UsuAsistencia.idUsuario = @Usuario ORDER BY UsuAsistencia.idUsuAsistencia
IF @caso = 'usucontrato'
    SELECT UsuContrato.idUsuContrato, UsuContrato.idUsuario, UsuContrato.Alta, UsuContrato.Baja, UsuContrato.ObjetoTrabajo, UsuContrato.idTipContrato, UsuContrato.idTipJornada, UsuContrato.PYME, TipContrato.desTipContrato, TipJornada.desTipJornada
    FROM UsuContrato LEFT OUTER JOIN TipContrato ON UsuContrato.idTipContrato = TipContrato.idTipContrato LEFT OUTER JOIN TipJornada ON UsuContrato.idTipJornada = TipJornada.idTipJornada WHERE UsuContrato.idUsuario = @Usuario ORDER BY UsuContrato.idUsuContrato
IF @caso = 'usuasesoriapsicologica'
    SELECT UsuAsesoriaPsicologica.idUsuAsesoriaPsicologica, UsuAsesoriaPsicologica.idUsuario, UsuAsesoriaPsicologica.Fecha, UsuAsesoriaPsicologica.idTipSesion, UsuAsesoriaPsicologica.Acude, UsuAsesoriaPsicologica.idTipAtencionPersonalizada, UsuAsesoriaPsicologica.Observaciones, UsuAsesoriaPsicologica.idTipDerivadoPor, UsuAsesoriaPsicologica.idTipDerivacion, UsuAsesoriaPsicologica.idTipSeguimiento, TipSesion.desTipSesion, TipAtencionPersonalizada.desTipAtencionPersonalizada, TipDerivadoPor.desTipDerivadoPor, TipDerivacion.desTipDerivacion, TipSeguimiento.desTipSeguimiento
    FROM UsuAsesoriaPsicologica LEFT OUTER JOIN TipSesion ON UsuAsesoriaPsicologica.idTipSesion = TipSesion.idTipSesion LEFT OUTER JOIN TipAtencionPersonalizada ON UsuAsesoriaPsicologica.idTipAtencionPersonalizada = TipAtencionPersonalizada.idTipAtencionPersonalizada LEFT OUTER JOIN TipDerivadoPor ON UsuAsesoriaPsicologica.idTipDerivadoPor = TipDerivadoPor.idTipDerivadoPor LEFT OUTER JOIN TipDerivacion ON UsuAsesoriaPsicologica.idTipDerivacion = TipDerivacion.idTipDerivacion LEFT OUTER JOIN TipSeguimiento ON UsuAsesoriaPsicologica.idTipSeguimiento = TipSeguimiento.idTipSeguimiento WHERE UsuAsesoriaPsicologica.idUsuario = @Usuario ORDER BY UsuAsesoriaPsicologica.idUsuAsesoriaPsicologica
IF @caso = 'usuasesoriajuridica'
    SELECT UsuAsesoriaJuridica.idUsuAsesoriaJuridica, UsuAsesoriaJuridica.idUsuario, UsuAsesoriaJuridica.Fecha, UsuAsesoriaJuridica.idTipEstatusLegal, UsuAsesoriaJuridica.idTipAutorizacionTrabajo, UsuAsesoriaJuridica.idTipReagrupacion, UsuAsesoriaJuridica.idTipLaboral, UsuAsesoriaJuridica.idTipFamilia, UsuAsesoriaJuridica.idTipPenal, UsuAsesoriaJuridica.idTipConsumo, UsuAsesoriaJuridica.idTipCivil, UsuAsesoriaJuridica.idTipOtros, UsuAsesoriaJuridica.idTipDerivadoPorAsJur, UsuAsesoriaJuridica.idTipDerivacionAsJur, UsuAsesoriaJuridica.Pais, UsuAsesoriaJuridica.Observaciones, UsuAsesoriaJuridica.idTipAdministrativo, UsuAsesoriaJuridica.idTipNacionJuridica, TipEstatusLegal.desTipEstatusLegal, TipAutorizacionTrabajo.desTipAutorizacionTrabajo, TipReagrupacion.desTipReagrupacion, TipLaboral.desTipLaboral, TipFamilia.desTipFamilia, TipPenal.desTipPenal, TipConsumo.desTipConsumo, TipCivil.desTipCivil, TipOtros.desTipOtros, TipDerivadoPorAsJur.desTipDerivadoPorAsJur, TipDerivacionAsJur.desTipDerivacionAsJur, TipAdministrativo.desTipAdministrativo, TipNacionJuridica.desTipNacionJuridica
    FROM UsuAsesoriaJuridica LEFT OUTER JOIN TipEstatusLegal ON UsuAsesoriaJuridica.idTipEstatusLegal = TipEstatusLegal.idTipEstatusLegal LEFT OUTER JOIN TipAutorizacionTrabajo ON UsuAsesoriaJuridica.idTipAutorizacionTrabajo = TipAutorizacionTrabajo.idTipAutorizacionTrabajo LEFT OUTER JOIN TipReagrupacion ON UsuAsesoriaJuridica.idTipReagrupacion = TipReagrupacion.idTipReagrupacion LEFT OUTER JOIN TipLaboral ON UsuAsesoriaJuridica.idTipLaboral = TipLaboral.idTipLaboral LEFT OUTER JOIN TipFamilia ON UsuAsesoriaJuridica.idTipFamilia = TipFamilia.idTipFamilia LEFT OUTER JOIN TipPenal ON UsuAsesoriaJuridica.idTipPenal = TipPenal.idTipPenal LEFT OUTER JOIN TipConsumo ON UsuAsesoriaJuridica.idTipConsumo = TipConsumo.idTipConsumo LEFT OUTER JOIN TipCivil ON UsuAsesoriaJuridica.idTipCivil = TipCivil.idTipCivil LEFT OUTER JOIN TipOtros ON UsuAsesoriaJuridica.idTipOtros = TipOtros.idTipOtros LEFT OUTER JOIN TipDerivadoPorAsJur ON UsuAsesoriaJuridica.idTipDerivadoPorAsJur = TipDerivadoPorAsJur.idTipDerivadoPorAsJur LEFT OUTER JOIN TipDerivacionAsJur ON UsuAsesoriaJuridica.idTipDerivacionAsJur = TipDerivacionAsJur.idTipDerivacionAsJur LEFT OUTER JOIN TipAdministrativo ON UsuAsesoriaJuridica.idTipAdministrativo = TipAdministrativo.idTipAdministrativo LEFT OUTER JOIN TipNacionJuridica ON UsuAsesoriaJuridica.idTipNacionJuridica = TipNacionJuridica.idTipNacionJuridica WHERE UsuAsesoriaJuridica.idUsuario = @Usuario ORDER BY UsuAsesoriaJuridica.idUsuAsesoriaJuridica
IF @caso = 'usudomicilio'
    SELECT UsuDomicilio.idUsuDomicilio, UsuDomicilio.idUsuario, UsuDomicilio.Direccion, UsuDomicilio.Poblacion, UsuDomicilio.idTipProvincia, UsuDomicilio.CP, UsuDomicilio.idTipDomicilio, TipProvincia.desTipProvincia, TipDomicilio.desTipDomicilio
    FROM UsuDomicilio LEFT OUTER JOIN TipProvincia ON UsuDomicilio.idTipProvincia = TipProvincia.idTipProvincia LEFT OUTER JOIN TipDomicilio ON UsuDomicilio.idTipDomicilio = TipDomicilio.idTipDomicilio WHERE UsuDomicilio.idUsuario = @Usuario ORDER BY UsuDomicilio.idUsuDomicilio
IF @caso = 'usucontacto'
    SELECT UsuContacto.idUsuContacto, UsuContacto.idUsuario, UsuContacto.idTipContacto, UsuContacto.Opcion, UsuContacto.Observaciones, TipContacto.desTipContacto
    FROM UsuContacto LEFT OUTER JOIN TipContacto ON UsuContacto.idTipContacto = TipContacto.idTipContacto WHERE UsuContacto.idUsuario = @Usuario ORDER BY UsuContacto.idUsuContacto
IF @caso = 'usuformacion'
    SELECT UsuFormacion.idUsuFormacion, UsuFormacion.idUsuario, UsuFormacion.Fecha, UsuFormacion.idTipTitulos, UsuFormacion.idTipEscolarizacion, UsuFormacion.idTipApoyoEscolar, UsuFormacion.OtrosServicios, UsuFormacion.idTipCursoEspañol, UsuFormacion.NumCarnet, UsuFormacion.Observaciones, TipTitulos.desTipTitulos, TipEscolarizacion.desTipEscolarizacion, TipApoyoEscolar.desTipApoyoEscolar, TipCursoEspañol.desTipCursoEspañol
    FROM UsuFormacion LEFT OUTER JOIN TipTitulos ON UsuFormacion.idTipTitulos = TipTitulos.idTipTitulos LEFT OUTER JOIN TipEscolarizacion ON UsuFormacion.idTipEscolarizacion = TipEscolarizacion.idTipEscolarizacion LEFT OUTER JOIN TipApoyoEscolar ON UsuFormacion.idTipApoyoEscolar = TipApoyoEscolar.idTipApoyoEscolar LEFT OUTER JOIN TipCursoEspañol ON UsuFormacion.idTipCursoEspañol = TipCursoEspañol.idTipCursoEspañol WHERE UsuFormacion.idUsuario = @Usuario ORDER BY UsuFormacion.idUsuFormacion
IF @caso = 'usuidioma'
    SELECT UsuIdioma.idUsuIdioma, UsuIdioma.idUsuario, UsuIdioma.idTipIdioma, UsuIdioma.idTipNivelIdioma, TipIdioma.desTipIdioma, TipNivelIdioma.desTipNivelIdioma
    FROM UsuIdioma LEFT OUTER JOIN TipIdioma ON UsuIdioma.idTipIdioma = TipIdioma.idTipIdioma LEFT OUTER JOIN TipNivelIdioma ON UsuIdioma.idTipNivelIdioma = TipNivelIdioma.idTipNivelIdioma WHERE UsuIdioma.idUsuario = @Usuario ORDER BY UsuIdioma.idUsuIdioma
IF @caso = 'usumediacionvivienda'
    SELECT UsuMediacionVivienda.idUsuMediacionVivienda, UsuMediacionVivienda.idUsuario, UsuMediacionVivienda.idTipInformacion, UsuMediacionVivienda.idTipMediacion, UsuMediacionVivienda.idTipAyuda, UsuMediacionVivienda.idTipResultado, UsuMediacionVivienda.Seguimiento, TipInformacion.desTipInformacion, TipMediacion.desTipMediacion, TipAyuda.desTipAyuda, TipResultado.desTipResultado
    FROM UsuMediacionVivienda LEFT OUTER JOIN TipInformacion ON UsuMediacionVivienda.idTipInformacion = TipInformacion.idTipInformacion LEFT OUTER JOIN TipMediacion ON UsuMediacionVivienda.idTipMediacion = TipMediacion.idTipMediacion LEFT OUTER JOIN TipAyuda ON UsuMediacionVivienda.idTipAyuda = TipAyuda.idTipAyuda LEFT OUTER JOIN TipResultado ON UsuMediacionVivienda.idTipResultado = TipResultado.idTipResultado WHERE UsuMediacionVivienda.idUsuario = @Usuario ORDER BY UsuMediacionVivienda.idUsuMediacionVivienda
IF @caso = 'usuempleoanexo'
    SELECT UsuEmpleoAnexo.idUsuEmpleoAnexo, UsuEmpleoAnexo.idUsuario, UsuEmpleoAnexo.Orientacion, UsuEmpleoAnexo.CV, UsuEmpleoAnexo.EntrevistaTrabajo, UsuEmpleoAnexo.AltaSS, UsuEmpleoAnexo.ContratoSinAlta, UsuEmpleoAnexo.TallerInternet, UsuEmpleoAnexo.DerivacionCursos, UsuEmpleoAnexo.Coche, UsuEmpleoAnexo.PermisoConducir, UsuEmpleoAnexo.Observaciones, UsuEmpleoAnexo.idTipTrabajo, UsuEmpleoAnexo.idTipExperienciaProfesional, UsuEmpleoAnexo.idTipActividadEco, UsuEmpleoAnexo.idTipNivelInformatico, UsuEmpleoAnexo.idTipNivelEspañol, UsuEmpleoAnexo.idTipSectorEco, UsuEmpleoAnexo.Beneficiario, TipTrabajo.desTipTrabajo, TipExperienciaProfesional.desTipExperienciaProfesional, TipActividadEco.desTipActividadEco, TipNivelInformatico.desTipNivelInformatico, TipNivelEspañol.desTipNivelEspañol, TipSectorEco.desTipSectorEco
    FROM UsuEmpleoAnexo LEFT OUTER JOIN TipTrabajo ON UsuEmpleoAnexo.idTipTrabajo = TipTrabajo.idTipTrabajo LEFT OUTER JOIN TipExperienciaProfesional ON UsuEmpleoAnexo.idTipExperienciaProfesional = TipExperienciaProfesional.idTipExperienciaProfesional LEFT OUTER JOIN TipActividadEco ON UsuEmpleoAnexo.idTipActividadEco = TipActividadEco.idTipActividadEco LEFT OUTER JOIN TipNivelInformatico ON UsuEmpleoAnexo.idTipNivelInformatico = TipNivelInformatico.idTipNivelInformatico LEFT OUTER JOIN TipNivelEspañol ON UsuEmpleoAnexo.idTipNivelEspañol = TipNivelEspañol.idTipNivelEspañol LEFT OUTER JOIN TipSectorEco ON UsuEmpleoAnexo.idTipSectorEco = TipSectorEco.idTipSectorEco WHERE UsuEmpleoAnexo.idUsuario = @Usuario ORDER BY UsuEmpleoAnexo.idUsuEmpleoAnexo
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (9001, 1, 'Usuario_T_General', 'Todos', 1)
GO
INSERT INTO TipAñoFotocopiadoDNI (idTipAñoFotocopiadoDNI, desTipAñoFotocopiadoDNI) VALUES (0, '')
GO
INSERT INTO TipAñoFotocopiadoDNI (idTipAñoFotocopiadoDNI, desTipAñoFotocopiadoDNI) VALUES (1, '2026')
GO
INSERT INTO TipAccion (idTipAccion, desTipAccion) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipAccion (idTipAccion, desTipAccion) VALUES (1, 'Ropero')
GO
INSERT INTO TipAccion (idTipAccion, desTipAccion) VALUES (2, 'Alimentos')
GO
INSERT INTO TipCurso (idTipCurso, desTipCurso) VALUES (0, '')
GO
INSERT INTO TipCurso (idTipCurso, desTipCurso) VALUES (1, 'Español para extranjeros')
GO
INSERT INTO Usuario (idUsuario, Nombre, Apellidos, NumExpediente, NumVisitas, PrimeraVisita, UltimaVisita, Sancion, InfoSancion, FotocopiaDNI, idTipAñoFotocopiadoDNI) VALUES (1, 'Amina', 'El Idrissi', '101', 3, '10/09/2026', '01/12/2026', 0, '', 1, 1)
GO
INSERT INTO Usuario (idUsuario, Nombre, Apellidos, NumExpediente, NumVisitas, PrimeraVisita, UltimaVisita, Sancion, InfoSancion, FotocopiaDNI, idTipAñoFotocopiadoDNI) VALUES (2, 'Iulian', 'Popescu', '102', 1, '20/11/2026', '20/11/2026', 0, '', 0, 0)
GO
INSERT INTO UsuAcogida (idUsuAcogida, idUsuario, Fecha, Acogida, Observaciones, IMI, NumLotes, NumCarnet) VALUES (1, 1, '10/09/2026', 'Primera acogida', 'Derivada por los servicios sociales', 'NO', 2, 'C-0101')
GO
INSERT INTO UsuAccion (idUsuAccion, idUsuario, Fecha, idTipAccion, Cantidad, Importe) VALUES (1, 1, '01/12/2026', 2, 1, 0)
GO
INSERT INTO UsuAccion (idUsuAccion, idUsuario, Fecha, idTipAccion, Cantidad, Importe) VALUES (2, 2, '24/11/2026', 1, 2, 0)
GO
INSERT INTO UsuCurso (idUsuCurso, idUsuario, idTipCurso, Fecha, Descripcion, Lugar, Observaciones) VALUES (1, 1, 1, '15/10/2026', 'Nivel A2', 'Centro cívico', '')
GO
INSERT INTO UsuCurso (idUsuCurso, idUsuario, idTipCurso, Fecha, Descripcion, Lugar, Observaciones) VALUES (2, 2, 1, '30/11/2026', 'Nivel A1', 'Centro cívico', '')
GO
-- The beneficiaries' reports (Imprimir of the list): the Excel ones from their templates and the Word one, whose
-- header is the centre's data (the residence's general data).
CREATE PROCEDURE DOC_ObtenerDatosEmpresa AS
SELECT TOP 1 Nombre AS Empresa, Domicilio, Poblacion, CP, Provincia FROM CfgResidencia ORDER BY idCfgResidencia
GO
CREATE PROCEDURE DOC_ObtenerDatosUsuario AS
SELECT idUsuario, NumExpediente, Nombre, Apellidos FROM Usuario ORDER BY idUsuario
GO
-- The beneficiaries' Excel reports (Imprimir of the list: AISL, DOC.1A, DOC.1B; of the Anexo tab: Anexo8), read by
-- position or name: the annex data (sex, age band, employment, sector, minority and EU flags) of each user; DOC.1A and
-- DOC.1B name each row's action type (desTipAccion), whose sheet takes the row.
CREATE PROCEDURE XLT_AREA_INTEGRACION_SOCIAL AS
SELECT Usuario.idUsuario, Usuario.Apellidos + ', ' + Usuario.Nombre AS Usuario, Usuario.NumExpediente, UsuAnexo.NIE,
    ISNULL(UsuAnexo.idTipSexo, 0) AS Sexo, ISNULL(TipAccion.desTipAccion, 'NO DEFINIDO') AS desTipAccion,
    ISNULL(UsuAnexo.idTipCatalogacionEdad, 0) AS idEdad, UsuAccion.Fecha, UsuAccion.Cantidad,
    ISNULL(UsuAnexo.idTipSituacionLaboral, 0) AS iParo, CAST(0 AS BIT) AS Beneficiario, UsuAccion.Importe,
    UsuAnexo.idTipPais, UsuAnexo.idTipNacionalidad, ISNULL(UsuAnexo.idTipCaracteristicaSector, 0) AS idSector,
    ISNULL(UsuAnexo.PoblacionGitana, 0) AS PoblacionGitana, ISNULL(UsuAnexo.InmigranteEuropeo, 0) AS EsEuropero
FROM UsuAccion INNER JOIN Usuario ON UsuAccion.idUsuario = Usuario.idUsuario
    LEFT OUTER JOIN TipAccion ON UsuAccion.idTipAccion = TipAccion.idTipAccion
    LEFT OUTER JOIN UsuAnexo ON Usuario.idUsuario = UsuAnexo.idUsuario
ORDER BY Usuario.idUsuario
GO
CREATE PROCEDURE XLT_DOC1A @FechaIni DATETIME, @FechaFin DATETIME AS
SELECT Usuario.NumExpediente, Usuario.Apellidos + ', ' + Usuario.Nombre AS Usuario, UsuAnexo.NIE, UsuAnexo.idTipSexo AS Sexo,
    UsuAnexo.idTipCatalogacionEdad AS idEdad, UsuAnexo.idTipSituacionLaboral AS iParo, CAST(0 AS BIT) AS Beneficiario,
    UsuAnexo.idTipCaracteristicaSector AS idSector, UsuAnexo.PoblacionGitana AS [Poblacion Gitana], UsuAnexo.InmigranteEuropeo AS EsEuropero,
    ISNULL(TipAccion.desTipAccion, 'NO DEFINIDO') AS desTipAccion
FROM Usuario LEFT OUTER JOIN UsuAnexo ON Usuario.idUsuario = UsuAnexo.idUsuario
    INNER JOIN (SELECT DISTINCT idUsuario, idTipAccion FROM UsuAccion WHERE Fecha >= @FechaIni AND Fecha <= @FechaFin) AS Accion ON Usuario.idUsuario = Accion.idUsuario
    LEFT OUTER JOIN TipAccion ON Accion.idTipAccion = TipAccion.idTipAccion
ORDER BY Usuario.idUsuario
GO
CREATE PROCEDURE XLT_DOC1B AS
SELECT Usuario.idUsuario, Usuario.Apellidos + ', ' + Usuario.Nombre AS Usuario, Usuario.NumExpediente AS [Nº Expediente],
    UsuAnexo.NIE, TipCurso.desTipCurso, UsuCurso.Fecha, ISNULL(UsuCurso.Descripcion, ' - ') AS TituloAccion,
    UsuAnexo.Edad, ISNULL(UsuCurso.Lugar, ' - ') AS Lugar, CAST(0 AS BIT) AS BeneficiarioFSE,
    ISNULL(TipAccion.desTipAccion, 'NO DEFINIDO') AS desTipAccion
FROM UsuCurso INNER JOIN Usuario ON UsuCurso.idUsuario = Usuario.idUsuario
    LEFT OUTER JOIN TipCurso ON UsuCurso.idTipCurso = TipCurso.idTipCurso
    LEFT OUTER JOIN UsuAnexo ON Usuario.idUsuario = UsuAnexo.idUsuario
    LEFT OUTER JOIN (SELECT DISTINCT idUsuario, idTipAccion FROM UsuAccion) AS Accion ON Usuario.idUsuario = Accion.idUsuario
    LEFT OUTER JOIN TipAccion ON Accion.idTipAccion = TipAccion.idTipAccion
WHERE UsuCurso.Fecha IS NOT NULL
ORDER BY Usuario.idUsuario
GO
CREATE PROCEDURE Anexo8_RPT @FechaIni DATETIME, @FechaFin DATETIME AS
SELECT Usuario.Apellidos + ', ' + Usuario.Nombre AS ApeNom, UsuAnexo.NIE, TipNacionalidad.desTipNacionalidad AS Nacionalidad,
    UsuAnexo.FechaInsercion AS Fecha, TipSectorEco.desTipSectorEco AS Sector, UsuAnexo.Empresa
FROM UsuAnexo INNER JOIN Usuario ON UsuAnexo.idUsuario = Usuario.idUsuario
    LEFT OUTER JOIN TipNacionalidad ON UsuAnexo.idTipNacionalidad = TipNacionalidad.idTipNacionalidad
    LEFT OUTER JOIN TipSectorEco ON UsuAnexo.idTipSectorEco = TipSectorEco.idTipSectorEco
WHERE UsuAnexo.FechaInsercion >= @FechaIni AND UsuAnexo.FechaInsercion <= @FechaFin
ORDER BY Usuario.idUsuario
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, SQLValido, NCopias, VistaPrevia, idCfgTipInforme) VALUES (9064, 9080, 'Anexo8', 'Anexo 8', '\RECURSOS\XLT\', NULL, 1, 1, 3)
GO
INSERT INTO CfgResidencia (idCfgResidencia, Nombre, Domicilio, Poblacion, Provincia, CP) VALUES (1, 'Residencia Los Olmos', 'Calle Mayor 1', 'Zaragoza', 'Zaragoza', '50001')
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, SQLValido, NCopias, VistaPrevia, idCfgTipInforme) VALUES (9060, 9060, 'AISL', 'Area de integración social y laboral', '\RECURSOS\XLT\', NULL, 1, 1, 3)
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, SQLValido, NCopias, VistaPrevia, idCfgTipInforme) VALUES (9061, 9060, 'DOC.1A', 'DOC.1A', '\RECURSOS\XLT\', NULL, 1, 1, 3)
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, SQLValido, NCopias, VistaPrevia, idCfgTipInforme) VALUES (9062, 9060, 'DOC.1B', 'DOC.1B', '\RECURSOS\XLT\', NULL, 1, 1, 3)
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, SQLValido, NCopias, VistaPrevia, idCfgTipInforme) VALUES (9063, 9060, 'IntegracionSocualLaboral', 'Área de integración social y laboral', '\RECURSOS\DOT\', NULL, 1, 1, 4)
GO
