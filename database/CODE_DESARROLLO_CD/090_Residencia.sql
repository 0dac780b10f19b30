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
CREATE TABLE Inmovilizado (
    idInmovilizado INT NOT NULL PRIMARY KEY,
    NumSerie NVARCHAR(50) NULL,
    Nombre NVARCHAR(100) NULL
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
CREATE PROCEDURE PBuscar_Personal @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idPersonal, Nombre, Apellido1, Apellido2 FROM Personal ORDER BY idPersonal
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (9000, 1, 'EquiMedic_T_General', 'Todos', 1)
GO
INSERT INTO TipVerificacion (idTipVerificacion, desTipVerificacion) VALUES (0, '')
GO
INSERT INTO TipVerificacion (idTipVerificacion, desTipVerificacion) VALUES (1, 'Verificación')
GO
INSERT INTO TipVerificacion (idTipVerificacion, desTipVerificacion) VALUES (2, 'Calibración')
GO
INSERT INTO Inmovilizado (idInmovilizado, NumSerie, Nombre) VALUES (1, 'TS-1001', 'Tensiómetro digital')
GO
INSERT INTO Inmovilizado (idInmovilizado, NumSerie, Nombre) VALUES (2, 'BA-2002', 'Báscula de silla')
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
CREATE TABLE TipIdentificacion (
    idTipIdentificacion INT NOT NULL PRIMARY KEY,
    desTipIdentificacion NVARCHAR(50) NULL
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
INSERT INTO TipParentesco (idTipParentesco, desTipParentesco) VALUES (1, 'Hijo/a')
GO
INSERT INTO TipParentesco (idTipParentesco, desTipParentesco) VALUES (2, 'Sobrino/a')
GO
INSERT INTO TipIdentificacion (idTipIdentificacion, desTipIdentificacion) VALUES (1, 'DNI')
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
