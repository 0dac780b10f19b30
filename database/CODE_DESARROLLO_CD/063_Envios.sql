-- Area 060, shipments between shops: EnvioInterno (from an internal order, origin and destination CfgEmpSede) with its
-- lines, and the reception of their lines into MatAlmacen (045).
CREATE TABLE EnvioInterno (
    idEnvioInterno INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    FechaEnvio DATETIME NULL,
    IdCfgEmpSedeOrigen INT NULL,
    NombreOrigen NVARCHAR(100) NULL,
    IPOrigen NVARCHAR(100) NULL,
    IdCfgEmpSedeDestino INT NULL,
    NombreDestino NVARCHAR(100) NULL,
    IPDestino NVARCHAR(100) NULL,
    NumPedidoInterno NVARCHAR(50) NULL,
    Enviado BIT NULL
)
GO
CREATE TABLE EnvioInternoLinea (
    idEnvioInternoLinea INT NOT NULL PRIMARY KEY,
    idEnvioInterno INT NULL,
    idMaterial INT NULL,
    desLinea NVARCHAR(400) NULL,
    Cantidad FLOAT NULL,
    CantRecepcion FLOAT NULL,
    idAlmacen INT NULL,
    Recepcionado BIT NULL,
    idPedIntLinea INT NULL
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
