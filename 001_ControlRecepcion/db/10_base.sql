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
