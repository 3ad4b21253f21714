-- Control de Recepción: security, parameters, users, menus/forms/privileges, shifts and the master-data tables.
-- Loaded after 00_funciones.sql into a fresh database. Audit columns Id_Usuario may hold -1 (administrator).

-- ---------------------------------------------------------------- tables: security and parameters
CREATE TABLE TBL_PARAMETROS (
    Id              INT NOT NULL PRIMARY KEY,
    Iva             DECIMAL(5,2) NOT NULL DEFAULT 0,
    CantidadDetGuia INT NOT NULL DEFAULT 0,
    Id_Usuario      INT NULL,
    Fecha_Mod       DATETIME NULL
);

CREATE TABLE TBL_USUARIO (
    Id            INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    NombreUsuario VARCHAR(50) NOT NULL,
    `Contraseña`  VARCHAR(128) NOT NULL,
    Nombre        VARCHAR(100) NULL,
    Menu          INT NOT NULL DEFAULT 1,
    Menu_Despacho INT NULL,
    Activo        BIT(1) NOT NULL DEFAULT b'1',
    Id_UsuarioMod INT NULL,
    Fecha_Mod     DATETIME NULL,
    UNIQUE KEY UQ_USUARIO_NOMBRE (NombreUsuario)
);

CREATE TABLE TBL_MENU (
    Id_Formulario INT NOT NULL PRIMARY KEY,
    Formulario    VARCHAR(100) NOT NULL
);

CREATE TABLE TBL_FORMULARIO (
    Id      INT NOT NULL PRIMARY KEY,
    NOMBRE  VARCHAR(100) NOT NULL,
    Id_Menu INT NOT NULL,
    Orden   INT NOT NULL DEFAULT 0,
    CONSTRAINT FK_FORMULARIO_MENU FOREIGN KEY (Id_Menu) REFERENCES TBL_MENU (Id_Formulario)
);

CREATE TABLE TBL_PRIVILEGIO (
    Id_Usuario    INT NOT NULL,
    Id_Formulario INT NOT NULL,
    Id_Menu       INT NOT NULL,
    Leer          BIT(1) NOT NULL DEFAULT b'0',
    Escribir      BIT(1) NOT NULL DEFAULT b'0',
    Modificar     BIT(1) NOT NULL DEFAULT b'0',
    Eliminar      BIT(1) NOT NULL DEFAULT b'0',
    Id_UsuarioMod INT NULL,
    Fecha_Mod     DATETIME NULL,
    PRIMARY KEY (Id_Usuario, Id_Formulario, Id_Menu)
);

CREATE TABLE TBL_TURNO (
    Id           INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Descripcion  VARCHAR(40) NOT NULL,
    Hora_inicio  DATETIME NOT NULL,
    Hora_Termino DATETIME NOT NULL,
    Color        INT NOT NULL DEFAULT 0,
    Id_Usuario   INT NULL,
    Fecha_Mod    DATETIME NULL
);

-- ---------------------------------------------------------------- tables: master data
CREATE TABLE TBL_REGION (
    Id         INT NOT NULL PRIMARY KEY,
    Region     VARCHAR(60) NOT NULL,
    Id_Usuario INT NULL,
    Fecha_Mod  DATETIME NULL
);

CREATE TABLE TBL_CIUDAD (
    Id         INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Ciudad     VARCHAR(60) NOT NULL,
    Id_Region  INT NOT NULL,
    Id_Usuario INT NULL,
    Fecha_Mod  DATETIME NULL,
    CONSTRAINT FK_CIUDAD_REGION FOREIGN KEY (Id_Region) REFERENCES TBL_REGION (Id)
);

CREATE TABLE TBL_COMUNA (
    Id         INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Comuna     VARCHAR(60) NOT NULL,
    Id_Ciudad  INT NOT NULL,
    Id_Usuario INT NULL,
    Fecha_Mod  DATETIME NULL,
    CONSTRAINT FK_COMUNA_CIUDAD FOREIGN KEY (Id_Ciudad) REFERENCES TBL_CIUDAD (Id)
);

CREATE TABLE TBL_COND_PAGO (
    Id          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Descripcion VARCHAR(60) NOT NULL,
    Id_Usuario  INT NULL,
    Fecha_Mod   DATETIME NULL
);

CREATE TABLE TBL_COND_VENTA (
    Id          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Descripcion VARCHAR(60) NOT NULL,
    Id_Usuario  INT NULL,
    Fecha_Mod   DATETIME NULL
);

CREATE TABLE TBL_COBRADORES (
    Id          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Descripcion VARCHAR(60) NOT NULL,
    Activo      BIT(1) NOT NULL DEFAULT b'1',
    Id_Usuario  INT NULL,
    Fecha_Mod   DATETIME NULL
);

CREATE TABLE TBL_VENDEDOR (
    Id          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Codigo      INT NOT NULL,
    Descripcion VARCHAR(60) NOT NULL,
    Porcentaje  DOUBLE NOT NULL DEFAULT 0,
    Id_Usuario  INT NULL,
    Fecha_Mod   DATETIME NULL,
    UNIQUE KEY UQ_VENDEDOR_CODIGO (Codigo)
);

CREATE TABLE TBL_CLIENTES (
    Id              INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    CODIGO          VARCHAR(20) NOT NULL,
    RUT             VARCHAR(12) NOT NULL,
    RAZON_SOCIAL    VARCHAR(100) NOT NULL,
    Nombre_Fantasia VARCHAR(100) NULL,
    DIRECCION       VARCHAR(70) NULL,
    COMUNA          INT NULL,
    CIUDAD          INT NULL,
    TELEFONO        VARCHAR(40) NULL,
    FAX             VARCHAR(40) NULL,
    CONTACTO        VARCHAR(40) NULL,
    FONOCONTACTO    VARCHAR(40) NULL,
    CONTACTO2       VARCHAR(40) NULL,
    FONOCONTACTO2   VARCHAR(40) NULL,
    Email           VARCHAR(100) NULL,
    Giro            VARCHAR(100) NULL,
    COBRADOR        INT NULL,
    VENDEDOR        INT NULL,
    COND_VENTA      INT NULL,
    P_NORMAL        INT NOT NULL DEFAULT 0,
    P_EXPRESS       INT NOT NULL DEFAULT 0,
    Bloqueado       BIT(1) NOT NULL DEFAULT b'0',
    Motivo          VARCHAR(255) NULL,
    Fecha           DATETIME NULL,
    Eliminado       BIT(1) NOT NULL DEFAULT b'0',
    Id_Usuario      INT NULL,
    Fecha_Mod       DATETIME NULL,
    UNIQUE KEY UQ_CLIENTES_CODIGO (CODIGO),
    KEY IX_CLIENTES_RUT (RUT),
    CONSTRAINT FK_CLIENTES_COMUNA FOREIGN KEY (COMUNA) REFERENCES TBL_COMUNA (Id),
    CONSTRAINT FK_CLIENTES_CIUDAD FOREIGN KEY (CIUDAD) REFERENCES TBL_CIUDAD (Id),
    CONSTRAINT FK_CLIENTES_COBRADOR FOREIGN KEY (COBRADOR) REFERENCES TBL_COBRADORES (Id),
    CONSTRAINT FK_CLIENTES_VENDEDOR FOREIGN KEY (VENDEDOR) REFERENCES TBL_VENDEDOR (Id),
    CONSTRAINT FK_CLIENTES_COND_VENTA FOREIGN KEY (COND_VENTA) REFERENCES TBL_COND_VENTA (Id)
);

CREATE TABLE TBL_PRODUCTOS (
    Id          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Id_Cliente  INT NOT NULL,
    CODIGO_PROD INT NOT NULL,
    COD_COMP    VARCHAR(20) NOT NULL,
    DESCRIPCION VARCHAR(100) NOT NULL,
    Eliminado   BIT(1) NOT NULL DEFAULT b'0',
    Id_Usuario  INT NULL,
    Fecha_Mod   DATETIME NULL,
    UNIQUE KEY UQ_PRODUCTOS_CLIENTE_COD (Id_Cliente, CODIGO_PROD),
    KEY IX_PRODUCTOS_COD_COMP (COD_COMP),
    CONSTRAINT FK_PRODUCTOS_CLIENTE FOREIGN KEY (Id_Cliente) REFERENCES TBL_CLIENTES (Id)
);

CREATE TABLE TBL_VIGA (
    Id          INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Viga        INT NOT NULL,
    Descripcion VARCHAR(60) NULL,
    Id_Usuario  INT NULL,
    Fecha_Mod   DATETIME NULL
);

CREATE TABLE TBL_SERVICIO (
    Servicio    SMALLINT NOT NULL PRIMARY KEY,
    Descripcion VARCHAR(40) NOT NULL
);

-- ---------------------------------------------------------------- seed rows
INSERT INTO TBL_PARAMETROS (Id, Iva, CantidadDetGuia) VALUES (1, 19, 12);

INSERT INTO TBL_MENU (Id_Formulario, Formulario) VALUES (1, 'Control de Recepción');

-- Ids are the msgValoresFormulario values; a section is a multiple of 100 followed by its forms.
INSERT INTO TBL_FORMULARIO (Id, NOMBRE, Id_Menu, Orden) VALUES
 (100, 'Archivo', 1, 100), (101, 'Usuarios', 1, 101), (102, 'Privilegios', 1, 102), (103, 'Parámetros', 1, 103),
 (200, 'Maestros', 1, 200), (201, 'Regiones', 1, 201), (202, 'Ciudades', 1, 202), (203, 'Comunas', 1, 203),
 (204, 'Cobradores', 1, 204), (205, 'Formas de pago', 1, 205), (206, 'Condiciones de venta', 1, 206),
 (207, 'Vendedores', 1, 207), (208, 'Clientes', 1, 208), (209, 'Precios de clientes', 1, 209),
 (210, 'Bloqueo de clientes', 1, 210), (211, 'Productos', 1, 211),
 (300, 'Recepción', 1, 300), (301, 'Guía de recepción', 1, 301), (302, 'Rechazo de guía de recepción', 1, 302),
 (303, 'Consulta de guías', 1, 303), (304, 'Orden de trabajo', 1, 304), (305, 'Consulta de órdenes de trabajo', 1, 305),
 (306, 'Listado control de recepción', 1, 306), (307, 'Listado control de programas', 1, 307),
 (400, 'Programas', 1, 400), (401, 'Ingreso de programa', 1, 401), (402, 'Corrección de programa', 1, 402),
 (403, 'Consulta de programas', 1, 403),
 (500, 'Producción', 1, 500), (501, 'Ingreso de colgado', 1, 501), (502, 'Corrección de colgado', 1, 502),
 (503, 'Ingreso de descolgado', 1, 503), (504, 'Descolgado de reproceso', 1, 504), (505, 'Control de producción', 1, 505),
 (506, 'Informe control de producción', 1, 506), (507, 'Informe detallado', 1, 507), (508, 'Informe de producción', 1, 508),
 (511, 'Proceso auxiliar colgado', 1, 511), (512, 'Proceso auxiliar descolgado', 1, 512),
 (513, 'Proceso auxiliar generar guías masivo', 1, 513), (514, 'Proceso auxiliar generar guías detalle', 1, 514),
 (515, 'Informe proceso auxiliar colgado', 1, 515), (516, 'Informe proceso auxiliar descolgado', 1, 516),
 (517, 'Informe proceso auxiliar generar guías', 1, 517),
 (600, 'Mantención', 1, 600), (601, 'Turnos', 1, 601), (602, 'Vigas', 1, 602),
 (700, 'Control de calidad', 1, 700), (701, 'Ingreso control de calidad', 1, 701), (702, 'Reprocesos', 1, 702),
 (703, 'Informe control de calidad', 1, 703);

-- Colours are signed ARGB integers: LightYellow, LightGreen, LightBlue.
INSERT INTO TBL_TURNO (Descripcion, Hora_inicio, Hora_Termino, Color) VALUES
 ('Mañana', '1900-01-01 07:00:00', '1900-01-01 15:00:00', -32),
 ('Tarde',  '1900-01-01 15:00:00', '1900-01-01 23:00:00', -7278960),
 ('Noche',  '1900-01-01 23:00:00', '1900-01-01 07:00:00', -5383962);

-- The guide line stores the description text of its service.
INSERT INTO TBL_SERVICIO (Servicio, Descripcion) VALUES (1, 'Galvanizado'), (2, 'Decapado'), (3, 'Desgalvanizado');

DELIMITER $$

-- ---------------------------------------------------------------- functions
-- 1 when the time h falls in the shift [i, t); a shift whose end is not after its start crosses midnight.
CREATE FUNCTION fnTurnoContiene(h TIME, i TIME, t TIME) RETURNS INT DETERMINISTIC
    RETURN IF(i < t, h >= i AND h < t, IF(i = t, 1, h >= i OR h < t))$$

-- The time of day of a shift text '1900-01-01 HH:mm:ss' (hour 24 = midnight); NULL when it is not a time.
CREATE FUNCTION fnHoraTurno(p VARCHAR(30)) RETURNS TIME DETERMINISTIC
BEGIN
    DECLARE t VARCHAR(30) DEFAULT SUBSTRING_INDEX(TRIM(IFNULL(p, '')), ' ', -1);
    IF t NOT REGEXP '^[0-9]{1,2}:[0-5][0-9](:[0-5][0-9])?$' OR CAST(SUBSTRING_INDEX(t, ':', 1) AS UNSIGNED) > 24 THEN
        RETURN NULL;
    END IF;
    RETURN MAKETIME(CAST(SUBSTRING_INDEX(t, ':', 1) AS UNSIGNED) MOD 24, CAST(SUBSTRING_INDEX(SUBSTRING_INDEX(t, ':', 2), ':', -1) AS UNSIGNED),
                    IF(t REGEXP ':.*:', CAST(SUBSTRING_INDEX(t, ':', -1) AS UNSIGNED), 0));
END$$

-- ---------------------------------------------------------------- login, permissions, menus, privileges
CREATE PROCEDURE paLogin_Sel(IN pNombreUsuario VARCHAR(50), IN pContrasena VARCHAR(128))
BEGIN
    SELECT Id, Menu
      FROM TBL_USUARIO
     WHERE NombreUsuario = pNombreUsuario
       AND `Contraseña` COLLATE utf8mb4_bin = pContrasena
       AND Activo = 1;
END$$

-- Flags come back as BIT(1) columns (a literal b'1' would arrive as a binary string), hence the temporary table.
CREATE PROCEDURE paPermiso_Sel(IN pId_Usuario INT, IN pId_Formulario INT)
BEGIN
    DROP TEMPORARY TABLE IF EXISTS tmpPermiso;
    CREATE TEMPORARY TABLE tmpPermiso (
        Leer BIT(1) NOT NULL, Escribir BIT(1) NOT NULL, Modificar BIT(1) NOT NULL, Eliminar BIT(1) NOT NULL);
    IF pId_Usuario = -1 THEN
        INSERT INTO tmpPermiso VALUES (1, 1, 1, 1);
    ELSE
        INSERT INTO tmpPermiso
        SELECT p.Leer, p.Escribir, p.Modificar, p.Eliminar
          FROM TBL_PRIVILEGIO p
          JOIN TBL_USUARIO u ON u.Id = p.Id_Usuario AND u.Menu = p.Id_Menu AND u.Activo = 1
         WHERE p.Id_Usuario = pId_Usuario AND p.Id_Formulario = pId_Formulario;
    END IF;
    SELECT Leer, Escribir, Modificar, Eliminar FROM tmpPermiso;
    DROP TEMPORARY TABLE tmpPermiso;
END$$

CREATE PROCEDURE paMenu_Sel()
BEGIN
    SELECT Id_Formulario, Formulario FROM TBL_MENU ORDER BY Id_Formulario;
END$$

-- Every form of the menu, sections first in their hundred, with the user's flags (0 where none).
CREATE PROCEDURE paPrivilegio_Sel(IN pId_Usuario INT, IN pId_Menu INT)
BEGIN
    DROP TEMPORARY TABLE IF EXISTS tmpPrivilegio;
    CREATE TEMPORARY TABLE tmpPrivilegio (
        Id INT NOT NULL, NOMBRE VARCHAR(100) NOT NULL, Leer BIT(1) NOT NULL, ESCRIBIR BIT(1) NOT NULL,
        MODIFICAR BIT(1) NOT NULL, Eliminar BIT(1) NOT NULL, Orden INT NOT NULL);
    INSERT INTO tmpPrivilegio
    SELECT f.Id, f.NOMBRE,
           IF(pId_Usuario = -1, 1, IFNULL(p.Leer, 0)), IF(pId_Usuario = -1, 1, IFNULL(p.Escribir, 0)),
           IF(pId_Usuario = -1, 1, IFNULL(p.Modificar, 0)), IF(pId_Usuario = -1, 1, IFNULL(p.Eliminar, 0)), f.Orden
      FROM TBL_FORMULARIO f
      LEFT JOIN TBL_PRIVILEGIO p
        ON p.Id_Formulario = f.Id AND p.Id_Menu = f.Id_Menu AND p.Id_Usuario = pId_Usuario
     WHERE f.Id_Menu = pId_Menu;
    SELECT Id, NOMBRE, Leer, ESCRIBIR, MODIFICAR, Eliminar FROM tmpPrivilegio ORDER BY Orden, Id;
    DROP TEMPORARY TABLE tmpPrivilegio;
END$$

CREATE PROCEDURE paPrivilegio_Del(IN pId_Usuario INT, IN pId_Menu INT)
BEGIN
    DELETE FROM TBL_PRIVILEGIO WHERE Id_Usuario = pId_Usuario AND Id_Menu = pId_Menu;
    SELECT ROW_COUNT() AS Resultado;
END$$

CREATE PROCEDURE paPrivilegio_Ins(IN pId_Usuario INT, IN pId_Formulario INT, IN pLeer INT, IN pEscribir INT,
                                  IN pModificar INT, IN pEliminar INT, IN pUid INT, IN pId_Menu INT)
BEGIN
    INSERT INTO TBL_PRIVILEGIO (Id_Usuario, Id_Formulario, Id_Menu, Leer, Escribir, Modificar, Eliminar, Id_UsuarioMod, Fecha_Mod)
    VALUES (pId_Usuario, pId_Formulario, pId_Menu, pLeer <> 0, pEscribir <> 0, pModificar <> 0, pEliminar <> 0, pUid, NOW())
    ON DUPLICATE KEY UPDATE Leer = VALUES(Leer), Escribir = VALUES(Escribir), Modificar = VALUES(Modificar),
                            Eliminar = VALUES(Eliminar), Id_UsuarioMod = pUid, Fecha_Mod = NOW();
    SELECT 1 AS Resultado;
END$$

-- ---------------------------------------------------------------- parameters
CREATE PROCEDURE paParametros_Sel()
BEGIN
    SELECT Iva, CantidadDetGuia FROM TBL_PARAMETROS ORDER BY Id;
END$$

CREATE PROCEDURE paParametros_Upd(IN pIva DECIMAL(5,2), IN pCantidadDetGuia INT, IN pUid INT)
BEGIN
    IF pIva IS NULL OR pIva < 0 OR pCantidadDetGuia IS NULL OR pCantidadDetGuia < 1 THEN
        SELECT 0 AS Resultado;
    ELSE
        INSERT INTO TBL_PARAMETROS (Id, Iva, CantidadDetGuia, Id_Usuario, Fecha_Mod)
        VALUES (1, pIva, pCantidadDetGuia, pUid, NOW())
        ON DUPLICATE KEY UPDATE Iva = pIva, CantidadDetGuia = pCantidadDetGuia, Id_Usuario = pUid, Fecha_Mod = NOW();
        SELECT 1 AS Resultado;
    END IF;
END$$

-- ---------------------------------------------------------------- users (soft delete: Activo = 0)
CREATE PROCEDURE paUsuario_Sel()
BEGIN
    SELECT Id, NombreUsuario, `Contraseña`, Nombre, Menu, Menu_Despacho
      FROM TBL_USUARIO WHERE Activo = 1 ORDER BY NombreUsuario;
END$$

-- -1: the login belongs to a deleted user (the screen offers to re-activate it); -2: to an active one.
CREATE PROCEDURE paUsuario_Ins(IN pId INT, IN pNombreUsuario VARCHAR(50), IN pContrasena VARCHAR(128),
                               IN pUid INT, IN pNombre VARCHAR(100))
BEGIN
    DECLARE vActivo INT DEFAULT NULL;
    SELECT Activo + 0 INTO vActivo FROM TBL_USUARIO WHERE NombreUsuario = pNombreUsuario;
    IF vActivo = 0 THEN
        SELECT -1 AS Resultado;
    ELSEIF vActivo = 1 THEN
        SELECT -2 AS Resultado;
    ELSEIF IFNULL(TRIM(pNombreUsuario), '') = '' OR IFNULL(pContrasena, '') = '' THEN
        SELECT 0 AS Resultado;
    ELSE
        INSERT INTO TBL_USUARIO (NombreUsuario, `Contraseña`, Nombre, Menu, Activo, Id_UsuarioMod, Fecha_Mod)
        VALUES (pNombreUsuario, pContrasena, pNombre, 1, 1, pUid, NOW());
        SELECT LAST_INSERT_ID() AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paUsuario_Upd(IN pId INT, IN pNombreUsuario VARCHAR(50), IN pContrasena VARCHAR(128),
                               IN pUid INT, IN pNombre VARCHAR(100))
BEGIN
    DECLARE vActivo INT DEFAULT NULL;
    SELECT Activo + 0 INTO vActivo FROM TBL_USUARIO WHERE NombreUsuario = pNombreUsuario AND Id <> pId;
    IF vActivo = 0 THEN
        SELECT -1 AS Resultado;
    ELSEIF vActivo = 1 THEN
        SELECT -2 AS Resultado;
    ELSEIF NOT EXISTS (SELECT 1 FROM TBL_USUARIO WHERE Id = pId AND Activo = 1)
           OR IFNULL(TRIM(pNombreUsuario), '') = '' OR IFNULL(pContrasena, '') = '' THEN
        SELECT 0 AS Resultado;
    ELSE
        UPDATE TBL_USUARIO
           SET NombreUsuario = pNombreUsuario, `Contraseña` = pContrasena, Nombre = pNombre,
               Id_UsuarioMod = pUid, Fecha_Mod = NOW()
         WHERE Id = pId;
        SELECT pId AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paUsuarioActivo_Upd(IN pNombreUsuario VARCHAR(50))
BEGIN
    UPDATE TBL_USUARIO SET Activo = 1, Fecha_Mod = NOW() WHERE NombreUsuario = pNombreUsuario AND Activo = 0;
    SELECT ROW_COUNT() AS Resultado;
END$$

CREATE PROCEDURE paUsuario_Del(IN pId INT, IN pUid INT)
BEGIN
    UPDATE TBL_USUARIO SET Activo = 0, Id_UsuarioMod = pUid, Fecha_Mod = NOW() WHERE Id = pId AND Activo = 1;
    SELECT ROW_COUNT() AS Resultado;
END$$

-- ---------------------------------------------------------------- shifts
CREATE PROCEDURE paTurno_Sel()
BEGIN
    SELECT Id, Descripcion, Hora_inicio, Hora_Termino, Color FROM TBL_TURNO ORDER BY Id;
END$$

-- Times arrive as '1900-01-01 HH:mm:ss'. -1: the hours overlap another shift; 0: bad data or the name exists.
CREATE PROCEDURE paTurno_Ins(IN pId INT, IN pDescripcion VARCHAR(40), IN pHora_inicio VARCHAR(30),
                             IN pHora_Termino VARCHAR(30), IN pUid INT, IN pColor INT)
BEGIN
    DECLARE vIni TIME DEFAULT fnHoraTurno(pHora_inicio);
    DECLARE vFin TIME DEFAULT fnHoraTurno(pHora_Termino);
    IF vIni IS NULL OR vFin IS NULL OR IFNULL(TRIM(pDescripcion), '') = ''
       OR EXISTS (SELECT 1 FROM TBL_TURNO WHERE Descripcion = TRIM(pDescripcion)) THEN
        SELECT 0 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_TURNO
                    WHERE fnTurnoContiene(vIni, TIME(Hora_inicio), TIME(Hora_Termino))
                       OR fnTurnoContiene(TIME(Hora_inicio), vIni, vFin)) THEN
        SELECT -1 AS Resultado;
    ELSE
        INSERT INTO TBL_TURNO (Descripcion, Hora_inicio, Hora_Termino, Color, Id_Usuario, Fecha_Mod)
        VALUES (TRIM(pDescripcion), TIMESTAMP('1900-01-01', vIni), TIMESTAMP('1900-01-01', vFin), IFNULL(pColor, 0), pUid, NOW());
        SELECT LAST_INSERT_ID() AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paTurno_Upd(IN pId INT, IN pDescripcion VARCHAR(40), IN pHora_inicio VARCHAR(30),
                             IN pHora_Termino VARCHAR(30), IN pUid INT, IN pColor INT)
BEGIN
    DECLARE vIni TIME DEFAULT fnHoraTurno(pHora_inicio);
    DECLARE vFin TIME DEFAULT fnHoraTurno(pHora_Termino);
    IF vIni IS NULL OR vFin IS NULL OR IFNULL(TRIM(pDescripcion), '') = ''
       OR NOT EXISTS (SELECT 1 FROM TBL_TURNO WHERE Id = pId)
       OR EXISTS (SELECT 1 FROM TBL_TURNO WHERE Descripcion = TRIM(pDescripcion) AND Id <> pId) THEN
        SELECT 0 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_TURNO
                    WHERE Id <> pId
                      AND (fnTurnoContiene(vIni, TIME(Hora_inicio), TIME(Hora_Termino))
                           OR fnTurnoContiene(TIME(Hora_inicio), vIni, vFin))) THEN
        SELECT -1 AS Resultado;
    ELSE
        UPDATE TBL_TURNO
           SET Descripcion = TRIM(pDescripcion), Hora_inicio = TIMESTAMP('1900-01-01', vIni),
               Hora_Termino = TIMESTAMP('1900-01-01', vFin), Color = IFNULL(pColor, 0), Id_Usuario = pUid, Fecha_Mod = NOW()
         WHERE Id = pId;
        SELECT pId AS Resultado;
    END IF;
END$$

-- -1 when a program, hang record, production control or express process uses the shift.
CREATE PROCEDURE paTurno_Del(IN pId INT)
BEGIN
    DECLARE vUso INT DEFAULT 0;
    SELECT vUso + EXISTS (SELECT 1 FROM TBL_PROGRAMA_ENCABEZADO WHERE Turno = pId) INTO vUso;
    SELECT vUso + EXISTS (SELECT 1 FROM TBL_CONTROL_VIGA WHERE Id_TurnoColgado = pId OR Id_TurnoDesColgado = pId) INTO vUso;
    SELECT vUso + EXISTS (SELECT 1 FROM TBL_CONTROL_VIGA_DATOS WHERE Id_Turno = pId) INTO vUso;
    SELECT vUso + EXISTS (SELECT 1 FROM TBL_PROCESO_EXPRESS WHERE Id_Turno = pId) INTO vUso;
    IF vUso > 0 THEN
        SELECT -1 AS Resultado;
    ELSE
        DELETE FROM TBL_TURNO WHERE Id = pId;
        SELECT ROW_COUNT() AS Resultado;
    END IF;
END$$

-- The shift whose hours hold the current time (a night shift crosses midnight).
CREATE PROCEDURE paCapturarTurno_Sel()
BEGIN
    SELECT Id FROM TBL_TURNO
     WHERE fnTurnoContiene(CURTIME(), TIME(Hora_inicio), TIME(Hora_Termino))
     ORDER BY Id LIMIT 1;
END$$

DELIMITER ;
