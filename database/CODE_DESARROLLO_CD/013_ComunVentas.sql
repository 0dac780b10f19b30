-- Tables of other areas that the quotes and sales orders read (customers' addresses, annex, contacts and
-- languages, payment forms, signatures, billable concepts, units of measure, project links), in their plainest
-- form, until their own areas' scripts hold them; with the rows the sales jobs start from.
CREATE TABLE TipProvincia (
    idTipProvincia INT NOT NULL PRIMARY KEY,
    DesTipProvincia NVARCHAR(100) NULL
)
GO
CREATE TABLE CliDomicilio (
    idCliDomicilio INT NOT NULL PRIMARY KEY,
    idCliente INT NULL,
    Direccion NVARCHAR(200) NULL,
    Poblacion NVARCHAR(100) NULL,
    idTipProvincia INT NULL,
    CP NVARCHAR(10) NULL,
    Predeterminado BIT NULL,
    idTipDomicilioCliente INT NULL
)
GO
CREATE TABLE TipFormaPago (
    idTipFormaPago INT NOT NULL PRIMARY KEY,
    desTipFormaPago NVARCHAR(50) NULL
)
GO
CREATE TABLE CliAnexo (
    idCliAnexo INT NOT NULL PRIMARY KEY,
    idCliente INT NULL,
    idTipIdentificacion INT NULL,
    Identificacion NVARCHAR(50) NULL,
    Riesgo BIT NULL,
    CantidadRiesgo FLOAT NULL,
    Notas NVARCHAR(400) NULL,
    idTipEstadoCliente INT NULL,
    idTipIva INT NULL,
    idTipFormaPago INT NULL,
    idCnPago INT NULL,
    idTipAgruparPreCli INT NULL,
    idTipAgruparPedCli INT NULL,
    idTipAgruparAlbCli INT NULL
)
GO
CREATE TABLE CliContacto (
    idCliContacto INT NOT NULL PRIMARY KEY,
    idCliente INT NULL,
    idTipContacto INT NULL,
    Opcion NVARCHAR(200) NULL
)
GO
CREATE TABLE TipIdioma (
    idTipIdioma INT NOT NULL PRIMARY KEY,
    desTipIdioma NVARCHAR(50) NULL,
    SufInformes NVARCHAR(10) NULL
)
GO
CREATE TABLE cliIdioma (
    idcliidioma INT NOT NULL PRIMARY KEY,
    idCliente INT NULL,
    idIdiomaPed INT NULL,
    idIdiomaAlb INT NULL,
    idIdiomaFac INT NULL,
    idIdiomaPres INT NULL
)
GO
CREATE TABLE CliVariosNIF (
    idCliVariosNIF INT NOT NULL PRIMARY KEY,
    NIF NVARCHAR(20) NULL,
    idPresupuesto INT NULL,
    idPedVenta INT NULL,
    idAlVenta INT NULL,
    idFaVenta INT NULL
)
GO
CREATE TABLE TipFirmReal (
    idTipFirmReal INT NOT NULL PRIMARY KEY,
    desTipFirmReal NVARCHAR(50) NULL
)
GO
CREATE TABLE TipFirmRev (
    idTipFirmRev INT NOT NULL PRIMARY KEY,
    desTipFirmRev NVARCHAR(50) NULL
)
GO
CREATE TABLE TipFirmAprob (
    idTipFirmAprob INT NOT NULL PRIMARY KEY,
    desTipFirmAprob NVARCHAR(50) NULL
)
GO
CREATE TABLE CntFacturable (
    idCntFacturable INT NOT NULL PRIMARY KEY,
    Descripcion NVARCHAR(200) NULL,
    Precio FLOAT NULL
)
GO
CREATE TABLE TipUnidadMedida (
    idTipUnidadMedida INT NOT NULL PRIMARY KEY,
    DesTipUnidadMedida NVARCHAR(50) NULL
)
GO
CREATE TABLE RLMatUdMedida (
    idRLMatUdMedida INT NOT NULL PRIMARY KEY,
    idMaterial INT NULL,
    idTipUnidadMedida INT NULL,
    Venta BIT NULL,
    Compra BIT NULL,
    Interna BIT NULL
)
GO
CREATE TABLE MatUdMedidaAB (
    idMatUdMedidaAB INT NOT NULL PRIMARY KEY,
    idMaterial INT NULL,
    idTipUniMedA INT NULL,
    idTipUniMedB INT NULL,
    Factor FLOAT NULL
)
GO
CREATE TABLE RlPryPre (
    idRlPryPre INT NOT NULL PRIMARY KEY,
    idPryGestion INT NULL,
    Cantidad FLOAT NULL,
    idFaVentaLin INT NULL,
    idFaCompraLin INT NULL,
    idPreLinea INT NULL,
    idAlVentaLin INT NULL,
    idAlCompraLin INT NULL,
    idPedCompraLinea INT NULL,
    idPedVentaLinea INT NULL
)
GO
INSERT INTO TipProvincia VALUES (0, '')
GO
INSERT INTO TipProvincia VALUES (1, 'Lugo')
GO
INSERT INTO TipProvincia VALUES (2, 'Madrid')
GO
INSERT INTO CliDomicilio VALUES (1, 1, 'Rua Nova 4', 'Lugo', 1, '27001', 1, 5)
GO
INSERT INTO CliDomicilio VALUES (2, 1, 'Poligono As Gandaras 12', 'Lugo', 1, '27003', 0, 5)
GO
INSERT INTO CliDomicilio VALUES (3, 2, 'Calle Mayor 1', 'Madrid', 2, '28001', 1, 5)
GO
INSERT INTO TipFormaPago VALUES (0, '')
GO
INSERT INTO TipFormaPago VALUES (1, 'Transferencia')
GO
INSERT INTO TipFormaPago VALUES (2, 'Recibo')
GO
INSERT INTO CliAnexo (idCliAnexo, idCliente, idTipIva, idTipFormaPago, idCnPago, idTipAgruparPreCli, idTipAgruparPedCli, idTipAgruparAlbCli) VALUES (1, 1, 1, 1, 2, 0, 0, 0)
GO
INSERT INTO CliAnexo (idCliAnexo, idCliente, idTipIva, idTipFormaPago, idCnPago, idTipAgruparPreCli, idTipAgruparPedCli, idTipAgruparAlbCli) VALUES (2, 2, 1, 1, 1, 1, 1, 1)
GO
INSERT INTO CliContacto VALUES (1, 1, 3, 'compras@lema.example')
GO
INSERT INTO TipFirmReal VALUES (0, '')
GO
INSERT INTO TipFirmRev VALUES (0, '')
GO
INSERT INTO TipFirmAprob VALUES (0, '')
GO
INSERT INTO CntFacturable VALUES (1, 'Transporte', 30)
GO
INSERT INTO CntFacturable VALUES (2, 'Montaje', 45)
GO
INSERT INTO TipUnidadMedida VALUES (1, 'U')
GO
INSERT INTO TipUnidadMedida VALUES (2, 'CAJA')
GO
CREATE TABLE RlMatCli (
    idRlMatCli INT NOT NULL PRIMARY KEY,
    idCliente INT NULL,
    idMaterial INT NULL,
    Precio FLOAT NULL,
    Descuento FLOAT NULL
)
GO
CREATE TABLE RlCntCli (
    idRlCntCli INT NOT NULL PRIMARY KEY,
    idCliente INT NULL,
    idCntFacturable INT NULL,
    Precio FLOAT NULL,
    Descuento FLOAT NULL
)
GO
INSERT INTO RlMatCli VALUES (1, 1, 3, 11, 5)
GO
-- Searches of the order's header (FRMBuscar: the columns at the boxes' CbBuscarPosicion).
CREATE PROCEDURE PBuscar_Cliente @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idCliente, Nombre, RazonSocial FROM Cliente ORDER BY RazonSocial
GO
CREATE PROCEDURE PBuscar_cnpago @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idCnPago, Descripcion, DtoProntoPago, RecargoFinanciero FROM CnPago ORDER BY idCnPago
GO
CREATE PROCEDURE PBuscar_clidomiciliofact @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT CliDomicilio.idCliDomicilio, CliDomicilio.Direccion, CliDomicilio.Poblacion, TipProvincia.DesTipProvincia AS Provincia,
    CliDomicilio.CP, Cliente.RazonSocial
FROM CliDomicilio LEFT OUTER JOIN TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia
    LEFT OUTER JOIN Cliente ON CliDomicilio.idCliente = Cliente.idCliente
ORDER BY CliDomicilio.idCliDomicilio
GO
CREATE PROCEDURE PBuscar_prygestion @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idPryGestion, Nombre, idCliente, NULL AS C3, NULL AS C4, NULL AS C5, NULL AS C6, NULL AS C7, NULL AS C8, NULL AS C9, NULL AS C10,
    NumOficial
FROM PryGestion ORDER BY idPryGestion
GO
-- The record forms read Cliente.TextoEditable as a flag (occasional customers with editable names).
UPDATE Cliente SET TextoEditable = 0 WHERE TextoEditable IS NULL
GO
-- The company's name as the mails of documents read it (090 PREEnviarEmail: SELECT * FROM Empresa).
CREATE VIEW Empresa AS
SELECT idCfgEmpresa AS idEmpresa, [Razon Social] AS RazonSocial FROM CfgEmpresa
GO
CREATE TABLE TipColor (
    idTipColor INT NOT NULL PRIMARY KEY,
    desTipColor NVARCHAR(50) NULL
)
GO
INSERT INTO TipColor VALUES (0, '')
GO
INSERT INTO TipColor VALUES (1, 'Natural')
GO
-- The name of a table as the messages of the documents' generation (068 PrilaLin.Contador) show it.
CREATE FUNCTION TABLA_DESC (@tabla NVARCHAR(128)) RETURNS NVARCHAR(128) AS
BEGIN
    RETURN @tabla
END
GO
CREATE TABLE TipBanco (
    idTipBanco INT NOT NULL PRIMARY KEY,
    DesTipBanco NVARCHAR(100) NULL
)
GO
CREATE TABLE CliBanco (
    idCliBanco INT NOT NULL PRIMARY KEY,
    idCliente INT NULL,
    idTipBanco INT NULL,
    Predeterminado BIT NULL,
    idPEDVENTA INT NULL,
    idAlVenta INT NULL
)
GO
INSERT INTO TipBanco VALUES (1, 'Banco del Norte')
GO
INSERT INTO CliBanco VALUES (1, 1, 1, 1, NULL, NULL)
GO
CREATE TABLE TipDomicilioCliente (
    idTipDomicilioCliente INT NOT NULL PRIMARY KEY,
    desTipDomicilioCliente NVARCHAR(50) NULL
)
GO
INSERT INTO TipDomicilioCliente VALUES (5, 'Envio')
GO
