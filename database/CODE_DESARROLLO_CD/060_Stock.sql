-- Area 060, stock: movement history (PREEAHistoricoMovimientosMaterial), regularisation (PRERglStock), stock in all
-- shops (PREConsultaStock), transfer between the internal warehouses (PREEATraspasoAlmacenesInternos). Tables of the
-- history: 061_Movimientos.sql.
-- The movements of one material (@modo 'UNO') or of all between two dates given as yyyymmdd text.
CREATE PROCEDURE PEA_EA_HistoricoMovimientosMaterial_T_General @desde NVARCHAR(30), @hasta NVARCHAR(30), @modo NVARCHAR(10), @idMaterial INT AS
SELECT HisMovMat.idHisMovMat, HisMovMat.Fecha, HisMovMat.Hora, TipRegulacion.DesTipRegulacion AS Regularizacion, Material.Descripcion, Almacen.NomAlmacen,
    HisMovMatLinea.StockAnterior, HisMovMatLinea.StockActual, HisMovMatLinea.CantidadDesviacion, HisMovMat.NumOficial, HisMovMatLinea.Observaciones
FROM HisMovMatLinea INNER JOIN HisMovMat ON HisMovMatLinea.idHisMovMat = HisMovMat.idHisMovMat
    LEFT OUTER JOIN TipRegulacion ON HisMovMat.idTipRegulacion = TipRegulacion.idTipRegulacion
    LEFT OUTER JOIN Material ON HisMovMatLinea.idMaterial = Material.idMaterial
    LEFT OUTER JOIN Almacen ON HisMovMatLinea.idAlmacen = Almacen.idAlmacen
WHERE HisMovMat.Fecha >= CONVERT(DATETIME, @desde, 112) AND HisMovMat.Fecha < DATEADD(DAY, 1, CONVERT(DATETIME, @hasta, 112))
    AND (@modo <> 'UNO' OR HisMovMatLinea.idMaterial = @idMaterial)
ORDER BY HisMovMat.Fecha, HisMovMatLinea.idHisMovMatLinea
GO
-- The stock of each material in each warehouse, with the new stock and sale price to type in.
CREATE PROCEDURE PEA_EA_RglStock_T_General AS
SELECT Material.idMaterial, Material.Descripcion, MatAlmacen.idMatAlmacen, MatAlmacen.idAlmacen, Almacen.NomAlmacen, MatAlmacen.StockSeguridad,
    MatAlmacen.Stock AS [Stock Disponible], CAST(NULL AS FLOAT) AS [Stock Nuevo], MatAnexo.PrecioVentaIva,
    CAST(NULL AS FLOAT) AS [Precio Venta Iva Nuevo], CAST('' AS NVARCHAR(400)) AS Observaciones
FROM Material LEFT OUTER JOIN MatAlmacen ON Material.idMaterial = MatAlmacen.idMaterial
    LEFT OUTER JOIN Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen
    LEFT OUTER JOIN MatAnexo ON Material.idMaterial = MatAnexo.idMaterial
ORDER BY Material.idMaterial, MatAlmacen.idAlmacen
GO
-- The stock of one warehouse of this shop (@tabla 'ALMACEN'); the other shops hold the same procedure.
CREATE PROCEDURE PEA_EA_ConsultaStock_T_General @id INT, @tabla NVARCHAR(50) AS
SELECT Material.idMaterial, Material.CodigoBarra, Material.Descripcion, Almacen.NomAlmacen, MatAlmacen.Stock, MatAlmacen.StockSeguridad
FROM MatAlmacen INNER JOIN Material ON MatAlmacen.idMaterial = Material.idMaterial
    INNER JOIN Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen
WHERE @tabla <> 'ALMACEN' OR MatAlmacen.idAlmacen = @id
ORDER BY Material.idMaterial
GO
UPDATE Material SET CodigoBarra = '8400000000011' WHERE idMaterial = 1
GO
UPDATE Material SET CodigoBarra = '8400000000028' WHERE idMaterial = 2
GO
UPDATE Material SET CodigoBarra = '8400000000035' WHERE idMaterial = 3
GO
INSERT INTO MatAlmacen (idMatAlmacen, idMaterial, idAlmacen, StockSeguridad, LoteMin, Predeterminado, Inventariado, GestionNumSerie, StockNegativo, GestionPtoPedido, Stock) VALUES (6000, 1, 2, 0, 0, 0, 0, 0, 0, 0, 12)
GO
-- The materials of the origin warehouse to move: the destination warehouse's name (NomAlmacen) and the quantity
-- (CantidadValida) typed on each ticked row; colBoton holds the grid's button column.
CREATE PROCEDURE PEA_EA_TraspasoAlmacenesInternos_T_General @idAlmacen INT AS
SELECT CAST(0 AS BIT) AS Seleccion, CAST(NULL AS NVARCHAR(1)) AS colBoton, MatAlmacen.idMaterial, Material.Descripcion, MatAlmacen.idAlmacen,
    MatAlmacen.Stock, CAST('' AS NVARCHAR(100)) AS NomAlmacen, CAST(NULL AS NVARCHAR(20)) AS CantidadValida
FROM MatAlmacen INNER JOIN Material ON MatAlmacen.idMaterial = Material.idMaterial
WHERE MatAlmacen.idAlmacen = @idAlmacen
ORDER BY MatAlmacen.idMaterial
GO
-- PBuscar_Almacen: the warehouses to choose from (@idAlmacen, @todos as the searches send them).
-- The article that the transfer between shops (PEATraspasoAlmacen2Direcciones) copies to a shop that lacks it, with
-- every annex value that the copy writes.
UPDATE Material SET Referencia = 'TU-M8' WHERE idMaterial = 1
GO
UPDATE MatAnexo SET PesoBruto = 0, PesoNeto = 0, CuentaContableVenta = '',
    FechaUltComp = '01/12/2026', CuentaContableComp = '', Observaciones = '', GenerarCaracteristicas = 0, Iva = 0 WHERE idMaterial = 1
GO
-- The central's stock to send to a shop (EvdeLia.EA_TraspasoAlmacen_T_General): all of it (@caso TODOS), of one
-- material or warehouse, or below its safety stock; the searches of its filter (BUSQUEDA_MATERIAL/_ALMACEN). The
-- shop's warehouse (idAlmacen, NomAlmacen) and the quantity are filled in on the screen.
CREATE PROCEDURE PEA_EA_TraspasoAlmacen_T_General @id INT, @caso NVARCHAR(50) AS
IF @caso = 'BUSQUEDA_MATERIAL'
    SELECT idMaterial, Descripcion FROM Material ORDER BY idMaterial
ELSE IF @caso = 'BUSQUEDA_ALMACEN'
    SELECT idAlmacen, NomAlmacen FROM Almacen ORDER BY idAlmacen
ELSE
    SELECT '' AS idAlmacen, '' AS NomAlmacen, '0' AS [Stock a Pasar], MatAlmacen.Stock AS [Stock Disponible], Material.idMaterial,
        MatAlmacen.idMatAlmacen, MatAlmacen.StockSeguridad, Material.Descripcion, Almacen.NomAlmacen AS [Almacen Origen]
    FROM MatAlmacen INNER JOIN Material ON MatAlmacen.idMaterial = Material.idMaterial
        INNER JOIN Almacen ON MatAlmacen.idAlmacen = Almacen.idAlmacen
    WHERE (@caso = 'MATERIAL' AND MatAlmacen.idMaterial = @id) OR (@caso = 'ALMACEN' AND MatAlmacen.idAlmacen = @id)
        OR (@caso = 'STOCKMENORSTOCKSEGURIDAD' AND MatAlmacen.Stock < MatAlmacen.StockSeguridad) OR @caso = 'TODOS'
    ORDER BY Material.idMaterial, MatAlmacen.idAlmacen
GO
-- The sale materials whose price the mass update (EvdeLia.EA_ActualizacionMasivaPrecios_T_General) changes: all of them
-- (@tabla todos) or those of the type, family, subfamily or warehouse picked in its filter; the screen fills in the
-- default warehouse and its stock.
CREATE PROCEDURE PEA_EA_ActualizacionMasivaPrecios_T_General @id INT, @tabla NVARCHAR(50) AS
SELECT Material.idMaterial, Material.idTipEstadoMaterial, Material.Venta, Material.Compra, Material.KitVenta, Material.GestionStock, Material.SubProducto,
    CAST(NULL AS DATETIME) AS Fecha, Material.Referencia, Material.CodigoBarra, Material.Descripcion,
    CASE WHEN Material.idTipEstadoMaterial = 1 THEN 'Activo' ELSE 'Baja' END AS [Estado Material], MatAnexo.PrecioVenta,
    CAST('' AS NVARCHAR(100)) AS Almacen, CAST(0 AS FLOAT) AS [Cantidad a imprimir]
FROM Material LEFT OUTER JOIN MatAnexo ON Material.idMaterial = MatAnexo.idMaterial
WHERE Material.Venta = 1 AND (UPPER(@tabla) = 'TODOS' OR (UPPER(@tabla) = 'MTRTIPO' AND MatAnexo.idMtrTipo = @id)
    OR (UPPER(@tabla) = 'MTRFAMILIA' AND MatAnexo.idMtrFamilia = @id) OR (UPPER(@tabla) = 'SUBFAMILIA' AND MatAnexo.idSubFamilia = @id)
    OR (UPPER(@tabla) = 'ALMACEN' AND Material.idMaterial IN (SELECT idMaterial FROM MatAlmacen WHERE idAlmacen = @id)))
ORDER BY Material.idMaterial
GO
