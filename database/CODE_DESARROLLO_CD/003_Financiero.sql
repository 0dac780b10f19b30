-- A financial record form (PREFormFichaFinanciero): offers received from suppliers
-- (PREOftRecibida.OftRecibida_F_General), its lines, the lookups its header reads (supplier, VAT type), the list's
-- saved query and the lines' procedure.
-- Columns in the order the form binds them (text_<n>, txtoftlinea_<n>: n = column index).
CREATE TABLE OftRecibida (
    idOftRecibida INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    Fecha DATETIME NULL,
    idProveedor INT NULL,
    SubTotal FLOAT NULL,
    DescPorcen FLOAT NULL,
    DescEuros FLOAT NULL,
    BaseImponible FLOAT NULL,
    idTipIva INT NULL,
    IvaEuros FLOAT NULL,
    REPorcen FLOAT NULL,
    REEuros FLOAT NULL,
    RFPorcen FLOAT NULL,
    RFEuros FLOAT NULL,
    Total FLOAT NULL,
    ProntoPagoPorcen FLOAT NULL,
    ProntoPagoEuros FLOAT NULL
)
GO
CREATE TABLE OftLinea (
    idOftLinea INT NOT NULL PRIMARY KEY,
    idOftRecibida INT NULL,
    Orden INT NULL,
    idMaterial INT NULL,
    idCntFacturable INT NULL,
    Descripcion NVARCHAR(200) NULL,
    Cantidad FLOAT NULL,
    Precio FLOAT NULL,
    SubTotal FLOAT NULL,
    DescPorcen FLOAT NULL,
    DescEuros FLOAT NULL,
    idTipIva INT NULL,
    IvaEuros FLOAT NULL,
    Total FLOAT NULL,
    Observaciones NVARCHAR(400) NULL
)
GO
-- P<form>: the rows of each related table (@caso) of the record.
CREATE PROCEDURE POftRecibida_F_General @OftRecibida INT, @caso NVARCHAR(50) AS
IF @caso = 'oftlinea'
    SELECT OftLinea.idOftLinea, OftLinea.idOftRecibida, OftLinea.Orden, OftLinea.idMaterial, OftLinea.idCntFacturable,
        OftLinea.Descripcion, OftLinea.Cantidad, OftLinea.Precio, OftLinea.SubTotal, OftLinea.DescPorcen, OftLinea.DescEuros,
        OftLinea.idTipIva, OftLinea.IvaEuros, OftLinea.Total, OftLinea.Observaciones, TipIva.DesTipIva
    FROM OftLinea LEFT OUTER JOIN TipIva ON OftLinea.idTipIva = TipIva.idTipIva
    WHERE OftLinea.idOftRecibida = @OftRecibida ORDER BY OftLinea.Orden, OftLinea.idOftLinea
GO
CREATE PROCEDURE OftRecibida_T_General_Todos AS
SELECT OftRecibida.idOftRecibida, OftRecibida.NumOficial, OftRecibida.Fecha, Proveedor.RazonSocial, OftRecibida.Total
FROM OftRecibida LEFT OUTER JOIN Proveedor ON OftRecibida.idProveedor = Proveedor.idProveedor
ORDER BY OftRecibida.idOftRecibida
GO
INSERT INTO Consulta VALUES (40, 1, 'OftRecibida_T_General', 'Todos', 1)
GO
-- PBuscar_<entity>: the rows a search window offers (@opcional = the record, @caso = the related table).
CREATE PROCEDURE PBuscar_Proveedor @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idProveedor, Nombre, RazonSocial FROM Proveedor ORDER BY RazonSocial
GO
