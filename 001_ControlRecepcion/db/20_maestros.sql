-- Control de Recepción: master-data procedures (regions, cities, communes, payment and sale terms, collectors,
-- salespeople, beams, services, customers, products) and their reports. Tables are in 10_base.sql.
-- Result codes: >0 done (the row's Id), 0 already exists / nothing done, -1 refused or in use, -2 (customer) RUT exists.

DELIMITER $$

-- ---------------------------------------------------------------- regions (Id typed by the user)
CREATE PROCEDURE paRegion_Sel()
BEGIN
    SELECT Id, Region FROM TBL_REGION ORDER BY Id;
END$$

CREATE PROCEDURE paRegion_Ins(IN pId INT, IN pRegion VARCHAR(60), IN pUid INT)
BEGIN
    IF IFNULL(pId, 0) <= 0 OR IFNULL(TRIM(pRegion), '') = '' THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_REGION WHERE Id = pId OR Region = TRIM(pRegion)) THEN
        SELECT 0 AS Resultado;
    ELSE
        INSERT INTO TBL_REGION (Id, Region, Id_Usuario, Fecha_Mod) VALUES (pId, TRIM(pRegion), pUid, NOW());
        SELECT pId AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paRegion_Upd(IN pId INT, IN pRegion VARCHAR(60), IN pUid INT)
BEGIN
    IF IFNULL(TRIM(pRegion), '') = '' OR NOT EXISTS (SELECT 1 FROM TBL_REGION WHERE Id = pId) THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_REGION WHERE Region = TRIM(pRegion) AND Id <> pId) THEN
        SELECT 0 AS Resultado;
    ELSE
        UPDATE TBL_REGION SET Region = TRIM(pRegion), Id_Usuario = pUid, Fecha_Mod = NOW() WHERE Id = pId;
        SELECT pId AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paRegion_Del(IN pId INT)
BEGIN
    IF EXISTS (SELECT 1 FROM TBL_CIUDAD WHERE Id_Region = pId) THEN
        SELECT -1 AS Resultado;
    ELSE
        DELETE FROM TBL_REGION WHERE Id = pId;
        SELECT ROW_COUNT() AS Resultado;
    END IF;
END$$

-- ---------------------------------------------------------------- cities (of a region)
CREATE PROCEDURE paCiudad_Sel(IN pId_Region INT)
BEGIN
    SELECT Id, Ciudad FROM TBL_CIUDAD WHERE Id_Region = pId_Region ORDER BY Ciudad;
END$$

CREATE PROCEDURE paCiudad_Ins(IN pId INT, IN pCiudad VARCHAR(60), IN pId_Region INT, IN pUid INT)
BEGIN
    IF IFNULL(TRIM(pCiudad), '') = '' OR NOT EXISTS (SELECT 1 FROM TBL_REGION WHERE Id = pId_Region) THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_CIUDAD WHERE Id_Region = pId_Region AND Ciudad = TRIM(pCiudad)) THEN
        SELECT 0 AS Resultado;
    ELSE
        INSERT INTO TBL_CIUDAD (Ciudad, Id_Region, Id_Usuario, Fecha_Mod) VALUES (TRIM(pCiudad), pId_Region, pUid, NOW());
        SELECT LAST_INSERT_ID() AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paCiudad_Upd(IN pId INT, IN pCiudad VARCHAR(60), IN pUid INT)
BEGIN
    IF IFNULL(TRIM(pCiudad), '') = '' OR NOT EXISTS (SELECT 1 FROM TBL_CIUDAD WHERE Id = pId) THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_CIUDAD c JOIN TBL_CIUDAD o ON o.Id_Region = c.Id_Region
                    WHERE c.Id = pId AND o.Id <> pId AND o.Ciudad = TRIM(pCiudad)) THEN
        SELECT 0 AS Resultado;
    ELSE
        UPDATE TBL_CIUDAD SET Ciudad = TRIM(pCiudad), Id_Usuario = pUid, Fecha_Mod = NOW() WHERE Id = pId;
        SELECT pId AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paCiudad_Del(IN pId INT)
BEGIN
    IF EXISTS (SELECT 1 FROM TBL_COMUNA WHERE Id_Ciudad = pId) OR EXISTS (SELECT 1 FROM TBL_CLIENTES WHERE CIUDAD = pId) THEN
        SELECT -1 AS Resultado;
    ELSE
        DELETE FROM TBL_CIUDAD WHERE Id = pId;
        SELECT ROW_COUNT() AS Resultado;
    END IF;
END$$

-- ---------------------------------------------------------------- communes (of a city)
CREATE PROCEDURE paComuna_Sel(IN pId_Ciudad INT)
BEGIN
    SELECT Id, Comuna FROM TBL_COMUNA WHERE Id_Ciudad = pId_Ciudad ORDER BY Comuna;
END$$

CREATE PROCEDURE paComuna_Ins(IN pId INT, IN pComuna VARCHAR(60), IN pId_Ciudad INT, IN pUid INT)
BEGIN
    IF IFNULL(TRIM(pComuna), '') = '' OR NOT EXISTS (SELECT 1 FROM TBL_CIUDAD WHERE Id = pId_Ciudad) THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_COMUNA WHERE Id_Ciudad = pId_Ciudad AND Comuna = TRIM(pComuna)) THEN
        SELECT 0 AS Resultado;
    ELSE
        INSERT INTO TBL_COMUNA (Comuna, Id_Ciudad, Id_Usuario, Fecha_Mod) VALUES (TRIM(pComuna), pId_Ciudad, pUid, NOW());
        SELECT LAST_INSERT_ID() AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paComuna_Upd(IN pId INT, IN pComuna VARCHAR(60), IN pUid INT)
BEGIN
    IF IFNULL(TRIM(pComuna), '') = '' OR NOT EXISTS (SELECT 1 FROM TBL_COMUNA WHERE Id = pId) THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_COMUNA c JOIN TBL_COMUNA o ON o.Id_Ciudad = c.Id_Ciudad
                    WHERE c.Id = pId AND o.Id <> pId AND o.Comuna = TRIM(pComuna)) THEN
        SELECT 0 AS Resultado;
    ELSE
        UPDATE TBL_COMUNA SET Comuna = TRIM(pComuna), Id_Usuario = pUid, Fecha_Mod = NOW() WHERE Id = pId;
        SELECT pId AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paComuna_Del(IN pId INT)
BEGIN
    IF EXISTS (SELECT 1 FROM TBL_CLIENTES WHERE COMUNA = pId) THEN
        SELECT -1 AS Resultado;
    ELSE
        DELETE FROM TBL_COMUNA WHERE Id = pId;
        SELECT ROW_COUNT() AS Resultado;
    END IF;
END$$

-- ---------------------------------------------------------------- payment terms
CREATE PROCEDURE paCondPago_Sel()
BEGIN
    SELECT Id, Descripcion FROM TBL_COND_PAGO ORDER BY Descripcion;
END$$

CREATE PROCEDURE paCondPago_Ins(IN pId INT, IN pDescripcion VARCHAR(60), IN pUid INT)
BEGIN
    IF IFNULL(TRIM(pDescripcion), '') = '' THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_COND_PAGO WHERE Descripcion = TRIM(pDescripcion)) THEN
        SELECT 0 AS Resultado;
    ELSE
        INSERT INTO TBL_COND_PAGO (Descripcion, Id_Usuario, Fecha_Mod) VALUES (TRIM(pDescripcion), pUid, NOW());
        SELECT LAST_INSERT_ID() AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paCondPago_Upd(IN pId INT, IN pDescripcion VARCHAR(60), IN pUid INT)
BEGIN
    IF IFNULL(TRIM(pDescripcion), '') = '' OR NOT EXISTS (SELECT 1 FROM TBL_COND_PAGO WHERE Id = pId) THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_COND_PAGO WHERE Descripcion = TRIM(pDescripcion) AND Id <> pId) THEN
        SELECT 0 AS Resultado;
    ELSE
        UPDATE TBL_COND_PAGO SET Descripcion = TRIM(pDescripcion), Id_Usuario = pUid, Fecha_Mod = NOW() WHERE Id = pId;
        SELECT pId AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paCondPago_Del(IN pId INT)
BEGIN
    DELETE FROM TBL_COND_PAGO WHERE Id = pId;
    SELECT ROW_COUNT() AS Resultado;
END$$

-- ---------------------------------------------------------------- sale terms (customer COND_VENTA)
CREATE PROCEDURE paCondVenta_Sel()
BEGIN
    SELECT Id, Descripcion FROM TBL_COND_VENTA ORDER BY Descripcion;
END$$

CREATE PROCEDURE paCondVenta_Ins(IN pId INT, IN pDescripcion VARCHAR(60), IN pUid INT)
BEGIN
    IF IFNULL(TRIM(pDescripcion), '') = '' THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_COND_VENTA WHERE Descripcion = TRIM(pDescripcion)) THEN
        SELECT 0 AS Resultado;
    ELSE
        INSERT INTO TBL_COND_VENTA (Descripcion, Id_Usuario, Fecha_Mod) VALUES (TRIM(pDescripcion), pUid, NOW());
        SELECT LAST_INSERT_ID() AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paCondVenta_Upd(IN pId INT, IN pDescripcion VARCHAR(60), IN pUid INT)
BEGIN
    IF IFNULL(TRIM(pDescripcion), '') = '' OR NOT EXISTS (SELECT 1 FROM TBL_COND_VENTA WHERE Id = pId) THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_COND_VENTA WHERE Descripcion = TRIM(pDescripcion) AND Id <> pId) THEN
        SELECT 0 AS Resultado;
    ELSE
        UPDATE TBL_COND_VENTA SET Descripcion = TRIM(pDescripcion), Id_Usuario = pUid, Fecha_Mod = NOW() WHERE Id = pId;
        SELECT pId AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paCondVenta_Del(IN pId INT)
BEGIN
    IF EXISTS (SELECT 1 FROM TBL_CLIENTES WHERE COND_VENTA = pId) THEN
        SELECT -1 AS Resultado;
    ELSE
        DELETE FROM TBL_COND_VENTA WHERE Id = pId;
        SELECT ROW_COUNT() AS Resultado;
    END IF;
END$$

-- ---------------------------------------------------------------- collectors (1 = maintainer list, 2 = combo: active only)
CREATE PROCEDURE paCobradores_Sel(IN pLlamado INT)
BEGIN
    SELECT Id, Descripcion FROM TBL_COBRADORES
     WHERE IFNULL(pLlamado, 1) <> 2 OR Activo = 1
     ORDER BY Descripcion;
END$$

CREATE PROCEDURE paCobradores_Ins(IN pId INT, IN pDescripcion VARCHAR(60), IN pUid INT)
BEGIN
    IF IFNULL(TRIM(pDescripcion), '') = '' THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_COBRADORES WHERE Descripcion = TRIM(pDescripcion)) THEN
        SELECT 0 AS Resultado;
    ELSE
        INSERT INTO TBL_COBRADORES (Descripcion, Activo, Id_Usuario, Fecha_Mod) VALUES (TRIM(pDescripcion), 1, pUid, NOW());
        SELECT LAST_INSERT_ID() AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paCobradores_Upd(IN pId INT, IN pDescripcion VARCHAR(60), IN pUid INT)
BEGIN
    IF IFNULL(TRIM(pDescripcion), '') = '' OR NOT EXISTS (SELECT 1 FROM TBL_COBRADORES WHERE Id = pId) THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_COBRADORES WHERE Descripcion = TRIM(pDescripcion) AND Id <> pId) THEN
        SELECT 0 AS Resultado;
    ELSE
        UPDATE TBL_COBRADORES SET Descripcion = TRIM(pDescripcion), Id_Usuario = pUid, Fecha_Mod = NOW() WHERE Id = pId;
        SELECT pId AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paCobradores_Del(IN pId INT)
BEGIN
    IF EXISTS (SELECT 1 FROM TBL_CLIENTES WHERE COBRADOR = pId) THEN
        SELECT -1 AS Resultado;
    ELSE
        DELETE FROM TBL_COBRADORES WHERE Id = pId;
        SELECT ROW_COUNT() AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paCobradores_Rpt()
BEGIN
    SELECT Id, Descripcion FROM TBL_COBRADORES ORDER BY Descripcion;
END$$

-- ---------------------------------------------------------------- salespeople (1 = maintainer list, 2 = combo)
CREATE PROCEDURE paVendedor_Sel(IN pLlamado INT)
BEGIN
    IF IFNULL(pLlamado, 1) = 2 THEN
        SELECT Id, Descripcion FROM TBL_VENDEDOR ORDER BY Descripcion;
    ELSE
        SELECT Id, Codigo, Descripcion, Porcentaje FROM TBL_VENDEDOR ORDER BY Codigo;
    END IF;
END$$

-- -1: the salesperson code is taken; 0: the name is taken.
CREATE PROCEDURE paVendedor_Ins(IN pId INT, IN pDescripcion VARCHAR(60), IN pCodigo INT, IN pPorcentaje DOUBLE, IN pUid INT)
BEGIN
    IF IFNULL(TRIM(pDescripcion), '') = '' OR pCodigo IS NULL THEN
        SELECT -3 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_VENDEDOR WHERE Codigo = pCodigo) THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_VENDEDOR WHERE Descripcion = TRIM(pDescripcion)) THEN
        SELECT 0 AS Resultado;
    ELSE
        INSERT INTO TBL_VENDEDOR (Codigo, Descripcion, Porcentaje, Id_Usuario, Fecha_Mod)
        VALUES (pCodigo, TRIM(pDescripcion), IFNULL(pPorcentaje, 0), pUid, NOW());
        SELECT LAST_INSERT_ID() AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paVendedor_Upd(IN pId INT, IN pDescripcion VARCHAR(60), IN pCodigo INT, IN pPorcentaje DOUBLE, IN pUid INT)
BEGIN
    IF IFNULL(TRIM(pDescripcion), '') = '' OR pCodigo IS NULL OR NOT EXISTS (SELECT 1 FROM TBL_VENDEDOR WHERE Id = pId) THEN
        SELECT -3 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_VENDEDOR WHERE Codigo = pCodigo AND Id <> pId) THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_VENDEDOR WHERE Descripcion = TRIM(pDescripcion) AND Id <> pId) THEN
        SELECT 0 AS Resultado;
    ELSE
        UPDATE TBL_VENDEDOR
           SET Codigo = pCodigo, Descripcion = TRIM(pDescripcion), Porcentaje = IFNULL(pPorcentaje, 0),
               Id_Usuario = pUid, Fecha_Mod = NOW()
         WHERE Id = pId;
        SELECT pId AS Resultado;
    END IF;
END$$

-- Refused while a customer or a work order names the salesperson.
CREATE PROCEDURE paVendedor_Del(IN pId INT)
BEGIN
    DECLARE vUso INT DEFAULT EXISTS (SELECT 1 FROM TBL_CLIENTES WHERE VENDEDOR = pId);
    SELECT vUso + EXISTS (SELECT 1 FROM TBL_ORDEN_TRABAJO WHERE Id_Vendedor = pId) INTO vUso;
    IF vUso > 0 THEN
        SELECT -1 AS Resultado;
    ELSE
        DELETE FROM TBL_VENDEDOR WHERE Id = pId;
        SELECT ROW_COUNT() AS Resultado;
    END IF;
END$$

-- pFiltro: "Where Codigo>=N and Descripcion like '%x%'" (or empty).
CREATE PROCEDURE paAyudaVendedor_Sel(IN pFiltro TEXT)
BEGIN
    SET @s = CONCAT('SELECT Codigo, DESCRIPCION FROM (SELECT Codigo, Descripcion AS DESCRIPCION FROM TBL_VENDEDOR) v ',
                    fnFiltro(pFiltro), ' ORDER BY Codigo');
    PREPARE st FROM @s; EXECUTE st; DEALLOCATE PREPARE st;
END$$

CREATE PROCEDURE paVendedor_Rpt()
BEGIN
    SELECT Id, Codigo, Descripcion, Porcentaje FROM TBL_VENDEDOR ORDER BY Codigo;
END$$

-- ---------------------------------------------------------------- beams
CREATE PROCEDURE paViga_Sel()
BEGIN
    SELECT Id, Viga, CONCAT(Viga, IF(IFNULL(Descripcion, '') = '', '', CONCAT(' - ', Descripcion))) AS Cadena, Descripcion
      FROM TBL_VIGA ORDER BY Viga;
END$$

CREATE PROCEDURE paViga_Ins(IN pId INT, IN pViga INT, IN pUid INT, IN pDescripcion VARCHAR(60))
BEGIN
    IF pViga IS NULL OR EXISTS (SELECT 1 FROM TBL_VIGA WHERE Viga = pViga) THEN
        SELECT 0 AS Resultado;
    ELSE
        INSERT INTO TBL_VIGA (Viga, Descripcion, Id_Usuario, Fecha_Mod) VALUES (pViga, TRIM(pDescripcion), pUid, NOW());
        SELECT LAST_INSERT_ID() AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paViga_Upd(IN pId INT, IN pViga INT, IN pUid INT, IN pDescripcion VARCHAR(60))
BEGIN
    IF pViga IS NULL OR NOT EXISTS (SELECT 1 FROM TBL_VIGA WHERE Id = pId)
       OR EXISTS (SELECT 1 FROM TBL_VIGA WHERE Viga = pViga AND Id <> pId) THEN
        SELECT 0 AS Resultado;
    ELSE
        UPDATE TBL_VIGA SET Viga = pViga, Descripcion = TRIM(pDescripcion), Id_Usuario = pUid, Fecha_Mod = NOW() WHERE Id = pId;
        SELECT pId AS Resultado;
    END IF;
END$$

-- Refused while a hang record or an express-process line uses the beam.
CREATE PROCEDURE paViga_Del(IN pId INT)
BEGIN
    DECLARE vUso INT DEFAULT 0;
    SELECT vUso + EXISTS (SELECT 1 FROM TBL_CONTROL_VIGA WHERE Id_Viga = pId) INTO vUso;
    SELECT vUso + EXISTS (SELECT 1 FROM TBL_PROCESO_EXPRESS_DETALLE WHERE Id_Viga = pId) INTO vUso;
    IF vUso > 0 THEN
        SELECT -1 AS Resultado;
    ELSE
        DELETE FROM TBL_VIGA WHERE Id = pId;
        SELECT ROW_COUNT() AS Resultado;
    END IF;
END$$

-- ---------------------------------------------------------------- services (guide line combo)
CREATE PROCEDURE paServicio_Sel()
BEGIN
    SELECT Servicio, Descripcion FROM TBL_SERVICIO ORDER BY Servicio;
END$$

-- ---------------------------------------------------------------- customers (soft delete: Eliminado = 1)
-- pFiltro: name, RUT or code typed; pRazon_Social: name (or ''); pBloqueado 1 = blocked customers, 0 = the others;
-- pVendedor: a WHERE fragment such as " and TBL_VENDEDOR.Codigo >=5 and TBL_VENDEDOR.Codigo <=20" (or '').
CREATE PROCEDURE paCliente_Sel(IN pFiltro VARCHAR(100), IN pRazon_Social VARCHAR(100), IN pBloqueado INT, IN pVendedor TEXT)
BEGIN
    SET @f = CONCAT('%', IFNULL(TRIM(pFiltro), ''), '%');
    SET @n = CONCAT('%', IFNULL(TRIM(pRazon_Social), ''), '%');
    SET @b = IFNULL(pBloqueado, 0);
    SET @s = CONCAT(
        'SELECT TBL_CLIENTES.Id, TBL_CLIENTES.RUT AS ClieRut, TBL_CLIENTES.RAZON_SOCIAL AS Razon_Social, ',
        'TBL_CLIENTES.DIRECCION AS Direccion, TBL_CIUDAD.Ciudad, TBL_COMUNA.Comuna, TBL_CLIENTES.TELEFONO AS Telefono, ',
        'TBL_CLIENTES.FAX AS Fax, TBL_CLIENTES.CONTACTO AS Contacto, TBL_CLIENTES.FONOCONTACTO AS FonoContacto, ',
        'TBL_CLIENTES.CONTACTO2 AS Contacto2, TBL_CLIENTES.FONOCONTACTO2 AS FonoContacto2, TBL_CLIENTES.CODIGO AS Codigo, ',
        'TBL_VENDEDOR.Descripcion AS DESCRIPCION ',
        'FROM TBL_CLIENTES LEFT JOIN TBL_CIUDAD ON TBL_CIUDAD.Id = TBL_CLIENTES.CIUDAD ',
        'LEFT JOIN TBL_COMUNA ON TBL_COMUNA.Id = TBL_CLIENTES.COMUNA ',
        'LEFT JOIN TBL_VENDEDOR ON TBL_VENDEDOR.Id = TBL_CLIENTES.VENDEDOR ',
        'WHERE TBL_CLIENTES.Eliminado = 0 AND TBL_CLIENTES.Bloqueado = ? ',
        'AND (TBL_CLIENTES.RUT LIKE ? OR TBL_CLIENTES.CODIGO LIKE ? OR TBL_CLIENTES.RAZON_SOCIAL LIKE ? OR TBL_CLIENTES.Nombre_Fantasia LIKE ?) ',
        'AND (TBL_CLIENTES.RAZON_SOCIAL LIKE ? OR TBL_CLIENTES.Nombre_Fantasia LIKE ?) ',
        fnFiltro(pVendedor), ' ORDER BY TBL_CLIENTES.RAZON_SOCIAL');
    PREPARE st FROM @s; EXECUTE st USING @b, @f, @f, @f, @f, @n, @n; DEALLOCATE PREPARE st;
END$$

CREATE PROCEDURE paClienteDatos_Sel(IN pId INT)
BEGIN
    SELECT c.Id, c.CODIGO, c.RUT, c.RAZON_SOCIAL, ci.Id_Region, c.CIUDAD, c.COMUNA, c.TELEFONO, c.FAX, c.CONTACTO,
           c.FONOCONTACTO, c.CONTACTO2, c.FONOCONTACTO2, c.VENDEDOR, c.COBRADOR, c.P_EXPRESS, c.P_NORMAL, c.Bloqueado,
           c.Fecha, c.Motivo, c.Nombre_Fantasia, c.Email, IFNULL(c.DIRECCION, '') AS DIRECCION,
           c.COND_VENTA AS Condicion_Venta, c.Giro
      FROM TBL_CLIENTES c LEFT JOIN TBL_CIUDAD ci ON ci.Id = c.CIUDAD
     WHERE c.Id = pId AND c.Eliminado = 0;
END$$

-- A row when the code already belongs to a customer.
CREATE PROCEDURE paClienteValidarCod(IN pCodigo VARCHAR(20))
BEGIN
    SELECT Id, CODIGO FROM TBL_CLIENTES WHERE CODIGO = TRIM(pCodigo) AND Eliminado = 0;
END$$

-- -1: the code belongs to a deleted customer (the screen offers to restore it); -2: the code or the RUT
-- belongs to a customer; -3: bad data.
CREATE PROCEDURE paCliente_Ins(IN pId INT, IN pCODIGO VARCHAR(20), IN pRUT VARCHAR(12), IN pRAZON_SOCIAL VARCHAR(100),
    IN pDIRECCION VARCHAR(70), IN pCOMUNA INT, IN pCIUDAD INT, IN pTELEFONO VARCHAR(40), IN pFAX VARCHAR(40),
    IN pCONTACTO VARCHAR(40), IN pFONOCONTACTO VARCHAR(40), IN pCONTACTO2 VARCHAR(40), IN pFONOCONTACTO2 VARCHAR(40),
    IN pCOBRADOR INT, IN pVENDEDOR INT, IN pP_NORMAL INT, IN pP_EXPRESS INT, IN pUid INT, IN pBloqueado INT,
    IN pMotivo VARCHAR(255), IN pNombre_Fantasia VARCHAR(100), IN pEmail VARCHAR(100), IN pCOND_VENTA INT, IN pGiro VARCHAR(100))
BEGIN
    IF IFNULL(TRIM(pCODIGO), '') = '' OR IFNULL(TRIM(pRUT), '') = '' OR IFNULL(TRIM(pRAZON_SOCIAL), '') = '' THEN
        SELECT -3 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_CLIENTES WHERE CODIGO = TRIM(pCODIGO) AND Eliminado = 1) THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_CLIENTES WHERE Eliminado = 0 AND (CODIGO = TRIM(pCODIGO) OR RUT = TRIM(pRUT))) THEN
        SELECT -2 AS Resultado;
    ELSE
        INSERT INTO TBL_CLIENTES (CODIGO, RUT, RAZON_SOCIAL, Nombre_Fantasia, DIRECCION, COMUNA, CIUDAD, TELEFONO, FAX,
               CONTACTO, FONOCONTACTO, CONTACTO2, FONOCONTACTO2, Email, Giro, COBRADOR, VENDEDOR, COND_VENTA,
               P_NORMAL, P_EXPRESS, Bloqueado, Motivo, Fecha, Eliminado, Id_Usuario, Fecha_Mod)
        VALUES (TRIM(pCODIGO), TRIM(pRUT), TRIM(pRAZON_SOCIAL), pNombre_Fantasia, pDIRECCION,
               (SELECT Id FROM TBL_COMUNA WHERE Id = pCOMUNA), (SELECT Id FROM TBL_CIUDAD WHERE Id = pCIUDAD),
               pTELEFONO, pFAX, pCONTACTO, pFONOCONTACTO, pCONTACTO2, pFONOCONTACTO2, pEmail, pGiro,
               (SELECT Id FROM TBL_COBRADORES WHERE Id = pCOBRADOR), (SELECT Id FROM TBL_VENDEDOR WHERE Id = pVENDEDOR),
               (SELECT Id FROM TBL_COND_VENTA WHERE Id = pCOND_VENTA),
               IFNULL(pP_NORMAL, 0), IFNULL(pP_EXPRESS, 0), IFNULL(pBloqueado, 0) <> 0, pMotivo, NOW(), 0, pUid, NOW());
        SELECT LAST_INSERT_ID() AS Resultado;
    END IF;
END$$

-- -1: the code belongs to another customer; -2: the RUT belongs to another customer; -3: not found or bad data.
CREATE PROCEDURE paCliente_Upd(IN pId INT, IN pCODIGO VARCHAR(20), IN pRUT VARCHAR(12), IN pRAZON_SOCIAL VARCHAR(100),
    IN pDIRECCION VARCHAR(70), IN pCOMUNA INT, IN pCIUDAD INT, IN pTELEFONO VARCHAR(40), IN pFAX VARCHAR(40),
    IN pCONTACTO VARCHAR(40), IN pFONOCONTACTO VARCHAR(40), IN pCONTACTO2 VARCHAR(40), IN pFONOCONTACTO2 VARCHAR(40),
    IN pCOBRADOR INT, IN pVENDEDOR INT, IN pP_NORMAL INT, IN pP_EXPRESS INT, IN pUid INT, IN pBloqueado INT,
    IN pMotivo VARCHAR(255), IN pNombre_Fantasia VARCHAR(100), IN pEmail VARCHAR(100), IN pCOND_VENTA INT, IN pGiro VARCHAR(100))
BEGIN
    IF IFNULL(TRIM(pCODIGO), '') = '' OR IFNULL(TRIM(pRUT), '') = '' OR IFNULL(TRIM(pRAZON_SOCIAL), '') = ''
       OR NOT EXISTS (SELECT 1 FROM TBL_CLIENTES WHERE Id = pId AND Eliminado = 0) THEN
        SELECT -3 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_CLIENTES WHERE CODIGO = TRIM(pCODIGO) AND Id <> pId) THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_CLIENTES WHERE RUT = TRIM(pRUT) AND Eliminado = 0 AND Id <> pId) THEN
        SELECT -2 AS Resultado;
    ELSE
        UPDATE TBL_CLIENTES
           SET CODIGO = TRIM(pCODIGO), RUT = TRIM(pRUT), RAZON_SOCIAL = TRIM(pRAZON_SOCIAL), Nombre_Fantasia = pNombre_Fantasia,
               DIRECCION = pDIRECCION, COMUNA = (SELECT Id FROM TBL_COMUNA WHERE Id = pCOMUNA),
               CIUDAD = (SELECT Id FROM TBL_CIUDAD WHERE Id = pCIUDAD), TELEFONO = pTELEFONO, FAX = pFAX,
               CONTACTO = pCONTACTO, FONOCONTACTO = pFONOCONTACTO, CONTACTO2 = pCONTACTO2, FONOCONTACTO2 = pFONOCONTACTO2,
               Email = pEmail, Giro = pGiro, COBRADOR = (SELECT Id FROM TBL_COBRADORES WHERE Id = pCOBRADOR),
               VENDEDOR = (SELECT Id FROM TBL_VENDEDOR WHERE Id = pVENDEDOR),
               COND_VENTA = (SELECT Id FROM TBL_COND_VENTA WHERE Id = pCOND_VENTA),
               P_NORMAL = IFNULL(pP_NORMAL, 0), P_EXPRESS = IFNULL(pP_EXPRESS, 0), Bloqueado = IFNULL(pBloqueado, 0) <> 0,
               Motivo = pMotivo, Id_Usuario = pUid, Fecha_Mod = NOW()
         WHERE Id = pId;
        SELECT pId AS Resultado;
    END IF;
END$$

-- Restores the deleted customer holding the code; 0 when there is none.
CREATE PROCEDURE paClienteActualizarEliminar_Upd(IN pCodigo INT)
BEGIN
    UPDATE TBL_CLIENTES SET Eliminado = 0, Fecha_Mod = NOW()
     WHERE Eliminado = 1 AND CODIGO REGEXP '^[0-9]+$' AND CAST(CODIGO AS UNSIGNED) = pCodigo;
    SELECT ROW_COUNT() AS Resultado;
END$$

CREATE PROCEDURE paClienteEliminar_Upd(IN pId INT, IN pUid INT)
BEGIN
    UPDATE TBL_CLIENTES SET Eliminado = 1, Id_Usuario = pUid, Fecha_Mod = NOW() WHERE Id = pId AND Eliminado = 0;
    SELECT ROW_COUNT() AS Resultado;
END$$

-- pFiltro: "where Rut like '%r%' and Razon_Social like '%n%'".
CREATE PROCEDURE paAyudaCliente_Sel(IN pFiltro TEXT)
BEGIN
    SET @s = CONCAT('SELECT Rut, RAZON_SOCIAL FROM (SELECT RUT AS Rut, RAZON_SOCIAL, Nombre_Fantasia, CODIGO ',
                    'FROM TBL_CLIENTES WHERE Eliminado = 0) c ', fnFiltro(pFiltro), ' ORDER BY RAZON_SOCIAL');
    PREPARE st FROM @s; EXECUTE st; DEALLOCATE PREPARE st;
END$$

-- The guide screen accepts exactly one row: by Id when one was picked, else by code or RUT (blocked customers excluded).
CREATE PROCEDURE paIGuiaClientes_Sel(IN pCodigo VARCHAR(20), IN pId_Cliente INT)
BEGIN
    SELECT RAZON_SOCIAL, Id FROM TBL_CLIENTES
     WHERE Eliminado = 0 AND Bloqueado = 0
       AND IF(IFNULL(pId_Cliente, 0) > 0, Id = pId_Cliente, CODIGO = TRIM(pCodigo) OR RUT = TRIM(pCodigo))
     ORDER BY Id;
END$$

-- pCodigo: customer code or RUT ('' = all; RUT with or without the check digit); pNombre: part of the name ('' = all).
CREATE PROCEDURE paCliente_Rpt(IN pCodigo VARCHAR(100), IN pNombre VARCHAR(100), IN pBloqueado INT,
                               IN pCodVendedorInicio INT, IN pCodVendedorHasta INT)
BEGIN
    SELECT c.Id AS ID, c.RUT AS ClieRut, c.RAZON_SOCIAL, c.Fecha, c.DIRECCION, ci.Ciudad, co.Comuna, c.TELEFONO, c.FAX,
           c.CONTACTO, c.FONOCONTACTO, c.CONTACTO2, c.FONOCONTACTO2, c.CODIGO, c.P_NORMAL, c.P_EXPRESS, c.Bloqueado,
           c.Motivo, c.Nombre_Fantasia AS Expr1, IF(c.Id_Usuario = -1, 'Administrador', u.NombreUsuario) AS NombreUsuario,
           v.Descripcion AS DESCRIPCION
      FROM TBL_CLIENTES c
      LEFT JOIN TBL_CIUDAD ci ON ci.Id = c.CIUDAD
      LEFT JOIN TBL_COMUNA co ON co.Id = c.COMUNA
      LEFT JOIN TBL_VENDEDOR v ON v.Id = c.VENDEDOR
      LEFT JOIN TBL_USUARIO u ON u.Id = c.Id_Usuario
     WHERE c.Eliminado = 0 AND c.Bloqueado = IFNULL(pBloqueado, 0)
       AND (IFNULL(TRIM(pCodigo), '') = '' OR c.RUT LIKE CONCAT('%', TRIM(pCodigo), '%') OR c.CODIGO LIKE CONCAT('%', TRIM(pCodigo), '%')
            OR c.RAZON_SOCIAL LIKE CONCAT('%', TRIM(pCodigo), '%') OR c.Nombre_Fantasia LIKE CONCAT('%', TRIM(pCodigo), '%'))
       AND (IFNULL(TRIM(pNombre), '') = '' OR c.RAZON_SOCIAL LIKE CONCAT('%', TRIM(pNombre), '%')
            OR c.Nombre_Fantasia LIKE CONCAT('%', TRIM(pNombre), '%'))
       AND (IFNULL(pCodVendedorInicio, 0) = 0 OR v.Codigo >= pCodVendedorInicio)
       AND (IFNULL(pCodVendedorHasta, 0) = 0 OR v.Codigo <= pCodVendedorHasta)
     ORDER BY c.RAZON_SOCIAL;
END$$

-- ---------------------------------------------------------------- products (soft delete: Eliminado = 1)
-- pFiltro: customer code, or RUT with or without its check digit ('' = all); pDescripcion: part of the description.
CREATE PROCEDURE paProductos_Sel(IN pFiltro VARCHAR(20), IN pDescripcion VARCHAR(100))
BEGIN
    SELECT p.Id, c.CODIGO AS CodCliente, c.RAZON_SOCIAL AS Razon_Social, p.CODIGO_PROD AS Codigo_Prod,
           p.COD_COMP AS Cod_Comp, p.DESCRIPCION AS Descripcion, c.Nombre_Fantasia
      FROM TBL_PRODUCTOS p JOIN TBL_CLIENTES c ON c.Id = p.Id_Cliente
     WHERE p.Eliminado = 0 AND c.Eliminado = 0
       AND (IFNULL(TRIM(pFiltro), '') = '' OR c.CODIGO = TRIM(pFiltro) OR c.RUT = TRIM(pFiltro)
            OR LEFT(c.RUT, CHAR_LENGTH(c.RUT) - 2) = TRIM(pFiltro))
       AND p.DESCRIPCION LIKE CONCAT('%', IFNULL(TRIM(pDescripcion), ''), '%')
     ORDER BY c.CODIGO, p.CODIGO_PROD;
END$$

CREATE PROCEDURE paProductos_Rpt(IN pCodigo VARCHAR(20), IN pDescripcion VARCHAR(100))
BEGIN
    SELECT p.Id, c.CODIGO AS CODCLIENTE, c.Nombre_Fantasia, p.CODIGO_PROD, p.COD_COMP, p.DESCRIPCION
      FROM TBL_PRODUCTOS p JOIN TBL_CLIENTES c ON c.Id = p.Id_Cliente
     WHERE p.Eliminado = 0 AND c.Eliminado = 0
       AND (IFNULL(TRIM(pCodigo), '') = '' OR c.CODIGO = TRIM(pCodigo) OR c.RUT = TRIM(pCodigo)
            OR LEFT(c.RUT, CHAR_LENGTH(c.RUT) - 2) = TRIM(pCodigo))
       AND p.DESCRIPCION LIKE CONCAT('%', IFNULL(TRIM(pDescripcion), ''), '%')
     ORDER BY c.CODIGO, p.CODIGO_PROD;
END$$

-- The product (by Id) with its customer; N_Codigo is the product's own code.
CREATE PROCEDURE paProductosClientes_Sel(IN pLlamado INT, IN pId_Producto INT)
BEGIN
    SELECT c.RAZON_SOCIAL, c.Id, p.CODIGO_PROD AS N_Codigo, p.DESCRIPCION AS Descripcion
      FROM TBL_PRODUCTOS p JOIN TBL_CLIENTES c ON c.Id = p.Id_Cliente
     WHERE p.Id = pId_Producto;
END$$

-- The customer (by code) with its highest product code (NULL when it has none) for numbering a new product.
CREATE PROCEDURE paProductosClientes2_Sel(IN pCodigo VARCHAR(20))
BEGIN
    SELECT c.RAZON_SOCIAL, c.Id, (SELECT MAX(p.CODIGO_PROD) FROM TBL_PRODUCTOS p WHERE p.Id_Cliente = c.Id) AS N_Codigo,
           '' AS Descripcion
      FROM TBL_CLIENTES c
     WHERE c.CODIGO = TRIM(pCodigo) AND c.Eliminado = 0;
END$$

-- COD_COMP = customer code followed by the product code in four digits (what the screen shows); it is
-- rebuilt here from the customer's code.
CREATE PROCEDURE paProductos_Ins(IN pId INT, IN pDescripcion VARCHAR(100), IN pId_Cliente INT, IN pCodigo INT,
                                 IN pCodComp VARCHAR(20), IN pUid INT)
BEGIN
    DECLARE vCodComp VARCHAR(20) DEFAULT (SELECT CONCAT(CODIGO, LPAD(pCodigo, GREATEST(4, CHAR_LENGTH(pCodigo)), '0'))
                                            FROM TBL_CLIENTES WHERE Id = pId_Cliente AND Eliminado = 0);
    IF vCodComp IS NULL OR IFNULL(pCodigo, 0) <= 0 OR IFNULL(TRIM(pDescripcion), '') = '' THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_PRODUCTOS WHERE (Id_Cliente = pId_Cliente AND CODIGO_PROD = pCodigo) OR COD_COMP = vCodComp) THEN
        SELECT 0 AS Resultado;
    ELSE
        INSERT INTO TBL_PRODUCTOS (Id_Cliente, CODIGO_PROD, COD_COMP, DESCRIPCION, Eliminado, Id_Usuario, Fecha_Mod)
        VALUES (pId_Cliente, pCodigo, vCodComp, TRIM(pDescripcion), 0, pUid, NOW());
        SELECT LAST_INSERT_ID() AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paProductos_Upd(IN pId INT, IN pDescripcion VARCHAR(100), IN pId_Cliente INT, IN pCodigo INT,
                                 IN pCodComp VARCHAR(20), IN pUid INT)
BEGIN
    DECLARE vCodComp VARCHAR(20) DEFAULT (SELECT CONCAT(CODIGO, LPAD(pCodigo, GREATEST(4, CHAR_LENGTH(pCodigo)), '0'))
                                            FROM TBL_CLIENTES WHERE Id = pId_Cliente AND Eliminado = 0);
    IF vCodComp IS NULL OR IFNULL(pCodigo, 0) <= 0 OR IFNULL(TRIM(pDescripcion), '') = ''
       OR NOT EXISTS (SELECT 1 FROM TBL_PRODUCTOS WHERE Id = pId AND Eliminado = 0) THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_PRODUCTOS
                    WHERE Id <> pId AND ((Id_Cliente = pId_Cliente AND CODIGO_PROD = pCodigo) OR COD_COMP = vCodComp)) THEN
        SELECT 0 AS Resultado;
    ELSE
        UPDATE TBL_PRODUCTOS
           SET Id_Cliente = pId_Cliente, CODIGO_PROD = pCodigo, COD_COMP = vCodComp, DESCRIPCION = TRIM(pDescripcion),
               Id_Usuario = pUid, Fecha_Mod = NOW()
         WHERE Id = pId;
        SELECT pId AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paProductosEliminar_Upd(IN pId INT, IN pUid INT)
BEGIN
    UPDATE TBL_PRODUCTOS SET Eliminado = 1, Id_Usuario = pUid, Fecha_Mod = NOW() WHERE Id = pId AND Eliminado = 0;
    SELECT ROW_COUNT() AS Resultado;
END$$

-- The composite code and Id of a product (guide and express-process grids).
CREATE PROCEDURE paGuiaNomProducto_Sel(IN pId_Producto INT)
BEGIN
    SELECT COD_COMP AS COD_Comp, Id AS Id_Producto, DESCRIPCION AS Descripcion
      FROM TBL_PRODUCTOS WHERE Id = pId_Producto AND Eliminado = 0;
END$$

-- ---------------------------------------------------------------- users report (each active user with the forms it may open)
CREATE PROCEDURE paUsuario_Rpt()
BEGIN
    SELECT u.NombreUsuario, u.Nombre, f.NOMBRE AS FORMULARIO
      FROM TBL_USUARIO u
      LEFT JOIN TBL_PRIVILEGIO p ON p.Id_Usuario = u.Id AND p.Id_Menu = u.Menu AND p.Leer = 1
      LEFT JOIN TBL_FORMULARIO f ON f.Id = p.Id_Formulario AND f.Id_Menu = p.Id_Menu
     WHERE u.Activo = 1
     ORDER BY u.NombreUsuario, f.Orden, f.Id;
END$$

DELIMITER ;
