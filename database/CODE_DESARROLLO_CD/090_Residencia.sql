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
