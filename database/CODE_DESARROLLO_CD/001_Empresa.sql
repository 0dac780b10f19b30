-- Data database (<base>_CD): the rows the start and the main window read (the login reads the servers
-- and databases here, through the access kind Usuario).
CREATE TABLE CfgServidor (
    idCfgServidor INT NOT NULL PRIMARY KEY,
    Nombre NVARCHAR(100) NULL,
    Host NVARCHAR(100) NULL,
    Puerto INT NULL,
    UsarPuerto BIT NULL,
    ConectarAuto BIT NULL
)
GO
CREATE TABLE CfgBBDD (
    idCfgBBDD INT NOT NULL PRIMARY KEY,
    idCfgServidor INT NULL,
    BaseDatos NVARCHAR(100) NULL,
    Descripcion NVARCHAR(100) NULL,
    Predeterminada BIT NULL
)
GO
CREATE TABLE EmpAnexo (
    idEmpAnexo INT NOT NULL PRIMARY KEY,
    BorrarVentasCascada BIT NULL,
    BorrarComprasCascada BIT NULL,
    EAN NVARCHAR(50) NULL,
    DecimalesCompra INT NULL,
    Periodo INT NULL
)
GO
CREATE TABLE UpdateFTP (
    idUpdateFTP INT NOT NULL PRIMARY KEY,
    RutaUpdaterServidor NVARCHAR(400) NULL,
    UltimaUpdate INT NULL,
    VersionUpdater NVARCHAR(50) NULL
)
GO
CREATE TABLE Consulta (
    idConsulta INT NOT NULL PRIMARY KEY,
    idUsuario INT NULL,
    NombreForm NVARCHAR(200) NULL,
    NombreConsulta NVARCHAR(200) NULL,
    Predefinida BIT NULL
)
GO
INSERT INTO EmpAnexo VALUES (1, 1, 1, NULL, 2, NULL)
GO
INSERT INTO CfgServidor VALUES (1, 'LOCAL', '127.0.0.1', 14330, 1, 1)
GO
INSERT INTO CfgBBDD VALUES (1, 1, 'CODE_DESARROLLO', 'Desarrollo', 1)
GO
INSERT INTO UpdateFTP VALUES (1, 'ACTUALIZACIONES/', 0, '1')
GO
CREATE TABLE CfgEmpresa (
    idCfgEmpresa INT NOT NULL PRIMARY KEY,
    [Nombre Empresa] NVARCHAR(200) NULL,
    [Razon Social] NVARCHAR(200) NULL,
    CIF NVARCHAR(20) NULL,
    Direccion NVARCHAR(200) NULL,
    Poblacion NVARCHAR(100) NULL,
    CP NVARCHAR(10) NULL,
    idTipProvincia INT NULL,
    Tlfno1 NVARCHAR(20) NULL,
    Tlfno2 NVARCHAR(20) NULL,
    Fax NVARCHAR(20) NULL,
    Email NVARCHAR(100) NULL,
    Web NVARCHAR(100) NULL,
    LogoEmpresa NVARCHAR(200) NULL,
    DatosReg NVARCHAR(200) NULL,
    EAN NVARCHAR(20) NULL,
    Entidad NVARCHAR(10) NULL,
    Oficina NVARCHAR(10) NULL,
    DigitoControl NVARCHAR(5) NULL,
    NCuenta NVARCHAR(20) NULL,
    img NVARCHAR(200) NULL,
    DirRutaConta NVARCHAR(200) NULL,
    CCVentas NVARCHAR(20) NULL,
    DesCCVentas NVARCHAR(100) NULL,
    CCCompras NVARCHAR(20) NULL,
    DesCCCompras NVARCHAR(100) NULL,
    ApdoCorreos NVARCHAR(20) NULL,
    RutaDesarrolloActual NVARCHAR(200) NULL,
    DecimalesVenta INT NULL,
    DecimalesCompra INT NULL
)
GO
INSERT INTO CfgEmpresa (idCfgEmpresa, [Nombre Empresa], [Razon Social], CIF, Direccion, Poblacion, CP, idTipProvincia, Tlfno1, Tlfno2, Fax, Email, Web, LogoEmpresa, DatosReg, EAN, Entidad, Oficina, DigitoControl, NCuenta, img, DirRutaConta, CCVentas, DesCCVentas, CCCompras, DesCCCompras, ApdoCorreos, RutaDesarrolloActual, DecimalesVenta, DecimalesCompra)
VALUES (1, 'Empresa de desarrollo', 'Empresa de desarrollo', 'B00000000', 'Calle Mayor 1', 'Madrid', '28001', 1, '910000000', '---', '---', 'info@empresa.example', '---', '---', '---', '8412345678', '0000', '0000', '00', '0000000000', '---', 'CONTA/', '700', 'Ventas', '600', 'Compras', '---', '---', 2, 2)
GO
