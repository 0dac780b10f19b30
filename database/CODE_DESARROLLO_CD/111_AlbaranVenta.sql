-- Delivery notes (albaranes de venta) that the point of sale writes: the columns in the order of 113's AlVenta.vb and
-- AlVentaLin.vb typed parameter lists. Issue 15 owns these tables (020); to be unified there.
CREATE TABLE AlVenta (
    idAlVenta INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    Fecha DATETIME NULL,
    FecFin DATETIME NULL,
    idCliente INT NULL,
    Nombre NVARCHAR(200) NULL,
    RazonSocial NVARCHAR(200) NULL,
    idTipEstadoAlVenta INT NULL,
    Observaciones NTEXT NULL,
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
    idCfgContador INT NULL,
    idCliBanco INT NULL,
    DescProPagoPor FLOAT NULL,
    DescProPagoEur FLOAT NULL,
    Hora NVARCHAR(8) NULL
)
GO
CREATE TABLE AlVentaLin (
    idAlVentaLin INT NOT NULL PRIMARY KEY,
    idAlVenta INT NULL,
    Orden NVARCHAR(100) NULL,
    idMaterial INT NULL,
    idCntFacturable INT NULL,
    DesLinea NTEXT NULL,
    Cantidad FLOAT NULL,
    PreUni FLOAT NULL,
    Subtotal FLOAT NULL,
    DescPor FLOAT NULL,
    DescEur FLOAT NULL,
    idTipIva INT NULL,
    IvaEuros FLOAT NULL,
    Total FLOAT NULL,
    Observaciones NTEXT NULL,
    idPedVentaLinea INT NULL,
    idTipEstadoAlVentaLin INT NULL,
    NombreTarifa NVARCHAR(100) NULL,
    SeguimientoPrecio NVARCHAR(100) NULL,
    idAlmacen INT NULL,
    idTipEstadoStock INT NULL,
    EtiquetaGenerada BIT NULL
)
GO
INSERT INTO AlVenta (idAlVenta, NumOficial, Fecha, FecFin, idCliente, Nombre, RazonSocial, SubTotal, BaseImponible, idTipIva, IvaEuros, Total, idCfgContador, Hora) VALUES (11000, 'TPV-00001', '01/12/2026', '01/12/2026', 2, 'Ana Torres', 'Ana Torres Gil', 12, 12, 1, 2.52, 14.52, 11000, '10:00')
GO
INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, idMaterial, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, Total, idAlmacen) VALUES (11000, 11000, 3, 'Llave inglesa', 1, 14.52, 14.52, 0, 0, 14.52, 1)
GO
