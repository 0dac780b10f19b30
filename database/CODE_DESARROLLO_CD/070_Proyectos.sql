-- Area 070 (projects, service, loans, treasury, fixed assets): the projects' record form (PREPryGestion) with its
-- related tables; the columns of each related table follow the boxes of its tab (txt<tabla>_N is column N).
CREATE TABLE TipPryGestion (idTipPryGestion INT NOT NULL PRIMARY KEY, desTipPryGestion NVARCHAR(50) NULL)
GO
CREATE TABLE TipEstadoPry (idTipEstadoPry INT NOT NULL PRIMARY KEY, desTipEstadoPry NVARCHAR(50) NULL)
GO
-- TipEstadoAlVenta belongs to delivery notes (area 020); this copy holds the states the project's header combo shows.
CREATE TABLE RlPryCli (idRlPryCli INT NOT NULL PRIMARY KEY, idPryGestion INT NULL, idCliente INT NULL)
GO
CREATE TABLE RlPryPer (idRlPryPer INT NOT NULL PRIMARY KEY, idPryGestion INT NULL, idPersonal INT NULL)
GO
CREATE TABLE RlPryPro (idRlPryPro INT NOT NULL PRIMARY KEY, idPryGestion INT NULL, idProveedor INT NULL)
GO
CREATE TABLE PryPersonal (idPryPersonal INT NOT NULL PRIMARY KEY, idPryGestion INT NULL, idPersonal INT NULL, Responsable BIT NULL DEFAULT 0)
GO
CREATE TABLE PryContratoMantenimiento (
    idPryContratoMantenimiento INT NOT NULL PRIMARY KEY,
    idPryGestion INT NULL,
    idTipContrato INT NULL,
    Horas FLOAT NULL,
    HorasGastadas FLOAT NULL,
    HorasRestantes FLOAT NULL,
    TiempoRespuesta NVARCHAR(50) NULL,
    FechaInicio DATETIME NULL,
    FechaFin DATETIME NULL,
    idCliente INT NULL
)
GO
CREATE TABLE PryAnalisis (
    idPryAnalisis INT NOT NULL PRIMARY KEY,
    idPryGestion INT NULL,
    Fecha DATETIME NULL,
    Nombre NVARCHAR(200) NULL,
    RutaDocumento NVARCHAR(500) NULL,
    idPresupuesto INT NULL,
    idCliente INT NULL
)
GO
CREATE TABLE PryHistoBloqueo (
    idPryHistoBloqueo INT NOT NULL PRIMARY KEY,
    idPryGestion INT NULL,
    Fecha NVARCHAR(20) NULL,
    Hora NVARCHAR(20) NULL,
    idCfgUsuario INT NULL,
    Equipo NVARCHAR(100) NULL,
    RutaProyecto NVARCHAR(500) NULL
)
GO
CREATE TABLE PryDependencias (idPryDependencias INT NOT NULL PRIMARY KEY, Nombre NVARCHAR(200) NULL, Descripcion NVARCHAR(200) NULL, Ruta NVARCHAR(500) NULL)
GO
CREATE TABLE PryDepuracion (idPryDepuracion INT NOT NULL PRIMARY KEY, idPryGestion INT NULL, idPryDependencias INT NULL)
GO
CREATE TABLE PryAlbaranRecibido (idPryAlbaranRecibido INT NOT NULL PRIMARY KEY, idPryGestion INT NULL, idAlVenta INT NULL)
GO
CREATE TABLE ParteTrabajo (
    idParteTrabajo INT NOT NULL PRIMARY KEY,
    Horas FLOAT NULL,
    idPryGestion INT NULL,
    Fecha DATETIME NULL,
    idPersonal INT NULL,
    idTarea INT NULL,
    idTipTarea INT NULL,
    TotalHorasExtra FLOAT NULL
)
GO
-- FaCompraLin belongs to purchases (area 040); this minimal copy (purchase invoice lines) lets a project sum the
-- purchase lines linked to it until that area's table is merged.
INSERT INTO FaCompraLin (idFaCompraLin, idFaCompra, Descripcion, Total) VALUES (7000, 1, 'Cable 2,5 mm', 400)
GO
INSERT INTO FaCompraLin (idFaCompraLin, idFaCompra, Descripcion, Total) VALUES (7001, 3002, 'Tubo PVC', 100)
GO
INSERT INTO TipPryGestion VALUES (1, 'Obra')
GO
INSERT INTO TipPryGestion VALUES (2, 'Desarrollo')
GO
INSERT INTO TipEstadoPry VALUES (1, 'Abierto')
GO
INSERT INTO TipEstadoPry VALUES (2, 'Cerrado')
GO
INSERT INTO PryDependencias VALUES (1, 'Instalación eléctrica', 'Cuadro y líneas', 'ELECTRICA')
GO
INSERT INTO PryDependencias VALUES (2, 'Fontanería', 'Tuberías y desagües', 'FONTANERIA')
GO
UPDATE PryGestion SET FechaInicio = '2026-01-10', FechaFinPrevista = '2026-06-30', idTipPryGestion = 1, DesarrolloBase = 1, Bloqueado = 0, idTipEstadoPry = 1, CodObraCliente = 'OB-77', Ubicacion = 'Polígono Sur, nave 4' WHERE idPryGestion = 1
GO
UPDATE PryGestion SET FechaInicio = '2026-02-01', FechaFinPrevista = '2026-03-15', idTipPryGestion = 2, DesarrolloBase = 0, Bloqueado = 0, idTipEstadoPry = 1, Ubicacion = 'Calle Mayor 3' WHERE idPryGestion = 2
GO
INSERT INTO RlPryCli VALUES (7000, 1, 1)
GO
INSERT INTO RlPryCli VALUES (7001, 1, 2)
GO
INSERT INTO RlPryPer VALUES (7000, 1, 1)
GO
INSERT INTO PryContratoMantenimiento VALUES (7000, 1, 1, 40, 12.5, 27.5, '24 h', '2026-01-10', '2026-12-31', 1)
GO
INSERT INTO ParteTrabajo VALUES (7000, '6', 1, '2026-01-12', 1, NULL, NULL, 0)
GO
INSERT INTO ParteTrabajo VALUES (7001, '4', 1, '2026-01-13', 1, NULL, NULL, 0)
GO
INSERT INTO RlPryPre (idRlPryPre, idPryGestion, Cantidad, idFaVentaLin) SELECT 7000, 1, 1, MIN(idFaVentaLin) FROM FaVentaLin
GO
INSERT INTO RlPryPre (idRlPryPre, idPryGestion, Cantidad, idFaCompraLin) VALUES (7001, 1, 1, 7000)
GO
UPDATE FaVenta SET idPryGestion = 1 WHERE idFaVenta = 1
GO
-- PPryGestion_F_General: the rows of each related table (@caso) of one project: the table's columns first, then
-- the names the tab's description boxes show, then des<Tip...> for each combo.
CREATE PROCEDURE PPryGestion_F_General @PryGestion INT, @caso NVARCHAR(50) AS
IF @caso = 'rlprycli'
    SELECT RlPryCli.*, Cliente.Nombre, Cliente.RazonSocial FROM RlPryCli LEFT OUTER JOIN Cliente ON RlPryCli.idCliente = Cliente.idCliente
    WHERE RlPryCli.idPryGestion = @PryGestion ORDER BY RlPryCli.idRlPryCli
IF @caso = 'rlpryper'
    SELECT RlPryPer.*, Personal.Nombre, Personal.Apellido1, Personal.Apellido2 FROM RlPryPer LEFT OUTER JOIN Personal ON RlPryPer.idPersonal = Personal.idPersonal
    WHERE RlPryPer.idPryGestion = @PryGestion ORDER BY RlPryPer.idRlPryPer
IF @caso = 'rlprypro'
    SELECT RlPryPro.*, Proveedor.Nombre, Proveedor.RazonSocial FROM RlPryPro LEFT OUTER JOIN Proveedor ON RlPryPro.idProveedor = Proveedor.idProveedor
    WHERE RlPryPro.idPryGestion = @PryGestion ORDER BY RlPryPro.idRlPryPro
IF @caso = 'prypersonal'
    SELECT PryPersonal.*, Personal.Nombre + ' ' + Personal.Apellido1 + ' ' + Personal.Apellido2 AS NombreCompleto,
        Personal.Nombre, Personal.Apellido1, Personal.Apellido2 FROM PryPersonal LEFT OUTER JOIN Personal ON PryPersonal.idPersonal = Personal.idPersonal
    WHERE PryPersonal.idPryGestion = @PryGestion ORDER BY PryPersonal.idPryPersonal
IF @caso = 'prycontratomantenimiento'
    SELECT PryContratoMantenimiento.*, Cliente.Nombre, TipContrato.desTipContrato
    FROM PryContratoMantenimiento LEFT OUTER JOIN Cliente ON PryContratoMantenimiento.idCliente = Cliente.idCliente
        LEFT OUTER JOIN TipContrato ON PryContratoMantenimiento.idTipContrato = TipContrato.idTipContrato
    WHERE PryContratoMantenimiento.idPryGestion = @PryGestion ORDER BY PryContratoMantenimiento.idPryContratoMantenimiento
IF @caso = 'pryanalisis'
    SELECT PryAnalisis.*, CAST(NULL AS NVARCHAR(50)) AS Presupuesto, Cliente.RazonSocial FROM PryAnalisis LEFT OUTER JOIN Cliente ON PryAnalisis.idCliente = Cliente.idCliente
    WHERE PryAnalisis.idPryGestion = @PryGestion ORDER BY PryAnalisis.idPryAnalisis
IF @caso = 'pryhistobloqueo'
    SELECT * FROM PryHistoBloqueo WHERE idPryGestion = @PryGestion ORDER BY idPryHistoBloqueo
IF @caso = 'prydepuracion'
    SELECT PryDepuracion.*, PryDependencias.Nombre, PryDependencias.Descripcion, PryDependencias.Ruta FROM PryDepuracion LEFT OUTER JOIN PryDependencias ON PryDepuracion.idPryDependencias = PryDependencias.idPryDependencias
    WHERE PryDepuracion.idPryGestion = @PryGestion ORDER BY PryDepuracion.idPryDepuracion
IF @caso = 'prypartestrabajo'
    SELECT ParteTrabajo.idParteTrabajo, ParteTrabajo.Fecha, ParteTrabajo.Horas, Personal.Nombre, Personal.Apellido1
    FROM ParteTrabajo LEFT OUTER JOIN Personal ON ParteTrabajo.idPersonal = Personal.idPersonal
    WHERE ParteTrabajo.idPryGestion = @PryGestion ORDER BY ParteTrabajo.Fecha
IF @caso = 'pryfacturaemitida'
    SELECT FaVenta.idFaVenta, FaVenta.NumOficial, FaVenta.Fecha, FaVenta.RazonSocial, FaVenta.Total FROM FaVenta
    WHERE FaVenta.idPryGestion = @PryGestion ORDER BY FaVenta.Fecha
IF @caso = 'pryfacturarecibida'
    SELECT FaCompra.idFaCompra, FaCompra.NumOficial, FaCompra.Fecha, FaCompra.Total FROM FaCompra
    WHERE FaCompra.idFaCompra IN (SELECT idFaCompra FROM FaCompraLin WHERE idFaCompraLin IN (SELECT idFaCompraLin FROM RlPryPre WHERE idPryGestion = @PryGestion))
IF @caso = 'prygestioncobro'
    SELECT GstCobro.idGstCobro, GstCobro.NumFactura, GstCobro.FechaVencimiento, GstCobro.Importe FROM GstCobro
    WHERE GstCobro.idFaVenta IN (SELECT idFaVenta FROM FaVenta WHERE idPryGestion = @PryGestion) ORDER BY GstCobro.FechaVencimiento
GO
CREATE PROCEDURE PryGestion_T_General_Todos AS
SELECT PryGestion.idPryGestion, PryGestion.NumOficial, PryGestion.Nombre, Cliente.RazonSocial AS Cliente,
    PryGestion.FechaInicio, PryGestion.FechaFinPrevista, TipEstadoPry.desTipEstadoPry AS Estado
FROM PryGestion LEFT OUTER JOIN Cliente ON PryGestion.idCliente = Cliente.idCliente
    LEFT OUTER JOIN TipEstadoPry ON PryGestion.idTipEstadoPry = TipEstadoPry.idTipEstadoPry
ORDER BY PryGestion.idPryGestion
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (7000, 1, 'PryGestion_T_General', 'Todos', 1)
GO
CREATE PROCEDURE PBuscar_Personal @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idPersonal, Nombre, Apellido1, Apellido2, Nombre + ' ' + Apellido1 + ' ' + Apellido2 AS NombreCompleto FROM Personal ORDER BY Nombre
GO
CREATE PROCEDURE PBuscar_PryDependencias @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idPryDependencias, Nombre, Descripcion, Ruta FROM PryDependencias ORDER BY Nombre
GO
-- Other expenses (PREOtrosGastos), read by the VAT (PrevIva, PREPrevIva) and treasury (PREPrevTesoreria) forecasts.
CREATE TABLE OtrosGastos (
    idOtrosGastos INT NOT NULL PRIMARY KEY,
    desOtrosGastos NVARCHAR(200) NULL,
    Importe FLOAT NULL,
    FechaVencimiento DATETIME NULL,
    idFormaPago INT NULL,
    idBancoPropio INT NULL,
    CCOtrosGastos NVARCHAR(50) NULL
)
GO
INSERT INTO OtrosGastos (idOtrosGastos, desOtrosGastos, Importe, FechaVencimiento, idFormaPago, idBancoPropio, CCOtrosGastos) VALUES (7000, 'Alquiler oficina', 850, '2026-12-31', 1, 1, '6210000')
GO
INSERT INTO OtrosGastos (idOtrosGastos, desOtrosGastos, Importe, FechaVencimiento, idFormaPago, idBancoPropio, CCOtrosGastos) VALUES (7001, 'Seguro furgoneta', 420.5, '2027-01-15', 2, 2, '6250000')
GO
-- The quarter's VAT forecast (PrevIva, PREPrevIva) reads the VAT of the purchase invoices and the company's own banks.
UPDATE FaCompra SET IvaEuros = BaseImponible * 0.21
GO
CREATE TABLE EmpBanco (idEmpBanco INT NOT NULL PRIMARY KEY, idTipBanco INT NULL, Predeterminado BIT NULL)
GO
INSERT INTO EmpBanco (idEmpBanco, idTipBanco, Predeterminado) VALUES (1, 1, 1)
GO
INSERT INTO EmpBanco (idEmpBanco, idTipBanco, Predeterminado) VALUES (2, 2, 0)
GO
-- A summer purchase invoice: its quarter has more VAT to deduct than to pay (a negative forecast).
INSERT INTO FaCompra (idFaCompra, NumOficial, Fecha, idProveedor, BaseImponible, Total, IvaEuros) VALUES (7000, 'FC-7000', '10/08/2026', 1, 2000, 2420, 420)
GO
-- Treasury forecast (PREPrevTesoreria): collections, payments, other expenses, payrolls and balancing movements by own
-- bank and date.
-- GstPago belongs to purchases (area 040) and PerAnexo / PerNominas to staff (area 080): these are minimal copies with
-- the columns the forecast reads, until those areas' tables are merged.
CREATE TABLE MovCuadre (
    idMovCuadre INT NOT NULL PRIMARY KEY,
    desMovCuadre NVARCHAR(200) NULL,
    Importe FLOAT NULL,
    FechaMovCuadre DATETIME NULL,
    idPersonal INT NULL,
    Observaciones NVARCHAR(400) NULL,
    idTipBanco INT NULL
)
GO
INSERT INTO CfgBanco (idCfgBanco, idTipBanco, Entidad, Sucursal, DC, Cuenta, Predeterminado) VALUES (7000, 2, '0049', '0002', '34', '0000654321', 0)
GO
INSERT INTO GstCobro (idGstCobro, idFaVenta, FechaFactura, FechaVencimiento, idCliente, RazonSocial, idTipSituacionCobro, Importe, NumFactura, ImporteFactura, idBancoPropio) VALUES (7000, 1, '05/11/2026', '20/12/2026', 1, 'Construcciones Lema S.L.', 0, 1210, 'FV-0001', 1210, 1)
GO
INSERT INTO GstCobro (idGstCobro, idFaVenta, FechaFactura, FechaVencimiento, idCliente, RazonSocial, idTipSituacionCobro, Importe, NumFactura, ImporteFactura, idBancoPropio) VALUES (7001, 2, '20/11/2026', '22/12/2026', 2, 'Ana Torres Gil', 0, 242, 'FV-0002', 242, 7000)
GO
INSERT INTO GstPago (idGstPago, idFaCompra, NumFactura, RazonSocial, FechaVencimiento, idCfgBanco, idTipSituacionPago, Importe, ImporteFactura) VALUES (7000, 1, 'FC-0001', 'Suministros Norte', '18/12/2026', 1, 0, 484, 484)
GO
INSERT INTO GstPago (idGstPago, idFaCompra, NumFactura, RazonSocial, FechaVencimiento, idCfgBanco, idTipSituacionPago, Importe, ImporteFactura) VALUES (7001, 2, 'FC-0002', 'Maderas Sur', '28/12/2026', 7000, 0, 121, 121)
GO
INSERT INTO PerAnexo (idPerAnexo, idPersonal, idTipEstadoPersonal, idTipPersonal) VALUES (7000, 1, 1, 2)
GO
INSERT INTO PerNominas (idPerNominas, idPersonal, FechaInicio, FechaVencimiento, ImporteBruto, ImporteDeducir, ImporteNeto) VALUES (7000, 1, '01/12/2026', '29/12/2026', 1800, 300, 1500)
GO
INSERT INTO MovCuadre (idMovCuadre, desMovCuadre, Importe, FechaMovCuadre, idPersonal, Observaciones, idTipBanco) VALUES (7000, 'Traspaso entre cuentas', 300, '15/12/2026', 1, 'Cubre la nómina', 1)
GO
-- The forecast's grid when it opens: collections and payments due between the two dates, with their own bank.
CREATE PROCEDURE PEA_EA_PrevTesoreria_T_General @fechaIni DATETIME, @fechaFin DATETIME AS
SELECT GstCobro.idGstCobro, 'COBRO' AS 'Pagos/Cobros', GstCobro.NumFactura, GstCobro.FechaVencimiento, GstCobro.RazonSocial,
    TipBanco.DesTipBanco, GstCobro.Importe
FROM GstCobro LEFT OUTER JOIN CfgBanco ON GstCobro.idBancoPropio = CfgBanco.idCfgBanco LEFT OUTER JOIN TipBanco ON CfgBanco.idTipBanco = TipBanco.idTipBanco
WHERE GstCobro.FechaVencimiento BETWEEN @fechaIni AND @fechaFin
UNION
SELECT GstPago.idGstPago, 'PAGO', GstPago.NumFactura, GstPago.FechaVencimiento, GstPago.RazonSocial, TipBanco.DesTipBanco, GstPago.Importe
FROM GstPago LEFT OUTER JOIN CfgBanco ON GstPago.idCfgBanco = CfgBanco.idCfgBanco LEFT OUTER JOIN TipBanco ON CfgBanco.idTipBanco = TipBanco.idTipBanco
WHERE GstPago.FechaVencimiento BETWEEN @fechaIni AND @fechaFin
GO
-- Internal hourly cost (EvdeLia): general expenses of a period plus the direct workers' payrolls, over their hours.
-- PerContrato belongs to staff (area 080): a minimal copy with the contract dates the cost reads.
CREATE TABLE TipGastosGenerales (idTipGastosGenerales INT NOT NULL PRIMARY KEY, desTipGastosGenerales NVARCHAR(100) NULL)
GO
CREATE TABLE GastosGenerales (
    idGastosGenerales INT NOT NULL PRIMARY KEY,
    desGastosGenerales NVARCHAR(200) NULL,
    idTipGastosGenerales INT NULL,
    Importe FLOAT NULL,
    Fecha DATETIME NULL,
    idTipPeriodo INT NULL,
    ImporteAnual FLOAT NULL
)
GO
INSERT INTO PerContrato (idPerContrato, idPersonal, FecInicio, FecFin) VALUES (7000, 1, '01/01/2026', '31/12/2027')
GO
INSERT INTO TipGastosGenerales VALUES (1, 'Suministros')
GO
INSERT INTO TipGastosGenerales VALUES (2, 'Alquileres')
GO
INSERT INTO GastosGenerales VALUES (1, 'Luz del taller', 1, 400, '10/12/2026', 3000, 4800)
GO
INSERT INTO GastosGenerales VALUES (2, 'Alquiler nave', 2, 850, '01/12/2026', 3000, 10200)
GO
-- Fixed assets (PREInmovilizado): the asset and its purchase, warranty, breakdowns, maintenance planned and done.
CREATE TABLE TipFamiliaInmovilizado (idTipFamiliaInmovilizado INT NOT NULL PRIMARY KEY, desTipFamiliaInmovilizado NVARCHAR(50) NULL)
GO
CREATE TABLE TipEstadoInmControlAveria (idTipEstadoInmControlAveria INT NOT NULL PRIMARY KEY, desTipEstadoInmControlAveria NVARCHAR(50) NULL)
GO
CREATE TABLE TipAveria (idTipAveria INT NOT NULL PRIMARY KEY, desTipAveria NVARCHAR(50) NULL)
GO
CREATE TABLE TipMantenimiento (idTipMantenimiento INT NOT NULL PRIMARY KEY, desTipMantenimiento NVARCHAR(50) NULL)
GO
CREATE TABLE InmAnexo (
    idInmAnexo INT NOT NULL PRIMARY KEY,
    idInmovilizado INT NULL,
    idProveedor INT NULL,
    FechaCompra DATETIME NULL,
    Dependencia BIT NULL DEFAULT 0,
    idAlCompraCab INT NULL,
    idFaCompra INT NULL,
    Compra FLOAT NULL,
    idTipIva INT NULL,
    Notas NVARCHAR(500) NULL,
    Total FLOAT NULL
)
GO
CREATE TABLE InmGarantia (
    idInmGarantia INT NOT NULL PRIMARY KEY,
    idInmovilizado INT NULL,
    NombreServicio NVARCHAR(200) NULL,
    Direccion NVARCHAR(200) NULL,
    Observaciones NVARCHAR(500) NULL,
    Condiciones NVARCHAR(500) NULL,
    Email NVARCHAR(100) NULL,
    Telefono NVARCHAR(20) NULL,
    Movil NVARCHAR(20) NULL,
    FechaInicio DATETIME NULL,
    FechaFin DATETIME NULL
)
GO
CREATE TABLE InmControlAveria (
    idInmControlAveria INT NOT NULL PRIMARY KEY,
    idInmovilizado INT NULL,
    Descripcion NVARCHAR(500) NULL,
    idTipEstadoInmControlAveria INT NULL,
    FechaInicio DATETIME NULL,
    FechaFin DATETIME NULL,
    idTipAveria INT NULL,
    idProveedor INT NULL,
    idPersonal INT NULL
)
GO
CREATE TABLE InmMantenimiento (
    idInmMantenimiento INT NOT NULL PRIMARY KEY,
    idInmovilizado INT NULL,
    FechaPrevista DATETIME NULL,
    FechaRealizado DATETIME NULL,
    idTipMantenimiento INT NULL,
    Frecuencia NVARCHAR(50) NULL,
    idPersonal INT NULL,
    idProveedor INT NULL,
    Tareas NVARCHAR(500) NULL
)
GO
CREATE TABLE InmRealMantenimiento (
    idInmRealMantenimiento INT NOT NULL PRIMARY KEY,
    idInmovilizado INT NULL,
    FechaRealizacion DATETIME NULL,
    idInmMantenimiento INT NULL,
    idTipMantenimiento INT NULL,
    idPersonal INT NULL,
    idProveedor INT NULL
)
GO
INSERT INTO TipFamiliaInmovilizado VALUES (1, 'Maquinaria')
GO
INSERT INTO TipFamiliaInmovilizado VALUES (2, 'Vehículos')
GO
INSERT INTO TipEstadoInmControlAveria VALUES (1, 'Abierta')
GO
INSERT INTO TipEstadoInmControlAveria VALUES (2, 'Reparada')
GO
INSERT INTO TipAveria VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipAveria VALUES (1, 'INTERNA')
GO
INSERT INTO TipAveria VALUES (2, 'EXTERNA')
GO
INSERT INTO TipMantenimiento VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipMantenimiento VALUES (1, 'Interno')
GO
INSERT INTO TipMantenimiento VALUES (2, 'Externo')
GO
INSERT INTO Inmovilizado (idInmovilizado, Referencia, Nombre, idTipFamiliaInmovilizado) VALUES (1, 'SN-4471', 'Compresor de aire', 1)
GO
INSERT INTO Inmovilizado (idInmovilizado, Referencia, Nombre, idTipFamiliaInmovilizado) VALUES (2, 'MAT-1234-BCD', 'Furgoneta de reparto', 2)
GO
INSERT INTO InmAnexo VALUES (1, 1, 1, '10/03/2026', 0, NULL, 1, 1200, 1, 'Taller', 1452)
GO
INSERT INTO InmGarantia VALUES (1, 1, 'SAT Compresores', 'Calle Industria 5', NULL, 'Dos años piezas', 'sat@compresores.example', '981000000', '600000000', '10/03/2026', '10/03/2028')
GO
INSERT INTO InmMantenimiento VALUES (1, 1, '10/09/2026', NULL, 1, 'Semestral', 1, NULL, 'Cambio de filtros')
GO
INSERT INTO InmMantenimiento VALUES (2, 1, '10/03/2027', NULL, 2, 'Anual', NULL, 1, 'Revisión de presión')
GO
CREATE PROCEDURE PInmovilizado_F_General @Inmovilizado INT, @caso NVARCHAR(50) AS
IF @caso = 'inmanexo'
    SELECT InmAnexo.*, Proveedor.Nombre AS Proveedor, CAST(NULL AS NVARCHAR(50)) AS Libre, FaCompra.NumOficial AS FaCompra, AlCompraCab.NumOficial AS AlCompra,
        TipIva.DesTipIva
    FROM InmAnexo LEFT OUTER JOIN TipIva ON InmAnexo.idTipIva = TipIva.idTipIva LEFT OUTER JOIN Proveedor ON InmAnexo.idProveedor = Proveedor.idProveedor LEFT OUTER JOIN FaCompra ON InmAnexo.idFaCompra = FaCompra.idFaCompra
        LEFT OUTER JOIN AlCompraCab ON InmAnexo.idAlCompraCab = AlCompraCab.idAlCompraCab
    WHERE InmAnexo.idInmovilizado = @Inmovilizado ORDER BY InmAnexo.idInmAnexo
IF @caso = 'inmgarantia'
    SELECT * FROM InmGarantia WHERE idInmovilizado = @Inmovilizado ORDER BY idInmGarantia
IF @caso = 'inmcontrolaveria'
    SELECT InmControlAveria.*, Proveedor.Nombre AS Proveedor, Personal.Nombre AS Personal,
        TipEstadoInmControlAveria.desTipEstadoInmControlAveria, TipAveria.desTipAveria
    FROM InmControlAveria LEFT OUTER JOIN TipEstadoInmControlAveria ON InmControlAveria.idTipEstadoInmControlAveria = TipEstadoInmControlAveria.idTipEstadoInmControlAveria
        LEFT OUTER JOIN TipAveria ON InmControlAveria.idTipAveria = TipAveria.idTipAveria LEFT OUTER JOIN Proveedor ON InmControlAveria.idProveedor = Proveedor.idProveedor LEFT OUTER JOIN Personal ON InmControlAveria.idPersonal = Personal.idPersonal
    WHERE InmControlAveria.idInmovilizado = @Inmovilizado ORDER BY InmControlAveria.idInmControlAveria
IF @caso = 'inmmantenimiento'
    SELECT InmMantenimiento.*, Proveedor.Nombre AS Proveedor, Personal.Nombre AS Personal, TipMantenimiento.desTipMantenimiento
    FROM InmMantenimiento LEFT OUTER JOIN TipMantenimiento ON InmMantenimiento.idTipMantenimiento = TipMantenimiento.idTipMantenimiento LEFT OUTER JOIN Proveedor ON InmMantenimiento.idProveedor = Proveedor.idProveedor LEFT OUTER JOIN Personal ON InmMantenimiento.idPersonal = Personal.idPersonal
    WHERE InmMantenimiento.idInmovilizado = @Inmovilizado ORDER BY InmMantenimiento.FechaPrevista
IF @caso = 'inmrealmantenimiento'
    SELECT InmRealMantenimiento.*, Personal.Nombre AS Personal, Proveedor.Nombre AS Proveedor, InmMantenimiento.Frecuencia, InmMantenimiento.Tareas,
        TipMantenimiento.desTipMantenimiento
    FROM InmRealMantenimiento LEFT OUTER JOIN TipMantenimiento ON InmRealMantenimiento.idTipMantenimiento = TipMantenimiento.idTipMantenimiento LEFT OUTER JOIN Personal ON InmRealMantenimiento.idPersonal = Personal.idPersonal
        LEFT OUTER JOIN Proveedor ON InmRealMantenimiento.idProveedor = Proveedor.idProveedor
        LEFT OUTER JOIN InmMantenimiento ON InmRealMantenimiento.idInmMantenimiento = InmMantenimiento.idInmMantenimiento
    WHERE InmRealMantenimiento.idInmovilizado = @Inmovilizado ORDER BY InmRealMantenimiento.FechaRealizacion
GO
CREATE PROCEDURE Inmovilizado_T_General_Todos AS
SELECT Inmovilizado.idInmovilizado, Inmovilizado.Referencia, Inmovilizado.Nombre, TipFamiliaInmovilizado.desTipFamiliaInmovilizado AS Familia
FROM Inmovilizado LEFT OUTER JOIN TipFamiliaInmovilizado ON Inmovilizado.idTipFamiliaInmovilizado = TipFamiliaInmovilizado.idTipFamiliaInmovilizado
ORDER BY Inmovilizado.idInmovilizado
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (7001, 1, 'Inmovilizado_T_General', 'Todos', 1)
GO
-- The fixed asset's invoice (txtinmanexo_6, facompra_1): the invoices of the supplier chosen (@opcional).
CREATE PROCEDURE PBuscar_facompraprov @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT FaCompra.idFaCompra, FaCompra.NumOficial, FaCompra.Fecha, FaCompra.Total FROM FaCompra
WHERE FaCompra.idProveedor = @opcional ORDER BY FaCompra.Fecha
GO
-- The fixed asset's receipt (txtinmanexo_5, alcompracab_1): the receipts of the supplier chosen (@opcional).
CREATE PROCEDURE PBuscar_alcompracabproveedor @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT AlCompraCab.idAlCompraCab, AlCompraCab.NumOficial, AlCompraCab.Fecha, AlCompraCab.Total FROM AlCompraCab
WHERE AlCompraCab.idProveedor = @opcional ORDER BY AlCompraCab.Fecha
GO
CREATE PROCEDURE PBuscar_inmmantenimiento @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT * FROM InmMantenimiento WHERE idInmovilizado = @opcional ORDER BY FechaPrevista
GO
-- Loans of material (EvdeLia.Prestamo_F_General): the header's text_N slots, the lines, the annex and the follow-up
-- (TipFirmAut, which the purchase order's annex names too, is in 040_Compras.sql).
CREATE TABLE TipEstadoPrestamo (idTipEstadoPrestamo INT NOT NULL PRIMARY KEY, desTipEstadoPrestamo NVARCHAR(50) NULL)
GO
CREATE TABLE Prestamo (
    idPrestamo INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    idCliente INT NULL,
    Nombre NVARCHAR(100) NULL,
    RazonSocial NVARCHAR(200) NULL,
    idTipEstadoPrestamo INT NULL DEFAULT 1,
    idTipFormaPago INT NULL,
    idCnPago INT NULL,
    TomaDatos NVARCHAR(500) NULL,
    SubTotal FLOAT NULL DEFAULT 0,
    DescPor FLOAT NULL DEFAULT 0,
    DescEur FLOAT NULL DEFAULT 0,
    BaseImponible FLOAT NULL DEFAULT 0,
    idTipIva INT NULL,
    IvaEuros FLOAT NULL DEFAULT 0,
    RecargEquivPor FLOAT NULL DEFAULT 0,
    RecargEquivEur FLOAT NULL DEFAULT 0,
    RecargFinanPor FLOAT NULL DEFAULT 0,
    RecargFinanEur FLOAT NULL DEFAULT 0,
    Total FLOAT NULL DEFAULT 0,
    idCfgContador INT NULL,
    Fecha DATETIME NULL,
    idCliDomicilio INT NULL,
    Direccion NVARCHAR(200) NULL,
    Poblacion NVARCHAR(100) NULL,
    Provincia NVARCHAR(100) NULL,
    CP NVARCHAR(10) NULL,
    DescProPagoPor FLOAT NULL DEFAULT 0,
    DescProPagoEur FLOAT NULL DEFAULT 0,
    idPryGestion INT NULL
)
GO
CREATE TABLE PrsLinea (
    idPrsLinea INT NOT NULL PRIMARY KEY,
    idPrestamo INT NULL,
    Orden INT NULL,
    idMaterial INT NULL,
    idAlmacen INT NULL,
    DesLinea NVARCHAR(200) NULL,
    Cantidad FLOAT NULL DEFAULT 0,
    PreUni FLOAT NULL DEFAULT 0,
    SubTotal FLOAT NULL DEFAULT 0,
    DescPor FLOAT NULL DEFAULT 0,
    DescEur FLOAT NULL DEFAULT 0,
    idTipIva INT NULL,
    IvaEuros FLOAT NULL DEFAULT 0,
    Total FLOAT NULL DEFAULT 0,
    Observaciones NVARCHAR(500) NULL,
    idTipEstadoPrsLinea INT NULL,
    NombreTarifa NVARCHAR(50) NULL,
    SeguimientoPrecio NVARCHAR(50) NULL,
    CantPteServir FLOAT NULL DEFAULT 0,
    CantTrasDev FLOAT NULL DEFAULT 0,
    FechaDevolucion DATETIME NULL,
    Entrega NVARCHAR(50) NULL,
    idCntFacturable INT NULL,
    idTipColor INT NULL,
    idMtrTalla INT NULL,
    CantidadInterna FLOAT NULL DEFAULT 0,
    CantServida FLOAT NULL DEFAULT 0
)
GO
CREATE TABLE PrsAnexo (idPrsAnexo INT NOT NULL PRIMARY KEY, idPrestamo INT NULL, idProveedor INT NULL, idPersonal INT NULL, idTipFirmAut INT NULL, FechaPrevistaDev DATETIME NULL)
GO
CREATE TABLE PrsSeguimiento (idPrsSeguimiento INT NOT NULL PRIMARY KEY, idPrsLinea INT NULL, idPrsLineaGen INT NULL, idAlVentaLin INT NULL, Destino NVARCHAR(50) NULL, Cantidad FLOAT NULL)
GO
INSERT INTO TipEstadoPrestamo VALUES (1, 'Prestado')
GO
INSERT INTO TipEstadoPrestamo VALUES (2, 'Devuelto')
GO
-- The loans' counter, of the sales notes' type (1): a loan's note takes the notes' counter of that type.
INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Longitud, Inicio, Activo, idTipContador) VALUES (7001, 'Préstamos', 'PRS-', '', 4, 3, 1, 1)
GO
INSERT INTO CfgContCampo (idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido) VALUES (7001, 7001, 7040, 'Prestamo', 1)
GO
INSERT INTO Prestamo (idPrestamo, NumOficial, idCliente, Nombre, RazonSocial, idTipEstadoPrestamo, idTipFormaPago, SubTotal, idTipIva, BaseImponible, IvaEuros, Total, Fecha, idCliDomicilio, Direccion, Poblacion, CP, idCfgContador) VALUES (1, 'PRS-0001', 1, 'Construcciones Lema', 'Construcciones Lema S.L.', 1, 1, 24, 1, 24, 5.04, 29.04, '01/12/2026', 1, 'Rua Nova 12', 'A Coruña', '15001', 7001)
GO
INSERT INTO Prestamo (idPrestamo, NumOficial, idCliente, Nombre, RazonSocial, idTipEstadoPrestamo, idTipFormaPago, SubTotal, idTipIva, BaseImponible, IvaEuros, Total, Fecha, idCfgContador) VALUES (2, 'PRS-0002', 2, 'Ana Torres', 'Ana Torres Gil', 1, 1, 6, 1, 6, 1.26, 7.26, '05/12/2026', 7001)
GO
INSERT INTO PrsLinea (idPrsLinea, idPrestamo, Orden, idMaterial, idAlmacen, DesLinea, Cantidad, PreUni, SubTotal, idTipIva, Total, idTipEstadoPrsLinea, CantPteServir, CantTrasDev) VALUES (1, 1, 1, 3, 1, 'Taladro percutor', 2, 12, 24, 1, 24, 1, 2, 0)
GO
INSERT INTO PrsLinea (idPrsLinea, idPrestamo, Orden, idMaterial, idAlmacen, DesLinea, Cantidad, PreUni, SubTotal, idTipIva, Total, idTipEstadoPrsLinea, CantPteServir, CantTrasDev) VALUES (2, 2, 1, 1, 1, 'Tuerca M8', 4, 1.5, 6, 1, 6, 1, 4, 0)
GO
INSERT INTO PrsAnexo (idPrsAnexo, idPrestamo, idProveedor, idPersonal, idTipFirmAut, FechaPrevistaDev) VALUES (1, 1, NULL, 1, 1, '15/01/2027')
GO
CREATE PROCEDURE PPrestamo_F_General @Prestamo INT, @caso NVARCHAR(50) AS
IF @caso = 'prsanexo'
    SELECT PrsAnexo.*, Proveedor.Nombre AS Proveedor, Personal.Nombre AS Personal, TipFirmAut.desTipFirmAut
    FROM PrsAnexo LEFT OUTER JOIN Proveedor ON PrsAnexo.idProveedor = Proveedor.idProveedor LEFT OUTER JOIN Personal ON PrsAnexo.idPersonal = Personal.idPersonal
        LEFT OUTER JOIN TipFirmAut ON PrsAnexo.idTipFirmAut = TipFirmAut.idTipFirmAut
    WHERE PrsAnexo.idPrestamo = @Prestamo ORDER BY PrsAnexo.idPrsAnexo
IF @caso = 'prslinea'
    SELECT PrsLinea.idPrsLinea, PrsLinea.idPrestamo, PrsLinea.Orden, PrsLinea.idMaterial, PrsLinea.idAlmacen, PrsLinea.DesLinea, PrsLinea.Cantidad,
        PrsLinea.PreUni, PrsLinea.SubTotal, PrsLinea.DescPor, PrsLinea.DescEur, PrsLinea.idTipIva, PrsLinea.IvaEuros, PrsLinea.Total,
        PrsLinea.Observaciones, PrsLinea.idTipEstadoPrsLinea, PrsLinea.NombreTarifa, PrsLinea.SeguimientoPrecio, PrsLinea.CantPteServir,
        PrsLinea.CantTrasDev, PrsLinea.FechaDevolucion, PrsLinea.Entrega, Almacen.NomAlmacen, TipIva.DesTipIva, TipEstadoPrsLinea.desTipEstadoPrsLinea
    FROM PrsLinea LEFT OUTER JOIN Almacen ON PrsLinea.idAlmacen = Almacen.idAlmacen LEFT OUTER JOIN TipIva ON PrsLinea.idTipIva = TipIva.idTipIva
        LEFT OUTER JOIN TipEstadoPrsLinea ON PrsLinea.idTipEstadoPrsLinea = TipEstadoPrsLinea.idTipEstadoPrsLinea
    WHERE PrsLinea.idPrestamo = @Prestamo ORDER BY PrsLinea.Orden
IF @caso = 'prsseguimiento'
    SELECT PrsSeguimiento.*, PrsLinea.DesLinea FROM PrsSeguimiento INNER JOIN PrsLinea ON PrsSeguimiento.idPrsLinea = PrsLinea.idPrsLinea
    WHERE PrsLinea.idPrestamo = @Prestamo ORDER BY PrsSeguimiento.idPrsSeguimiento
GO
CREATE PROCEDURE Prestamo_T_General_Todos AS
SELECT Prestamo.idPrestamo, Prestamo.NumOficial, Prestamo.Fecha, Prestamo.RazonSocial, TipEstadoPrestamo.desTipEstadoPrestamo AS Estado, Prestamo.Total
FROM Prestamo LEFT OUTER JOIN TipEstadoPrestamo ON Prestamo.idTipEstadoPrestamo = TipEstadoPrestamo.idTipEstadoPrestamo ORDER BY Prestamo.idPrestamo
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (7002, 1, 'Prestamo_T_General', 'Todos', 1)
GO
-- Daily work reports (PREPartesTrabajo2) with their tasks and task types (AddTarea, AddTipTarea).
CREATE TABLE TipTarea (idTipTarea INT NOT NULL PRIMARY KEY, desTipTarea NVARCHAR(100) NULL)
GO
CREATE TABLE Tarea (idTarea INT NOT NULL PRIMARY KEY, desTarea NVARCHAR(200) NULL, idTipTarea INT NULL)
GO
INSERT INTO TipTarea VALUES (1, 'Instalación')
GO
INSERT INTO TipTarea VALUES (2, 'Mantenimiento')
GO
INSERT INTO Tarea VALUES (1, 'Tendido de cable', 1)
GO
INSERT INTO Tarea VALUES (2, 'Revisión de cuadro', 2)
GO
UPDATE ParteTrabajo SET idTipTarea = 1, idTarea = 1 WHERE idParteTrabajo IN (7000, 7001)
GO
-- @opcion: RB1 a day and a person, RB2 a person, RB3 a day, RB4 all.
CREATE PROCEDURE PParteTrabajo2_T_General @fecha DATETIME, @idPersonal INT, @opcion NVARCHAR(10) AS
SELECT ParteTrabajo.idParteTrabajo, ParteTrabajo.Fecha, ParteTrabajo.idPersonal,
    Personal.Nombre + ' ' + Personal.Apellido1 + ' ' + ISNULL(Personal.Apellido2, '') AS Personal,
    ParteTrabajo.idPryGestion, PryGestion.Nombre, ParteTrabajo.idTipTarea, TipTarea.desTipTarea,
    ParteTrabajo.idTarea, Tarea.desTarea, ParteTrabajo.Horas, ParteTrabajo.TotalHorasExtra
FROM ParteTrabajo LEFT OUTER JOIN Personal ON ParteTrabajo.idPersonal = Personal.idPersonal
    LEFT OUTER JOIN PryGestion ON ParteTrabajo.idPryGestion = PryGestion.idPryGestion
    LEFT OUTER JOIN TipTarea ON ParteTrabajo.idTipTarea = TipTarea.idTipTarea
    LEFT OUTER JOIN Tarea ON ParteTrabajo.idTarea = Tarea.idTarea
WHERE (@opcion = 'RB4')
    OR (@opcion = 'RB1' AND ParteTrabajo.Fecha = @fecha AND ParteTrabajo.idPersonal = @idPersonal)
    OR (@opcion = 'RB2' AND ParteTrabajo.idPersonal = @idPersonal)
    OR (@opcion = 'RB3' AND ParteTrabajo.Fecha = @fecha)
ORDER BY ParteTrabajo.Fecha, ParteTrabajo.idParteTrabajo
GO
-- Work orders (PREOrdenTrabajo.OrdenTrabajo_F_General) with their annex and lines, the quick work order
-- (PRECrearOrdenTrabajo) and the work orders to delivery notes (PREEAOrdenTrabajoAlbaran,
-- NEGPrilaLin.OrdenTrabajoAlbaran). Columns in the order of the form's boxes.
CREATE TABLE TipEstadoOrdenTrabajo (idTipEstadoOrdenTrabajo INT NOT NULL PRIMARY KEY, desTipEstadoOrdenTrabajo NVARCHAR(50) NULL)
GO
CREATE TABLE OrdenTrabajoAnexo (
    idOrdenTrabajoAnexo INT NOT NULL PRIMARY KEY,
    idOrdenTrabajo INT NULL,
    Averia NVARCHAR(500) NULL,
    AccesoriosEntrega NVARCHAR(500) NULL,
    Observaciones NVARCHAR(500) NULL,
    Frecuencia BIT NULL DEFAULT 0,
    Potencia BIT NULL DEFAULT 0,
    NivelModulacion BIT NULL DEFAULT 0,
    FrecuenciaModulacion BIT NULL DEFAULT 0,
    FrecuenciaSubtono BIT NULL DEFAULT 0,
    NivelSubtono BIT NULL DEFAULT 0,
    FrecuenciaRecepcion BIT NULL DEFAULT 0,
    NivelSensibilidad BIT NULL DEFAULT 0,
    Sinad BIT NULL DEFAULT 0
)
GO
INSERT INTO TipEstadoOrdenTrabajo VALUES (0, 'NO DEFINIDO')
GO
INSERT INTO TipEstadoOrdenTrabajo VALUES (1, 'Abierta')
GO
INSERT INTO TipEstadoOrdenTrabajo VALUES (2, 'Albaranada')
GO
INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Longitud, Inicio, Activo, idTipContador) VALUES (7000, 'Órdenes de trabajo', 'OT', '', 5, 3, 1, 1)
GO
INSERT INTO CfgContCampo (idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido) VALUES (7000, 7000, 7060, 'OrdenTrabajo', 1)
GO
INSERT INTO OrdenTrabajo VALUES (1, 'OT00001', '01/12/2026', 1, 'Construcciones Lema', 'Construcciones Lema S.L.', 0, '', '', '', 3, 'Llave inglesa', 0, 1, 1, 0, 0, 30, 0, 0, 30, 1, 6.3, 36.3, 7000, 1, NULL, 0)
GO
INSERT INTO OrdenTrabajo VALUES (2, 'OT00002', '03/12/2026', 2, 'Ana Torres', 'Ana Torres Gil', 0, '', '', '', NULL, '', 0, 0, 1, 0, 0, 12, 0, 0, 12, 1, 2.52, 14.52, 7000, 1, NULL, 0)
GO
INSERT INTO OrdenTrabajoAnexo VALUES (1, 1, 'No cierra', 'Funda', 'Cliente habitual', 0, 0, 0, 0, 0, 0, 0, 0, 0)
GO
INSERT INTO OrdenTrabajoLin VALUES (1, 1, '01/12/2026', NULL, NULL, 1, NULL, 'Tuerca M8', 10, 1.5, 15, 0, 0, 15, 30, 1, 0, NULL, '', '', NULL, 1, 1)
GO
INSERT INTO OrdenTrabajoLin VALUES (2, 1, '01/12/2026', NULL, NULL, 2, NULL, 'Tornillo M8', 10, 1.5, 15, 0, 0, 15, 30, 1, 0, NULL, '', '', NULL, 2, 1)
GO
INSERT INTO OrdenTrabajoLin VALUES (3, 2, '03/12/2026', NULL, NULL, 1, NULL, 'Tuerca M8', 8, 1.5, 12, 0, 0, 12, 15, 1, 0, NULL, '', '', NULL, 1, 1)
GO
CREATE PROCEDURE POrdenTrabajo_F_General @OrdenTrabajo INT, @caso NVARCHAR(50) AS
IF @caso = 'ordentrabajoanexo'
    SELECT * FROM OrdenTrabajoAnexo WHERE idOrdenTrabajo = @OrdenTrabajo ORDER BY idOrdenTrabajoAnexo
IF @caso = 'ordentrabajolin'
    SELECT OrdenTrabajoLin.*, Personal.Nombre AS Tecnico, Proveedor.Nombre AS Proveedor, Almacen.NomAlmacen, Almacen.Descripcion AS Almacen
    FROM OrdenTrabajoLin LEFT OUTER JOIN Almacen ON OrdenTrabajoLin.idAlmacen = Almacen.idAlmacen
        LEFT OUTER JOIN Personal ON OrdenTrabajoLin.idPersonal = Personal.idPersonal
        LEFT OUTER JOIN Proveedor ON OrdenTrabajoLin.idProveedor = Proveedor.idProveedor
    WHERE OrdenTrabajoLin.idOrdenTrabajo = @OrdenTrabajo ORDER BY OrdenTrabajoLin.Orden, OrdenTrabajoLin.idOrdenTrabajoLin
GO
CREATE PROCEDURE OrdenTrabajo_T_General_Todos AS
SELECT OrdenTrabajo.idOrdenTrabajo, OrdenTrabajo.NumOficial, OrdenTrabajo.FechaEntrada, OrdenTrabajo.RazonSocial, OrdenTrabajo.Material,
    TipEstadoOrdenTrabajo.desTipEstadoOrdenTrabajo AS Estado, OrdenTrabajo.Total
FROM OrdenTrabajo LEFT OUTER JOIN TipEstadoOrdenTrabajo ON OrdenTrabajo.idTipEstadoOrdenTrabajo = TipEstadoOrdenTrabajo.idTipEstadoOrdenTrabajo
ORDER BY OrdenTrabajo.idOrdenTrabajo
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (7003, 1, 'OrdenTrabajo_T_General', 'Todos', 1)
GO
CREATE PROCEDURE PEA_EA_OrdenTrabajoAlbaran_T_General AS
SELECT OrdenTrabajo.idOrdenTrabajo, OrdenTrabajo.NumOficial, OrdenTrabajo.FechaEntrada, OrdenTrabajo.RazonSocial, OrdenTrabajo.Material, OrdenTrabajo.Total
FROM OrdenTrabajo WHERE ISNULL(OrdenTrabajo.idTipEstadoOrdenTrabajo, 1) <> 2 ORDER BY OrdenTrabajo.idOrdenTrabajo
GO
CREATE PROCEDURE PBuscar_Personal_Tecnico @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idPersonal, Nombre + ' ' + ISNULL(Apellido1, '') AS Nombre FROM Personal ORDER BY idPersonal
GO
CREATE PROCEDURE PBuscar_ContactosCliente @idCliente INT, @caso NVARCHAR(50) = '' AS
SELECT CliContacto.idCliContacto, TipContacto.desTipContacto, CliContacto.Opcion
FROM CliContacto LEFT OUTER JOIN TipContacto ON CliContacto.idTipContacto = TipContacto.idTipContacto
WHERE CliContacto.idCliente = @idCliente ORDER BY CliContacto.idCliContacto
GO
-- A client's open sales orders; columns 6 to 12 fill the work order's totals.
CREATE PROCEDURE PBuscar_OrdenTrabajo_PedVenta @idCliente INT, @caso NVARCHAR(50) = '' AS
SELECT idPedVenta, NumOficial, Fecha, Nombre, RazonSocial, idTipEstadoPedVenta, DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, SubTotal, Total
FROM PedVenta WHERE idCliente = @idCliente ORDER BY idPedVenta
GO
-- Loan lines still out (PREDevolucion.EA_Devolucion_T_General): CantidadValida is what the action moves now (all that
-- is out); the warehouse as text, as the sales chain compares it with "".
CREATE PROCEDURE PEA_EA_Devolucion_T_General AS
SELECT CAST(0 AS BIT) AS Seleccion, Prestamo.idPrestamo, PrsLinea.idPrsLinea, Prestamo.NumOficial, Prestamo.idCliente, Prestamo.Nombre,
    Prestamo.RazonSocial, PrsLinea.idMaterial, PrsLinea.DesLinea, PrsLinea.Cantidad, PrsLinea.CantTrasDev AS CantServida,
    PrsLinea.CantPteServir, PrsLinea.CantPteServir AS CantidadValida, PrsLinea.PreUni, PrsLinea.DescPor AS DescPor1,
    CAST(PrsLinea.idAlmacen AS NVARCHAR(10)) AS idAlmacen, Almacen.NomAlmacen
FROM PrsLinea INNER JOIN Prestamo ON PrsLinea.idPrestamo = Prestamo.idPrestamo
    LEFT OUTER JOIN Almacen ON PrsLinea.idAlmacen = Almacen.idAlmacen
WHERE PrsLinea.CantPteServir > 0
ORDER BY Prestamo.idPrestamo, PrsLinea.Orden
GO
-- The loan line's material search (txtprslinea_3 the id, txtprslinea_5 the description).
CREATE PROCEDURE PBuscar_mattar @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idMaterial, Descripcion, Referencia FROM Material ORDER BY idMaterial
GO
