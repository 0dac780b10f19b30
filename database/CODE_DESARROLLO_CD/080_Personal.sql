-- Staff (area 080): the staff member's related tables (record form PREPersonal.Personal_F_General), their lookups, the
-- holidays (TipFestivos) and the job positions (Puesto) the profile and experience tabs search.
-- Related tables: columns in the order the record form binds them (txt<table>_<n>: n = column index).
CREATE TABLE TipEstadoPersonal (idTipEstadoPersonal INT NOT NULL PRIMARY KEY, desTipEstadoPersonal NVARCHAR(50) NULL)
GO
CREATE TABLE TipPersonal (idTipPersonal INT NOT NULL PRIMARY KEY, desTipPersonal NVARCHAR(50) NULL)
GO
CREATE TABLE TipEstadoCivil (idTipEstadoCivil INT NOT NULL PRIMARY KEY, desTipEstadoCivil NVARCHAR(50) NULL)
GO
CREATE TABLE TipDomicilio (idTipDomicilio INT NOT NULL PRIMARY KEY, desTipDomicilio NVARCHAR(50) NULL)
GO
CREATE TABLE TipIncidencia (idTipIncidencia INT NOT NULL PRIMARY KEY, desTipIncidencia NVARCHAR(50) NULL)
GO
CREATE TABLE TipNivelCompetencia (idTipNivelCompetencia INT NOT NULL PRIMARY KEY, desTipNivelCompetencia NVARCHAR(50) NULL)
GO
CREATE TABLE TipCriterio (idTipCriterio INT NOT NULL PRIMARY KEY, desTipCriterio NVARCHAR(50) NULL)
GO
CREATE TABLE TipNomina (idTipNomina INT NOT NULL PRIMARY KEY, desTipNomina NVARCHAR(50) NULL)
GO
CREATE TABLE TipFestivos (idTipFestivos INT NOT NULL PRIMARY KEY, desTipFestivos NVARCHAR(50) NULL, Fecha DATETIME NULL)
GO
CREATE TABLE PerCliente (
    idPerCliente INT NOT NULL PRIMARY KEY,
    idPersonal INT NULL,
    FecInicio DATETIME NULL,
    FecFin DATETIME NULL,
    Descripcion NVARCHAR(400) NULL,
    PrevisionMeses INT NULL,
    RealMeses INT NULL,
    idCliente INT NULL,
    idPryGestion INT NULL,
    FecFinPrevista DATETIME NULL
)
GO
CREATE TABLE PerBanco (
    idPerBanco INT NOT NULL PRIMARY KEY,
    idPersonal INT NULL,
    Entidad NVARCHAR(4) NULL,
    Sucursal NVARCHAR(4) NULL,
    DC NVARCHAR(2) NULL,
    Cuenta NVARCHAR(10) NULL,
    idTipBanco INT NULL,
    Predeterminado BIT NULL,
    Observaciones NVARCHAR(400) NULL
)
GO
CREATE TABLE PerContacto (
    idPerContacto INT NOT NULL PRIMARY KEY,
    idPersonal INT NULL,
    idTipContacto INT NULL,
    Opcion NVARCHAR(100) NULL,
    Observaciones NVARCHAR(400) NULL
)
GO
CREATE TABLE PerDomicilio (
    idPerDomicilio INT NOT NULL PRIMARY KEY,
    idPersonal INT NULL,
    Direccion NVARCHAR(200) NULL,
    Poblacion NVARCHAR(100) NULL,
    idTipProvincia INT NULL,
    CP NVARCHAR(10) NULL,
    idTipDomicilio INT NULL,
    Predeterminado BIT NULL
)
GO
CREATE TABLE PerExperienciaProfesional (
    idPerExperienciaProfesional INT NOT NULL PRIMARY KEY,
    idPersonal INT NULL,
    FechaInicio DATETIME NULL,
    FechaFin DATETIME NULL,
    Empresa NVARCHAR(100) NULL,
    idPuesto INT NULL,
    Observaciones NVARCHAR(400) NULL
)
GO
CREATE TABLE PerFormacion (
    idPerFormacion INT NOT NULL PRIMARY KEY,
    idPersonal INT NULL,
    FechaInicio DATETIME NULL,
    FechaFin DATETIME NULL,
    NumHoras FLOAT NULL,
    Descripcion NVARCHAR(200) NULL,
    Observaciones NVARCHAR(400) NULL,
    ImpartidoPor NVARCHAR(100) NULL,
    Previa BIT NULL DEFAULT 0,
    Lugar NVARCHAR(100) NULL
)
GO
CREATE TABLE PerIncidencia (
    idPerIncidencia INT NOT NULL PRIMARY KEY,
    idPersonal INT NULL,
    Descripcion NVARCHAR(400) NULL,
    Fecha DATETIME NULL,
    idTipIncidencia INT NULL,
    idTipEstado INT NULL
)
GO
CREATE TABLE PerPerfil (
    idPerPerfil INT NOT NULL PRIMARY KEY,
    idPersonal INT NULL,
    idPuesto INT NULL,
    idTipNivelCompetencia INT NULL,
    FechaInicio DATETIME NULL,
    FechaFin DATETIME NULL,
    Descripcion NVARCHAR(400) NULL,
    PrecioHoraCliente FLOAT NULL,
    CursosRequeridos NVARCHAR(400) NULL
)
GO
CREATE TABLE PerVacaciones (
    idPerVacaciones INT NOT NULL PRIMARY KEY,
    idPersonal INT NULL,
    FechaInicio DATETIME NULL,
    FechaFin DATETIME NULL,
    Duracion INT NULL,
    Descripcion NVARCHAR(200) NULL,
    DiasHabiles INT NULL
)
GO
CREATE TABLE PerCriterioRelacionado (
    idPerCriterioRelacionado INT NOT NULL PRIMARY KEY,
    idPersonal INT NULL,
    Descripcion NVARCHAR(200) NULL,
    idTipCriterio INT NULL,
    ValorMaximo FLOAT NULL,
    ValorMinimo FLOAT NULL
)
GO
CREATE TABLE Puesto (
    idPuesto INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(100) NULL,
    FechaDefinicion DATETIME NULL,
    PrecioHora FLOAT NULL,
    Funcion NVARCHAR(400) NULL,
    idTipFirmAprob INT NULL
)
GO
-- PPersonal_F_General: the rows of each related table (@caso) of one staff member: the table's columns first (their
-- index is the box's), then the descriptions the boxes show (their Tag is the column's index) and the combos'.
CREATE PROCEDURE PPersonal_F_General @Personal INT, @caso NVARCHAR(50) AS
IF @caso = 'peranexo'
    SELECT PerAnexo.*, TipIdentificacion.desTipIdentificacion, TipEstadoPersonal.desTipEstadoPersonal, TipEstadoCivil.desTipEstadoCivil,
        TipPersonal.desTipPersonal, TipDepartamento.desTipDepartamento
    FROM PerAnexo LEFT OUTER JOIN TipIdentificacion ON PerAnexo.idTipIdentificacion = TipIdentificacion.idTipIdentificacion
        LEFT OUTER JOIN TipEstadoPersonal ON PerAnexo.idTipEstadoPersonal = TipEstadoPersonal.idTipEstadoPersonal
        LEFT OUTER JOIN TipEstadoCivil ON PerAnexo.idTipEstadoCivil = TipEstadoCivil.idTipEstadoCivil
        LEFT OUTER JOIN TipPersonal ON PerAnexo.idTipPersonal = TipPersonal.idTipPersonal
        LEFT OUTER JOIN TipDepartamento ON PerAnexo.idTipDepartamento = TipDepartamento.idTipDepartamento
    WHERE PerAnexo.idPersonal = @Personal ORDER BY PerAnexo.idPerAnexo
IF @caso = 'percliente'
    SELECT PerCliente.*, PryGestion.Nombre AS Proyecto, Cliente.Nombre AS Cliente
    FROM PerCliente LEFT OUTER JOIN Cliente ON PerCliente.idCliente = Cliente.idCliente
        LEFT OUTER JOIN PryGestion ON PerCliente.idPryGestion = PryGestion.idPryGestion
    WHERE PerCliente.idPersonal = @Personal ORDER BY PerCliente.idPerCliente
IF @caso = 'percontrato'
    SELECT PerContrato.*, TipContrato.desTipContrato
    FROM PerContrato LEFT OUTER JOIN TipContrato ON PerContrato.idTipContrato = TipContrato.idTipContrato
    WHERE PerContrato.idPersonal = @Personal ORDER BY PerContrato.idPerContrato
IF @caso = 'perbanco'
    SELECT PerBanco.*, TipBanco.desTipBanco
    FROM PerBanco LEFT OUTER JOIN TipBanco ON PerBanco.idTipBanco = TipBanco.idTipBanco
    WHERE PerBanco.idPersonal = @Personal ORDER BY PerBanco.idPerBanco
IF @caso = 'percontacto'
    SELECT PerContacto.*, TipContacto.desTipContacto
    FROM PerContacto LEFT OUTER JOIN TipContacto ON PerContacto.idTipContacto = TipContacto.idTipContacto
    WHERE PerContacto.idPersonal = @Personal ORDER BY PerContacto.idPerContacto
IF @caso = 'perdomicilio'
    SELECT PerDomicilio.*, TipProvincia.desTipProvincia, TipDomicilio.desTipDomicilio
    FROM PerDomicilio LEFT OUTER JOIN TipProvincia ON PerDomicilio.idTipProvincia = TipProvincia.idTipProvincia
        LEFT OUTER JOIN TipDomicilio ON PerDomicilio.idTipDomicilio = TipDomicilio.idTipDomicilio
    WHERE PerDomicilio.idPersonal = @Personal ORDER BY PerDomicilio.idPerDomicilio
IF @caso = 'perexperienciaprofesional'
    SELECT PerExperienciaProfesional.*, Puesto.Nombre AS Puesto
    FROM PerExperienciaProfesional LEFT OUTER JOIN Puesto ON PerExperienciaProfesional.idPuesto = Puesto.idPuesto
    WHERE PerExperienciaProfesional.idPersonal = @Personal ORDER BY PerExperienciaProfesional.idPerExperienciaProfesional
IF @caso = 'performacion'
    SELECT * FROM PerFormacion WHERE idPersonal = @Personal ORDER BY idPerFormacion
IF @caso = 'perincidencia'
    SELECT PerIncidencia.*, TipIncidencia.desTipIncidencia, TipEstado.desTipEstado
    FROM PerIncidencia LEFT OUTER JOIN TipIncidencia ON PerIncidencia.idTipIncidencia = TipIncidencia.idTipIncidencia
        LEFT OUTER JOIN TipEstado ON PerIncidencia.idTipEstado = TipEstado.idTipEstado
    WHERE PerIncidencia.idPersonal = @Personal ORDER BY PerIncidencia.idPerIncidencia
IF @caso = 'perperfil'
    SELECT PerPerfil.*, Puesto.Nombre AS Puesto, TipNivelCompetencia.desTipNivelCompetencia
    FROM PerPerfil LEFT OUTER JOIN TipNivelCompetencia ON PerPerfil.idTipNivelCompetencia = TipNivelCompetencia.idTipNivelCompetencia
        LEFT OUTER JOIN Puesto ON PerPerfil.idPuesto = Puesto.idPuesto
    WHERE PerPerfil.idPersonal = @Personal ORDER BY PerPerfil.idPerPerfil
IF @caso = 'pervacaciones'
    SELECT * FROM PerVacaciones WHERE idPersonal = @Personal ORDER BY FechaInicio
IF @caso = 'rlpercli'
    SELECT RlPerCli.*, Cliente.Nombre AS Cliente, Cliente.RazonSocial
    FROM RlPerCli LEFT OUTER JOIN Cliente ON RlPerCli.idCliente = Cliente.idCliente
    WHERE RlPerCli.idPersonal = @Personal ORDER BY RlPerCli.idRlPerCli
IF @caso = 'percriteriorelacionado'
    SELECT PerCriterioRelacionado.*, TipCriterio.desTipCriterio
    FROM PerCriterioRelacionado LEFT OUTER JOIN TipCriterio ON PerCriterioRelacionado.idTipCriterio = TipCriterio.idTipCriterio
    WHERE PerCriterioRelacionado.idPersonal = @Personal ORDER BY PerCriterioRelacionado.idPerCriterioRelacionado
IF @caso = 'pernominas'
    SELECT PerNominas.*, TipNomina.desTipNomina, TipBanco.desTipBanco, Propio.desTipBanco AS BancoPropio,
        CfgBanco.Entidad + ' ' + CfgBanco.Sucursal + ' ' + CfgBanco.DC + ' ' + CfgBanco.Cuenta AS CuentaPropia
    FROM PerNominas LEFT OUTER JOIN TipNomina ON PerNominas.idTipNomina = TipNomina.idTipNomina
        LEFT OUTER JOIN TipBanco ON PerNominas.idTipBanco = TipBanco.idTipBanco
        LEFT OUTER JOIN CfgBanco ON PerNominas.idCfgBanco = CfgBanco.idCfgBanco
        LEFT OUTER JOIN TipBanco Propio ON CfgBanco.idTipBanco = Propio.idTipBanco
    WHERE PerNominas.idPersonal = @Personal ORDER BY PerNominas.idPerNominas
IF @caso = 'percomision'
    SELECT PerComision.*, Cliente.Nombre AS Cliente, MtrTipo.Tipo
    FROM PerComision LEFT OUTER JOIN Cliente ON PerComision.idCliente = Cliente.idCliente
        LEFT OUTER JOIN MtrTipo ON PerComision.idMtrTipo = MtrTipo.idMtrTipo
    WHERE PerComision.idPersonal = @Personal ORDER BY PerComision.idPerComision
GO
CREATE PROCEDURE Personal_T_General_Todos AS
SELECT Personal.idPersonal, Personal.Nombre, Personal.Apellido1, Personal.Apellido2, Personal.PredeterminadoTPV
FROM Personal ORDER BY Personal.idPersonal
GO
-- PBuscar_tipbanco: the banks the Nóminas tab's Banco button offers (@opcional = the staff member): id to
-- txtpernominas_9, name to Banco_1.
CREATE PROCEDURE PBuscar_tipbanco @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idTipBanco, desTipBanco, Entidad FROM TipBanco WHERE idTipBanco <> 0 ORDER BY desTipBanco
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (8000, 1, 'Personal_T_General', 'Todos', 1)
GO
INSERT INTO TipEstadoPersonal (idTipEstadoPersonal, desTipEstadoPersonal) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipEstadoPersonal (idTipEstadoPersonal, desTipEstadoPersonal) VALUES (1, 'Activo')
GO
INSERT INTO TipEstadoPersonal (idTipEstadoPersonal, desTipEstadoPersonal) VALUES (2, 'Baja')
GO
INSERT INTO TipPersonal (idTipPersonal, desTipPersonal) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipPersonal (idTipPersonal, desTipPersonal) VALUES (1, 'Interno')
GO
INSERT INTO TipPersonal (idTipPersonal, desTipPersonal) VALUES (2, 'Externo')
GO
INSERT INTO TipEstadoCivil (idTipEstadoCivil, desTipEstadoCivil) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipEstadoCivil (idTipEstadoCivil, desTipEstadoCivil) VALUES (1, 'Soltero')
GO
INSERT INTO TipEstadoCivil (idTipEstadoCivil, desTipEstadoCivil) VALUES (2, 'Casado')
GO
INSERT INTO TipDomicilio (idTipDomicilio, desTipDomicilio) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipDomicilio (idTipDomicilio, desTipDomicilio) VALUES (1, 'Habitual')
GO
INSERT INTO TipDomicilio (idTipDomicilio, desTipDomicilio) VALUES (2, 'Segunda residencia')
GO
INSERT INTO TipIncidencia (idTipIncidencia, desTipIncidencia) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipIncidencia (idTipIncidencia, desTipIncidencia) VALUES (1, 'Retraso')
GO
INSERT INTO TipIncidencia (idTipIncidencia, desTipIncidencia) VALUES (2, 'Accidente')
GO
INSERT INTO TipNivelCompetencia (idTipNivelCompetencia, desTipNivelCompetencia) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipNivelCompetencia (idTipNivelCompetencia, desTipNivelCompetencia) VALUES (1, 'Basico')
GO
INSERT INTO TipNivelCompetencia (idTipNivelCompetencia, desTipNivelCompetencia) VALUES (2, 'Experto')
GO
INSERT INTO TipCriterio (idTipCriterio, desTipCriterio) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipCriterio (idTipCriterio, desTipCriterio) VALUES (1, 'Puntualidad')
GO
INSERT INTO TipCriterio (idTipCriterio, desTipCriterio) VALUES (2, 'Calidad')
GO
INSERT INTO TipNomina (idTipNomina, desTipNomina) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipNomina (idTipNomina, desTipNomina) VALUES (1, 'Mensual')
GO
INSERT INTO TipNomina (idTipNomina, desTipNomina) VALUES (2, 'Paga extra')
GO
INSERT INTO TipFestivos (idTipFestivos, desTipFestivos, Fecha) VALUES (8000, 'Navidad', '25/12/2026')
GO
INSERT INTO TipFestivos (idTipFestivos, desTipFestivos, Fecha) VALUES (8001, 'Año Nuevo', '01/01/2027')
GO
INSERT INTO Personal (idPersonal, Nombre, Apellido1, Apellido2, PredeterminadoTPV) VALUES (8000, 'Lucia', 'Moreno', 'Vidal', 0)
GO
INSERT INTO Personal (idPersonal, Nombre, Apellido1, Apellido2, PredeterminadoTPV) VALUES (8001, 'Andres', 'Soto', 'Rey', 0)
GO
INSERT INTO Puesto (idPuesto, Nombre, FechaDefinicion, PrecioHora, Funcion) VALUES (8000, 'Tecnico de taller', '01/02/2026', 24, 'Montaje y reparacion')
GO
INSERT INTO Puesto (idPuesto, Nombre, FechaDefinicion, PrecioHora, Funcion) VALUES (8001, 'Administrativo', '01/02/2026', 18, 'Facturacion y archivo')
GO
INSERT INTO PerContrato (idPerContrato, idPersonal, idTipContrato, FecInicio, FecFin, Meses) VALUES (8000, 8000, 1, '01/03/2025', '28/02/2027', 24)
GO
INSERT INTO PerVacaciones (idPerVacaciones, idPersonal, FechaInicio, FechaFin, Duracion, Descripcion, DiasHabiles) VALUES (8000, 8000, '03/08/2026', '14/08/2026', 12, 'Verano', 10)
GO
