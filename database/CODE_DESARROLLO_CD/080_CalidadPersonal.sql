-- The quality staff lists (057 CalidadPersonal lists the tables below that carry a column description and edits them
-- in its grid); improvement actions read the people responsible and involved from PersResponsable and PersImplicado.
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
-- Internal audits (001 AuditInt_T_General): date, area audited, description and the internal auditor (PrsInterno).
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
