-- The second shop's articles, warehouses and stock, as the central's stock screens read and write them
-- (PREConsultaStock, stock in all shops, PEATraspasoAlmacen2Direcciones, transfer between shops: the columns in the
-- order of its INSERTs).
CREATE PROCEDURE PEA_EA_ConsultaStock_T_General @id INT, @tabla NVARCHAR(50) AS
SELECT Material.idMaterial, Material.CodigoBarra, Material.Descripcion, Almacen.NomAlmacen, MatAlmacen.Stock, MatAlmacen.StockSeguridad
FROM MatAlmacen INNER JOIN Material ON MatAlmacen.idMaterial = Material.idMaterial
    INNER JOIN Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen
WHERE @tabla <> 'ALMACEN' OR MatAlmacen.idAlmacen = @id
ORDER BY Material.idMaterial
GO
INSERT INTO Material (idMaterial, Descripcion, CodigoBarra, idTipEstadoMaterial) VALUES (2, 'Tornillo M8', '8400000000028', 1)
GO
INSERT INTO Material (idMaterial, Descripcion, CodigoBarra, idTipEstadoMaterial) VALUES (3, 'Llave inglesa', '8400000000035', 1)
GO
INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, StockSeguridad, Stock) VALUES (1, 2, 1, 5, 30)
GO
INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, StockSeguridad, Stock) VALUES (2, 3, 1, 1, 3)
GO
-- The second shop's internal orders to the central, which receives them (PRERecibirPedidoInterno,
-- PRERecibirPedidosInternos) from this database.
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
-- TIENDA2's orders carry a series of their own (T2-PI-): the Nº Oficial names one order across the sites.
INSERT INTO PedInterno (idPedInterno, NumOficial, FechaSolicitud, IdCfgEmpSedeOrigen, NombreOrigen, IPOrigen, IdCfgEmpSedeDestino, NombreDestino, IPDestino, Cerrado, idTipEstadoPedInterno) VALUES (1, 'T2-PI-0001', '10/12/2026', 2, 'TIENDA2', '', 1, 'CENTRAL', '', 1, 1)
GO
INSERT INTO PedInterno (idPedInterno, NumOficial, FechaSolicitud, IdCfgEmpSedeOrigen, NombreOrigen, IPOrigen, IdCfgEmpSedeDestino, NombreDestino, IPDestino, Cerrado, idTipEstadoPedInterno) VALUES (2, 'T2-PI-0002', '12/12/2026', 2, 'TIENDA2', '', 1, 'CENTRAL', '', 1, 0)
GO
INSERT INTO PedInternoLinea (idPedInternoLinea, idPedInterno, idMaterial, desLinea, cantidad, cantRecibida, cantPendiente, cerrado) VALUES (1, 1, 1, 'Tuerca M8', 10, 0, 10, 0)
GO
INSERT INTO PedInternoLinea (idPedInternoLinea, idPedInterno, idMaterial, desLinea, cantidad, cantRecibida, cantPendiente, cerrado) VALUES (2, 1, 3, 'Llave inglesa', 2, 0, 2, 0)
GO
INSERT INTO PedInternoLinea (idPedInternoLinea, idPedInterno, idMaterial, desLinea, cantidad, cantRecibida, cantPendiente, cerrado) VALUES (3, 2, 2, 'Tornillo M8', 25, 0, 25, 0)
GO
