-- Tables of other areas that the quotes and sales orders read (customers' addresses, annex, contacts and
-- languages, payment forms, signatures, billable concepts, units of measure, project links), in their plainest
-- form, until their own areas' scripts hold them; with the rows the sales jobs start from.
INSERT INTO CliDomicilio (idCliDomicilio, idCliente, Direccion, Poblacion, idTipProvincia, CP, Predeterminado, idTipDomicilioCliente) VALUES (3, 2, 'Calle Mayor 1', 'Madrid', 2, '28001', 1, 5)
GO
-- The e-mail contact (idTipContacto 3) of client 1 that a quote is mailed to.
INSERT INTO CliContacto (idCliContacto, idCliente, idTipContacto, Opcion) VALUES (1300, 1, 3, 'compras@lema.example')
GO
INSERT INTO CntFacturable (idCntFacturable, Descripcion, Precio, idTipIva) VALUES (1, 'Transporte', 30, 1)
GO
INSERT INTO CntFacturable (idCntFacturable, Descripcion, Precio, idTipIva) VALUES (2, 'Montaje', 45, 1)
GO
INSERT INTO RlMatCli (idRlMatCli, idCliente, idMaterial, Precio, Descuento) VALUES (1, 1, 3, 11, 5)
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
-- The name of a table as the messages of the documents' generation (NEGPrilaLin.PrilaLin.Contador) show it.
CREATE FUNCTION TABLA_DESC (@tabla NVARCHAR(128)) RETURNS NVARCHAR(128) AS
BEGIN
    RETURN @tabla
END
GO
