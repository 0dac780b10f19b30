-- Articles (050): the lookups and related tables of the article record form (PREMaterial.Material_F_General), material
-- types with their families and subfamilies (PREMtrTipo), characteristics, variants, kits, batches, labels, colours and
-- serial numbers; the lists' saved queries, P<form> procedures, searches and prints. Columns in the order the forms
-- bind them (txt<table>_N: N = column of the P<form> result).
CREATE TABLE TipEstadoMaterial (
    idTipEstadoMaterial INT NOT NULL PRIMARY KEY,
    desTipEstadoMaterial NVARCHAR(50) NULL,
    Activo BIT NULL
)
GO
CREATE TABLE MtrFamilia (
    idMtrFamilia INT NOT NULL PRIMARY KEY,
    idMtrTipo INT NULL,
    Nombre NVARCHAR(100) NULL
)
GO
CREATE TABLE SubFamilia (
    idSubFamilia INT NOT NULL PRIMARY KEY,
    idMtrFamilia INT NULL,
    Nombre NVARCHAR(100) NULL
)
GO
CREATE TABLE MatAlternativo (
    idMatAlternativo INT NOT NULL PRIMARY KEY,
    idMaterial INT NULL,
    idMaterialSimilar INT NULL,
    MaterialAlternativo NVARCHAR(100) NULL,
    Observaciones NVARCHAR(400) NULL
)
GO
CREATE TABLE MatIdioma (
    idMatIdioma INT NOT NULL PRIMARY KEY,
    idMaterial INT NULL,
    idTipIdioma INT NULL,
    NombreMaterial NVARCHAR(100) NULL
)
GO
CREATE TABLE MatEspecificacion (
    idMatEspecificacion INT NOT NULL PRIMARY KEY,
    idMaterial INT NULL,
    Orden INT NULL,
    Descripcion NVARCHAR(400) NULL
)
GO
CREATE TABLE TipUniMedInt (
    idTipUniMedInt INT NOT NULL PRIMARY KEY,
    desTipUniMedInt NVARCHAR(50) NULL
)
GO
CREATE TABLE MatEstructura (
    idMatEstructura INT NOT NULL PRIMARY KEY,
    idMaterial INT NULL,
    idKitVenta INT NULL,
    idTipUniMedInt INT NULL,
    NombreKitVenta NVARCHAR(100) NULL,
    Cantidad FLOAT NULL
)
GO
CREATE TABLE TipComposicion (
    idTipComposicion INT NOT NULL PRIMARY KEY,
    desTipComposicion NVARCHAR(100) NULL,
    Lavar30 BIT NULL,
    NoLejia BIT NULL,
    NoLavarSeco BIT NULL,
    NoPlanchar BIT NULL,
    PlancharCalorSuave BIT NULL,
    NoSecadora BIT NULL
)
GO
CREATE TABLE TipTejido (
    idTipTejido INT NOT NULL PRIMARY KEY,
    desTipTejido NVARCHAR(100) NULL,
    idTipComposicion INT NULL
)
GO
CREATE TABLE RlTejCom (
    idRlTejCom INT NOT NULL PRIMARY KEY,
    idTipTejido INT NULL,
    idTipComposicion INT NULL
)
GO
CREATE TABLE MatTalCol (
    idMatTalCol INT NOT NULL PRIMARY KEY,
    idMaterial INT NULL,
    idMtrTalla INT NULL,
    idTipColor INT NULL,
    idTipComposicion INT NULL,
    idTipTejido INT NULL,
    Modelo NVARCHAR(50) NULL,
    Orden NVARCHAR(20) NULL,
    idMtrGrupoTalla INT NULL
)
GO
CREATE TABLE MatPartida (
    idMatPartida INT NOT NULL PRIMARY KEY,
    idMaterial INT NULL,
    NumPartida NVARCHAR(50) NULL,
    Fecha NVARCHAR(20) NULL,
    idProveedor INT NULL,
    idTipComposicion INT NULL,
    Modelo NVARCHAR(50) NULL,
    Cantidad FLOAT NULL,
    idMtrTipo INT NULL,
    idTipTejido INT NULL
)
GO
CREATE TABLE MatCodRelacional (
    idMatCodRelacional INT NOT NULL PRIMARY KEY,
    idMaterial INT NULL,
    CodRelacional NVARCHAR(50) NULL
)
GO
CREATE TABLE MatEtiquetas (
    idMatEtiquetas INT NOT NULL PRIMARY KEY,
    idMaterial INT NULL,
    CodigoBarra NVARCHAR(50) NULL,
    PVP FLOAT NULL
)
GO
CREATE TABLE CaracteristicaMaterial (
    idCaracteristicaMaterial INT NOT NULL PRIMARY KEY,
    idMtrTipo INT NULL,
    Caracteristica NVARCHAR(100) NULL,
    NombreSubFamilia NVARCHAR(100) NULL,
    Orden INT NULL
)
GO
CREATE TABLE CarValor (
    idCarValor INT NOT NULL PRIMARY KEY,
    idCaracteristicaMaterial INT NULL,
    Descripción NVARCHAR(100) NULL,
    Valor NVARCHAR(100) NULL
)
GO
-- P<form>: the rows of each related table (@caso) of the article.
CREATE PROCEDURE PMaterial_F_General @Material INT, @caso NVARCHAR(50) AS
IF @caso = 'matanexo'
    SELECT MatAnexo.idMatAnexo, MatAnexo.idMaterial, MatAnexo.idMtrTipo, MatAnexo.idMtrFamilia, MatAnexo.StockActual,
        MatAnexo.PesoBruto, MatAnexo.PesoNeto, MatAnexo.PrecioVenta, MatAnexo.idTipIva, MatAnexo.CuentaContableVenta,
        MatAnexo.PrecMedComp, MatAnexo.idProveedor, MatAnexo.PrecUltComp, MatAnexo.FechaUltComp, MatAnexo.CuentaContableComp,
        MatAnexo.idSubFamilia, MatAnexo.Observaciones, MatAnexo.PrecioVentaIva, MatAnexo.PrecioCoste,
        CAST(ISNULL(MatAnexo.GenerarCaracteristicas, 0) AS BIT) AS GenerarCaracteristicas, CAST(ISNULL(MatAnexo.Iva, 0) AS BIT) AS Iva,
        CAST(ISNULL(MatAnexo.EnAlmacen, 0) AS BIT) AS EnAlmacen, Proveedor.RazonSocial, MtrTipo.Tipo,
        MtrFamilia.Nombre AS Familia, SubFamilia.Nombre AS NombreSubFamilia, TipIva.DesTipIva
    FROM MatAnexo LEFT OUTER JOIN Proveedor ON MatAnexo.idProveedor = Proveedor.idProveedor
        LEFT OUTER JOIN TipIva ON MatAnexo.idTipIva = TipIva.idTipIva
        LEFT OUTER JOIN MtrTipo ON MatAnexo.idMtrTipo = MtrTipo.idMtrTipo
        LEFT OUTER JOIN MtrFamilia ON MatAnexo.idMtrFamilia = MtrFamilia.idMtrFamilia
        LEFT OUTER JOIN SubFamilia ON MatAnexo.idSubFamilia = SubFamilia.idSubFamilia
    WHERE MatAnexo.idMaterial = @Material
IF @caso = 'rlmatpro'
    SELECT RlMatPro.idRlMatPro, RlMatPro.idMaterial, RlMatPro.idProveedor, RlMatPro.Precio, RlMatPro.Observaciones,
        RlMatPro.ReferenciaProveedor, RlMatPro.Descuento, Proveedor.RazonSocial
    FROM RlMatPro LEFT OUTER JOIN Proveedor ON RlMatPro.idProveedor = Proveedor.idProveedor
    WHERE RlMatPro.idMaterial = @Material ORDER BY RlMatPro.idRlMatPro
IF @caso = 'matalmacen'
    SELECT MatAlmacen.idMatAlmacen, MatAlmacen.idMaterial, MatAlmacen.idAlmacen, MatAlmacen.StockSeguridad, MatAlmacen.LoteMin,
        CAST(ISNULL(MatAlmacen.Predeterminado, 0) AS BIT) AS Predeterminado, CAST(ISNULL(MatAlmacen.Inventariado, 0) AS BIT) AS Inventariado,
        CAST(ISNULL(MatAlmacen.GestionNumSerie, 0) AS BIT) AS GestionNumSerie, CAST(ISNULL(MatAlmacen.StockNegativo, 0) AS BIT) AS StockNegativo,
        CAST(ISNULL(MatAlmacen.GestionPtoPedido, 0) AS BIT) AS GestionPtoPedido, MatAlmacen.Stock, Almacen.NomAlmacen, Almacen.Descripcion
    FROM MatAlmacen LEFT OUTER JOIN Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen
    WHERE MatAlmacen.idMaterial = @Material ORDER BY MatAlmacen.idMatAlmacen
IF @caso = 'rlmatcli'
    SELECT RlMatCli.idRlMatCli, RlMatCli.idMaterial, RlMatCli.idCliente, RlMatCli.Observaciones, RlMatCli.Referencia,
        RlMatCli.Descuento, RlMatCli.Precio, RlMatCli.NumContrato, RlMatCli.FechaActualizacion, RlMatCli.idProveedor,
        RlMatCli.Opcion, RlMatCli.PrecioOpcion, RlMatCli.IncrementoOpcion, RlMatCli.DescuentoProveedor, Cliente.RazonSocial,
        Proveedor.RazonSocial AS Proveedor
    FROM RlMatCli LEFT OUTER JOIN Cliente ON RlMatCli.idCliente = Cliente.idCliente
        LEFT OUTER JOIN Proveedor ON RlMatCli.idProveedor = Proveedor.idProveedor
    WHERE RlMatCli.idMaterial = @Material ORDER BY RlMatCli.idRlMatCli
IF @caso = 'matalternativo'
    SELECT idMatAlternativo, idMaterial, idMaterialSimilar, MaterialAlternativo, Observaciones
    FROM MatAlternativo WHERE idMaterial = @Material ORDER BY idMatAlternativo
IF @caso = 'matidioma'
    SELECT MatIdioma.idMatIdioma, MatIdioma.idMaterial, MatIdioma.idTipIdioma, MatIdioma.NombreMaterial, TipIdioma.desTipIdioma
    FROM MatIdioma LEFT OUTER JOIN TipIdioma ON MatIdioma.idTipIdioma = TipIdioma.idTipIdioma
    WHERE MatIdioma.idMaterial = @Material ORDER BY MatIdioma.idMatIdioma
IF @caso = 'matespecificacion'
    SELECT idMatEspecificacion, idMaterial, Orden, Descripcion
    FROM MatEspecificacion WHERE idMaterial = @Material ORDER BY Orden
IF @caso = 'matcaracteristicas'
    SELECT CaracteristicaMaterial.idCaracteristicaMaterial, CaracteristicaMaterial.Caracteristica, CaracteristicaMaterial.Orden,
        MtrFamilia.idMtrFamilia, MtrFamilia.Nombre, CarValor.idCarValor, CarValor.Valor, CarValor.Descripción
    FROM CaracteristicaMaterial INNER JOIN MatAnexo ON CaracteristicaMaterial.idMtrTipo = MatAnexo.idMtrTipo
        LEFT OUTER JOIN MtrFamilia ON MatAnexo.idMtrFamilia = MtrFamilia.idMtrFamilia
        LEFT OUTER JOIN CarValor ON CarValor.idCaracteristicaMaterial = CaracteristicaMaterial.idCaracteristicaMaterial
    WHERE MatAnexo.idMaterial = @Material ORDER BY CaracteristicaMaterial.Orden
IF @caso = 'matestructura'
    SELECT MatEstructura.idMatEstructura, MatEstructura.idMaterial, MatEstructura.idKitVenta, MatEstructura.idTipUniMedInt,
        MatEstructura.NombreKitVenta, MatEstructura.Cantidad, TipUniMedInt.desTipUniMedInt
    FROM MatEstructura LEFT OUTER JOIN TipUniMedInt ON MatEstructura.idTipUniMedInt = TipUniMedInt.idTipUniMedInt
    WHERE MatEstructura.idMaterial = @Material ORDER BY MatEstructura.idMatEstructura
IF @caso = 'mattalcol'
    SELECT MatTalCol.idMatTalCol, MatTalCol.idMaterial, MatTalCol.idMtrTalla, MatTalCol.idTipColor, MatTalCol.idTipComposicion,
        MatTalCol.idTipTejido, MatTalCol.Modelo, MatTalCol.Orden, MatTalCol.idMtrGrupoTalla, MtrGrupoTalla.Nombre AS Grupo,
        MtrTalla.Nombre AS Talla, MtrTalla.Abreviatura, TipColor.desTipColor, TipComposicion.desTipComposicion, TipTejido.desTipTejido
    FROM MatTalCol LEFT OUTER JOIN MtrTalla ON MatTalCol.idMtrTalla = MtrTalla.idMtrTalla
        LEFT OUTER JOIN MtrGrupoTalla ON MatTalCol.idMtrGrupoTalla = MtrGrupoTalla.idMtrGrupoTalla
        LEFT OUTER JOIN TipColor ON MatTalCol.idTipColor = TipColor.idTipColor
        LEFT OUTER JOIN TipComposicion ON MatTalCol.idTipComposicion = TipComposicion.idTipComposicion
        LEFT OUTER JOIN TipTejido ON MatTalCol.idTipTejido = TipTejido.idTipTejido
    WHERE MatTalCol.idMaterial = @Material ORDER BY MatTalCol.Orden, MatTalCol.idMatTalCol
IF @caso = 'matpartida'
    SELECT MatPartida.idMatPartida, MatPartida.idMaterial, MatPartida.NumPartida, MatPartida.Fecha, MatPartida.idProveedor,
        MatPartida.idTipTejido, MatPartida.idTipComposicion, MatPartida.Modelo, MatPartida.Cantidad, MatPartida.idMtrTipo,
        MtrTipo.Tipo, Proveedor.RazonSocial, TipTejido.desTipTejido
    FROM MatPartida LEFT OUTER JOIN MtrTipo ON MatPartida.idMtrTipo = MtrTipo.idMtrTipo
        LEFT OUTER JOIN TipTejido ON MatPartida.idTipTejido = TipTejido.idTipTejido
        LEFT OUTER JOIN Proveedor ON MatPartida.idProveedor = Proveedor.idProveedor
    WHERE MatPartida.idMaterial = @Material ORDER BY MatPartida.idMatPartida
IF @caso = 'matcodrelacional'
    SELECT idMatCodRelacional, idMaterial, CodRelacional FROM MatCodRelacional WHERE idMaterial = @Material
IF @caso = 'matetiquetas'
    SELECT idMatEtiquetas, idMaterial, CodigoBarra, PVP FROM MatEtiquetas WHERE idMaterial = @Material
IF @caso = 'rlmatudmedida'
    SELECT RlMatUdMedida.idRlMatUdMedida, RlMatUdMedida.idMaterial, RlMatUdMedida.idTipUnidadMedida,
        CAST(ISNULL(RlMatUdMedida.Compra, 0) AS BIT) AS Compra, CAST(ISNULL(RlMatUdMedida.Interna, 0) AS BIT) AS Interna,
        CAST(ISNULL(RlMatUdMedida.Venta, 0) AS BIT) AS Venta, TipUnidadMedida.desTipUnidadMedida
    FROM RlMatUdMedida LEFT OUTER JOIN TipUnidadMedida ON RlMatUdMedida.idTipUnidadMedida = TipUnidadMedida.idTipUnidadMedida
    WHERE RlMatUdMedida.idMaterial = @Material ORDER BY RlMatUdMedida.idRlMatUdMedida
IF @caso = 'matudmedidaab'
    SELECT idMatUdMedidaAB, idMaterial, idTipUniMedA, UnidadA, idTipUniMedB, UnidadB, Factor
    FROM MatUdMedidaAB WHERE idMaterial = @Material ORDER BY idMatUdMedidaAB
GO
-- The material type's families (PREMtrTipo.MtrTipo_F_General).
CREATE PROCEDURE PMtrTipo_F_General @MtrTipo INT, @caso NVARCHAR(50) AS
IF @caso = 'mtrfamilia'
    SELECT idMtrFamilia, idMtrTipo, Nombre FROM MtrFamilia WHERE idMtrTipo = @MtrTipo ORDER BY idMtrFamilia
GO
-- The characteristic's values (EvdeLia.CaracteristicaMaterial_F_General).
CREATE PROCEDURE PCaracteristicaMaterial_F_General @CaracteristicaMaterial INT, @caso NVARCHAR(50) AS
IF @caso = 'carvalor'
    SELECT idCarValor, idCaracteristicaMaterial, Descripción, Valor FROM CarValor
    WHERE idCaracteristicaMaterial = @CaracteristicaMaterial ORDER BY idCarValor
GO
-- <list>_<query>: the saved queries (Consulta) the lists load.
CREATE PROCEDURE Material_T_General_Todos AS
SELECT Material.idMaterial, Material.Referencia, Material.Descripcion, Material.CodigoBarra, MtrTipo.Tipo,
    MatAnexo.PrecioVenta, MatAnexo.StockActual, TipEstadoMaterial.desTipEstadoMaterial
FROM Material LEFT OUTER JOIN MatAnexo ON Material.idMaterial = MatAnexo.idMaterial
    LEFT OUTER JOIN MtrTipo ON MatAnexo.idMtrTipo = MtrTipo.idMtrTipo
    LEFT OUTER JOIN TipEstadoMaterial ON Material.idTipEstadoMaterial = TipEstadoMaterial.idTipEstadoMaterial
ORDER BY Material.idMaterial
GO
CREATE PROCEDURE MtrTipo_T_General_Todos AS
SELECT idMtrTipo, Tipo, Venta, Compra, KitVenta, GestionStock, SubProducto FROM MtrTipo ORDER BY idMtrTipo
GO
CREATE PROCEDURE CaracteristicaMaterial_T_General_Todos AS
SELECT CaracteristicaMaterial.idCaracteristicaMaterial, CaracteristicaMaterial.Caracteristica, MtrTipo.Tipo,
    CaracteristicaMaterial.NombreSubFamilia, CaracteristicaMaterial.Orden
FROM CaracteristicaMaterial LEFT OUTER JOIN MtrTipo ON CaracteristicaMaterial.idMtrTipo = MtrTipo.idMtrTipo
ORDER BY CaracteristicaMaterial.idCaracteristicaMaterial
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (5000, 1, 'Material_T_General', 'Todos', 1)
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (5001, 1, 'MtrTipo_T_General', 'Todos', 1)
GO
INSERT INTO Consulta (idConsulta, idUsuario, NombreForm, NombreConsulta, Predefinida) VALUES (5002, 1, 'CaracteristicaMaterial_T_General', 'Todos', 1)
GO
-- PBuscar_<entity>: the rows the article form's searches offer (@opcional = the article).
CREATE PROCEDURE PBuscar_mtrtipo @opcional NVARCHAR(50) = '', @caso NVARCHAR(50) = '' AS
SELECT idMtrTipo, Tipo FROM MtrTipo ORDER BY Tipo
GO
CREATE PROCEDURE PBuscar_mtrfamilia @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idMtrFamilia, Nombre FROM MtrFamilia WHERE idMtrTipo = @opcional ORDER BY Nombre
GO
CREATE PROCEDURE PBuscar_subfamilia @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idSubFamilia, Nombre FROM SubFamilia WHERE idMtrFamilia = @opcional ORDER BY Nombre
GO
CREATE PROCEDURE PBuscar_almmat @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idAlmacen, NomAlmacen, Descripcion FROM Almacen WHERE Activo = 1 ORDER BY NomAlmacen
GO
CREATE PROCEDURE PBuscar_promat @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idProveedor, RazonSocial FROM Proveedor ORDER BY RazonSocial
GO
-- The record form's boxes read the id at position 0 and the name at position 2 (CbBuscarPosicion).
CREATE PROCEDURE PBuscar_proveedortaller @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idProveedor, Nombre, RazonSocial FROM Proveedor ORDER BY RazonSocial
GO
-- The suppliers of material @opcional; the forms that ask for @caso MATERIAL (a customer's prices, a price list's
-- lines) read them behind the relation's own id.
CREATE PROCEDURE PBuscar_RLMatPro @opcional INT = 0, @caso NVARCHAR(50) = '' AS
IF @caso = 'MATERIAL'
    SELECT RlMatPro.idRlMatPro, Proveedor.idProveedor, Proveedor.RazonSocial, RlMatPro.Precio, RlMatPro.Descuento
    FROM RlMatPro INNER JOIN Proveedor ON RlMatPro.idProveedor = Proveedor.idProveedor
    WHERE RlMatPro.idMaterial = @opcional ORDER BY Proveedor.RazonSocial
ELSE
SELECT Proveedor.idProveedor, Proveedor.RazonSocial, RlMatPro.Precio, RlMatPro.Descuento
FROM RlMatPro INNER JOIN Proveedor ON RlMatPro.idProveedor = Proveedor.idProveedor
WHERE RlMatPro.idMaterial = @opcional ORDER BY Proveedor.RazonSocial
GO
CREATE PROCEDURE PBuscar_climat @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idCliente, RazonSocial FROM Cliente ORDER BY RazonSocial
GO
CREATE PROCEDURE PBuscar_matalternativo @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idMaterial, Descripcion FROM Material WHERE idMaterial <> @opcional ORDER BY Descripcion
GO
CREATE PROCEDURE PBuscar_matkitventa @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT idMaterial, Referencia, Descripcion FROM Material WHERE idMaterial <> @opcional ORDER BY Descripcion
GO
-- PETIQUETAS_RPT: the article's barcode labels, from position @inicio to @fin of the sheet.
CREATE PROCEDURE PETIQUETAS_RPT @idMaterial INT, @inicio INT, @fin INT AS
SELECT Material.idMaterial, Material.Descripcion, Material.CodigoBarra, Material.Referencia, MatAnexo.PrecioVentaIva,
    @inicio AS PosInicio, @fin AS PosFin
FROM Material LEFT OUTER JOIN MatAnexo ON Material.idMaterial = MatAnexo.idMaterial
WHERE Material.idMaterial = @idMaterial
GO
INSERT INTO TipEstadoMaterial (idTipEstadoMaterial, desTipEstadoMaterial, Activo) VALUES (0, '', 0)
GO
INSERT INTO TipEstadoMaterial (idTipEstadoMaterial, desTipEstadoMaterial, Activo) VALUES (1, 'Activo', 1)
GO
INSERT INTO TipEstadoMaterial (idTipEstadoMaterial, desTipEstadoMaterial, Activo) VALUES (3, 'De baja', 0)
GO
INSERT INTO MtrFamilia (idMtrFamilia, idMtrTipo, Nombre) VALUES (1, 1, 'Metrica')
GO
INSERT INTO MtrFamilia (idMtrFamilia, idMtrTipo, Nombre) VALUES (2, 2, 'Manual')
GO
INSERT INTO SubFamilia (idSubFamilia, idMtrFamilia, Nombre) VALUES (1, 1, 'Acero')
GO
INSERT INTO SubFamilia (idSubFamilia, idMtrFamilia, Nombre) VALUES (2, 1, 'Inoxidable')
GO
INSERT INTO SubFamilia (idSubFamilia, idMtrFamilia, Nombre) VALUES (3, 2, 'Ajustable')
GO
INSERT INTO TipUniMedInt (idTipUniMedInt, desTipUniMedInt) VALUES (0, '')
GO
INSERT INTO TipUniMedInt (idTipUniMedInt, desTipUniMedInt) VALUES (1, 'Unidad')
GO
INSERT INTO TipComposicion (idTipComposicion, desTipComposicion, Lavar30, NoLejia, NoLavarSeco, NoPlanchar, PlancharCalorSuave, NoSecadora) VALUES (0, '', 0, 0, 0, 0, 0, 0)
GO
INSERT INTO TipComposicion (idTipComposicion, desTipComposicion, Lavar30, NoLejia, NoLavarSeco, NoPlanchar, PlancharCalorSuave, NoSecadora) VALUES (1, '100% Algodon', 1, 1, 0, 0, 1, 1)
GO
INSERT INTO TipComposicion (idTipComposicion, desTipComposicion, Lavar30, NoLejia, NoLavarSeco, NoPlanchar, PlancharCalorSuave, NoSecadora) VALUES (2, '50% Lana 50% Poliester', 1, 1, 1, 0, 1, 1)
GO
INSERT INTO TipTejido (idTipTejido, desTipTejido, idTipComposicion) VALUES (0, '', 0)
GO
INSERT INTO TipTejido (idTipTejido, desTipTejido, idTipComposicion) VALUES (1, 'Punto', 1)
GO
INSERT INTO TipTejido (idTipTejido, desTipTejido, idTipComposicion) VALUES (2, 'Sarga', 2)
GO
INSERT INTO RlTejCom (idRlTejCom, idTipTejido, idTipComposicion) VALUES (1, 1, 1)
GO
INSERT INTO MtrGrupoTalla (idMtrGrupoTalla, Nombre) VALUES (1, 'Metricas')
GO
INSERT INTO MtrTalla (idMtrTalla, idMtrGrupoTalla, Nombre, Abreviatura, Orden) VALUES (1, 1, 'M6', 'M6', 1)
GO
INSERT INTO MtrTalla (idMtrTalla, idMtrGrupoTalla, Nombre, Abreviatura, Orden) VALUES (2, 1, 'M8', 'M8', 2)
GO
INSERT INTO RlMatPro (idRlMatPro, idMaterial, idProveedor, Precio, ReferenciaProveedor, Descuento) VALUES (5000, 1, 1, 0.2, 'SN-TU8', 0)
GO
INSERT INTO RlMatPro (idRlMatPro, idMaterial, idProveedor, Precio, ReferenciaProveedor, Descuento) VALUES (5001, 3, 2, 7, 'FS-LL1', 5)
GO
INSERT INTO MatIdioma (idMatIdioma, idMaterial, idTipIdioma, NombreMaterial) VALUES (5000, 1, 1, 'Tuerca M8')
GO
INSERT INTO MatIdioma (idMatIdioma, idMaterial, idTipIdioma, NombreMaterial) VALUES (5001, 1, 2, 'M8 nut')
GO
INSERT INTO CaracteristicaMaterial (idCaracteristicaMaterial, idMtrTipo, Caracteristica, NombreSubFamilia, Orden) VALUES (5000, 1, 'Diametro', 'Metrica', 1)
GO
INSERT INTO CaracteristicaMaterial (idCaracteristicaMaterial, idMtrTipo, Caracteristica, NombreSubFamilia, Orden) VALUES (5001, 1, 'Paso de rosca', 'Metrica', 2)
GO
INSERT INTO CarValor (idCarValor, idCaracteristicaMaterial, Descripción, Valor) VALUES (5000, 5000, 'Diametro', '8 mm')
GO
INSERT INTO CarValor (idCarValor, idCaracteristicaMaterial, Descripción, Valor) VALUES (5001, 5000, 'Diametro', '6 mm')
GO
-- The batches dialog (PREGenerarPartida.frmGenerarPartida): its procedure is named after the form; @caso MATPARTIDA
-- lists the articles added to the batch being made (no number nor date yet: Fecha holds the dialog's date text),
-- MATERIAL / PROVEEDORTALLER / MTRTIPO feed its searches, DATOS_MATERIAL the fabric, composition and model of an
-- article (its first size and colour).
CREATE PROCEDURE frmGenerarPartida @id INT, @caso NVARCHAR(50) AS
IF @caso = 'MATPARTIDA'
    SELECT MatPartida.idMatPartida AS IDMATPARTIDA, MatPartida.idMaterial AS IDMATERIAL, Material.Descripcion AS DESCRIPCION,
        MatPartida.idTipTejido, TipTejido.desTipTejido AS TEJIDO, MatPartida.idTipComposicion, TipComposicion.desTipComposicion AS COMPOSICION,
        MatPartida.Modelo AS MODELO
    FROM MatPartida LEFT OUTER JOIN Material ON MatPartida.idMaterial = Material.idMaterial
        LEFT OUTER JOIN TipComposicion ON MatPartida.idTipComposicion = TipComposicion.idTipComposicion
        LEFT OUTER JOIN TipTejido ON MatPartida.idTipTejido = TipTejido.idTipTejido
    WHERE ISNULL(MatPartida.NumPartida, '') = '' ORDER BY MatPartida.idMatPartida DESC
IF @caso = 'MATERIAL'
    SELECT idMaterial AS IDMATERIAL, Descripcion AS DESCRIPCION, Referencia FROM Material ORDER BY Descripcion
IF @caso = 'PROVEEDORTALLER'
    SELECT idProveedor AS IDPROVEEDOR, Nombre AS NOMBRE, RazonSocial FROM Proveedor ORDER BY Nombre
IF @caso = 'MTRTIPO'
    SELECT idMtrTipo AS IDMTRTIPO, Tipo AS TIPO FROM MtrTipo ORDER BY Tipo
IF @caso = 'DATOS_MATERIAL'
    SELECT TOP 1 ISNULL(MatTalCol.idTipTejido, 0) AS idTipTejido, ISNULL(MatTalCol.idTipComposicion, 0) AS idTipComposicion,
        ISNULL(MatTalCol.Modelo, '') AS Modelo
    FROM Material LEFT OUTER JOIN MatTalCol ON Material.idMaterial = MatTalCol.idMaterial
    WHERE Material.idMaterial = @id ORDER BY MatTalCol.idMatTalCol
GO
INSERT INTO MatTalCol (idMatTalCol, idMaterial, idMtrTalla, idTipColor, idTipComposicion, idTipTejido, Modelo, Orden, idMtrGrupoTalla) VALUES (1, 1, 2, 1, 1, 1, 'Hexagonal', 1, 1)
GO
INSERT INTO MatTalCol (idMatTalCol, idMaterial, idMtrTalla, idTipColor, idTipComposicion, idTipTejido, Modelo, Orden, idMtrGrupoTalla) VALUES (2, 2, 2, 2, 1, 1, 'Allen', 1, 1)
GO
INSERT INTO MatPartida (idMatPartida, idMaterial, NumPartida, Fecha, idProveedor, idTipTejido, idTipComposicion, Modelo, Cantidad, idMtrTipo) VALUES (1, 1, '100', '01/12/2026', 1, 1, 1, 'Hexagonal', 500, 1)
GO
INSERT INTO MatPartida (idMatPartida, idMaterial, NumPartida, Fecha, idProveedor, idTipTejido, idTipComposicion, Modelo, Cantidad, idMtrTipo) VALUES (2, 2, '101', '02/12/2026', 1, 1, 1, 'Allen', 300, 1)
GO
-- Batch labels (PREImprimirEtiquetas.EA_ImprimirEtiquetas_T_General): the articles in force that belong to a batch.
CREATE PROCEDURE PEA_EA_ImprimirEtiquetas_T_General AS
SELECT CAST(0 AS BIT) AS Seleccion, '' AS Cantidad, Material.*, MatPartida.*
FROM Material INNER JOIN MatPartida ON Material.idMaterial = MatPartida.idMaterial
WHERE Material.idTipEstadoMaterial = 1 ORDER BY MatPartida.NumPartida, Material.idMaterial
GO
-- Its action "Imprimir Etiquetas", run by the action base once per ticked row: the row's batch labels (Cantidad copies,
-- one when left empty) go to the labels printed.
CREATE TABLE HisEtiquetaPartida (
    idHisEtiquetaPartida INT NOT NULL PRIMARY KEY,
    idMatPartida INT NULL,
    idMaterial INT NULL,
    NumPartida NVARCHAR(50) NULL,
    Cantidad INT NULL,
    Fecha DATETIME NULL
)
GO
CREATE PROCEDURE PEA_EA_ImprimirEtiquetas_T_General_ImprimirEtiquetas @idMatPartida INT, @Cantidad NVARCHAR(20) = '' AS
INSERT INTO HisEtiquetaPartida (idHisEtiquetaPartida, idMatPartida, idMaterial, NumPartida, Cantidad, Fecha)
SELECT ISNULL((SELECT MAX(idHisEtiquetaPartida) FROM HisEtiquetaPartida), 0) + 1, idMatPartida, idMaterial, NumPartida,
    CAST(CASE WHEN ISNULL(@Cantidad, '') = '' THEN '1' ELSE @Cantidad END AS INT), GETDATE()
FROM MatPartida WHERE idMatPartida = @idMatPartida
GO
-- Care and composition labels (PREEAImprimirTirillas): the queue the screen prints from, its history, the article
-- search of the add dialog, the print's data (one call per copy) and its CfgInforme row.
CREATE TABLE TMPTirillas (
    idTMPTirillas INT NOT NULL PRIMARY KEY,
    idTipTejido INT NULL,
    idTipComposicion INT NULL,
    idMtrGrupoTalla INT NULL,
    idMtrTalla INT NULL,
    Modelo NVARCHAR(50) NULL,
    idPartida INT NULL,
    Cantidad INT NULL,
    idMaterial INT NULL,
    idMtrTipo INT NULL,
    idMtrFamilia INT NULL,
    Fecha DATETIME NULL,
    Hora NVARCHAR(50) NULL
)
GO
CREATE TABLE HisTirillas (
    idHisTirillas INT NOT NULL PRIMARY KEY,
    Fecha DATETIME NULL,
    Hora NVARCHAR(50) NULL,
    idTipTejido INT NULL,
    idTipComposicion INT NULL,
    idMtrGrupoTalla INT NULL,
    idMtrTalla INT NULL,
    Modelo NVARCHAR(50) NULL,
    idPartida INT NULL,
    Cantidad INT NULL,
    idMaterial INT NULL,
    idMtrTipo INT NULL,
    idMtrFamilia INT NULL
)
GO
CREATE PROCEDURE PEA_EA_ImprimirTirillas_T_General AS
SELECT CAST(0 AS BIT) AS Seleccion, TMPTirillas.idTMPTirillas, Material.Descripcion, TMPTirillas.Modelo, TipTejido.desTipTejido AS Tejido,
    TipComposicion.desTipComposicion AS Composicion, MtrGrupoTalla.Nombre AS Grupo, MtrTalla.Abreviatura AS Talla,
    MatPartida.NumPartida, TMPTirillas.Cantidad, TMPTirillas.Fecha, TMPTirillas.Hora
FROM TMPTirillas LEFT OUTER JOIN Material ON TMPTirillas.idMaterial = Material.idMaterial
    LEFT OUTER JOIN TipTejido ON TMPTirillas.idTipTejido = TipTejido.idTipTejido
    LEFT OUTER JOIN TipComposicion ON TMPTirillas.idTipComposicion = TipComposicion.idTipComposicion
    LEFT OUTER JOIN MtrGrupoTalla ON TMPTirillas.idMtrGrupoTalla = MtrGrupoTalla.idMtrGrupoTalla
    LEFT OUTER JOIN MtrTalla ON TMPTirillas.idMtrTalla = MtrTalla.idMtrTalla
    LEFT OUTER JOIN MatPartida ON TMPTirillas.idPartida = MatPartida.idMatPartida
ORDER BY TMPTirillas.idTMPTirillas
GO
CREATE PROCEDURE PBuscar_material @opcional INT = 0, @caso NVARCHAR(50) = '' AS
SELECT Material.idMaterial, Material.Descripcion, Material.Referencia, MatAnexo.idMtrTipo, MatAnexo.idMtrFamilia
FROM Material LEFT OUTER JOIN MatAnexo ON Material.idMaterial = MatAnexo.idMaterial
WHERE Material.idTipEstadoMaterial = 1 ORDER BY Material.Descripcion
GO
CREATE PROCEDURE Imprimir_Tirillas_RPT @idTMPTirillas INT, @copia INT AS
SELECT TMPTirillas.idTMPTirillas, @copia AS Copia, Material.Descripcion, TMPTirillas.Modelo, TipTejido.desTipTejido AS Tejido,
    TipComposicion.desTipComposicion AS Composicion, TipComposicion.Lavar30, TipComposicion.NoLejia, TipComposicion.NoLavarSeco,
    TipComposicion.NoPlanchar, TipComposicion.PlancharCalorSuave, TipComposicion.NoSecadora, MtrTalla.Abreviatura AS Talla
FROM TMPTirillas LEFT OUTER JOIN Material ON TMPTirillas.idMaterial = Material.idMaterial
    LEFT OUTER JOIN TipTejido ON TMPTirillas.idTipTejido = TipTejido.idTipTejido
    LEFT OUTER JOIN TipComposicion ON TMPTirillas.idTipComposicion = TipComposicion.idTipComposicion
    LEFT OUTER JOIN MtrTalla ON TMPTirillas.idMtrTalla = MtrTalla.idMtrTalla
WHERE TMPTirillas.idTMPTirillas = @idTMPTirillas
GO
INSERT INTO CfgInforme (idCfgInforme, idCfgCampo, NombreInterno, NombreExterno, RutaInforme, SQLValido, NCopias, VistaPrevia, idCfgTipInforme) VALUES (5000, 5050, 'Imprimir_Tirillas.rpt', 'Etiquetas de composición', '\RECURSOS\RPT\', NULL, 1, 0, 1)
GO
INSERT INTO TMPTirillas (idTMPTirillas, idTipTejido, idTipComposicion, idMtrGrupoTalla, idMtrTalla, Modelo, idPartida, Cantidad, idMaterial, idMtrTipo, idMtrFamilia, Fecha, Hora) VALUES (1, 1, 1, 1, 2, 'Hexagonal', 1, 2, 1, 1, 1, '10/12/2026', '10:00')
GO
INSERT INTO TMPTirillas (idTMPTirillas, idTipTejido, idTipComposicion, idMtrGrupoTalla, idMtrTalla, Modelo, idPartida, Cantidad, idMaterial, idMtrTipo, idMtrFamilia, Fecha, Hora) VALUES (2, 2, 2, 1, 1, 'Allen', 2, 1, 2, 1, 1, '10/12/2026', '10:05')
GO
-- The shops (CfgEmpSede, 005_Maestros.sql) the new-colour dialog (PREEAColor) and the copies write into: this one and a
-- second shop whose databases stand on the same server (database/CODE_TIENDA2_CD).
CREATE PROCEDURE PBuscar_Sede AS
SELECT CAST(0 AS BIT) AS Seleccion, CfgEmpSede.idCfgEmpSede AS idEmpSede, CfgEmpresa.idCfgEmpresa AS idEmpresa, CfgEmpSede.Nombre,
    CfgEmpresa.[Nombre Empresa] AS Nombre1, CfgEmpSede.IP, CfgEmpSede.BBDDDatos, CfgEmpSede.BBDDSeguridad, CfgEmpSede.Central,
    CfgEmpSede.BBDDLocal
FROM CfgEmpSede CROSS JOIN CfgEmpresa
ORDER BY CfgEmpSede.idCfgEmpSede
GO
-- The shops as the copy (PRECopiarMaterial) and variants (PREGenerarMaterial) dialogs read them: EmpSede, the same rows
-- as CfgEmpSede.
CREATE VIEW EmpSede AS
SELECT idCfgEmpSede AS idEmpSede, Nombre, Central, BBDDDatos, BBDDSeguridad, IP, BBDDLocal FROM CfgEmpSede
GO
-- Sales kits (PREGenerarKitVenta.frmGenerarKitVenta): the searches of the kit dialog (@caso: ALMACEN, MTRTIPO,
-- MTRFAMILIA of the type @id, SUBFAMILIA of the family @id, MATERIAL for a component).
CREATE PROCEDURE PBUSCAR_GENERACIONKITVENTA @id INT, @caso NVARCHAR(50) AS
IF @caso = 'ALMACEN'
    SELECT idAlmacen, NomAlmacen, Descripcion FROM Almacen WHERE Activo = 1 ORDER BY NomAlmacen
IF @caso = 'MTRTIPO'
    SELECT idMtrTipo, Tipo FROM MtrTipo ORDER BY Tipo
IF @caso = 'MTRFAMILIA'
    SELECT idMtrFamilia, Nombre FROM MtrFamilia WHERE idMtrTipo = @id ORDER BY Nombre
IF @caso = 'SUBFAMILIA'
    SELECT idSubFamilia, Nombre FROM SubFamilia WHERE idMtrFamilia = @id ORDER BY Nombre
IF @caso = 'MATERIAL'
    SELECT Material.idMaterial, Material.Descripcion, Material.Referencia, MatAnexo.StockActual
    FROM Material LEFT OUTER JOIN MatAnexo ON Material.idMaterial = MatAnexo.idMaterial
    WHERE Material.idTipEstadoMaterial = 1 AND ISNULL(Material.KitVenta, 0) = 0 ORDER BY Material.Descripcion
GO
-- Serial numbers (PRENSerie.FrmNSerie, opened by the stock regularisation, delivery notes, orders and work orders): the
-- serials of each article and warehouse with their state, and the document lines they went out or came in with.
CREATE TABLE TipEstadoNSerie (
    idTipEstadoNSerie INT NOT NULL PRIMARY KEY,
    desTipEstadoNSerie NVARCHAR(50) NULL
)
GO
CREATE TABLE MatNSerie (
    idMatNSerie INT NOT NULL PRIMARY KEY,
    idMatAlmacen INT NULL,
    NSerie NVARCHAR(50) NULL,
    idTipEstadoNSerie INT NULL,
    idAlCompraLin INT NULL,
    idMaterial INT NULL,
    idAlmacen INT NULL
)
GO
INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES (0, 'En almacen')
GO
INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES (1, 'Vendido')
GO
INSERT INTO TipEstadoNSerie (idTipEstadoNSerie, desTipEstadoNSerie) VALUES (2, 'De baja')
GO
INSERT INTO MatNSerie (idMatNSerie, idMatAlmacen, NSerie, idTipEstadoNSerie, idMaterial, idAlmacen) VALUES (1, 3, 'LL-0001', 0, 3, 1)
GO
INSERT INTO MatNSerie (idMatNSerie, idMatAlmacen, NSerie, idTipEstadoNSerie, idMaterial, idAlmacen) VALUES (2, 3, 'LL-0002', 0, 3, 1)
GO
-- Two serials sold on the sales order line 3 (PV-0002, Llave inglesa), for its traceability (FrmNSerieTrazabilidad).
INSERT INTO MatNSerie (idMatNSerie, idMatAlmacen, NSerie, idTipEstadoNSerie, idMaterial, idAlmacen) VALUES (3, 3, 'LL-0010', 1, 3, 1)
GO
INSERT INTO MatNSerie (idMatNSerie, idMatAlmacen, NSerie, idTipEstadoNSerie, idMaterial, idAlmacen) VALUES (4, 3, 'LL-0011', 1, 3, 1)
GO
INSERT INTO AlVentaLinNSerie (idAlVentaLinNSerie, Cantidad, idMatNSerie, idPedVentaLin) VALUES (5000, 1, 3, 3)
GO
INSERT INTO AlVentaLinNSerie (idAlVentaLinNSerie, Cantidad, idMatNSerie, idPedVentaLin) VALUES (5001, 1, 4, 3)
GO
