-- The quality staff lists (PreGestionCalidadPersonal.CalidadPersonal lists the tables below that carry a column
-- description and edits them in its grid); improvement actions read the people responsible and involved from
-- PersResponsable and PersImplicado.
CREATE TABLE PersImplicado (idPersImplicado INT NOT NULL PRIMARY KEY, Nombre NVARCHAR(100) NULL, Cargo NVARCHAR(100) NULL, idPersonal INT NULL)
GO
EXEC sp_addextendedproperty 'MS_Description', 'Nombre', 'user', 'dbo', 'table', 'PersImplicado', 'column', 'Nombre'
GO
CREATE TABLE PersonalPlanificado (idPersonalPlanificado INT NOT NULL PRIMARY KEY, Nombre NVARCHAR(100) NULL, Cargo NVARCHAR(100) NULL, idPersonal INT NULL)
GO
EXEC sp_addextendedproperty 'MS_Description', 'Nombre', 'user', 'dbo', 'table', 'PersonalPlanificado', 'column', 'Nombre'
GO
CREATE TABLE PersonalReal (idPersonalReal INT NOT NULL PRIMARY KEY, Nombre NVARCHAR(100) NULL, Cargo NVARCHAR(100) NULL, idPersonal INT NULL)
GO
EXEC sp_addextendedproperty 'MS_Description', 'Nombre', 'user', 'dbo', 'table', 'PersonalReal', 'column', 'Nombre'
GO
CREATE TABLE PersonCreacion (idPersonCreacion INT NOT NULL PRIMARY KEY, Nombre NVARCHAR(100) NULL, Cargo NVARCHAR(100) NULL, idPersonal INT NULL)
GO
EXEC sp_addextendedproperty 'MS_Description', 'Nombre', 'user', 'dbo', 'table', 'PersonCreacion', 'column', 'Nombre'
GO
CREATE TABLE PersonModificacion (idPersonModificacion INT NOT NULL PRIMARY KEY, Nombre NVARCHAR(100) NULL, Cargo NVARCHAR(100) NULL, idPersonal INT NULL)
GO
EXEC sp_addextendedproperty 'MS_Description', 'Nombre', 'user', 'dbo', 'table', 'PersonModificacion', 'column', 'Nombre'
GO
CREATE TABLE PersResponsable (idPersResponsable INT NOT NULL PRIMARY KEY, Nombre NVARCHAR(100) NULL, Cargo NVARCHAR(100) NULL, idPersonal INT NULL)
GO
EXEC sp_addextendedproperty 'MS_Description', 'Nombre', 'user', 'dbo', 'table', 'PersResponsable', 'column', 'Nombre'
GO
CREATE TABLE PersRespSeg (idPersRespSeg INT NOT NULL PRIMARY KEY, Nombre NVARCHAR(100) NULL, Cargo NVARCHAR(100) NULL, idPersonal INT NULL)
GO
EXEC sp_addextendedproperty 'MS_Description', 'Nombre', 'user', 'dbo', 'table', 'PersRespSeg', 'column', 'Nombre'
GO
CREATE TABLE PrsExterno (idPrsExterno INT NOT NULL PRIMARY KEY, Nombre NVARCHAR(100) NULL, Cargo NVARCHAR(100) NULL, idPersonal INT NULL)
GO
EXEC sp_addextendedproperty 'MS_Description', 'Nombre', 'user', 'dbo', 'table', 'PrsExterno', 'column', 'Nombre'
GO
CREATE TABLE PrsInterno (idPrsInterno INT NOT NULL PRIMARY KEY, Nombre NVARCHAR(100) NULL, Cargo NVARCHAR(100) NULL, idPersonal INT NULL)
GO
EXEC sp_addextendedproperty 'MS_Description', 'Nombre', 'user', 'dbo', 'table', 'PrsInterno', 'column', 'Nombre'
GO
INSERT INTO PersImplicado (idPersImplicado, Nombre, Cargo, idPersonal) VALUES (8000, 'Lucia Moreno', 'Tecnico de taller', 8000)
GO
INSERT INTO PersImplicado (idPersImplicado, Nombre, Cargo, idPersonal) VALUES (8001, 'Andres Soto', 'Administrativo', 8001)
GO
INSERT INTO PersResponsable (idPersResponsable, Nombre, Cargo, idPersonal) VALUES (8000, 'Andres Soto', 'Responsable de calidad', 8001)
GO
INSERT INTO PersResponsable (idPersResponsable, Nombre, Cargo, idPersonal) VALUES (8001, 'Lucia Moreno', 'Jefa de taller', 8000)
GO
INSERT INTO PrsInterno (idPrsInterno, Nombre, Cargo, idPersonal) VALUES (8000, 'Lucia Moreno', 'Auditora interna', 8000)
GO
INSERT INTO PrsInterno (idPrsInterno, Nombre, Cargo, idPersonal) VALUES (8001, 'Andres Soto', 'Auditor interno', 8001)
GO
-- Internal audits (EvdeLia.AuditInt_T_General): date, area audited, description and the internal auditor (PrsInterno).
CREATE TABLE AuditInt (
    idAuditInt INT NOT NULL PRIMARY KEY,
    Fecha DATETIME NULL,
    Area NVARCHAR(100) NULL,
    Descripcion NVARCHAR(400) NULL,
    idPrsInterno INT NULL
)
GO
CREATE PROCEDURE AuditInt_T_General_Todos AS
SELECT AuditInt.idAuditInt, AuditInt.Fecha, AuditInt.Area, AuditInt.Descripcion, PrsInterno.Nombre AS Auditor
FROM AuditInt LEFT OUTER JOIN PrsInterno ON AuditInt.idPrsInterno = PrsInterno.idPrsInterno ORDER BY AuditInt.Fecha
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (8005, 1, 'AuditInt_T_General', 'Todos', 1)
GO
INSERT INTO AuditInt (idAuditInt, Fecha, Area, Descripcion, idPrsInterno) VALUES (8000, '10/03/2026', 'Compras', 'Evaluacion de proveedores', 8000)
GO
INSERT INTO AuditInt (idAuditInt, Fecha, Area, Descripcion, idPrsInterno) VALUES (8001, '15/09/2026', 'Taller', 'Control de equipos de medida', 8001)
GO
-- Improvement actions (PREAccMejora.AccMejora_F_General): the action, its annex (signatures, person responsible and
-- involved; copies go to the other people involved) and its plan and follow-up.
CREATE TABLE TipAccMejora (idTipAccMejora INT NOT NULL PRIMARY KEY, desTipAccMejora NVARCHAR(50) NULL)
GO
CREATE TABLE TipFirmAccRevisada (idTipFirmAccRevisada INT NOT NULL PRIMARY KEY, desTipFirmAccRevisada NVARCHAR(50) NULL)
GO
CREATE TABLE TipFirmAccAprobada (idTipFirmAccAprobada INT NOT NULL PRIMARY KEY, desTipFirmAccAprobada NVARCHAR(50) NULL)
GO
CREATE TABLE TipFirmAccCerrada (idTipFirmAccCerrada INT NOT NULL PRIMARY KEY, desTipFirmAccCerrada NVARCHAR(50) NULL)
GO
CREATE TABLE NoConformidad (idNoConformidad INT NOT NULL PRIMARY KEY, Fecha DATETIME NULL, Descripcion NVARCHAR(400) NULL)
GO
CREATE TABLE AccMejora (
    idAccMejora INT NOT NULL PRIMARY KEY,
    NumAccion NVARCHAR(50) NULL,
    Fecha DATETIME NULL,
    Correctiva BIT NULL,
    Preventiva BIT NULL,
    idTipAccMejora INT NULL,
    Eficaz BIT NULL,
    Descripcion NVARCHAR(400) NULL,
    idNoConformidad INT NULL,
    Solucion NVARCHAR(400) NULL,
    Cierre NVARCHAR(400) NULL,
    Causas NVARCHAR(400) NULL,
    SolucionEliminar NVARCHAR(400) NULL
)
GO
CREATE TABLE AccAnexo (
    idAccAnexo INT NOT NULL PRIMARY KEY,
    idAccMejora INT NULL,
    idTipFirmAccRevisada INT NULL,
    idTipFirmAccAprobada INT NULL,
    idTipFirmAccCerrada INT NULL,
    idPersResponsable INT NULL,
    idPersImplicado INT NULL
)
GO
CREATE TABLE AccPlanAccionSeguimiento (
    idAccPlanAccionSeguimiento INT NOT NULL PRIMARY KEY,
    idAccMejora INT NULL,
    FechaInicio DATETIME NULL,
    FechaFin DATETIME NULL,
    Descripcion NVARCHAR(400) NULL,
    idPersonal INT NULL,
    VistoBueno BIT NULL
)
GO
-- PAccMejora_F_General: the annex with the names of the people (columns 7, 8: the boxes' Tags) and the signatures;
-- the plan with the name and surnames of the person in charge (columns 7 to 9).
CREATE PROCEDURE PAccMejora_F_General @AccMejora INT, @caso NVARCHAR(50) AS
IF @caso = 'accanexo'
    SELECT AccAnexo.*, PersResponsable.Nombre, PersImplicado.Nombre, TipFirmAccRevisada.desTipFirmAccRevisada,
        TipFirmAccAprobada.desTipFirmAccAprobada, TipFirmAccCerrada.desTipFirmAccCerrada
    FROM AccAnexo LEFT OUTER JOIN PersResponsable ON AccAnexo.idPersResponsable = PersResponsable.idPersResponsable
        LEFT OUTER JOIN PersImplicado ON AccAnexo.idPersImplicado = PersImplicado.idPersImplicado
        LEFT OUTER JOIN TipFirmAccRevisada ON AccAnexo.idTipFirmAccRevisada = TipFirmAccRevisada.idTipFirmAccRevisada
        LEFT OUTER JOIN TipFirmAccAprobada ON AccAnexo.idTipFirmAccAprobada = TipFirmAccAprobada.idTipFirmAccAprobada
        LEFT OUTER JOIN TipFirmAccCerrada ON AccAnexo.idTipFirmAccCerrada = TipFirmAccCerrada.idTipFirmAccCerrada
    WHERE AccAnexo.idAccMejora = @AccMejora ORDER BY AccAnexo.idAccAnexo
IF @caso = 'accplanaccionseguimiento'
    SELECT AccPlanAccionSeguimiento.*, Personal.Nombre, Personal.Apellido1, Personal.Apellido2
    FROM AccPlanAccionSeguimiento LEFT OUTER JOIN Personal ON AccPlanAccionSeguimiento.idPersonal = Personal.idPersonal
    WHERE AccPlanAccionSeguimiento.idAccMejora = @AccMejora ORDER BY AccPlanAccionSeguimiento.idAccPlanAccionSeguimiento
GO
CREATE PROCEDURE AccMejora_T_General_Todos AS
SELECT AccMejora.idAccMejora, AccMejora.NumAccion, AccMejora.Fecha, TipAccMejora.desTipAccMejora, AccMejora.Descripcion, AccMejora.Eficaz
FROM AccMejora LEFT OUTER JOIN TipAccMejora ON AccMejora.idTipAccMejora = TipAccMejora.idTipAccMejora ORDER BY AccMejora.idAccMejora
GO
-- The action's searches: its non-conformity (text_8), the people responsible and involved (txtaccanexo_5 / _6 the id,
-- persresponsable_1 / persimplicado_1 the name).
CREATE PROCEDURE PBuscar_noconformidad @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idNoConformidad, Descripcion, Fecha FROM NoConformidad ORDER BY Fecha
GO
CREATE PROCEDURE PBuscar_persimplicado @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idPersImplicado, Nombre, Cargo FROM PersImplicado ORDER BY Nombre
GO
CREATE PROCEDURE PBuscar_persresponsable @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idPersResponsable, Nombre, Cargo FROM PersResponsable ORDER BY Nombre
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (8006, 1, 'AccMejora_T_General', 'Todos', 1)
GO
INSERT INTO TipAccMejora (idTipAccMejora, desTipAccMejora) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipAccMejora (idTipAccMejora, desTipAccMejora) VALUES (1, 'Reclamacion de cliente')
GO
INSERT INTO TipAccMejora (idTipAccMejora, desTipAccMejora) VALUES (2, 'Auditoria interna')
GO
INSERT INTO TipFirmAccRevisada (idTipFirmAccRevisada, desTipFirmAccRevisada) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipFirmAccRevisada (idTipFirmAccRevisada, desTipFirmAccRevisada) VALUES (1, 'Responsable de calidad')
GO
INSERT INTO TipFirmAccAprobada (idTipFirmAccAprobada, desTipFirmAccAprobada) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipFirmAccAprobada (idTipFirmAccAprobada, desTipFirmAccAprobada) VALUES (1, 'Direccion')
GO
INSERT INTO TipFirmAccCerrada (idTipFirmAccCerrada, desTipFirmAccCerrada) VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipFirmAccCerrada (idTipFirmAccCerrada, desTipFirmAccCerrada) VALUES (1, 'Responsable de calidad')
GO
INSERT INTO NoConformidad (idNoConformidad, Fecha, Descripcion) VALUES (8000, '12/03/2026', 'Evaluaciones de proveedores sin registrar')
GO
INSERT INTO NoConformidad (idNoConformidad, Fecha, Descripcion) VALUES (8001, '25/09/2026', 'Pedido de cliente entregado fuera de plazo')
GO
INSERT INTO AccMejora (idAccMejora, NumAccion, Fecha, Correctiva, Preventiva, idTipAccMejora, Eficaz, Descripcion, Causas) VALUES (8000, 'AM-01', '20/03/2026', 1, 0, 2, 0, 'Proveedores sin evaluar', 'Falta de registro de evaluaciones')
GO
INSERT INTO AccMejora (idAccMejora, NumAccion, Fecha, Correctiva, Preventiva, idTipAccMejora, Eficaz, Descripcion, Causas) VALUES (8001, 'AM-02', '02/10/2026', 0, 1, 1, 0, 'Entregas fuera de plazo', 'Planificacion de taller')
GO
INSERT INTO AccAnexo (idAccAnexo, idAccMejora, idTipFirmAccRevisada, idTipFirmAccAprobada, idTipFirmAccCerrada, idPersResponsable, idPersImplicado) VALUES (8000, 8000, 1, 1, 0, 8000, 8000)
GO
INSERT INTO AccPlanAccionSeguimiento (idAccPlanAccionSeguimiento, idAccMejora, FechaInicio, FechaFin, Descripcion, idPersonal, VistoBueno) VALUES (8000, 8000, '01/04/2026', '30/04/2026', 'Evaluar los proveedores activos', 8001, 0)
GO
