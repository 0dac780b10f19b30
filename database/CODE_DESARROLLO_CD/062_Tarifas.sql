-- Area 060, price lists: Tarifa with its lines (TarLineas: a material's or billable concept's price, discount and the
-- price option it follows), its clients and works or projects; the price update by material
-- (PREEAActualizacionPVBTarPVEC) over sale price, price list lines and client prices, and the price list management
-- (PREEATarifas).
CREATE TABLE Tarifa (
    idTarifa INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(200) NULL,
    Activa BIT NULL,
    idTipFirmReal INT NULL,
    idTipFirmRev INT NULL,
    idTipFirmAprob INT NULL,
    Observaciones NVARCHAR(4000) NULL,
    FechaRealizacion DATETIME NULL
)
GO
CREATE TABLE TarLineas (
    idTarLineas INT NOT NULL PRIMARY KEY,
    idTarifa INT NULL,
    idMaterial INT NULL,
    Descripcion NVARCHAR(400) NULL,
    Precio FLOAT NULL,
    Descuento NVARCHAR(20) NULL,
    idCntFacturable INT NULL,
    DescGenerico BIT NULL,
    DescProveedor BIT NULL,
    DescVenta BIT NULL,
    idProveedor INT NULL,
    Opcion NVARCHAR(20) NULL,
    PrecioOpcion FLOAT NULL,
    IncrementoOpcion FLOAT NULL,
    Fecha DATETIME NULL,
    DescuentoProveedor NVARCHAR(20) NULL,
    idPryGestion INT NULL
)
GO
-- The prices of one material that the update changes: its sale price (PV), its price list lines (TV) and its client
-- prices (PE), each with the price after adding @valor per cent or euros.
CREATE PROCEDURE PEA_EA_ActualizacionPVBTarPVEC_T_General @idMaterial INT, @valor FLOAT AS
SELECT CAST(0 AS BIT) AS Seleccion, 'PV' AS Tipo, idMatAnexo AS IDTabla, 'Precio de venta' AS Origen, PrecioVenta AS Precio,
    ROUND(PrecioVenta * (1 + @valor / 100), 2) AS PrecioConPorcentaje, PrecioVenta + @valor AS PrecioConEuros
FROM MatAnexo WHERE idMaterial = @idMaterial
UNION ALL
SELECT CAST(0 AS BIT), 'TV', TarLineas.idTarLineas, 'Tarifa ' + Tarifa.Nombre, TarLineas.Precio,
    ROUND(TarLineas.Precio * (1 + @valor / 100), 2), TarLineas.Precio + @valor
FROM TarLineas INNER JOIN Tarifa ON TarLineas.idTarifa = Tarifa.idTarifa WHERE TarLineas.idMaterial = @idMaterial
UNION ALL
SELECT CAST(0 AS BIT), 'PE', RlMatCli.idRlMatCli, 'Cliente ' + Cliente.Nombre, RlMatCli.Precio,
    ROUND(RlMatCli.Precio * (1 + @valor / 100), 2), RlMatCli.Precio + @valor
FROM RlMatCli INNER JOIN Cliente ON RlMatCli.idCliente = Cliente.idCliente WHERE RlMatCli.idMaterial = @idMaterial
GO
CREATE TABLE TarClientes (
    idTarClientes INT NOT NULL PRIMARY KEY,
    idTarifa INT NULL,
    idCliente INT NULL,
    NombreCliente NVARCHAR(200) NULL,
    Orden INT NULL
)
GO
CREATE TABLE TarPryGestion (
    idTarPryGestion INT NOT NULL PRIMARY KEY,
    idTarifa INT NULL,
    idPryGestion INT NULL
)
GO
-- The price lists to choose from (@caso TARIFA) and, of price list @idTarifa, its material lines, clients or works
-- and projects, as the price list management (PREEATarifas) shows them.
CREATE PROCEDURE PEA_EA_Tarifas_T_General @idTarifa INT, @caso NVARCHAR(20) AS
IF UPPER(@caso) = 'TARIFA'
    SELECT idTarifa, Nombre, FechaRealizacion FROM Tarifa ORDER BY idTarifa
ELSE IF UPPER(@caso) = 'CLIENTES'
    SELECT TarClientes.idTarClientes, TarClientes.idCliente, Cliente.Nombre, Cliente.RazonSocial
    FROM TarClientes INNER JOIN Cliente ON TarClientes.idCliente = Cliente.idCliente WHERE TarClientes.idTarifa = @idTarifa ORDER BY Cliente.Nombre
ELSE IF UPPER(@caso) = 'OBRAPRY'
    SELECT TarPryGestion.idTarPryGestion, TarPryGestion.idPryGestion, PryGestion.NumOficial, PryGestion.Nombre, PryGestion.idCliente
    FROM TarPryGestion INNER JOIN PryGestion ON TarPryGestion.idPryGestion = PryGestion.idPryGestion WHERE TarPryGestion.idTarifa = @idTarifa
ELSE
    SELECT TarLineas.idTarLineas, TarLineas.idMaterial, TarLineas.Descripcion, TarLineas.Precio, TarLineas.Descuento, TarLineas.Opcion,
        TarLineas.PrecioOpcion, TarLineas.IncrementoOpcion, TarLineas.Fecha
    FROM TarLineas WHERE TarLineas.idTarifa = @idTarifa ORDER BY TarLineas.idTarLineas
GO
-- What the price list management's dialogs offer: the active sale materials not yet in price list @idTarifa
-- (frmMateriales) and the works and projects that no price list holds (frmObrasPry).
CREATE PROCEDURE TarifaSeleccionMaterial @idTarifa INT AS
SELECT CAST(0 AS BIT) AS Seleccion, Material.idMaterial AS [Cod. Material], Material.Descripcion AS Nombre, MatAnexo.PrecioVenta
FROM Material LEFT OUTER JOIN MatAnexo ON Material.idMaterial = MatAnexo.idMaterial
WHERE Material.Venta = 1 AND Material.idTipEstadoMaterial = 1
    AND Material.idMaterial NOT IN (SELECT idMaterial FROM TarLineas WHERE idTarifa = @idTarifa AND idMaterial IS NOT NULL)
ORDER BY Material.Descripcion
GO
CREATE PROCEDURE TarifaSeleccionObraPry AS
SELECT CAST(0 AS BIT) AS Seleccion, PryGestion.idPryGestion, PryGestion.NumOficial, PryGestion.Nombre, Cliente.Nombre AS Cliente
FROM PryGestion LEFT OUTER JOIN Cliente ON PryGestion.idCliente = Cliente.idCliente
WHERE PryGestion.idPryGestion NOT IN (SELECT idPryGestion FROM TarPryGestion)
ORDER BY PryGestion.idPryGestion
GO
-- PBuscar_Material: the articles to choose from.
INSERT INTO Tarifa (idTarifa, Nombre, Activa, Observaciones, FechaRealizacion) VALUES (6000, 'General', 1, '', '01/12/2026')
GO
INSERT INTO Tarifa (idTarifa, Nombre, Activa, Observaciones, FechaRealizacion) VALUES (6001, 'Obras', 1, '', '01/12/2026')
GO
INSERT INTO TarLineas (idTarLineas, idTarifa, idMaterial, Descripcion, Precio, Descuento, Opcion, PrecioOpcion, IncrementoOpcion, Fecha) VALUES (6000, 6000, 1, 'Tuerca M8', 0.48, '0', 'RBTNVENTA', 0.5, 0, '01/12/2026')
GO
INSERT INTO TarLineas (idTarLineas, idTarifa, idMaterial, Descripcion, Precio, Descuento, Opcion, PrecioOpcion, IncrementoOpcion, Fecha) VALUES (6001, 6001, 1, 'Tuerca M8', 0.4, '0', 'RBTNCOMPRA', 0.2, 100, '01/12/2026')
GO
INSERT INTO TarLineas (idTarLineas, idTarifa, idMaterial, Descripcion, Precio, Descuento, Opcion, PrecioOpcion, IncrementoOpcion, Fecha) VALUES (6002, 6000, 3, 'Llave inglesa', 11.5, '0', 'RBTNVENTA', 12, 0, '01/12/2026')
GO
INSERT INTO TarClientes (idTarClientes, idTarifa, idCliente, NombreCliente, Orden) VALUES (6000, 6000, 1, 'Construcciones Lema', 0)
GO
INSERT INTO TarPryGestion (idTarPryGestion, idPryGestion, idTarifa) VALUES (6000, 1, 6000)
GO
-- The price lists' list (EvdeLia.Tarifa_T_General) and its record form (Tarifa_F_General): lines, clients, works and
-- projects of price list @Tarifa, whole rows with the supplier's and the project's names (its boxes are bound by
-- column number); the searches of its lines (materials or billable concepts not yet in it).
CREATE PROCEDURE Tarifa_T_General_Todos AS
SELECT idTarifa, Nombre, Activa, FechaRealizacion, Observaciones FROM Tarifa ORDER BY idTarifa
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (6000, 1, 'Tarifa_T_General', 'Todos', 1)
GO
CREATE PROCEDURE PTarifa_F_General @Tarifa INT, @caso NVARCHAR(50) AS
IF @caso = 'tarlineas'
    SELECT TarLineas.*, Proveedor.RazonSocial FROM TarLineas LEFT OUTER JOIN Proveedor ON TarLineas.idProveedor = Proveedor.idProveedor
    WHERE TarLineas.idTarifa = @Tarifa ORDER BY TarLineas.idTarLineas
ELSE IF @caso = 'tarclientes'
    SELECT * FROM TarClientes WHERE idTarifa = @Tarifa ORDER BY Orden
ELSE IF @caso = 'tarprygestion'
    SELECT TarPryGestion.*, PryGestion.NumOficial, PryGestion.Nombre FROM TarPryGestion LEFT OUTER JOIN PryGestion ON TarPryGestion.idPryGestion = PryGestion.idPryGestion
    WHERE TarPryGestion.idTarifa = @Tarifa
GO
CREATE PROCEDURE PBuscar_TarLineasMaterial @idTarifa INT = 0, @caso NVARCHAR(50) = '' AS
SELECT Material.idMaterial, Material.Referencia, Material.Descripcion FROM Material
WHERE Material.idMaterial NOT IN (SELECT idMaterial FROM TarLineas WHERE idTarifa = @idTarifa AND idMaterial IS NOT NULL)
ORDER BY Material.Descripcion
GO
CREATE PROCEDURE PBuscar_TarLineasCntFacturable @idTarifa INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idCntFacturable, Descripcion, Precio FROM CntFacturable
WHERE idCntFacturable NOT IN (SELECT idCntFacturable FROM TarLineas WHERE idTarifa = @idTarifa AND idCntFacturable IS NOT NULL)
ORDER BY Descripcion
GO
-- The price list lines that the generation of price lists (EvdeLia.EA_Tarifa_T_General) shows (@opcion TARIFA: all of
-- them; the other options filter by the supplier, warehouse, material, type, family and subfamily given): each with
-- its price list, the code of its material or billable concept (Cod, Tipo) and the new values to type in.
CREATE PROCEDURE PEA_EA_Tarifa_T_General @idProveedor INT, @idAlmacen INT, @idMaterial INT, @idMtrTipo INT, @idMtrFamilia INT,
    @idSubFamilia INT, @opcion NVARCHAR(100) AS
SELECT CAST(0 AS BIT) AS Seleccion, Tarifa.idTarifa, Tarifa.Nombre, Tarifa.Activa, Tarifa.idTipFirmReal, Tarifa.idTipFirmRev, Tarifa.idTipFirmAprob,
    Tarifa.FechaRealizacion AS Fecha, TarLineas.idTarLineas, TarLineas.idTarifa AS idTarifa1, TarLineas.idMaterial, TarLineas.Descripcion,
    TarLineas.Precio, TarLineas.Descuento, TarLineas.idCntFacturable, TarLineas.DescGenerico, TarLineas.DescProveedor, TarLineas.DescVenta,
    TarLineas.idProveedor, TarLineas.Opcion, TarLineas.PrecioOpcion, TarLineas.IncrementoOpcion, TarLineas.Fecha AS Fecha1,
    CASE WHEN ISNULL(TarLineas.idMaterial, -1) > 0 THEN TarLineas.idMaterial ELSE TarLineas.idCntFacturable END AS Cod,
    TarLineas.Descripcion AS [Cambiar A], TarLineas.Precio AS [Precio Nuevo], TarLineas.Descuento AS [Descuento Nuevo],
    CASE WHEN ISNULL(TarLineas.idMaterial, -1) > 0 THEN 'MATERIAL' ELSE 'CNTFACTURABLE' END AS Tipo
FROM TarLineas INNER JOIN Tarifa ON TarLineas.idTarifa = Tarifa.idTarifa
    LEFT OUTER JOIN MatAnexo ON TarLineas.idMaterial = MatAnexo.idMaterial
WHERE Tarifa.Activa = 1 AND (@idProveedor = 0 OR TarLineas.idProveedor = @idProveedor)
    AND (@idAlmacen = 0 OR TarLineas.idMaterial IN (SELECT idMaterial FROM MatAlmacen WHERE idAlmacen = @idAlmacen))
    AND (@idMaterial = 0 OR TarLineas.idMaterial = @idMaterial) AND (@idMtrTipo = 0 OR MatAnexo.idMtrTipo = @idMtrTipo)
    AND (@idMtrFamilia = 0 OR MatAnexo.idMtrFamilia = @idMtrFamilia) AND (@idSubFamilia = 0 OR MatAnexo.idSubFamilia = @idSubFamilia)
ORDER BY Tarifa.idTarifa, TarLineas.idTarLineas
GO
