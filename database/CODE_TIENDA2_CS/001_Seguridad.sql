-- The second shop's security database: the connection to the shop names it; nothing of it is read from the central.
CREATE TABLE CfgServidor (
    idCfgServidor INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(100) NULL
)
GO
