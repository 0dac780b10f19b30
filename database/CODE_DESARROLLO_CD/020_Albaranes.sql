-- Sales delivery notes and invoices (PREAlVenta.AlVenta_F_General, PREFaVenta's FaVenta_T_General / FaVenta_F_General),
-- notes to invoices (PREEAAlVenta), stock from notes (PREActualizarAlVenta), invoice lines updated
-- (PREEAActualizarLineasFactura), note lines added to an invoice (PREEAAddAlbaranAFactura), the stock movements
-- (HisMovMat) and the rows they start from. Columns in the order the record forms bind them (text_<n>, txt<table>_<n>:
-- n = column index); the columns only the code's SQL reads follow.
CREATE TABLE AlVentaTransporte (
    idAlVentaTransporte INT NOT NULL PRIMARY KEY,
    idAlVenta INT NULL REFERENCES AlVenta (idAlVenta) ON DELETE CASCADE,
    idTipAgenciaTrans INT NULL,
    CIFTransportista NVARCHAR(20) NULL,
    Nombre NVARCHAR(100) NULL,
    Matricula NVARCHAR(20) NULL,
    PesoBruto FLOAT NULL,
    PesoNeto FLOAT NULL,
    NumBultos INT NULL,
    NumContenedores INT NULL,
    TotPortes FLOAT NULL
)
GO
CREATE TABLE FaVentaTransporte (
    idFaVentaTransporte INT NOT NULL PRIMARY KEY,
    idFaVenta INT NULL REFERENCES FaVenta (idFaVenta) ON DELETE CASCADE,
    IDTipAgenciaTrans INT NULL,
    CIFTransportista NVARCHAR(20) NULL,
    Nombre NVARCHAR(100) NULL,
    Matricula NVARCHAR(20) NULL,
    PesoBruto FLOAT NULL,
    PesoNeto FLOAT NULL,
    NumBultos INT NULL,
    NumContenedores INT NULL,
    TotPortes FLOAT NULL
)
GO
CREATE TABLE FaVentaAnexo (
    idFaVentaAnexo INT NOT NULL PRIMARY KEY,
    idFaVenta INT NULL REFERENCES FaVenta (idFaVenta) ON DELETE CASCADE,
    idTipFirmReal INT NULL,
    idTipFirmRev INT NULL,
    idTipFirmAprob INT NULL,
    Observaciones NVARCHAR(4000) NULL,
    NumPedCliente NVARCHAR(50) NULL,
    idPersonal INT NULL
)
GO
CREATE TABLE FaVentaLinActualizada (
    idFaVentaLinActualizada INT NOT NULL PRIMARY KEY,
    idFaVenta INT NULL,
    idFaVentaLin INT NULL,
    CantAnterior float NULL,
    Cantidad FLOAT NULL,
    CantNueva FLOAT NULL,
    PreUni FLOAT NULL,
    PreUniAnterior FLOAT NULL,
    PreUniNuevo FLOAT NULL,
    Stock FLOAT NULL
)
GO
CREATE TABLE PerComisionFaVenta (
    idPerComisionFaVenta INT NOT NULL PRIMARY KEY,
    idFaVentaLinea INT NULL REFERENCES FaVentaLin (idFaVentaLin) ON DELETE CASCADE,
    idPersonal INT NULL,
    desPersonal NVARCHAR(200) NULL,
    ComisionPor FLOAT NULL,
    ComisionEur FLOAT NULL
)
GO
-- The states and lookups the forms' combos and the document chain read.
CREATE TABLE TipEstadoAlVentaLin (idTipEstadoAlVentaLin INT NOT NULL PRIMARY KEY, DesTipEstadoAlVentaLin NVARCHAR(50) NULL)
GO
CREATE TABLE TipEstadoFaVenta (idTipEstadoFaVenta INT NOT NULL PRIMARY KEY, DesTipEstadoFaVenta NVARCHAR(50) NULL)
GO
CREATE TABLE TipEstadoFaVentaLin (idTipEstadoFaVentaLin INT NOT NULL PRIMARY KEY, DesTipEstadoFaVentaLin NVARCHAR(50) NULL)
GO
-- The kinds of warranty retention of an invoice (PREFaVenta's faventaretencion tab, cmbfaventaretencion_2).
CREATE TABLE TipRetencion (idTipRetencion INT NOT NULL PRIMARY KEY, desTipRetencion NVARCHAR(50) NULL)
GO
INSERT INTO TipRetencion VALUES (1, 'GARANTIA')
GO
INSERT INTO TipRetencion VALUES (2, 'BUENA EJECUCION')
GO
-- The menu entries (idCfgCampo) whose record form shows the size and tone of a line.
CREATE TABLE EmpEspecifico (idEmpEspecifico INT NOT NULL PRIMARY KEY, idCfgCampo INT NULL)
GO
INSERT INTO TipEstadoAlVentaLin VALUES (0, 'Pendiente')
GO
INSERT INTO TipEstadoAlVentaLin VALUES (1, 'Facturada')
GO
INSERT INTO TipEstadoFaVenta VALUES (0, 'Pendiente')
GO
INSERT INTO TipEstadoFaVenta VALUES (1, 'Cobro generado')
GO
INSERT INTO TipEstadoFaVentaLin VALUES (0, 'Pendiente')
GO
-- What the chain reads of a client.
-- The units an article is sold, bought and kept in and their factors.
-- The salespeople's commissions by article type and client and the client's salesperson (staff area), the units
-- of measure and the sizes (articles area), as the invoice line's dialogs read them: they go with those areas' tables.
INSERT INTO RlPerCli (idRlPerCli, idCliente, idPersonal) VALUES (2000, 2000, 1)
GO
INSERT INTO MtrGrupoTalla (idMtrGrupoTalla, DesMtrGrupoTalla, Nombre) VALUES (2000, 'Calibres de tornilleria', 'Calibres de tornilleria')
GO
INSERT INTO MtrTalla (idMtrTalla, idMtrGrupoTalla, Nombre, Abreviatura, Orden) VALUES (2000, 2000, 'Metrica 8', 'M8', 1)
GO
INSERT INTO MtrTalla (idMtrTalla, idMtrGrupoTalla, Nombre, Abreviatura, Orden) VALUES (2001, 2000, 'Metrica 10', 'M10', 2)
GO
-- The nuts are sold by the unit (U) and come in boxes (CAJA) of 100, for the invoice line's other units (frmUnidades).
INSERT INTO RLMatUdMedida (idRLMatUdMedida, idMaterial, idTipUnidadMedida, Venta, Compra, Interna) VALUES (2000, 1, 1, 1, 1, 1)
GO
INSERT INTO MatUdMedidaAB (idMatUdMedidaAB, idMaterial, idTipUniMedA, UnidadA, idTipUniMedB, UnidadB, Factor) VALUES (2000, 1, 2, 'CAJA', 1, 'U', 100)
GO
-- The invoices' record form shows the size and tone of a line.
INSERT INTO EmpEspecifico VALUES (2000, 2010)
GO
-- The project links of document lines.
INSERT INTO RlPryPre (idRlPryPre, idPryGestion, Cantidad, idAlVentaLin) VALUES (2000, 1, 2, 3)
GO
INSERT INTO CliAnexo (idCliAnexo, idCliente, idTipAgruparPreCli, idTipAgruparPedCli, idTipAgruparAlbCli, idTipDiaPago, idTipIva, idTipFormaPago, idCnPago) VALUES (2000, 2000, 1, 1, 1, 1, 1, 2, 1)
GO
INSERT INTO CliDomicilio (idCliDomicilio, idCliente, idTipDomicilioCliente, Direccion, Poblacion, idTipProvincia, CP, Predeterminado) VALUES (2000, 2000, 5, 'Calle Mayor 3', 'Lugo', 27, '27001', 1)
GO
INSERT INTO CliDomicilio (idCliDomicilio, idCliente, idTipDomicilioCliente, Direccion, Poblacion, idTipProvincia, CP, Predeterminado) VALUES (2001, 2000, 4, 'Rua Nova 10', 'Lugo', 27, '27002', 1)
GO
INSERT INTO CliDomicilio (idCliDomicilio, idCliente, idTipDomicilioCliente, Direccion, Poblacion, idTipProvincia, CP, Predeterminado) VALUES (2002, 2001, 5, 'Plaza Real 1', 'Ourense', 32, '32001', 1)
GO
-- The client's email contact (idTipContacto 3) an invoice is emailed to.
INSERT INTO CliContacto (idCliContacto, idCliente, idTipContacto, Opcion) VALUES (2000, 2000, 3, 'compras@talleresruiz.example')
GO
INSERT INTO CliAnexo (idCliAnexo, idCliente, idTipAgruparPreCli, idTipAgruparPedCli, idTipAgruparAlbCli, idTipDiaPago, idTipIva, idTipFormaPago, idCnPago) VALUES (2001, 2001, 0, 0, 0, 0, 1, 1, 1)
GO
-- Two clients of this area's documents; their invoices take the address written on the note (TextoEditable).
INSERT INTO Cliente (idCliente, Nombre, RazonSocial, idTipCliente, TextoEditable, Activo) VALUES (2000, 'Talleres Ruiz', 'Talleres Ruiz S.L.', 1, 1, 1)
GO
INSERT INTO Cliente (idCliente, Nombre, RazonSocial, idTipCliente, TextoEditable, Activo) VALUES (2001, 'Bar Central', 'Bar Central C.B.', 1, 1, 1)
GO
-- The counters of the two documents, linked to their menu entries (predefined).
INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Longitud, Inicio, Activo, idTipContador) VALUES (2000, 'Albaranes de venta', 'AV', '', 5, 1, 1, 1)
GO
INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Longitud, Inicio, Activo, idTipContador) VALUES (2001, 'Facturas de venta', 'FV', '', 5, 1, 1, 1)
GO
INSERT INTO CfgContCampo (idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido) VALUES (2000, 2000, 2000, 'AlVenta', 1)
GO
INSERT INTO CfgContCampo (idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido) VALUES (2001, 2001, 2010, 'FaVenta', 1)
GO
-- Seed documents: two delivery notes (one per client) with their lines, one invoice of the first client.
INSERT INTO AlVenta (idAlVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idTipEstadoAlVenta, idTipFormaPago, idCnPago, SubTotal, DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, Total, idCfgContador, DescProPagoPor, DescProPagoEur, Hora, Direccion, Poblacion)
VALUES (1, 'AV00001', '2026-12-01', 2000, 'Talleres Ruiz', 'Talleres Ruiz S.L.', 0, 1, 1, 20, 0, 0, 20, 1, 4.2, 0, 0, 0, 0, 24.2, 2000, 0, 0, '10:00:00', 'Calle Mayor 3', 'Lugo')
GO
INSERT INTO AlVenta (idAlVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idTipEstadoAlVenta, idTipFormaPago, idCnPago, SubTotal, DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, Total, idCfgContador, DescProPagoPor, DescProPagoEur, Hora, Direccion, Poblacion)
VALUES (2, 'AV00002', '2026-12-02', 2001, 'Bar Central', 'Bar Central C.B.', 0, 2, 1, 24, 0, 0, 24, 1, 5.04, 0, 0, 0, 0, 29.04, 2000, 0, 0, '11:00:00', 'Plaza Real 1', 'Ourense')
GO
INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, SubTotal, DescPor, DescEur, idTipIva, IvaEuros, Total, idTipEstadoAlVentaLin, idAlmacen, idTipEstadoStock, CantidadInterna)
VALUES (1, 1, 1, 1, -1, 'Tuerca M8', 20, 0.5, 10, 0, 0, 1, 2.1, 10, 0, 1, 0, 20)
GO
INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, SubTotal, DescPor, DescEur, idTipIva, IvaEuros, Total, idTipEstadoAlVentaLin, idAlmacen, idTipEstadoStock, CantidadInterna)
VALUES (2, 1, 2, 2, -1, 'Tornillo M8', 2, 5, 10, 0, 0, 1, 2.1, 10, 0, 1, 0, 2)
GO
INSERT INTO AlVentaLin (idAlVentaLin, idAlVenta, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, SubTotal, DescPor, DescEur, idTipIva, IvaEuros, Total, idTipEstadoAlVentaLin, idAlmacen, idTipEstadoStock, CantidadInterna, idPedVentaLinea)
VALUES (3, 2, 1, 3, -1, 'Llave inglesa', 2, 12, 24, 0, 0, 1, 5.04, 24, 0, 1, 0, 2, 2000)
GO
INSERT INTO FaVenta (idFaVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idCfgContador, idTipEstadoFaVenta, idTipFormaPago, idCnPago, SubTotal, DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, Total, DescProPagoPor, DescProPagoEur, idTipIRPF, IRPFEur, TotalSinRetencion, Contabilizado, Hora, idTipDiaPago)
VALUES (1, 'FV00001', '2026-11-20', 2000, 'Talleres Ruiz', 'Talleres Ruiz S.L.', 2001, 0, 1, 1, 14, 0, 0, 14, 1, 2.94, 0, 0, 0, 0, 16.94, 0, 0, 0, 0, 16.94, 0, '09:30:00', 0)
GO
INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, SubTotal, DescPor, DescEur, idTipIva, IvaEuros, Total, idAlVentaLin, idTipEstadoFaVentaLin, CantidadInterna)
VALUES (1, 1, 1, 3, -1, 'Llave inglesa', 1, 12, 12, 0, 0, 1, 2.52, 12, -1, 0, 1)
GO
INSERT INTO FaVentaLin (idFaVentaLin, idFaVenta, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, SubTotal, DescPor, DescEur, idTipIva, IvaEuros, Total, idAlVentaLin, idTipEstadoFaVentaLin, CantidadInterna)
VALUES (2, 1, 2, 1, -1, 'Tuerca M8', 4, 0.5, 2, 0, 0, 1, 0.42, 2, -1, 0, 4)
GO
-- The lists' saved queries.
CREATE PROCEDURE AlVenta_T_General_Todos AS
SELECT AlVenta.idAlVenta, AlVenta.NumOficial, AlVenta.Fecha, AlVenta.RazonSocial, TipEstadoAlVenta.DesTipEstadoAlVenta, AlVenta.BaseImponible, AlVenta.Total
FROM AlVenta LEFT OUTER JOIN TipEstadoAlVenta ON AlVenta.idTipEstadoAlVenta = TipEstadoAlVenta.idTipEstadoAlVenta
ORDER BY AlVenta.idAlVenta
GO
CREATE PROCEDURE FaVenta_T_General_Todos AS
SELECT FaVenta.idFaVenta, FaVenta.NumOficial, FaVenta.Fecha, FaVenta.idCliente, FaVenta.RazonSocial, TipEstadoFaVenta.DesTipEstadoFaVenta, FaVenta.BaseImponible, FaVenta.Total
FROM FaVenta LEFT OUTER JOIN TipEstadoFaVenta ON FaVenta.idTipEstadoFaVenta = TipEstadoFaVenta.idTipEstadoFaVenta
ORDER BY FaVenta.idFaVenta
GO
INSERT INTO Consulta VALUES (2000, 1, 'AlVenta_T_General', 'Todos', 1)
GO
INSERT INTO Consulta VALUES (2010, 1, 'FaVenta_T_General', 'Todos', 1)
GO
-- P<form>: the rows of each related table (@caso) of the record, the table's columns first.
CREATE PROCEDURE PAlVenta_F_General @AlVenta INT, @caso NVARCHAR(50) AS
IF @caso = 'alventalin'
    -- The line's boxes read the table's columns by their place; the store name (almacen_1, Tag 22) comes right after
    -- EtiquetaGenerada, and idTipColor, which no box of the note shows, goes where the store name would be after the table.
    SELECT AlVentaLin.idAlVentaLin, AlVentaLin.idAlVenta, AlVentaLin.Orden, AlVentaLin.idMaterial, AlVentaLin.idCntFacturable,
        AlVentaLin.DesLinea, AlVentaLin.Cantidad, AlVentaLin.PreUni, AlVentaLin.SubTotal, AlVentaLin.DescPor, AlVentaLin.DescEur,
        AlVentaLin.idTipIva, AlVentaLin.IvaEuros, AlVentaLin.Total, AlVentaLin.Observaciones, AlVentaLin.idPedVentaLinea,
        AlVentaLin.idTipEstadoAlVentaLin, AlVentaLin.NombreTarifa, AlVentaLin.SeguimientoPrecio, AlVentaLin.idAlmacen,
        AlVentaLin.idTipEstadoStock, AlVentaLin.EtiquetaGenerada, Almacen.NomAlmacen, AlVentaLin.idMtrTalla, AlVentaLin.CantidadInterna,
        AlVentaLin.idOrdenTrabajoLin, AlVentaLin.idPrsLinea, AlVentaLin.idTipColor, TipIva.DesTipIva, TipEstadoAlVentaLin.DesTipEstadoAlVentaLin,
        TipEstadoStock.DesTipEstadoStock, MtrTalla.Abreviatura AS Talla
    FROM AlVentaLin LEFT OUTER JOIN Almacen ON AlVentaLin.idAlmacen = Almacen.idAlmacen
        LEFT OUTER JOIN MtrTalla ON AlVentaLin.idMtrTalla = MtrTalla.idMtrTalla
        LEFT OUTER JOIN TipIva ON AlVentaLin.idTipIva = TipIva.idTipIva
        LEFT OUTER JOIN TipEstadoAlVentaLin ON AlVentaLin.idTipEstadoAlVentaLin = TipEstadoAlVentaLin.idTipEstadoAlVentaLin
        LEFT OUTER JOIN TipEstadoStock ON AlVentaLin.idTipEstadoStock = TipEstadoStock.idTipEstadoStock
    WHERE AlVentaLin.idAlVenta = @AlVenta ORDER BY AlVentaLin.Orden, AlVentaLin.idAlVentaLin
IF @caso = 'alventatransporte'
    SELECT * FROM AlVentaTransporte WHERE idAlVenta = @AlVenta ORDER BY idAlVentaTransporte
IF @caso = 'alventaanexo'
    SELECT AlVentaAnexo.*, TipEstado.desTipEstado, TipFirmReal.desTipFirmReal, TipFirmRev.desTipFirmRev, TipFirmAprob.desTipFirmAprob
    FROM AlVentaAnexo LEFT OUTER JOIN TipEstado ON AlVentaAnexo.idTipEstado = TipEstado.idTipEstado
        LEFT OUTER JOIN TipFirmReal ON AlVentaAnexo.idTipFirmReal = TipFirmReal.idTipFirmReal
        LEFT OUTER JOIN TipFirmRev ON AlVentaAnexo.idTipFirmRev = TipFirmRev.idTipFirmRev
        LEFT OUTER JOIN TipFirmAprob ON AlVentaAnexo.idTipFirmAprob = TipFirmAprob.idTipFirmAprob
    WHERE AlVentaAnexo.idAlVenta = @AlVenta ORDER BY AlVentaAnexo.idAlVentaAnexo
GO
CREATE PROCEDURE PFaVenta_F_General @FaVenta INT, @caso NVARCHAR(50) AS
IF @caso = 'faventalin'
    SELECT FaVentaLin.*, TipIva.DesTipIva, TipEstadoFaVentaLin.DesTipEstadoFaVentaLin, TipColor.DesTipColor,
        MtrTalla.idMtrGrupoTalla AS GrupoTalla, MtrTalla.Abreviatura AS Talla
    FROM FaVentaLin LEFT OUTER JOIN TipIva ON FaVentaLin.idTipIva = TipIva.idTipIva
        LEFT OUTER JOIN TipColor ON FaVentaLin.idTipColor = TipColor.idTipColor
        LEFT OUTER JOIN MtrTalla ON FaVentaLin.idMtrTalla = MtrTalla.idMtrTalla
        LEFT OUTER JOIN TipEstadoFaVentaLin ON FaVentaLin.idTipEstadoFaVentaLin = TipEstadoFaVentaLin.idTipEstadoFaVentaLin
    WHERE FaVentaLin.idFaVenta = @FaVenta ORDER BY FaVentaLin.Orden, FaVentaLin.idFaVentaLin
IF @caso = 'faventatransporte'
    SELECT * FROM FaVentaTransporte WHERE idFaVenta = @FaVenta ORDER BY idFaVentaTransporte
IF @caso = 'faventaanexo'
    -- personal_1 (Tag 11) shows the name of the staff member of column 7.
    SELECT FaVentaAnexo.*, TipFirmReal.desTipFirmReal, TipFirmRev.desTipFirmRev, TipFirmAprob.desTipFirmAprob, Personal.Nombre
    FROM FaVentaAnexo LEFT OUTER JOIN Personal ON FaVentaAnexo.idPersonal = Personal.idPersonal
        LEFT OUTER JOIN TipFirmReal ON FaVentaAnexo.idTipFirmReal = TipFirmReal.idTipFirmReal
        LEFT OUTER JOIN TipFirmRev ON FaVentaAnexo.idTipFirmRev = TipFirmRev.idTipFirmRev
        LEFT OUTER JOIN TipFirmAprob ON FaVentaAnexo.idTipFirmAprob = TipFirmAprob.idTipFirmAprob
    WHERE FaVentaAnexo.idFaVenta = @FaVenta ORDER BY FaVentaAnexo.idFaVentaAnexo
IF @caso = 'faventaretencion'
    SELECT FaVentaRetencion.*, TipRetencion.desTipRetencion
    FROM FaVentaRetencion LEFT OUTER JOIN TipRetencion ON FaVentaRetencion.idTipRetencion = TipRetencion.idTipRetencion
    WHERE FaVentaRetencion.idFaVenta = @FaVenta ORDER BY FaVentaRetencion.idFaVentaRetencion
GO
-- PEA_<form>: the action forms' grids. Notes to invoices: the note lines not yet invoiced, with their note's
-- header (totals, VAT and discounts the invoice is calculated from).
CREATE PROCEDURE PEA_EA_AlVenta_T_General AS
SELECT CAST(0 AS BIT) AS Seleccion, AlVentaLin.idAlVentaLin, AlVenta.idAlVenta, AlVenta.NumOficial, AlVenta.Fecha, AlVenta.idCliente,
    AlVenta.RazonSocial, AlVentaLin.DesLinea, AlVentaLin.Cantidad, AlVentaLin.PreUni, AlVentaLin.SubTotal AS SubTotalLinea,
    AlVenta.idTipIva, AlVenta.DescPor, AlVenta.RecargEquivPor, AlVenta.RecargFinanPor, AlVenta.DescProPagoPor, AlVenta.Total
FROM AlVentaLin INNER JOIN AlVenta ON AlVentaLin.idAlVenta = AlVenta.idAlVenta
WHERE ISNULL(AlVentaLin.idTipEstadoAlVentaLin, 0) = 0
ORDER BY AlVenta.Fecha, AlVentaLin.idAlVentaLin
GO
-- The sales invoice line's Alb. button (PREFaVenta, @idCaso the invoice's client): that client's note lines not yet
-- invoiced; the line's id goes to txtfaventalin_15.
CREATE PROCEDURE PBuscar_alventalin @idCliente INT = 0, @caso NVARCHAR(50) = '' AS
SELECT AlVentaLin.idAlVentaLin, AlVenta.NumOficial, AlVenta.Fecha, AlVentaLin.DesLinea, AlVentaLin.Cantidad, AlVentaLin.PreUni, AlVentaLin.Total
FROM AlVentaLin INNER JOIN AlVenta ON AlVentaLin.idAlVenta = AlVenta.idAlVenta
WHERE AlVenta.idCliente = @idCliente AND ISNULL(AlVentaLin.idTipEstadoAlVentaLin, 0) = 0
ORDER BY AlVenta.Fecha, AlVentaLin.idAlVentaLin
GO
-- Stock from notes: the note lines of a stock-managed article with a warehouse whose stock is not applied yet.
CREATE PROCEDURE PEA_EA_ActualizarAlVenta_T_General AS
SELECT CAST(0 AS BIT) AS Seleccion, AlVentaLin.idAlVentaLin, AlVenta.idAlVenta, AlVenta.NumOficial, AlVenta.Fecha, AlVenta.RazonSocial,
    AlVentaLin.idMaterial, AlVentaLin.DesLinea, AlVentaLin.idAlmacen, Almacen.NomAlmacen, AlVentaLin.Cantidad
FROM AlVentaLin INNER JOIN AlVenta ON AlVentaLin.idAlVenta = AlVenta.idAlVenta
    INNER JOIN Almacen ON AlVentaLin.idAlmacen = Almacen.idAlmacen
WHERE ISNULL(AlVentaLin.idTipEstadoStock, 0) = 0
ORDER BY AlVenta.Fecha, AlVentaLin.idAlVentaLin
GO
-- TABLA_DESC: the name a document table is told by in the document chain's messages (NEGPrilaLin.PrilaLin.Contador).
CREATE FUNCTION dbo.TABLA_DESC (@Tabla NVARCHAR(128)) RETURNS NVARCHAR(128) AS
BEGIN
    RETURN @Tabla
END
GO
-- Invoice lines between two dates (PREEAActualizarLineasFactura), sales or purchases (@tipo), with the new quantity and
-- price the user types and whether the stock follows the change.
CREATE PROCEDURE PEA_EA_ActualizarLineasFactura_T_General @tipo NVARCHAR(20), @fini DATETIME, @ffin DATETIME AS
IF @tipo = 'VENTAS'
    SELECT CAST(0 AS BIT) AS Seleccion, FaVenta.idFaVenta, FaVentaLin.idFaVentaLin, FaVenta.NumOficial, FaVenta.Fecha, FaVenta.RazonSocial,
        FaVentaLin.idMaterial, FaVentaLin.idCntFacturable, FaVentaLin.DesLinea, AlVentaLin.idAlmacen, FaVentaLin.Cantidad,
        CAST(NULL AS FLOAT) AS [Cantidad Nueva], FaVentaLin.PreUni, CAST(NULL AS FLOAT) AS [PreUni Nuevo], CAST(1 AS BIT) AS [Re-Actualizar Stock]
    FROM FaVentaLin INNER JOIN FaVenta ON FaVentaLin.idFaVenta = FaVenta.idFaVenta
        LEFT OUTER JOIN AlVentaLin ON FaVentaLin.idAlVentaLin = AlVentaLin.idAlVentaLin
    WHERE FaVenta.Fecha BETWEEN @fini AND @ffin ORDER BY FaVenta.Fecha, FaVentaLin.idFaVentaLin
IF @tipo = 'COMPRAS'
    SELECT CAST(0 AS BIT) AS Seleccion, FaCompra.idFaCompra, FaCompraLin.idFaCompraLin, FaCompra.NumOficial, FaCompra.Fecha,
        FaCompraLin.idMaterial, FaCompraLin.idCntFacturable, FaCompraLin.DesLinea, AlCompraLin.idAlmacen, FaCompraLin.Cantidad,
        CAST(NULL AS FLOAT) AS [Cantidad Nueva], FaCompraLin.PreUni, CAST(NULL AS FLOAT) AS [PreUni Nuevo], CAST(1 AS BIT) AS [Re-Actualizar Stock]
    FROM FaCompraLin INNER JOIN FaCompra ON FaCompraLin.idFaCompra = FaCompra.idFaCompra
        LEFT OUTER JOIN AlCompraLin ON FaCompraLin.idAlCompraLin = AlCompraLin.idAlCompraLin
    WHERE FaCompra.Fecha BETWEEN @fini AND @ffin ORDER BY FaCompra.Fecha, FaCompraLin.idFaCompraLin
GO
-- PBuscar_<entity>: the rows the record forms' search buttons offer (@opcional = the record or, for the counters,
-- the menu entry; @caso = the related table), in the order of the boxes they fill.
CREATE PROCEDURE PBuscar_CfgContador @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT CfgContador.idCfgContador, CfgContador.Descripcion, CfgContador.Prefijo
FROM CfgContador INNER JOIN CfgContCampo ON CfgContador.idCfgContador = CfgContCampo.idCfgContador
WHERE CfgContCampo.idCfgCampo = @opcional AND CfgContador.Activo = 1 ORDER BY CfgContador.Descripcion
GO
CREATE PROCEDURE PBuscar_Almacen @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idAlmacen, NomAlmacen, Descripcion FROM Almacen WHERE ISNULL(Activo, 1) = 1 ORDER BY NomAlmacen
GO
-- The client's billing addresses (type 4, as the invoice form reads them) for an invoice copied to another client
-- (PREFaVenta): the default one (@caso PREDETERMINADO) or any (TODOS).
CREATE PROCEDURE PBuscar_CliDomicilioFacturacion @idCliente INT = 0, @caso NVARCHAR(50) = '' AS
SELECT CliDomicilio.idCliDomicilio, CliDomicilio.Direccion AS [Dirección], CliDomicilio.Poblacion AS [Población],
    TipProvincia.DesTipProvincia AS Provincia, CliDomicilio.CP
FROM CliDomicilio LEFT OUTER JOIN TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia
WHERE CliDomicilio.idCliente = @idCliente AND CliDomicilio.idTipDomicilioCliente = 4
    AND (@caso <> 'PREDETERMINADO' OR CliDomicilio.Predeterminado = 1)
ORDER BY CliDomicilio.idCliDomicilio
GO
-- The client's banks (the copy of an invoice and the order's bank button): the default one, or all of them.
CREATE PROCEDURE PBuscar_clibancopredeterminado @idCliente INT = 0, @caso NVARCHAR(50) = '' AS
SELECT CliBanco.idCliBanco, TipBanco.DesTipBanco, CliBanco.Entidad + ' ' + CliBanco.Sucursal + ' ' + CliBanco.DC + ' ' + CliBanco.Cuenta AS Cuenta
FROM CliBanco LEFT OUTER JOIN TipBanco ON CliBanco.idTipBanco = TipBanco.idTipBanco
WHERE CliBanco.idCliente = @idCliente AND CliBanco.Predeterminado = 1 ORDER BY CliBanco.idCliBanco
GO
CREATE PROCEDURE PBuscar_clibanco @idCliente INT = 0, @caso NVARCHAR(50) = '' AS
SELECT CliBanco.idCliBanco, TipBanco.DesTipBanco, CliBanco.Entidad + ' ' + CliBanco.Sucursal + ' ' + CliBanco.DC + ' ' + CliBanco.Cuenta AS Cuenta
FROM CliBanco LEFT OUTER JOIN TipBanco ON CliBanco.idTipBanco = TipBanco.idTipBanco
WHERE CliBanco.idCliente = @idCliente ORDER BY CliBanco.idCliBanco
GO
-- The client's addresses for the record's address boxes: of the note's client, or of the invoice's (@caso faventa...).
-- The invoices still open (no collection or payment generated: state 0) that note lines can be added to
-- (PREEAAddAlbaranAFactura).
CREATE PROCEDURE PEA_EA_AddAlbaranAFactura_T_General @tipo NVARCHAR(20), @fini NVARCHAR(20) = '', @ffin NVARCHAR(20) = '' AS
IF @tipo = 'FACTURA_VENTAS'
    SELECT idFaVenta AS idFactura, NumOficial, Fecha, idCliente, RazonSocial, Total FROM FaVenta
    WHERE ISNULL(idTipEstadoFaVenta, 0) = 0 ORDER BY Fecha, idFaVenta
IF @tipo = 'FACTURA_COMPRAS'
    SELECT idFaCompra AS idFactura, NumOficial, Fecha, idProveedor, Total FROM FaCompra
    WHERE ISNULL(idTipEstadoFaCompra, 0) = 0 ORDER BY Fecha, idFaCompra
GO
-- The invoice print (FaVenta_T_General, Imprimir): the invoices chosen (@id, comma separated) with their lines, the
-- due dates and the notes' remarks the list works out; the due dates' sub-report reads TMPImpVencimiento.
CREATE PROCEDURE FaVenta_RPT @id NVARCHAR(4000), @vencimientos NVARCHAR(4000) = '', @observaciones NVARCHAR(4000) = '' AS
SELECT FaVenta.idFaVenta, FaVenta.NumOficial, FaVenta.Fecha, FaVenta.RazonSocial, FaVenta.Direccion, FaVenta.Poblacion, FaVenta.CP,
    FaVenta.SubTotal, FaVenta.BaseImponible, FaVenta.IvaEuros, FaVenta.Total, FaVentaLin.Orden, FaVentaLin.DesLinea, FaVentaLin.Cantidad,
    FaVentaLin.PreUni, FaVentaLin.SubTotal AS SubTotalLinea, @vencimientos AS Vencimientos, @observaciones AS ObservacionesAlbaranes
FROM FaVenta INNER JOIN FaVentaLin ON FaVenta.idFaVenta = FaVentaLin.idFaVenta
WHERE ',' + REPLACE(@id, ' ', '') + ',' LIKE '%,' + CAST(FaVenta.idFaVenta AS NVARCHAR(20)) + ',%'
ORDER BY FaVenta.idFaVenta, FaVentaLin.Orden
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, SQLValido, NCopias, VistaPrevia, idCfgTipInforme) VALUES (2000, 2010, 'Factura.rpt', 'Factura', '\RECURSOS\RPT\', 'FaVenta_RPT', 1, 1, 2)
GO
-- The invoice emailed from the list (+ Utilidades, Enviar Email): the same data as its print, as a PDF attachment,
-- under the name the email runs; the company's name for the subject.
CREATE PROCEDURE FacturaVenta_RPT @id NVARCHAR(4000), @vencimientos NVARCHAR(4000) = '', @observaciones NVARCHAR(4000) = '' AS
EXEC FaVenta_RPT @id, @vencimientos, @observaciones
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, SQLValido, NCopias, VistaPrevia, idCfgTipInforme) VALUES (2001, NULL, 'FVEmail.rpt', 'Factura por email', '\RECURSOS\RPT\', 'FacturaVenta_RPT', 1, 0, 2)
GO
INSERT INTO Empresa (idEmpresa, RazonSocial) VALUES (1, 'Empresa de desarrollo S.L.')
GO
