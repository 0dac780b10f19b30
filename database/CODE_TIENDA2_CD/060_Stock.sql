-- The second shop's articles, warehouses and stock, as the central's stock screens read them (062 stock in all shops).
CREATE TABLE Material (
    idMaterial INT NOT NULL PRIMARY KEY,
    Descripcion NVARCHAR(100) NULL,
    CodigoBarra NVARCHAR(50) NULL
)
GO
CREATE TABLE Almacen (
    idAlmacen INT NOT NULL PRIMARY KEY,
    NomAlmacen NVARCHAR(100) NULL,
    Descripcion NVARCHAR(200) NULL
)
GO
CREATE TABLE MatAlmacen (
    idMatAlmacen INT NOT NULL PRIMARY KEY,
    idMaterial INT NULL,
    idAlmacen INT NULL,
    StockSeguridad FLOAT NULL,
    Stock FLOAT NULL
)
GO
CREATE PROCEDURE PEA_EA_ConsultaStock_T_General @id INT, @tabla NVARCHAR(50) AS
SELECT Material.idMaterial, Material.CodigoBarra, Material.Descripcion, Almacen.NomAlmacen, MatAlmacen.Stock, MatAlmacen.StockSeguridad
FROM MatAlmacen INNER JOIN Material ON MatAlmacen.idMaterial = Material.idMaterial
    INNER JOIN Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen
WHERE @tabla <> 'ALMACEN' OR MatAlmacen.idAlmacen = @id
ORDER BY Material.idMaterial
GO
INSERT INTO Material (idMaterial, Descripcion, CodigoBarra) VALUES (1, 'Tornillo M8', '8400000000028')
GO
INSERT INTO Material (idMaterial, Descripcion, CodigoBarra) VALUES (2, 'Llave inglesa', '8400000000035')
GO
INSERT INTO Almacen (idAlmacen, NomAlmacen, Descripcion) VALUES (1, 'Tienda', 'Almacen de la tienda 2')
GO
INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, StockSeguridad, Stock) VALUES (1, 1, 1, 5, 30)
GO
INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, StockSeguridad, Stock) VALUES (2, 2, 1, 1, 3)
GO
