-- Security and configuration database (<base>_CS): users, groups, permissions, menu registry.
CREATE TABLE CfgUsuario (
    idCfgUsuario INT NOT NULL PRIMARY KEY,
    Usuario NVARCHAR(50) NULL,
    Password NVARCHAR(50) NULL,
    idPersonal INT NULL,
    Nick NVARCHAR(50) NULL
)
GO
CREATE TABLE CfgGrupo (
    idCfgGrupo INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(100) NULL,
    idTipDepartamento INT NULL
)
GO
CREATE TABLE CfgRUsuGru (
    idCfgRUsuGru INT NOT NULL PRIMARY KEY,
    idCfgGrupo INT NULL,
    idCfgUsuario INT NULL
)
GO
CREATE TABLE CfgCampo (
    idCfgCampo INT NOT NULL PRIMARY KEY,
    NombreInterno NVARCHAR(200) NULL,
    NombreExterno NVARCHAR(200) NULL,
    Icono NVARCHAR(200) NULL,
    idCfgTipoCampo INT NULL,
    idCfgCampoPadre INT NULL,
    Orden INT NULL,
    Nivel INT NULL,
    NombreEnsamblado NVARCHAR(200) NULL,
    idCfgTipoFicha INT NULL,
    CargaTabla BIT NULL
)
GO
CREATE TABLE CfgRGruCam (
    idCfgRGruCam INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idCfgGrupo INT NULL,
    idCfgCampo INT NULL,
    Crear INT NULL,
    Modificar INT NULL,
    Eliminar INT NULL,
    Ver INT NULL,
    Imprimir INT NULL,
    Exportar INT NULL
)
GO
CREATE TABLE CfgRUsuCam (
    idCfgRUsuCam INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idCfgUsuario INT NULL,
    idCfgCampo INT NULL,
    Crear INT NULL,
    Modificar INT NULL,
    Eliminar INT NULL,
    Ver INT NULL,
    Imprimir INT NULL,
    Exportar INT NULL
)
GO
CREATE TABLE Favoritos (
    idFavoritos INT NOT NULL PRIMARY KEY,
    idCfgCampo INT NULL,
    idCfgUsuario INT NULL
)
GO
CREATE TABLE FormulariosAbiertos (
    idFormulariosAbiertos INT NOT NULL PRIMARY KEY,
    KeyBoton NVARCHAR(200) NULL,
    CaptionBoton NVARCHAR(200) NULL,
    Icono NVARCHAR(400) NULL,
    idCfgUsuario INT NULL
)
GO
-- Writes the user's permission table (@pTabla, a name qualified with the data database) from CfgCampo:
-- a user's own row (CfgRUsuCam) stands before the rows of the user's groups (CfgRGruCam), which add up.
CREATE PROCEDURE pControlUsuario
    @pTabla NVARCHAR(400),
    @pidUsuario INT
AS
BEGIN
    DECLARE @sql NVARCHAR(4000)
    SET @sql = N'SELECT c.idCfgCampo, c.NombreInterno, c.NombreExterno, c.Icono, c.idCfgTipoCampo, '
        + N'ISNULL(c.idCfgCampoPadre, 0) AS idCfgCampoPadre, c.Orden, c.Nivel, '
        + N'CAST(ISNULL(u.Ver, ISNULL(g.Ver, 0)) AS INT) AS Ver, CAST(ISNULL(u.Crear, ISNULL(g.Crear, 0)) AS INT) AS Crear, '
        + N'CAST(ISNULL(u.Modificar, ISNULL(g.Modificar, 0)) AS INT) AS Modificar, CAST(ISNULL(u.Eliminar, ISNULL(g.Eliminar, 0)) AS INT) AS Eliminar, '
        + N'CAST(ISNULL(u.Imprimir, ISNULL(g.Imprimir, 0)) AS INT) AS Imprimir, CAST(ISNULL(u.Exportar, ISNULL(g.Exportar, 0)) AS INT) AS Exportar, '
        + N'c.NombreEnsamblado, ISNULL(c.idCfgTipoFicha, 1) AS idCfgTipoFicha, ISNULL(c.CargaTabla, 0) AS CargaTabla '
        + N'INTO ' + @pTabla + N' FROM CfgCampo c '
        + N'LEFT JOIN CfgRUsuCam u ON u.idCfgCampo = c.idCfgCampo AND u.idCfgUsuario = @id '
        + N'LEFT JOIN (SELECT r.idCfgCampo, MAX(CAST(r.Ver AS INT)) AS Ver, MAX(CAST(r.Crear AS INT)) AS Crear, '
        + N'MAX(CAST(r.Modificar AS INT)) AS Modificar, MAX(CAST(r.Eliminar AS INT)) AS Eliminar, '
        + N'MAX(CAST(r.Imprimir AS INT)) AS Imprimir, MAX(CAST(r.Exportar AS INT)) AS Exportar '
        + N'FROM CfgRGruCam r INNER JOIN CfgRUsuGru ug ON ug.idCfgGrupo = r.idCfgGrupo '
        + N'WHERE ug.idCfgUsuario = @id GROUP BY r.idCfgCampo) g ON g.idCfgCampo = c.idCfgCampo'
    EXEC sp_executesql @sql, N'@id INT', @id = @pidUsuario
END
GO
INSERT INTO CfgUsuario VALUES (1, 'admin', 'admin', 1, 'ADMIN')
GO
INSERT INTO CfgGrupo VALUES (1, 'ADMINISTRADORES', NULL)
GO
INSERT INTO CfgRUsuGru VALUES (1, 1, 1)
GO
