-- Sales invoices as the collections read them (area 030's copy; area 020 owns FaVenta and FaVentaLin: the two
-- copies are one table each once merged). Three invoices: two with payment terms, one without.
CREATE TABLE FaVenta (
    idFaVenta INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    Fecha DATETIME NULL,
    idCliente INT NULL,
    Nombre NVARCHAR(200) NULL,
    RazonSocial NVARCHAR(200) NULL,
    idCliDomicilio INT NULL,
    Direccion NVARCHAR(200) NULL,
    Poblacion NVARCHAR(100) NULL,
    Provincia NVARCHAR(100) NULL,
    CP NVARCHAR(10) NULL,
    idCfgContador INT NULL,
    idTipEstadoFaVenta INT NULL,
    idTipFormaPago INT NULL,
    idCnPago INT NULL,
    SubTotal FLOAT NULL,
    DescPor FLOAT NULL,
    DescEur FLOAT NULL,
    BaseImponible FLOAT NULL,
    idTipIva INT NULL,
    IvaEuros FLOAT NULL,
    RecargEquivPor FLOAT NULL,
    RecargEquivEur FLOAT NULL,
    RecargFinanPor FLOAT NULL,
    RecargFinanEur FLOAT NULL,
    Total FLOAT NULL,
    idTipDiaPago INT NULL,
    Observaciones NVARCHAR(400) NULL,
    idCliBanco INT NULL,
    numremesa NVARCHAR(50) NULL,
    idPryGestion INT NULL
)
GO
CREATE TABLE FaVentaLin (
    idFaVentaLin INT NOT NULL PRIMARY KEY,
    idFaVenta INT NULL,
    Orden INT NULL,
    idMaterial INT NULL,
    idCntFacturable INT NULL,
    DesLinea NVARCHAR(400) NULL,
    Cantidad FLOAT NULL,
    PreUni FLOAT NULL,
    SubTotal FLOAT NULL,
    DescPor FLOAT NULL,
    DescEur FLOAT NULL,
    idTipIva INT NULL,
    IVAEuros FLOAT NULL,
    Total FLOAT NULL,
    idTipEstadoFaVentaLin INT NULL,
    idAlVentaLin INT NULL
)
GO
INSERT INTO FaVenta (idFaVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idTipEstadoFaVenta, idTipFormaPago, idCnPago, SubTotal, BaseImponible, idTipIva, IvaEuros, Total, idTipDiaPago, idCliBanco) VALUES (1, 'FV-0001', '05/11/2026', 1, 'Construcciones Lema', 'Construcciones Lema S.L.', 0, 2, 3000, 1000, 1000, 1, 210, 1210, 1, 1)
GO
INSERT INTO FaVenta (idFaVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idTipEstadoFaVenta, idTipFormaPago, idCnPago, SubTotal, BaseImponible, idTipIva, IvaEuros, Total, idTipDiaPago, idCliBanco) VALUES (2, 'FV-0002', '20/11/2026', 2, 'Ana Torres', 'Ana Torres Gil', 0, 2, 1, 200, 200, 1, 42, 242, 0, 2)
GO
INSERT INTO FaVenta (idFaVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idTipEstadoFaVenta, idTipFormaPago, SubTotal, BaseImponible, idTipIva, IvaEuros, Total, idTipDiaPago) VALUES (3, 'FV-0003', '01/12/2026', 1, 'Construcciones Lema', 'Construcciones Lema S.L.', 0, 1, 50, 50, 1, 10.5, 60.5, 0)
GO
INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, Orden, idMaterial, DesLinea, Cantidad, PreUni, SubTotal, idTipIva, IVAEuros, Total, idTipEstadoFaVentaLin) VALUES (1, 1, 1, 3, 'Llave inglesa', 50, 20, 1000, 1, 210, 1210, 0)
GO
INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, Orden, idCntFacturable, DesLinea, Cantidad, PreUni, SubTotal, idTipIva, IVAEuros, Total, idTipEstadoFaVentaLin) VALUES (2, 2, 1, 1, 'Mano de obra', 4, 50, 200, 1, 42, 242, 0)
GO
INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, Orden, idMaterial, DesLinea, Cantidad, PreUni, SubTotal, idTipIva, IVAEuros, Total, idTipEstadoFaVentaLin) VALUES (3, 3, 1, 1, 'Tuerca M8', 100, 0.5, 50, 1, 10.5, 60.5, 0)
GO
-- Delivery notes (sales) as the shops' sales screens read them (area 020 owns AlVenta and AlVentaLin too).
CREATE TABLE AlVenta (
    idAlVenta INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    Fecha DATETIME NULL,
    idCliente INT NULL,
    RazonSocial NVARCHAR(200) NULL,
    Total FLOAT NULL,
    Hora NVARCHAR(8) NULL
)
GO
CREATE TABLE AlVentaLin (
    idAlVentaLin INT NOT NULL PRIMARY KEY,
    idAlVenta INT NULL,
    idMaterial INT NULL,
    DesLinea NVARCHAR(400) NULL,
    Cantidad FLOAT NULL,
    PreUni FLOAT NULL,
    Total FLOAT NULL,
    idAlmacen INT NULL
)
GO
INSERT INTO AlVenta (idAlVenta, NumOficial, Fecha, idCliente, RazonSocial, Total, Hora) VALUES (1, 'AV-0001', '14/12/2026', 1, 'Construcciones Lema S.L.', 14.52, '10:15:00')
GO
INSERT INTO AlVenta (idAlVenta, NumOficial, Fecha, idCliente, RazonSocial, Total, Hora) VALUES (2, 'AV-0002', '14/12/2026', 2, 'Ana Torres Gil', 6.05, '12:40:00')
GO
INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, idMaterial, DesLinea, Cantidad, PreUni, Total, idAlmacen) VALUES (1, 1, 3, 'Llave inglesa', 1, 12, 14.52, 1)
GO
INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, idMaterial, DesLinea, Cantidad, PreUni, Total, idAlmacen) VALUES (2, 2, 1, 'Tuerca M8', 10, 0.5, 6.05, 2)
GO
-- Purchase invoices as the purchase statistics read them (area 040 owns FaCompra too).
CREATE TABLE FaCompra (
    idFaCompra INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    Fecha DATETIME NULL,
    idProveedor INT NULL,
    idCfgContador INT NULL,
    BaseImponible FLOAT NULL,
    Total FLOAT NULL,
    IvaEuros FLOAT NULL
)
GO
INSERT INTO FaCompra (idFaCompra, NumOficial, Fecha, idProveedor, BaseImponible, Total) VALUES (1, 'FC-0001', '10/11/2026', 1, 400, 484)
GO
INSERT INTO FaCompra (idFaCompra, NumOficial, Fecha, idProveedor, BaseImponible, Total) VALUES (2, 'FC-0002', '25/11/2026', 2, 100, 121)
GO
