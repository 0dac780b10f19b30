-- Residence, clinic, social services and sports (issue 22): the tables, procedures and rows of their screens.
-- Residence configuration (034 frmConfiguracionResidencia): general data, floors, rooms, places, dining rooms,
-- tables, seats. The screen inserts by position, so the column order is the screen's.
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
-- Medical equipment (001 EquiMedic_T_General / EquiMedic_F_General): the equipment (column 6 keeps the fixed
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
-- Residents, their contact persons (051 PREPersonasContacto: RlResFam links a resident with a family member,
-- FamContacto holds the member's phones) and the resident data of the clinical history (009 NEGHistoriaClinica).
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
-- Sports: seasons, competitions with their configuration, teams and their members (020 player cards), matchdays,
-- matches, fields and referees (084 standings and NEGPartido).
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
-- Player cards (020 EA_Tarjetas_T_General): the team's members in the season with their card data; the cards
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
INSERT INTO EquComponente (idEquComponente, idEquipo, idPersonal, idTemporada, NIF, Foto, Fecha, PagaMutua) VALUES (1, 1, 9000, 1, '11111111H', 'RECURSOS/IMAGENES/cabecera.png', '01/09/2026', 1)
GO
INSERT INTO EquComponente (idEquComponente, idEquipo, idPersonal, idTemporada, NIF, Foto, Fecha, PagaMutua) VALUES (2, 1, 9001, 1, '22222222J', 'RECURSOS/IMAGENES/cabecera.png', '01/09/2026', 0)
GO
INSERT INTO EquComponente (idEquComponente, idEquipo, idPersonal, idTemporada, NIF, Foto, Fecha, PagaMutua) VALUES (3, 1, 9002, 1, '', 'RECURSOS/IMAGENES/cabecera.png', '01/09/2026', 0)
GO
-- Medical appointments (038 frmCita, frmNuevoReg, frmNuevoTratamiento, frmImprimirCitas): billing entities, their
-- patients and billable concepts, treatments, the appointments (the screen inserts by position) and the day's print.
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
-- Agenda and communications (074 Agenda_T_Comunicacion, 001 Agenda_F_Comunicacion, 064 NEGAgenda): the entries,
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
-- Social-services beneficiaries (114 Usuario_T_General / Usuario_F_General): the beneficiary (header boxes text_0..10)
-- and the tabs joined so far: reception (usuacogida), resources (usuaccion), courses (usucurso) and related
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
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (9001, 1, 'Usuario_T_General', 'Todos', 1)
GO
INSERT INTO TipAñoFotocopiadoDNI (idTipAñoFotocopiadoDNI, desTipAñoFotocopiadoDNI) VALUES (0, '')
GO
INSERT INTO TipAñoFotocopiadoDNI (idTipAñoFotocopiadoDNI, desTipAñoFotocopiadoDNI) VALUES (1, '2026')
GO
INSERT INTO TipAccion (idTipAccion, desTipAccion) VALUES (0, '')
GO
INSERT INTO TipAccion (idTipAccion, desTipAccion) VALUES (1, 'Ropero')
GO
INSERT INTO TipAccion (idTipAccion, desTipAccion) VALUES (2, 'Alimentos')
GO
INSERT INTO TipCurso (idTipCurso, desTipCurso) VALUES (0, '')
GO
INSERT INTO TipCurso (idTipCurso, desTipCurso) VALUES (1, 'Español para extranjeros')
GO
INSERT INTO Usuario (idUsuario, Nombre, Apellidos, NumExpediente, NumVisitas, PrimeraVisita, UltimaVisita, Sancion, InfoSancion, FotocopiaDNI, idTipAñoFotocopiadoDNI) VALUES (1, 'Amina', 'El Idrissi', 'EXP-001', 3, '10/09/2026', '01/12/2026', 0, '', 1, 1)
GO
INSERT INTO Usuario (idUsuario, Nombre, Apellidos, NumExpediente, NumVisitas, PrimeraVisita, UltimaVisita, Sancion, InfoSancion, FotocopiaDNI, idTipAñoFotocopiadoDNI) VALUES (2, 'Iulian', 'Popescu', 'EXP-002', 1, '20/11/2026', '20/11/2026', 0, '', 0, 0)
GO
INSERT INTO UsuAcogida (idUsuAcogida, idUsuario, Fecha, Acogida, Observaciones, IMI, NumLotes, NumCarnet) VALUES (1, 1, '10/09/2026', 'Primera acogida', 'Derivada por los servicios sociales', 'NO', 2, 'C-0101')
GO
INSERT INTO UsuAccion (idUsuAccion, idUsuario, Fecha, idTipAccion, Cantidad, Importe) VALUES (1, 1, '01/12/2026', 2, 1, 0)
GO
INSERT INTO UsuCurso (idUsuCurso, idUsuario, idTipCurso, Fecha, Descripcion, Lugar, Observaciones) VALUES (1, 1, 1, '15/10/2026', 'Nivel A2', 'Centro cívico', '')
GO
-- The beneficiaries' reports (Imprimir of the list): the Excel ones from their templates and the Word one, whose
-- header is the centre's data (the residence's general data).
CREATE PROCEDURE DOC_ObtenerDatosEmpresa AS
SELECT TOP 1 Nombre AS Empresa, Domicilio, Poblacion, CP, Provincia FROM CfgResidencia ORDER BY idCfgResidencia
GO
CREATE PROCEDURE DOC_ObtenerDatosUsuario AS
SELECT idUsuario, NumExpediente, Nombre, Apellidos FROM Usuario ORDER BY idUsuario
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
