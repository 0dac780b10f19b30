-- A second shop's data database on the same server (CfgEmpSede 2 of CODE_DESARROLLO_CD points at it): only the
-- tables the articles area writes into another shop.
CREATE TABLE TipColor (
    idTipColor INT NOT NULL PRIMARY KEY,
    desTipColor NVARCHAR(50) NULL
)
GO
INSERT INTO TipColor (idTipColor, desTipColor) VALUES (1, 'Negro')
GO
-- An article copied into this shop (PRECopiarMaterial.frmCopiaMaterial): the article, its annex, warehouse, sizes and
-- colours, batches, languages, structure, specifications, alternatives, units and suppliers; the warehouses it offers.
INSERT INTO Almacen (idAlmacen, NomAlmacen, Descripcion, Activo) VALUES (1, 'Tienda', 'Almacen de la tienda 2', 1)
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
CREATE TABLE MatIdioma (idMatIdioma INT NOT NULL PRIMARY KEY, idMaterial INT NULL, idTipIdioma INT NULL, NombreMaterial NVARCHAR(100) NULL)
GO
CREATE TABLE MatEstructura (idMatEstructura INT NOT NULL PRIMARY KEY, idMaterial INT NULL, idKitVenta INT NULL, idTipUniMedInt INT NULL, NombreKitVenta NVARCHAR(100) NULL, Cantidad FLOAT NULL)
GO
CREATE TABLE MatEspecificacion (idMatEspecificacion INT NOT NULL PRIMARY KEY, idMaterial INT NULL, Orden INT NULL, Descripcion NVARCHAR(400) NULL)
GO
CREATE TABLE MatAlternativo (idMatAlternativo INT NOT NULL PRIMARY KEY, idMaterial INT NULL, idMaterialSimilar INT NULL, MaterialAlternativo NVARCHAR(100) NULL, Observaciones NVARCHAR(400) NULL)
GO
CREATE TABLE RlMatUdMedida (idRlMatUdMedida INT NOT NULL PRIMARY KEY, idMaterial INT NULL, idTipUnidadMedida INT NULL, Compra BIT NULL, Interna BIT NULL, Venta BIT NULL)
GO
CREATE TABLE MatUdMedidaAB (idMatUdMedidaAB INT NOT NULL PRIMARY KEY, idMaterial INT NULL, idTipUniMedA INT NULL, UnidadA NVARCHAR(50) NULL, idTipUniMedB INT NULL, UnidadB NVARCHAR(50) NULL, Factor FLOAT NULL)
GO
CREATE TABLE RlMatPro (idRlMatPro INT NOT NULL PRIMARY KEY, idMaterial INT NULL, idProveedor INT NULL, Precio FLOAT NULL, Observaciones NVARCHAR(200) NULL, ReferenciaProveedor NVARCHAR(50) NULL, Descuento FLOAT NULL)
GO
