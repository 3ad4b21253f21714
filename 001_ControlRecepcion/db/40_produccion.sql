-- Control de Recepción: hanging/unhanging on beams, production control, quality control, rework programs,
-- reprocessing records, the auxiliary (express) process and the reports of those jobs (MariaDB).
-- Loaded after 00_funciones.sql, 10_base.sql, 20_maestros.sql and 30_recepcion.sql into the same database.
-- Result codes: >0 done (the row's Id), 0 nothing done / refused, -1 refused (shift), -2 (hang record) in use.
-- Program lines (TBL_PROGRAMA_DETALLE, 30_recepcion.sql) carry the sums kept here: CANT_COLGADO = hung,
-- CANT_DESCOLGADO / KILOS_DESCOL = unhung, recomputed from the hang records after every change; the bounds
-- (hung vs programmed, unhung vs hung, controlled vs unhung) are reported by paAlarma_Sel, which the screens
-- check after each save. A quality control closes a line (ESTADO_GUIA = 1) only when it covers the whole
-- programmed quantity; its reprocessed quantity goes into a rework program (TBL_PROGRAMA_CONTROL_CALIDAD).

-- The quality control's date and user, kept apart from the line's own audit columns.
ALTER TABLE TBL_PROGRAMA_DETALLE ADD COLUMN IF NOT EXISTS Fecha_Control DATETIME NULL,
                                 ADD COLUMN IF NOT EXISTS Id_UsuarioCC INT NULL;

-- ---------------------------------------------------------------- tables
-- Hang record: one product quantity hung on a beam for a program line, later unhung with kilos.
CREATE TABLE TBL_CONTROL_VIGA (
    Id INT AUTO_INCREMENT PRIMARY KEY,
    Id_Programa INT NOT NULL,
    Id_ProgramaDet INT NOT NULL,
    Id_Viga INT NOT NULL,
    Id_Cliente INT NULL,
    Id_Producto INT NULL,
    Id_Guia INT NULL,
    Cod_Comp VARCHAR(20) NULL,
    Nom_Producto VARCHAR(100) NULL,
    Cantidad_Col INT NOT NULL,
    Id_TurnoColgado INT NULL,
    Fecha_Col DATETIME NULL,
    ObservacionColgado VARCHAR(255) NULL,
    Id_UsuarioCol INT NULL,
    Cantidad_Descol INT NULL,
    Kilo_Descol DECIMAL(14,3) NULL,
    Reproceso INT NOT NULL DEFAULT 0,
    Motivo VARCHAR(255) NULL,
    Id_TurnoDesColgado INT NULL,
    Fecha_Descol DATETIME NULL,
    ObservacionDescolgado VARCHAR(255) NULL,
    Id_UsuarioDescol INT NULL,
    Id_ControlViga INT NULL,
    Fecha_Mod DATETIME NULL,
    KEY IX_CV_PROGRAMA (Id_Programa),
    KEY IX_CV_PRGDET (Id_ProgramaDet),
    KEY IX_CV_VIGA (Id_Viga),
    KEY IX_CV_CONTROL (Id_ControlViga)
);

-- Production control of a shift: free-text measurements (the screen sends and reads them as text).
CREATE TABLE TBL_CONTROL_VIGA_DATOS (
    Id INT AUTO_INCREMENT PRIMARY KEY,
    Programa VARCHAR(100) NULL,
    Fecha DATETIME NULL,
    Turno VARCHAR(40) NULL,
    Id_Turno INT NULL,
    E_Colgado VARCHAR(50) NULL, E_Horno VARCHAR(50) NULL, Gas_Inicio VARCHAR(50) NULL, Sup_Turno VARCHAR(50) NULL,
    Asis_Desc VARCHAR(50) NULL, Kilogramo VARCHAR(50) NULL, N_Lote VARCHAR(50) NULL, Alt_Inicial VARCHAR(50) NULL,
    Alt_Final VARCHAR(50) NULL, AlturaIntermedia VARCHAR(50) NULL, N_Inmer_Horno VARCHAR(50) NULL,
    Doble_Inmersion VARCHAR(50) NULL, N_Viga_Cargada VARCHAR(50) NULL, Tierra VARCHAR(50) NULL, Mate VARCHAR(50) NULL,
    Estano VARCHAR(50) NULL, Aluminio VARCHAR(50) NULL, Plomo VARCHAR(50) NULL, Acido_Clorihidrico VARCHAR(50) NULL,
    Desengrasante VARCHAR(50) NULL, Cloruro_Zinc VARCHAR(50) NULL, Cloruro_Amoniaco VARCHAR(50) NULL,
    Sal_Flux VARCHAR(50) NULL, ProcesoTurno VARCHAR(50) NULL, Reproceso VARCHAR(50) NULL, Rechazado VARCHAR(50) NULL,
    Total VARCHAR(50) NULL, Inspector VARCHAR(50) NULL,
    Observaciones VARCHAR(255) NULL,
    Id_Usuario INT NULL,
    Fecha_Mod DATETIME NULL,
    KEY IX_CVD_FECHA (Fecha, Id_Turno)
);

-- The unhung records a production control covers (a record belongs to at most one control).
CREATE TABLE TBL_CONTROL_VIGA_DETALLE (
    Id INT AUTO_INCREMENT PRIMARY KEY,
    Id_ControlViga INT NOT NULL,
    Id_ControlRegistro INT NOT NULL,
    Viga INT NULL,
    Nro_Programa DECIMAL(18,0) NULL,
    Cod_Comp VARCHAR(20) NULL,
    Descripcion VARCHAR(100) NULL,
    Cantidad_Descol INT NULL,
    Kilo_Descol DECIMAL(14,3) NULL,
    Reproceso DECIMAL(14,3) NULL,
    Motivo VARCHAR(255) NULL,
    Id_Programa INT NULL,
    Id_Producto INT NULL,
    Turno VARCHAR(40) NULL,
    UNIQUE KEY UQ_CVDET_REGISTRO (Id_ControlRegistro),
    CONSTRAINT FK_CVDET_CONTROL FOREIGN KEY (Id_ControlViga) REFERENCES TBL_CONTROL_VIGA_DATOS (Id)
);

-- Rework program made by a quality control: the reprocessed quantity of each line.
CREATE TABLE TBL_PROGRAMA_CONTROL_CALIDAD (
    Id INT AUTO_INCREMENT PRIMARY KEY,
    Id_Programa INT NOT NULL,
    Nro_Programa DECIMAL(18,0) NOT NULL,
    Fecha DATETIME NOT NULL
);

CREATE TABLE TBL_PROGRAMA_CONTROL_CALIDAD_DETALLE (
    Id INT AUTO_INCREMENT PRIMARY KEY,
    Id_PrgCC INT NOT NULL,
    Id_ProgramaDetalle INT NOT NULL,
    Cantidad INT NOT NULL,
    UNIQUE KEY UQ_PRGCC_LINEA (Id_PrgCC, Id_ProgramaDetalle),
    CONSTRAINT FK_PRGCCDET_PRGCC FOREIGN KEY (Id_PrgCC) REFERENCES TBL_PROGRAMA_CONTROL_CALIDAD (Id)
);

-- Reprocessing / rejection record of a program and client: 11 reasons (with quantity, kilos and product),
-- 7 treatments, 3 follow-ups.
CREATE TABLE TBL_REPROCESO_RECHAZADO (
    Id INT AUTO_INCREMENT PRIMARY KEY,
    Id_Programa INT NOT NULL,
    Id_Cliente INT NOT NULL,
    Motivo1 BIT(1) NOT NULL DEFAULT b'0', Motivo2 BIT(1) NOT NULL DEFAULT b'0', Motivo3 BIT(1) NOT NULL DEFAULT b'0',
    Motivo4 BIT(1) NOT NULL DEFAULT b'0', Motivo5 BIT(1) NOT NULL DEFAULT b'0', Motivo6 BIT(1) NOT NULL DEFAULT b'0',
    Motivo7 BIT(1) NOT NULL DEFAULT b'0', Motivo8 BIT(1) NOT NULL DEFAULT b'0', Motivo9 BIT(1) NOT NULL DEFAULT b'0',
    Motivo10 BIT(1) NOT NULL DEFAULT b'0', Motivo11 BIT(1) NOT NULL DEFAULT b'0',
    Cantidad1 INT NOT NULL DEFAULT 0, Cantidad2 INT NOT NULL DEFAULT 0, Cantidad3 INT NOT NULL DEFAULT 0,
    Cantidad4 INT NOT NULL DEFAULT 0, Cantidad5 INT NOT NULL DEFAULT 0, Cantidad6 INT NOT NULL DEFAULT 0,
    Cantidad7 INT NOT NULL DEFAULT 0, Cantidad8 INT NOT NULL DEFAULT 0, Cantidad9 INT NOT NULL DEFAULT 0,
    Cantidad10 INT NOT NULL DEFAULT 0, Cantidad11 INT NOT NULL DEFAULT 0,
    Kilo1 DECIMAL(14,3) NOT NULL DEFAULT 0, Kilo2 DECIMAL(14,3) NOT NULL DEFAULT 0, Kilo3 DECIMAL(14,3) NOT NULL DEFAULT 0,
    Kilo4 DECIMAL(14,3) NOT NULL DEFAULT 0, Kilo5 DECIMAL(14,3) NOT NULL DEFAULT 0, Kilo6 DECIMAL(14,3) NOT NULL DEFAULT 0,
    Kilo7 DECIMAL(14,3) NOT NULL DEFAULT 0, Kilo8 DECIMAL(14,3) NOT NULL DEFAULT 0, Kilo9 DECIMAL(14,3) NOT NULL DEFAULT 0,
    Kilo10 DECIMAL(14,3) NOT NULL DEFAULT 0, Kilo11 DECIMAL(14,3) NOT NULL DEFAULT 0,
    Id_Producto1 INT NOT NULL DEFAULT 0, Id_Producto2 INT NOT NULL DEFAULT 0, Id_Producto3 INT NOT NULL DEFAULT 0,
    Id_Producto4 INT NOT NULL DEFAULT 0, Id_Producto5 INT NOT NULL DEFAULT 0, Id_Producto6 INT NOT NULL DEFAULT 0,
    Id_Producto7 INT NOT NULL DEFAULT 0, Id_Producto8 INT NOT NULL DEFAULT 0, Id_Producto9 INT NOT NULL DEFAULT 0,
    Id_Producto10 INT NOT NULL DEFAULT 0, Id_Producto11 INT NOT NULL DEFAULT 0,
    Producto1 VARCHAR(100) NULL, Producto2 VARCHAR(100) NULL, Producto3 VARCHAR(100) NULL, Producto4 VARCHAR(100) NULL,
    Producto5 VARCHAR(100) NULL, Producto6 VARCHAR(100) NULL, Producto7 VARCHAR(100) NULL, Producto8 VARCHAR(100) NULL,
    Producto9 VARCHAR(100) NULL, Producto10 VARCHAR(100) NULL, Producto11 VARCHAR(100) NULL,
    Tratamiento1 BIT(1) NOT NULL DEFAULT b'0', Tratamiento2 BIT(1) NOT NULL DEFAULT b'0',
    Tratamiento3 BIT(1) NOT NULL DEFAULT b'0', Tratamiento4 BIT(1) NOT NULL DEFAULT b'0',
    Tratamiento5 BIT(1) NOT NULL DEFAULT b'0', Tratamiento6 BIT(1) NOT NULL DEFAULT b'0',
    Tratamiento7 BIT(1) NOT NULL DEFAULT b'0',
    Trat_Descripcion VARCHAR(255) NULL,
    Seguimiento1 BIT(1) NOT NULL DEFAULT b'0', Seguimiento2 BIT(1) NOT NULL DEFAULT b'0',
    Seguimiento3 BIT(1) NOT NULL DEFAULT b'0',
    Responsable VARCHAR(100) NULL,
    Fecha DATETIME NULL,
    Observaciones VARCHAR(255) NULL,
    Fecha_Doc DATETIME NOT NULL,
    Id_Usuario INT NULL,
    Fecha_Mod DATETIME NULL,
    KEY IX_REPRO_PROGRAMA (Id_Programa, Id_Cliente)
);

-- Auxiliary process: work of a client hung without a reception guide; later turned into guide + program.
CREATE TABLE TBL_PROCESO_EXPRESS (
    Id INT AUTO_INCREMENT PRIMARY KEY,
    Doc_Ref INT NOT NULL,
    Id_Cliente INT NOT NULL,
    Id_Turno INT NULL,
    Cantidad INT NOT NULL DEFAULT 0,
    Fecha DATETIME NOT NULL,
    Id_Guia INT NULL,
    Id_Usuario INT NULL,
    Fecha_Mod DATETIME NULL,
    UNIQUE KEY UQ_PROC_CLIENTE_DOC (Id_Cliente, Doc_Ref),
    KEY IX_PROC_FECHA (Fecha)
);

CREATE TABLE TBL_PROCESO_EXPRESS_DETALLE (
    Id INT AUTO_INCREMENT PRIMARY KEY,
    Id_ProcesoExpress INT NOT NULL,
    Id_Producto INT NOT NULL,
    Cod_Comp VARCHAR(20) NULL,
    Descripcion VARCHAR(100) NULL,
    Cant_Colgado INT NOT NULL,
    Id_Viga INT NOT NULL,
    Id_UsuarioModCol INT NULL,
    FechaModCol DATETIME NOT NULL,
    Cant_Descolgado INT NULL,
    Kilo DECIMAL(14,3) NULL,
    Reproceso INT NOT NULL DEFAULT 0,
    Motivo VARCHAR(255) NULL,
    Id_TurnoDescol INT NULL,
    Id_UsuarioModDesCol INT NULL,
    FechaModDesCol DATETIME NULL,
    Id_GuiaDet INT NULL,
    KEY IX_PROCDET_PROC (Id_ProcesoExpress),
    CONSTRAINT FK_PROCDET_PROC FOREIGN KEY (Id_ProcesoExpress) REFERENCES TBL_PROCESO_EXPRESS (Id)
);

-- Report scratch tables: filled by one call, read by the report adapter on another connection.
CREATE TABLE TBL_TMP_CONTROL_CALIDAD (
    Nro_Programa DECIMAL(18,0) NOT NULL,
    Id INT NOT NULL,
    COD_COMP VARCHAR(20) NULL,
    DESCRIPCION VARCHAR(100) NULL,
    CANTIDAD DECIMAL(18,0) NULL,
    CantCol DECIMAL(18,0) NULL,
    CantDescol DECIMAL(18,0) NULL,
    Control_Calidad INT NULL,
    Reproceso INT NULL,
    KILOS_DESCOL DECIMAL(14,3) NULL,
    Merma INT NULL,
    Total_Control INT NULL,
    Usuario VARCHAR(50) NULL,
    MotivoMerma VARCHAR(100) NULL,
    Nombre_Fantasia VARCHAR(100) NULL,
    KEY IX_TMPCC_PRG (Nro_Programa)
);

CREATE TABLE TBL_TMP_INFORME_CONTROL_CALIDAD (
    Id INT AUTO_INCREMENT PRIMARY KEY,
    Nombre_Fantasia VARCHAR(100) NULL,
    descripcion VARCHAR(100) NULL,
    cantidad_descol INT NULL,
    kilo_descol DOUBLE NULL,
    Turno VARCHAR(40) NULL,
    Sup_Turno VARCHAR(50) NULL,
    E_Horno VARCHAR(50) NULL,
    fecha VARCHAR(10) NULL,
    inspector VARCHAR(50) NULL
);

-- Hang records with the names the grids and reports show.
CREATE VIEW VW_COLGADO AS
SELECT cv.*, e.NRO_PROGRAMA, e.FECHA AS Fecha_Programa, e.Turno AS Turno_Programa, d.DESCRIPCION, d.CANTIDAD,
       v.Viga, v.Descripcion AS Area,
       CONCAT(v.Viga, IF(IFNULL(v.Descripcion, '') = '', '', CONCAT(' - ', v.Descripcion))) AS Cadena,
       g.NRO_GUIA, g.DOC_REFERENCIA, c.RAZON_SOCIAL, COALESCE(NULLIF(c.Nombre_Fantasia, ''), c.RAZON_SOCIAL) AS Cliente,
       COALESCE(td.Descripcion, '') AS TurnoDescol
  FROM TBL_CONTROL_VIGA cv
  JOIN TBL_PROGRAMA_ENCABEZADO e ON e.Id = cv.Id_Programa
  JOIN TBL_PROGRAMA_DETALLE d ON d.Id = cv.Id_ProgramaDet
  LEFT JOIN TBL_VIGA v ON v.Id = cv.Id_Viga
  LEFT JOIN TBL_GUIA_ENCABEZADO g ON g.Id = cv.Id_Guia
  LEFT JOIN TBL_CLIENTES c ON c.Id = cv.Id_Cliente
  LEFT JOIN TBL_TURNO td ON td.Id = cv.Id_TurnoDesColgado;

DELIMITER $$

-- ---------------------------------------------------------------- helpers
-- A WHERE text sent by the program (' Where a and b', '' or ' ') as ' AND (a and b)' after the base WHERE.
CREATE FUNCTION fnProd_Y(p TEXT) RETURNS TEXT DETERMINISTIC
BEGIN
    DECLARE t TEXT DEFAULT TRIM(fnFiltro(p));
    IF t = '' THEN RETURN ''; END IF;
    RETURN CONCAT(' AND (', REGEXP_REPLACE(t, '(?i)^where\\s', ' '), ')');
END$$

-- The date typed in a date box for a record stamped pActual (NULL: new): the same day or an unreadable text
-- keeps pActual (or now), another day gets the current time.
CREATE FUNCTION fnProd_Hora(p VARCHAR(40), pActual DATETIME) RETURNS DATETIME NOT DETERMINISTIC
BEGIN
    DECLARE f DATETIME DEFAULT fnFecha(p);
    IF f IS NULL THEN RETURN IFNULL(pActual, NOW()); END IF;
    IF DATE(f) = DATE(pActual) THEN RETURN pActual; END IF;
    RETURN IF(TIME(f) = '00:00:00', TIMESTAMP(DATE(f), CURTIME()), f);
END$$

CREATE FUNCTION fnProd_Usuario(pId INT) RETURNS VARCHAR(50) READS SQL DATA
BEGIN
    RETURN IF(pId = -1, 'Administrador', (SELECT NombreUsuario FROM TBL_USUARIO WHERE Id = pId));
END$$

-- The program line that receives a hang of a product of a guide: the first with quantity still to hang.
CREATE FUNCTION fnProd_Linea(pIdPrg INT, pIdProd INT, pIdGuia INT) RETURNS INT READS SQL DATA
BEGIN
    RETURN (SELECT Id FROM TBL_PROGRAMA_DETALLE
             WHERE Id_Programa = pIdPrg AND Id_Producto = pIdProd AND (IFNULL(pIdGuia, 0) = 0 OR Id_Guia = pIdGuia)
             ORDER BY CANTIDAD > CANT_COLGADO DESC, Id LIMIT 1);
END$$

-- Hung / unhung quantities and kilos of a program line, from its hang records.
CREATE PROCEDURE prProd_Linea(IN pIdDet INT)
BEGIN
    UPDATE TBL_PROGRAMA_DETALLE d
       SET d.CANT_COLGADO = (SELECT IFNULL(SUM(Cantidad_Col), 0) FROM TBL_CONTROL_VIGA WHERE Id_ProgramaDet = d.Id),
           d.CANT_DESCOLGADO = (SELECT IFNULL(SUM(Cantidad_Descol), 0) FROM TBL_CONTROL_VIGA WHERE Id_ProgramaDet = d.Id),
           d.KILOS_DESCOL = (SELECT IFNULL(SUM(Kilo_Descol), 0) FROM TBL_CONTROL_VIGA WHERE Id_ProgramaDet = d.Id)
     WHERE d.Id = pIdDet;
END$$

-- ---------------------------------------------------------------- hanging (colgado)
-- The lines of a program (Cant_Colgado = quantity still to hang), with all lines so an edited record's
-- product is there.
CREATE PROCEDURE paColgadoCorregir_Sel(IN pNro BIGINT)
BEGIN
    SELECT d.Id_Guia AS Id, d.Id_Producto, d.DESCRIPCION AS Descripcion, d.COD_COMP AS Cod_Comp,
           d.DESCRIPCION AS NomProducto, GREATEST(d.CANTIDAD - d.CANT_COLGADO, 0) AS Cant_Colgado
      FROM TBL_PROGRAMA_DETALLE d JOIN TBL_PROGRAMA_ENCABEZADO e ON e.Id = d.Id_Programa
     WHERE e.NRO_PROGRAMA = pNro AND e.Borrado = 0
     ORDER BY d.LINEA, d.Id;
END$$

-- The same list twice: the screen keeps its hidden lists in step with the visible one by position.
CREATE PROCEDURE paColgado_Sel(IN pNro BIGINT)
BEGIN
    CALL paColgadoCorregir_Sel(pNro);
    CALL paColgadoCorregir_Sel(pNro);
END$$

-- Positional: 0 Id_Producto, 1 Id_Cliente, 2 Id_Programa; Cant_Colgado = still to hang. pIdProd 0 = any.
CREATE PROCEDURE paColgadodatos_Sel(IN pNro BIGINT, IN pIdProd INT, IN pIdGuia INT)
BEGIN
    SELECT d.Id_Producto, COALESCE(g.Id_Cliente, d.Id_Cliente) AS Id_Cliente, d.Id_Programa,
           GREATEST(SUM(d.CANTIDAD - d.CANT_COLGADO), 0) AS Cant_Colgado
      FROM TBL_PROGRAMA_DETALLE d JOIN TBL_PROGRAMA_ENCABEZADO e ON e.Id = d.Id_Programa
      LEFT JOIN TBL_GUIA_ENCABEZADO g ON g.Id = d.Id_Guia
     WHERE e.NRO_PROGRAMA = pNro AND e.Borrado = 0
       AND (IFNULL(pIdProd, 0) = 0 OR d.Id_Producto = pIdProd) AND (IFNULL(pIdGuia, 0) = 0 OR d.Id_Guia = pIdGuia)
     GROUP BY d.Id_Producto, COALESCE(g.Id_Cliente, d.Id_Cliente), d.Id_Programa;
END$$

-- Positional: 12 = Id_Turno (row colour).
CREATE PROCEDURE paColgadoGrilla_Sel(IN pNro BIGINT)
BEGIN
    SELECT Id, Viga, NRO_GUIA, NRO_PROGRAMA, Cod_Comp AS COD_COMP, Cliente AS Nombre_Fantasia,
           COALESCE(Nom_Producto, DESCRIPCION) AS DESCRIPCION, Cantidad_Col, DOC_REFERENCIA, Id_Programa, Id_Viga,
           Id_Producto, Id_TurnoColgado AS Id_Turno, Fecha_Col, ObservacionColgado, Id_Guia AS Id_GUIA
      FROM VW_COLGADO WHERE NRO_PROGRAMA = pNro ORDER BY Fecha_Col, Id;
END$$

-- Positional: 10 = Id_Turno.
CREATE PROCEDURE paColgadoGrillaCorregir_Sel(IN pNro BIGINT)
BEGIN
    SELECT Id, Viga, NRO_PROGRAMA, Cod_Comp AS COD_COMP, Cliente AS Nombre_Fantasia,
           COALESCE(Nom_Producto, DESCRIPCION) AS DESCRIPCION, Cantidad_Col, Id_Programa, Id_Viga, Id_Producto,
           Id_TurnoColgado AS Id_Turno, ObservacionColgado, Id_Guia AS Id_GUIA, NRO_GUIA, DOC_REFERENCIA, Fecha_Col
      FROM VW_COLGADO WHERE NRO_PROGRAMA = pNro ORDER BY Fecha_Col, Id;
END$$

-- Positional: 14 = shift of the hang (row colour). pTurno 0 = all shifts; pFecha: a date box text, else all.
CREATE PROCEDURE paColgadoGrillaInforme_Sel(IN pNro BIGINT, IN pTurno INT, IN pFecha VARCHAR(30))
BEGIN
    SELECT Id, Viga, NRO_GUIA, NRO_PROGRAMA AS Nro_programa, Cod_Comp, Cliente AS Nombre_Fantasia,
           COALESCE(Nom_Producto, DESCRIPCION) AS Descripcion, Cantidad_Col, DOC_REFERENCIA, Id_Programa, Id_Viga,
           Id_Producto, Fecha_Col, ObservacionColgado, Id_TurnoColgado AS Id_turnoColgado, Id_Guia
      FROM VW_COLGADO
     WHERE NRO_PROGRAMA = pNro AND (IFNULL(pTurno, 0) = 0 OR Id_TurnoColgado = pTurno)
       AND (fnFecha(pFecha) IS NULL OR DATE(Fecha_Col) = DATE(fnFecha(pFecha)))
     ORDER BY Fecha_Col, Id;
END$$

-- 2, Id_Programa, Id_Viga, Id_Cliente, Id_Producto, Cantidad, Id_Turno, uid, Id_Guia, Cod_Comp, NomProducto,
-- Fecha (dd/MM/yyyy), Observacion. The hang may pass the programmed quantity: alarm 1 reports it.
CREATE PROCEDURE paColgado_Ins(IN pId INT, IN pIdPrg INT, IN pIdViga INT, IN pIdCli INT, IN pIdProd INT,
    IN pCant INT, IN pTurno INT, IN pUid INT, IN pIdGuia INT, IN pCod VARCHAR(20), IN pNom VARCHAR(100),
    IN pFecha VARCHAR(30), IN pObs VARCHAR(255))
proc: BEGIN
    DECLARE vDet, vNew INT;
    SET vDet = fnProd_Linea(pIdPrg, pIdProd, pIdGuia);
    IF vDet IS NULL OR IFNULL(pCant, 0) <= 0 OR NOT EXISTS (SELECT 1 FROM TBL_VIGA WHERE Id = pIdViga) THEN
        SELECT 0 AS Resultado; LEAVE proc;
    END IF;
    INSERT INTO TBL_CONTROL_VIGA (Id_Programa, Id_ProgramaDet, Id_Viga, Id_Cliente, Id_Producto, Id_Guia, Cod_Comp,
           Nom_Producto, Cantidad_Col, Id_TurnoColgado, Fecha_Col, ObservacionColgado, Id_UsuarioCol, Fecha_Mod)
    SELECT pIdPrg, d.Id, pIdViga, COALESCE(NULLIF(pIdCli, 0), g.Id_Cliente, d.Id_Cliente), pIdProd, d.Id_Guia,
           COALESCE(NULLIF(pCod, ''), d.COD_COMP), COALESCE(NULLIF(pNom, ''), d.DESCRIPCION), pCant, pTurno,
           fnProd_Hora(pFecha, NULL), pObs, pUid, NOW()
      FROM TBL_PROGRAMA_DETALLE d LEFT JOIN TBL_GUIA_ENCABEZADO g ON g.Id = d.Id_Guia WHERE d.Id = vDet;
    SET vNew = LAST_INSERT_ID();
    CALL prProd_Linea(vDet);
    SELECT vNew AS Resultado;
END$$

-- Id (hang record), Id_Programa, Id_Producto, Cantidad (new), Cantidad (old), uid, Cod, Descripcion, Id_Turno,
-- Fecha, Observacion. A change of product moves the record to that product's line of the same guide.
CREATE PROCEDURE paColgado_Upd(IN pId INT, IN pIdPrg INT, IN pIdProd INT, IN pCant INT, IN pCantAnt INT,
    IN pUid INT, IN pCod VARCHAR(20), IN pNom VARCHAR(100), IN pTurno INT, IN pFecha VARCHAR(30), IN pObs VARCHAR(255))
proc: BEGIN
    DECLARE vOld, vDet, vGuia, vProd INT;
    SELECT Id_ProgramaDet, Id_Guia, Id_Producto INTO vOld, vGuia, vProd FROM TBL_CONTROL_VIGA WHERE Id = pId;
    SET vDet = IF(pIdProd = vProd, vOld, fnProd_Linea(pIdPrg, pIdProd, vGuia));
    IF vOld IS NULL OR vDet IS NULL OR IFNULL(pCant, 0) <= 0 THEN
        SELECT 0 AS Resultado; LEAVE proc;
    END IF;
    UPDATE TBL_CONTROL_VIGA
       SET Id_ProgramaDet = vDet, Id_Producto = pIdProd, Cantidad_Col = pCant, Cod_Comp = IFNULL(NULLIF(pCod, ''), Cod_Comp),
           Nom_Producto = IFNULL(NULLIF(pNom, ''), Nom_Producto), Id_TurnoColgado = pTurno,
           Fecha_Col = fnProd_Hora(pFecha, Fecha_Col),
           ObservacionColgado = pObs, Id_UsuarioCol = pUid, Fecha_Mod = NOW()
     WHERE Id = pId;
    CALL prProd_Linea(vOld);
    IF vDet <> vOld THEN CALL prProd_Linea(vDet); END IF;
    SELECT pId AS Resultado;
END$$

-- 0: no such record; -2: already unhung or in a production control.
CREATE PROCEDURE paColgado_Del(IN pId INT)
proc: BEGIN
    DECLARE vDet INT;
    SELECT Id_ProgramaDet INTO vDet FROM TBL_CONTROL_VIGA WHERE Id = pId;
    IF vDet IS NULL THEN SELECT 0 AS Resultado; LEAVE proc; END IF;
    IF EXISTS (SELECT 1 FROM TBL_CONTROL_VIGA WHERE Id = pId AND (Cantidad_Descol IS NOT NULL OR Id_ControlViga IS NOT NULL)) THEN
        SELECT -2 AS Resultado; LEAVE proc;
    END IF;
    DELETE FROM TBL_CONTROL_VIGA WHERE Id = pId;
    CALL prProd_Linea(vDet);
    SELECT pId AS Resultado;
END$$

-- ---------------------------------------------------------------- unhanging (descolgado)
CREATE PROCEDURE paDescolgado_Sel(IN pNro BIGINT)
BEGIN
    SELECT DISTINCT Id_Viga AS Id, Cadena, Viga FROM VW_COLGADO WHERE NRO_PROGRAMA = pNro ORDER BY Viga;
END$$

-- Positional: 7 Cantidad_DesCol, 9 Kilo_Descol (both NULL until unhung), 14 unhang shift (row colour).
CREATE PROCEDURE paDesColgadoGrilla_Sel(IN pNro BIGINT, IN pIdViga INT)
BEGIN
    SELECT fnBit(0) AS Seleccionar, Id, Viga, NRO_PROGRAMA AS Nro_programa, Cod_Comp, Cliente AS Nombre_Fantasia,
           COALESCE(Nom_Producto, DESCRIPCION) AS Descripcion, Cantidad_Descol AS Cantidad_DesCol,
           Cantidad_Col AS Cant_Colgada, IF(Cantidad_Descol IS NULL, NULL, IFNULL(Kilo_Descol, 0)) AS Kilo_Descol,
           Reproceso, Motivo, Id_Programa AS Id_Prg_Enc, Id_Producto, Id_TurnoDesColgado AS Id_turnoDesColgado,
           Fecha_Col AS fecha_col, Fecha_Descol AS fecha_descol, ObservacionDescolgado
      FROM VW_COLGADO WHERE NRO_PROGRAMA = pNro AND Id_Viga = pIdViga ORDER BY Fecha_Col, Id;
END$$

-- Id, Cantidad_Descol, Kilo_Descol, uid, Reproceso, Motivo, Id_Programa, Id_Producto, Id_Turno, Id_Turno, Fecha,
-- Observacion. The unhung quantity may pass the hung one: alarm 2 reports it. The reprocess is part of the
-- unhung quantity. Returns the record's Id.
CREATE PROCEDURE paDesColgado_Upd(IN pId INT, IN pCant INT, IN pKilo DECIMAL(14,3), IN pUid INT, IN pRepro INT,
    IN pMotivo VARCHAR(255), IN pIdPrg INT, IN pIdProd INT, IN pTurno INT, IN pTurno2 INT, IN pFecha VARCHAR(30),
    IN pObs VARCHAR(255))
proc: BEGIN
    DECLARE vDet INT;
    SELECT Id_ProgramaDet INTO vDet FROM TBL_CONTROL_VIGA WHERE Id = pId;
    IF vDet IS NULL OR pCant IS NULL OR pCant < 0 OR IFNULL(pKilo, 0) < 0 OR IFNULL(pRepro, 0) < 0
       OR IFNULL(pRepro, 0) > pCant THEN
        SELECT 0 AS Resultado; LEAVE proc;
    END IF;
    UPDATE TBL_CONTROL_VIGA
       SET Cantidad_Descol = pCant, Kilo_Descol = IFNULL(pKilo, 0), Reproceso = IFNULL(pRepro, 0),
           Motivo = IF(IFNULL(pRepro, 0) = 0, NULL, pMotivo), Id_TurnoDesColgado = COALESCE(pTurno, pTurno2),
           Fecha_Descol = fnProd_Hora(pFecha, Fecha_Descol),
           ObservacionDescolgado = pObs, Id_UsuarioDescol = pUid, Fecha_Mod = NOW()
     WHERE Id = pId;
    CALL prProd_Linea(vDet);
    SELECT pId AS Resultado;
END$$

-- The beams of a program line (Id = program-line Id; the guide and product, when sent, must match).
CREATE PROCEDURE paAyudaViga_Sel(IN pIdDet INT, IN pIdGuia INT, IN pIdProd INT)
BEGIN
    SELECT Viga, MAX(Cliente) AS nombre_fantasia, MAX(Cod_Comp) AS Cod_comp, MAX(DESCRIPCION) AS descripcion,
           MAX(CANTIDAD) AS Cantidad, SUM(Cantidad_Col) AS cant_colgado, SUM(IFNULL(Cantidad_Descol, 0)) AS cant_descolgado,
           SUM(IFNULL(Kilo_Descol, 0)) AS Kilo_Descol
      FROM VW_COLGADO
     WHERE Id_ProgramaDet = pIdDet AND (IFNULL(pIdGuia, 0) = 0 OR Id_Guia = pIdGuia)
       AND (IFNULL(pIdProd, 0) = 0 OR Id_Producto = pIdProd)
     GROUP BY Id_Viga, Viga ORDER BY Viga;
END$$

-- Alarms: the two quantities the screen compares after a save.
-- 1 hung vs programmed (program Id, product, guide); 2 unhung vs hung (hang record); 3 controlled vs unhung
-- (program line); 4 express unhung + reprocess vs hung (process line).
CREATE PROCEDURE paAlarma_Sel(IN pId INT, IN pIdProd INT, IN pAlarma INT, IN pIdGuia INT)
BEGIN
    CASE pAlarma
    WHEN 1 THEN
        SELECT SUM(CANT_COLGADO) AS CANT_COLGADO, SUM(CANTIDAD) AS CANTIDAD FROM TBL_PROGRAMA_DETALLE
         WHERE Id_Programa = pId AND Id_Producto = pIdProd AND (IFNULL(pIdGuia, 0) = 0 OR Id_Guia = pIdGuia)
        HAVING COUNT(*) > 0;
    WHEN 2 THEN
        SELECT IFNULL(Cantidad_Descol, 0) AS Cantidad_Descol, Cantidad_Col AS Cantidad_col FROM TBL_CONTROL_VIGA WHERE Id = pId;
    WHEN 3 THEN
        SELECT Total_Control, CANT_DESCOLGADO FROM TBL_PROGRAMA_DETALLE WHERE Id = pId;
    WHEN 4 THEN
        SELECT IFNULL(Cant_Descolgado, 0) AS Cant_Descolgado, Reproceso, Cant_Colgado FROM TBL_PROCESO_EXPRESS_DETALLE WHERE Id = pId;
    ELSE
        SELECT 0 AS Alarma FROM DUAL WHERE FALSE;
    END CASE;
END$$

-- Hang report of a program: pTurno 0 = all shifts; pFecha: a date box text, else ("a", "") all dates.
CREATE PROCEDURE paConsColgado_rpt(IN pNro BIGINT, IN pTurno INT, IN pFecha VARCHAR(30))
BEGIN
    SELECT DESCRIPCION, Viga, LEFT(Area, 15) AS Area, Fecha_Programa AS Fecha, Cantidad_Col, Nom_Producto,
           LEFT(Cliente, 15) AS RAZON_SOCIAL, NRO_GUIA, NRO_PROGRAMA, Fecha_Col AS fecha_col, DOC_REFERENCIA,
           LEFT(ObservacionColgado, 20) AS ObservacionColgado
      FROM VW_COLGADO
     WHERE NRO_PROGRAMA = pNro AND (IFNULL(pTurno, 0) = 0 OR Id_TurnoColgado = pTurno)
       AND (fnFecha(pFecha) IS NULL OR DATE(Fecha_Col) = DATE(fnFecha(pFecha)))
     ORDER BY Viga, Fecha_Col, Id;
END$$

-- Unhang report of a program (unhung records only).
CREATE PROCEDURE paConsDescolgado_rpt(IN pNro BIGINT)
BEGIN
    SELECT DESCRIPCION, Viga, LEFT(Area, 15) AS Area, Fecha_Descol AS Fecha, Nom_Producto, LEFT(Cliente, 15) AS RAZON_SOCIAL,
           NRO_GUIA, CAST(Kilo_Descol AS DOUBLE) AS Kilo_Descol, Cantidad_Descol, NRO_PROGRAMA, DOC_REFERENCIA,
           LEFT(ObservacionDescolgado, 20) AS ObservacionDescolgado
      FROM VW_COLGADO WHERE NRO_PROGRAMA = pNro AND Cantidad_Descol IS NOT NULL
     ORDER BY Viga, Fecha_Descol, Id;
END$$

-- ---------------------------------------------------------------- production control (control de producción)
CREATE PROCEDURE paControlProduccionMax_Sel()
BEGIN
    SELECT MAX(Id) AS N_Mayor FROM TBL_CONTROL_VIGA_DATOS;
END$$

CREATE PROCEDURE paAyudaControlProduccion_Sel()
BEGIN
    SELECT Id, Fecha, Turno, Programa FROM TBL_CONTROL_VIGA_DATOS ORDER BY Id DESC;
END$$

-- The unhung records of the programs in pProgramas ('n' or 'n,n,...') not yet in a control; pTurno (not sent
-- by one caller, 0 = all) = the unhang shift. Positional: 7 Cantidad_DesCol, 8 Kilo_Descol, 9 Reproceso.
-- pControl (internal): the records of that control instead. Every record comes ticked (Marcado, a flag), as the
-- screen counts each listed record in its figures and takes a record off when it is unticked.
CREATE PROCEDURE paControlProduccion_Sel(IN pProgramas VARCHAR(255), IN pTurno INT)
BEGIN
    CALL prProd_ControlLineas(pProgramas, pTurno, NULL);
END$$

CREATE PROCEDURE prProd_ControlLineas(IN pProgramas VARCHAR(255), IN pTurno INT, IN pControl INT)
BEGIN
    SELECT fnBit(1) AS Marcado, Id, Viga, NRO_PROGRAMA AS Nro_programa,
           Cliente AS Nombre_Fantasia, IFNULL(Cod_Comp, '') AS Cod_Comp, IFNULL(COALESCE(Nom_Producto, DESCRIPCION), '') AS Descripcion,
           Cantidad_Descol AS Cantidad_DesCol, Kilo_Descol, Reproceso, IFNULL(Motivo, '') AS Motivo,
           Id_Programa AS Id_Prg_Enc, Id_Producto, TurnoDescol AS Turno
      FROM VW_COLGADO
     WHERE Cantidad_Descol > 0
       AND IF(pControl IS NULL,
              Id_ControlViga IS NULL AND FIND_IN_SET(CAST(NRO_PROGRAMA AS CHAR), REPLACE(IFNULL(pProgramas, ''), ' ', '')) > 0
              AND (IFNULL(pTurno, 0) = 0 OR Id_TurnoDesColgado = pTurno),
              Id_ControlViga = pControl)
     ORDER BY NRO_PROGRAMA, Viga, Id;
END$$

-- -1 when the shift is unknown or another control already covers that date and shift.
CREATE FUNCTION fnProd_ControlTurno(pId INT, pFecha VARCHAR(30), pIdTurno INT) RETURNS INT READS SQL DATA
BEGIN
    IF NOT EXISTS (SELECT 1 FROM TBL_TURNO WHERE Id = pIdTurno)
       OR EXISTS (SELECT 1 FROM TBL_CONTROL_VIGA_DATOS WHERE Id_Turno = pIdTurno AND Id <> IFNULL(pId, 0)
                     AND Fecha = DATE(fnFecha(pFecha))) THEN
        RETURN -1;
    END IF;
    RETURN 0;
END$$

-- All measurements are texts. Returns the new control's Id (its number), -1 shift taken / unknown.
CREATE PROCEDURE paControlProduccion_Ins(IN pE_Colgado VARCHAR(50), IN pE_Horno VARCHAR(50),
    IN pGas_Inicio VARCHAR(50), IN pSup_Turno VARCHAR(50), IN pAsis_Desc VARCHAR(50), IN pKilogramo VARCHAR(50),
    IN pN_Lote VARCHAR(50), IN pAlt_Inicial VARCHAR(50), IN pAlt_Final VARCHAR(50),
    IN pN_Inmer_Horno VARCHAR(50), IN pDoble_Inmersion VARCHAR(50), IN pN_Viga_Cargada VARCHAR(50),
    IN pTierra VARCHAR(50), IN pMate VARCHAR(50), IN pEstano VARCHAR(50), IN pAluminio VARCHAR(50),
    IN pPlomo VARCHAR(50), IN pAcido_Clorihidrico VARCHAR(50), IN pDesengrasante VARCHAR(50),
    IN pCloruro_Zinc VARCHAR(50), IN pCloruro_Amoniaco VARCHAR(50), IN pSal_Flux VARCHAR(50),
    IN pProcesoTurno VARCHAR(50), IN pReproceso VARCHAR(50), IN pRechazado VARCHAR(50), IN pTotal VARCHAR(50),
    IN pUid INT, IN pPrograma VARCHAR(100), IN pFecha VARCHAR(30), IN pTurno VARCHAR(40), IN pIdTurno INT,
    IN pAlturaIntermedia VARCHAR(50), IN pInspector VARCHAR(50))
proc: BEGIN
    IF fnProd_ControlTurno(0, pFecha, pIdTurno) < 0 THEN SELECT -1 AS Resultado; LEAVE proc; END IF;
    INSERT INTO TBL_CONTROL_VIGA_DATOS
       SET E_Colgado = pE_Colgado, E_Horno = pE_Horno, Gas_Inicio = pGas_Inicio, Sup_Turno = pSup_Turno,
           Asis_Desc = pAsis_Desc, Kilogramo = pKilogramo, N_Lote = pN_Lote, Alt_Inicial = pAlt_Inicial,
           Alt_Final = pAlt_Final, N_Inmer_Horno = pN_Inmer_Horno, Doble_Inmersion = pDoble_Inmersion,
           N_Viga_Cargada = pN_Viga_Cargada, Tierra = pTierra, Mate = pMate, Estano = pEstano,
           Aluminio = pAluminio, Plomo = pPlomo, Acido_Clorihidrico = pAcido_Clorihidrico,
           Desengrasante = pDesengrasante, Cloruro_Zinc = pCloruro_Zinc, Cloruro_Amoniaco = pCloruro_Amoniaco,
           Sal_Flux = pSal_Flux, ProcesoTurno = pProcesoTurno, Reproceso = pReproceso, Rechazado = pRechazado,
           Total = pTotal, Programa = pPrograma, Fecha = DATE(fnFecha(pFecha)), Turno = pTurno,
           Id_Turno = pIdTurno, AlturaIntermedia = pAlturaIntermedia, Inspector = pInspector, Id_Usuario = pUid,
           Fecha_Mod = NOW();
    SELECT LAST_INSERT_ID() AS Resultado;
END$$

-- 'Id' (control number) then the same 33 values.
CREATE PROCEDURE paControlProduccion_Upd(IN pId VARCHAR(20), IN pE_Colgado VARCHAR(50), IN pE_Horno VARCHAR(50),
    IN pGas_Inicio VARCHAR(50), IN pSup_Turno VARCHAR(50), IN pAsis_Desc VARCHAR(50), IN pKilogramo VARCHAR(50),
    IN pN_Lote VARCHAR(50), IN pAlt_Inicial VARCHAR(50), IN pAlt_Final VARCHAR(50),
    IN pN_Inmer_Horno VARCHAR(50), IN pDoble_Inmersion VARCHAR(50), IN pN_Viga_Cargada VARCHAR(50),
    IN pTierra VARCHAR(50), IN pMate VARCHAR(50), IN pEstano VARCHAR(50), IN pAluminio VARCHAR(50),
    IN pPlomo VARCHAR(50), IN pAcido_Clorihidrico VARCHAR(50), IN pDesengrasante VARCHAR(50),
    IN pCloruro_Zinc VARCHAR(50), IN pCloruro_Amoniaco VARCHAR(50), IN pSal_Flux VARCHAR(50),
    IN pProcesoTurno VARCHAR(50), IN pReproceso VARCHAR(50), IN pRechazado VARCHAR(50), IN pTotal VARCHAR(50),
    IN pUid INT, IN pPrograma VARCHAR(100), IN pFecha VARCHAR(30), IN pTurno VARCHAR(40), IN pIdTurno INT,
    IN pAlturaIntermedia VARCHAR(50), IN pInspector VARCHAR(50))
proc: BEGIN
    DECLARE vId INT DEFAULT (SELECT Id FROM TBL_CONTROL_VIGA_DATOS WHERE CAST(Id AS CHAR) = TRIM(pId));
    IF vId IS NULL THEN SELECT 0 AS Resultado; LEAVE proc; END IF;
    IF fnProd_ControlTurno(vId, pFecha, pIdTurno) < 0 THEN SELECT -1 AS Resultado; LEAVE proc; END IF;
    UPDATE TBL_CONTROL_VIGA_DATOS
       SET E_Colgado = pE_Colgado, E_Horno = pE_Horno, Gas_Inicio = pGas_Inicio, Sup_Turno = pSup_Turno,
           Asis_Desc = pAsis_Desc, Kilogramo = pKilogramo, N_Lote = pN_Lote, Alt_Inicial = pAlt_Inicial,
           Alt_Final = pAlt_Final, N_Inmer_Horno = pN_Inmer_Horno, Doble_Inmersion = pDoble_Inmersion,
           N_Viga_Cargada = pN_Viga_Cargada, Tierra = pTierra, Mate = pMate, Estano = pEstano,
           Aluminio = pAluminio, Plomo = pPlomo, Acido_Clorihidrico = pAcido_Clorihidrico,
           Desengrasante = pDesengrasante, Cloruro_Zinc = pCloruro_Zinc, Cloruro_Amoniaco = pCloruro_Amoniaco,
           Sal_Flux = pSal_Flux, ProcesoTurno = pProcesoTurno, Reproceso = pReproceso, Rechazado = pRechazado,
           Total = pTotal, Programa = pPrograma, Fecha = DATE(fnFecha(pFecha)), Turno = pTurno,
           Id_Turno = pIdTurno, AlturaIntermedia = pAlturaIntermedia, Inspector = pInspector, Id_Usuario = pUid,
           Fecha_Mod = NOW()
     WHERE Id = vId;
    SELECT vId AS Resultado;
END$$

-- Viga, NRO_PROGRAMA, COD_COMP, DESCRIPCION, Cantidad_Descol, Kilo_Descol, Reproceso, Motivo, Id_Programa,
-- Id_Producto, Turno, Id_ControlViga (control), Id (hang record): puts an unhung record in the control.
-- 0: no such control / record, or the record is in another control.
CREATE PROCEDURE paControlProduccionDet_Ins(IN pViga INT, IN pNro DECIMAL(18,0), IN pCod VARCHAR(20),
    IN pDesc VARCHAR(100), IN pCant INT, IN pKilo DECIMAL(14,3), IN pRepro DECIMAL(14,3), IN pMotivo VARCHAR(255),
    IN pIdPrg INT, IN pIdProd INT, IN pTurno VARCHAR(40), IN pIdControl INT, IN pId INT)
proc: BEGIN
    IF NOT EXISTS (SELECT 1 FROM TBL_CONTROL_VIGA_DATOS WHERE Id = pIdControl)
       OR NOT EXISTS (SELECT 1 FROM TBL_CONTROL_VIGA WHERE Id = pId AND Cantidad_Descol IS NOT NULL
                         AND IFNULL(Id_ControlViga, pIdControl) = pIdControl) THEN
        SELECT 0 AS Resultado; LEAVE proc;
    END IF;
    DELETE FROM TBL_CONTROL_VIGA_DETALLE WHERE Id_ControlRegistro = pId;
    INSERT INTO TBL_CONTROL_VIGA_DETALLE (Id_ControlViga, Id_ControlRegistro, Viga, Nro_Programa, Cod_Comp, Descripcion,
           Cantidad_Descol, Kilo_Descol, Reproceso, Motivo, Id_Programa, Id_Producto, Turno)
    SELECT pIdControl, pId, IFNULL(pViga, Viga), IFNULL(pNro, NRO_PROGRAMA), IFNULL(pCod, Cod_Comp),
           IFNULL(pDesc, COALESCE(Nom_Producto, DESCRIPCION)), IFNULL(pCant, Cantidad_Descol), IFNULL(pKilo, Kilo_Descol),
           IFNULL(pRepro, Reproceso), IFNULL(pMotivo, Motivo), IFNULL(pIdPrg, Id_Programa), IFNULL(pIdProd, Id_Producto),
           IFNULL(pTurno, TurnoDescol)
      FROM VW_COLGADO WHERE Id = pId;
    UPDATE TBL_CONTROL_VIGA SET Id_ControlViga = pIdControl WHERE Id = pId;
    SELECT Id AS Resultado FROM TBL_CONTROL_VIGA_DETALLE WHERE Id_ControlRegistro = pId;
END$$

-- Id (hang record): takes the record out of its control.
CREATE PROCEDURE paControlProduccionDet_Upd(IN pId INT)
BEGIN
    DELETE FROM TBL_CONTROL_VIGA_DETALLE WHERE Id_ControlRegistro = pId;
    UPDATE TBL_CONTROL_VIGA SET Id_ControlViga = NULL WHERE Id = pId AND Id_ControlViga IS NOT NULL;
    SELECT IF(ROW_COUNT() > 0, pId, 0) AS Resultado;
END$$

-- 'IdControl': two sets, the control (none = new) and its records (ticked, columns of paControlProduccion_Sel).
CREATE PROCEDURE paControlProduccionDet_Sel(IN pIdControl VARCHAR(20))
BEGIN
    DECLARE vId INT DEFAULT IFNULL((SELECT Id FROM TBL_CONTROL_VIGA_DATOS WHERE CAST(Id AS CHAR) = TRIM(pIdControl)), 0);
    SELECT Id_Turno, DATE_FORMAT(Fecha, '%d/%m/%Y') AS Fecha, Programa, E_Colgado, E_Horno, Gas_Inicio, Sup_Turno,
           Asis_Desc, Kilogramo, N_Lote, Alt_Inicial, Alt_Final, N_Inmer_Horno, Doble_Inmersion, N_Viga_Cargada, Tierra,
           Mate, Estano, Aluminio, Plomo, Acido_Clorihidrico, Desengrasante, Cloruro_Zinc, Cloruro_Amoniaco, Sal_Flux,
           ProcesoTurno, Reproceso, Rechazado, Total, Inspector, AlturaIntermedia
      FROM TBL_CONTROL_VIGA_DATOS WHERE Id = vId;
    CALL prProd_ControlLineas(NULL, NULL, vId);
END$$

-- Printed control: the control with each record it covers (one row without records).
CREATE PROCEDURE paControlProduccion_rpt(IN pIdControl VARCHAR(20))
BEGIN
    SELECT h.Sal_Flux, h.Cloruro_Amoniaco, h.Cloruro_Zinc, h.Desengrasante, h.Acido_Clorihidrico, h.Plomo, h.Aluminio,
           h.Estano, h.Mate, h.Tierra, h.N_Viga_Cargada, h.Doble_Inmersion, h.N_Inmer_Horno, h.Alt_Final, h.Alt_Inicial,
           h.N_Lote, h.Kilogramo, h.Asis_Desc, h.Sup_Turno, h.Gas_Inicio, h.E_Horno, h.E_Colgado, h.ProcesoTurno,
           h.Reproceso, h.Total, COALESCE(d.Id, h.Id) AS Id, h.Programa, h.Fecha, h.Turno, h.Id_Turno, h.AlturaIntermedia,
           d.Viga AS viga, CAST(d.Nro_Programa AS SIGNED) AS nro_programa, d.Cod_Comp AS cod_comp,
           d.Descripcion AS descripcion, d.Cantidad_Descol AS cantidad_descol, CAST(d.Kilo_Descol AS DOUBLE) AS kilo_descol,
           LEFT(COALESCE(NULLIF(c.Nombre_Fantasia, ''), c.RAZON_SOCIAL), 15) AS RAZON_SOCIAL, LEFT(h.Inspector, 20) AS Inspector,
           h.Observaciones, h.Rechazado
      FROM TBL_CONTROL_VIGA_DATOS h
      LEFT JOIN TBL_CONTROL_VIGA_DETALLE d ON d.Id_ControlViga = h.Id
      LEFT JOIN TBL_CONTROL_VIGA cv ON cv.Id = d.Id_ControlRegistro
      LEFT JOIN TBL_CLIENTES c ON c.Id = cv.Id_Cliente
     WHERE CAST(h.Id AS CHAR) = TRIM(pIdControl)
     ORDER BY d.Nro_Programa, d.Viga, d.Id;
END$$

-- ---------------------------------------------------------------- quality control and rework programs
-- The open lines of a program (closed = dispatched: none left gives the screen's "guía despachada").
-- ESTADO_GUIA (close) and Marca (in a rework program) come as flags (fnBit), which the screen's check boxes show.
CREATE PROCEDURE paControlCalidad_Sel(IN pNro BIGINT)
BEGIN
    SELECT d.Id, e.NRO_PROGRAMA, COALESCE(NULLIF(c.Nombre_Fantasia, ''), c.RAZON_SOCIAL) AS Cliente, d.COD_COMP,
           d.DESCRIPCION, d.CANTIDAD, d.CANT_COLGADO AS CantCol, d.CANT_DESCOLGADO AS CantDescol, d.KILOS_DESCOL AS kilo,
           d.Control_Calidad, d.Reproceso, d.Merma, d.Total_Control, fnBit(d.ESTADO_GUIA) AS ESTADO_GUIA,
           d.Id_Producto AS Id_producto, d.MotivoMerma, IFNULL(d.Id_Guia, 0) AS Id_Guia, fnBit(d.Marca) AS Marca
      FROM TBL_PROGRAMA_DETALLE d JOIN TBL_PROGRAMA_ENCABEZADO e ON e.Id = d.Id_Programa
      LEFT JOIN TBL_GUIA_ENCABEZADO g ON g.Id = d.Id_Guia
      LEFT JOIN TBL_CLIENTES c ON c.Id = COALESCE(g.Id_Cliente, d.Id_Cliente)
     WHERE e.NRO_PROGRAMA = pNro AND e.Borrado = 0 AND d.ESTADO_GUIA = 0
     ORDER BY d.LINEA, d.Id;
END$$

-- id (program line), ControlCalidad, reproceso, Total_Control, merma, Id_Guia, Estado (close: 0/1, True/False),
-- Id_producto, uid, MotivoMerma, Marca, Idturno. The total must be control + reprocess + waste; the line
-- closes only when the total covers the programmed quantity. Marca is set by the rework program, not here.
CREATE PROCEDURE paControlCalidad_Upd(IN pId INT, IN pCC INT, IN pRepro INT, IN pTotal INT, IN pMerma INT,
    IN pIdGuia INT, IN pEstado INT, IN pIdProd INT, IN pUid INT, IN pMotivoMerma VARCHAR(100), IN pMarca INT,
    IN pIdTurno INT)
proc: BEGIN
    IF NOT EXISTS (SELECT 1 FROM TBL_PROGRAMA_DETALLE WHERE Id = pId) OR LEAST(pCC, pRepro, pMerma) < 0
       OR pTotal <> pCC + pRepro + pMerma THEN
        SELECT 0 AS Resultado; LEAVE proc;
    END IF;
    UPDATE TBL_PROGRAMA_DETALLE
       SET Control_Calidad = pCC, Reproceso = pRepro, Merma = pMerma, Total_Control = pTotal,
           MotivoMerma = NULLIF(pMotivoMerma, ''), ESTADO_GUIA = (IFNULL(pEstado, 0) <> 0 AND pTotal >= CANTIDAD),
           Id_TurnoCC = pIdTurno, Fecha_Control = NOW(), Id_UsuarioCC = pUid
     WHERE Id = pId;
    SELECT pId AS Resultado;
END$$

-- Nro_Programa: a new rework program for that program (its Id).
CREATE PROCEDURE paProgramaControlCalidad_Ins(IN pNro BIGINT)
proc: BEGIN
    DECLARE vPrg INT DEFAULT (SELECT Id FROM TBL_PROGRAMA_ENCABEZADO WHERE NRO_PROGRAMA = pNro AND Borrado = 0);
    IF vPrg IS NULL THEN SELECT 0 AS Resultado; LEAVE proc; END IF;
    INSERT INTO TBL_PROGRAMA_CONTROL_CALIDAD (Id_Programa, Nro_Programa, Fecha) VALUES (vPrg, pNro, NOW());
    SELECT LAST_INSERT_ID() AS Resultado;
END$$

-- Id (program line), Id_Programa (rework program): the line's reprocessed quantity goes into the rework
-- program and the line is marked. 0: nothing to rework, other program, or already there.
CREATE PROCEDURE paProgramaDetControlCalidad_Ins(IN pIdDet INT, IN pIdPrgCC INT)
proc: BEGIN
    IF NOT EXISTS (SELECT 1 FROM TBL_PROGRAMA_DETALLE d JOIN TBL_PROGRAMA_CONTROL_CALIDAD r ON r.Id_Programa = d.Id_Programa
                    WHERE d.Id = pIdDet AND r.Id = pIdPrgCC AND d.Reproceso > 0)
       OR EXISTS (SELECT 1 FROM TBL_PROGRAMA_CONTROL_CALIDAD_DETALLE WHERE Id_PrgCC = pIdPrgCC AND Id_ProgramaDetalle = pIdDet) THEN
        SELECT 0 AS Resultado; LEAVE proc;
    END IF;
    INSERT INTO TBL_PROGRAMA_CONTROL_CALIDAD_DETALLE (Id_PrgCC, Id_ProgramaDetalle, Cantidad)
    SELECT pIdPrgCC, Id, Reproceso FROM TBL_PROGRAMA_DETALLE WHERE Id = pIdDet;
    UPDATE TBL_PROGRAMA_DETALLE SET Marca = 1 WHERE Id = pIdDet;
    SELECT LAST_INSERT_ID() AS Resultado;
END$$

-- The printed rework program (Id from paProgramaControlCalidad_Ins).
CREATE PROCEDURE paProgramaControlcalidad_rpt(IN pId INT)
BEGIN
    SELECT 0 AS Seleccionar, d.DESCRIPCION AS DESCPRODUCTO, d.Prioridad AS PRIORIDAD, r.Nro_Programa AS NRO_PROGRAMA,
           r.Fecha AS F_INICIO, r.Fecha AS F_TERMINO, COALESCE(t.Descripcion, te.Descripcion) AS DESCTURNO,
           g.DOC_REFERENCIA, g.FECHA, g.NRO_GUIA, c.RAZON_SOCIAL, CAST(rd.Cantidad AS DECIMAL(18,0)) AS CANTIDAD,
           d.Glosa
      FROM TBL_PROGRAMA_CONTROL_CALIDAD r
      JOIN TBL_PROGRAMA_CONTROL_CALIDAD_DETALLE rd ON rd.Id_PrgCC = r.Id
      JOIN TBL_PROGRAMA_DETALLE d ON d.Id = rd.Id_ProgramaDetalle
      JOIN TBL_PROGRAMA_ENCABEZADO e ON e.Id = d.Id_Programa
      LEFT JOIN TBL_TURNO t ON t.Id = d.Id_TurnoCC
      LEFT JOIN TBL_TURNO te ON te.Id = e.Turno
      LEFT JOIN TBL_GUIA_ENCABEZADO g ON g.Id = d.Id_Guia
      LEFT JOIN TBL_CLIENTES c ON c.Id = COALESCE(g.Id_Cliente, d.Id_Cliente)
     WHERE r.Id = pId
     ORDER BY d.LINEA, d.Id;
END$$

-- Scratch of a program's quality control as printed (replaces that program's earlier copy).
CREATE PROCEDURE prProd_TmpControlCalidad(IN pNro BIGINT)
BEGIN
    DELETE FROM TBL_TMP_CONTROL_CALIDAD WHERE Nro_Programa = pNro;
    INSERT INTO TBL_TMP_CONTROL_CALIDAD (Nro_Programa, Id, COD_COMP, DESCRIPCION, CANTIDAD, CantCol, CantDescol,
           Control_Calidad, Reproceso, KILOS_DESCOL, Merma, Total_Control, Usuario, MotivoMerma, Nombre_Fantasia)
    SELECT pNro, d.Id, d.COD_COMP, d.DESCRIPCION, d.CANTIDAD, d.CANT_COLGADO, d.CANT_DESCOLGADO, d.Control_Calidad,
           d.Reproceso, d.KILOS_DESCOL, d.Merma, d.Total_Control, fnProd_Usuario(d.Id_UsuarioCC), d.MotivoMerma,
           COALESCE(NULLIF(c.Nombre_Fantasia, ''), c.RAZON_SOCIAL)
      FROM TBL_PROGRAMA_DETALLE d JOIN TBL_PROGRAMA_ENCABEZADO e ON e.Id = d.Id_Programa
      LEFT JOIN TBL_GUIA_ENCABEZADO g ON g.Id = d.Id_Guia
      LEFT JOIN TBL_CLIENTES c ON c.Id = COALESCE(g.Id_Cliente, d.Id_Cliente)
     WHERE e.NRO_PROGRAMA = pNro AND e.Borrado = 0
     ORDER BY d.LINEA, d.Id;
END$$

-- Nro_Programa: fills the scratch; the row count.
CREATE PROCEDURE paControlCalidad_Tmp_rpt(IN pNro BIGINT)
BEGIN
    CALL prProd_TmpControlCalidad(pNro);
    SELECT COUNT(*) AS Resultado FROM TBL_TMP_CONTROL_CALIDAD WHERE Nro_Programa = pNro;
END$$

-- Id = Nro_Programa: the program's quality control (refreshed, so a print without a save is current too).
CREATE PROCEDURE paControlCalidad_rpt(IN pId BIGINT)
BEGIN
    CALL prProd_TmpControlCalidad(pId);
    SELECT Id, COD_COMP, DESCRIPCION, CANTIDAD, CantCol, CantDescol, Control_Calidad, Reproceso, KILOS_DESCOL, Merma,
           Total_Control, Usuario, MotivoMerma, Nombre_Fantasia
      FROM TBL_TMP_CONTROL_CALIDAD WHERE Nro_Programa = pId ORDER BY Id;
END$$

-- ---------------------------------------------------------------- reprocessing / rejected (reprocesos)
-- Clients of a program (Id_Encabezado = program Id).
CREATE PROCEDURE paReproceso_Sel(IN pNro BIGINT)
BEGIN
    SELECT e.Id AS Id_Encabezado, c.Id, c.RAZON_SOCIAL
      FROM TBL_PROGRAMA_DETALLE d JOIN TBL_PROGRAMA_ENCABEZADO e ON e.Id = d.Id_Programa
      LEFT JOIN TBL_GUIA_ENCABEZADO g ON g.Id = d.Id_Guia
      JOIN TBL_CLIENTES c ON c.Id = COALESCE(g.Id_Cliente, d.Id_Cliente)
     WHERE e.NRO_PROGRAMA = pNro AND e.Borrado = 0
     GROUP BY e.Id, c.Id, c.RAZON_SOCIAL ORDER BY c.RAZON_SOCIAL;
END$$

-- Program Id, program number, client: two sets, the client's products in the program and its records
-- (Id 0 first = new record).
CREATE PROCEDURE paReprocesoRechazado_Sel(IN pIdPrg INT, IN pNro BIGINT, IN pIdCli INT)
BEGIN
    SELECT d.Id_Producto AS Id, MAX(d.DESCRIPCION) AS Producto
      FROM TBL_PROGRAMA_DETALLE d JOIN TBL_PROGRAMA_ENCABEZADO e ON e.Id = d.Id_Programa
      LEFT JOIN TBL_GUIA_ENCABEZADO g ON g.Id = d.Id_Guia
     WHERE (e.Id = pIdPrg OR e.NRO_PROGRAMA = pNro) AND COALESCE(g.Id_Cliente, d.Id_Cliente) = pIdCli
     GROUP BY d.Id_Producto ORDER BY Producto;
    SELECT 0 AS Id, 'Nuevo' AS Descripcion
    UNION ALL
    SELECT Id, CONCAT('N° ', Id, ' - ', DATE_FORMAT(Fecha_Doc, '%d/%m/%Y')) FROM TBL_REPROCESO_RECHAZADO
     WHERE Id_Programa = pIdPrg AND Id_Cliente = pIdCli;
END$$

CREATE PROCEDURE paReprocesoCargar_Sel(IN pId INT)
BEGIN
    SELECT * FROM TBL_REPROCESO_RECHAZADO WHERE Id = pId;
END$$

-- Program Id, 11 x (reason 0/1, quantity), treatments 1-7, follow-ups 1-3, responsible, date (Date.ToString),
-- uid, kilos 1-11, product Ids 1-11, product names 1-11, client, treatment text, observation (72).
CREATE PROCEDURE paReprocesoRechazado_Ins(IN pIdPrg INT, IN pM1 TINYINT, IN pC1 INT, IN pM2 TINYINT, IN pC2 INT,
    IN pM3 TINYINT, IN pC3 INT, IN pM4 TINYINT, IN pC4 INT, IN pM5 TINYINT, IN pC5 INT, IN pM6 TINYINT,
    IN pC6 INT, IN pM7 TINYINT, IN pC7 INT, IN pM8 TINYINT, IN pC8 INT, IN pM9 TINYINT, IN pC9 INT,
    IN pM10 TINYINT, IN pC10 INT, IN pM11 TINYINT, IN pC11 INT, IN pT1 TINYINT, IN pT2 TINYINT, IN pT3 TINYINT,
    IN pT4 TINYINT, IN pT5 TINYINT, IN pT6 TINYINT, IN pT7 TINYINT, IN pS1 TINYINT, IN pS2 TINYINT,
    IN pS3 TINYINT, IN pResp VARCHAR(100), IN pFecha VARCHAR(30), IN pUid INT, IN pK1 DECIMAL(14,3),
    IN pK2 DECIMAL(14,3), IN pK3 DECIMAL(14,3), IN pK4 DECIMAL(14,3), IN pK5 DECIMAL(14,3),
    IN pK6 DECIMAL(14,3), IN pK7 DECIMAL(14,3), IN pK8 DECIMAL(14,3), IN pK9 DECIMAL(14,3),
    IN pK10 DECIMAL(14,3), IN pK11 DECIMAL(14,3), IN pP1 INT, IN pP2 INT, IN pP3 INT, IN pP4 INT, IN pP5 INT,
    IN pP6 INT, IN pP7 INT, IN pP8 INT, IN pP9 INT, IN pP10 INT, IN pP11 INT, IN pN1 VARCHAR(100),
    IN pN2 VARCHAR(100), IN pN3 VARCHAR(100), IN pN4 VARCHAR(100), IN pN5 VARCHAR(100), IN pN6 VARCHAR(100),
    IN pN7 VARCHAR(100), IN pN8 VARCHAR(100), IN pN9 VARCHAR(100), IN pN10 VARCHAR(100), IN pN11 VARCHAR(100),
    IN pIdCli INT, IN pTrat VARCHAR(255), IN pObs VARCHAR(255))
proc: BEGIN
    IF NOT EXISTS (SELECT 1 FROM TBL_PROGRAMA_ENCABEZADO WHERE Id = pIdPrg)
       OR NOT EXISTS (SELECT 1 FROM TBL_CLIENTES WHERE Id = pIdCli) THEN
        SELECT 0 AS Resultado; LEAVE proc;
    END IF;
    INSERT INTO TBL_REPROCESO_RECHAZADO
       SET Id_Programa = pIdPrg, Id_Cliente = pIdCli, Fecha_Doc = NOW(),
           Motivo1 = pM1, Motivo2 = pM2, Motivo3 = pM3, Motivo4 = pM4, Motivo5 = pM5, Motivo6 = pM6,
           Motivo7 = pM7, Motivo8 = pM8, Motivo9 = pM9, Motivo10 = pM10, Motivo11 = pM11, Cantidad1 = pC1,
           Cantidad2 = pC2, Cantidad3 = pC3, Cantidad4 = pC4, Cantidad5 = pC5, Cantidad6 = pC6, Cantidad7 = pC7,
           Cantidad8 = pC8, Cantidad9 = pC9, Cantidad10 = pC10, Cantidad11 = pC11, Kilo1 = pK1, Kilo2 = pK2,
           Kilo3 = pK3, Kilo4 = pK4, Kilo5 = pK5, Kilo6 = pK6, Kilo7 = pK7, Kilo8 = pK8, Kilo9 = pK9,
           Kilo10 = pK10, Kilo11 = pK11, Id_Producto1 = pP1, Id_Producto2 = pP2, Id_Producto3 = pP3,
           Id_Producto4 = pP4, Id_Producto5 = pP5, Id_Producto6 = pP6, Id_Producto7 = pP7, Id_Producto8 = pP8,
           Id_Producto9 = pP9, Id_Producto10 = pP10, Id_Producto11 = pP11, Producto1 = pN1, Producto2 = pN2,
           Producto3 = pN3, Producto4 = pN4, Producto5 = pN5, Producto6 = pN6, Producto7 = pN7, Producto8 = pN8,
           Producto9 = pN9, Producto10 = pN10, Producto11 = pN11, Tratamiento1 = pT1, Tratamiento2 = pT2,
           Tratamiento3 = pT3, Tratamiento4 = pT4, Tratamiento5 = pT5, Tratamiento6 = pT6, Tratamiento7 = pT7,
           Seguimiento1 = pS1, Seguimiento2 = pS2, Seguimiento3 = pS3, Trat_Descripcion = IFNULL(pTrat, ''),
           Responsable = IFNULL(pResp, ''), Fecha = IFNULL(fnFecha(pFecha), NOW()),
           Observaciones = IFNULL(pObs, ''), Id_Usuario = pUid, Fecha_Mod = NOW();
    SELECT LAST_INSERT_ID() AS Resultado;
END$$

-- Record Id, then the list of paReprocesoRechazado_Ins without the client (71).
CREATE PROCEDURE paReprocesoRechazado_Upd(IN pId INT, IN pM1 TINYINT, IN pC1 INT, IN pM2 TINYINT, IN pC2 INT,
    IN pM3 TINYINT, IN pC3 INT, IN pM4 TINYINT, IN pC4 INT, IN pM5 TINYINT, IN pC5 INT, IN pM6 TINYINT,
    IN pC6 INT, IN pM7 TINYINT, IN pC7 INT, IN pM8 TINYINT, IN pC8 INT, IN pM9 TINYINT, IN pC9 INT,
    IN pM10 TINYINT, IN pC10 INT, IN pM11 TINYINT, IN pC11 INT, IN pT1 TINYINT, IN pT2 TINYINT, IN pT3 TINYINT,
    IN pT4 TINYINT, IN pT5 TINYINT, IN pT6 TINYINT, IN pT7 TINYINT, IN pS1 TINYINT, IN pS2 TINYINT,
    IN pS3 TINYINT, IN pResp VARCHAR(100), IN pFecha VARCHAR(30), IN pUid INT, IN pK1 DECIMAL(14,3),
    IN pK2 DECIMAL(14,3), IN pK3 DECIMAL(14,3), IN pK4 DECIMAL(14,3), IN pK5 DECIMAL(14,3),
    IN pK6 DECIMAL(14,3), IN pK7 DECIMAL(14,3), IN pK8 DECIMAL(14,3), IN pK9 DECIMAL(14,3),
    IN pK10 DECIMAL(14,3), IN pK11 DECIMAL(14,3), IN pP1 INT, IN pP2 INT, IN pP3 INT, IN pP4 INT, IN pP5 INT,
    IN pP6 INT, IN pP7 INT, IN pP8 INT, IN pP9 INT, IN pP10 INT, IN pP11 INT, IN pN1 VARCHAR(100),
    IN pN2 VARCHAR(100), IN pN3 VARCHAR(100), IN pN4 VARCHAR(100), IN pN5 VARCHAR(100), IN pN6 VARCHAR(100),
    IN pN7 VARCHAR(100), IN pN8 VARCHAR(100), IN pN9 VARCHAR(100), IN pN10 VARCHAR(100), IN pN11 VARCHAR(100),
    IN pTrat VARCHAR(255), IN pObs VARCHAR(255))
proc: BEGIN
    IF NOT EXISTS (SELECT 1 FROM TBL_REPROCESO_RECHAZADO WHERE Id = pId) THEN SELECT 0 AS Resultado; LEAVE proc; END IF;
    UPDATE TBL_REPROCESO_RECHAZADO
       SET Motivo1 = pM1, Motivo2 = pM2, Motivo3 = pM3, Motivo4 = pM4, Motivo5 = pM5, Motivo6 = pM6,
           Motivo7 = pM7, Motivo8 = pM8, Motivo9 = pM9, Motivo10 = pM10, Motivo11 = pM11, Cantidad1 = pC1,
           Cantidad2 = pC2, Cantidad3 = pC3, Cantidad4 = pC4, Cantidad5 = pC5, Cantidad6 = pC6, Cantidad7 = pC7,
           Cantidad8 = pC8, Cantidad9 = pC9, Cantidad10 = pC10, Cantidad11 = pC11, Kilo1 = pK1, Kilo2 = pK2,
           Kilo3 = pK3, Kilo4 = pK4, Kilo5 = pK5, Kilo6 = pK6, Kilo7 = pK7, Kilo8 = pK8, Kilo9 = pK9,
           Kilo10 = pK10, Kilo11 = pK11, Id_Producto1 = pP1, Id_Producto2 = pP2, Id_Producto3 = pP3,
           Id_Producto4 = pP4, Id_Producto5 = pP5, Id_Producto6 = pP6, Id_Producto7 = pP7, Id_Producto8 = pP8,
           Id_Producto9 = pP9, Id_Producto10 = pP10, Id_Producto11 = pP11, Producto1 = pN1, Producto2 = pN2,
           Producto3 = pN3, Producto4 = pN4, Producto5 = pN5, Producto6 = pN6, Producto7 = pN7, Producto8 = pN8,
           Producto9 = pN9, Producto10 = pN10, Producto11 = pN11, Tratamiento1 = pT1, Tratamiento2 = pT2,
           Tratamiento3 = pT3, Tratamiento4 = pT4, Tratamiento5 = pT5, Tratamiento6 = pT6, Tratamiento7 = pT7,
           Seguimiento1 = pS1, Seguimiento2 = pS2, Seguimiento3 = pS3, Trat_Descripcion = IFNULL(pTrat, ''),
           Responsable = IFNULL(pResp, ''), Fecha = IFNULL(fnFecha(pFecha), NOW()),
           Observaciones = IFNULL(pObs, ''), Id_Usuario = pUid, Fecha_Mod = NOW()
     WHERE Id = pId;
    SELECT pId AS Resultado;
END$$

CREATE PROCEDURE paReproceso_Rpt(IN pId INT)
BEGIN
    SELECT r.Id AS id, Id_Programa, r.Fecha, Fecha_Doc, LEFT(Responsable, 20) AS Responsable, Motivo1 AS motivo1, Motivo2 AS motivo2,
           Motivo3 AS motivo3, Motivo4 AS motivo4, Motivo5 AS motivo5, Motivo6 AS motivo6, Motivo7 AS motivo7,
           Motivo8 AS motivo8, Motivo9 AS motivo9, Motivo10 AS motivo10, Motivo11 AS motivo11, Cantidad1,
           Cantidad2, Cantidad3, Cantidad4, Cantidad5, Cantidad6, Cantidad7, Cantidad8, Cantidad9, Cantidad10,
           Cantidad11, CAST(Kilo1 AS DOUBLE) AS Kilo1, CAST(Kilo2 AS DOUBLE) AS Kilo2, CAST(Kilo3 AS DOUBLE) AS
           Kilo3, CAST(Kilo4 AS DOUBLE) AS Kilo4, CAST(Kilo5 AS DOUBLE) AS Kilo5, CAST(Kilo6 AS DOUBLE) AS
           Kilo6, CAST(Kilo7 AS DOUBLE) AS Kilo7, CAST(Kilo8 AS DOUBLE) AS Kilo8, CAST(Kilo9 AS DOUBLE) AS
           Kilo9, CAST(Kilo10 AS DOUBLE) AS Kilo10, CAST(Kilo11 AS DOUBLE) AS Kilo11, Producto1, Producto2,
           Producto3, Producto4, Producto5, Producto6, Producto7, Producto8, Producto9, Producto10, Producto11,
           LEFT(IF(Tratamiento7, Trat_Descripcion, ''), 20) AS motivoOtros, Tratamiento1, Tratamiento2, Tratamiento3,
           Tratamiento4, Tratamiento5, Tratamiento6, Tratamiento7, LEFT(Trat_Descripcion, 50) AS Trat_Descripcion,
           Seguimiento1, Seguimiento2, Seguimiento3, LEFT(Observaciones, 100) AS Observaciones,
           LEFT(COALESCE(NULLIF(c.Nombre_Fantasia, ''), c.RAZON_SOCIAL), 15) AS Nombre_Fantasia
      FROM TBL_REPROCESO_RECHAZADO r LEFT JOIN TBL_CLIENTES c ON c.Id = r.Id_Cliente
     WHERE r.Id = pId;
END$$

-- ---------------------------------------------------------------- auxiliary (express) process
-- Code or RUT of the client, DocRef: the lines of that process. Positional: 7 ProcExpress = process Id.
CREATE PROCEDURE paProcAuxColgado_Sel(IN pRut VARCHAR(20), IN pDocRef INT)
BEGIN
    SELECT dt.Id, dt.Id_Producto, dt.Cod_Comp, dt.Descripcion, dt.Cant_Colgado AS Cantidad, dt.Id_Viga, v.Viga,
           p.Id AS ProcExpress
      FROM TBL_PROCESO_EXPRESS p JOIN TBL_CLIENTES c ON c.Id = p.Id_Cliente
      JOIN TBL_PROCESO_EXPRESS_DETALLE dt ON dt.Id_ProcesoExpress = p.Id
      LEFT JOIN TBL_VIGA v ON v.Id = dt.Id_Viga
     WHERE (c.CODIGO = TRIM(pRut) OR c.RUT = TRIM(pRut)) AND p.Doc_Ref = pDocRef
     ORDER BY dt.Id;
END$$

CREATE PROCEDURE prProd_ProcesoCantidad(IN pIdProc INT)
BEGIN
    UPDATE TBL_PROCESO_EXPRESS p
       SET p.Cantidad = (SELECT IFNULL(SUM(Cant_Colgado), 0) FROM TBL_PROCESO_EXPRESS_DETALLE WHERE Id_ProcesoExpress = p.Id)
     WHERE p.Id = pIdProc;
END$$

-- 2, DocRef, Id_Cliente, Id_Turno, Cantidad, uid: the process Id; 0 the client already has that DocRef;
-- -1 unknown client.
CREATE PROCEDURE paProceso_Ins(IN pId INT, IN pDocRef INT, IN pIdCli INT, IN pTurno INT, IN pCant INT, IN pUid INT)
proc: BEGIN
    IF NOT EXISTS (SELECT 1 FROM TBL_CLIENTES WHERE Id = pIdCli) OR pDocRef IS NULL THEN
        SELECT -1 AS Resultado; LEAVE proc;
    END IF;
    IF EXISTS (SELECT 1 FROM TBL_PROCESO_EXPRESS WHERE Id_Cliente = pIdCli AND Doc_Ref = pDocRef) THEN
        SELECT 0 AS Resultado; LEAVE proc;
    END IF;
    INSERT INTO TBL_PROCESO_EXPRESS (Doc_Ref, Id_Cliente, Id_Turno, Cantidad, Fecha, Id_Usuario, Fecha_Mod)
    VALUES (pDocRef, pIdCli, pTurno, IFNULL(pCant, 0), NOW(), pUid, NOW());
    SELECT LAST_INSERT_ID() AS Resultado;
END$$

-- Id_Proceso, Id_Producto, Cantidad, Id_Viga, uid, Cod_Comp, Descripcion: a line hung on a beam. Returns the
-- process Id (the screen sends it on as the process of its next line), 0 refused.
CREATE PROCEDURE paProcesoDet_Ins(IN pIdProc INT, IN pIdProd INT, IN pCant INT, IN pIdViga INT, IN pUid INT,
    IN pCod VARCHAR(20), IN pDesc VARCHAR(100))
proc: BEGIN
    IF NOT EXISTS (SELECT 1 FROM TBL_PROCESO_EXPRESS WHERE Id = pIdProc) OR IFNULL(pCant, 0) <= 0
       OR NOT EXISTS (SELECT 1 FROM TBL_VIGA WHERE Id = pIdViga) OR NOT EXISTS (SELECT 1 FROM TBL_PRODUCTOS WHERE Id = pIdProd) THEN
        SELECT 0 AS Resultado; LEAVE proc;
    END IF;
    INSERT INTO TBL_PROCESO_EXPRESS_DETALLE (Id_ProcesoExpress, Id_Producto, Cod_Comp, Descripcion, Cant_Colgado, Id_Viga,
           Id_UsuarioModCol, FechaModCol)
    SELECT pIdProc, Id, IFNULL(NULLIF(pCod, ''), COD_COMP), IFNULL(NULLIF(pDesc, ''), DESCRIPCION), pCant, pIdViga, pUid, NOW()
      FROM TBL_PRODUCTOS WHERE Id = pIdProd;
    CALL prProd_ProcesoCantidad(pIdProc);
    SELECT pIdProc AS Resultado;
END$$

-- Id (line), Id_Producto, Cant_Colgado, Id_Viga, uid, Cod_Compuesto, Descripcion. 0: already in a guide.
CREATE PROCEDURE paProcesoDetColgado_Upd(IN pId INT, IN pIdProd INT, IN pCant INT, IN pIdViga INT, IN pUid INT,
    IN pCod VARCHAR(20), IN pDesc VARCHAR(100))
proc: BEGIN
    DECLARE vProc INT DEFAULT (SELECT Id_ProcesoExpress FROM TBL_PROCESO_EXPRESS_DETALLE WHERE Id = pId AND Id_GuiaDet IS NULL);
    IF vProc IS NULL OR IFNULL(pCant, 0) <= 0 THEN SELECT 0 AS Resultado; LEAVE proc; END IF;
    UPDATE TBL_PROCESO_EXPRESS_DETALLE
       SET Id_Producto = pIdProd, Cant_Colgado = pCant, Id_Viga = pIdViga, Cod_Comp = IFNULL(NULLIF(pCod, ''), Cod_Comp),
           Descripcion = IFNULL(NULLIF(pDesc, ''), Descripcion), Id_UsuarioModCol = pUid, FechaModCol = NOW()
     WHERE Id = pId;
    CALL prProd_ProcesoCantidad(vProc);
    SELECT pId AS Resultado;
END$$

-- 2 deleted; 0 refused (the line is unhung or already in a guide).
CREATE PROCEDURE paProcesoDetColgado_Del(IN pId INT)
proc: BEGIN
    DECLARE vProc INT DEFAULT (SELECT Id_ProcesoExpress FROM TBL_PROCESO_EXPRESS_DETALLE
                                WHERE Id = pId AND Id_GuiaDet IS NULL AND Cant_Descolgado IS NULL);
    IF vProc IS NULL THEN SELECT 0 AS Resultado; LEAVE proc; END IF;
    DELETE FROM TBL_PROCESO_EXPRESS_DETALLE WHERE Id = pId;
    CALL prProd_ProcesoCantidad(vProc);
    SELECT 2 AS Resultado;
END$$

-- 'yyyyMMdd': beams with lines of that day's processes still to turn into guides.
CREATE PROCEDURE paProcDescolgado_Sel(IN pFecha VARCHAR(30))
BEGIN
    SELECT DISTINCT v.Id, v.Viga
      FROM TBL_PROCESO_EXPRESS p JOIN TBL_PROCESO_EXPRESS_DETALLE dt ON dt.Id_ProcesoExpress = p.Id
      JOIN TBL_VIGA v ON v.Id = dt.Id_Viga
     WHERE DATE(p.Fecha) = DATE(fnFecha(pFecha)) AND dt.Id_GuiaDet IS NULL
     ORDER BY v.Viga;
END$$

-- 'yyyyMMdd', Id_Viga. Positional: 0 Id, 3 Cant_Descolgado and 4 KILO (NULL until unhung), 5 reproceso, 6 Motivo.
CREATE PROCEDURE paProcDescolgadoGrid_Sel(IN pFecha VARCHAR(30), IN pIdViga INT)
BEGIN
    SELECT dt.Id, COALESCE(NULLIF(c.Nombre_Fantasia, ''), c.RAZON_SOCIAL) AS Nombre_Fantasia, dt.Descripcion,
           dt.Cant_Descolgado, dt.Kilo AS KILO, dt.Reproceso AS reproceso, dt.Motivo
      FROM TBL_PROCESO_EXPRESS p JOIN TBL_PROCESO_EXPRESS_DETALLE dt ON dt.Id_ProcesoExpress = p.Id
      JOIN TBL_CLIENTES c ON c.Id = p.Id_Cliente
     WHERE DATE(p.Fecha) = DATE(fnFecha(pFecha)) AND dt.Id_Viga = pIdViga AND dt.Id_GuiaDet IS NULL
     ORDER BY p.Id, dt.Id;
END$$

-- id (line), Cant_Descolgado, uid, Kilo, Reproceso, Motivo, Id_Turno: the line unhung. Unhung + reprocess may
-- pass the hung quantity: alarm 4 reports it. 0: unknown line, already in a guide, or negative values.
CREATE PROCEDURE paProceso_Upd(IN pId INT, IN pCant INT, IN pUid INT, IN pKilo DECIMAL(14,3), IN pRepro INT,
    IN pMotivo VARCHAR(255), IN pTurno INT)
proc: BEGIN
    IF NOT EXISTS (SELECT 1 FROM TBL_PROCESO_EXPRESS_DETALLE WHERE Id = pId AND Id_GuiaDet IS NULL)
       OR pCant IS NULL OR LEAST(pCant, IFNULL(pKilo, 0), IFNULL(pRepro, 0)) < 0 THEN
        SELECT 0 AS Resultado; LEAVE proc;
    END IF;
    UPDATE TBL_PROCESO_EXPRESS_DETALLE
       SET Cant_Descolgado = pCant, Kilo = IFNULL(pKilo, 0), Reproceso = IFNULL(pRepro, 0),
           Motivo = IF(IFNULL(pRepro, 0) = 0, NULL, pMotivo), Id_TurnoDescol = pTurno, Id_UsuarioModDesCol = pUid,
           FechaModDesCol = NOW()
     WHERE Id = pId;
    SELECT pId AS Resultado;
END$$

-- 'yyyyMMdd': that day's process lines still to turn into guides, in process order. Positional (0-16).
-- The dates go as 'yyyy-MM-dd HH:mm:ss' texts: the screen sends them back to paProcColgado_Ins.
CREATE PROCEDURE paProcGenGuiaGrid_Sel(IN pFecha VARCHAR(30))
BEGIN
    SELECT dt.Id, p.Id AS Id_Proc, p.Doc_Ref, dt.Descripcion, dt.Cant_Colgado, dt.Id_Viga, dt.Id_Producto, p.Id_Turno,
           p.Id_Cliente, dt.Cant_Descolgado AS Cant_DesColgado, dt.Kilo AS Cant_Kilos, IFNULL(dt.Id_UsuarioModCol, 0) AS Id_UsuarioModCol,
           DATE_FORMAT(dt.FechaModCol, '%Y-%m-%d %H:%i:%s') AS FechaModCol, dt.Id_UsuarioModDesCol,
           DATE_FORMAT(dt.FechaModDesCol, '%Y-%m-%d %H:%i:%s') AS FechaModDesCol, dt.Reproceso, dt.Motivo
      FROM TBL_PROCESO_EXPRESS p JOIN TBL_PROCESO_EXPRESS_DETALLE dt ON dt.Id_ProcesoExpress = p.Id
     WHERE DATE(p.Fecha) = DATE(fnFecha(pFecha)) AND dt.Id_GuiaDet IS NULL
     ORDER BY p.Id, dt.Id;
END$$

-- 'yyyyMMdd': that day's processes with lines still to turn into guides.
CREATE PROCEDURE paProcGenGuiaDetGrid_Sel(IN pFecha VARCHAR(30))
BEGIN
    SELECT p.Id, fnBit(0) AS Seleccionar, p.Fecha, p.Doc_Ref, COALESCE(NULLIF(c.Nombre_Fantasia, ''), c.RAZON_SOCIAL) AS Nombre_Fantasia
      FROM TBL_PROCESO_EXPRESS p JOIN TBL_CLIENTES c ON c.Id = p.Id_Cliente
     WHERE DATE(p.Fecha) = DATE(fnFecha(pFecha))
       AND EXISTS (SELECT 1 FROM TBL_PROCESO_EXPRESS_DETALLE WHERE Id_ProcesoExpress = p.Id AND Id_GuiaDet IS NULL)
     ORDER BY p.Id;
END$$

-- id (process), uid: the process's reception guide (made once; later calls return it). 0: unknown process.
CREATE PROCEDURE paProcesoGuia_Ins(IN pIdProc INT, IN pUid INT)
proc: BEGIN
    DECLARE vGuia INT DEFAULT (SELECT g.Id FROM TBL_PROCESO_EXPRESS p JOIN TBL_GUIA_ENCABEZADO g ON g.Id = p.Id_Guia WHERE p.Id = pIdProc);
    IF vGuia IS NULL AND EXISTS (SELECT 1 FROM TBL_PROCESO_EXPRESS WHERE Id = pIdProc) THEN
        INSERT INTO TBL_GUIA_ENCABEZADO (NRO_GUIA, DOC_REFERENCIA, FECHA, FEC_COMPROMISO, Id_Cliente, GLOSA, TOTAL,
               ESTADO_GUIA, Id_Usuario, Fecha_Mod)
        SELECT (SELECT IFNULL(MAX(NRO_GUIA), 0) + 1 FROM TBL_GUIA_ENCABEZADO), Doc_Ref, DATE(Fecha), DATE(Fecha), Id_Cliente,
               CONCAT('Proceso auxiliar ', Id), Cantidad, 3, pUid, NOW()
          FROM TBL_PROCESO_EXPRESS WHERE Id = pIdProc;
        SET vGuia = LAST_INSERT_ID();
        UPDATE TBL_PROCESO_EXPRESS SET Id_Guia = vGuia WHERE Id = pIdProc;
    END IF;
    SELECT IFNULL(vGuia, 0) AS Resultado;
END$$

-- id (process), Id_Guia, uid: a guide line for each process line not yet in it. Returns the first of the
-- process's guide lines still without a program line (else its first line); 0: guide not the process's.
CREATE PROCEDURE paProcesoGuiaDet_Ins(IN pIdProc INT, IN pIdGuia INT, IN pUid INT)
proc: BEGIN
    DECLARE vDet INT;
    IF NOT EXISTS (SELECT 1 FROM TBL_PROCESO_EXPRESS WHERE Id = pIdProc AND Id_Guia = pIdGuia) THEN
        SELECT 0 AS Resultado; LEAVE proc;
    END IF;
    lineas: LOOP
        SET vDet = (SELECT MIN(Id) FROM TBL_PROCESO_EXPRESS_DETALLE WHERE Id_ProcesoExpress = pIdProc AND Id_GuiaDet IS NULL);
        IF vDet IS NULL THEN LEAVE lineas; END IF;
        INSERT INTO TBL_GUIA_DETALLE (Id_Guia, Id_Cliente, LINEA, Id_Producto, COD_COMP, DESCRIPCION, CANTIDAD, SERVICIO,
               ESTADO_GUIA, Id_Usuario, Fecha_Mod)
        SELECT pIdGuia, p.Id_Cliente, (SELECT IFNULL(MAX(LINEA), 0) + 1 FROM TBL_GUIA_DETALLE WHERE Id_Guia = pIdGuia),
               dt.Id_Producto, dt.Cod_Comp, dt.Descripcion, dt.Cant_Colgado,
               (SELECT Descripcion FROM TBL_SERVICIO ORDER BY Servicio LIMIT 1), 3, pUid, NOW()
          FROM TBL_PROCESO_EXPRESS_DETALLE dt JOIN TBL_PROCESO_EXPRESS p ON p.Id = dt.Id_ProcesoExpress WHERE dt.Id = vDet;
        UPDATE TBL_PROCESO_EXPRESS_DETALLE SET Id_GuiaDet = LAST_INSERT_ID() WHERE Id = vDet;
    END LOOP lineas;
    CALL paGuiaEstado_Act(pIdGuia);
    SELECT IFNULL(MIN(IF(d.Id IS NULL, dt.Id_GuiaDet, NULL)), IFNULL(MIN(dt.Id_GuiaDet), 0)) AS Resultado
      FROM TBL_PROCESO_EXPRESS_DETALLE dt LEFT JOIN TBL_PROGRAMA_DETALLE d ON d.Id_GuiaDet = dt.Id_GuiaDet
     WHERE dt.Id_ProcesoExpress = pIdProc;
END$$

-- id (= guide Id), uid: the program of that guide's lines (made once, number = last + 1, the process's shift).
CREATE PROCEDURE paProcesoPrograma_Ins(IN pIdGuia INT, IN pUid INT)
proc: BEGIN
    DECLARE vPrg INT DEFAULT (SELECT MIN(Id_Programa) FROM TBL_PROGRAMA_DETALLE WHERE Id_Guia = pIdGuia);
    IF vPrg IS NULL AND EXISTS (SELECT 1 FROM TBL_GUIA_ENCABEZADO WHERE Id = pIdGuia) THEN
        INSERT INTO TBL_PROGRAMA_ENCABEZADO (NRO_PROGRAMA, FECHA, F_INICIO, F_TERMINO, Turno, Id_Usuario, Fecha_Mod)
        SELECT (SELECT IFNULL(MAX(NRO_PROGRAMA), 0) + 1 FROM TBL_PROGRAMA_ENCABEZADO), g.FECHA, g.FECHA, g.FEC_COMPROMISO,
               (SELECT MAX(Id_Turno) FROM TBL_PROCESO_EXPRESS WHERE Id_Guia = g.Id), pUid, NOW()
          FROM TBL_GUIA_ENCABEZADO g WHERE g.Id = pIdGuia;
        SET vPrg = LAST_INSERT_ID();
    END IF;
    SELECT IFNULL(vPrg, 0) AS Resultado;
END$$

-- id (process), Id_Prog, Id_GuiaDet, uid: every line of that guide line's
-- guide not yet programmed goes into the program (express priority); returns the program line of Id_GuiaDet.
CREATE PROCEDURE paProcesoProgramaDet_Ins(IN pIdProc INT, IN pIdPrg INT, IN pIdGuiaDet INT, IN pUid INT)
proc: BEGIN
    DECLARE vGuia INT DEFAULT (SELECT Id_Guia FROM TBL_GUIA_DETALLE WHERE Id = pIdGuiaDet);
    IF vGuia IS NULL OR NOT EXISTS (SELECT 1 FROM TBL_PROGRAMA_ENCABEZADO WHERE Id = pIdPrg) THEN
        SELECT 0 AS Resultado; LEAVE proc;
    END IF;
    INSERT INTO TBL_PROGRAMA_DETALLE (Id_Programa, Id_Guia, Id_GuiaDet, Id_Cliente, Id_Producto, LINEA, COD_COMP,
           DESCRIPCION, CANTIDAD, CantidadCoinciden, Prioridad, Fecha_Programa, Id_Usuario, Fecha_Mod)
    SELECT pIdPrg, gd.Id_Guia, gd.Id, g.Id_Cliente, gd.Id_Producto,
           (SELECT IFNULL(MAX(LINEA), 0) FROM TBL_PROGRAMA_DETALLE WHERE Id_Programa = pIdPrg)
               + ROW_NUMBER() OVER (ORDER BY gd.LINEA, gd.Id),
           gd.COD_COMP, gd.DESCRIPCION, gd.CANTIDAD, 1, 2, g.FEC_COMPROMISO, pUid, NOW()
      FROM TBL_GUIA_DETALLE gd JOIN TBL_GUIA_ENCABEZADO g ON g.Id = gd.Id_Guia
     WHERE gd.Id_Guia = vGuia AND gd.Borrado = 0
       AND NOT EXISTS (SELECT 1 FROM TBL_PROGRAMA_DETALLE d WHERE d.Id_GuiaDet = gd.Id);
    CALL paGuiaEstado_Act(vGuia);
    SELECT IFNULL(MIN(Id), 0) AS Resultado FROM TBL_PROGRAMA_DETALLE WHERE Id_GuiaDet = pIdGuiaDet;
END$$

-- id (2), Id_Programa, Id_Viga, Id_Cliente, Id_Producto, Cantidad_Col, Id_Turno, uid, Cantidad_Descol, kilos,
-- Id_Guia, Id_UsuarioCol, FechaCol, Id_UsuarioDescol, FechaDescol, Totalkilos, Reproceso, Motivo: the hang
-- record of an express line on its program line (unhung too when the line was; 0 unhung = not unhung).
CREATE PROCEDURE paProcColgado_Ins(IN pId INT, IN pIdPrg INT, IN pIdViga INT, IN pIdCli INT, IN pIdProd INT,
    IN pCantCol INT, IN pTurno INT, IN pUid INT, IN pCantDes INT, IN pKilos DECIMAL(14,3), IN pIdGuia INT,
    IN pUidCol INT, IN pFechaCol VARCHAR(30), IN pUidDes INT, IN pFechaDes VARCHAR(30), IN pTotKilos DECIMAL(14,3),
    IN pRepro INT, IN pMotivo VARCHAR(255))
proc: BEGIN
    DECLARE vDet, vNew INT;
    DECLARE vDes BOOLEAN DEFAULT IFNULL(pCantDes, 0) > 0 OR IFNULL(pTotKilos, 0) > 0;
    SET vDet = fnProd_Linea(pIdPrg, pIdProd, pIdGuia);
    IF vDet IS NULL OR IFNULL(pCantCol, 0) <= 0 THEN SELECT 0 AS Resultado; LEAVE proc; END IF;
    INSERT INTO TBL_CONTROL_VIGA (Id_Programa, Id_ProgramaDet, Id_Viga, Id_Cliente, Id_Producto, Id_Guia, Cod_Comp,
           Nom_Producto, Cantidad_Col, Id_TurnoColgado, Fecha_Col, Id_UsuarioCol, Cantidad_Descol, Kilo_Descol, Reproceso,
           Motivo, Id_TurnoDesColgado, Fecha_Descol, Id_UsuarioDescol, Fecha_Mod)
    SELECT pIdPrg, d.Id, pIdViga, IFNULL(NULLIF(pIdCli, 0), d.Id_Cliente), pIdProd, d.Id_Guia, d.COD_COMP, d.DESCRIPCION,
           pCantCol, pTurno, IFNULL(fnFecha(pFechaCol), NOW()), pUidCol, IF(vDes, IFNULL(pCantDes, 0), NULL),
           IF(vDes, IFNULL(pTotKilos, pKilos), NULL), IFNULL(pRepro, 0), NULLIF(pMotivo, ''), IF(vDes, pTurno, NULL),
           IF(vDes, IFNULL(fnFecha(pFechaDes), NOW()), NULL), IF(vDes, pUidDes, NULL), NOW()
      FROM TBL_PROGRAMA_DETALLE d WHERE d.Id = vDet;
    SET vNew = LAST_INSERT_ID();
    CALL prProd_Linea(vDet);
    SELECT vNew AS Resultado;
END$$

-- ---------------------------------------------------------------- listings and reports with a WHERE text
-- Runs pSelect + pFrom (whose WHERE is open) + the program's WHERE text + pOrden.
CREATE PROCEDURE prProd_Consulta(IN pSelect TEXT, IN pFrom TEXT, IN pFiltro TEXT, IN pOrden TEXT)
BEGIN
    SET @prProdSql = CONCAT(pSelect, ' ', pFrom, fnProd_Y(pFiltro), ' ', pOrden);
    PREPARE st FROM @prProdSql;
    EXECUTE st;
    DEALLOCATE PREPARE st;
END$$

-- Process lines with client, beam, and the guide and program made from them (the names the WHERE texts use).
CREATE FUNCTION fnProd_DeProceso() RETURNS TEXT DETERMINISTIC
RETURN 'FROM TBL_PROCESO_EXPRESS
  JOIN TBL_PROCESO_EXPRESS_DETALLE ON TBL_PROCESO_EXPRESS_DETALLE.Id_ProcesoExpress = TBL_PROCESO_EXPRESS.Id
  JOIN TBL_CLIENTES ON TBL_CLIENTES.Id = TBL_PROCESO_EXPRESS.Id_Cliente
  LEFT JOIN TBL_VIGA ON TBL_VIGA.Id = TBL_PROCESO_EXPRESS_DETALLE.Id_Viga
  LEFT JOIN TBL_GUIA_ENCABEZADO ON TBL_GUIA_ENCABEZADO.Id = TBL_PROCESO_EXPRESS.Id_Guia
  LEFT JOIN TBL_PROGRAMA_DETALLE ON TBL_PROGRAMA_DETALLE.Id_GuiaDet = TBL_PROCESO_EXPRESS_DETALLE.Id_GuiaDet
  LEFT JOIN TBL_PROGRAMA_ENCABEZADO ON TBL_PROGRAMA_ENCABEZADO.Id = TBL_PROGRAMA_DETALLE.Id_Programa
 WHERE 1 = 1'$$

-- Program lines with their guide line, guide, client and product.
CREATE FUNCTION fnProd_DeProgramas() RETURNS TEXT DETERMINISTIC
RETURN 'FROM TBL_PROGRAMA_DETALLE
  JOIN TBL_PROGRAMA_ENCABEZADO ON TBL_PROGRAMA_ENCABEZADO.Id = TBL_PROGRAMA_DETALLE.Id_Programa
  JOIN TBL_GUIA_DETALLE ON TBL_GUIA_DETALLE.Id = TBL_PROGRAMA_DETALLE.Id_GuiaDet
  JOIN TBL_GUIA_ENCABEZADO ON TBL_GUIA_ENCABEZADO.Id = TBL_GUIA_DETALLE.Id_Guia
  JOIN TBL_CLIENTES ON TBL_CLIENTES.Id = TBL_GUIA_ENCABEZADO.Id_Cliente
  LEFT JOIN TBL_PRODUCTOS ON TBL_PRODUCTOS.Id = TBL_PROGRAMA_DETALLE.Id_Producto
 WHERE TBL_PROGRAMA_ENCABEZADO.Borrado = 0 AND TBL_GUIA_ENCABEZADO.Anulada = 0'$$

-- Production controls with the records they cover.
CREATE FUNCTION fnProd_DeControles() RETURNS TEXT DETERMINISTIC
RETURN 'FROM TBL_CONTROL_VIGA_DATOS
  JOIN TBL_CONTROL_VIGA_DETALLE ON TBL_CONTROL_VIGA_DETALLE.Id_ControlViga = TBL_CONTROL_VIGA_DATOS.Id
  LEFT JOIN TBL_CONTROL_VIGA ON TBL_CONTROL_VIGA.Id = TBL_CONTROL_VIGA_DETALLE.Id_ControlRegistro
  LEFT JOIN TBL_CLIENTES ON TBL_CLIENTES.Id = TBL_CONTROL_VIGA.Id_Cliente
 WHERE 1 = 1'$$

-- Processes and the guides/programs made from them ("Informe resumido"): only processes already turned into a guide.
CREATE PROCEDURE paInformeGenerarProceso_Sel(IN pFiltro TEXT)
BEGIN
    CALL prProd_Consulta('SELECT TBL_PROCESO_EXPRESS.Fecha, TBL_PROCESO_EXPRESS.Doc_Ref,
            COALESCE(NULLIF(TBL_CLIENTES.Nombre_Fantasia, ''''), TBL_CLIENTES.RAZON_SOCIAL) AS Cliente,
            TBL_GUIA_ENCABEZADO.NRO_GUIA, TBL_PROCESO_EXPRESS_DETALLE.Descripcion AS DESCRIPCION,
            TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA, TBL_PROCESO_EXPRESS_DETALLE.Cant_Colgado,
            TBL_PROCESO_EXPRESS_DETALLE.Cant_Descolgado', CONCAT(fnProd_DeProceso(), ' AND TBL_GUIA_ENCABEZADO.Id IS NOT NULL'),
        pFiltro, 'ORDER BY TBL_PROCESO_EXPRESS.Fecha, TBL_PROCESO_EXPRESS.Id, TBL_PROCESO_EXPRESS_DETALLE.Id');
END$$

CREATE PROCEDURE paInformeGenerarProceso_Rpt(IN pFiltro TEXT)
BEGIN
    CALL prProd_Consulta('SELECT TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA, TBL_PROCESO_EXPRESS_DETALLE.Cant_Colgado,
            TBL_PROCESO_EXPRESS_DETALLE.Cant_Descolgado, TBL_PROCESO_EXPRESS.Fecha, TBL_PROCESO_EXPRESS.Doc_Ref,
            LEFT(COALESCE(NULLIF(TBL_CLIENTES.Nombre_Fantasia, ''''), TBL_CLIENTES.RAZON_SOCIAL), 15) AS cliente,
            TBL_GUIA_ENCABEZADO.NRO_GUIA, TBL_PROCESO_EXPRESS_DETALLE.Descripcion',
        CONCAT(fnProd_DeProceso(), ' AND TBL_GUIA_ENCABEZADO.Id IS NOT NULL'),
        pFiltro, 'ORDER BY TBL_PROCESO_EXPRESS.Fecha, TBL_PROCESO_EXPRESS.Id, TBL_PROCESO_EXPRESS_DETALLE.Id');
END$$

-- Process lines hung, with the user who hung them.
CREATE PROCEDURE paInformeProcesoColgado_Sel(IN pFiltro TEXT)
BEGIN
    CALL prProd_Consulta('SELECT TBL_PROCESO_EXPRESS.Fecha, TBL_PROCESO_EXPRESS.Doc_Ref,
            COALESCE(NULLIF(TBL_CLIENTES.Nombre_Fantasia, ''''), TBL_CLIENTES.RAZON_SOCIAL) AS Cliente,
            TBL_PROCESO_EXPRESS_DETALLE.Descripcion AS DESCRIPCION, TBL_PROCESO_EXPRESS_DETALLE.Cant_Colgado,
            TBL_VIGA.Viga, fnProd_Usuario(TBL_PROCESO_EXPRESS_DETALLE.Id_UsuarioModCol) AS NombreUsuario',
        fnProd_DeProceso(), pFiltro, 'ORDER BY TBL_PROCESO_EXPRESS.Fecha, TBL_PROCESO_EXPRESS.Id, TBL_PROCESO_EXPRESS_DETALLE.Id');
END$$

CREATE PROCEDURE paInformeProcesoColgado_Rpt(IN pFiltro TEXT)
BEGIN
    CALL prProd_Consulta('SELECT TBL_PROCESO_EXPRESS.Fecha, TBL_PROCESO_EXPRESS.Doc_Ref,
            LEFT(COALESCE(NULLIF(TBL_CLIENTES.Nombre_Fantasia, ''''), TBL_CLIENTES.RAZON_SOCIAL), 15) AS cliente,
            TBL_PROCESO_EXPRESS_DETALLE.Descripcion, TBL_PROCESO_EXPRESS_DETALLE.Cant_Colgado,
            TBL_VIGA.Viga, IFNULL(LEFT(fnProd_Usuario(TBL_PROCESO_EXPRESS_DETALLE.Id_UsuarioModCol), 10), '''') AS NombreUsuario',
        fnProd_DeProceso(), pFiltro, 'ORDER BY TBL_PROCESO_EXPRESS.Fecha, TBL_PROCESO_EXPRESS.Id, TBL_PROCESO_EXPRESS_DETALLE.Id');
END$$

-- Process lines unhung, with the user who unhung them.
CREATE PROCEDURE paInformeProcesoDesColgado_Sel(IN pFiltro TEXT)
BEGIN
    CALL prProd_Consulta('SELECT TBL_PROCESO_EXPRESS.Fecha, TBL_PROCESO_EXPRESS.Doc_Ref,
            COALESCE(NULLIF(TBL_CLIENTES.Nombre_Fantasia, ''''), TBL_CLIENTES.RAZON_SOCIAL) AS Cliente,
            TBL_PROCESO_EXPRESS_DETALLE.Descripcion AS DESCRIPCION, TBL_PROCESO_EXPRESS_DETALLE.Cant_Descolgado,
            TBL_PROCESO_EXPRESS_DETALLE.Kilo, TBL_VIGA.Viga,
            fnProd_Usuario(TBL_PROCESO_EXPRESS_DETALLE.Id_UsuarioModDesCol) AS NombreUsuario',
        CONCAT(fnProd_DeProceso(), ' AND TBL_PROCESO_EXPRESS_DETALLE.Cant_Descolgado IS NOT NULL'), pFiltro,
        'ORDER BY TBL_PROCESO_EXPRESS.Fecha, TBL_PROCESO_EXPRESS.Id, TBL_PROCESO_EXPRESS_DETALLE.Id');
END$$

CREATE PROCEDURE paInformeProcesoDesColgado_Rpt(IN pFiltro TEXT)
BEGIN
    CALL prProd_Consulta('SELECT TBL_PROCESO_EXPRESS.Fecha, TBL_PROCESO_EXPRESS.Doc_Ref,
            LEFT(COALESCE(NULLIF(TBL_CLIENTES.Nombre_Fantasia, ''''), TBL_CLIENTES.RAZON_SOCIAL), 15) AS cliente,
            TBL_PROCESO_EXPRESS_DETALLE.Descripcion, TBL_PROCESO_EXPRESS_DETALLE.Cant_Descolgado,
            CAST(TBL_PROCESO_EXPRESS_DETALLE.Kilo AS DOUBLE) AS Kilo, TBL_VIGA.Viga,
            IFNULL(LEFT(fnProd_Usuario(TBL_PROCESO_EXPRESS_DETALLE.Id_UsuarioModDesCol), 10), '''') AS NombreUsuario',
        CONCAT(fnProd_DeProceso(), ' AND TBL_PROCESO_EXPRESS_DETALLE.Cant_Descolgado IS NOT NULL'), pFiltro,
        'ORDER BY TBL_PROCESO_EXPRESS.Fecha, TBL_PROCESO_EXPRESS.Id, TBL_PROCESO_EXPRESS_DETALLE.Id');
END$$

-- Program lines against their guide lines: received, programmed, hung, unhung and the differences.
CREATE PROCEDURE paInformeProduccion_Rpt(IN pFiltro TEXT)
BEGIN
    CALL prProd_Consulta('SELECT TBL_GUIA_ENCABEZADO.FECHA, TBL_GUIA_ENCABEZADO.NRO_GUIA, TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA,
            (SELECT TBL_TURNO.Descripcion FROM TBL_TURNO WHERE TBL_TURNO.Id = TBL_PROGRAMA_ENCABEZADO.Turno) AS DESCRIPCION,
            TBL_GUIA_ENCABEZADO.DOC_REFERENCIA,
            COALESCE(NULLIF(TBL_CLIENTES.Nombre_Fantasia, ''''), TBL_CLIENTES.RAZON_SOCIAL) AS Nombre_Fantasia,
            IFNULL(TBL_PRODUCTOS.DESCRIPCION, TBL_PROGRAMA_DETALLE.DESCRIPCION) AS NomProducto,
            TBL_GUIA_DETALLE.CANTIDAD AS Cant_Rec, TBL_PROGRAMA_DETALLE.CANTIDAD, TBL_PROGRAMA_DETALLE.CANT_COLGADO,
            TBL_PROGRAMA_DETALLE.CANTIDAD - TBL_PROGRAMA_DETALLE.CANT_COLGADO AS DifColgada,
            TBL_PROGRAMA_DETALLE.CANT_DESCOLGADO, TBL_PROGRAMA_DETALLE.KILOS_DESCOL,
            TBL_PROGRAMA_DETALLE.CANT_COLGADO - TBL_PROGRAMA_DETALLE.CANT_DESCOLGADO AS DifDescol',
        fnProd_DeProgramas(), pFiltro,
        'ORDER BY TBL_PROGRAMA_ENCABEZADO.NRO_PROGRAMA, TBL_GUIA_ENCABEZADO.NRO_GUIA, TBL_PROGRAMA_DETALLE.LINEA');
END$$

CREATE PROCEDURE paInformeProduccion_Sel(IN pFiltro TEXT)
BEGIN
    CALL paInformeProduccion_Rpt(pFiltro);
END$$

-- Production-control records as the quality-control report shows them.
CREATE PROCEDURE paInformeControlCalidad_Sel(IN pFiltro TEXT)
BEGIN
    CALL prProd_Consulta('SELECT COALESCE(NULLIF(TBL_CLIENTES.Nombre_Fantasia, ''''), TBL_CLIENTES.RAZON_SOCIAL) AS Nombre_Fantasia,
            TBL_CONTROL_VIGA_DETALLE.Descripcion AS descripcion, TBL_CONTROL_VIGA_DETALLE.Cantidad_Descol AS cantidad_descol,
            TBL_CONTROL_VIGA_DETALLE.Kilo_Descol AS kilo_descol, TBL_CONTROL_VIGA_DATOS.Turno, TBL_CONTROL_VIGA_DATOS.Sup_Turno,
            TBL_CONTROL_VIGA_DATOS.E_Horno, TBL_CONTROL_VIGA_DATOS.Inspector, TBL_CONTROL_VIGA_DATOS.Fecha AS FECHA',
        fnProd_DeControles(), pFiltro, 'ORDER BY TBL_CONTROL_VIGA_DATOS.Fecha, TBL_CONTROL_VIGA_DATOS.Id, TBL_CONTROL_VIGA_DETALLE.Id');
END$$

-- Same WHERE text: refills the report's scratch; the row count.
CREATE PROCEDURE paInformeControlCalidad_ins(IN pFiltro TEXT)
BEGIN
    DELETE FROM TBL_TMP_INFORME_CONTROL_CALIDAD;
    CALL prProd_Consulta('INSERT INTO TBL_TMP_INFORME_CONTROL_CALIDAD (Nombre_Fantasia, descripcion, cantidad_descol,
            kilo_descol, Turno, Sup_Turno, E_Horno, fecha, inspector)
        SELECT COALESCE(NULLIF(TBL_CLIENTES.Nombre_Fantasia, ''''), TBL_CLIENTES.RAZON_SOCIAL),
            TBL_CONTROL_VIGA_DETALLE.Descripcion, TBL_CONTROL_VIGA_DETALLE.Cantidad_Descol, TBL_CONTROL_VIGA_DETALLE.Kilo_Descol,
            LEFT(TBL_CONTROL_VIGA_DATOS.Turno, 15), TBL_CONTROL_VIGA_DATOS.Sup_Turno, TBL_CONTROL_VIGA_DATOS.E_Horno,
            DATE_FORMAT(TBL_CONTROL_VIGA_DATOS.Fecha, ''%d/%m/%Y''), LEFT(TBL_CONTROL_VIGA_DATOS.Inspector, 20)',
        fnProd_DeControles(), pFiltro, 'ORDER BY TBL_CONTROL_VIGA_DATOS.Fecha, TBL_CONTROL_VIGA_DATOS.Id, TBL_CONTROL_VIGA_DETALLE.Id');
    SELECT COUNT(*) AS Resultado FROM TBL_TMP_INFORME_CONTROL_CALIDAD;
END$$

CREATE PROCEDURE paInformeControlCalidad_Rpt()
BEGIN
    SELECT Nombre_Fantasia, descripcion, cantidad_descol, kilo_descol, Turno, Sup_Turno, E_Horno, fecha, inspector
      FROM TBL_TMP_INFORME_CONTROL_CALIDAD ORDER BY Id;
END$$

-- Programmed vs hung: program numbers from-to (0 = open), program dates 'yyyyMMdd' ("0" = open),
-- diferencia 1 = only lines whose hung quantity differs from the programmed one.
CREATE PROCEDURE paProgramaColgado_Rpt(IN pIni DECIMAL(18,0), IN pFin DECIMAL(18,0), IN pDesde VARCHAR(30),
    IN pHasta VARCHAR(30), IN pDif INT)
BEGIN
    SELECT e.NRO_PROGRAMA, COALESCE(NULLIF(c.Nombre_Fantasia, ''), c.RAZON_SOCIAL) AS Nombre_Fantasia, d.DESCRIPCION,
           g.NRO_GUIA, d.CANTIDAD, d.CANT_COLGADO, d.CANTIDAD - d.CANT_COLGADO AS Diferencia, e.FECHA AS Fecha,
           g.DOC_REFERENCIA
      FROM TBL_PROGRAMA_DETALLE d JOIN TBL_PROGRAMA_ENCABEZADO e ON e.Id = d.Id_Programa
      LEFT JOIN TBL_GUIA_ENCABEZADO g ON g.Id = d.Id_Guia
      LEFT JOIN TBL_CLIENTES c ON c.Id = COALESCE(g.Id_Cliente, d.Id_Cliente)
     WHERE e.Borrado = 0 AND (IFNULL(pIni, 0) = 0 OR e.NRO_PROGRAMA >= pIni) AND (IFNULL(pFin, 0) = 0 OR e.NRO_PROGRAMA <= pFin)
       AND (fnFecha(pDesde) IS NULL OR DATE(e.FECHA) >= fnFecha(pDesde))
       AND (fnFecha(pHasta) IS NULL OR DATE(e.FECHA) <= fnFecha(pHasta))
       AND (IFNULL(pDif, 0) = 0 OR d.CANTIDAD <> d.CANT_COLGADO)
     ORDER BY e.NRO_PROGRAMA, d.LINEA, d.Id;
END$$

-- ---------------------------------------------------------------- production follow-up (Evtanor..sp_Produccion)
-- @Cliente (RUT, "0"/"" = all), @RecepcionIni/@RecepcionFin (guide dates, inclusive), @ProgramaIni/@ProgramaFin,
-- estado (0 with finished material = quality-controlled quantity, 1 without, 2 all), guia (1 a row per guide
-- line, 0 a row per client, program and product). Received, programmed, hung, unhung and controlled, with dates.
CREATE PROCEDURE sp_Produccion(IN pCliente VARCHAR(20), IN pRecIni VARCHAR(40), IN pRecFin VARCHAR(40),
    IN pPrgIni BIGINT, IN pPrgFin BIGINT, IN pEstado INT, IN pGuia INT)
BEGIN
    DECLARE vIni DATE DEFAULT DATE(fnFecha(pRecIni));
    DECLARE vFin DATE DEFAULT DATE(fnFecha(pRecFin));
    SELECT c.RUT, COALESCE(NULLIF(c.Nombre_Fantasia, ''), c.RAZON_SOCIAL) AS cliente, MIN(g.NRO_GUIA) AS NRO_GUIA,
           e.NRO_PROGRAMA, d.DESCRIPCION, MIN(g.FECHA) AS recep_fecha, SUM(gd.CANTIDAD) AS recep_cant,
           e.FECHA AS programa_fecha, SUM(d.CANTIDAD) AS programa_cant, MAX(h.FechaCol) AS colgado_fecha,
           SUM(d.CANT_COLGADO) AS colgado_cant, MAX(h.FechaDescol) AS descolgado_fecha,
           SUM(d.CANT_DESCOLGADO) AS descolgado_cant, SUM(d.KILOS_DESCOL) AS descolgado_kg,
           MAX(d.Fecha_Control) AS calidad_fecha, SUM(d.Control_Calidad) AS calidad_cant, SUM(d.Total_Control) AS Total_Control
      FROM TBL_PROGRAMA_DETALLE d
      JOIN TBL_PROGRAMA_ENCABEZADO e ON e.Id = d.Id_Programa
      JOIN TBL_GUIA_DETALLE gd ON gd.Id = d.Id_GuiaDet
      JOIN TBL_GUIA_ENCABEZADO g ON g.Id = gd.Id_Guia
      JOIN TBL_CLIENTES c ON c.Id = g.Id_Cliente
      LEFT JOIN (SELECT Id_ProgramaDet, MAX(Fecha_Col) AS FechaCol, MAX(Fecha_Descol) AS FechaDescol
                   FROM TBL_CONTROL_VIGA GROUP BY Id_ProgramaDet) h ON h.Id_ProgramaDet = d.Id
     WHERE e.Borrado = 0 AND g.Anulada = 0
       AND (IFNULL(TRIM(pCliente), '') IN ('', '0') OR c.RUT = REPLACE(TRIM(pCliente), '.', ''))
       AND (vIni IS NULL OR DATE(g.FECHA) >= vIni) AND (vFin IS NULL OR DATE(g.FECHA) <= vFin)
       AND (pPrgIni IS NULL OR e.NRO_PROGRAMA >= pPrgIni) AND (pPrgFin IS NULL OR e.NRO_PROGRAMA <= pPrgFin)
     GROUP BY c.Id, c.RUT, cliente, e.Id, e.NRO_PROGRAMA, e.FECHA, d.Id_Producto, d.DESCRIPCION, IF(pGuia = 1, d.Id, 0)
    HAVING IFNULL(pEstado, 2) = 2 OR (pEstado = 0) = (SUM(d.Control_Calidad) > 0)
     ORDER BY cliente, e.NRO_PROGRAMA, NRO_GUIA, d.DESCRIPCION;
END$$

DELIMITER ;
