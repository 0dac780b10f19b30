-- The second shop's data database (its CfgEmpSede row: database/CODE_DESARROLLO_CD/030_Cobros.sql): the sales that
-- the central's screens read from it (PREVentasEntreTiendas).
CREATE TABLE AlVenta (
    idAlVenta INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    Fecha DATETIME NULL,
    RazonSocial NVARCHAR(200) NULL,
    Hora NVARCHAR(8) NULL
)
GO
CREATE TABLE AlVentaLin (
    idAlVentaLin INT NOT NULL PRIMARY KEY,
    idAlVenta INT NULL,
    DesLinea NVARCHAR(400) NULL,
    Cantidad FLOAT NULL,
    Total FLOAT NULL
)
GO
INSERT INTO AlVenta (idAlVenta, NumOficial, Fecha, RazonSocial, Hora) VALUES (1, 'T2-0001', '14/12/2026', 'Cliente de mostrador', '09:30:00')
GO
INSERT INTO AlVenta (idAlVenta, NumOficial, Fecha, RazonSocial, Hora) VALUES (2, 'T2-0002', '15/12/2026', 'Cliente de mostrador', '11:05:00')
GO
INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, DesLinea, Cantidad, Total) VALUES (1, 1, 'Tornillo M8', 20, 7.26)
GO
INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, DesLinea, Cantidad, Total) VALUES (2, 2, 'Llave inglesa', 2, 29.04)
GO
