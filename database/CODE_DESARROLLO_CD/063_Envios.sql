-- Area 060, shipments between shops: EnvioInterno (from an internal order, origin and destination CfgEmpSede) with its
-- lines, in the column order of their record form (PREEnvioInterno.EnvioInterno_F_General), and the reception of their
-- lines into MatAlmacen (PRERecepcionarEnvioInterno).
CREATE TABLE EnvioInterno (
    idEnvioInterno INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    FechaEnvio DATETIME NULL,
    NombreOrigen NVARCHAR(100) NULL,
    IPOrigen NVARCHAR(100) NULL,
    NombreDestino NVARCHAR(100) NULL,
    IPDestino NVARCHAR(100) NULL,
    Enviado BIT NULL DEFAULT 0,
    NumPedidoInterno NVARCHAR(50) NULL,
    IdCfgEmpSedeOrigen INT NULL,
    IdCfgEmpSedeDestino INT NULL
)
GO
CREATE TABLE EnvioInternoLinea (
    idEnvioInternoLinea INT NOT NULL PRIMARY KEY,
    idEnvioInterno INT NULL,
    idMaterial INT NULL,
    desLinea NVARCHAR(400) NULL,
    CodigoBarra NVARCHAR(50) NULL,
    Cantidad FLOAT NULL,
    CantRecepcion FLOAT NULL,
    idAlmacen INT NULL,
    Recepcionado BIT NULL DEFAULT 0,
    idPedIntLinea INT NULL
)
GO
-- Internal orders from one site to another (PREPedInterno.PedInterno_F_General, in its column order) with their lines
-- and states; the central receives them from every site's database (PRERecibirPedidoInterno, PRERecibirPedidosInternos)
-- and ships them (EnvioInterno), each line from the warehouse picked in its Almacen column.
CREATE TABLE TipEstadoPedInterno (
    idTipEstadoPedInterno INT NOT NULL PRIMARY KEY,
    DesTipEstadoPedInterno NVARCHAR(100) NULL
)
GO
INSERT INTO TipEstadoPedInterno (idTipEstadoPedInterno, DesTipEstadoPedInterno) VALUES (0, 'PENDIENTE')
GO
INSERT INTO TipEstadoPedInterno (idTipEstadoPedInterno, DesTipEstadoPedInterno) VALUES (1, 'RECEPCIONADO')
GO
INSERT INTO TipEstadoPedInterno (idTipEstadoPedInterno, DesTipEstadoPedInterno) VALUES (2, 'SERVIDO')
GO
INSERT INTO TipEstadoPedInterno (idTipEstadoPedInterno, DesTipEstadoPedInterno) VALUES (3, 'PARCIALMENTE SERVIDO')
GO
INSERT INTO TipEstadoPedInterno (idTipEstadoPedInterno, DesTipEstadoPedInterno) VALUES (4, 'RECHAZADO')
GO
CREATE TABLE PedInterno (
    idPedInterno INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    FechaSolicitud DATETIME NULL,
    FechaEntrega DATETIME NULL,
    IdCfgEmpSedeOrigen INT NULL,
    NombreOrigen NVARCHAR(100) NULL,
    IPOrigen NVARCHAR(100) NULL,
    IdCfgEmpSedeDestino INT NULL,
    NombreDestino NVARCHAR(100) NULL,
    IPDestino NVARCHAR(100) NULL,
    Cerrado BIT NULL DEFAULT 0,
    idTipEstadoPedInterno INT NULL DEFAULT 0,
    idCfgContador INT NULL,
    Contador NVARCHAR(100) NULL
)
GO
CREATE TABLE PedInternoLinea (
    idPedInternoLinea INT NOT NULL PRIMARY KEY,
    idPedInterno INT NULL,
    idMaterial INT NULL,
    desLinea NVARCHAR(400) NULL,
    cantidad FLOAT NULL,
    cantRecibida FLOAT NULL,
    cantPendiente FLOAT NULL,
    Observaciones NVARCHAR(400) NULL,
    cerrado BIT NULL DEFAULT 0,
    Almacen NVARCHAR(100) NULL
)
GO
-- The shipment lines not yet received, with the warehouse they go to (typed in where the line has none).
CREATE PROCEDURE PEA_EA_RecepcionarEnviosInternos_T_General AS
SELECT EnvioInterno.idEnvioInterno, EnvioInterno.NumOficial, EnvioInterno.NombreOrigen AS Origen, EnvioInterno.FechaEnvio,
    EnvioInternoLinea.idEnvioInternoLinea, EnvioInternoLinea.idMaterial, EnvioInternoLinea.idPedIntLinea, Material.CodigoBarra AS CodBarra,
    EnvioInternoLinea.desLinea AS Descripcion, EnvioInternoLinea.Cantidad, EnvioInternoLinea.idAlmacen
FROM EnvioInternoLinea INNER JOIN EnvioInterno ON EnvioInternoLinea.idEnvioInterno = EnvioInterno.idEnvioInterno
    LEFT OUTER JOIN Material ON EnvioInternoLinea.idMaterial = Material.idMaterial
WHERE ISNULL(EnvioInternoLinea.Recepcionado, 0) = 0
ORDER BY EnvioInterno.idEnvioInterno, EnvioInternoLinea.idEnvioInternoLinea
GO
INSERT INTO EnvioInterno (idEnvioInterno, NumOficial, FechaEnvio, IdCfgEmpSedeOrigen, NombreOrigen, IdCfgEmpSedeDestino, NombreDestino, NumPedidoInterno, Enviado) VALUES (6000, 'ENV-0001', '14/12/2026', 2, 'TIENDA2', 1, 'CENTRAL', 'PI-0001', 1)
GO
INSERT INTO EnvioInternoLinea (idEnvioInternoLinea, idEnvioInterno, idMaterial, desLinea, Cantidad, idAlmacen, Recepcionado) VALUES (6000, 6000, 2, 'Tornillo M8', 20, 1, 0)
GO
INSERT INTO EnvioInternoLinea (idEnvioInternoLinea, idEnvioInterno, idMaterial, desLinea, Cantidad, Recepcionado) VALUES (6001, 6000, 3, 'Llave inglesa', 2, 0)
GO
-- A shipment made by hand, with no internal order: the next one received from an order starts a new shipment.
INSERT INTO EnvioInterno (idEnvioInterno, NumOficial, FechaEnvio, IdCfgEmpSedeOrigen, NombreOrigen, IdCfgEmpSedeDestino, NombreDestino, Enviado) VALUES (6001, 'ENV-0002', '14/12/2026', 1, 'CENTRAL', 2, 'TIENDA2', 1)
GO
INSERT INTO EnvioInternoLinea (idEnvioInternoLinea, idEnvioInterno, idMaterial, desLinea, Cantidad, idAlmacen, Recepcionado) VALUES (6002, 6001, 1, 'Tuerca M8', 5, 1, 1)
GO
-- The internal orders' counter, offered by the record form's counter search (menu entry 6014).
INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Longitud, Inicio, Activo, idTipContador) VALUES (6000, 'Pedidos internos', 'PI-', '', 4, 1, 1, 1)
GO
INSERT INTO CfgContCampo (idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido) VALUES (6000, 6000, 6014, 'NumOficial', 1)
GO
INSERT INTO PedInterno (idPedInterno, NumOficial, FechaSolicitud, IdCfgEmpSedeOrigen, NombreOrigen, IPOrigen, IdCfgEmpSedeDestino, NombreDestino, IPDestino, Cerrado, idTipEstadoPedInterno, idCfgContador) VALUES (6000, 'PI-0001', '11/12/2026', 1, 'CENTRAL', '', 2, 'TIENDA2', '', 0, 0, 6000)
GO
INSERT INTO PedInterno (idPedInterno, NumOficial, FechaSolicitud, IdCfgEmpSedeOrigen, NombreOrigen, IPOrigen, IdCfgEmpSedeDestino, NombreDestino, IPDestino, Cerrado, idTipEstadoPedInterno, idCfgContador) VALUES (6001, 'PI-0002', '13/12/2026', 1, 'CENTRAL', '', 2, 'TIENDA2', '', 1, 1, 6000)
GO
INSERT INTO PedInternoLinea (idPedInternoLinea, idPedInterno, idMaterial, desLinea, cantidad, cantRecibida, cantPendiente, cerrado) VALUES (6000, 6000, 2, 'Tornillo M8', 40, 0, 40, 0)
GO
INSERT INTO PedInternoLinea (idPedInternoLinea, idPedInterno, idMaterial, desLinea, cantidad, cantRecibida, cantPendiente, cerrado) VALUES (6001, 6001, 3, 'Llave inglesa', 3, 0, 3, 0)
GO
INSERT INTO PedInternoLinea (idPedInternoLinea, idPedInterno, idMaterial, desLinea, cantidad, cantRecibida, cantPendiente, cerrado) VALUES (6002, 6001, 2, 'Tornillo M8', 12, 0, 12, 0)
GO
-- The internal orders' and the shipments' lists (type 5 entries of PREPedInterno and PREEnvioInterno), the
-- lines their record forms show (whole rows, the warehouse's name and description), and their searches: the orders
-- to ship, the sites to order from.
CREATE PROCEDURE PedInterno_T_General_Todos AS
SELECT PedInterno.idPedInterno, PedInterno.NumOficial, PedInterno.FechaSolicitud, PedInterno.NombreOrigen, PedInterno.NombreDestino,
    TipEstadoPedInterno.DesTipEstadoPedInterno AS Estado, PedInterno.Cerrado
FROM PedInterno LEFT OUTER JOIN TipEstadoPedInterno ON PedInterno.idTipEstadoPedInterno = TipEstadoPedInterno.idTipEstadoPedInterno
ORDER BY PedInterno.idPedInterno
GO
CREATE PROCEDURE EnvioInterno_T_General_Todos AS
SELECT idEnvioInterno, NumOficial, FechaEnvio, NombreOrigen, NombreDestino, NumPedidoInterno, Enviado FROM EnvioInterno ORDER BY idEnvioInterno
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (6001, 1, 'PedInterno_T_General', 'Todos', 1)
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (6002, 1, 'EnvioInterno_T_General', 'Todos', 1)
GO
CREATE PROCEDURE PPedInterno_F_General @PedInterno INT, @caso NVARCHAR(50) AS
IF @caso = 'pedinternolinea'
    SELECT * FROM PedInternoLinea WHERE idPedInterno = @PedInterno ORDER BY idPedInternoLinea
GO
CREATE PROCEDURE PEnvioInterno_F_General @EnvioInterno INT, @caso NVARCHAR(50) AS
IF @caso = 'enviointernolinea'
    SELECT EnvioInternoLinea.*, Almacen.NomAlmacen, Almacen.Descripcion
    FROM EnvioInternoLinea LEFT OUTER JOIN Almacen ON EnvioInternoLinea.idAlmacen = Almacen.idAlmacen
    WHERE EnvioInternoLinea.idEnvioInterno = @EnvioInterno ORDER BY EnvioInternoLinea.idEnvioInternoLinea
GO
CREATE PROCEDURE PBuscar_pedinterno @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idPedInterno, NumOficial, NombreOrigen, NombreDestino FROM PedInterno ORDER BY idPedInterno
GO
CREATE PROCEDURE PBuscar_cfgempsede @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idCfgEmpSede, Nombre, IP FROM CfgEmpSede ORDER BY idCfgEmpSede
GO
