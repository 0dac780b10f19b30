-- The document lines of the sales and purchases areas that name an article, with the columns the article screens
-- read from them (the mass removal's review 022, the article form's last purchase): a bare copy for these tests.
CREATE TABLE PRESUPUESTO (idPRESUPUESTO int NOT NULL PRIMARY KEY, NumOficial nvarchar(50) NULL, FECHA datetime NULL)
GO
CREATE TABLE PRELINEA (idPRELINEA int NOT NULL PRIMARY KEY, idPRESUPUESTO int NULL, idMaterial int NULL, DesLinea nvarchar(200) NULL)
GO
CREATE TABLE PEDVENTA (idPEDVENTA int NOT NULL PRIMARY KEY, NumOficial nvarchar(50) NULL, FECHA datetime NULL)
GO
CREATE TABLE PEDVENTALINEA (idPEDVENTALINEA int NOT NULL PRIMARY KEY, idPEDVENTA int NULL, idMaterial int NULL, DesLinea nvarchar(200) NULL)
GO
CREATE TABLE FAVENTA (idFAVENTA int NOT NULL PRIMARY KEY, NumOficial nvarchar(50) NULL, FECHA datetime NULL)
GO
CREATE TABLE FAVENTALIN (idFAVENTALIN int NOT NULL PRIMARY KEY, idFAVENTA int NULL, idMaterial int NULL, DesLinea nvarchar(200) NULL)
GO
CREATE TABLE ALVENTA (idALVENTA int NOT NULL PRIMARY KEY, NumOficial nvarchar(50) NULL, FECHA datetime NULL)
GO
CREATE TABLE ALVENTALIN (idALVENTALIN int NOT NULL PRIMARY KEY, idALVENTA int NULL, idMaterial int NULL, DesLinea nvarchar(200) NULL)
GO
CREATE TABLE PEDCOMPRA (idPEDCOMPRA int NOT NULL PRIMARY KEY, NumOficial nvarchar(50) NULL, FECHAPEDIDO datetime NULL)
GO
CREATE TABLE PEDCOMPRALINEA (idPEDCOMPRALINEA int NOT NULL PRIMARY KEY, idPEDCOMPRA int NULL, idMaterial int NULL, DesLinea nvarchar(200) NULL)
GO
CREATE TABLE FACOMPRA (idFACOMPRA int NOT NULL PRIMARY KEY, NumOficial nvarchar(50) NULL, FECHA datetime NULL, idProveedor int NULL, Nombre nvarchar(100) NULL)
GO
CREATE TABLE FACOMPRALIN (idFACOMPRALIN int NOT NULL PRIMARY KEY, idFACOMPRA int NULL, idMaterial int NULL, DesLinea nvarchar(200) NULL, PreUni float NULL)
GO
CREATE TABLE ALCOMPRACAB (idALCOMPRACAB int NOT NULL PRIMARY KEY, NumOficial nvarchar(50) NULL, FECHA datetime NULL)
GO
CREATE TABLE ALCOMPRALIN (idALCOMPRALIN int NOT NULL PRIMARY KEY, idALCOMPRACAB int NULL, idMaterial int NULL, DesLinea nvarchar(200) NULL)
GO
