-- Reception guides, work orders (OT), hanging programs: tables and procedures (MariaDB).
-- Loaded after 00_funciones.sql, 10_base.sql and 20_maestros.sql into the same database.
-- Guide states (ESTADO_GUIA of guide header and line): 1 Programada Incompleta, 2 Programada Completa,
-- 3 Sin Programar, 4 Anulada. Guide line Borrado: 0 active, 1 deleted, 2 rejected.
-- Pending quantity of a guide line = CANTIDAD - sum of CANTIDAD of its lines in programs not deleted.

CREATE TABLE TBL_GUIA_ENCABEZADO (
    Id INT AUTO_INCREMENT PRIMARY KEY,
    NRO_GUIA DECIMAL(18,0) NOT NULL,
    DOC_REFERENCIA DECIMAL(18,0) NULL,
    FECHA DATETIME NULL,
    FEC_COMPROMISO DATETIME NULL,
    Id_Cliente INT NOT NULL,
    GLOSA VARCHAR(255) NULL,
    TOTAL INT NOT NULL DEFAULT 0,
    ESTADO_GUIA TINYINT NOT NULL DEFAULT 3,
    Pendiente BIT(1) NOT NULL DEFAULT b'0',
    Anulada BIT(1) NOT NULL DEFAULT b'0',
    Id_Usuario INT NULL,
    Fecha_Mod DATETIME NULL,
    UNIQUE KEY UQ_GUIA_NRO (NRO_GUIA),
    KEY IX_GUIA_CLIENTE (Id_Cliente),
    KEY IX_GUIA_FECHA (FECHA)
);

CREATE TABLE TBL_GUIA_DETALLE (
    Id INT AUTO_INCREMENT PRIMARY KEY,
    Id_Guia INT NOT NULL,
    Id_Cliente INT NULL,
    LINEA INT NOT NULL DEFAULT 0,
    Id_Producto INT NULL,
    COD_COMP VARCHAR(20) NULL,
    DESCRIPCION VARCHAR(100) NULL,
    CANTIDAD DECIMAL(18,0) NOT NULL DEFAULT 0,
    SERVICIO VARCHAR(40) NULL,
    ESTADO_GUIA TINYINT NOT NULL DEFAULT 3,
    CANT_PROGRAMADA DECIMAL(18,0) NOT NULL DEFAULT 0,
    Borrado TINYINT NOT NULL DEFAULT 0,
    Id_Usuario INT NULL,
    Fecha_Mod DATETIME NULL,
    KEY IX_GUIADET_GUIA (Id_Guia),
    CONSTRAINT FK_GUIADET_GUIA FOREIGN KEY (Id_Guia) REFERENCES TBL_GUIA_ENCABEZADO (Id)
);

CREATE TABLE TBL_ORDEN_TRABAJO (
    Id INT AUTO_INCREMENT PRIMARY KEY,
    Nro_Orden INT NOT NULL,
    Id_GUIA INT NOT NULL,
    FechaOT DATETIME NULL,
    Facturar VARCHAR(100) NULL,
    FacturarRut VARCHAR(12) NULL,
    TipoServicio SMALLINT NOT NULL DEFAULT 0,
    Contado VARCHAR(50) NULL,
    Documentado VARCHAR(50) NULL,
    CtaCte VARCHAR(50) NULL,
    Despachar SMALLINT NOT NULL DEFAULT 0,
    Valor_Flete INT NOT NULL DEFAULT 0,
    DireccionFlete VARCHAR(150) NULL,
    Observacion VARCHAR(255) NULL,
    ValorAd1 INT NOT NULL DEFAULT 0,
    ValorAd2 INT NOT NULL DEFAULT 0,
    ValorAd3 INT NOT NULL DEFAULT 0,
    Id_Vendedor INT NULL,
    Anulada BIT(1) NOT NULL DEFAULT b'0',
    Id_Usuario INT NULL,
    Fecha_Mod DATETIME NULL,
    UNIQUE KEY UQ_OT_NRO (Nro_Orden),
    KEY IX_OT_GUIA (Id_GUIA),
    CONSTRAINT FK_OT_GUIA FOREIGN KEY (Id_GUIA) REFERENCES TBL_GUIA_ENCABEZADO (Id)
);

CREATE TABLE TBL_ORDEN_TRABAJO_DETALLE (
    Id INT AUTO_INCREMENT PRIMARY KEY,
    Id_OT INT NOT NULL,
    Id_GuiaDet INT NOT NULL,
    Precio INT NOT NULL DEFAULT 0,
    Prioridad SMALLINT NOT NULL DEFAULT 0,
    Id_Usuario INT NULL,
    Fecha_Mod DATETIME NULL,
    KEY IX_OTDET_OT (Id_OT),
    KEY IX_OTDET_GUIADET (Id_GuiaDet),
    CONSTRAINT FK_OTDET_OT FOREIGN KEY (Id_OT) REFERENCES TBL_ORDEN_TRABAJO (Id),
    CONSTRAINT FK_OTDET_GUIADET FOREIGN KEY (Id_GuiaDet) REFERENCES TBL_GUIA_DETALLE (Id)
);

CREATE TABLE TBL_PROGRAMA_ENCABEZADO (
    Id INT AUTO_INCREMENT PRIMARY KEY,
    NRO_PROGRAMA DECIMAL(18,0) NOT NULL,
    FECHA DATETIME NULL,
    F_INICIO DATETIME NULL,
    F_TERMINO DATETIME NULL,
    Turno INT NULL,
    Borrado BIT(1) NOT NULL DEFAULT b'0',
    Id_Usuario INT NULL,
    Fecha_Mod DATETIME NULL,
    UNIQUE KEY UQ_PROGRAMA_NRO (NRO_PROGRAMA)
);

CREATE TABLE TBL_PROGRAMA_DETALLE (
    Id INT AUTO_INCREMENT PRIMARY KEY,
    Id_Programa INT NOT NULL,
    Id_Guia INT NULL,
    Id_GuiaDet INT NULL,
    Id_Cliente INT NULL,
    Id_Producto INT NULL,
    LINEA INT NOT NULL DEFAULT 0,
    COD_COMP VARCHAR(20) NULL,
    DESCRIPCION VARCHAR(100) NULL,
    CANTIDAD DECIMAL(18,0) NOT NULL DEFAULT 0,
    CantidadCoinciden BIT(1) NOT NULL DEFAULT b'0',
    Prioridad SMALLINT NOT NULL DEFAULT -1,
    Fecha_Programa DATETIME NULL,
    Glosa VARCHAR(50) NULL,
    CANT_COLGADO DECIMAL(18,0) NOT NULL DEFAULT 0,
    CANT_DESCOLGADO DECIMAL(18,0) NOT NULL DEFAULT 0,
    KILOS_DESCOL DECIMAL(14,3) NOT NULL DEFAULT 0,
    Control_Calidad INT NOT NULL DEFAULT 0,
    Reproceso INT NOT NULL DEFAULT 0,
    Merma INT NOT NULL DEFAULT 0,
    Total_Control INT NOT NULL DEFAULT 0,
    MotivoMerma VARCHAR(100) NULL,
    ESTADO_GUIA BIT(1) NOT NULL DEFAULT b'0',
    Marca BIT(1) NOT NULL DEFAULT b'0',
    Id_TurnoCC INT NULL,
    Id_Usuario INT NULL,
    Fecha_Mod DATETIME NULL,
    KEY IX_PRGDET_PROGRAMA (Id_Programa),
    KEY IX_PRGDET_GUIADET (Id_GuiaDet),
    KEY IX_PRGDET_GUIA (Id_Guia),
    CONSTRAINT FK_PRGDET_PROGRAMA FOREIGN KEY (Id_Programa) REFERENCES TBL_PROGRAMA_ENCABEZADO (Id)
);

-- Scratch for the work-order list report: filled by paConsOT_rpt_ins, read by paConsOT_rpt.
CREATE TABLE TBL_TMP_CONS_OT (
    Id INT AUTO_INCREMENT PRIMARY KEY,
    Nro_Orden DECIMAL(18,0) NULL,
    RAZON_SOCIAL VARCHAR(100) NULL,
    Fecha DATETIME NULL,
    NRO_GUIA DECIMAL(18,0) NULL,
    DESCRIPCION VARCHAR(100) NULL,
    DOC_REFERENCIA DECIMAL(18,0) NULL,
    Precio DECIMAL(18,0) NULL
);

DELIMITER $$

-- ============================================================ guide state upkeep (used here and by 40_produccion)
-- Recomputes for one guide: each line's programmed quantity (CANT_PROGRAMADA = sum of its lines in programs
-- not deleted) and state, the header state, TOTAL (sum of active lines) and Pendiente (some active line
-- still has quantity to program). Call it after inserting/changing/removing program lines of a guide.
CREATE PROCEDURE paGuiaEstado_Act(IN pIdGuia INT)
BEGIN
    DECLARE vAnulada INT DEFAULT 0;
    SELECT Anulada + 0 INTO vAnulada FROM TBL_GUIA_ENCABEZADO WHERE Id = pIdGuia;
    UPDATE TBL_GUIA_DETALLE d
       SET d.CANT_PROGRAMADA = (SELECT COALESCE(SUM(pd.CANTIDAD), 0)
                                  FROM TBL_PROGRAMA_DETALLE pd
                                  JOIN TBL_PROGRAMA_ENCABEZADO pe ON pe.Id = pd.Id_Programa AND pe.Borrado = 0
                                 WHERE pd.Id_GuiaDet = d.Id),
           d.ESTADO_GUIA = CASE WHEN vAnulada = 1 THEN 4
                                WHEN d.CANT_PROGRAMADA = 0 THEN 3
                                WHEN d.CANT_PROGRAMADA >= d.CANTIDAD THEN 2
                                ELSE 1 END
     WHERE d.Id_Guia = pIdGuia;
    UPDATE TBL_GUIA_ENCABEZADO g
       SET g.TOTAL = COALESCE((SELECT SUM(d.CANTIDAD) FROM TBL_GUIA_DETALLE d
                                WHERE d.Id_Guia = g.Id AND d.Borrado = 0), g.TOTAL),
           g.ESTADO_GUIA = CASE
               WHEN g.Anulada = 1 THEN 4
               WHEN NOT EXISTS (SELECT 1 FROM TBL_GUIA_DETALLE d
                                 WHERE d.Id_Guia = g.Id AND d.Borrado = 0 AND d.CANT_PROGRAMADA > 0) THEN 3
               WHEN EXISTS (SELECT 1 FROM TBL_GUIA_DETALLE d
                             WHERE d.Id_Guia = g.Id AND d.Borrado = 0 AND d.CANT_PROGRAMADA < d.CANTIDAD) THEN 1
               ELSE 2 END,
           g.Pendiente = IF(g.Anulada = 0 AND EXISTS (SELECT 1 FROM TBL_GUIA_DETALLE d
                             WHERE d.Id_Guia = g.Id AND d.Borrado = 0 AND d.CANT_PROGRAMADA < d.CANTIDAD), b'1', b'0')
     WHERE g.Id = pIdGuia;
END$$

-- Quantity of a guide line not yet in a program (0 for a deleted/rejected line or a voided guide).
CREATE FUNCTION fnGuiaDetPendiente(pIdGuiaDet INT) RETURNS DECIMAL(18,0) READS SQL DATA
BEGIN
    DECLARE v DECIMAL(18,0);
    SELECT d.CANTIDAD - COALESCE((SELECT SUM(pd.CANTIDAD) FROM TBL_PROGRAMA_DETALLE pd
                                   JOIN TBL_PROGRAMA_ENCABEZADO pe ON pe.Id = pd.Id_Programa AND pe.Borrado = 0
                                  WHERE pd.Id_GuiaDet = d.Id), 0)
      INTO v
      FROM TBL_GUIA_DETALLE d JOIN TBL_GUIA_ENCABEZADO g ON g.Id = d.Id_Guia
     WHERE d.Id = pIdGuiaDet AND d.Borrado = 0 AND g.Anulada = 0;
    RETURN COALESCE(v, 0);
END$$

-- State text of ESTADO_GUIA.
CREATE FUNCTION fnEstadoGuia(p INT) RETURNS VARCHAR(30) DETERMINISTIC
    RETURN ELT(p, 'Programada Incompleta', 'Programada Completa', 'Sin Programar', 'Anulada')$$

-- Two-letter code of ESTADO_GUIA, as the printed listings hold it.
CREATE FUNCTION fnEstadoGuiaCod(p INT) RETURNS VARCHAR(2) DETERMINISTIC
    RETURN ELT(p, 'PI', 'PC', 'SP', 'AN')$$

-- ============================================================ reception guides
CREATE PROCEDURE paGuiaValorMaximo_Sel()
BEGIN
    SELECT MAX(NRO_GUIA) AS n_mayor FROM TBL_GUIA_ENCABEZADO;
END$$

-- Two result sets always: header, lines (not deleted/rejected). Id 0 or -1 gives both empty.
CREATE PROCEDURE paGuiaCargar_Sel(IN pId INT)
BEGIN
    SELECT g.Id, c.RAZON_SOCIAL, g.TOTAL, c.RUT, g.DOC_REFERENCIA, g.GLOSA AS Glosa, g.NRO_GUIA, g.FECHA,
           g.FEC_COMPROMISO, g.Pendiente, g.Id_Cliente,
           (SELECT MIN(pd.Id_Programa) FROM TBL_PROGRAMA_DETALLE pd
              JOIN TBL_PROGRAMA_ENCABEZADO pe ON pe.Id = pd.Id_Programa AND pe.Borrado = 0
             WHERE pd.Id_Guia = g.Id) AS Id_Prg
      FROM TBL_GUIA_ENCABEZADO g JOIN TBL_CLIENTES c ON c.Id = g.Id_Cliente
     WHERE g.Id = pId;
    SELECT d.Id, d.COD_COMP, d.Id_Producto, d.DESCRIPCION AS Descripcion, d.CANTIDAD AS Cantidad,
           d.SERVICIO AS servicio
      FROM TBL_GUIA_DETALLE d
     WHERE d.Id_Guia = pId AND d.Borrado = 0
     ORDER BY d.LINEA, d.Id;
END$$

-- >0 new guide Id; 0 the guide number exists. Pendiente is kept by paGuiaEstado_Act.
CREATE PROCEDURE paGuia_Ins(IN pId INT, IN pGlosa VARCHAR(255), IN pFecComp VARCHAR(30), IN pDocRef DECIMAL(18,0),
    IN pIdCliente INT, IN pFecha VARCHAR(30), IN pNroGuia DECIMAL(18,0), IN pCantidad INT, IN pUid INT, IN pPendiente INT)
BEGIN
    IF EXISTS (SELECT 1 FROM TBL_GUIA_ENCABEZADO WHERE NRO_GUIA = pNroGuia) THEN
        SELECT 0 AS Resultado;
    ELSE
        INSERT INTO TBL_GUIA_ENCABEZADO (NRO_GUIA, DOC_REFERENCIA, FECHA, FEC_COMPROMISO, Id_Cliente, GLOSA, TOTAL,
                                         ESTADO_GUIA, Pendiente, Id_Usuario, Fecha_Mod)
        VALUES (pNroGuia, pDocRef, fnFecha(pFecha), fnFecha(pFecComp), pIdCliente, pGlosa, COALESCE(pCantidad, 0),
                3, b'1', pUid, NOW());
        SELECT LAST_INSERT_ID() AS Resultado;
    END IF;
END$$

-- >0 guide Id; 0 the number belongs to another guide; -1 missing or voided guide.
CREATE PROCEDURE paGuia_Upd(IN pId INT, IN pGlosa VARCHAR(255), IN pFecComp VARCHAR(30), IN pDocRef DECIMAL(18,0),
    IN pIdCliente INT, IN pFecha VARCHAR(30), IN pNroGuia DECIMAL(18,0), IN pCantidad INT, IN pUid INT, IN pPendiente INT)
BEGIN
    IF NOT EXISTS (SELECT 1 FROM TBL_GUIA_ENCABEZADO WHERE Id = pId AND Anulada = 0) THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_GUIA_ENCABEZADO WHERE NRO_GUIA = pNroGuia AND Id <> pId) THEN
        SELECT 0 AS Resultado;
    ELSE
        UPDATE TBL_GUIA_ENCABEZADO
           SET NRO_GUIA = pNroGuia, DOC_REFERENCIA = pDocRef, FECHA = fnFecha(pFecha), FEC_COMPROMISO = fnFecha(pFecComp),
               Id_Cliente = pIdCliente, GLOSA = pGlosa, TOTAL = COALESCE(pCantidad, TOTAL), Id_Usuario = pUid, Fecha_Mod = NOW()
         WHERE Id = pId;
        CALL paGuiaEstado_Act(pId);
        SELECT pId AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paGuiaDetalle_Ins(IN pId INT, IN pIdCliente INT, IN pIdGuia INT, IN pLinea INT, IN pIdProducto INT,
    IN pCantidad DECIMAL(18,0), IN pUid INT, IN pCodigo VARCHAR(20), IN pProducto VARCHAR(100), IN pServicio VARCHAR(40))
BEGIN
    IF NOT EXISTS (SELECT 1 FROM TBL_GUIA_ENCABEZADO WHERE Id = pIdGuia AND Anulada = 0) OR COALESCE(pCantidad, 0) <= 0 THEN
        SELECT 0 AS Resultado;
    ELSE
        INSERT INTO TBL_GUIA_DETALLE (Id_Guia, Id_Cliente, LINEA, Id_Producto, COD_COMP, DESCRIPCION, CANTIDAD, SERVICIO,
                                      ESTADO_GUIA, Id_Usuario, Fecha_Mod)
        VALUES (pIdGuia, pIdCliente, pLinea, pIdProducto, pCodigo, pProducto, pCantidad, pServicio, 3, pUid, NOW());
        SELECT LAST_INSERT_ID() INTO @paGuiaDet_Id;
        CALL paGuiaEstado_Act(pIdGuia);
        SELECT @paGuiaDet_Id AS Resultado;
    END IF;
END$$

-- Refused (0) when the new quantity is below what is already programmed for the line.
CREATE PROCEDURE paGuiaDetalle_Upd(IN pId INT, IN pIdProducto INT, IN pCantidad DECIMAL(18,0), IN pUid INT,
    IN pCodigo VARCHAR(20), IN pProducto VARCHAR(100), IN pServicio VARCHAR(40))
BEGIN
    DECLARE vGuia INT DEFAULT NULL;
    SELECT Id_Guia INTO vGuia FROM TBL_GUIA_DETALLE WHERE Id = pId AND Borrado = 0;
    IF vGuia IS NULL OR COALESCE(pCantidad, 0) <= 0
       OR pCantidad < (SELECT CANTIDAD - fnGuiaDetPendiente(Id) FROM TBL_GUIA_DETALLE WHERE Id = pId) THEN
        SELECT 0 AS Resultado;
    ELSE
        UPDATE TBL_GUIA_DETALLE
           SET Id_Producto = pIdProducto, CANTIDAD = pCantidad, COD_COMP = pCodigo, DESCRIPCION = pProducto,
               SERVICIO = pServicio, Id_Usuario = pUid, Fecha_Mod = NOW()
         WHERE Id = pId;
        CALL paGuiaEstado_Act(vGuia);
        SELECT pId AS Resultado;
    END IF;
END$$

-- Borrado 1: manual delete, refused once the line is in a program. Borrado 2: line rejected on a
-- programmed guide; its program lines go too, refused once something of it is hung.
-- Returns 1 done, 2 refused.
CREATE PROCEDURE paGuiaCargar_Del(IN pId INT, IN pBorrado INT)
BEGIN
    DECLARE vGuia INT DEFAULT NULL;
    SELECT Id_Guia INTO vGuia FROM TBL_GUIA_DETALLE WHERE Id = pId AND Borrado = 0;
    IF vGuia IS NULL OR pBorrado NOT IN (1, 2) THEN
        SELECT 2 AS Resultado;
    ELSEIF pBorrado = 1 AND EXISTS (SELECT 1 FROM TBL_PROGRAMA_DETALLE pd
                                      JOIN TBL_PROGRAMA_ENCABEZADO pe ON pe.Id = pd.Id_Programa AND pe.Borrado = 0
                                     WHERE pd.Id_GuiaDet = pId) THEN
        SELECT 2 AS Resultado;
    ELSEIF pBorrado = 2 AND EXISTS (SELECT 1 FROM TBL_PROGRAMA_DETALLE
                                     WHERE Id_GuiaDet = pId AND (CANT_COLGADO > 0 OR CANT_DESCOLGADO > 0)) THEN
        SELECT 2 AS Resultado;
    ELSE
        DELETE FROM TBL_PROGRAMA_DETALLE WHERE Id_GuiaDet = pId;
        DELETE FROM TBL_ORDEN_TRABAJO_DETALLE WHERE Id_GuiaDet = pId;
        UPDATE TBL_GUIA_DETALLE SET Borrado = pBorrado, Fecha_Mod = NOW() WHERE Id = pId;
        CALL paGuiaEstado_Act(vGuia);
        SELECT 1 AS Resultado;
    END IF;
END$$

-- Voids a guide: >0 done (also when already void); -1 refused (it has a work order or programmed lines);
-- 0 no such guide.
CREATE PROCEDURE paGuiaAnulada_Del(IN pId INT, IN pUid INT)
BEGIN
    IF NOT EXISTS (SELECT 1 FROM TBL_GUIA_ENCABEZADO WHERE Id = pId) THEN
        SELECT 0 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_GUIA_ENCABEZADO WHERE Id = pId AND Anulada = 1) THEN
        SELECT pId AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_ORDEN_TRABAJO WHERE Id_GUIA = pId)
        OR EXISTS (SELECT 1 FROM TBL_PROGRAMA_DETALLE pd
                     JOIN TBL_PROGRAMA_ENCABEZADO pe ON pe.Id = pd.Id_Programa AND pe.Borrado = 0
                    WHERE pd.Id_Guia = pId) THEN
        SELECT -1 AS Resultado;
    ELSE
        UPDATE TBL_GUIA_ENCABEZADO SET Anulada = b'1', Id_Usuario = pUid, Fecha_Mod = NOW() WHERE Id = pId;
        CALL paGuiaEstado_Act(pId);
        SELECT pId AS Resultado;
    END IF;
END$$

-- Guide query: filter 'Where ...' in SQL Server syntax or ''. Voided guides are left out.
-- Pendiente = quantity still to program.
CREATE PROCEDURE paGuiaCons_Sel(IN pFiltro TEXT)
BEGIN
    SET @paSql = CONCAT(
        'SELECT TBL_GUIA_ENCABEZADO.Id, TBL_CLIENTES.RUT AS Rut, TBL_CLIENTES.RAZON_SOCIAL AS Razon_Social, ',
        'TBL_GUIA_ENCABEZADO.NRO_GUIA, TBL_GUIA_ENCABEZADO.FECHA AS Fecha, TBL_GUIA_ENCABEZADO.DOC_REFERENCIA, ',
        'TBL_GUIA_ENCABEZADO.FEC_COMPROMISO AS Fec_Compromiso, fnEstadoGuia(TBL_GUIA_ENCABEZADO.ESTADO_GUIA) AS Estado, ',
        'TBL_GUIA_ENCABEZADO.TOTAL AS Total, ',
        'CAST((SELECT COALESCE(SUM(d.CANTIDAD - d.CANT_PROGRAMADA), 0) FROM TBL_GUIA_DETALLE d ',
        'WHERE d.Id_Guia = TBL_GUIA_ENCABEZADO.Id AND d.Borrado = 0) AS DECIMAL(18,0)) AS Pendiente ',
        'FROM TBL_GUIA_ENCABEZADO INNER JOIN TBL_CLIENTES ON TBL_CLIENTES.Id = TBL_GUIA_ENCABEZADO.Id_Cliente ',
        'AND TBL_GUIA_ENCABEZADO.Anulada = 0 ',
        fnFiltro(pFiltro), ' ORDER BY TBL_GUIA_ENCABEZADO.NRO_GUIA');
    PREPARE paSt FROM @paSql; EXECUTE paSt; DEALLOCATE PREPARE paSt;
END$$

-- Filler of the guide-query report (only in a function the program never calls): the report reads the
-- tables itself, so this returns how many guides the filter gives.
CREATE PROCEDURE paGuiaConsRpt_Ins(IN pFiltro TEXT)
BEGIN
    SET @paSql = CONCAT(
        'SELECT COUNT(*) INTO @paCuenta FROM TBL_GUIA_ENCABEZADO INNER JOIN TBL_CLIENTES ',
        'ON TBL_CLIENTES.Id = TBL_GUIA_ENCABEZADO.Id_Cliente AND TBL_GUIA_ENCABEZADO.Anulada = 0 ', fnFiltro(pFiltro));
    PREPARE paSt FROM @paSql; EXECUTE paSt; DEALLOCATE PREPARE paSt;
    SELECT @paCuenta AS Resultado;
END$$

-- Guide help: 0 NRO_GUIA, 1 Nombre_Fantasia, 2 DOC_REFERENCIA. Filter may be missing (NULL).
CREATE PROCEDURE paAyudaGuia_Sel(IN pFiltro TEXT)
BEGIN
    SET @paSql = CONCAT(
        'SELECT TBL_GUIA_ENCABEZADO.NRO_GUIA, TBL_CLIENTES.Nombre_Fantasia, TBL_GUIA_ENCABEZADO.DOC_REFERENCIA ',
        'FROM TBL_GUIA_ENCABEZADO INNER JOIN TBL_CLIENTES ON TBL_CLIENTES.Id = TBL_GUIA_ENCABEZADO.Id_Cliente ',
        'AND TBL_GUIA_ENCABEZADO.Anulada = 0 ',
        fnFiltro(pFiltro), ' ORDER BY TBL_GUIA_ENCABEZADO.NRO_GUIA');
    PREPARE paSt FROM @paSql; EXECUTE paSt; DEALLOCATE PREPARE paSt;
END$$

DELIMITER ;

DELIMITER $$

-- ============================================================ guide reports
-- Filters: RUT bounds without check digit (compared as numbers), guide numbers, 'yyyyMMdd' dates; 0, '0' or '' = open.
-- The printed columns fit the report's typed table: state code and Si/No pending (2), services (20).
CREATE PROCEDURE paGuiaCons_rpt(IN pRutDesde VARCHAR(50), IN pRutHasta VARCHAR(50), IN pGuiaInicio INT, IN pGuiaFin INT,
    IN pFechaInicio VARCHAR(10), IN pFechaFinal VARCHAR(10), IN pFechaComInicio VARCHAR(10), IN pFechaComFinal VARCHAR(10),
    IN pEstado INT)
BEGIN
    SELECT c.RUT, c.RAZON_SOCIAL, g.NRO_GUIA, g.FECHA, g.DOC_REFERENCIA, g.FEC_COMPROMISO, g.TOTAL,
           fnEstadoGuiaCod(g.ESTADO_GUIA) AS Estado, IF(g.Pendiente = 1, 'Si', 'No') AS Pendiente,
           LEFT((SELECT GROUP_CONCAT(DISTINCT d.SERVICIO ORDER BY d.SERVICIO SEPARATOR ', ') FROM TBL_GUIA_DETALLE d
                  WHERE d.Id_Guia = g.Id AND d.Borrado = 0), 20) AS Servicio
      FROM TBL_GUIA_ENCABEZADO g JOIN TBL_CLIENTES c ON c.Id = g.Id_Cliente
     WHERE g.Anulada = 0
       AND (COALESCE(pRutDesde, '0') IN ('0', '') OR CAST(SUBSTRING(c.RUT, 1, CHAR_LENGTH(c.RUT) - 2) AS INT) >= pRutDesde)
       AND (COALESCE(pRutHasta, '0') IN ('0', '') OR CAST(SUBSTRING(c.RUT, 1, CHAR_LENGTH(c.RUT) - 2) AS INT) <= pRutHasta)
       AND (COALESCE(pGuiaInicio, 0) = 0 OR g.NRO_GUIA >= pGuiaInicio)
       AND (COALESCE(pGuiaFin, 0) = 0 OR g.NRO_GUIA <= pGuiaFin)
       AND (COALESCE(pFechaInicio, '0') IN ('0', '') OR DATE_FORMAT(g.FECHA, '%Y%m%d') >= pFechaInicio)
       AND (COALESCE(pFechaFinal, '0') IN ('0', '') OR DATE_FORMAT(g.FECHA, '%Y%m%d') <= pFechaFinal)
       AND (COALESCE(pFechaComInicio, '0') IN ('0', '') OR DATE_FORMAT(g.FEC_COMPROMISO, '%Y%m%d') >= pFechaComInicio)
       AND (COALESCE(pFechaComFinal, '0') IN ('0', '') OR DATE_FORMAT(g.FEC_COMPROMISO, '%Y%m%d') <= pFechaComFinal)
       AND (COALESCE(pEstado, 0) = 0 OR g.ESTADO_GUIA = pEstado)
     ORDER BY g.NRO_GUIA;
END$$

-- Printed guide(s) with their lines; same filters as paGuiaCons_rpt.
CREATE PROCEDURE paGuiaCargar_rpt(IN pRutDesde VARCHAR(50), IN pRutHasta VARCHAR(50), IN pGuiaInicio INT, IN pGuiaFin INT,
    IN pFechaInicio VARCHAR(10), IN pFechaFinal VARCHAR(10), IN pFechaComInicio VARCHAR(10), IN pFechaComFinal VARCHAR(10),
    IN pEstado INT)
BEGIN
    SELECT g.NRO_GUIA, g.FECHA, g.FEC_COMPROMISO, g.DOC_REFERENCIA, c.RUT, c.RAZON_SOCIAL, g.GLOSA AS Glosa, g.TOTAL,
           d.LINEA, d.COD_COMP, d.DESCRIPCION, d.CANTIDAD, d.SERVICIO AS servicio
      FROM TBL_GUIA_ENCABEZADO g JOIN TBL_CLIENTES c ON c.Id = g.Id_Cliente
      JOIN TBL_GUIA_DETALLE d ON d.Id_Guia = g.Id AND d.Borrado = 0
     WHERE g.Anulada = 0
       AND (COALESCE(pRutDesde, '0') IN ('0', '') OR CAST(SUBSTRING(c.RUT, 1, CHAR_LENGTH(c.RUT) - 2) AS INT) >= pRutDesde)
       AND (COALESCE(pRutHasta, '0') IN ('0', '') OR CAST(SUBSTRING(c.RUT, 1, CHAR_LENGTH(c.RUT) - 2) AS INT) <= pRutHasta)
       AND (COALESCE(pGuiaInicio, 0) = 0 OR g.NRO_GUIA >= pGuiaInicio)
       AND (COALESCE(pGuiaFin, 0) = 0 OR g.NRO_GUIA <= pGuiaFin)
       AND (COALESCE(pFechaInicio, '0') IN ('0', '') OR DATE_FORMAT(g.FECHA, '%Y%m%d') >= pFechaInicio)
       AND (COALESCE(pFechaFinal, '0') IN ('0', '') OR DATE_FORMAT(g.FECHA, '%Y%m%d') <= pFechaFinal)
       AND (COALESCE(pFechaComInicio, '0') IN ('0', '') OR DATE_FORMAT(g.FEC_COMPROMISO, '%Y%m%d') >= pFechaComInicio)
       AND (COALESCE(pFechaComFinal, '0') IN ('0', '') OR DATE_FORMAT(g.FEC_COMPROMISO, '%Y%m%d') <= pFechaComFinal)
       AND (COALESCE(pEstado, 0) = 0 OR g.ESTADO_GUIA = pEstado)
     ORDER BY g.NRO_GUIA, d.LINEA, d.Id;
END$$

-- ============================================================ work orders
CREATE PROCEDURE paOTMaximo_Sel()
BEGIN
    SELECT MAX(Nro_Orden) AS n_mayor FROM TBL_ORDEN_TRABAJO;
END$$

-- By guide NUMBER (voided guides are not found): header with the client's data, then the guide lines.
CREATE PROCEDURE paOrdenTrabajo_Sel(IN pNroGuia DECIMAL(18,0))
BEGIN
    SELECT c.RAZON_SOCIAL, g.TOTAL, c.RUT, g.NRO_GUIA, c.DIRECCION, c.TELEFONO, c.CONTACTO, g.FECHA, g.FEC_COMPROMISO,
           c.P_NORMAL AS P_Normal, c.P_EXPRESS AS P_Express, g.DOC_REFERENCIA, g.GLOSA, g.Id
      FROM TBL_GUIA_ENCABEZADO g JOIN TBL_CLIENTES c ON c.Id = g.Id_Cliente
     WHERE g.NRO_GUIA = pNroGuia AND g.Anulada = 0;
    SELECT d.Id, d.CANTIDAD, d.COD_COMP, d.DESCRIPCION, 0 AS Precio
      FROM TBL_GUIA_DETALLE d JOIN TBL_GUIA_ENCABEZADO g ON g.Id = d.Id_Guia
     WHERE g.NRO_GUIA = pNroGuia AND g.Anulada = 0 AND d.Borrado = 0
     ORDER BY d.LINEA, d.Id;
END$$

-- By OT Id: header, then the OT lines (Id = OT-line Id).
CREATE PROCEDURE paOrdenTrabajoCons_Sel(IN pId INT)
BEGIN
    SELECT c.RAZON_SOCIAL, g.TOTAL, c.RUT, g.NRO_GUIA, o.Nro_Orden AS NRO_Orden, c.DIRECCION, c.TELEFONO, c.CONTACTO,
           g.FECHA, g.FEC_COMPROMISO, c.P_NORMAL AS P_Normal, c.P_EXPRESS AS P_Express, o.Facturar, o.FacturarRut,
           o.TipoServicio, o.Contado, o.Documentado, o.CtaCte, o.Despachar, o.Valor_Flete, o.DireccionFlete,
           o.Observacion, o.ValorAd1, o.ValorAd2, o.ValorAd3, o.Id_Vendedor, g.DOC_REFERENCIA, o.Id
      FROM TBL_ORDEN_TRABAJO o JOIN TBL_GUIA_ENCABEZADO g ON g.Id = o.Id_GUIA
      JOIN TBL_CLIENTES c ON c.Id = g.Id_Cliente
     WHERE o.Id = pId;
    SELECT od.Id, d.CANTIDAD, d.COD_COMP, d.DESCRIPCION, od.Precio
      FROM TBL_ORDEN_TRABAJO_DETALLE od JOIN TBL_GUIA_DETALLE d ON d.Id = od.Id_GuiaDet
     WHERE od.Id_OT = pId AND d.Borrado = 0
     ORDER BY d.LINEA, d.Id;
END$$

-- >0 new OT Id (number = highest + 1); 0 the guide already has an OT; -1 no such guide or guide voided.
CREATE PROCEDURE paOrdenTrabajo_ins(IN pId INT, IN pIdGuia INT, IN pFacturar VARCHAR(100), IN pFacturarRut VARCHAR(12),
    IN pTipoServicio SMALLINT, IN pContado VARCHAR(50), IN pDocumentado VARCHAR(50), IN pCtaCte VARCHAR(50),
    IN pDespachar SMALLINT, IN pValorFlete INT, IN pDireccionFlete VARCHAR(150), IN pObservacion VARCHAR(255),
    IN pValorAd1 INT, IN pValorAd2 INT, IN pValorAd3 INT, IN pUid INT, IN pIdVendedor INT)
BEGIN
    IF NOT EXISTS (SELECT 1 FROM TBL_GUIA_ENCABEZADO WHERE Id = pIdGuia AND Anulada = 0) THEN
        SELECT -1 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_ORDEN_TRABAJO WHERE Id_GUIA = pIdGuia) THEN
        SELECT 0 AS Resultado;
    ELSE
        INSERT INTO TBL_ORDEN_TRABAJO (Nro_Orden, Id_GUIA, FechaOT, Facturar, FacturarRut, TipoServicio, Contado, Documentado,
               CtaCte, Despachar, Valor_Flete, DireccionFlete, Observacion, ValorAd1, ValorAd2, ValorAd3, Id_Vendedor,
               Id_Usuario, Fecha_Mod)
        SELECT COALESCE(MAX(Nro_Orden), 0) + 1, pIdGuia, NOW(), pFacturar, pFacturarRut, COALESCE(pTipoServicio, 0),
               pContado, pDocumentado, pCtaCte, COALESCE(pDespachar, 0), COALESCE(pValorFlete, 0), pDireccionFlete,
               pObservacion, COALESCE(pValorAd1, 0), COALESCE(pValorAd2, 0), COALESCE(pValorAd3, 0), pIdVendedor, pUid, NOW()
          FROM TBL_ORDEN_TRABAJO;
        SELECT LAST_INSERT_ID() AS Resultado;
    END IF;
END$$

-- >0 OT Id; 0 no such OT. The service type is also the priority of the OT's lines.
CREATE PROCEDURE paOrdenTrabajo_Upd(IN pId INT, IN pFacturar VARCHAR(100), IN pFacturarRut VARCHAR(12),
    IN pTipoServicio SMALLINT, IN pContado VARCHAR(50), IN pDocumentado VARCHAR(50), IN pCtaCte VARCHAR(50),
    IN pDespachar SMALLINT, IN pValorFlete INT, IN pDireccionFlete VARCHAR(150), IN pObservacion VARCHAR(255),
    IN pValorAd1 INT, IN pValorAd2 INT, IN pValorAd3 INT, IN pUid INT, IN pIdVendedor INT)
BEGIN
    IF NOT EXISTS (SELECT 1 FROM TBL_ORDEN_TRABAJO WHERE Id = pId) THEN
        SELECT 0 AS Resultado;
    ELSE
        UPDATE TBL_ORDEN_TRABAJO
           SET Facturar = pFacturar, FacturarRut = pFacturarRut, TipoServicio = COALESCE(pTipoServicio, 0),
               Contado = pContado, Documentado = pDocumentado, CtaCte = pCtaCte, Despachar = COALESCE(pDespachar, 0),
               Valor_Flete = COALESCE(pValorFlete, 0), DireccionFlete = pDireccionFlete, Observacion = pObservacion,
               ValorAd1 = COALESCE(pValorAd1, 0), ValorAd2 = COALESCE(pValorAd2, 0), ValorAd3 = COALESCE(pValorAd3, 0),
               Id_Vendedor = pIdVendedor, Id_Usuario = pUid, Fecha_Mod = NOW()
         WHERE Id = pId;
        UPDATE TBL_ORDEN_TRABAJO_DETALLE SET Prioridad = COALESCE(pTipoServicio, 0) WHERE Id_OT = pId;
        SELECT pId AS Resultado;
    END IF;
END$$

-- One priced guide line of an OT (a second call for the same line updates it).
CREATE PROCEDURE paOrdenTrabajoDet_ins(IN pIdGuiaDet INT, IN pIdOT INT, IN pPrecio INT, IN pPrioridad SMALLINT, IN pUid INT)
BEGIN
    DECLARE vId INT DEFAULT NULL;
    IF NOT EXISTS (SELECT 1 FROM TBL_ORDEN_TRABAJO WHERE Id = pIdOT)
       OR NOT EXISTS (SELECT 1 FROM TBL_GUIA_DETALLE d JOIN TBL_ORDEN_TRABAJO o ON o.Id_GUIA = d.Id_Guia
                       WHERE d.Id = pIdGuiaDet AND o.Id = pIdOT AND d.Borrado = 0) THEN
        SELECT 0 AS Resultado;
    ELSE
        SELECT Id INTO vId FROM TBL_ORDEN_TRABAJO_DETALLE WHERE Id_OT = pIdOT AND Id_GuiaDet = pIdGuiaDet LIMIT 1;
        IF vId IS NULL THEN
            INSERT INTO TBL_ORDEN_TRABAJO_DETALLE (Id_OT, Id_GuiaDet, Precio, Prioridad, Id_Usuario, Fecha_Mod)
            VALUES (pIdOT, pIdGuiaDet, COALESCE(pPrecio, 0), COALESCE(pPrioridad, 0), pUid, NOW());
            SET vId = LAST_INSERT_ID();
        ELSE
            UPDATE TBL_ORDEN_TRABAJO_DETALLE SET Precio = COALESCE(pPrecio, 0), Prioridad = COALESCE(pPrioridad, 0),
                   Id_Usuario = pUid, Fecha_Mod = NOW() WHERE Id = vId;
        END IF;
        SELECT vId AS Resultado;
    END IF;
END$$

CREATE PROCEDURE paOrdenTrabajoDet_Upd(IN pId INT, IN pPrecio INT, IN pUid INT)
BEGIN
    UPDATE TBL_ORDEN_TRABAJO_DETALLE SET Precio = COALESCE(pPrecio, 0), Id_Usuario = pUid, Fecha_Mod = NOW() WHERE Id = pId;
    SELECT IF(EXISTS (SELECT 1 FROM TBL_ORDEN_TRABAJO_DETALLE WHERE Id = pId), pId, 0) AS Resultado;
END$$

-- OT help: 0 ID (OT Id), 1 NRO_GUIA (shows the OT number), 2 Nombre_Fantasia, 3 DOC_REFERENCIA.
CREATE PROCEDURE paAyudaOT_Sel(IN pFiltro TEXT)
BEGIN
    SET @paSql = CONCAT(
        'SELECT TBL_ORDEN_TRABAJO.Id AS ID, TBL_ORDEN_TRABAJO.Nro_Orden AS NRO_GUIA, TBL_CLIENTES.Nombre_Fantasia, ',
        'TBL_GUIA_ENCABEZADO.DOC_REFERENCIA ',
        'FROM TBL_ORDEN_TRABAJO INNER JOIN TBL_GUIA_ENCABEZADO ON TBL_GUIA_ENCABEZADO.Id = TBL_ORDEN_TRABAJO.Id_GUIA ',
        'AND TBL_GUIA_ENCABEZADO.Anulada = 0 ',
        'INNER JOIN TBL_CLIENTES ON TBL_CLIENTES.Id = TBL_GUIA_ENCABEZADO.Id_Cliente ',
        fnFiltro(pFiltro), ' ORDER BY TBL_ORDEN_TRABAJO.Nro_Orden');
    PREPARE paSt FROM @paSql; EXECUTE paSt; DEALLOCATE PREPARE paSt;
END$$

-- OT query, one row per OT line: OT numbers as text ('' = open), estado = service index + 1 (0 = all),
-- OT dates 'yyyyMMdd' inclusive.
CREATE PROCEDURE paConsOT_Sel(IN pOTDesde VARCHAR(20), IN pOTHasta VARCHAR(20), IN pEstado INT,
    IN pFechaDesde VARCHAR(10), IN pFechaHasta VARCHAR(10))
BEGIN
    SELECT o.Id, o.Nro_Orden, c.RAZON_SOCIAL AS Razon_Social, o.FechaOT AS Fecha, g.NRO_GUIA, d.DESCRIPCION,
           g.DOC_REFERENCIA, od.Precio
      FROM TBL_ORDEN_TRABAJO o JOIN TBL_GUIA_ENCABEZADO g ON g.Id = o.Id_GUIA AND g.Anulada = 0
      JOIN TBL_CLIENTES c ON c.Id = g.Id_Cliente
      JOIN TBL_ORDEN_TRABAJO_DETALLE od ON od.Id_OT = o.Id
      JOIN TBL_GUIA_DETALLE d ON d.Id = od.Id_GuiaDet AND d.Borrado = 0
     WHERE (TRIM(COALESCE(pOTDesde, '')) = '' OR o.Nro_Orden >= CAST(pOTDesde AS SIGNED))
       AND (TRIM(COALESCE(pOTHasta, '')) = '' OR o.Nro_Orden <= CAST(pOTHasta AS SIGNED))
       AND (COALESCE(pEstado, 0) = 0 OR o.TipoServicio = pEstado - 1)
       AND (COALESCE(pFechaDesde, '') IN ('', '0') OR DATE_FORMAT(o.FechaOT, '%Y%m%d') >= pFechaDesde)
       AND (COALESCE(pFechaHasta, '') IN ('', '0') OR DATE_FORMAT(o.FechaOT, '%Y%m%d') <= pFechaHasta)
     ORDER BY o.Nro_Orden, d.LINEA, d.Id;
END$$

-- Refills the report scratch with the rows paConsOT_Sel gives for the same filters; returns their count.
CREATE PROCEDURE paConsOT_rpt_ins(IN pOTDesde VARCHAR(20), IN pOTHasta VARCHAR(20), IN pEstado INT,
    IN pFechaDesde VARCHAR(10), IN pFechaHasta VARCHAR(10))
BEGIN
    DELETE FROM TBL_TMP_CONS_OT;
    INSERT INTO TBL_TMP_CONS_OT (Nro_Orden, RAZON_SOCIAL, Fecha, NRO_GUIA, DESCRIPCION, DOC_REFERENCIA, Precio)
    SELECT o.Nro_Orden, c.RAZON_SOCIAL, o.FechaOT, g.NRO_GUIA, d.DESCRIPCION, g.DOC_REFERENCIA, od.Precio
      FROM TBL_ORDEN_TRABAJO o JOIN TBL_GUIA_ENCABEZADO g ON g.Id = o.Id_GUIA AND g.Anulada = 0
      JOIN TBL_CLIENTES c ON c.Id = g.Id_Cliente
      JOIN TBL_ORDEN_TRABAJO_DETALLE od ON od.Id_OT = o.Id
      JOIN TBL_GUIA_DETALLE d ON d.Id = od.Id_GuiaDet AND d.Borrado = 0
     WHERE (TRIM(COALESCE(pOTDesde, '')) = '' OR o.Nro_Orden >= CAST(pOTDesde AS SIGNED))
       AND (TRIM(COALESCE(pOTHasta, '')) = '' OR o.Nro_Orden <= CAST(pOTHasta AS SIGNED))
       AND (COALESCE(pEstado, 0) = 0 OR o.TipoServicio = pEstado - 1)
       AND (COALESCE(pFechaDesde, '') IN ('', '0') OR DATE_FORMAT(o.FechaOT, '%Y%m%d') >= pFechaDesde)
       AND (COALESCE(pFechaHasta, '') IN ('', '0') OR DATE_FORMAT(o.FechaOT, '%Y%m%d') <= pFechaHasta)
     ORDER BY o.Nro_Orden, d.LINEA, d.Id;
    SELECT ROW_COUNT() AS Resultado;
END$$

-- Name and description cut to the report's typed columns (50).
CREATE PROCEDURE paConsOT_rpt()
BEGIN
    SELECT Nro_Orden, LEFT(RAZON_SOCIAL, 50) AS RAZON_SOCIAL, Fecha, NRO_GUIA, LEFT(DESCRIPCION, 50) AS DESCRIPCION,
           DOC_REFERENCIA, Precio FROM TBL_TMP_CONS_OT ORDER BY Id;
END$$

-- Voids an OT (removed, so its guide is offered for a new OT): >0 done; -1 refused, the guide is already in
-- a program; 0 no such OT.
CREATE PROCEDURE paConsOT_Del(IN pId INT, IN pUid INT)
BEGIN
    DECLARE vGuia INT DEFAULT NULL;
    SELECT Id_GUIA INTO vGuia FROM TBL_ORDEN_TRABAJO WHERE Id = pId;
    IF vGuia IS NULL THEN
        SELECT 0 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_PROGRAMA_DETALLE pd
                     JOIN TBL_PROGRAMA_ENCABEZADO pe ON pe.Id = pd.Id_Programa AND pe.Borrado = 0
                    WHERE pd.Id_Guia = vGuia) THEN
        SELECT -1 AS Resultado;
    ELSE
        DELETE FROM TBL_ORDEN_TRABAJO_DETALLE WHERE Id_OT = pId;
        DELETE FROM TBL_ORDEN_TRABAJO WHERE Id = pId;
        SELECT pId AS Resultado;
    END IF;
END$$

-- Work order print: filter ' WHERE ...' in SQL Server syntax on TBL_GUIA_ENCABEZADO; one row per OT line. Billing name
-- (50) and payment texts (20) cut to the report's typed columns; the screen takes longer ones.
CREATE PROCEDURE paOrdenTrabajo_Rpt(IN pFiltro TEXT)
BEGIN
    SET @paSql = CONCAT(
        'SELECT TBL_GUIA_ENCABEZADO.NRO_GUIA, TBL_GUIA_ENCABEZADO.FECHA, TBL_CLIENTES.RUT, TBL_CLIENTES.RAZON_SOCIAL, ',
        'TBL_GUIA_ENCABEZADO.FEC_COMPROMISO, TBL_GUIA_ENCABEZADO.TOTAL, TBL_CLIENTES.DIRECCION, TBL_CLIENTES.TELEFONO, ',
        'TBL_CLIENTES.CONTACTO, TBL_ORDEN_TRABAJO.Nro_Orden, TBL_ORDEN_TRABAJO.FechaOT, ',
        'LEFT(TBL_ORDEN_TRABAJO.Facturar, 50) AS Facturar, TBL_ORDEN_TRABAJO.FacturarRut, TBL_ORDEN_TRABAJO.TipoServicio, ',
        'LEFT(TBL_ORDEN_TRABAJO.Contado, 20) AS Contado, LEFT(TBL_ORDEN_TRABAJO.Documentado, 20) AS Documentado, ',
        'LEFT(TBL_ORDEN_TRABAJO.CtaCte, 20) AS CtaCte, TBL_ORDEN_TRABAJO.Despachar, ',
        'TBL_ORDEN_TRABAJO.Valor_Flete, TBL_ORDEN_TRABAJO.DireccionFlete, TBL_ORDEN_TRABAJO.Observacion, ',
        'TBL_ORDEN_TRABAJO.ValorAd1, TBL_ORDEN_TRABAJO.ValorAd2, TBL_ORDEN_TRABAJO.ValorAd3, ',
        'TBL_ORDEN_TRABAJO_DETALLE.Precio, TBL_GUIA_DETALLE.DESCRIPCION, TBL_CLIENTES.FAX, TBL_GUIA_DETALLE.CANTIDAD, ',
        'TBL_VENDEDOR.Descripcion AS Vendedor ',
        'FROM TBL_ORDEN_TRABAJO INNER JOIN TBL_GUIA_ENCABEZADO ON TBL_GUIA_ENCABEZADO.Id = TBL_ORDEN_TRABAJO.Id_GUIA ',
        'AND TBL_GUIA_ENCABEZADO.Anulada = 0 ',
        'INNER JOIN TBL_CLIENTES ON TBL_CLIENTES.Id = TBL_GUIA_ENCABEZADO.Id_Cliente ',
        'INNER JOIN TBL_ORDEN_TRABAJO_DETALLE ON TBL_ORDEN_TRABAJO_DETALLE.Id_OT = TBL_ORDEN_TRABAJO.Id ',
        'INNER JOIN TBL_GUIA_DETALLE ON TBL_GUIA_DETALLE.Id = TBL_ORDEN_TRABAJO_DETALLE.Id_GuiaDet ',
        'AND TBL_GUIA_DETALLE.Borrado = 0 ',
        'LEFT JOIN TBL_VENDEDOR ON TBL_VENDEDOR.Id = TBL_ORDEN_TRABAJO.Id_Vendedor ',
        fnFiltro(pFiltro), ' ORDER BY TBL_ORDEN_TRABAJO.Nro_Orden, TBL_GUIA_DETALLE.LINEA, TBL_GUIA_DETALLE.Id');
    PREPARE paSt FROM @paSql; EXECUTE paSt; DEALLOCATE PREPARE paSt;
END$$

DELIMITER ;

DELIMITER $$

-- ============================================================ invoicing data
-- Client by code or RUT (exactly one row expected).
CREATE PROCEDURE paFacturaDatosCliente_Sel(IN pCodRut VARCHAR(20))
BEGIN
    SELECT c.RAZON_SOCIAL, c.DIRECCION AS direccion, cm.Comuna, c.Giro, cv.Descripcion AS venta,
           v.Descripcion AS vandedor, c.Id, COALESCE(c.COND_VENTA, 0) AS COND_VENTA, COALESCE(v.Codigo, 0) AS cod_Vendedor
      FROM TBL_CLIENTES c
      LEFT JOIN TBL_COMUNA cm ON cm.Id = c.COMUNA
      LEFT JOIN TBL_COND_VENTA cv ON cv.Id = c.COND_VENTA
      LEFT JOIN TBL_VENDEDOR v ON v.Id = c.VENDEDOR
     WHERE c.Eliminado = 0 AND (c.CODIGO = TRIM(pCodRut) OR c.RUT = TRIM(pCodRut));
END$$

-- Billable lines of a client: the priced lines of the work orders of its guides (not voided).
-- Id_PrgDetalle = OT-line Id, Id_servicio = OT service index (0 Normal, 1 Preferencial, 2 Express).
CREATE PROCEDURE paFacturaDetalle_Sel(IN pIdCliente INT)
BEGIN
    SELECT fnBit(0) AS marca, d.CANTIDAD AS Cantidad, g.NRO_GUIA, d.COD_COMP, d.DESCRIPCION AS Descripcion, od.Precio,
           CAST(d.CANTIDAD * od.Precio AS DECIMAL(18,0)) AS Total, d.SERVICIO AS Servicio, od.Id AS Id_PrgDetalle,
           od.Prioridad AS Id_servicio
      FROM TBL_ORDEN_TRABAJO o JOIN TBL_GUIA_ENCABEZADO g ON g.Id = o.Id_GUIA AND g.Anulada = 0
      JOIN TBL_ORDEN_TRABAJO_DETALLE od ON od.Id_OT = o.Id
      JOIN TBL_GUIA_DETALLE d ON d.Id = od.Id_GuiaDet AND d.Borrado = 0
     WHERE g.Id_Cliente = pIdCliente AND od.Precio <> 0
     ORDER BY g.NRO_GUIA, d.LINEA, d.Id;
END$$

-- ============================================================ programs
-- Two result sets: the guide lines with quantity still to program of the guides dated in the range
-- ('yyyyMMdd', inclusive), and the last program number (Nro, NULL when none).
CREATE PROCEDURE paPrograma_Sel(IN pFechaInicio VARCHAR(10), IN pFechaTermino VARCHAR(10))
BEGIN
    SELECT g.Id, fnBit(0) AS Seleccionar, g.FECHA AS Fecha, g.NRO_GUIA, c.Nombre_Fantasia, d.LINEA AS Linea,
           d.COD_COMP, d.DESCRIPCION AS Descripcion, g.DOC_REFERENCIA, g.FEC_COMPROMISO,
           fnGuiaDetPendiente(d.Id) AS TOTAL_Prg, g.Id_Cliente, d.Id_Producto, d.CANTIDAD AS TOTAL_Guia,
           COALESCE(ELT(COALESCE(od.Prioridad, o.TipoServicio) + 1, 'N', 'P', 'E'), '') AS Prioridad,
           d.Id AS Id_Det, '' AS Comentario, d.SERVICIO AS Servicio
      FROM TBL_GUIA_DETALLE d JOIN TBL_GUIA_ENCABEZADO g ON g.Id = d.Id_Guia AND g.Anulada = 0
      JOIN TBL_CLIENTES c ON c.Id = g.Id_Cliente
      LEFT JOIN TBL_ORDEN_TRABAJO o ON o.Id_GUIA = g.Id
      LEFT JOIN TBL_ORDEN_TRABAJO_DETALLE od ON od.Id_OT = o.Id AND od.Id_GuiaDet = d.Id
     WHERE d.Borrado = 0
       AND DATE_FORMAT(g.FECHA, '%Y%m%d') BETWEEN pFechaInicio AND pFechaTermino
       AND fnGuiaDetPendiente(d.Id) > 0
     ORDER BY g.FECHA, g.NRO_GUIA, d.LINEA, d.Id;
    SELECT MAX(NRO_PROGRAMA) AS Nro FROM TBL_PROGRAMA_ENCABEZADO;
END$$

-- >0 new program Id; 0 the number exists.
CREATE PROCEDURE paPrograma_Ins(IN pId INT, IN pNroPrograma DECIMAL(18,0), IN pFInicio VARCHAR(30), IN pFTermino VARCHAR(30),
    IN pTurno INT, IN pUid INT, IN pFecha VARCHAR(30))
BEGIN
    IF EXISTS (SELECT 1 FROM TBL_PROGRAMA_ENCABEZADO WHERE NRO_PROGRAMA = pNroPrograma) THEN
        SELECT 0 AS Resultado;
    ELSE
        INSERT INTO TBL_PROGRAMA_ENCABEZADO (NRO_PROGRAMA, FECHA, F_INICIO, F_TERMINO, Turno, Id_Usuario, Fecha_Mod)
        VALUES (pNroPrograma, fnFecha(pFecha), fnFecha(pFInicio), fnFecha(pFTermino), pTurno, pUid, NOW());
        SELECT LAST_INSERT_ID() AS Resultado;
    END IF;
END$$

-- One ticked guide line into a program: >0 program-line Id; 0 refused (no such program/line, or the quantity
-- is not between 1 and what the line still has to program). Keeps the guide's state.
CREATE PROCEDURE paProgramaDet_Ins(IN pId INT, IN pIdPrograma INT, IN pIdGuiaDet INT, IN pIdCliente INT, IN pIdProducto INT,
    IN pCantidad DECIMAL(18,0), IN pLinea INT, IN pFechaPrograma VARCHAR(30), IN pUid INT, IN pCantidadCoinciden INT,
    IN pPrioridad SMALLINT, IN pIdGuia INT, IN pCodComp VARCHAR(20), IN pDescripcion VARCHAR(100), IN pComentario VARCHAR(50))
BEGIN
    DECLARE vGuia INT DEFAULT NULL;
    SELECT Id_Guia INTO vGuia FROM TBL_GUIA_DETALLE WHERE Id = pIdGuiaDet;
    IF vGuia IS NULL OR NOT EXISTS (SELECT 1 FROM TBL_PROGRAMA_ENCABEZADO WHERE Id = pIdPrograma AND Borrado = 0)
       OR COALESCE(pCantidad, 0) <= 0 OR pCantidad > fnGuiaDetPendiente(pIdGuiaDet) THEN
        SELECT 0 AS Resultado;
    ELSE
        INSERT INTO TBL_PROGRAMA_DETALLE (Id_Programa, Id_Guia, Id_GuiaDet, Id_Cliente, Id_Producto, LINEA, COD_COMP,
               DESCRIPCION, CANTIDAD, CantidadCoinciden, Prioridad, Fecha_Programa, Glosa, Id_Usuario, Fecha_Mod)
        VALUES (pIdPrograma, vGuia, pIdGuiaDet, pIdCliente, pIdProducto, pLinea, pCodComp, pDescripcion, pCantidad,
                IF(pCantidadCoinciden = 1, b'1', b'0'), COALESCE(pPrioridad, -1), fnFecha(pFechaPrograma), pComentario,
                pUid, NOW());
        SELECT LAST_INSERT_ID() INTO @paPrgDet_Id;
        CALL paGuiaEstado_Act(vGuia);
        SELECT @paPrgDet_Id AS Resultado;
    END IF;
END$$

-- Lines of a program by NUMBER, read by position: 13 holds the program header Id, 14 the shift Id,
-- 17 the program date.
CREATE PROCEDURE paConsPrograma_Sel(IN pNroPrograma DECIMAL(18,0))
BEGIN
    SELECT pd.Id, fnBit(0) AS Seleccionar, g.FECHA AS Fecha, g.NRO_GUIA, c.Nombre_Fantasia, pd.LINEA AS Linea,
           pd.COD_COMP, pd.DESCRIPCION AS Descripcion, g.DOC_REFERENCIA, pd.Fecha_Programa AS FEC_COMPROMISO,
           pd.CANTIDAD AS TOTAL, pd.Id_Cliente, pd.Id_Producto, pe.Id AS Id_ProgDet, pe.Turno, pd.CANT_COLGADO,
           COALESCE(pd.Glosa, '') AS Glosa, pe.FECHA AS Fecha_Prg, d.SERVICIO AS Servicio
      FROM TBL_PROGRAMA_ENCABEZADO pe JOIN TBL_PROGRAMA_DETALLE pd ON pd.Id_Programa = pe.Id
      LEFT JOIN TBL_GUIA_DETALLE d ON d.Id = pd.Id_GuiaDet
      LEFT JOIN TBL_GUIA_ENCABEZADO g ON g.Id = pd.Id_Guia
      LEFT JOIN TBL_CLIENTES c ON c.Id = pd.Id_Cliente
     WHERE pe.NRO_PROGRAMA = pNroPrograma AND pe.Borrado = 0
     ORDER BY g.NRO_GUIA, pd.LINEA, pd.Id;
END$$

-- Shift and date of a program: >0 program Id; 0 no such program.
CREATE PROCEDURE paPrograma_Upd(IN pId INT, IN pTurno INT, IN pUid INT, IN pFecha VARCHAR(30))
BEGIN
    IF NOT EXISTS (SELECT 1 FROM TBL_PROGRAMA_ENCABEZADO WHERE Id = pId AND Borrado = 0) THEN
        SELECT 0 AS Resultado;
    ELSE
        UPDATE TBL_PROGRAMA_ENCABEZADO SET Turno = pTurno, FECHA = COALESCE(fnFecha(pFecha), FECHA), Id_Usuario = pUid,
               Fecha_Mod = NOW() WHERE Id = pId;
        SELECT pId AS Resultado;
    END IF;
END$$

-- Operacion 1 removes a program line (id): >0 done; -1 refused, something of it is already hung; 0 not found.
-- The guide line gets its quantity back as pending.
CREATE PROCEDURE paConsPrograma_Upd(IN pId INT, IN pNroPrograma DECIMAL(18,0), IN pNroGuia DECIMAL(18,0), IN pLinea INT,
    IN pUid INT, IN pOperacion INT)
BEGIN
    DECLARE vGuia INT DEFAULT NULL;
    SELECT pd.Id_Guia INTO vGuia FROM TBL_PROGRAMA_DETALLE pd
      JOIN TBL_PROGRAMA_ENCABEZADO pe ON pe.Id = pd.Id_Programa AND pe.Borrado = 0
     WHERE pd.Id = pId;
    IF vGuia IS NULL OR pOperacion <> 1 THEN
        SELECT 0 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_PROGRAMA_DETALLE WHERE Id = pId AND (CANT_COLGADO > 0 OR CANT_DESCOLGADO > 0)) THEN
        SELECT -1 AS Resultado;
    ELSE
        DELETE FROM TBL_PROGRAMA_DETALLE WHERE Id = pId;
        CALL paGuiaEstado_Act(vGuia);
        SELECT pId AS Resultado;
    END IF;
END$$

-- Corrects a program line: quantity (not below what is hung, not above what the guide line allows),
-- commitment date and comment. The caller sends 0 for Linea/CantidadCoinciden and the quantity again in
-- the Id_Guia slot; those three are not used. >0 line Id; 0 refused.
CREATE PROCEDURE paProgramaDet_Upd(IN pId INT, IN pCantidad DECIMAL(18,0), IN pLinea INT, IN pUid INT,
    IN pCantidadCoinciden INT, IN pIdGuia INT, IN pGlosa VARCHAR(50), IN pFecha VARCHAR(30))
BEGIN
    DECLARE vGuia INT DEFAULT NULL;
    DECLARE vGuiaDet INT DEFAULT NULL;
    DECLARE vCantidad DECIMAL(18,0);
    DECLARE vColgado DECIMAL(18,0);
    SELECT pd.Id_Guia, pd.Id_GuiaDet, pd.CANTIDAD, pd.CANT_COLGADO INTO vGuia, vGuiaDet, vCantidad, vColgado
      FROM TBL_PROGRAMA_DETALLE pd JOIN TBL_PROGRAMA_ENCABEZADO pe ON pe.Id = pd.Id_Programa AND pe.Borrado = 0
     WHERE pd.Id = pId;
    IF vGuia IS NULL OR COALESCE(pCantidad, 0) <= 0 OR pCantidad < vColgado
       OR pCantidad > vCantidad + fnGuiaDetPendiente(vGuiaDet) THEN
        SELECT 0 AS Resultado;
    ELSE
        UPDATE TBL_PROGRAMA_DETALLE pd JOIN TBL_GUIA_DETALLE d ON d.Id = pd.Id_GuiaDet
           SET pd.CANTIDAD = pCantidad, pd.CantidadCoinciden = IF(pCantidad = d.CANTIDAD, b'1', b'0'),
               pd.Fecha_Programa = COALESCE(fnFecha(pFecha), pd.Fecha_Programa), pd.Glosa = pGlosa,
               pd.Id_Usuario = pUid, pd.Fecha_Mod = NOW()
         WHERE pd.Id = pId;
        CALL paGuiaEstado_Act(vGuia);
        SELECT pId AS Resultado;
    END IF;
END$$

-- Deletes a program by NUMBER: >0 done (its lines go, the guides get their quantities back);
-- -1 no program with that number; -2 already deleted; 0 refused, something is hung.
CREATE PROCEDURE paProgramaDel_Del(IN pNroPrograma DECIMAL(18,0), IN pUid INT)
BEGIN
    DECLARE vId INT DEFAULT NULL;
    DECLARE vBorrado INT DEFAULT 0;
    SELECT Id, Borrado + 0 INTO vId, vBorrado FROM TBL_PROGRAMA_ENCABEZADO WHERE NRO_PROGRAMA = pNroPrograma;
    IF vId IS NULL THEN
        SELECT -1 AS Resultado;
    ELSEIF vBorrado = 1 THEN
        SELECT -2 AS Resultado;
    ELSEIF EXISTS (SELECT 1 FROM TBL_PROGRAMA_DETALLE WHERE Id_Programa = vId AND (CANT_COLGADO > 0 OR CANT_DESCOLGADO > 0)) THEN
        SELECT 0 AS Resultado;
    ELSE
        CREATE TEMPORARY TABLE IF NOT EXISTS tmpPrgGuias (Id_Guia INT);
        DELETE FROM tmpPrgGuias;
        INSERT INTO tmpPrgGuias SELECT DISTINCT Id_Guia FROM TBL_PROGRAMA_DETALLE WHERE Id_Programa = vId;
        DELETE FROM TBL_PROGRAMA_DETALLE WHERE Id_Programa = vId;
        UPDATE TBL_PROGRAMA_ENCABEZADO SET Borrado = b'1', Id_Usuario = pUid, Fecha_Mod = NOW() WHERE Id = vId;
        BEGIN
            DECLARE vFin INT DEFAULT 0;
            DECLARE vGuia INT;
            DECLARE cur CURSOR FOR SELECT Id_Guia FROM tmpPrgGuias;
            DECLARE CONTINUE HANDLER FOR NOT FOUND SET vFin = 1;
            OPEN cur;
            lazo: LOOP
                FETCH cur INTO vGuia;
                IF vFin = 1 THEN LEAVE lazo; END IF;
                CALL paGuiaEstado_Act(vGuia);
            END LOOP;
            CLOSE cur;
        END;
        DROP TEMPORARY TABLE tmpPrgGuias;
        SELECT vId AS Resultado;
    END IF;
END$$

-- Program help: filter 'Where Nro_Programa>=N and CONVERT(CHAR(10),Fecha,112) <= ...'.
CREATE PROCEDURE paAyudaPrograma_Sel(IN pFiltro TEXT)
BEGIN
    SET @paSql = CONCAT('SELECT NRO_PROGRAMA, Fecha FROM (SELECT NRO_PROGRAMA, FECHA AS Fecha ',
        'FROM TBL_PROGRAMA_ENCABEZADO WHERE Borrado = 0) AS t ', fnFiltro(pFiltro), ' ORDER BY NRO_PROGRAMA');
    PREPARE paSt FROM @paSql; EXECUTE paSt; DEALLOCATE PREPARE paSt;
END$$

-- Programmed vs hung: filter on TBL_PROGRAMA_ENCABEZADO (number, date); difrencia 1 = only lines not fully hung.
CREATE PROCEDURE paProgramaColgado_Sel(IN pFiltro TEXT, IN pDiferencia INT)
BEGIN
    SET @paSql = CONCAT(
        'SELECT * FROM (SELECT TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA, TBL_CLIENTES.Nombre_Fantasia, ',
        'TBL_GUIA_ENCABEZADO.NRO_GUIA, TBL_PROGRAMA_DETALLE.DESCRIPCION AS Descripcion, TBL_PROGRAMA_DETALLE.CANTIDAD, ',
        'TBL_PROGRAMA_DETALLE.CANT_COLGADO, TBL_PROGRAMA_DETALLE.CANTIDAD - TBL_PROGRAMA_DETALLE.CANT_COLGADO AS DIFERENCIA, ',
        'TBL_PROGRAMA_ENCABEZADO.FECHA AS Fecha, TBL_GUIA_ENCABEZADO.DOC_REFERENCIA ',
        'FROM TBL_PROGRAMA_ENCABEZADO INNER JOIN TBL_PROGRAMA_DETALLE ',
        'ON TBL_PROGRAMA_DETALLE.Id_Programa = TBL_PROGRAMA_ENCABEZADO.Id AND TBL_PROGRAMA_ENCABEZADO.Borrado = 0 ',
        'INNER JOIN TBL_GUIA_ENCABEZADO ON TBL_GUIA_ENCABEZADO.Id = TBL_PROGRAMA_DETALLE.Id_Guia ',
        'INNER JOIN TBL_CLIENTES ON TBL_CLIENTES.Id = TBL_PROGRAMA_DETALLE.Id_Cliente ',
        fnFiltro(pFiltro), ') AS t WHERE ', IF(COALESCE(pDiferencia, 0) = 1, 'DIFERENCIA <> 0', '1 = 1'),
        ' ORDER BY NRO_PROGRAMA, NRO_GUIA');
    PREPARE paSt FROM @paSql; EXECUTE paSt; DEALLOCATE PREPARE paSt;
END$$

-- Program print by number (text or int).
CREATE PROCEDURE paConsPrograma_rpt(IN pNroPrograma VARCHAR(30))
BEGIN
    SELECT d.SERVICIO AS servicio, CAST(0 AS SIGNED) AS Seleccionar, pd.DESCRIPCION AS DESCPRODUCTO,
           CAST(pd.Prioridad AS SIGNED) AS PRIORIDAD, pe.NRO_PROGRAMA, pe.F_INICIO, pe.F_TERMINO, t.Descripcion AS DESCTURNO,
           g.DOC_REFERENCIA, pe.FECHA, g.NRO_GUIA, c.RAZON_SOCIAL, pd.CANTIDAD, pd.Glosa
      FROM TBL_PROGRAMA_ENCABEZADO pe JOIN TBL_PROGRAMA_DETALLE pd ON pd.Id_Programa = pe.Id
      LEFT JOIN TBL_GUIA_DETALLE d ON d.Id = pd.Id_GuiaDet
      LEFT JOIN TBL_GUIA_ENCABEZADO g ON g.Id = pd.Id_Guia
      LEFT JOIN TBL_CLIENTES c ON c.Id = pd.Id_Cliente
      LEFT JOIN TBL_TURNO t ON t.Id = pe.Turno
     WHERE pe.NRO_PROGRAMA = CAST(TRIM(pNroPrograma) AS DECIMAL(18,0)) AND pe.Borrado = 0
     ORDER BY g.NRO_GUIA, pd.LINEA, pd.Id;
END$$

DELIMITER ;

DELIMITER $$

-- ============================================================ control listings
-- By guide: each guide line (not deleted, guide not voided) with the program lines it is in
-- (NRO_PROGRAMA NULL when in none). Filter 'Where ...' in SQL Server syntax or ''.
CREATE PROCEDURE paListControlCons_Sel(IN pFiltro TEXT)
BEGIN
    SET @paSql = CONCAT(
        'SELECT TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA, TBL_GUIA_ENCABEZADO.Id_Cliente, ',
        'TBL_CLIENTES.RAZON_SOCIAL AS Razon_Social, TBL_GUIA_ENCABEZADO.Id, TBL_GUIA_ENCABEZADO.NRO_GUIA, ',
        'TBL_GUIA_ENCABEZADO.DOC_REFERENCIA, TBL_GUIA_DETALLE.DESCRIPCION, TBL_GUIA_ENCABEZADO.FECHA AS Fecha, ',
        'TBL_GUIA_DETALLE.CANTIDAD AS Cantidad, COALESCE(TBL_PROGRAMA_DETALLE.CANTIDAD, 0) AS CantidadPrg, ',
        'TBL_GUIA_ENCABEZADO.FEC_COMPROMISO AS Fec_Compromiso, fnEstadoGuia(TBL_GUIA_DETALLE.ESTADO_GUIA) AS Estado, ',
        'TBL_GUIA_DETALLE.SERVICIO AS Servicio ',
        'FROM TBL_GUIA_DETALLE INNER JOIN TBL_GUIA_ENCABEZADO ON TBL_GUIA_ENCABEZADO.Id = TBL_GUIA_DETALLE.Id_Guia ',
        'AND TBL_GUIA_ENCABEZADO.Anulada = 0 AND TBL_GUIA_DETALLE.Borrado = 0 ',
        'INNER JOIN TBL_CLIENTES ON TBL_CLIENTES.Id = TBL_GUIA_ENCABEZADO.Id_Cliente ',
        'LEFT JOIN (TBL_PROGRAMA_DETALLE INNER JOIN TBL_PROGRAMA_ENCABEZADO ',
        'ON TBL_PROGRAMA_ENCABEZADO.Id = TBL_PROGRAMA_DETALLE.Id_Programa AND TBL_PROGRAMA_ENCABEZADO.Borrado = 0) ',
        'ON TBL_PROGRAMA_DETALLE.Id_GuiaDet = TBL_GUIA_DETALLE.Id ',
        fnFiltro(pFiltro),
        ' ORDER BY TBL_GUIA_ENCABEZADO.NRO_GUIA, TBL_GUIA_DETALLE.LINEA, TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA');
    PREPARE paSt FROM @paSql; EXECUTE paSt; DEALLOCATE PREPARE paSt;
END$$

-- By program: each program line (program not deleted, guide not voided); Fec_Compromiso = the line's
-- commitment date (Fecha_Programa).
CREATE PROCEDURE paListControlConsPrg_Sel(IN pFiltro TEXT)
BEGIN
    SET @paSql = CONCAT(
        'SELECT TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA, TBL_GUIA_ENCABEZADO.Id_Cliente, ',
        'TBL_CLIENTES.RAZON_SOCIAL AS Razon_Social, TBL_GUIA_ENCABEZADO.Id, TBL_GUIA_ENCABEZADO.NRO_GUIA, ',
        'TBL_GUIA_ENCABEZADO.DOC_REFERENCIA, TBL_GUIA_DETALLE.DESCRIPCION, TBL_GUIA_ENCABEZADO.FECHA AS Fecha, ',
        'TBL_GUIA_DETALLE.CANTIDAD AS Cantidad, TBL_PROGRAMA_DETALLE.CANTIDAD AS CantidadPrg, ',
        'TBL_PROGRAMA_DETALLE.Fecha_Programa AS Fec_Compromiso, fnEstadoGuia(TBL_GUIA_DETALLE.ESTADO_GUIA) AS Estado, ',
        'TBL_GUIA_DETALLE.SERVICIO AS Servicio ',
        'FROM TBL_PROGRAMA_DETALLE INNER JOIN TBL_PROGRAMA_ENCABEZADO ',
        'ON TBL_PROGRAMA_ENCABEZADO.Id = TBL_PROGRAMA_DETALLE.Id_Programa AND TBL_PROGRAMA_ENCABEZADO.Borrado = 0 ',
        'INNER JOIN TBL_GUIA_DETALLE ON TBL_GUIA_DETALLE.Id = TBL_PROGRAMA_DETALLE.Id_GuiaDet ',
        'INNER JOIN TBL_GUIA_ENCABEZADO ON TBL_GUIA_ENCABEZADO.Id = TBL_GUIA_DETALLE.Id_Guia ',
        'AND TBL_GUIA_ENCABEZADO.Anulada = 0 ',
        'INNER JOIN TBL_CLIENTES ON TBL_CLIENTES.Id = TBL_GUIA_ENCABEZADO.Id_Cliente ',
        fnFiltro(pFiltro),
        ' ORDER BY TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA, TBL_GUIA_ENCABEZADO.NRO_GUIA, TBL_PROGRAMA_DETALLE.LINEA');
    PREPARE paSt FROM @paSql; EXECUTE paSt; DEALLOCATE PREPARE paSt;
END$$

-- Printed listing by guide: guide numbers, client name part (Nombre_Fantasia), 'yyyyMMdd' issue and commitment
-- dates, line state; PrgNulo 1 = only lines in no program. 0, '0' or '' = open. Fantasy name (15), state
-- code (2) and service (20) fit the report's typed table.
CREATE PROCEDURE paListControlCons_rpt(IN pGuiaInicio INT, IN pGuiaFin INT, IN pCliente VARCHAR(1000),
    IN pFechaInicio VARCHAR(10), IN pFechaFinal VARCHAR(10), IN pFechaComInicio VARCHAR(10), IN pFechaComFinal VARCHAR(10),
    IN pEstado INT, IN pPrgNulo INT)
BEGIN
    SELECT pe.NRO_PROGRAMA, g.Id_Cliente, c.RAZON_SOCIAL, LEFT(c.Nombre_Fantasia, 15) AS Nombre_Fantasia, g.Id, g.NRO_GUIA,
           g.DOC_REFERENCIA, d.DESCRIPCION, g.FECHA, d.CANTIDAD, COALESCE(pd.CANTIDAD, 0) AS CantidadPrg, g.FEC_COMPROMISO,
           fnEstadoGuiaCod(d.ESTADO_GUIA) AS Estado, LEFT(d.SERVICIO, 20) AS servicio
      FROM TBL_GUIA_DETALLE d JOIN TBL_GUIA_ENCABEZADO g ON g.Id = d.Id_Guia AND g.Anulada = 0
      JOIN TBL_CLIENTES c ON c.Id = g.Id_Cliente
      LEFT JOIN (TBL_PROGRAMA_DETALLE pd JOIN TBL_PROGRAMA_ENCABEZADO pe ON pe.Id = pd.Id_Programa AND pe.Borrado = 0)
             ON pd.Id_GuiaDet = d.Id
     WHERE d.Borrado = 0
       AND (COALESCE(pGuiaInicio, 0) = 0 OR g.NRO_GUIA >= pGuiaInicio)
       AND (COALESCE(pGuiaFin, 0) = 0 OR g.NRO_GUIA <= pGuiaFin)
       AND (COALESCE(pCliente, '0') IN ('0', '') OR c.Nombre_Fantasia LIKE CONCAT('%', pCliente, '%'))
       AND (COALESCE(pFechaInicio, '0') IN ('0', '') OR DATE_FORMAT(g.FECHA, '%Y%m%d') >= pFechaInicio)
       AND (COALESCE(pFechaFinal, '0') IN ('0', '') OR DATE_FORMAT(g.FECHA, '%Y%m%d') <= pFechaFinal)
       AND (COALESCE(pFechaComInicio, '0') IN ('0', '') OR DATE_FORMAT(g.FEC_COMPROMISO, '%Y%m%d') >= pFechaComInicio)
       AND (COALESCE(pFechaComFinal, '0') IN ('0', '') OR DATE_FORMAT(g.FEC_COMPROMISO, '%Y%m%d') <= pFechaComFinal)
       AND (COALESCE(pEstado, 0) = 0 OR d.ESTADO_GUIA = pEstado)
       AND (COALESCE(pPrgNulo, 0) = 0 OR pe.NRO_PROGRAMA IS NULL)
     ORDER BY g.NRO_GUIA, d.LINEA, pe.NRO_PROGRAMA;
END$$

-- Printed listing by program: the first two bounds are program numbers, the commitment dates are the
-- program lines' Fecha_Programa. Id is the program line's (unique in the report's typed table).
CREATE PROCEDURE paListControlConsProg_rpt(IN pPrgInicio INT, IN pPrgFin INT, IN pCliente VARCHAR(1000),
    IN pFechaInicio VARCHAR(10), IN pFechaFinal VARCHAR(10), IN pFechaComInicio VARCHAR(10), IN pFechaComFinal VARCHAR(10),
    IN pEstado INT)
BEGIN
    SELECT pe.NRO_PROGRAMA, g.Id_Cliente, c.RAZON_SOCIAL, LEFT(c.Nombre_Fantasia, 15) AS Nombre_Fantasia, pd.Id, g.NRO_GUIA,
           g.DOC_REFERENCIA, d.DESCRIPCION, g.FECHA, d.CANTIDAD, pd.CANTIDAD AS CantidadPrg,
           pd.Fecha_Programa AS FEC_COMPROMISO, fnEstadoGuiaCod(d.ESTADO_GUIA) AS Estado
      FROM TBL_PROGRAMA_DETALLE pd JOIN TBL_PROGRAMA_ENCABEZADO pe ON pe.Id = pd.Id_Programa AND pe.Borrado = 0
      JOIN TBL_GUIA_DETALLE d ON d.Id = pd.Id_GuiaDet
      JOIN TBL_GUIA_ENCABEZADO g ON g.Id = d.Id_Guia AND g.Anulada = 0
      JOIN TBL_CLIENTES c ON c.Id = g.Id_Cliente
     WHERE (COALESCE(pPrgInicio, 0) = 0 OR pe.NRO_PROGRAMA >= pPrgInicio)
       AND (COALESCE(pPrgFin, 0) = 0 OR pe.NRO_PROGRAMA <= pPrgFin)
       AND (COALESCE(pCliente, '0') IN ('0', '') OR c.Nombre_Fantasia LIKE CONCAT('%', pCliente, '%'))
       AND (COALESCE(pFechaInicio, '0') IN ('0', '') OR DATE_FORMAT(g.FECHA, '%Y%m%d') >= pFechaInicio)
       AND (COALESCE(pFechaFinal, '0') IN ('0', '') OR DATE_FORMAT(g.FECHA, '%Y%m%d') <= pFechaFinal)
       AND (COALESCE(pFechaComInicio, '0') IN ('0', '') OR DATE_FORMAT(pd.Fecha_Programa, '%Y%m%d') >= pFechaComInicio)
       AND (COALESCE(pFechaComFinal, '0') IN ('0', '') OR DATE_FORMAT(pd.Fecha_Programa, '%Y%m%d') <= pFechaComFinal)
       AND (COALESCE(pEstado, 0) = 0 OR d.ESTADO_GUIA = pEstado)
     ORDER BY pe.NRO_PROGRAMA, g.NRO_GUIA, pd.LINEA;
END$$

DELIMITER ;
