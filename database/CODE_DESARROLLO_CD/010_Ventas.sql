-- Sales: quotes (PREPresupuesto.Presupuesto_F_General) and sales orders (PREPedVenta.PedVenta_F_General), their lines,
-- annex, transport and staff; the states of both; the lists' saved queries, the record forms' related rows (P<form>),
-- the searches their buttons open, the prints' data and the rows the jobs start from.
-- Columns in the order the forms bind them (text_<n>, txt<table>_<n>: n = column index) and the lists copy them;
-- the flags a new related row shows in a check box start at 0.
CREATE TABLE TipEstadoPresupuesto (
    idTipEstadoPresupuesto INT NOT NULL PRIMARY KEY,
    desTipEstadoPresupuesto NVARCHAR(50) NULL,
    Modificable BIT NULL,
    Aceptado BIT NULL,
    Rechazado BIT NULL
)
GO
CREATE TABLE TipEstadoPreLinea (
    idTipEstadoPreLinea INT NOT NULL PRIMARY KEY,
    desTipEstadoPreLinea NVARCHAR(50) NULL
)
GO
CREATE TABLE Presupuesto (
    idPresupuesto INT NOT NULL PRIMARY KEY,
    NumOficial NVARCHAR(50) NULL,
    idCliente INT NULL,
    Nombre NVARCHAR(100) NULL,
    RazonSocial NVARCHAR(200) NULL,
    idTipEstadoPresupuesto INT NULL,
    idTipFormaPago INT NULL,
    idCnPago INT NULL,
    Observaciones NVARCHAR(1000) NULL,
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
    Fecha DATETIME NULL,
    idCliDomicilio INT NULL,
    Direccion NVARCHAR(200) NULL,
    Poblacion NVARCHAR(100) NULL,
    Provincia NVARCHAR(100) NULL,
    CP NVARCHAR(10) NULL,
    DescProPagoPor FLOAT NULL,
    DescProPagoEur FLOAT NULL,
    Version INT NULL,
    FechaValidez DATETIME NULL,
    Hora NVARCHAR(8) NULL
)
GO
-- PreLinea is created in 005_Maestros.sql, before its header: its lines go with the quote.
ALTER TABLE PreLinea ADD FOREIGN KEY (idPresupuesto) REFERENCES Presupuesto (idPresupuesto) ON DELETE CASCADE
GO
ALTER TABLE CliVariosNIF ADD FOREIGN KEY (idPresupuesto) REFERENCES Presupuesto (idPresupuesto) ON DELETE CASCADE
GO
CREATE TABLE PreAnexo (
    idPreAnexo INT NOT NULL PRIMARY KEY,
    idPresupuesto INT NULL REFERENCES Presupuesto (idPresupuesto) ON DELETE CASCADE,
    FechPrevEntrega DATETIME NULL,
    FechRealPres DATETIME NULL,
    FechEntregCli DATETIME NULL,
    FechIniVal DATETIME NULL,
    FechFinVal DATETIME NULL,
    idTipFirmReal INT NULL,
    idTipFirmRev INT NULL,
    idTipFirmAprob INT NULL,
    Observaciones NVARCHAR(1000) NULL,
    Dirigido NVARCHAR(200) NULL,
    idPersonal INT NULL
)
GO
CREATE TABLE PreTransporte (
    idPreTransporte INT NOT NULL PRIMARY KEY,
    idPresupuesto INT NULL REFERENCES Presupuesto (idPresupuesto) ON DELETE CASCADE,
    AgenciaTransporte NVARCHAR(100) NULL,
    CIFTransportista NVARCHAR(20) NULL,
    Nombre NVARCHAR(100) NULL,
    Matricula NVARCHAR(20) NULL,
    PesoBruto INT NULL,
    PesoNeto INT NULL,
    NumBultos INT NULL,
    NumContenedores INT NULL,
    Total FLOAT NULL,
    idDireccionEnvio INT NULL,
    FechaEntrega DATETIME NULL
)
GO
CREATE TABLE PrePersonal (
    idPrePersonal INT NOT NULL PRIMARY KEY,
    idPresupuesto INT NULL REFERENCES Presupuesto (idPresupuesto) ON DELETE CASCADE,
    idPersonal INT NULL,
    Responsable BIT NULL DEFAULT 0
)
GO
CREATE TABLE PreSeguimiento (
    idPreSeguimiento INT NOT NULL PRIMARY KEY,
    idPedVenta INT NULL,
    idPresupuesto INT NULL
)
GO
CREATE TABLE PedVentaAnexo (
    idPedVentaAnexo INT NOT NULL PRIMARY KEY,
    idPedVenta INT NULL REFERENCES PedVenta (idPedVenta) ON DELETE CASCADE,
    idTipFirmReal INT NULL,
    idTipFirmRev INT NULL,
    idTipFirmAprob INT NULL,
    Observaciones NVARCHAR(1000) NULL,
    idPersonal INT NULL,
    UbicacionPedido NVARCHAR(200) NULL,
    EnviadoComercial BIT NULL DEFAULT 0,
    idPersonalAlmacen INT NULL,
    EnviadoCliente BIT NULL DEFAULT 0
)
GO
CREATE TABLE PedVentaTransporte (
    idPedVentaTransporte INT NOT NULL PRIMARY KEY,
    idPedVenta INT NULL REFERENCES PedVenta (idPedVenta) ON DELETE CASCADE,
    AgenciaTransporte NVARCHAR(100) NULL,
    CIFTransportista NVARCHAR(20) NULL,
    Nombre NVARCHAR(100) NULL,
    Matricula NVARCHAR(20) NULL,
    PesoBruto INT NULL,
    PesoNeto INT NULL,
    NumBultos INT NULL,
    NumContenedores INT NULL,
    Total FLOAT NULL
)
GO
-- <list>_<query>: the saved queries (Consulta) the lists load.
CREATE PROCEDURE Presupuesto_T_General_Todos AS
SELECT Presupuesto.idPresupuesto, Presupuesto.NumOficial, Presupuesto.Version, Presupuesto.Fecha, Presupuesto.idCliente,
    Presupuesto.RazonSocial, TipEstadoPresupuesto.desTipEstadoPresupuesto AS Estado, Presupuesto.BaseImponible, Presupuesto.Total
FROM Presupuesto LEFT OUTER JOIN TipEstadoPresupuesto ON Presupuesto.idTipEstadoPresupuesto = TipEstadoPresupuesto.idTipEstadoPresupuesto
ORDER BY Presupuesto.idPresupuesto
GO
CREATE PROCEDURE PedVenta_T_General_Todos AS
SELECT PedVenta.idPedVenta, PedVenta.NumOficial, PedVenta.Fecha, PedVenta.idCliente, PedVenta.RazonSocial,
    TipEstadoPedVenta.desTipEstadoPedVenta AS Estado, PedVenta.BaseImponible, PedVenta.Total
FROM PedVenta LEFT OUTER JOIN TipEstadoPedVenta ON PedVenta.idTipEstadoPedVenta = TipEstadoPedVenta.idTipEstadoPedVenta
ORDER BY PedVenta.idPedVenta
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (1000, 1, 'Presupuesto_T_General', 'Todos', 1)
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (1001, 1, 'PedVenta_T_General', 'Todos', 1)
GO
-- P<form>: the rows of each related table (@caso) of the record: the table's columns in order, then what the
-- tab's other boxes show at the next indexes, then the descriptions its combo boxes bind (des<Table>).
CREATE PROCEDURE PPresupuesto_F_General @Presupuesto INT, @caso NVARCHAR(50) AS
IF @caso = 'prelinea'
    SELECT PreLinea.*, CAST(NULL AS NVARCHAR(50)) AS Factor, TipIva.DesTipIva, TipEstadoPreLinea.desTipEstadoPreLinea
    FROM PreLinea LEFT OUTER JOIN TipIva ON PreLinea.idTipIva = TipIva.idTipIva
        LEFT OUTER JOIN TipEstadoPreLinea ON PreLinea.idTipEstadoPreLinea = TipEstadoPreLinea.idTipEstadoPreLinea
    WHERE PreLinea.idPresupuesto = @Presupuesto ORDER BY PreLinea.Orden, PreLinea.idPreLinea
IF @caso = 'preanexo'
    SELECT PreAnexo.*, CAST(NULL AS NVARCHAR(50)) AS C13, CAST(NULL AS NVARCHAR(50)) AS C14, CAST(NULL AS NVARCHAR(50)) AS C15,
        (ISNULL(Personal.Nombre, '') + ' ' + ISNULL(Personal.Apellido1, '')) AS Personal,
        TipFirmReal.desTipFirmReal, TipFirmRev.desTipFirmRev, TipFirmAprob.desTipFirmAprob
    FROM PreAnexo LEFT OUTER JOIN Personal ON PreAnexo.idPersonal = Personal.idPersonal
        LEFT OUTER JOIN TipFirmReal ON PreAnexo.idTipFirmReal = TipFirmReal.idTipFirmReal
        LEFT OUTER JOIN TipFirmRev ON PreAnexo.idTipFirmRev = TipFirmRev.idTipFirmRev
        LEFT OUTER JOIN TipFirmAprob ON PreAnexo.idTipFirmAprob = TipFirmAprob.idTipFirmAprob
    WHERE PreAnexo.idPresupuesto = @Presupuesto
IF @caso = 'pretransporte'
    SELECT PreTransporte.*, CliDomicilio.Direccion AS DireccionEnvio
    FROM PreTransporte LEFT OUTER JOIN CliDomicilio ON PreTransporte.idDireccionEnvio = CliDomicilio.idCliDomicilio
    WHERE PreTransporte.idPresupuesto = @Presupuesto ORDER BY PreTransporte.idPreTransporte
IF @caso = 'prepersonal'
    SELECT PrePersonal.*, Personal.Nombre, Personal.Apellido1, Personal.Apellido2
    FROM PrePersonal LEFT OUTER JOIN Personal ON PrePersonal.idPersonal = Personal.idPersonal
    WHERE PrePersonal.idPresupuesto = @Presupuesto ORDER BY PrePersonal.idPrePersonal
GO
CREATE PROCEDURE PPedVenta_F_General @PedVenta INT, @caso NVARCHAR(50) AS
IF @caso = 'pedventalinea'
    SELECT PedVentaLinea.*, CAST(NULL AS NVARCHAR(50)) AS C26, CAST(NULL AS NVARCHAR(50)) AS C27, CAST(NULL AS NVARCHAR(50)) AS C28,
        CAST(NULL AS NVARCHAR(50)) AS C29, CAST(NULL AS NVARCHAR(50)) AS C30, MtrTalla.Abreviatura AS Talla,
        CAST(PedVentaLinea.idPedCompra AS NVARCHAR(50)) AS PedidoCompra,
        TipIva.DesTipIva, TipEstadoPedVentaLinea.desTipEstadoPedVentaLinea, TipColor.desTipColor
    FROM PedVentaLinea LEFT OUTER JOIN TipIva ON PedVentaLinea.idTipIva = TipIva.idTipIva
        LEFT OUTER JOIN TipColor ON PedVentaLinea.idTipColor = TipColor.idTipColor
        LEFT OUTER JOIN MtrTalla ON PedVentaLinea.idMtrTalla = MtrTalla.idMtrTalla
        LEFT OUTER JOIN TipEstadoPedVentaLinea ON PedVentaLinea.idTipEstadoPedVentaLinea = TipEstadoPedVentaLinea.idTipEstadoPedVentaLinea
    WHERE PedVentaLinea.idPedVenta = @PedVenta ORDER BY PedVentaLinea.Orden, PedVentaLinea.idPedVentaLinea
IF @caso = 'pedventaanexo'
    SELECT PedVentaAnexo.*, Personal.Nombre, Personal.Apellido1, Personal.Apellido2,
        (ISNULL(Personal.Nombre, '') + ' ' + ISNULL(Personal.Apellido1, '')) AS Personal,
        (ISNULL(Almacenero.Nombre, '') + ' ' + ISNULL(Almacenero.Apellido1, '')) AS Almacenero,
        TipFirmReal.desTipFirmReal, TipFirmRev.desTipFirmRev, TipFirmAprob.desTipFirmAprob
    FROM PedVentaAnexo LEFT OUTER JOIN Personal ON PedVentaAnexo.idPersonal = Personal.idPersonal
        LEFT OUTER JOIN Personal Almacenero ON PedVentaAnexo.idPersonalAlmacen = Almacenero.idPersonal
        LEFT OUTER JOIN TipFirmReal ON PedVentaAnexo.idTipFirmReal = TipFirmReal.idTipFirmReal
        LEFT OUTER JOIN TipFirmRev ON PedVentaAnexo.idTipFirmRev = TipFirmRev.idTipFirmRev
        LEFT OUTER JOIN TipFirmAprob ON PedVentaAnexo.idTipFirmAprob = TipFirmAprob.idTipFirmAprob
    WHERE PedVentaAnexo.idPedVenta = @PedVenta
IF @caso = 'pedventatransporte'
    SELECT PedVentaTransporte.* FROM PedVentaTransporte WHERE PedVentaTransporte.idPedVenta = @PedVenta
    ORDER BY PedVentaTransporte.idPedVentaTransporte
GO
-- PBuscar_<entity>: the rows a search window offers (id first, the text the caller copies after it).
CREATE PROCEDURE PBuscar_clienteActivo @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idCliente, Nombre, RazonSocial FROM Cliente WHERE ISNULL(Activo, 1) = 1 ORDER BY RazonSocial
GO
CREATE PROCEDURE PBuscar_clidomicilioespecial @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT CliDomicilio.idCliDomicilio, CliDomicilio.Direccion, CliDomicilio.Poblacion, TipProvincia.DesTipProvincia AS Provincia, CliDomicilio.CP
FROM CliDomicilio LEFT OUTER JOIN TipProvincia ON CliDomicilio.idTipProvincia = TipProvincia.idTipProvincia
WHERE CliDomicilio.idCliente = @opcional ORDER BY CliDomicilio.idCliDomicilio
GO
CREATE PROCEDURE PBuscar_CliDomicilioEnvio @idCliente INT = 0, @caso NVARCHAR(50) = '' AS
SELECT CliDomicilio.idCliDomicilio, CliDomicilio.Direccion, CliDomicilio.Poblacion, CliDomicilio.CP
FROM CliDomicilio WHERE CliDomicilio.idCliente = @idCliente AND CliDomicilio.idTipDomicilioCliente = 5 ORDER BY CliDomicilio.idCliDomicilio
GO
CREATE PROCEDURE PBuscar_cfgcontador_especifico @idCfgCampo INT = 0, @caso NVARCHAR(50) = '' AS
SELECT CfgContador.idCfgContador, CfgContador.Descripcion, CfgContador.Prefijo
FROM CfgContador INNER JOIN CfgContCampo ON CfgContador.idCfgContador = CfgContCampo.idCfgContador
WHERE CfgContCampo.idCfgCampo = @idCfgCampo AND ISNULL(CfgContador.Activo, 1) = 1 ORDER BY CfgContador.idCfgContador
GO
CREATE PROCEDURE PBuscar_MaterialVenta @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT Material.idMaterial, MatAnexo.PrecioVenta, Material.Descripcion
FROM Material LEFT OUTER JOIN MatAnexo ON Material.idMaterial = MatAnexo.idMaterial
WHERE ISNULL(Material.Venta, 1) = 1 ORDER BY Material.idMaterial
GO
CREATE PROCEDURE PBuscar_MaterialVenta_PV @opcional INT = 0, @caso NVARCHAR(50) = '' AS
EXEC PBuscar_MaterialVenta @opcional, @caso
GO
CREATE PROCEDURE PBuscar_CntFacturable @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idCntFacturable, Precio, Descripcion FROM CntFacturable ORDER BY idCntFacturable
GO
CREATE PROCEDURE PBuscar_personalActivo @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idPersonal, Nombre, Apellido1, Apellido2 FROM Personal ORDER BY idPersonal
GO
-- <X>_RPT: the data of the prints (CfgInforme rows below; blank .rpt placeholders on the Crystal stand-in).
CREATE PROCEDURE Presupuesto_RPT @idPresupuesto INT AS
SELECT Presupuesto.idPresupuesto, Presupuesto.NumOficial, Presupuesto.Version, Presupuesto.Fecha, Presupuesto.RazonSocial,
    Presupuesto.Direccion, Presupuesto.Poblacion, Presupuesto.CP, Presupuesto.BaseImponible, Presupuesto.IvaEuros, Presupuesto.Total,
    PreLinea.Orden, PreLinea.DesLinea, PreLinea.Cantidad, PreLinea.PreUni, PreLinea.DescPor, PreLinea.Total AS TotalLinea
FROM Presupuesto LEFT OUTER JOIN PreLinea ON Presupuesto.idPresupuesto = PreLinea.idPresupuesto
WHERE Presupuesto.idPresupuesto = @idPresupuesto ORDER BY PreLinea.Orden
GO
INSERT INTO TipEstadoPresupuesto VALUES (0, 'PENDIENTE', 1, 0, 0)
GO
INSERT INTO TipEstadoPresupuesto VALUES (1, 'ACEPTADO', 0, 1, 0)
GO
INSERT INTO TipEstadoPresupuesto VALUES (2, 'RECHAZADO', 0, 0, 1)
GO
-- NEGPrilaLin writes 3 (every line ordered) and 4 (some left to order) when a quote goes to orders;
-- NEGCircuitoVentasEstados reads 4 by name when one of its orders is deleted.
INSERT INTO TipEstadoPresupuesto VALUES (3, 'PEDIDO', 0, 1, 0)
GO
INSERT INTO TipEstadoPresupuesto VALUES (4, 'PARCIALMENTE FACTURADO', 0, 1, 0)
GO
INSERT INTO TipEstadoPreLinea VALUES (0, 'PENDIENTE')
GO
INSERT INTO TipEstadoPreLinea VALUES (1, 'PEDIDO')
GO
INSERT INTO TipEstadoPreLinea VALUES (2, 'RECHAZADO')
GO
INSERT INTO TipEstadoPreLinea VALUES (3, 'PARCIALMENTE PEDIDO')
GO
INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Longitud, Inicio, Activo, idTipContador) VALUES (1000, 'Presupuestos', 'PRE-', '', 4, 1, 1, 1)
GO
INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Longitud, Inicio, Activo, idTipContador) VALUES (1001, 'Pedidos de venta', 'PV-', '', 4, 1, 1, 1)
GO
INSERT INTO CfgContador (idCfgContador, Descripcion, Prefijo, Sufijo, Longitud, Inicio, Activo, idTipContador) VALUES (1002, 'PEDIDO EN NO ALMACEN', 'PVNA-', '', 4, 1, 1, 2)
GO
INSERT INTO CfgContCampo (idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido) VALUES (1002, 1002, 1010, 'NumOficial', 0)
GO
INSERT INTO CfgContCampo (idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido) VALUES (1000, 1000, 1000, 'NumOficial', 1)
GO
INSERT INTO CfgContCampo (idCfgContCampo, idCfgContador, idCfgCampo, NombreCampo, Predefinido) VALUES (1001, 1001, 1010, 'NumOficial', 1)
GO
INSERT INTO CfgInforme VALUES (1000, 1000, 'PRESUPUESTO.RPT', 'Presupuesto', '\RECURSOS\RPT\', '', 1, 0, 2)
GO
INSERT INTO CfgInforme VALUES (1001, 1000, 'PresupuestoSinObservaciones', 'Presupuesto sin observaciones', '\RECURSOS\RPT\', '', 1, 1, 2)
GO
INSERT INTO CfgInforme VALUES (1002, 1000, 'PRESUPUESTOPDF.RPT', 'Presupuesto PDF', '\RECURSOS\RPT\', '', 1, 1, 2)
GO
INSERT INTO CfgInforme VALUES (1003, NULL, 'PresupuestoEmail.rpt', 'Presupuesto por email', '\RECURSOS\RPT\', '', 1, 1, 2)
GO
INSERT INTO Presupuesto VALUES (1, 'PRE-0001', 1, 'Construcciones Lema', 'Construcciones Lema S.L.', 0, 1, 2, 'Reforma de la nave', 12.5, 0, 0, 12.5, 1, 2.63, 0, 0, 0, 0, 15.13, 1000, '10/12/2026', 1, 'Rua Nova 4', 'Lugo', 'Lugo', '27001', 2, 0.25, 1, '10/01/2027', '10:00')
GO
INSERT INTO Presupuesto VALUES (2, 'PRE-0002', 2, 'Ana Torres', 'Ana Torres Gil', 0, 1, 1, '', 24, 0, 0, 24, 1, 5.04, 0, 0, 0, 0, 29.04, 1000, '11/12/2026', 3, 'Calle Mayor 1', 'Madrid', 'Madrid', '28001', 0, 0, 1, '11/01/2027', '11:30')
GO
INSERT INTO PreLinea (idPreLinea, idPresupuesto, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total, Observaciones, idTipEstadoPreLinea, NombreTarifa, SeguimientoPrecio, CantPtePedir, CantPedida, CantidadInterna) VALUES (1, 1, 1, 1, -1, 'Tuerca M8', 10, 0.5, 5, 0, 0, 1, 1.05, 5, '', 0, '', 'PRECIO MATERIAL GENERICO', 10, 0, 10)
GO
INSERT INTO PreLinea (idPreLinea, idPresupuesto, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total, Observaciones, idTipEstadoPreLinea, NombreTarifa, SeguimientoPrecio, CantPtePedir, CantPedida, CantidadInterna) VALUES (2, 1, 2, 2, -1, 'Tornillo M8', 25, 0.3, 7.5, 0, 0, 1, 1.58, 7.5, '', 0, '', 'PRECIO MATERIAL GENERICO', 25, 0, 25)
GO
INSERT INTO PreLinea (idPreLinea, idPresupuesto, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total, Observaciones, idTipEstadoPreLinea, NombreTarifa, SeguimientoPrecio, CantPtePedir, CantPedida, CantidadInterna) VALUES (3, 2, 1, 3, -1, 'Llave inglesa', 2, 12, 24, 0, 0, 1, 5.04, 24, '', 0, '', 'PRECIO MATERIAL GENERICO', 2, 0, 2)
GO
INSERT INTO PreAnexo VALUES (1, 1, '20/12/2026', '10/12/2026', '11/12/2026', '10/12/2026', '10/01/2027', 0, 0, 0, '', 'Sr. Lema', 1)
GO
INSERT INTO PedVenta (idPedVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idTipEstadoPedVenta, idCnPago, idTipFormaPago, SubTotal, DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, Total, idCfgContador, idCliBanco, DescProPagoPor, DescProPagoEur, idCliDomicilio, Direccion, Poblacion, Provincia, CP, idPryGestion, Hora) VALUES (1, 'PV-0001', '12/12/2026', 1, 'Construcciones Lema', 'Construcciones Lema S.L.', 0, 2, 1, 12.5, 0, 0, 12.5, 1, 2.63, 0, 0, 0, 0, 15.13, 1001, NULL, 0, 0, 1, 'Rua Nova 4', 'Lugo', 'Lugo', '27001', 1, '09:00')
GO
INSERT INTO PedVenta (idPedVenta, NumOficial, Fecha, idCliente, Nombre, RazonSocial, idTipEstadoPedVenta, idCnPago, idTipFormaPago, SubTotal, DescPor, DescEur, BaseImponible, idTipIva, IvaEuros, RecargEquivPor, RecargEquivEur, RecargFinanPor, RecargFinanEur, Total, idCfgContador, idCliBanco, DescProPagoPor, DescProPagoEur, idCliDomicilio, Direccion, Poblacion, Provincia, CP, idPryGestion, Hora) VALUES (2, 'PV-0002', '13/12/2026', 2, 'Ana Torres', 'Ana Torres Gil', 0, 1, 1, 36, 0, 0, 36, 1, 7.56, 0, 0, 0, 0, 43.56, 1001, NULL, 0, 0, 3, 'Calle Mayor 1', 'Madrid', 'Madrid', '28001', 2, '12:00')
GO
INSERT INTO PedVentaLinea (idPedVentaLinea, idPedVenta, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total, Observaciones, idPreLinea, idTipEstadoPedVentaLinea, GeneradoCompra, NombreTarifa, SeguimientoPrecio, CantPteServir, CantServida, idTipColor, idMtrTalla, idPedCompra, CantidadInterna) VALUES (1, 1, 1, 1, -1, 'Tuerca M8', 10, 0.5, 5, 0, 0, 1, 1.05, 5, '', -1, 0, 0, '', 'PRECIO MATERIAL GENERICO', 10, 0, 0, 0, NULL, 10)
GO
INSERT INTO PedVentaLinea (idPedVentaLinea, idPedVenta, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total, Observaciones, idPreLinea, idTipEstadoPedVentaLinea, GeneradoCompra, NombreTarifa, SeguimientoPrecio, CantPteServir, CantServida, idTipColor, idMtrTalla, idPedCompra, CantidadInterna) VALUES (2, 1, 2, 2, -1, 'Tornillo M8', 25, 0.3, 7.5, 0, 0, 1, 1.58, 7.5, '', -1, 0, 0, '', 'PRECIO MATERIAL GENERICO', 25, 0, 0, 0, NULL, 25)
GO
INSERT INTO PedVentaLinea (idPedVentaLinea, idPedVenta, Orden, idMaterial, idCntFacturable, DesLinea, Cantidad, PreUni, Subtotal, DescPor, DescEur, idTipIva, IvaEuros, Total, Observaciones, idPreLinea, idTipEstadoPedVentaLinea, GeneradoCompra, NombreTarifa, SeguimientoPrecio, CantPteServir, CantServida, idTipColor, idMtrTalla, idPedCompra, CantidadInterna) VALUES (3, 2, 1, 3, -1, 'Llave inglesa', 3, 12, 36, 0, 0, 1, 7.56, 36, '', -1, 0, 0, '', 'PRECIO MATERIAL GENERICO', 3, 0, 0, 0, NULL, 3)
GO
INSERT INTO PedVentaAnexo VALUES (1, 1, 0, 0, 0, '', 1, 'Estanteria A', 0, 1, 0)
GO
CREATE PROCEDURE PBuscar_prelinea @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT PreLinea.idPreLinea, Presupuesto.NumOficial, PreLinea.DesLinea, PreLinea.Cantidad, PreLinea.CantPtePedir
FROM PreLinea INNER JOIN Presupuesto ON PreLinea.idPresupuesto = Presupuesto.idPresupuesto
ORDER BY PreLinea.idPreLinea
GO
-- The sizes of an order line: the boxes searching "mtrtalla" read the id at 0 and the abbreviation at 3 (MtrTalla's own order).
CREATE PROCEDURE PBuscar_mtrtalla @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idMtrTalla, idMtrGrupoTalla, Nombre, Abreviatura, Orden FROM MtrTalla ORDER BY idMtrGrupoTalla, Orden
GO
CREATE PROCEDURE PedidoVenta_RPT @idPedVenta INT AS
SELECT PedVenta.idPedVenta, PedVenta.NumOficial, PedVenta.Fecha, PedVenta.RazonSocial, PedVenta.Direccion, PedVenta.Poblacion,
    PedVenta.CP, PedVenta.BaseImponible, PedVenta.IvaEuros, PedVenta.Total,
    PedVentaLinea.Orden, PedVentaLinea.DesLinea, PedVentaLinea.Cantidad, PedVentaLinea.PreUni, PedVentaLinea.DescPor, PedVentaLinea.Total AS TotalLinea
FROM PedVenta LEFT OUTER JOIN PedVentaLinea ON PedVenta.idPedVenta = PedVentaLinea.idPedVenta
WHERE PedVenta.idPedVenta = @idPedVenta ORDER BY PedVentaLinea.Orden
GO
CREATE PROCEDURE PedidosPtesPorCliente_RPT @idCliente INT AS
SELECT PedVenta.NumOficial, PedVenta.Fecha, PedVenta.RazonSocial, PedVentaLinea.DesLinea, PedVentaLinea.Cantidad, PedVentaLinea.CantPteServir
FROM PedVenta INNER JOIN PedVentaLinea ON PedVenta.idPedVenta = PedVentaLinea.idPedVenta
WHERE PedVenta.idCliente = @idCliente AND PedVentaLinea.CantPteServir > 0 ORDER BY PedVenta.idPedVenta, PedVentaLinea.Orden
GO
INSERT INTO CfgInforme VALUES (1004, NULL, 'PreEmail.rpt', 'Presupuesto por email', '\RECURSOS\RPT\', '', 1, 1, 2)
GO
INSERT INTO CfgInforme VALUES (1010, 1010, 'PEDIDOVENTA.RPT', 'Pedido de venta', '\RECURSOS\RPT\', '', 1, 1, 2)
GO
INSERT INTO CfgInforme VALUES (1011, 1010, 'PEDIDOVENTANOVALORADO.RPT', 'Pedido de venta no valorado', '\RECURSOS\RPT\', '', 1, 1, 2)
GO
INSERT INTO CfgInforme VALUES (1012, 1010, 'PEDIDOSPTESPORCLIENTES.RPT', 'Pedidos pendientes del cliente', '\RECURSOS\RPT\', '', 1, 1, 2)
GO
INSERT INTO CfgInforme VALUES (1013, NULL, 'PVEmail.rpt', 'Pedido por email', '\RECURSOS\RPT\', '', 1, 1, 2)
GO
-- DGPMA 1: a quote becomes two orders, the lines of articles in the warehouse (MatAnexo.EnAlmacen) and the others.
INSERT INTO CfgParametro (idCfgParametro, idCfgCampo, desCfgCampo, idTipParametro, nomParametro, Valor, RefParametro) VALUES (1000, 1000, 'Presupuestos', 1, 'DIVIDIR PEDIDOS POR MARCA DE ALMACEN', '1', 'DGPMA')
GO
UPDATE MatAnexo SET EnAlmacen = 1 WHERE idMaterial IN (1, 3)
GO
UPDATE MatAnexo SET EnAlmacen = 0 WHERE idMaterial = 2
GO
-- The sales unit of the quoted articles (U) and a box of 10 of the nuts, for the other units' dialog (frmUnidades).
INSERT INTO RLMatUdMedida (idRLMatUdMedida, idMaterial, idTipUnidadMedida, Venta, Compra, Interna) VALUES (1000, 1, 1, 1, 1, 1)
GO
INSERT INTO RLMatUdMedida (idRLMatUdMedida, idMaterial, idTipUnidadMedida, Venta, Compra, Interna) VALUES (1001, 2, 1, 1, 1, 1)
GO
INSERT INTO MatUdMedidaAB (idMatUdMedidaAB, idMaterial, idTipUniMedA, UnidadA, idTipUniMedB, UnidadB, Factor) VALUES (1000, 1, 2, 'CAJA', 1, 'U', 10)
GO
