-- Customers and collections (area 030): the customer's related tables (record form PRECliente.Cliente_F_General), the
-- collections (GstCobro, PREGstCobro) and the jobs on them (PREEAFaVenta invoices to collections, PREEACobrarCobros
-- collect, EvdeLia Cuaderno 19, PRECuadernillo19 its folder), billable concepts, catalogues (PRECatalogo), the shops'
-- sales (PREVentasAyer, PREVentasEntreTiendas, EvdeLia) and the statistics (PREEAEstadisticasVentasCompras).
-- Related tables: columns in the order the record forms bind them (txt<table>_<n>: n = column index).
CREATE TABLE TipEstadoCliente (idTipEstadoCliente INT NOT NULL PRIMARY KEY, desTipEstadoCliente NVARCHAR(50) NULL)
GO
CREATE TABLE TipAgruparPreCli (idTipAgruparPreCli INT NOT NULL PRIMARY KEY, desTipAgruparPreCli NVARCHAR(50) NULL)
GO
CREATE TABLE TipAgruparPedCli (idTipAgruparPedCli INT NOT NULL PRIMARY KEY, desTipAgruparPedCli NVARCHAR(50) NULL)
GO
CREATE TABLE TipEntidadAseguradora (idTipEntidadAseguradora INT NOT NULL PRIMARY KEY, desTipEntidadAseguradora NVARCHAR(50) NULL)
GO
CREATE TABLE TipEspecialidad (idTipEspecialidad INT NOT NULL PRIMARY KEY, desTipEspecialidad NVARCHAR(50) NULL)
GO
CREATE TABLE TipSituacionCobro (idTipSituacionCobro INT NOT NULL PRIMARY KEY, desTipSituacionCobro NVARCHAR(50) NULL)
GO
CREATE TABLE TipEstanteria (idTipEstanteria INT NOT NULL PRIMARY KEY, desTipEstanteria NVARCHAR(50) NULL)
GO
CREATE TABLE CliEspecialidad (
    idCliEspecialidad INT NOT NULL PRIMARY KEY,
    idCliente INT NULL,
    Observaciones NVARCHAR(400) NULL,
    idTipEspecialidad INT NULL
)
GO
CREATE TABLE Catalogo (
    idCatalogo INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(100) NULL,
    Fecha DATETIME NULL
)
GO
CREATE TABLE CatAnexo (
    idCatAnexo INT NOT NULL PRIMARY KEY,
    idCatalogo INT NULL,
    idTipEstanteria INT NULL,
    Notas NVARCHAR(400) NULL
)
GO
CREATE TABLE RlCatCli (
    idRlCatCli INT NOT NULL PRIMARY KEY,
    idCatalogo INT NULL,
    idCliente INT NULL
)
GO
-- The company's banks and the collections.
CREATE TABLE GstCobro (
    idGstCobro INT NOT NULL PRIMARY KEY,
    idFaVenta INT NULL,
    FechaFactura DATETIME NULL,
    FechaVencimiento DATETIME NULL,
    Fecha DATETIME NULL,
    idTipFormaPago INT NULL,
    idCliente INT NULL,
    Nombre NVARCHAR(100) NULL,
    RazonSocial NVARCHAR(200) NULL,
    idCliBanco INT NULL,
    BancoCliente NVARCHAR(100) NULL,
    idBancoPropio INT NULL,
    idTipSituacionCobro INT NULL,
    Importe FLOAT NULL,
    Observaciones NVARCHAR(400) NULL,
    NumFactura NVARCHAR(50) NULL,
    ImporteFactura FLOAT NULL,
    Automatico BIT NULL
)
GO
CREATE TABLE EmpContabilidad (
    idEmpContabilidad INT NOT NULL PRIMARY KEY,
    DirRutaConta NVARCHAR(400) NULL,
    CCCliente NVARCHAR(50) NULL,
    CCProveedor NVARCHAR(50) NULL,
    idEmpresa INT NULL,
    DirRutaCuaderno19 NVARCHAR(400) NULL,
    cccompras NVARCHAR(50) NULL,
    ccventas NVARCHAR(50) NULL,
    CCIVAVenta NVARCHAR(50) NULL
)
GO
-- PCliente_F_General: the rows of each related table (@caso) of one customer: the table's columns first (their
-- index is the box's), then the descriptions the boxes and combos show (des<lookup>).
CREATE PROCEDURE PCliente_F_General @Cliente INT, @caso NVARCHAR(50) AS
IF @caso = 'clianexo'
    SELECT CliAnexo.*, TipDiaPago.desTipDiaPago, TipDiaPago.Dia1, TipDiaPago.Dia2, TipDiaPago.Dia3,
        CnPago.Descripcion AS CnPago, CnPago.DtoProntoPago, CnPago.RecargoFinanciero,
        TipIdentificacion.desTipIdentificacion, TipEstadoCliente.desTipEstadoCliente, TipIva.DesTipIva, TipFormaPago.desTipFormaPago,
        TipAgruparPreCli.desTipAgruparPreCli, TipAgruparPedCli.desTipAgruparPedCli, TipAgruparAlbCli.desTipAgruparAlbCli,
        TipEntidadAseguradora.desTipEntidadAseguradora
    FROM CliAnexo LEFT OUTER JOIN TipDiaPago ON CliAnexo.idTipDiaPago = TipDiaPago.idTipDiaPago
        LEFT OUTER JOIN CnPago ON CliAnexo.idCnPago = CnPago.idCnPago
        LEFT OUTER JOIN TipIdentificacion ON CliAnexo.idTipIdentificacion = TipIdentificacion.idTipIdentificacion
        LEFT OUTER JOIN TipEstadoCliente ON CliAnexo.idTipEstadoCliente = TipEstadoCliente.idTipEstadoCliente
        LEFT OUTER JOIN TipIva ON CliAnexo.idTipIva = TipIva.idTipIva
        LEFT OUTER JOIN TipFormaPago ON CliAnexo.idTipFormaPago = TipFormaPago.idTipFormaPago
        LEFT OUTER JOIN TipAgruparPreCli ON CliAnexo.idTipAgruparPreCli = TipAgruparPreCli.idTipAgruparPreCli
        LEFT OUTER JOIN TipAgruparPedCli ON CliAnexo.idTipAgruparPedCli = TipAgruparPedCli.idTipAgruparPedCli
        LEFT OUTER JOIN TipAgruparAlbCli ON CliAnexo.idTipAgruparAlbCli = TipAgruparAlbCli.idTipAgruparAlbCli
        LEFT OUTER JOIN TipEntidadAseguradora ON CliAnexo.idTipEntidadAseguradora = TipEntidadAseguradora.idTipEntidadAseguradora
    WHERE CliAnexo.idCliente = @Cliente ORDER BY CliAnexo.idCliAnexo
IF @caso = 'clidomicilio'
    SELECT CliDomicilio.*, TipProvincia.desTipProvincia, TipDomicilioCliente.desTipDomicilioCliente
    FROM CliDomicilio LEFT OUTER JOIN TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia
        LEFT OUTER JOIN TipDomicilioCliente ON CliDomicilio.idTipDomicilioCliente = TipDomicilioCliente.idTipDomicilioCliente
    WHERE CliDomicilio.idCliente = @Cliente ORDER BY CliDomicilio.idCliDomicilio
IF @caso = 'clicontacto'
    SELECT CliContacto.*, TipContacto.desTipContacto
    FROM CliContacto LEFT OUTER JOIN TipContacto ON CliContacto.idTipContacto = TipContacto.idTipContacto
    WHERE CliContacto.idCliente = @Cliente ORDER BY CliContacto.idCliContacto
IF @caso = 'clibanco'
    SELECT CliBanco.*, TipBanco.desTipBanco
    FROM CliBanco LEFT OUTER JOIN TipBanco ON CliBanco.idTipBanco = TipBanco.idTipBanco
    WHERE CliBanco.idCliente = @Cliente ORDER BY CliBanco.idCliBanco
IF @caso = 'rlpercli'
    SELECT RlPerCli.*, Personal.Nombre, Personal.Apellido1, Personal.Apellido2
    FROM RlPerCli LEFT OUTER JOIN Personal ON RlPerCli.idPersonal = Personal.idPersonal
    WHERE RlPerCli.idCliente = @Cliente ORDER BY RlPerCli.idRlPerCli
IF @caso = 'rlmatcli'
    SELECT RlMatCli.*, Material.Descripcion AS Material, Proveedor.RazonSocial AS Proveedor
    FROM RlMatCli LEFT OUTER JOIN Material ON RlMatCli.idMaterial = Material.idMaterial
        LEFT OUTER JOIN Proveedor ON RlMatCli.idProveedor = Proveedor.idProveedor
    WHERE RlMatCli.idCliente = @Cliente ORDER BY RlMatCli.idRlMatCli
IF @caso = 'rlcntcli'
    SELECT RlCntCli.*, CntFacturable.Descripcion AS CntFacturable
    FROM RlCntCli LEFT OUTER JOIN CntFacturable ON RlCntCli.idCntFacturable = CntFacturable.idCntFacturable
    WHERE RlCntCli.idCliente = @Cliente ORDER BY RlCntCli.idRlCntCli
IF @caso = 'cliespecialidad'
    SELECT CliEspecialidad.*, TipEspecialidad.desTipEspecialidad
    FROM CliEspecialidad LEFT OUTER JOIN TipEspecialidad ON CliEspecialidad.idTipEspecialidad = TipEspecialidad.idTipEspecialidad
    WHERE CliEspecialidad.idCliente = @Cliente ORDER BY CliEspecialidad.idCliEspecialidad
IF @caso = 'cliidioma'
    SELECT CliIdioma.*, Ped.desTipIdioma AS IdiomaPedido, Alb.desTipIdioma AS IdiomaAlbaran, Fac.desTipIdioma AS IdiomaFactura, Pres.desTipIdioma AS IdiomaPresupuesto
    FROM CliIdioma LEFT OUTER JOIN TipIdioma Ped ON CliIdioma.idIdiomaPed = Ped.idTipIdioma
        LEFT OUTER JOIN TipIdioma Alb ON CliIdioma.idIdiomaAlb = Alb.idTipIdioma
        LEFT OUTER JOIN TipIdioma Fac ON CliIdioma.idIdiomaFac = Fac.idTipIdioma
        LEFT OUTER JOIN TipIdioma Pres ON CliIdioma.idIdiomaPres = Pres.idTipIdioma
    WHERE CliIdioma.idCliente = @Cliente ORDER BY CliIdioma.idCliIdioma
IF @caso = 'rlcatcli'
    SELECT RlCatCli.idRlCatCli, Catalogo.idCatalogo, Catalogo.Nombre, Catalogo.Fecha
    FROM RlCatCli INNER JOIN Catalogo ON RlCatCli.idCatalogo = Catalogo.idCatalogo
    WHERE RlCatCli.idCliente = @Cliente ORDER BY Catalogo.Nombre
IF @caso = 'norlcatcli'
    SELECT Catalogo.idCatalogo, Catalogo.Nombre, Catalogo.Fecha FROM Catalogo
    WHERE Catalogo.idCatalogo NOT IN (SELECT idCatalogo FROM RlCatCli WHERE idCliente = @Cliente) ORDER BY Catalogo.Nombre
GO
-- PCatalogo_F_General: shelf notes of one catalogue, the customers who have it and those who do not.
CREATE PROCEDURE PCatalogo_F_General @Catalogo INT, @caso NVARCHAR(50) AS
IF @caso = 'catanexo'
    SELECT CatAnexo.*, TipEstanteria.desTipEstanteria
    FROM CatAnexo LEFT OUTER JOIN TipEstanteria ON CatAnexo.idTipEstanteria = TipEstanteria.idTipEstanteria
    WHERE CatAnexo.idCatalogo = @Catalogo ORDER BY CatAnexo.idCatAnexo
IF @caso = 'rlcatcli'
    SELECT RlCatCli.*, Cliente.Nombre
    FROM RlCatCli LEFT OUTER JOIN Cliente ON RlCatCli.idCliente = Cliente.idCliente
    WHERE RlCatCli.idCatalogo = @Catalogo ORDER BY Cliente.Nombre
IF @caso = 'norlcatclli'
    SELECT Cliente.idCliente, Cliente.Nombre, Cliente.RazonSocial FROM Cliente
    WHERE Cliente.idCliente NOT IN (SELECT idCliente FROM RlCatCli WHERE idCatalogo = @Catalogo) ORDER BY Cliente.Nombre
GO
-- The lists' saved queries.
CREATE PROCEDURE Cliente_T_General_Todos AS
SELECT Cliente.idCliente, Cliente.Nombre, Cliente.RazonSocial, TipCliente.DesTipCliente, Cliente.Activo
FROM Cliente LEFT OUTER JOIN TipCliente ON Cliente.idTipCliente = TipCliente.idTipCliente ORDER BY Cliente.idCliente
GO
CREATE PROCEDURE GstCobro_T_General_Todos AS
SELECT GstCobro.idGstCobro, GstCobro.NumFactura, GstCobro.RazonSocial, GstCobro.FechaVencimiento, GstCobro.Importe,
    TipSituacionCobro.desTipSituacionCobro AS Situacion
FROM GstCobro LEFT OUTER JOIN TipSituacionCobro ON GstCobro.idTipSituacionCobro = TipSituacionCobro.idTipSituacionCobro
ORDER BY GstCobro.idGstCobro
GO
CREATE PROCEDURE CntFacturable_T_General_Todos AS
SELECT CntFacturable.idCntFacturable, CntFacturable.Descripcion, CntFacturable.Precio, TipIva.DesTipIva
FROM CntFacturable LEFT OUTER JOIN TipIva ON CntFacturable.idTipIva = TipIva.idTipIva ORDER BY CntFacturable.idCntFacturable
GO
CREATE PROCEDURE Catalogo_T_General_Todos AS
SELECT idCatalogo, Nombre, Fecha FROM Catalogo ORDER BY idCatalogo
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (3000, 1, 'Cliente_T_General', 'Todos', 1)
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (3001, 1, 'GstCobro_T_General', 'Todos', 1)
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (3002, 1, 'CntFacturable_T_General', 'Todos', 1)
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (3003, 1, 'Catalogo_T_General', 'Todos', 1)
GO
-- PREEAFaVenta: the invoices that have no collections yet (state 0), each with its first line.
CREATE PROCEDURE PEA_EA_FaVenta_T_General AS
SELECT FaVenta.idFaVenta, FaVenta.NumOficial, FaVenta.Fecha, FaVenta.idCliente, FaVenta.RazonSocial, FaVenta.idCfgContador,
    FaVenta.idTipEstadoFaVenta, FaVenta.idTipFormaPago, FaVenta.idCnPago, FaVenta.SubTotal, FaVenta.DescPor, FaVenta.DescEur,
    FaVenta.idTipIva, FaVenta.IvaEuros, FaVenta.RecargEquivPor, FaVenta.RecargEquivEur, FaVenta.RecargFinanPor, FaVenta.RecargFinanEur,
    FaVenta.Total, FaVentaLin.idFaVentaLin, FaVentaLin.idFaVenta, FaVentaLin.Orden, FaVentaLin.idMaterial, FaVentaLin.idCntFacturable,
    FaVentaLin.DesLinea, FaVentaLin.SubTotal, FaVentaLin.DescPor, FaVentaLin.DescEur, FaVentaLin.idTipIva, FaVentaLin.IVAEuros,
    FaVentaLin.Total, FaVentaLin.idTipEstadoFaVentaLin, FaVentaLin.idAlVentaLin
FROM FaVenta LEFT OUTER JOIN FaVentaLin ON FaVentaLin.idFaVentaLin =
    (SELECT MIN(l.idFaVentaLin) FROM FaVentaLin l WHERE l.idFaVenta = FaVenta.idFaVenta)
WHERE ISNULL(FaVenta.idTipEstadoFaVenta, 0) = 0 ORDER BY FaVenta.idFaVenta
GO
-- PREEACobrarCobros: the collections not yet collected.
CREATE PROCEDURE PEA_EA_CobrarCobros_T_General AS
SELECT GstCobro.idGstCobro, GstCobro.NumFactura, GstCobro.RazonSocial, GstCobro.FechaFactura, GstCobro.FechaVencimiento, GstCobro.Importe,
    GstCobro.ImporteFactura, TipSituacionCobro.desTipSituacionCobro AS [Situación Cobro], GstCobro.idFaVenta, GstCobro.idCliente,
    GstCobro.idCliBanco, GstCobro.idTipFormaPago, GstCobro.idBancoPropio, GstCobro.idTipSituacionCobro
FROM GstCobro LEFT OUTER JOIN TipSituacionCobro ON GstCobro.idTipSituacionCobro = TipSituacionCobro.idTipSituacionCobro
WHERE ISNULL(TipSituacionCobro.desTipSituacionCobro, '') <> 'COBRADO' ORDER BY GstCobro.FechaVencimiento, GstCobro.idGstCobro
GO
-- Cuaderno 19: the pending collections by direct debit with the company's and the customer's banks; @opcion 'ZZ' all
-- of them, 'FV' those due on the issue date picked (@fechaFactura; @fechaVencimiento is the charge date).
CREATE PROCEDURE PEA_EA_CUADERNO19_T_General @fechaFactura DATETIME, @fechaVencimiento DATETIME, @opcion NVARCHAR(2) AS
SELECT GstCobro.idGstCobro, GstCobro.NumFactura AS NumOficial, GstCobro.FechaFactura, GstCobro.FechaVencimiento, GstCobro.Importe AS total,
    GstCobro.idCliente, Cliente.RazonSocial AS RS_Cliente, CliBanco.Entidad AS Entidad_Cliente, CliBanco.Sucursal AS Sucursal_Cliente,
    CliBanco.DC AS DC_Cliente, CliBanco.Cuenta AS Cuenta_Cliente, CliDomicilio.Direccion, CliDomicilio.Poblacion, CliDomicilio.CP,
    Empresa.RazonSocial, Empresa.CIF, Empresa.SufijoRemesas, CfgBanco.Entidad AS Entidad_Propia, CfgBanco.Sucursal AS Sucursal_Propia,
    CfgBanco.DC AS DC_Propia, CfgBanco.Cuenta AS Cuenta_Propia, TipBanco.DesTipBanco, CfgBanco.Predeterminado,
    GstCobro.idTipFormaPago, GstCobro.idFaVenta, FaVenta.NumOficial, GstCobro.idTipSituacionCobro
FROM GstCobro INNER JOIN Cliente ON GstCobro.idCliente = Cliente.idCliente
    INNER JOIN FaVenta ON FaVenta.idFaVenta = GstCobro.idFaVenta
    INNER JOIN CliBanco ON CliBanco.idCliBanco = GstCobro.idCliBanco
    LEFT OUTER JOIN CliDomicilio ON CliDomicilio.idCliente = GstCobro.idCliente AND CliDomicilio.Predeterminado = 1 AND CliDomicilio.idTipDomicilioCliente = 4
    INNER JOIN CfgBanco ON CfgBanco.Predeterminado = 1
    LEFT OUTER JOIN TipBanco ON CfgBanco.idTipBanco = TipBanco.idTipBanco
    INNER JOIN Empresa ON Empresa.idEmpresa = 1
WHERE GstCobro.idTipSituacionCobro = 0 AND GstCobro.idTipFormaPago = 2
    AND (@opcion = 'ZZ' OR GstCobro.FechaVencimiento = @fechaFactura)
ORDER BY GstCobro.FechaVencimiento, GstCobro.idGstCobro
GO
INSERT INTO TipEstadoCliente VALUES (0, '')
GO
INSERT INTO TipEstadoCliente VALUES (1, 'Activo')
GO
INSERT INTO TipEstadoCliente VALUES (2, 'Bloqueado')
GO
INSERT INTO TipAgruparPreCli VALUES (0, '')
GO
INSERT INTO TipAgruparPreCli VALUES (1, 'Por cliente')
GO
INSERT INTO TipAgruparPedCli VALUES (0, '')
GO
INSERT INTO TipAgruparPedCli VALUES (1, 'Por cliente')
GO
INSERT INTO TipEntidadAseguradora VALUES (0, '')
GO
INSERT INTO TipEntidadAseguradora VALUES (1, 'Credito y Caucion')
GO
INSERT INTO TipEspecialidad VALUES (0, '')
GO
INSERT INTO TipEspecialidad VALUES (1, 'Construccion')
GO
INSERT INTO TipEspecialidad VALUES (2, 'Reformas')
GO
INSERT INTO TipSituacionCobro VALUES (0, 'PENDIENTE')
GO
INSERT INTO TipSituacionCobro VALUES (1, 'REMESADO')
GO
INSERT INTO TipSituacionCobro VALUES (2, 'COBRADO')
GO
INSERT INTO TipEstanteria VALUES (0, '')
GO
INSERT INTO TipEstanteria VALUES (1, 'Estanteria A')
GO
INSERT INTO TipEstanteria VALUES (2, 'Estanteria B')
GO
INSERT INTO CliAnexo (idCliAnexo, idCliente, idTipIdentificacion, Identificacion, Riesgo, CantidadRiesgo, idTipEstadoCliente, idTipIva, idTipFormaPago, idCnPago, idTipDiaPago, NumCopiasFactura, idTipAgruparPreCli, idTipAgruparPedCli, idTipAgruparAlbCli) VALUES (1, 1, 2, 'B15000001', 1, 5000, 1, 1, 2, 2, 1, 1, 0, 0, 0)
GO
INSERT INTO CliAnexo (idCliAnexo, idCliente, idTipIdentificacion, Identificacion, Riesgo, CantidadRiesgo, idTipEstadoCliente, idTipIva, idTipFormaPago, idCnPago, idTipDiaPago, NumCopiasFactura, idTipAgruparPreCli, idTipAgruparPedCli, idTipAgruparAlbCli) VALUES (2, 2, 1, '32000002X', 0, 0, 1, 1, 1, 1, 0, 1, 1, 1, 1)
GO
INSERT INTO CliDomicilio (idCliDomicilio, idCliente, Direccion, Poblacion, idTipProvincia, CP, idTipDomicilioCliente, Predeterminado, Nombre) VALUES (1, 1, 'Rua Nova 12', 'A Coruña', 1, '15001', 4, 1, 'Oficina')
GO
INSERT INTO CliDomicilio (idCliDomicilio, idCliente, Direccion, Poblacion, idTipProvincia, CP, idTipDomicilioCliente, Predeterminado, Nombre) VALUES (2, 2, 'Calle Mayor 3', 'Madrid', 2, '28013', 4, 1, 'Casa')
GO
INSERT INTO CliContacto (idCliContacto, idCliente, idTipContacto, Opcion, Observaciones) VALUES (1, 1, 1, '981000001', 'Administracion')
GO
INSERT INTO CliContacto (idCliContacto, idCliente, idTipContacto, Opcion, Observaciones) VALUES (2, 2, 3, 'ana@example.com', '')
GO
INSERT INTO CliBanco (idCliBanco, idCliente, Entidad, Sucursal, DC, Cuenta, idTipBanco, Predeterminado, Observaciones) VALUES (1, 1, '2100', '0418', '45', '0200051332', 1, 1, '')
GO
INSERT INTO CliBanco (idCliBanco, idCliente, Entidad, Sucursal, DC, Cuenta, idTipBanco, Predeterminado, Observaciones) VALUES (2, 2, '0049', '1500', '05', '1234567890', 2, 1, '')
GO
INSERT INTO CntFacturable (idCntFacturable, Descripcion, Precio, idTipIva) VALUES (3000, 'Desplazamiento', 15, 1)
GO
INSERT INTO RlCntCli (idRlCntCli, idCntFacturable, idCliente, NumRefInterna, NumReferencia, Precio, NumContrato, Descuento) VALUES (1, 1, 1, 'MO-1', 'REF-1', 28, 'C-2026', '0')
GO
INSERT INTO RlPerCli (idRlPerCli, idPersonal, idCliente) VALUES (1, 1, 1)
GO
INSERT INTO CliEspecialidad VALUES (1, 1, '', 1)
GO
INSERT INTO CliIdioma (idCliIdioma, idCliente, idIdiomaPed, idIdiomaAlb, idIdiomaFac, idIdiomaPres) VALUES (1, 1, 1, 1, 1, 1)
GO
INSERT INTO Catalogo VALUES (1, 'Catalogo general 2026', '01/01/2026')
GO
INSERT INTO Catalogo VALUES (2, 'Catalogo herramienta', '01/03/2026')
GO
INSERT INTO CatAnexo VALUES (1, 1, 1, 'Primera balda')
GO
INSERT INTO RlCatCli VALUES (1, 1, 1)
GO
INSERT INTO CfgBanco (idCfgBanco, idTipBanco, Entidad, Sucursal, DC, Cuenta, Predeterminado) VALUES (1, 1, '2080', '0001', '12', '0000123456', 1)
GO
-- The company's tax id and remittance suffix, which the Cuaderno 19 headers carry (row 1 is seeded by 020).
UPDATE Empresa SET CIF = 'B15999999', SufijoRemesas = '000' WHERE idEmpresa = 1
GO
INSERT INTO EmpContabilidad (idEmpContabilidad, idEmpresa, DirRutaCuaderno19) VALUES (1, 1, '/tmp')
GO
-- Payment terms the invoices use: cash at once, a bill at 30 days, and 50% at 30 and 60 days (the collections' due dates).
INSERT INTO TipPeriodo (idTipPeriodo, desTipPeriodo, ConversionDias, Codigo, DiasAnyo) VALUES (3000, 'Meses', 30, 'M', 12)
GO
INSERT INTO CnPago (idCnPago, Descripcion, DtoProntoPago, RecargoFinanciero) VALUES (3000, '50% a 30 y 60 dias', 0, 0)
GO
INSERT INTO CnPPeriodo (idCnPPeriodo, idCnPago, idTipPeriodo, Porcentaje, Periodo) VALUES (3000, 1, 1, 100, 0)
GO
INSERT INTO CnPPeriodo (idCnPPeriodo, idCnPago, idTipPeriodo, Porcentaje, Periodo) VALUES (3003, 2, 1, 100, 30)
GO
INSERT INTO CnPPeriodo (idCnPPeriodo, idCnPago, idTipPeriodo, Porcentaje, Periodo) VALUES (3001, 3000, 1, 50, 30)
GO
INSERT INTO CnPPeriodo (idCnPPeriodo, idCnPago, idTipPeriodo, Porcentaje, Periodo) VALUES (3002, 3000, 1, 50, 60)
GO
-- The shops (CfgEmpSede, 005_Maestros.sql): the central one's sales come from PEA_EA_VentasAyer_T_General
-- (PREVentasAyer), the second shop's closed sales are copied here as TPV<shop> (PREVentasAyer).
CREATE TABLE TPVTIENDA2 (
    Fecha DATETIME NULL,
    DesLinea NVARCHAR(400) NULL,
    Cantidad FLOAT NULL,
    PreUni FLOAT NULL,
    Total FLOAT NULL
)
GO
INSERT INTO TPVTIENDA2 (Fecha, DesLinea, Cantidad, PreUni, Total) VALUES ('14/12/2026', 'Tornillo M8', 20, 0.3, 7.26)
GO
INSERT INTO TPVTIENDA2 (Fecha, DesLinea, Cantidad, PreUni, Total) VALUES ('14/12/2026', 'Llave inglesa', 2, 12, 29.04)
GO
-- PREVentasAyer: the central shop's sales lines of one day.
CREATE PROCEDURE PEA_EA_VentasAyer_T_General @fecha DATETIME AS
SELECT AlVentaLin.DesLinea AS [Descripción Linea], AlVentaLin.Cantidad, AlVentaLin.PreUni AS [Precio Unitario], AlVentaLin.Total
FROM AlVenta INNER JOIN AlVentaLin ON AlVenta.idAlVenta = AlVentaLin.idAlVenta
WHERE AlVenta.Fecha = @fecha ORDER BY AlVenta.idAlVenta, AlVentaLin.idAlVentaLin
GO
-- EvdeLia's EA_VentasTiendas: the sales between two dates per warehouse (shop) and day.
CREATE PROCEDURE PEA_EA_VENTASTIENDAS_T_GENERAL @fechaInicio DATETIME, @fechaFin DATETIME AS
SELECT Almacen.NomAlmacen AS Tienda, AlVenta.Fecha, COUNT(DISTINCT AlVenta.idAlVenta) AS Ventas, SUM(AlVentaLin.Cantidad) AS Unidades,
    SUM(AlVentaLin.Total) AS Total
FROM AlVenta INNER JOIN AlVentaLin ON AlVenta.idAlVenta = AlVentaLin.idAlVenta
    LEFT OUTER JOIN Almacen ON AlVentaLin.idAlmacen = Almacen.idAlmacen
WHERE AlVenta.Fecha BETWEEN @fechaInicio AND @fechaFin
GROUP BY Almacen.NomAlmacen, AlVenta.Fecha ORDER BY AlVenta.Fecha, Almacen.NomAlmacen
GO
-- PBuscar_<entity>: the rows the searches of the customer's and the catalogue's record forms offer (@opcional = the
-- record, @caso = the related table); the boxes take the columns at their CbBuscarPosicion, the code the ones it reads.
CREATE PROCEDURE PBuscar_CntCli @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idCntFacturable, Descripcion, Precio FROM CntFacturable ORDER BY Descripcion
GO
CREATE PROCEDURE PBuscar_MatCli @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT MtrTipo.Tipo, Material.idMaterial, Material.Descripcion
FROM Material LEFT OUTER JOIN MtrTipo ON Material.idMtrTipo = MtrTipo.idMtrTipo WHERE Material.Venta = 1 ORDER BY Material.Descripcion
GO
CREATE PROCEDURE PBuscar_Idioma @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idTipIdioma, desTipIdioma FROM TipIdioma WHERE idTipIdioma <> 0 ORDER BY desTipIdioma
GO
CREATE PROCEDURE PBuscar_TipDiaPago @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idTipDiaPago, desTipDiaPago, Dia1, Dia2, Dia3 FROM TipDiaPago ORDER BY idTipDiaPago
GO
CREATE PROCEDURE PBuscar_Estanteria @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idTipEstanteria, desTipEstanteria FROM TipEstanteria WHERE idTipEstanteria <> 0 ORDER BY desTipEstanteria
GO
-- PREEAEstadisticasVentasCompras statistics: the sales of the invoices between two dates (@caso says which filters
-- hold; -1 is "all"), the salesperson being the customer's staff (RlPerCli), the factory the supplier of the article
-- (MatAnexo), the province that of the customer's default billing address; and the purchases per supplier. The prints
-- read the same procedures.
CREATE PROCEDURE PEA_EA_EstadisticasVentasCompras_T_General @caso INT, @fechaIni DATETIME, @fechaFin DATETIME, @idComercial INT, @idContador INT AS
SELECT RlPerCli.idPersonal, Personal.Nombre AS Comercial, FaVenta.idCliente, Cliente.RazonSocial AS Cliente,
    COUNT(*) AS Facturas, SUM(FaVenta.BaseImponible) AS BaseImponible, SUM(FaVenta.Total) AS Total
FROM FaVenta INNER JOIN Cliente ON FaVenta.idCliente = Cliente.idCliente
    LEFT OUTER JOIN RlPerCli ON RlPerCli.idCliente = FaVenta.idCliente LEFT OUTER JOIN Personal ON RlPerCli.idPersonal = Personal.idPersonal
WHERE FaVenta.Fecha BETWEEN @fechaIni AND @fechaFin AND (@caso IN (1, 2) OR RlPerCli.idPersonal = @idComercial)
    AND (@caso IN (1, 3) OR FaVenta.idCfgContador = @idContador)
GROUP BY RlPerCli.idPersonal, Personal.Nombre, FaVenta.idCliente, Cliente.RazonSocial ORDER BY Personal.Nombre, Cliente.RazonSocial
GO
CREATE PROCEDURE PEV_Tipo_Cliente @caso INT, @fechaIni DATETIME, @fechaFin DATETIME, @idComercial INT, @idContador INT AS
SELECT RlPerCli.idPersonal, Personal.Nombre AS Comercial, Cliente.idTipCliente, TipCliente.DesTipCliente AS TipoCliente, FaVenta.idCfgContador,
    COUNT(*) AS Facturas, SUM(FaVenta.Total) AS Total
FROM FaVenta INNER JOIN Cliente ON FaVenta.idCliente = Cliente.idCliente LEFT OUTER JOIN TipCliente ON Cliente.idTipCliente = TipCliente.idTipCliente
    LEFT OUTER JOIN RlPerCli ON RlPerCli.idCliente = FaVenta.idCliente LEFT OUTER JOIN Personal ON RlPerCli.idPersonal = Personal.idPersonal
WHERE FaVenta.Fecha BETWEEN @fechaIni AND @fechaFin AND (@caso IN (1, 2) OR RlPerCli.idPersonal = @idComercial)
    AND (@caso IN (1, 3) OR FaVenta.idCfgContador = @idContador)
GROUP BY RlPerCli.idPersonal, Personal.Nombre, Cliente.idTipCliente, TipCliente.DesTipCliente, FaVenta.idCfgContador ORDER BY TipCliente.DesTipCliente
GO
CREATE PROCEDURE PEV_Cliente_Fabrica @caso INT, @fechaIni DATETIME, @fechaFin DATETIME, @idProveedor INT, @idCliente INT AS
SELECT RlPerCli.idPersonal, MatAnexo.idProveedor, Proveedor.RazonSocial AS Fabrica, Cliente.RazonSocial AS Cliente,
    SUM(FaVentaLin.Cantidad) AS Cantidad, SUM(FaVentaLin.Total) AS Total
FROM FaVenta INNER JOIN FaVentaLin ON FaVenta.idFaVenta = FaVentaLin.idFaVenta INNER JOIN Cliente ON FaVenta.idCliente = Cliente.idCliente
    LEFT OUTER JOIN MatAnexo ON FaVentaLin.idMaterial = MatAnexo.idMaterial LEFT OUTER JOIN Proveedor ON MatAnexo.idProveedor = Proveedor.idProveedor
    LEFT OUTER JOIN RlPerCli ON RlPerCli.idCliente = FaVenta.idCliente
WHERE FaVenta.Fecha BETWEEN @fechaIni AND @fechaFin AND (@caso IN (1, 2) OR MatAnexo.idProveedor = @idProveedor)
    AND (@caso IN (1, 3) OR FaVenta.idCliente = @idCliente)
GROUP BY RlPerCli.idPersonal, MatAnexo.idProveedor, Proveedor.RazonSocial, Cliente.RazonSocial ORDER BY Proveedor.RazonSocial, Cliente.RazonSocial
GO
CREATE PROCEDURE PEV_Fabrica @caso INT, @fechaIni DATETIME, @fechaFin DATETIME, @idComercial INT, @idContador INT AS
SELECT RlPerCli.idPersonal, MatAnexo.idProveedor, Proveedor.RazonSocial AS Fabrica, SUM(FaVentaLin.Cantidad) AS Cantidad, SUM(FaVentaLin.Total) AS Total
FROM FaVenta INNER JOIN FaVentaLin ON FaVenta.idFaVenta = FaVentaLin.idFaVenta
    LEFT OUTER JOIN MatAnexo ON FaVentaLin.idMaterial = MatAnexo.idMaterial LEFT OUTER JOIN Proveedor ON MatAnexo.idProveedor = Proveedor.idProveedor
    LEFT OUTER JOIN RlPerCli ON RlPerCli.idCliente = FaVenta.idCliente
WHERE FaVenta.Fecha BETWEEN @fechaIni AND @fechaFin AND (@caso IN (1, 2) OR RlPerCli.idPersonal = @idComercial)
    AND (@caso IN (1, 3) OR FaVenta.idCfgContador = @idContador)
GROUP BY RlPerCli.idPersonal, MatAnexo.idProveedor, Proveedor.RazonSocial ORDER BY Proveedor.RazonSocial
GO
CREATE PROCEDURE PEV_Cliente_Fabrica_Provincia @caso INT, @fechaIni DATETIME, @fechaFin DATETIME, @idComercial INT, @idProvincia INT AS
SELECT RlPerCli.idPersonal, MatAnexo.idProveedor, CliDomicilio.idTipProvincia, TipProvincia.desTipProvincia AS Provincia,
    Proveedor.RazonSocial AS Fabrica, Cliente.RazonSocial AS Cliente, SUM(FaVentaLin.Total) AS Total
FROM FaVenta INNER JOIN FaVentaLin ON FaVenta.idFaVenta = FaVentaLin.idFaVenta INNER JOIN Cliente ON FaVenta.idCliente = Cliente.idCliente
    LEFT OUTER JOIN MatAnexo ON FaVentaLin.idMaterial = MatAnexo.idMaterial LEFT OUTER JOIN Proveedor ON MatAnexo.idProveedor = Proveedor.idProveedor
    LEFT OUTER JOIN RlPerCli ON RlPerCli.idCliente = FaVenta.idCliente
    LEFT OUTER JOIN CliDomicilio ON CliDomicilio.idCliente = FaVenta.idCliente AND CliDomicilio.Predeterminado = 1 AND CliDomicilio.idTipDomicilioCliente = 4
    LEFT OUTER JOIN TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia
WHERE FaVenta.Fecha BETWEEN @fechaIni AND @fechaFin AND (@caso IN (1, 2) OR RlPerCli.idPersonal = @idComercial)
    AND (@caso IN (1, 3) OR CliDomicilio.idTipProvincia = @idProvincia)
GROUP BY RlPerCli.idPersonal, MatAnexo.idProveedor, CliDomicilio.idTipProvincia, TipProvincia.desTipProvincia, Proveedor.RazonSocial, Cliente.RazonSocial
ORDER BY TipProvincia.desTipProvincia, Proveedor.RazonSocial
GO
CREATE PROCEDURE PEV_Ventas_Material_Proveedor @caso INT, @fechaIni DATETIME, @fechaFin DATETIME, @idProveedor INT AS
SELECT Proveedor.RazonSocial AS Proveedor, Material.Descripcion AS Material, SUM(FaVentaLin.Cantidad) AS Cantidad, SUM(FaVentaLin.Total) AS Total
FROM FaVenta INNER JOIN FaVentaLin ON FaVenta.idFaVenta = FaVentaLin.idFaVenta INNER JOIN Material ON FaVentaLin.idMaterial = Material.idMaterial
    LEFT OUTER JOIN MatAnexo ON FaVentaLin.idMaterial = MatAnexo.idMaterial LEFT OUTER JOIN Proveedor ON MatAnexo.idProveedor = Proveedor.idProveedor
WHERE FaVenta.Fecha BETWEEN @fechaIni AND @fechaFin AND (@caso = 1 OR MatAnexo.idProveedor = @idProveedor)
GROUP BY Proveedor.RazonSocial, Material.Descripcion ORDER BY Proveedor.RazonSocial, Material.Descripcion
GO
CREATE PROCEDURE PEC_Fabrica @caso INT, @fechaIni DATETIME, @fechaFin DATETIME, @idContador INT AS
SELECT FaCompra.idProveedor, Proveedor.RazonSocial AS Fabrica, COUNT(*) AS Facturas, SUM(FaCompra.BaseImponible) AS BaseImponible, SUM(FaCompra.Total) AS Total
FROM FaCompra LEFT OUTER JOIN Proveedor ON FaCompra.idProveedor = Proveedor.idProveedor
WHERE FaCompra.Fecha BETWEEN @fechaIni AND @fechaFin AND (@caso = 1 OR FaCompra.idCfgContador = @idContador)
GROUP BY FaCompra.idProveedor, Proveedor.RazonSocial ORDER BY Proveedor.RazonSocial
GO
CREATE PROCEDURE PBuscar_Provincia AS
SELECT idTipProvincia, desTipProvincia FROM TipProvincia WHERE idTipProvincia <> 0 ORDER BY desTipProvincia
GO
-- The statistics' counter (PREEAEstadisticasVentasCompras, TxtIdContador / TxtIdContador_4): the counters the sales or
-- purchase invoices are numbered with, the ones the statistics filter by.
CREATE PROCEDURE PBuscar_Contador_FaVenta AS
SELECT idCfgContador, Descripcion, Prefijo FROM CfgContador
WHERE idCfgContador IN (SELECT idCfgContador FROM FaVenta) ORDER BY Descripcion
GO
CREATE PROCEDURE PBuscar_Contador_FaCompra AS
SELECT idCfgContador, Descripcion, Prefijo FROM CfgContador
WHERE idCfgContador IN (SELECT idCfgContador FROM FaCompra) ORDER BY Descripcion
GO
-- The statistics' prints (PREEAEstadisticasVentasCompras): the menu item's name, the layout under RECURSOS\RPT and its
-- procedure.
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, SQLValido, NCopias, VistaPrevia, idCfgTipInforme) VALUES (3000, 3025, 'VentasClienteComercial.rpt', 'IVCC', '\RECURSOS\RPT\', 'PEA_EA_EstadisticasVentasCompras_T_General', 1, 1, 0)
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, SQLValido, NCopias, VistaPrevia, idCfgTipInforme) VALUES (3001, 3025, 'VentasTipoCliente.rpt', 'IVTC', '\RECURSOS\RPT\', 'PEV_Tipo_Cliente', 1, 1, 0)
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, SQLValido, NCopias, VistaPrevia, idCfgTipInforme) VALUES (3002, 3025, 'VentasClienteFabrica.rpt', 'IVCF', '\RECURSOS\RPT\', 'PEV_Cliente_Fabrica', 1, 1, 0)
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, SQLValido, NCopias, VistaPrevia, idCfgTipInforme) VALUES (3003, 3025, 'VentasFabrica.rpt', 'IVF', '\RECURSOS\RPT\', 'PEV_Fabrica', 1, 1, 0)
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, SQLValido, NCopias, VistaPrevia, idCfgTipInforme) VALUES (3004, 3025, 'VentasClienteFabricaProvincia.rpt', 'IVCFP', '\RECURSOS\RPT\', 'PEV_Cliente_Fabrica_Provincia', 1, 1, 0)
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, SQLValido, NCopias, VistaPrevia, idCfgTipInforme) VALUES (3005, 3025, 'VentasMaterialProveedor.rpt', 'IVMP', '\RECURSOS\RPT\', 'PEV_Ventas_Material_Proveedor', 1, 1, 0)
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, SQLValido, NCopias, VistaPrevia, idCfgTipInforme) VALUES (3006, 3025, 'ComprasFabrica.rpt', 'ICF', '\RECURSOS\RPT\', 'PEC_Fabrica', 1, 1, 0)
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, SQLValido, NCopias, VistaPrevia, idCfgTipInforme) VALUES (3007, 3025, 'ComprasInformeGeneral.rpt', 'IG', '\RECURSOS\RPT\', 'PEC_Fabrica', 1, 1, 0)
GO
