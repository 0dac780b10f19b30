-- The document tables of the sales and purchases areas that name an article and are not in 005_Maestros.sql, with
-- the columns the article screens read from them (the mass removal's review PREEliminacionMaterial, the article form's last purchase):
-- a bare copy for these tests.
CREATE TABLE PRESUPUESTO (idPRESUPUESTO int NOT NULL PRIMARY KEY, NumOficial nvarchar(50) NULL, FECHA datetime NULL)
GO
CREATE TABLE ALCOMPRACAB (idALCOMPRACAB int NOT NULL PRIMARY KEY, NumOficial nvarchar(50) NULL, FECHA datetime NULL)
GO
CREATE TABLE ALCOMPRALIN (idALCOMPRALIN int NOT NULL PRIMARY KEY, idALCOMPRACAB int NULL, idMaterial int NULL, DesLinea nvarchar(200) NULL)
GO
