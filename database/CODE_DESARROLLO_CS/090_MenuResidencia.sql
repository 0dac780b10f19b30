-- The residence area's menu entries (group Residencia, 12; ids 9000-9099) and the administrators' permissions.
INSERT INTO CfgCampo VALUES (9000, 'PREConfiguracionResidencia.frmConfiguracionResidencia', 'Configuración residencia', '/RECURSOS/IMAGENES/cabecera.png', 5, 12, 1, 2, 'PREConfiguracionResidencia', 3, 0)
GO
INSERT INTO CfgCampo VALUES (9010, 'opEquiMedic_T_General', 'Equipos médicos', '/RECURSOS/IMAGENES/cabecera.png', 2, 12, 2, 2, NULL, 1, 0)
GO
INSERT INTO CfgCampo VALUES (9011, 'equcomprobacion', 'Comprobación equipo', '/RECURSOS/IMAGENES/cabecera.png', 4, 9010, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9020, 'PREPersonasContacto.PREPersonasContacto', 'Personas de contacto', '/RECURSOS/IMAGENES/cabecera.png', 10, 12, 3, 2, 'PREPersonasContacto', NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9030, 'PREEAClasificacion.EA_Clasificacion_T_General', 'Clasificación por jornada', '/RECURSOS/IMAGENES/cabecera.png', 10, 12, 4, 2, 'PREEAClasificacion', NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9040, 'PREEATarjetas.EA_Tarjetas_T_General', 'Imprimir Tarjetas', '/RECURSOS/IMAGENES/cabecera.png', 10, 12, 5, 2, 'PREEATarjetas', NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9060, 'opUsuario_T_General', 'Usuarios servicios sociales', '/RECURSOS/IMAGENES/cabecera.png', 5, 12, 6, 2, 'PREUsuario', 1, 1)
GO
INSERT INTO CfgCampo VALUES (9061, 'usuacogida', 'Acogida', '/RECURSOS/IMAGENES/cabecera.png', 4, 9060, 1, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9062, 'usuaccion', 'Acciones', '/RECURSOS/IMAGENES/cabecera.png', 4, 9060, 2, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9063, 'usucurso', 'Cursos', '/RECURSOS/IMAGENES/cabecera.png', 4, 9060, 3, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9064, 'usurelausuario', 'Relación usuarios', '/RECURSOS/IMAGENES/cabecera.png', 4, 9060, 4, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9080, 'usuanexo', 'Anexo', '/RECURSOS/IMAGENES/cabecera.png', 4, 9060, 5, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9081, 'usuayuacogida', 'Recursos', '/RECURSOS/IMAGENES/cabecera.png', 4, 9060, 6, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9082, 'usumedintercultural', 'Mediador intercultural', '/RECURSOS/IMAGENES/cabecera.png', 4, 9060, 7, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9083, 'usuempleo', 'Empleo', '/RECURSOS/IMAGENES/cabecera.png', 4, 9060, 8, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9084, 'usuvivienda', 'Vivienda', '/RECURSOS/IMAGENES/cabecera.png', 4, 9060, 9, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9085, 'usuasistencia', 'Asistencia', '/RECURSOS/IMAGENES/cabecera.png', 4, 9060, 10, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9086, 'usucontrato', 'Contratos', '/RECURSOS/IMAGENES/cabecera.png', 4, 9060, 11, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9087, 'usuasesoriapsicologica', 'Apoyo psicológico', '/RECURSOS/IMAGENES/cabecera.png', 4, 9060, 12, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9088, 'usuasesoriajuridica', 'Asesoría jurídica', '/RECURSOS/IMAGENES/cabecera.png', 4, 9060, 13, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9089, 'usudomicilio', 'Domicilio', '/RECURSOS/IMAGENES/cabecera.png', 4, 9060, 14, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9090, 'usucontacto', 'Contactos', '/RECURSOS/IMAGENES/cabecera.png', 4, 9060, 15, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9091, 'usuformacion', 'Formación', '/RECURSOS/IMAGENES/cabecera.png', 4, 9060, 16, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9092, 'usuidioma', 'Idiomas', '/RECURSOS/IMAGENES/cabecera.png', 4, 9060, 17, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9093, 'usumediacionvivienda', 'Mediación de Vivienda', '/RECURSOS/IMAGENES/cabecera.png', 4, 9060, 18, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9094, 'usuempleoanexo', 'Empleo Anexo', '/RECURSOS/IMAGENES/cabecera.png', 4, 9060, 19, 3, NULL, NULL, 0)
GO
INSERT INTO CfgCampo VALUES (9070, 'PREAgenda.Agenda_T_Comunicacion', 'Agenda', '/RECURSOS/IMAGENES/cabecera.png', 5, 12, 7, 2, 'PREAgenda', 3, 0)
GO
INSERT INTO CfgRGruCam (idCfgGrupo, idCfgCampo, Crear, Modificar, Eliminar, Ver, Imprimir, Exportar)
SELECT 1, idCfgCampo, 1, 1, 1, 1, 1, 1 FROM CfgCampo WHERE idCfgCampo BETWEEN 9000 AND 9099
GO
-- Who is told of a change made on a menu entry (NEGAgenda): per group and entry the message, and the users.
CREATE TABLE CfgAgenda (
    idCfgAgenda INT NOT NULL PRIMARY KEY,
    idCfgGrupo INT NULL,
    idCfgCampo INT NULL,
    Mensaje NVARCHAR(500) NULL
)
GO
CREATE TABLE CfgAgeEnvio (
    idCfgAgeEnvio INT NOT NULL PRIMARY KEY,
    idCfgAgenda INT NULL,
    idCfgUsuario INT NULL
)
GO
