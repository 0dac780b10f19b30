-- The second shop's articles, warehouses and stock, as the central's stock screens read and write them (062 stock in
-- all shops, 055 transfer between shops: the columns in the order of its INSERTs).
CREATE PROCEDURE PEA_EA_ConsultaStock_T_General @id INT, @tabla NVARCHAR(50) AS
SELECT Material.idMaterial, Material.CodigoBarra, Material.Descripcion, Almacen.NomAlmacen, MatAlmacen.Stock, MatAlmacen.StockSeguridad
FROM MatAlmacen INNER JOIN Material ON MatAlmacen.idMaterial = Material.idMaterial
    INNER JOIN Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen
WHERE @tabla <> 'ALMACEN' OR MatAlmacen.idAlmacen = @id
ORDER BY Material.idMaterial
GO
INSERT INTO Material (idMaterial, Descripcion, CodigoBarra, idTipEstadoMaterial) VALUES (2, 'Tornillo M8', '8400000000028', 1)
GO
INSERT INTO Material (idMaterial, Descripcion, CodigoBarra, idTipEstadoMaterial) VALUES (3, 'Llave inglesa', '8400000000035', 1)
GO
INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, StockSeguridad, Stock) VALUES (1, 2, 1, 5, 30)
GO
INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, StockSeguridad, Stock) VALUES (2, 3, 1, 1, 3)
GO
