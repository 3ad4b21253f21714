-- Helpers shared by the procedures of Control de Recepción (MariaDB).
-- Loaded first, into a fresh database Evtanor, like every file of this folder in name order.

DELIMITER $$

-- A date that arrives as text in one of the shapes the program sends:
-- 'yyyyMMdd' (filters), 'dd/MM/yyyy' (date boxes), 'dd/MM/yyyy H:mm:ss' (Date.ToString, es-ES),
-- 'yyyy-MM-dd HH:mm:ss' (shift times). NULL, '' or any other text, or no such day (31/02, 00/00), gives NULL.
CREATE FUNCTION fnFecha(p VARCHAR(40)) RETURNS DATETIME DETERMINISTIC
BEGIN
    DECLARE t VARCHAR(40) DEFAULT TRIM(p);
    DECLARE f DATETIME;
    DECLARE EXIT HANDLER FOR SQLEXCEPTION RETURN NULL;
    IF t REGEXP '^[0-9]{8}$' THEN
        SET f = STR_TO_DATE(t, '%Y%m%d');
    ELSEIF t REGEXP '^[0-9]{1,2}/[0-9]{1,2}/[0-9]{4}' THEN
        SET f = COALESCE(STR_TO_DATE(t, '%d/%m/%Y %H:%i:%s'), STR_TO_DATE(LEFT(t, 10), '%d/%m/%Y'));
    ELSEIF t REGEXP '^[0-9]{4}-[0-9]{1,2}-[0-9]{1,2}' THEN
        SET f = COALESCE(STR_TO_DATE(t, '%Y-%m-%d %H:%i:%s'), STR_TO_DATE(LEFT(t, 10), '%Y-%m-%d'));
    END IF;
    RETURN IF(MONTH(f) = 0 OR DAYOFMONTH(f) = 0, NULL, f);
END$$

-- A WHERE text built by the program in SQL Server syntax, made MariaDB syntax before PREPARE.
CREATE FUNCTION fnFiltro(p TEXT) RETURNS TEXT DETERMINISTIC
BEGIN
    DECLARE t TEXT DEFAULT IFNULL(p, '');
    SET t = REGEXP_REPLACE(t, '(?i)CONVERT\\s*\\(\\s*CHAR\\s*\\(\\s*10\\s*\\)\\s*,\\s*([^,()]+?)\\s*,\\s*112\\s*\\)', 'DATE_FORMAT(\\1,\'%Y%m%d\')');
    SET t = REGEXP_REPLACE(t, '(?i)CONVERT\\s*\\(\\s*VARCHAR\\s*(\\(\\s*[0-9]+\\s*\\))?\\s*,\\s*([^()]+?)\\s*\\)', 'CAST(\\2 AS CHAR)');
    SET t = REGEXP_REPLACE(t, '(?i)\\blen\\s*\\(', 'CHAR_LENGTH(');
    RETURN t;
END$$

-- 0 or 1 as a flag (BIT(1)), which reaches the program as a Boolean like SQL Server's CAST(p AS bit); a bare 0
-- or 1 reaches it as a number, and Mono draws a check box cell holding a number unticked.
CREATE FUNCTION fnBit(p INT) RETURNS BIT(1) DETERMINISTIC RETURN p$$

DELIMITER ;
