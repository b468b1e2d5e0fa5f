-- Stored procedures of the physical stock check and stock adjustment: CSCHSTK1 (freeze stock, update
-- stock areas), CSCHSTK2 (check lists), CSCHSTK3 (adjust out), CSCHSTK6 (list), CSCHSTK9 (unit prices),
-- TALTAFEN01 (stock area backup), TALTAFEN03 (imported counts). Named and parameterised as the screens call
-- them (without '@'). CS_ADJUST_OUT_DETAIL/_CANCEL use P09_STOCK_OUT/P09_STOCK_BACK of p09-scrap.sql.

-- CSCHSTK1 inserts into CS_CHECKSTOCK without a column list as (SCAN_DATA, MAT_NO, ST_AREA, TAG).
ALTER TABLE CS_CHECKSTOCK MODIFY COLUMN `SCAN_DATA` VARCHAR(100) NULL FIRST;

-- The frozen stock (CHECK_STOCK_FREEZE_MCFG) keeps what the check lists show.
ALTER TABLE CS_MOTHER_COIL_CHECKSTOCK
  ADD COLUMN IF NOT EXISTS `REMAIN_QTY` INT NULL, ADD COLUMN IF NOT EXISTS `REMAIN_WT` DECIMAL(18,4) NULL,
  ADD COLUMN IF NOT EXISTS `CONTRACT_NO` VARCHAR(50) NULL, ADD COLUMN IF NOT EXISTS `IN_DATE` DATETIME NULL,
  ADD COLUMN IF NOT EXISTS `MAT_CODE` VARCHAR(50) NULL, ADD COLUMN IF NOT EXISTS `SIZE` VARCHAR(200) NULL,
  ADD COLUMN IF NOT EXISTS `IN_NO` VARCHAR(50) NULL;
ALTER TABLE CS_FINISH_GOODS_CHECKSTOCK
  ADD COLUMN IF NOT EXISTS `REMAIN_QTY` INT NULL, ADD COLUMN IF NOT EXISTS `REMAIN_WT` DECIMAL(18,4) NULL,
  ADD COLUMN IF NOT EXISTS `CONTRACT_NO` VARCHAR(50) NULL, ADD COLUMN IF NOT EXISTS `IN_DATE` DATETIME NULL,
  ADD COLUMN IF NOT EXISTS `MAT_CODE` VARCHAR(50) NULL, ADD COLUMN IF NOT EXISTS `SIZE` VARCHAR(200) NULL,
  ADD COLUMN IF NOT EXISTS `IN_NO` VARCHAR(50) NULL;
ALTER TABLE CS_MOTHER_COIL_CHECKSTOCK_BOI
  ADD COLUMN IF NOT EXISTS `REMAIN_QTY` INT NULL, ADD COLUMN IF NOT EXISTS `REMAIN_WT` DECIMAL(18,4) NULL;
ALTER TABLE CS_FINISH_GOODS_CHECKSTOCK_BOI
  ADD COLUMN IF NOT EXISTS `REMAIN_QTY` INT NULL, ADD COLUMN IF NOT EXISTS `REMAIN_WT` DECIMAL(18,4) NULL;

CREATE TABLE IF NOT EXISTS CS_ADJUST_OUT (
  `PROCESS_NO` VARCHAR(50) NOT NULL,
  `ADJ_DATE` DATETIME NULL,
  `REMARK` VARCHAR(500) NULL,
  `USER_ID` VARCHAR(50) NULL,
  `UPDATE_TIME` DATETIME NULL,
  PRIMARY KEY (`PROCESS_NO`)
);

-- Stock areas saved by TALTAFEN01 Backup, put back by Restore.
CREATE TABLE IF NOT EXISTS CS_STOCK_AREA_BACKUP (
  `MAT_NO` VARCHAR(50) NOT NULL,
  `TYPE` VARCHAR(10) NULL,
  `ST_AREA` VARCHAR(100) NULL,
  PRIMARY KEY (`MAT_NO`)
);
-- TALTAFEN01 reads its backup flag ('n' no backup held, 'y' held) from CS_LOV_MASTER.
INSERT INTO CS_LOV_MASTER (PARAM, VALUE)
  SELECT 'update', 'n' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM CS_LOV_MASTER WHERE PARAM = 'update');

INSERT IGNORE INTO CS_SEQUENCE_CONFIG (SEQUENCE_NAME, SYMBOL1, PERIOD_FORMAT, DIGITS, LAST_SEQ, DESCRIPTION) VALUES
  ('ADJ_OUT_NO', 'A', '%y%m', 3, 0, 'Adjust-out number (CSCHSTK3, AYYMM999)');

DELIMITER //

-- Freezes the stock for the check: every MC and FG in stock (OUT_FLAG null) of this database, and of its
-- _BOI database where there is one, into the *_CHECKSTOCK(_BOI) tables.
CREATE OR REPLACE PROCEDURE CHECK_STOCK_FREEZE_MCFG()
BEGIN
  DECLARE v_boi VARCHAR(100) DEFAULT CONCAT(DATABASE(), '_BOI');
  DELETE FROM CS_MOTHER_COIL_CHECKSTOCK;
  DELETE FROM CS_FINISH_GOODS_CHECKSTOCK;
  DELETE FROM CS_MOTHER_COIL_CHECKSTOCK_BOI;
  DELETE FROM CS_FINISH_GOODS_CHECKSTOCK_BOI;
  INSERT INTO CS_MOTHER_COIL_CHECKSTOCK (MAT_NO, OUT_FLAG, REMAIN_QTY, REMAIN_WT, CONTRACT_NO, IN_DATE, MAT_CODE, SIZE, IN_NO)
    SELECT MAT_NO, OUT_FLAG, REMAIN_QTY, REMAIN_WT, CONTRACT_NO, IN_DATE, MAT_CODE, SIZE, IN_NO
      FROM CS_MOTHER_COIL WHERE OUT_FLAG IS NULL;
  INSERT INTO CS_FINISH_GOODS_CHECKSTOCK (PACK_NO, OUT_FLAG, REMAIN_QTY, REMAIN_WT, CONTRACT_NO, IN_DATE, MAT_CODE, SIZE, IN_NO)
    SELECT PACK_NO, OUT_FLAG, REMAIN_QTY, REMAIN_WT, CONTRACT_NO, IN_DATE, MAT_CODE, SIZE, IN_NO
      FROM CS_FINISH_GOODS WHERE OUT_FLAG IS NULL;
  IF DATABASE() NOT LIKE '%\_BOI' AND EXISTS (SELECT 1 FROM information_schema.TABLES
       WHERE TABLE_SCHEMA = v_boi AND TABLE_NAME IN ('CS_MOTHER_COIL', 'cs_mother_coil')) THEN
    EXECUTE IMMEDIATE CONCAT('INSERT INTO CS_MOTHER_COIL_CHECKSTOCK_BOI (MAT_NO, OUT_FLAG, REMAIN_QTY, REMAIN_WT) ',
      'SELECT MAT_NO, OUT_FLAG, REMAIN_QTY, REMAIN_WT FROM `', v_boi, '`.CS_MOTHER_COIL WHERE OUT_FLAG IS NULL');
    EXECUTE IMMEDIATE CONCAT('INSERT INTO CS_FINISH_GOODS_CHECKSTOCK_BOI (PACK_NO, OUT_FLAG, REMAIN_QTY, REMAIN_WT) ',
      'SELECT PACK_NO, OUT_FLAG, REMAIN_QTY, REMAIN_WT FROM `', v_boi, '`.CS_FINISH_GOODS WHERE OUT_FLAG IS NULL');
  END IF;
END //

-- Writes the counted stock area of each scanned MC/FG back to the stock (the old one kept in OLD_ST_AREA).
CREATE OR REPLACE PROCEDURE CS_CSCHSTK1_UPDATE_STOCK_AREA(IN p_user_id VARCHAR(50))
BEGIN
  UPDATE CS_FINISH_GOODS F, CS_CHECKSTOCK C
     SET F.OLD_ST_AREA = F.ST_AREA, F.ST_AREA = C.ST_AREA, F.USER_ID = p_user_id, F.UPDATE_TIME = NOW()
   WHERE F.PACK_NO = C.MAT_NO AND IFNULL(C.ST_AREA, '') <> '' AND F.OUT_FLAG IS NULL;
  UPDATE CS_MOTHER_COIL M, CS_CHECKSTOCK C
     SET M.ST_AREA = C.ST_AREA, M.USER_ID = p_user_id, M.UPDATE_TIME = NOW()
   WHERE M.MAT_NO = C.MAT_NO AND IFNULL(C.ST_AREA, '') <> '' AND M.OUT_FLAG IS NULL;
END //

-- The frozen stock as one list: TYPE (MC, FG, MC BOI, FG BOI), number, remain qty and wt.
CREATE OR REPLACE PROCEDURE P10_FROZEN_STOCK()
BEGIN
  CREATE OR REPLACE TEMPORARY TABLE P10_STOCK AS
    SELECT 'MC' TYPE, MAT_NO, REMAIN_QTY, REMAIN_WT, CONTRACT_NO, IN_DATE, MAT_CODE, SIZE, IN_NO
      FROM CS_MOTHER_COIL_CHECKSTOCK WHERE OUT_FLAG IS NULL
    UNION ALL SELECT 'FG', PACK_NO, REMAIN_QTY, REMAIN_WT, CONTRACT_NO, IN_DATE, MAT_CODE, SIZE, IN_NO
      FROM CS_FINISH_GOODS_CHECKSTOCK WHERE OUT_FLAG IS NULL
    UNION ALL SELECT 'MC BOI', MAT_NO, NULL, NULL, NULL, NULL, NULL, NULL, NULL
      FROM CS_MOTHER_COIL_CHECKSTOCK_BOI WHERE OUT_FLAG IS NULL
    UNION ALL SELECT 'FG BOI', PACK_NO, NULL, NULL, NULL, NULL, NULL, NULL, NULL
      FROM CS_FINISH_GOODS_CHECKSTOCK_BOI WHERE OUT_FLAG IS NULL;
  -- The counted rows: SCAN_DATA is the qty in 4 digits, the weight x 1000 in 7 digits, then the number.
  CREATE OR REPLACE TEMPORARY TABLE P10_COUNT AS
    SELECT MAT_NO, MAX(ST_AREA) ST_AREA,
           SUM(CAST(LEFT(SCAN_DATA, 4) AS DECIMAL(18,4))) QTY,
           SUM(CAST(SUBSTRING(SCAN_DATA, 5, 7) AS DECIMAL(18,4)) / 1000) WT
      FROM CS_CHECKSTOCK GROUP BY MAT_NO;
END //

CREATE OR REPLACE PROCEDURE CHECK_STOCK_LISTALL()
BEGIN
  CALL P10_FROZEN_STOCK();
  SELECT S.TYPE, S.MAT_NO MAT_NO_PACK_NO, S.REMAIN_QTY, S.REMAIN_WT, C.MAT_NO CHECK_STOCK_MAT_NO, C.QTY, C.WT, C.ST_AREA
    FROM P10_STOCK S LEFT JOIN P10_COUNT C ON C.MAT_NO = S.MAT_NO
   ORDER BY S.TYPE, S.MAT_NO;
END //

-- Stock on the book that was not counted.
CREATE OR REPLACE PROCEDURE CHECK_STOCK_LIST_MCFG_LOST()
BEGIN
  CALL P10_FROZEN_STOCK();
  SELECT S.TYPE, S.MAT_NO MAT_NO_PACK_NO, S.REMAIN_QTY, S.REMAIN_WT, S.CONTRACT_NO, S.IN_DATE, S.MAT_CODE, S.SIZE, S.IN_NO
    FROM P10_STOCK S WHERE NOT EXISTS (SELECT 1 FROM P10_COUNT C WHERE C.MAT_NO = S.MAT_NO)
   ORDER BY S.TYPE, S.MAT_NO;
END //

-- Counted numbers that are not in the frozen stock (found in the store but not on the book).
CREATE OR REPLACE PROCEDURE CHECK_STOCK_LIST_MCFG_HANG_IN_STOCK_EDIT()
BEGIN
  CALL P10_FROZEN_STOCK();
  SELECT C.MAT_NO, IF(MC.MAT_NO IS NOT NULL, 'MC', IF(FG.PACK_NO IS NOT NULL, 'FG', '')) TYPE,
         IFNULL(MC.CONTRACT_NO, FG.CONTRACT_NO) INVOICE_NO, IFNULL(MC.IN_DATE, FG.IN_DATE) IN_DATE,
         IFNULL(MC.MAT_CODE, FG.MAT_CODE) MAT_CODE, IFNULL(MC.SIZE, FG.SIZE) SIZE, IFNULL(MC.IN_NO, FG.IN_NO) IN_NO,
         C.QTY, C.WT, C.ST_AREA
    FROM P10_COUNT C LEFT JOIN CS_MOTHER_COIL MC ON MC.MAT_NO = C.MAT_NO LEFT JOIN CS_FINISH_GOODS FG ON FG.PACK_NO = C.MAT_NO
   WHERE NOT EXISTS (SELECT 1 FROM P10_STOCK S WHERE S.MAT_NO = C.MAT_NO)
   ORDER BY C.MAT_NO;
END //

-- Counted stock whose counted qty or weight differs from the book.
CREATE OR REPLACE PROCEDURE CHECK_STOCK_LIST_MISSMATCH_QTY_WT()
BEGIN
  CALL P10_FROZEN_STOCK();
  SELECT S.TYPE, S.MAT_NO MAT_NO_PACK_NO, S.REMAIN_QTY, S.REMAIN_WT, C.MAT_NO CHECK_STOCK_MAT_NO, C.QTY, C.WT, C.ST_AREA
    FROM P10_STOCK S JOIN P10_COUNT C ON C.MAT_NO = S.MAT_NO
   WHERE S.REMAIN_QTY IS NOT NULL AND (C.QTY <> S.REMAIN_QTY OR C.WT <> S.REMAIN_WT)
   ORDER BY S.TYPE, S.MAT_NO;
END //

-- Adjust-out header (CSCHSTK3): a blank number takes the next Ayymm999, a given one is updated.
CREATE OR REPLACE PROCEDURE CS_ADJUST_OUT_HEADER(IN P_PROCESS_NO VARCHAR(50), IN P_ADJ_DATE DATETIME,
    IN P_REMARK VARCHAR(500), IN p_user_id VARCHAR(50), OUT P_OUT_PROCESS_NO VARCHAR(255))
BEGIN
  SET P_OUT_PROCESS_NO = NULLIF(TRIM(P_PROCESS_NO), '');
  IF P_OUT_PROCESS_NO IS NULL THEN
    CALL UTIL_NEXT_SEQ('ADJ_OUT_NO', IFNULL(P_ADJ_DATE, NOW()), P_OUT_PROCESS_NO);
  END IF;
  INSERT INTO CS_ADJUST_OUT (PROCESS_NO, ADJ_DATE, REMARK, USER_ID, UPDATE_TIME)
    VALUES (P_OUT_PROCESS_NO, IFNULL(P_ADJ_DATE, NOW()), P_REMARK, p_user_id, NOW())
    ON DUPLICATE KEY UPDATE ADJ_DATE = IFNULL(P_ADJ_DATE, ADJ_DATE), REMARK = P_REMARK, USER_ID = p_user_id, UPDATE_TIME = NOW();
END //

-- Takes one pack or coil out of stock under the adjust-out number (CSCHSTK3 finds it again by OUT_NO).
CREATE OR REPLACE PROCEDURE CS_ADJUST_OUT_DETAIL(IN P_PROCESS_NO VARCHAR(50), IN P_OUT_DATE DATETIME,
    IN P_PACK_NO VARCHAR(50), IN P_USER_ID VARCHAR(50))
BEGIN
  CALL P09_STOCK_OUT(P_PROCESS_NO, P_OUT_DATE, P_PACK_NO, 'ADJ', P_USER_ID);
END //

CREATE OR REPLACE PROCEDURE CS_ADJUST_OUT_CANCEL(IN P_PROCESS_NO VARCHAR(50), IN P_PACK_NO VARCHAR(50),
    IN p_user_id VARCHAR(50))
BEGIN
  CALL P09_STOCK_BACK(P_PROCESS_NO, P_PACK_NO, p_user_id);
END //

-- TALTAFEN01: 'Update' saves the stock area of every MC/FG in stock, 'Restore' puts the saved areas back.
CREATE OR REPLACE PROCEDURE SP_backup_area(IN command VARCHAR(20))
BEGIN
  IF command = 'Update' THEN
    DELETE FROM CS_STOCK_AREA_BACKUP;
    INSERT INTO CS_STOCK_AREA_BACKUP (MAT_NO, TYPE, ST_AREA)
      SELECT MAT_NO, 'MC', ST_AREA FROM CS_MOTHER_COIL WHERE OUT_FLAG IS NULL;
    INSERT IGNORE INTO CS_STOCK_AREA_BACKUP (MAT_NO, TYPE, ST_AREA)
      SELECT PACK_NO, 'FG', ST_AREA FROM CS_FINISH_GOODS WHERE OUT_FLAG IS NULL;
  ELSEIF command = 'Restore' THEN
    UPDATE CS_MOTHER_COIL M, CS_STOCK_AREA_BACKUP B SET M.ST_AREA = B.ST_AREA WHERE B.TYPE = 'MC' AND M.MAT_NO = B.MAT_NO;
    UPDATE CS_FINISH_GOODS F, CS_STOCK_AREA_BACKUP B SET F.ST_AREA = B.ST_AREA WHERE B.TYPE = 'FG' AND F.PACK_NO = B.MAT_NO;
  END IF;
END //

-- Runs the named stock-list procedure with the filter text (TALTAFEN01, TALTAFEN02); only a plain name is run.
CREATE OR REPLACE PROCEDURE SP_inventory_check(IN express VARCHAR(500), IN storename VARCHAR(100))
BEGIN
  IF storename NOT REGEXP '^[A-Za-z0-9_]+$' THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Unknown procedure name';
  END IF;
  EXECUTE IMMEDIATE CONCAT('CALL `', storename, '`(?)') USING IFNULL(express, '');
END //

-- MC and FG in stock with their stock areas; express, when given, is the start of the number.
CREATE OR REPLACE PROCEDURE SP_stock_area(IN express VARCHAR(500))
BEGIN
  SELECT MAT_NO, REMAIN_QTY, REMAIN_WT, ST_AREA FROM CS_MOTHER_COIL
   WHERE OUT_FLAG IS NULL AND MAT_NO LIKE CONCAT(IFNULL(express, ''), '%')
  UNION ALL
  SELECT PACK_NO, REMAIN_QTY, REMAIN_WT, ST_AREA FROM CS_FINISH_GOODS
   WHERE OUT_FLAG IS NULL AND PACK_NO LIKE CONCAT(IFNULL(express, ''), '%')
  ORDER BY 1;
END //

-- TALTAFEN03: keeps one imported count in CS_CHECK_STOCK (a number already there is replaced).
CREATE OR REPLACE PROCEDURE Up_inventory_check_stock(IN MAT_NO VARCHAR(50), IN REMAIN_QTY DECIMAL(18,4),
    IN REMAIN_WT DECIMAL(18,4), IN ST_AREA VARCHAR(100))
BEGIN
  REPLACE INTO CS_CHECK_STOCK (MAT_NO, REMAIN_QTY, REMAIN_WT, ST_AREA) VALUES (MAT_NO, REMAIN_QTY, REMAIN_WT, ST_AREA);
END //

-- CSCHSTK9: mother coils brought in by the stock check (IN_TYPE 11) of a month, an invoice, spec and thickness.
CREATE OR REPLACE PROCEDURE CSCHSTK9(IN YEAR VARCHAR(10), IN MONTH VARCHAR(10), IN INVOICE_NO VARCHAR(50),
    IN SPEC VARCHAR(200), IN T DECIMAL(18,4))
BEGIN
  SELECT MC.MAT_NO PALLETE_NO, MC.IN_QTY QTY, MC.IN_WT WT, MC.IN_DATE, MC.UNIT_PRICE_THB, M.MAT_SPEC SPEC
    FROM CS_MOTHER_COIL MC JOIN CS_MATERIAL M ON M.MAT_CODE = MC.MAT_CODE
   WHERE MC.IN_TYPE = '11'
     AND (IFNULL(YEAR, '') = '' OR YEAR(MC.IN_DATE) = YEAR)
     AND (IFNULL(MONTH, '') = '' OR MONTH(MC.IN_DATE) = MONTH)
     AND (IFNULL(INVOICE_NO, '') = '' OR MC.CONTRACT_NO = INVOICE_NO)
     AND (IFNULL(SPEC, '') = '' OR M.MAT_SPEC = SPEC)
     AND (T IS NULL OR MC.T = T)
   ORDER BY MC.MAT_NO;
END //

DELIMITER ;

DELIMITER //

-- CSCHSTK6: counted numbers not on the book and not yet entered as a coil (IN_NO is the counted number).
CREATE OR REPLACE PROCEDURE CSCHSTK6_LOAD_DATA()
BEGIN
  SELECT C.MAT_NO, SUM(CAST(LEFT(C.SCAN_DATA, 4) AS DECIMAL(18,4))) QTY,
         SUM(CAST(SUBSTRING(C.SCAN_DATA, 5, 7) AS DECIMAL(18,4)) / 1000) WT, MAX(C.ST_AREA) ST_AREA, FALSE SELECTED,
         'MC' TYPE, NULL INVOICE_NO, NULL IN_DATE, NULL MAT_CODE, NULL SIZE, C.MAT_NO IN_NO
    FROM CS_CHECKSTOCK C
   WHERE NOT EXISTS (SELECT 1 FROM CS_MOTHER_COIL_CHECKSTOCK S WHERE S.MAT_NO = C.MAT_NO AND S.OUT_FLAG IS NULL)
     AND NOT EXISTS (SELECT 1 FROM CS_FINISH_GOODS_CHECKSTOCK S WHERE S.PACK_NO = C.MAT_NO AND S.OUT_FLAG IS NULL)
     AND NOT EXISTS (SELECT 1 FROM CS_MOTHER_COIL_CHECKSTOCK_BOI S WHERE S.MAT_NO = C.MAT_NO AND S.OUT_FLAG IS NULL)
     AND NOT EXISTS (SELECT 1 FROM CS_FINISH_GOODS_CHECKSTOCK_BOI S WHERE S.PACK_NO = C.MAT_NO AND S.OUT_FLAG IS NULL)
     AND NOT EXISTS (SELECT 1 FROM CS_MOTHER_COIL M WHERE M.IN_NO = C.MAT_NO OR M.MAT_NO = C.MAT_NO)
   GROUP BY C.MAT_NO ORDER BY C.MAT_NO;
END //

-- Writes the coil of CSCHSTK6 (in_type 11) into CS_MOTHER_COIL of schema p_schema: a new MAT_NO from
-- SEQ_MC_MATNO when p_mat_no is null, else the given coil is updated. The given values are copied into
-- a temporary row first so that one statement, run in the chosen schema, can read them. The coil takes its
-- material's spec, and a blank date or price is kept as SQL Server converts a blank ('' gives 1900-01-01
-- and 0): a click on the coil's row reads them all back as text.
CREATE OR REPLACE PROCEDURE P10_CSCHSTK6_WRITE(IN p_schema VARCHAR(100), IN p_mat_no VARCHAR(50), IN p_inputdate VARCHAR(200), IN p_checkstock_mat_no VARCHAR(200), IN p_po_no VARCHAR(200), IN p_lot_no VARCHAR(200), IN p_SUB_LOT_NO VARCHAR(200), IN p_order_no VARCHAR(200), IN p_contract_no VARCHAR(200), IN p_lc_no VARCHAR(200), IN p_maker_code VARCHAR(200), IN p_wl_date VARCHAR(200), IN p_mat_code VARCHAR(200), IN p_size_T VARCHAR(200), IN p_size_W VARCHAR(200), IN p_size_L VARCHAR(200), IN p_consign_flag VARCHAR(200), IN p_vssl_name VARCHAR(200), IN p_cert_no VARCHAR(200), IN p_cert_date VARCHAR(200), IN p_unit_price_thb VARCHAR(200), IN p_unit_price_usd VARCHAR(200), IN p_jis_no VARCHAR(200), IN p_import_type VARCHAR(200), IN p_user_id VARCHAR(200), IN p_coil_no01 VARCHAR(200), IN p_mat_no01 VARCHAR(200), IN p_heat_no01 VARCHAR(200), IN p_od01 VARCHAR(200), IN p_id01 VARCHAR(200), IN p_cust_code VARCHAR(200), IN p_in_qty01 VARCHAR(200), IN p_in_wt01 VARCHAR(200), IN p_st_area VARCHAR(200), IN p_grade01 VARCHAR(200), IN p_hrb01 VARCHAR(200), IN p_commodity VARCHAR(200),
    OUT p_OUT_MAT_NO VARCHAR(255))
BEGIN
  SET p_OUT_MAT_NO = NULLIF(p_mat_no, '');
  IF p_OUT_MAT_NO IS NULL THEN
    CALL SEQ_MC_MATNO(LEFT(p_mat_code, 1), NULLIF(p_consign_flag, ''), IFNULL(NULLIF(p_inputdate, ''), NOW()), p_OUT_MAT_NO);
  END IF;
  CREATE OR REPLACE TEMPORARY TABLE P10_COIL AS SELECT * FROM CS_MOTHER_COIL LIMIT 0;
  INSERT INTO P10_COIL SET MAT_NO = p_OUT_MAT_NO,
    IN_DATE = NULLIF(p_inputdate, ''),
    IN_NO = p_checkstock_mat_no,
    LOT_NO = p_lot_no,
    SUB_LOT_NO = p_SUB_LOT_NO,
    ORDER_NO = p_order_no,
    CONTRACT_NO = p_contract_no,
    LC_NO = p_lc_no,
    MAKER_CODE = p_maker_code,
    WL_DATE = IFNULL(NULLIF(p_wl_date, ''), '1900-01-01'),
    MAT_CODE = p_mat_code,
    MAT_SPEC = (SELECT MAT_SPEC FROM CS_MATERIAL WHERE MAT_CODE = p_mat_code),
    T = NULLIF(p_size_T, ''),
    W = NULLIF(p_size_W, ''),
    L = p_size_L,
    SIZE = CONCAT(p_size_T, 'X', p_size_W, 'X', IF(IFNULL(p_size_L, '') IN ('', '0'), 'COIL', p_size_L)),
    CONSIGN_FLAG = NULLIF(p_consign_flag, ''),
    VSSL_NAME = p_vssl_name,
    CERT_NO = p_cert_no,
    CERT_DATE = IFNULL(NULLIF(p_cert_date, ''), '1900-01-01'),
    UNIT_PRICE_THB = IFNULL(NULLIF(p_unit_price_thb, ''), 0),
    UNIT_PRICE_USD = IFNULL(NULLIF(p_unit_price_usd, ''), 0),
    JIS_NO = p_jis_no,
    IMPORT_TYPE = p_import_type,
    COIL_NO = p_coil_no01,
    HEAT_NO = p_heat_no01,
    OD = NULLIF(p_od01, ''),
    ID = NULLIF(p_id01, ''),
    CUST_CODE = p_cust_code,
    IN_QTY = NULLIF(p_in_qty01, ''),
    IN_WT = NULLIF(p_in_wt01, ''),
    REMAIN_QTY = NULLIF(p_in_qty01, ''),
    REMAIN_WT = NULLIF(p_in_wt01, ''),
    ST_AREA = p_st_area,
    GRADE = p_grade01,
    HRB = p_hrb01,
    COMMODITY = p_commodity,
    IN_TYPE = '11',
    USER_ID = p_user_id,
    UPDATE_TIME = NOW();
  IF NULLIF(p_mat_no, '') IS NOT NULL THEN
    EXECUTE IMMEDIATE CONCAT('DELETE FROM `', p_schema, '`.CS_MOTHER_COIL WHERE MAT_NO = ?') USING p_OUT_MAT_NO;
  END IF;
  EXECUTE IMMEDIATE CONCAT('INSERT INTO `', p_schema, '`.CS_MOTHER_COIL SELECT * FROM P10_COIL');
  DROP TEMPORARY TABLE P10_COIL;
END //

CREATE OR REPLACE PROCEDURE CSCHSTK6_INPUT(IN p_inputdate VARCHAR(200), IN p_checkstock_mat_no VARCHAR(200), IN p_po_no VARCHAR(200), IN p_lot_no VARCHAR(200), IN p_SUB_LOT_NO VARCHAR(200), IN p_order_no VARCHAR(200), IN p_contract_no VARCHAR(200), IN p_lc_no VARCHAR(200), IN p_maker_code VARCHAR(200), IN p_wl_date VARCHAR(200), IN p_mat_code VARCHAR(200), IN p_size_T VARCHAR(200), IN p_size_W VARCHAR(200), IN p_size_L VARCHAR(200), IN p_consign_flag VARCHAR(200), IN p_vssl_name VARCHAR(200), IN p_cert_no VARCHAR(200), IN p_cert_date VARCHAR(200), IN p_unit_price_thb VARCHAR(200), IN p_unit_price_usd VARCHAR(200), IN p_jis_no VARCHAR(200), IN p_import_type VARCHAR(200), IN p_user_id VARCHAR(200), IN p_coil_no01 VARCHAR(200), IN p_mat_no01 VARCHAR(200), IN p_heat_no01 VARCHAR(200), IN p_od01 VARCHAR(200), IN p_id01 VARCHAR(200), IN p_cust_code VARCHAR(200), IN p_in_qty01 VARCHAR(200), IN p_in_wt01 VARCHAR(200), IN p_st_area VARCHAR(200), IN p_grade01 VARCHAR(200), IN p_hrb01 VARCHAR(200), IN p_commodity VARCHAR(200), OUT p_OUT_MAT_NO VARCHAR(255))
BEGIN
  CALL P10_CSCHSTK6_WRITE(DATABASE(), NULL, p_inputdate, p_checkstock_mat_no, p_po_no, p_lot_no, p_SUB_LOT_NO, p_order_no, p_contract_no, p_lc_no, p_maker_code, p_wl_date, p_mat_code, p_size_T, p_size_W, p_size_L, p_consign_flag, p_vssl_name, p_cert_no, p_cert_date, p_unit_price_thb, p_unit_price_usd, p_jis_no, p_import_type, p_user_id, p_coil_no01, p_mat_no01, p_heat_no01, p_od01, p_id01, p_cust_code, p_in_qty01, p_in_wt01, p_st_area, p_grade01, p_hrb01, p_commodity, p_OUT_MAT_NO);
END //

CREATE OR REPLACE PROCEDURE CSCHSTK6_INPUT_BOI(IN p_inputdate VARCHAR(200), IN p_checkstock_mat_no VARCHAR(200), IN p_po_no VARCHAR(200), IN p_lot_no VARCHAR(200), IN p_SUB_LOT_NO VARCHAR(200), IN p_order_no VARCHAR(200), IN p_contract_no VARCHAR(200), IN p_lc_no VARCHAR(200), IN p_maker_code VARCHAR(200), IN p_wl_date VARCHAR(200), IN p_mat_code VARCHAR(200), IN p_size_T VARCHAR(200), IN p_size_W VARCHAR(200), IN p_size_L VARCHAR(200), IN p_consign_flag VARCHAR(200), IN p_vssl_name VARCHAR(200), IN p_cert_no VARCHAR(200), IN p_cert_date VARCHAR(200), IN p_unit_price_thb VARCHAR(200), IN p_unit_price_usd VARCHAR(200), IN p_jis_no VARCHAR(200), IN p_import_type VARCHAR(200), IN p_user_id VARCHAR(200), IN p_coil_no01 VARCHAR(200), IN p_mat_no01 VARCHAR(200), IN p_heat_no01 VARCHAR(200), IN p_od01 VARCHAR(200), IN p_id01 VARCHAR(200), IN p_cust_code VARCHAR(200), IN p_in_qty01 VARCHAR(200), IN p_in_wt01 VARCHAR(200), IN p_st_area VARCHAR(200), IN p_grade01 VARCHAR(200), IN p_hrb01 VARCHAR(200), IN p_commodity VARCHAR(200), OUT p_OUT_MAT_NO VARCHAR(255))
BEGIN
  CALL P10_CSCHSTK6_WRITE(CONCAT(DATABASE(), '_BOI'), NULL, p_inputdate, p_checkstock_mat_no, p_po_no, p_lot_no, p_SUB_LOT_NO, p_order_no, p_contract_no, p_lc_no, p_maker_code, p_wl_date, p_mat_code, p_size_T, p_size_W, p_size_L, p_consign_flag, p_vssl_name, p_cert_no, p_cert_date, p_unit_price_thb, p_unit_price_usd, p_jis_no, p_import_type, p_user_id, p_coil_no01, p_mat_no01, p_heat_no01, p_od01, p_id01, p_cust_code, p_in_qty01, p_in_wt01, p_st_area, p_grade01, p_hrb01, p_commodity, p_OUT_MAT_NO);
END //

CREATE OR REPLACE PROCEDURE CSCHSTK6_UPDATE(IN p_mat_no VARCHAR(50), IN p_inputdate VARCHAR(200), IN p_checkstock_mat_no VARCHAR(200), IN p_po_no VARCHAR(200), IN p_lot_no VARCHAR(200), IN p_SUB_LOT_NO VARCHAR(200), IN p_order_no VARCHAR(200), IN p_contract_no VARCHAR(200), IN p_lc_no VARCHAR(200), IN p_maker_code VARCHAR(200), IN p_wl_date VARCHAR(200), IN p_mat_code VARCHAR(200), IN p_size_T VARCHAR(200), IN p_size_W VARCHAR(200), IN p_size_L VARCHAR(200), IN p_consign_flag VARCHAR(200), IN p_vssl_name VARCHAR(200), IN p_cert_no VARCHAR(200), IN p_cert_date VARCHAR(200), IN p_unit_price_thb VARCHAR(200), IN p_unit_price_usd VARCHAR(200), IN p_jis_no VARCHAR(200), IN p_import_type VARCHAR(200), IN p_user_id VARCHAR(200), IN p_coil_no01 VARCHAR(200), IN p_mat_no01 VARCHAR(200), IN p_heat_no01 VARCHAR(200), IN p_od01 VARCHAR(200), IN p_id01 VARCHAR(200), IN p_cust_code VARCHAR(200), IN p_in_qty01 VARCHAR(200), IN p_in_wt01 VARCHAR(200), IN p_st_area VARCHAR(200), IN p_grade01 VARCHAR(200), IN p_hrb01 VARCHAR(200), IN p_commodity VARCHAR(200), OUT p_OUT_MAT_NO VARCHAR(255))
BEGIN
  CALL P10_CSCHSTK6_WRITE(DATABASE(), p_mat_no, p_inputdate, p_checkstock_mat_no, p_po_no, p_lot_no, p_SUB_LOT_NO, p_order_no, p_contract_no, p_lc_no, p_maker_code, p_wl_date, p_mat_code, p_size_T, p_size_W, p_size_L, p_consign_flag, p_vssl_name, p_cert_no, p_cert_date, p_unit_price_thb, p_unit_price_usd, p_jis_no, p_import_type, p_user_id, p_coil_no01, p_mat_no01, p_heat_no01, p_od01, p_id01, p_cust_code, p_in_qty01, p_in_wt01, p_st_area, p_grade01, p_hrb01, p_commodity, p_OUT_MAT_NO);
END //

CREATE OR REPLACE PROCEDURE CSCHSTK6_UPDATE_BOI(IN p_mat_no VARCHAR(50), IN p_inputdate VARCHAR(200), IN p_checkstock_mat_no VARCHAR(200), IN p_po_no VARCHAR(200), IN p_lot_no VARCHAR(200), IN p_SUB_LOT_NO VARCHAR(200), IN p_order_no VARCHAR(200), IN p_contract_no VARCHAR(200), IN p_lc_no VARCHAR(200), IN p_maker_code VARCHAR(200), IN p_wl_date VARCHAR(200), IN p_mat_code VARCHAR(200), IN p_size_T VARCHAR(200), IN p_size_W VARCHAR(200), IN p_size_L VARCHAR(200), IN p_consign_flag VARCHAR(200), IN p_vssl_name VARCHAR(200), IN p_cert_no VARCHAR(200), IN p_cert_date VARCHAR(200), IN p_unit_price_thb VARCHAR(200), IN p_unit_price_usd VARCHAR(200), IN p_jis_no VARCHAR(200), IN p_import_type VARCHAR(200), IN p_user_id VARCHAR(200), IN p_coil_no01 VARCHAR(200), IN p_mat_no01 VARCHAR(200), IN p_heat_no01 VARCHAR(200), IN p_od01 VARCHAR(200), IN p_id01 VARCHAR(200), IN p_cust_code VARCHAR(200), IN p_in_qty01 VARCHAR(200), IN p_in_wt01 VARCHAR(200), IN p_st_area VARCHAR(200), IN p_grade01 VARCHAR(200), IN p_hrb01 VARCHAR(200), IN p_commodity VARCHAR(200), OUT p_OUT_MAT_NO VARCHAR(255))
BEGIN
  CALL P10_CSCHSTK6_WRITE(CONCAT(DATABASE(), '_BOI'), p_mat_no, p_inputdate, p_checkstock_mat_no, p_po_no, p_lot_no, p_SUB_LOT_NO, p_order_no, p_contract_no, p_lc_no, p_maker_code, p_wl_date, p_mat_code, p_size_T, p_size_W, p_size_L, p_consign_flag, p_vssl_name, p_cert_no, p_cert_date, p_unit_price_thb, p_unit_price_usd, p_jis_no, p_import_type, p_user_id, p_coil_no01, p_mat_no01, p_heat_no01, p_od01, p_id01, p_cust_code, p_in_qty01, p_in_wt01, p_st_area, p_grade01, p_hrb01, p_commodity, p_OUT_MAT_NO);
END //

-- Removes the coil CSCHSTK6 entered for a counted number (in_type 11), from this database and its _BOI one.
CREATE OR REPLACE PROCEDURE CSCHSTK6_DELETE(IN p_checkstock_mat_no VARCHAR(50), IN p_user_id VARCHAR(50))
BEGIN
  DELETE FROM CS_MOTHER_COIL WHERE IN_NO = p_checkstock_mat_no AND IN_TYPE = '11';
  IF EXISTS (SELECT 1 FROM information_schema.TABLES WHERE TABLE_SCHEMA = CONCAT(DATABASE(), '_BOI')
             AND TABLE_NAME IN ('CS_MOTHER_COIL', 'cs_mother_coil')) THEN
    EXECUTE IMMEDIATE CONCAT('DELETE FROM `', DATABASE(), '_BOI`.CS_MOTHER_COIL WHERE IN_NO = ? AND IN_TYPE = ''11''')
      USING p_checkstock_mat_no;
  END IF;
END //

DELIMITER ;
