-- What the delivery notes' chain reads of the sales orders (the orders area, 010, owns these tables: this script
-- goes with its copy when merged): the order lines a note line comes from, and their states.
CREATE TABLE PedVenta (
    idPedVenta INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    Fecha DATETIME NULL,
    idCliente INT NULL,
    idTipEstadoPedVenta INT NULL
)
GO
CREATE TABLE PedVentaLinea (
    idPedVentaLinea INT NOT NULL PRIMARY KEY,
    idPedVenta INT NULL,
    idMaterial INT NULL,
    DesLinea NVARCHAR(4000) NULL,
    Cantidad FLOAT NULL,
    CantServida FLOAT NULL,
    CantPteServir FLOAT NULL,
    idTipEstadoPedVentaLinea INT NULL,
    idPreLinea INT NULL
)
GO
CREATE TABLE TipEstadoPedVenta (idTipEstadoPedVenta INT NOT NULL PRIMARY KEY, DesTipEstadoPedVenta NVARCHAR(50) NULL)
GO
CREATE TABLE TipEstadoPedVentaLinea (idTipEstadoPedVentaLinea INT NOT NULL PRIMARY KEY, DesTipEstadoPedVentaLinea NVARCHAR(50) NULL)
GO
INSERT INTO TipEstadoPedVenta VALUES (0, 'No pedido')
GO
INSERT INTO TipEstadoPedVenta VALUES (1, 'Parcialmente pedido')
GO
INSERT INTO TipEstadoPedVenta VALUES (2, 'Pedido')
GO
INSERT INTO TipEstadoPedVentaLinea VALUES (0, 'Pendiente')
GO
INSERT INTO TipEstadoPedVentaLinea VALUES (1, 'Servida')
GO
-- One order of the client 2001 served by the note AV00002 (its line 3).
INSERT INTO PedVenta (idPedVenta, NumOficial, Fecha, idCliente, idTipEstadoPedVenta) VALUES (2000, 'PV02000', '2026-11-28', 2001, 2)
GO
INSERT INTO PedVentaLinea (idPedVentaLinea, idPedVenta, idMaterial, DesLinea, Cantidad, CantServida, CantPteServir, idTipEstadoPedVentaLinea, idPreLinea) VALUES (2000, 2000, 3, 'Llave inglesa', 2, 2, 0, 1, -1)
GO
-- The quote lines an order line comes from (none for this order: -1).
CREATE TABLE PreLinea (
    idPreLinea INT NOT NULL PRIMARY KEY,
    idPresupuesto INT NULL,
    DesLinea NVARCHAR(4000) NULL
)
GO
