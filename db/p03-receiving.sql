-- Stored procedures of receiving, returns and stock moves: CSP01, CSP01_SUBCON, CSP02, CSP02_SUBCON,
-- CSP03_1, CSP03_2, CSP03_3, CSP13, CSP26, CS_CLAIM, CSMT, CSMTC (CS_TRANFER_*; CSSA and CSSAR call
-- CS_TRANFER_CANCEL too), STFG, STMC. Named and parameterised as the screens call them (without '@').
-- Dates come as 'yyyy-MM-dd' text (DateFunction.ThDate2DBDate) or NULL; '' is taken as NULL.

DELIMITER //

-- Next number of series p_name ('symbol' + yymm + 3 digits, e.g. TR2612001); the series is added on first use.
CREATE OR REPLACE PROCEDURE P03_NEXT_NO(IN p_name VARCHAR(50), IN p_symbol VARCHAR(10), IN p_date DATETIME,
    OUT out_no VARCHAR(20))
BEGIN
  INSERT IGNORE INTO CS_SEQUENCE_CONFIG (SEQUENCE_NAME, SYMBOL1, PERIOD_FORMAT, DIGITS, LAST_SEQ, DESCRIPTION)
    VALUES (p_name, p_symbol, '%y%m', 3, 0, CONCAT('Process number ', p_symbol, 'YYMM999'));
  CALL UTIL_NEXT_SEQ(p_name, IFNULL(p_date, NOW()), out_no);
END //

-- ---------------------------------------------------------------- CSP01: receiving plan of a P/O lot
-- One coil row of P/O p_po_no (IN_NO), lot and sub-lot: a blank MAT_NO takes the next coil number
-- (SEQ_MC_MATNO: commodity letter, consign series); a known MAT_NO is updated. Remains start at the in values.
CREATE OR REPLACE PROCEDURE CSP01_DETAIL(IN p_inputdate VARCHAR(30), IN p_po_no VARCHAR(50), IN p_lot_no VARCHAR(50),
    IN p_SUB_LOT_NO VARCHAR(50), IN p_order_no VARCHAR(50), IN p_contract_no VARCHAR(50), IN p_lc_no VARCHAR(50),
    IN p_maker_code VARCHAR(50), IN p_wl_date VARCHAR(30), IN p_mat_code VARCHAR(50), IN p_size_T VARCHAR(30),
    IN p_size_W VARCHAR(30), IN p_size_L VARCHAR(30), IN p_vssl_name VARCHAR(100), IN p_cert_no VARCHAR(100),
    IN p_cert_date VARCHAR(30), IN p_unit_price_thb VARCHAR(30), IN p_unit_price_usd VARCHAR(30),
    IN p_unit_price_jpy VARCHAR(30), IN p_jis_no VARCHAR(100), IN p_import_type VARCHAR(20),
    OUT p_OUT_MAT_NO VARCHAR(255), IN p_user_id VARCHAR(50), IN p_coil_no01 VARCHAR(100), IN p_mat_no01 VARCHAR(50),
    IN p_heat_no01 VARCHAR(100), IN p_od01 VARCHAR(30), IN p_id01 VARCHAR(30), IN p_hrb01 VARCHAR(30),
    IN p_cust_code VARCHAR(50), IN p_indirect VARCHAR(50), IN p_in_qty01 VARCHAR(30), IN p_in_wt01 VARCHAR(30),
    IN p_grade01 VARCHAR(20), IN p_consign_flag VARCHAR(10), IN p_commodity VARCHAR(10), IN p_remark01 VARCHAR(500))
BEGIN
  DECLARE v_date DATETIME DEFAULT IFNULL(NULLIF(p_inputdate, ''), NOW());
  SET p_OUT_MAT_NO = NULLIF(TRIM(p_mat_no01), '');
  IF p_OUT_MAT_NO IS NULL OR NOT EXISTS (SELECT 1 FROM CS_MOTHER_COIL WHERE MAT_NO = p_OUT_MAT_NO) THEN
    IF p_OUT_MAT_NO IS NULL THEN
      CALL SEQ_MC_MATNO(p_commodity, p_consign_flag, v_date, p_OUT_MAT_NO);
    END IF;
    INSERT INTO CS_MOTHER_COIL (MAT_NO, IN_NO, LOT_NO, SUB_LOT_NO, MAT_DATE, USER_ID, UPDATE_TIME)
      VALUES (p_OUT_MAT_NO, p_po_no, p_lot_no, p_SUB_LOT_NO, v_date, p_user_id, NOW());
  END IF;
  UPDATE CS_MOTHER_COIL
     SET IN_NO = p_po_no, LOT_NO = p_lot_no, SUB_LOT_NO = p_SUB_LOT_NO, MAT_DATE = v_date,
         ORDER_NO = p_order_no, CONTRACT_NO = p_contract_no, LC_NO = p_lc_no, MAKER_CODE = p_maker_code,
         WL_DATE = NULLIF(p_wl_date, ''), MAT_CODE = p_mat_code, T = NULLIF(TRIM(p_size_T), ''),
         W = NULLIF(TRIM(p_size_W), ''), L = NULLIF(TRIM(p_size_L), ''),
         SIZE = CONCAT_WS('X', TRIM(p_size_T), TRIM(p_size_W), TRIM(p_size_L)),
         VSSL_NAME = p_vssl_name, CERT_NO = p_cert_no, CERT_DATE = NULLIF(p_cert_date, ''),
         UNIT_PRICE_THB = NULLIF(p_unit_price_thb, ''), UNIT_PRICE_USD = NULLIF(IFNULL(p_unit_price_usd, p_unit_price_jpy), ''),
         JIS_NO = p_jis_no, IMPORT_TYPE = p_import_type, COIL_NO = p_coil_no01, HEAT_NO = p_heat_no01,
         OD = NULLIF(p_od01, ''), ID = NULLIF(p_id01, ''), HRB = NULLIF(p_hrb01, ''), CUST_CODE = p_cust_code,
         INDIRECT_CUST_CODE = p_indirect, IN_QTY = NULLIF(p_in_qty01, ''), IN_WT = NULLIF(p_in_wt01, ''),
         GRADE = p_grade01, CONSIGN_FLAG = NULLIF(p_consign_flag, ''), COMMODITY = p_commodity, REMARK = p_remark01,
         REMAIN_QTY = IF(IN_FLAG IS NULL, NULLIF(p_in_qty01, ''), REMAIN_QTY),
         REMAIN_WT = IF(IN_FLAG IS NULL, NULLIF(p_in_wt01, ''), REMAIN_WT),
         P_REMAIN_QTY = IF(IN_FLAG IS NULL, NULLIF(p_in_qty01, ''), P_REMAIN_QTY),
         P_REMAIN_WT = IF(IN_FLAG IS NULL, NULLIF(p_in_wt01, ''), P_REMAIN_WT),
         USER_ID = p_user_id, UPDATE_TIME = NOW()
   WHERE MAT_NO = p_OUT_MAT_NO;
END //

-- Takes a planned coil (not yet received) out of the P/O.
CREATE OR REPLACE PROCEDURE CSP01_DELETE(IN p_po_no VARCHAR(50), IN p_mat_no01 VARCHAR(50), IN p_user_id VARCHAR(50))
BEGIN
  IF EXISTS (SELECT 1 FROM CS_MOTHER_COIL WHERE IN_NO = p_po_no AND MAT_NO = p_mat_no01 AND IN_FLAG = '*') THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'This coil was already received.';
  END IF;
  DELETE FROM CS_MOTHER_COIL WHERE IN_NO = p_po_no AND MAT_NO = p_mat_no01;
END //

-- ---------------------------------------------------------------- CSP01_SUBCON: customer-owned coils
-- First row of a save: a blank IN_NO takes the next 'I' + yymm + 3 digits; later rows get it back.
-- The screen sends no commodity, so the coil number is the MC_MATNO series alone.
CREATE OR REPLACE PROCEDURE CSP01_SUBCON_DETAIL(IN p_inputdate VARCHAR(30), IN p_in_no VARCHAR(50),
    IN p_lot_no VARCHAR(50), IN p_order_no VARCHAR(50), IN p_contract_no VARCHAR(50), IN p_lc_no VARCHAR(50),
    IN p_maker_code VARCHAR(50), IN p_wl_date VARCHAR(30), IN p_mat_code VARCHAR(50), IN p_size_T VARCHAR(30),
    IN p_size_W VARCHAR(30), IN p_size_L VARCHAR(30), IN p_vssl_name VARCHAR(100), IN p_cert_no VARCHAR(100),
    IN p_cert_date VARCHAR(30), IN p_unit_price_thb VARCHAR(30), IN p_unit_price_usd VARCHAR(30),
    IN p_jis_no VARCHAR(100), IN p_import_type VARCHAR(20), IN p_cust_code VARCHAR(50),
    OUT p_OUT_MAT_NO VARCHAR(255), OUT p_OUT_IN_NO VARCHAR(255), IN p_user_id VARCHAR(50),
    IN p_coil_no01 VARCHAR(100), IN p_mat_no01 VARCHAR(50), IN p_heat_no01 VARCHAR(100), IN p_od01 VARCHAR(30),
    IN p_id01 VARCHAR(30), IN p_hrb01 VARCHAR(30), IN p_in_qty01 VARCHAR(30), IN p_in_wt01 VARCHAR(30),
    IN p_grade01 VARCHAR(20), IN p_consign_flag VARCHAR(10))
BEGIN
  DECLARE v_date DATETIME DEFAULT IFNULL(NULLIF(p_inputdate, ''), NOW());
  SET p_OUT_IN_NO = NULLIF(TRIM(p_in_no), '');
  IF p_OUT_IN_NO IS NULL THEN
    CALL P03_NEXT_NO('SUBCON_IN_NO', 'I', v_date, p_OUT_IN_NO);
  END IF;
  CALL CSP01_DETAIL(p_inputdate, p_OUT_IN_NO, p_lot_no, NULL, p_order_no, p_contract_no, p_lc_no, p_maker_code,
    p_wl_date, p_mat_code, p_size_T, p_size_W, p_size_L, p_vssl_name, p_cert_no, p_cert_date, p_unit_price_thb,
    p_unit_price_usd, NULL, p_jis_no, p_import_type, p_OUT_MAT_NO, p_user_id, p_coil_no01, p_mat_no01,
    p_heat_no01, p_od01, p_id01, p_hrb01, p_cust_code, NULL, p_in_qty01, p_in_wt01, p_grade01, p_consign_flag,
    NULL, NULL);
END //

CREATE OR REPLACE PROCEDURE CSP01_SUBCON_DELETE(IN p_in_no VARCHAR(50), IN p_mat_no01 VARCHAR(50), IN p_user_id VARCHAR(50))
BEGIN
  CALL CSP01_DELETE(p_in_no, p_mat_no01, p_user_id);
END //

-- ---------------------------------------------------------------- CSP02 / CSP02_SUBCON: check-in
-- A ticked coil is received: IN_FLAG '*', in date, stock area, warehouse, remark.
CREATE OR REPLACE PROCEDURE CSP02_UPDATE(IN p_in_no VARCHAR(50), IN p_in_date VARCHAR(30), IN p_mat_no01 VARCHAR(50),
    IN p_st_area01 VARCHAR(50), IN p_wh_code01 VARCHAR(50), IN p_remark01 VARCHAR(500), IN p_user_id VARCHAR(50),
    OUT p_OUT_IN_NO VARCHAR(255))
BEGIN
  UPDATE CS_MOTHER_COIL
     SET IN_FLAG = '*', IN_DATE = IFNULL(NULLIF(p_in_date, ''), NOW()), ST_AREA = p_st_area01,
         WH_CODE = p_wh_code01, REMARK = p_remark01, USER_ID = p_user_id, UPDATE_TIME = NOW()
   WHERE MAT_NO = p_mat_no01;
  SET p_OUT_IN_NO = p_in_no;
END //

-- An unticked coil is not received (a coil already used keeps its receipt).
CREATE OR REPLACE PROCEDURE CSP02_CANCEL(IN p_mat_no01 VARCHAR(50), IN p_user_id VARCHAR(50))
BEGIN
  UPDATE CS_MOTHER_COIL
     SET IN_FLAG = NULL, IN_DATE = NULL, USER_ID = p_user_id, UPDATE_TIME = NOW()
   WHERE MAT_NO = p_mat_no01 AND IN_FLAG IS NOT NULL AND NOT (IN_WT <> P_REMAIN_WT);
END //

CREATE OR REPLACE PROCEDURE CSP02_SUBCON_UPDATE(IN p_in_no VARCHAR(50), IN p_in_date VARCHAR(30), IN p_mat_no01 VARCHAR(50),
    IN p_st_area01 VARCHAR(50), IN p_wh_code01 VARCHAR(50), IN p_remark01 VARCHAR(500), IN p_user_id VARCHAR(50),
    OUT p_OUT_IN_NO VARCHAR(255))
BEGIN
  CALL CSP02_UPDATE(p_in_no, p_in_date, p_mat_no01, p_st_area01, p_wh_code01, p_remark01, p_user_id, p_OUT_IN_NO);
END //

CREATE OR REPLACE PROCEDURE CSP02_SUBCON_CANCEL(IN p_mat_no01 VARCHAR(50), IN p_user_id VARCHAR(50))
BEGIN
  CALL CSP02_CANCEL(p_mat_no01, p_user_id);
END //

-- ---------------------------------------------------------------- STMC / STFG: stock area moves
CREATE OR REPLACE PROCEDURE STMC_PROC001(IN p_mat_no01 VARCHAR(50), IN p_st_area01 VARCHAR(50), IN p_user_id VARCHAR(50))
BEGIN
  UPDATE CS_MOTHER_COIL SET ST_AREA = p_st_area01, USER_ID = p_user_id, UPDATE_TIME = NOW() WHERE MAT_NO = p_mat_no01;
END //

CREATE OR REPLACE PROCEDURE STFG_PROC001(IN p_pack_no01 VARCHAR(50), IN p_st_area01 VARCHAR(50), IN p_user_id VARCHAR(50))
BEGIN
  UPDATE CS_FINISH_GOODS
     SET OLD_ST_AREA = ST_AREA, ST_AREA = p_st_area01, USER_ID = p_user_id, UPDATE_TIME = NOW()
   WHERE PACK_NO = p_pack_no01;
END //

-- ---------------------------------------------------------------- CSMT / CSMTC: material transfer
-- Header: a blank number takes TRyymm999 (CSMT) or TCyymm999 (CSMTC, P_CUTSTOCK 'CUT'); a given one is updated.
CREATE OR REPLACE PROCEDURE CS_TRANFER_HEADER(IN P_PROCESS_NO VARCHAR(50), IN P_PROCESS_DATE VARCHAR(30),
    IN P_CUST_CODE VARCHAR(50), IN P_PO_NO VARCHAR(100), IN P_ORDER_NO VARCHAR(100), IN P_REMARK VARCHAR(500),
    OUT P_OUT_PROCESS_NO VARCHAR(255), IN P_CUTSTOCK VARCHAR(10), IN p_user_id VARCHAR(50))
BEGIN
  CALL CS_TRANFER_CUTSTOCK_HEADER(P_PROCESS_NO, P_PROCESS_DATE, P_CUST_CODE, P_PO_NO, P_ORDER_NO, P_REMARK, NULL,
    P_OUT_PROCESS_NO, p_user_id, P_CUTSTOCK);
END //

CREATE OR REPLACE PROCEDURE CS_TRANFER_CUTSTOCK_HEADER(IN P_PROCESS_NO VARCHAR(50), IN P_PROCESS_DATE VARCHAR(30),
    IN P_CUST_CODE VARCHAR(50), IN P_PO_NO VARCHAR(100), IN P_ORDER_NO VARCHAR(100), IN P_REMARK VARCHAR(500),
    IN P_SAMPLE_FLAG VARCHAR(10), OUT P_OUT_PROCESS_NO VARCHAR(255), IN p_user_id VARCHAR(50), IN P_CUTSTOCK VARCHAR(10))
BEGIN
  DECLARE v_date DATETIME DEFAULT IFNULL(NULLIF(P_PROCESS_DATE, ''), NOW());
  SET P_OUT_PROCESS_NO = NULLIF(TRIM(P_PROCESS_NO), '');
  IF P_OUT_PROCESS_NO IS NULL THEN
    IF P_CUTSTOCK = 'CUT' THEN
      CALL P03_NEXT_NO('MAT_TRANFER_CUT_NO', 'TC', v_date, P_OUT_PROCESS_NO);
    ELSE
      CALL P03_NEXT_NO('MAT_TRANFER_NO', 'TR', v_date, P_OUT_PROCESS_NO);
    END IF;
    INSERT INTO CS_MAT_TRANFER (PROCESS_NO, PROCESS_DATE, CUST_CODE, PO_NO, ORDER_NO, REMARK, SAMPLE_FLAG, CUTSTOCK, USER_ID)
      VALUES (P_OUT_PROCESS_NO, v_date, P_CUST_CODE, P_PO_NO, P_ORDER_NO, P_REMARK, P_SAMPLE_FLAG, P_CUTSTOCK, p_user_id);
  ELSE
    UPDATE CS_MAT_TRANFER
       SET PROCESS_DATE = v_date, CUST_CODE = P_CUST_CODE, PO_NO = P_PO_NO, ORDER_NO = P_ORDER_NO, REMARK = P_REMARK,
           SAMPLE_FLAG = P_SAMPLE_FLAG, USER_ID = p_user_id
     WHERE PROCESS_NO = P_OUT_PROCESS_NO;
  END IF;
END //

-- One pallet (CS_FINISH_GOODS.PACK_NO) or coil (CS_MOTHER_COIL.MAT_NO) of a transfer: a line not yet in the
-- transfer is added and its stock goes out (OUT_FLAG '*', remain 0); a line already there is renumbered.
CREATE OR REPLACE PROCEDURE CS_TRANFER_DETAIL(IN P_PROCESS_NO VARCHAR(50), IN P_PROCESS_DATE VARCHAR(30),
    IN P_ITEM VARCHAR(10), IN P_MAT_NO VARCHAR(50), IN P_MAT_CODE VARCHAR(50), IN P_SPEC VARCHAR(100),
    IN P_SIZE VARCHAR(100), IN P_QTY VARCHAR(30), IN P_WT VARCHAR(30), IN P_CONTRACT_NO VARCHAR(50),
    IN P_CUTSTOCK VARCHAR(10), IN P_USER_ID VARCHAR(50))
BEGIN
  DECLARE v_date DATETIME DEFAULT IFNULL(NULLIF(P_PROCESS_DATE, ''), NOW());
  IF EXISTS (SELECT 1 FROM CS_MAT_TRANFER_ITEM WHERE PROCESS_NO = P_PROCESS_NO AND PACK_NO = P_MAT_NO) THEN
    UPDATE CS_MAT_TRANFER_ITEM SET ITEM = P_ITEM WHERE PROCESS_NO = P_PROCESS_NO AND PACK_NO = P_MAT_NO;
  ELSE
    INSERT INTO CS_MAT_TRANFER_ITEM (PROCESS_NO, ITEM, PACK_NO, MAT_NO, MAT_CODE, SPEC, SIZE, QTY, WT, CONTRACT_NO,
        PROCESS_DATE, CUTSTOCK, USER_ID)
      VALUES (P_PROCESS_NO, P_ITEM, P_MAT_NO, P_MAT_NO, P_MAT_CODE, P_SPEC, P_SIZE, NULLIF(P_QTY, ''), NULLIF(P_WT, ''),
        P_CONTRACT_NO, v_date, P_CUTSTOCK, P_USER_ID);
    UPDATE CS_FINISH_GOODS
       SET OUT_FLAG = '*', OUT_NO = P_PROCESS_NO, OUT_DATE = v_date, OUT_QTY = REMAIN_QTY, OUT_WT = REMAIN_WT,
           REMAIN_QTY = 0, REMAIN_WT = 0, USER_ID = P_USER_ID, UPDATE_TIME = NOW()
     WHERE PACK_NO = P_MAT_NO;
    UPDATE CS_MOTHER_COIL
       SET OUT_FLAG = '*', OUT_DATE = v_date, REMAIN_QTY = 0, REMAIN_WT = 0, P_REMAIN_QTY = 0, P_REMAIN_WT = 0,
           USER_ID = P_USER_ID, UPDATE_TIME = NOW()
     WHERE MAT_NO = P_MAT_NO;
  END IF;
END //

-- Cancel of a transfer: one line (P_PACK_NO given) or the whole process (P_PACK_NO NULL, header CANCEL_FLAG '*').
-- Each line's pallet or coil comes back into stock with the quantity and weight the line took.
CREATE OR REPLACE PROCEDURE CS_TRANFER_CANCEL(IN P_PROCESS_NO VARCHAR(50), IN P_PACK_NO VARCHAR(50),
    IN P_CUTSTOCK VARCHAR(10), IN P_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_FINISH_GOODS F, CS_MAT_TRANFER_ITEM I
     SET F.OUT_FLAG = NULL, F.OUT_NO = NULL, F.OUT_DATE = NULL, F.OUT_QTY = NULL, F.OUT_WT = NULL,
         F.REMAIN_QTY = I.QTY, F.REMAIN_WT = I.WT, F.USER_ID = P_USER_ID, F.UPDATE_TIME = NOW()
   WHERE I.PROCESS_NO = P_PROCESS_NO AND (P_PACK_NO IS NULL OR I.PACK_NO = P_PACK_NO)
     AND F.PACK_NO = I.PACK_NO AND F.OUT_NO = I.PROCESS_NO;
  UPDATE CS_MOTHER_COIL C, CS_MAT_TRANFER_ITEM I
     SET C.OUT_FLAG = NULL, C.OUT_DATE = NULL, C.REMAIN_QTY = I.QTY, C.REMAIN_WT = I.WT,
         C.P_REMAIN_QTY = I.QTY, C.P_REMAIN_WT = I.WT, C.USER_ID = P_USER_ID, C.UPDATE_TIME = NOW()
   WHERE I.PROCESS_NO = P_PROCESS_NO AND (P_PACK_NO IS NULL OR I.PACK_NO = P_PACK_NO) AND C.MAT_NO = I.PACK_NO;
  DELETE FROM CS_MAT_TRANFER_ITEM WHERE PROCESS_NO = P_PROCESS_NO AND (P_PACK_NO IS NULL OR PACK_NO = P_PACK_NO);
  IF P_PACK_NO IS NULL THEN
    UPDATE CS_MAT_TRANFER SET CANCEL_FLAG = '*', USER_ID = P_USER_ID WHERE PROCESS_NO = P_PROCESS_NO;
  END IF;
END //

-- ---------------------------------------------------------------- CS_CLAIM: sale return
-- Header row of a return (NCyymm999); a given number is updated.
CREATE OR REPLACE PROCEDURE CS_CLAIM_HEADER(IN p_process_no VARCHAR(50), IN p_process_date VARCHAR(30),
    IN p_do_no VARCHAR(50), IN p_do_date VARCHAR(30), IN p_cust_code VARCHAR(50), IN p_remark VARCHAR(500),
    IN p_VAT VARCHAR(10), IN p_user_id VARCHAR(50), OUT p_out_process_no VARCHAR(255))
BEGIN
  DECLARE v_date DATETIME DEFAULT IFNULL(NULLIF(p_process_date, ''), NOW());
  SET p_out_process_no = NULLIF(TRIM(p_process_no), '');
  IF p_out_process_no IS NULL THEN
    CALL P03_NEXT_NO('SALE_RETURN_NO', 'NC', v_date, p_out_process_no);
    INSERT INTO CS_CLAIM (PROCESS_NO, PROCESS_TYPE, PROCESS_DATE, DO_NO, DO_DATE, CUST_CODE, REMARK, VAT_FLAG,
        USER_ID, UPDATE_TIME)
      VALUES (p_out_process_no, 'R', v_date, p_do_no, NULLIF(p_do_date, ''), p_cust_code, p_remark, p_VAT, p_user_id, NOW());
  ELSE
    UPDATE CS_CLAIM
       SET PROCESS_DATE = v_date, DO_NO = p_do_no, DO_DATE = NULLIF(p_do_date, ''), CUST_CODE = p_cust_code,
           REMARK = p_remark, VAT_FLAG = p_VAT, USER_ID = p_user_id, UPDATE_TIME = NOW()
     WHERE PROCESS_NO = p_out_process_no;
  END IF;
END //

-- One returned pack: a blank new pack takes the next PACK_NO and enters FG stock (IN_TYPE '5', IN_NO = the
-- return, MAT_NO = the old pack); a given new pack is updated.
CREATE OR REPLACE PROCEDURE CS_CLAIM_DETAIL(IN p_process_no VARCHAR(50), IN p_process_date VARCHAR(30),
    IN p_do_no VARCHAR(50), IN p_do_date VARCHAR(30), IN p_cust_code VARCHAR(50), IN p_consign_flag VARCHAR(10),
    IN p_item VARCHAR(10), IN p_new_pack VARCHAR(50), IN p_old_pack VARCHAR(50), IN p_qty VARCHAR(30),
    IN p_wt VARCHAR(30), IN p_mat_code VARCHAR(50), IN p_size_T VARCHAR(30), IN p_size_W VARCHAR(30),
    IN p_size_L VARCHAR(30), IN p_coil_no VARCHAR(100), IN p_st_area VARCHAR(50), IN p_wh_code VARCHAR(50),
    IN p_unit_price_type VARCHAR(20), IN p_unit_price VARCHAR(30), IN p_user_id VARCHAR(50),
    OUT p_out_pack_no VARCHAR(255))
BEGIN
  DECLARE v_date DATETIME DEFAULT IFNULL(NULLIF(p_process_date, ''), NOW());
  SET p_out_pack_no = NULLIF(TRIM(p_new_pack), '');
  IF p_out_pack_no IS NULL THEN
    CALL SEQ_PPD_PACKNO(v_date, p_out_pack_no);
    INSERT INTO CS_FINISH_GOODS (PACK_NO, IN_NO, IN_TYPE, IN_FLAG, IN_DATE, IN_QTY, IN_WT)
      VALUES (p_out_pack_no, p_process_no, '5', '*', v_date, NULLIF(p_qty, ''), NULLIF(p_wt, ''));
  END IF;
  UPDATE CS_FINISH_GOODS
     SET MAT_NO = p_old_pack, MAT_CODE = p_mat_code, T = NULLIF(p_size_T, ''), W = NULLIF(p_size_W, ''),
         L = NULLIF(p_size_L, ''), SIZE = CONCAT_WS('X', NULLIF(p_size_T, ''), NULLIF(p_size_W, ''), NULLIF(p_size_L, '')),
         CUST_CODE = p_cust_code, CONSIGN_FLAG = p_consign_flag, COIL_NO = p_coil_no, ST_AREA = p_st_area,
         WH_CODE = p_wh_code, UNIT_PRICE_TYPE = p_unit_price_type, UNIT_PRICE = NULLIF(p_unit_price, ''),
         IN_QTY = NULLIF(p_qty, ''), IN_WT = NULLIF(p_wt, ''), REMAIN_QTY = NULLIF(p_qty, ''), REMAIN_WT = NULLIF(p_wt, ''),
         P_REMAIN_QTY = NULLIF(p_qty, ''), P_REMAIN_WT = NULLIF(p_wt, ''), USER_ID = p_user_id, UPDATE_TIME = NOW()
   WHERE PACK_NO = p_out_pack_no AND IN_NO = p_process_no;
END //

CREATE OR REPLACE PROCEDURE CS_CLAIM_CANCEL(IN p_process_no VARCHAR(50), IN p_pack_no VARCHAR(50), IN p_user_id VARCHAR(50))
BEGIN
  UPDATE CS_FINISH_GOODS SET CANCEL_FLAG = '*', REMAIN_QTY = 0, REMAIN_WT = 0, USER_ID = p_user_id, UPDATE_TIME = NOW()
   WHERE IN_NO = p_process_no AND PACK_NO = p_pack_no AND IN_TYPE = '5';
END //

CREATE OR REPLACE PROCEDURE CS_CLAIM_CANCEL_ALL(IN p_process_no VARCHAR(50), IN p_user_id VARCHAR(50))
BEGIN
  UPDATE CS_FINISH_GOODS SET CANCEL_FLAG = '*', REMAIN_QTY = 0, REMAIN_WT = 0, USER_ID = p_user_id, UPDATE_TIME = NOW()
   WHERE IN_NO = p_process_no AND IN_TYPE = '5';
  UPDATE CS_CLAIM SET CANCEL_FLAG = '*', USER_ID = p_user_id, UPDATE_TIME = NOW() WHERE PROCESS_NO = p_process_no;
END //

-- ---------------------------------------------------------------- CSP03_1 / CSP03_3: claim and scrap receiving
-- A pack taken back from a D/O: a CS_CLAIM (Cyymm999) or CS_SCRAP (Syymm999) row, PROCESS_TYPE 5 (as the
-- screens and PF008 look them up), and a new FG pack numbered as the process (the screens and PF008 show the
-- process number as the new pack; IN_NO = the process) with the new qty/wt. Returns OUT_PROCESS_NO as a row.
CREATE OR REPLACE PROCEDURE P03_TAKE_BACK(IN p_kind VARCHAR(10), IN p_process_date VARCHAR(30), IN p_ref_no VARCHAR(100),
    IN p_do_no VARCHAR(50), IN p_do_date VARCHAR(30), IN p_old_pack VARCHAR(50), IN p_old_qty VARCHAR(30),
    IN p_old_wt VARCHAR(30), IN p_qty VARCHAR(30), IN p_wt VARCHAR(30), IN p_grade VARCHAR(20),
    IN p_cust_code VARCHAR(50), IN p_mat_code VARCHAR(50), IN p_size_T VARCHAR(30), IN p_size_W VARCHAR(30),
    IN p_size_L VARCHAR(30), IN p_coil_no VARCHAR(100), IN p_consign_flag VARCHAR(10), IN p_st_area VARCHAR(50),
    IN p_wh_code VARCHAR(50), IN p_remark VARCHAR(500), IN p_user_id VARCHAR(50))
BEGIN
  DECLARE v_date DATETIME DEFAULT IFNULL(NULLIF(p_process_date, ''), NOW());
  DECLARE v_no VARCHAR(20);
  DECLARE v_pack VARCHAR(20);
  -- T and W come from DECIMAL columns ("1.0000"): the size text takes them as plain numbers ("1X100X200").
  DECLARE v_size VARCHAR(100) DEFAULT CONCAT_WS('X', 0 + NULLIF(p_size_T, ''), 0 + NULLIF(p_size_W, ''), NULLIF(p_size_L, ''));
  IF p_kind = 'SCRAP' THEN
    CALL P03_NEXT_NO('SCRAP_RECEIVE_NO', 'S', v_date, v_no);
    INSERT INTO CS_SCRAP (PROCESS_NO, PROCESS_TYPE, PROCESS_DATE, REF_NO, DO_NO, DO_DATE, OLD_PACK, OLD_QTY, OLD_WT,
        QTY, WT, GRADE, CUST_CODE, MAT_CODE, SIZE, COIL_NO, CONSIGN_FLAG, REMARK, USER_ID, UPDATE_TIME)
      VALUES (v_no, '5', v_date, p_ref_no, p_do_no, NULLIF(p_do_date, ''), p_old_pack, NULLIF(p_old_qty, ''),
        NULLIF(p_old_wt, ''), NULLIF(p_qty, ''), NULLIF(p_wt, ''), p_grade, p_cust_code, p_mat_code, v_size,
        p_coil_no, p_consign_flag, p_remark, p_user_id, NOW());
  ELSE
    CALL P03_NEXT_NO('CLAIM_RECEIVE_NO', 'C', v_date, v_no);
    INSERT INTO CS_CLAIM (PROCESS_NO, PROCESS_TYPE, PROCESS_DATE, REF_NO, DO_NO, DO_DATE, OLD_PACK, OLD_QTY, OLD_WT,
        NEW_QTY, NEW_WT, NEW_GRADE, CUST_CODE, MAT_CODE, SIZE, COIL_NO, CONSIGN_FLAG, REMARK, USER_ID, UPDATE_TIME)
      VALUES (v_no, '5', v_date, p_ref_no, p_do_no, NULLIF(p_do_date, ''), p_old_pack, NULLIF(p_old_qty, ''),
        NULLIF(p_old_wt, ''), NULLIF(p_qty, ''), NULLIF(p_wt, ''), p_grade, p_cust_code, p_mat_code, v_size,
        p_coil_no, p_consign_flag, p_remark, p_user_id, NOW());
  END IF;
  SET v_pack = v_no;
  INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_NO, IN_NO, IN_TYPE, IN_FLAG, IN_DATE, GRADE, CUST_CODE, MAT_CODE,
      T, W, L, SIZE, COIL_NO, CONSIGN_FLAG, ST_AREA, WH_CODE, REMARK, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT,
      P_REMAIN_QTY, P_REMAIN_WT, USER_ID, UPDATE_TIME)
    VALUES (v_pack, p_old_pack, v_no, IF(p_kind = 'SCRAP', '6', '5'), '*', v_date, p_grade, p_cust_code, p_mat_code,
      NULLIF(p_size_T, ''), NULLIF(p_size_W, ''), NULLIF(p_size_L, ''), v_size, p_coil_no, p_consign_flag,
      p_st_area, p_wh_code, p_remark, NULLIF(p_qty, ''), NULLIF(p_wt, ''), NULLIF(p_qty, ''), NULLIF(p_wt, ''),
      NULLIF(p_qty, ''), NULLIF(p_wt, ''), p_user_id, NOW());
  SELECT v_no OUT_PROCESS_NO;
END //

CREATE OR REPLACE PROCEDURE CSP03_1_PROC001(IN p_process_date VARCHAR(30), IN p_ref_no VARCHAR(100), IN p_do_no VARCHAR(50),
    IN p_do_date VARCHAR(30), IN p_old_pack VARCHAR(50), IN p_old_qty VARCHAR(30), IN p_old_wt VARCHAR(30),
    IN p_qty VARCHAR(30), IN p_wt VARCHAR(30), IN p_grade VARCHAR(20), IN p_cust_code VARCHAR(50),
    IN p_mat_code VARCHAR(50), IN p_size_T VARCHAR(30), IN p_size_W VARCHAR(30), IN p_size_L VARCHAR(30),
    IN p_coil_no VARCHAR(100), IN p_consign_flag VARCHAR(10), IN p_st_area VARCHAR(50), IN p_wh_code VARCHAR(50),
    IN p_remark VARCHAR(500), IN p_user_id VARCHAR(50))
BEGIN
  CALL P03_TAKE_BACK('CLAIM', p_process_date, p_ref_no, p_do_no, p_do_date, p_old_pack, p_old_qty, p_old_wt, p_qty,
    p_wt, p_grade, p_cust_code, p_mat_code, p_size_T, p_size_W, p_size_L, p_coil_no, p_consign_flag, p_st_area,
    p_wh_code, p_remark, p_user_id);
END //

CREATE OR REPLACE PROCEDURE CSP03_3_PROC001(IN p_process_date VARCHAR(30), IN p_ref_no VARCHAR(100), IN p_do_no VARCHAR(50),
    IN p_do_date VARCHAR(30), IN p_old_pack VARCHAR(50), IN p_old_qty VARCHAR(30), IN p_old_wt VARCHAR(30),
    IN p_qty VARCHAR(30), IN p_wt VARCHAR(30), IN p_grade VARCHAR(20), IN p_cust_code VARCHAR(50),
    IN p_mat_code VARCHAR(50), IN p_size_T VARCHAR(30), IN p_size_W VARCHAR(30), IN p_size_L VARCHAR(30),
    IN p_coil_no VARCHAR(100), IN p_consign_flag VARCHAR(10), IN p_st_area VARCHAR(50), IN p_wh_code VARCHAR(50),
    IN p_remark VARCHAR(500), IN p_user_id VARCHAR(50))
BEGIN
  CALL P03_TAKE_BACK('SCRAP', p_process_date, p_ref_no, p_do_no, p_do_date, p_old_pack, p_old_qty, p_old_wt, p_qty,
    p_wt, p_grade, p_cust_code, p_mat_code, p_size_T, p_size_W, p_size_L, p_coil_no, p_consign_flag, p_st_area,
    p_wh_code, p_remark, p_user_id);
END //

-- Undo of a claim or scrap receiving: the process and its FG pack are cancelled.
CREATE OR REPLACE PROCEDURE CSP03_1_PROC002(IN p_process_no VARCHAR(50), IN p_user_id VARCHAR(50))
BEGIN
  UPDATE CS_CLAIM SET CANCEL_FLAG = '*', USER_ID = p_user_id, UPDATE_TIME = NOW() WHERE PROCESS_NO = p_process_no;
  UPDATE CS_FINISH_GOODS SET CANCEL_FLAG = '*', REMAIN_QTY = 0, REMAIN_WT = 0, USER_ID = p_user_id, UPDATE_TIME = NOW()
   WHERE IN_NO = p_process_no;
END //

CREATE OR REPLACE PROCEDURE CSP03_3_PROC002(IN p_process_no VARCHAR(50), IN p_user_id VARCHAR(50))
BEGIN
  UPDATE CS_SCRAP SET CANCEL_FLAG = '*', USER_ID = p_user_id, UPDATE_TIME = NOW() WHERE PROCESS_NO = p_process_no;
  UPDATE CS_FINISH_GOODS SET CANCEL_FLAG = '*', REMAIN_QTY = 0, REMAIN_WT = 0, USER_ID = p_user_id, UPDATE_TIME = NOW()
   WHERE IN_NO = p_process_no;
END //

-- ---------------------------------------------------------------- CSP03_2: transfer receiving
CREATE OR REPLACE PROCEDURE CSP03_2_HEADER(IN P_PROCESS_NO VARCHAR(50), IN p_process_date VARCHAR(30),
    IN p_ref_no VARCHAR(100), IN p_consign_flag VARCHAR(10), IN p_remark VARCHAR(500),
    OUT p_OUT_TRANSFER_NO VARCHAR(255), IN p_user_id VARCHAR(50))
BEGIN
  DECLARE v_date DATETIME DEFAULT IFNULL(NULLIF(p_process_date, ''), NOW());
  SET p_OUT_TRANSFER_NO = NULLIF(TRIM(P_PROCESS_NO), '');
  IF p_OUT_TRANSFER_NO IS NULL THEN
    CALL P03_NEXT_NO('TRANSFER_RECEIVE_NO', 'TX', v_date, p_OUT_TRANSFER_NO);
    INSERT INTO CS_TRANSFER (PROCESS_NO, PROCESS_TYPE, PROCESS_DATE, REF_NO, CONSIGN_FLAG, REMARK, USER_ID, UPDATE_TIME)
      VALUES (p_OUT_TRANSFER_NO, '7', v_date, p_ref_no, p_consign_flag, p_remark, p_user_id, NOW());
  ELSE
    UPDATE CS_TRANSFER SET PROCESS_DATE = v_date, REF_NO = p_ref_no, CONSIGN_FLAG = p_consign_flag, REMARK = p_remark,
           USER_ID = p_user_id, UPDATE_TIME = NOW()
     WHERE PROCESS_NO = p_OUT_TRANSFER_NO;
  END IF;
END //

-- One received pack (PACK_NO = process-ITEM): added to FG stock, or updated when already there.
CREATE OR REPLACE PROCEDURE CSP03_2_DETAIL(IN p_process_NO VARCHAR(50), IN P_PROCESS_DATE VARCHAR(30),
    IN P_REF_NO VARCHAR(100), IN p_consign_flag VARCHAR(10), IN P_PACK_NO VARCHAR(50), IN P_MAT_CODE VARCHAR(50),
    IN p_size_T VARCHAR(30), IN p_size_W VARCHAR(30), IN p_size_L VARCHAR(30), IN P_CUST_CODE VARCHAR(50),
    IN P_QTY VARCHAR(30), IN P_WT VARCHAR(30), IN P_ST_AREA VARCHAR(50), IN p_user_id VARCHAR(50))
BEGIN
  DECLARE v_date DATETIME DEFAULT IFNULL(NULLIF(P_PROCESS_DATE, ''), NOW());
  IF NOT EXISTS (SELECT 1 FROM CS_FINISH_GOODS WHERE PACK_NO = P_PACK_NO) THEN
    INSERT INTO CS_FINISH_GOODS (PACK_NO, IN_NO, IN_TYPE, IN_FLAG, IN_DATE) VALUES (P_PACK_NO, p_process_NO, '7', '*', v_date);
  END IF;
  UPDATE CS_FINISH_GOODS
     SET MAT_CODE = P_MAT_CODE, T = NULLIF(p_size_T, ''), W = NULLIF(p_size_W, ''), L = NULLIF(p_size_L, ''),
         SIZE = CONCAT_WS('X', 0 + p_size_T, 0 + p_size_W, IF(0 + p_size_L = 0, 'COIL', 0 + p_size_L)),
         CUST_CODE = P_CUST_CODE, CONSIGN_FLAG = p_consign_flag, ST_AREA = P_ST_AREA, REMARK = P_REF_NO,
         IN_QTY = NULLIF(P_QTY, ''), IN_WT = NULLIF(P_WT, ''), REMAIN_QTY = NULLIF(P_QTY, ''), REMAIN_WT = NULLIF(P_WT, ''),
         P_REMAIN_QTY = NULLIF(P_QTY, ''), P_REMAIN_WT = NULLIF(P_WT, ''), USER_ID = p_user_id, UPDATE_TIME = NOW()
   WHERE PACK_NO = P_PACK_NO;
END //

-- ---------------------------------------------------------------- CSP13: change spec / code / size of FG packs
-- The first row (no process number yet) adds the process; every row records old -> new and changes the pack.
CREATE OR REPLACE PROCEDURE CS_CHGSPEC_UPDATE(IN p_process_date VARCHAR(30), IN p_ref_no VARCHAR(100),
    IN p_remark VARCHAR(500), IN p_user_id VARCHAR(50), OUT p_process_no_out VARCHAR(255), IN p_process_no VARCHAR(255),
    IN p_item VARCHAR(10), IN p_pack_no01 VARCHAR(50), IN p_old_mat01 VARCHAR(50), IN p_old_spec01 VARCHAR(100),
    IN p_old_size01 VARCHAR(100), IN p_old_qty01 VARCHAR(30), IN p_old_wt01 VARCHAR(30), IN p_new_mat01 VARCHAR(50),
    IN p_new_spec01 VARCHAR(100), IN p_new_size01 VARCHAR(100), IN p_new_qty01 VARCHAR(30), IN p_new_wt01 VARCHAR(30))
BEGIN
  DECLARE v_date DATETIME DEFAULT IFNULL(NULLIF(p_process_date, ''), NOW());
  SET p_process_no_out = NULLIF(TRIM(p_process_no), '');
  IF p_process_no_out IS NULL THEN
    CALL P03_NEXT_NO('CHGSPEC_NO', 'CS', v_date, p_process_no_out);
  END IF;
  DELETE FROM CS_CHG_SPEC_SIZE_FG WHERE PROCESS_NO = p_process_no_out AND PACK_NO = p_pack_no01;
  INSERT INTO CS_CHG_SPEC_SIZE_FG (PROCESS_NO, PROCESS_DATE, REF_NO, REMARK, ITEM, PACK_NO, OLD_MAT, OLD_SPEC, OLD_SIZE,
      OLD_QTY, OLD_WT, NEW_MAT, NEW_SPEC, NEW_SIZE, NEW_QTY, NEW_WT, USER_ID, UPDATE_TIME)
    VALUES (p_process_no_out, v_date, p_ref_no, p_remark, p_item, p_pack_no01, p_old_mat01, p_old_spec01, p_old_size01,
      NULLIF(p_old_qty01, ''), NULLIF(p_old_wt01, ''), p_new_mat01, p_new_spec01, p_new_size01, NULLIF(p_new_qty01, ''),
      NULLIF(p_new_wt01, ''), p_user_id, NOW());
  UPDATE CS_FINISH_GOODS
     SET MAT_CODE = p_new_mat01, SIZE = p_new_size01, T = UTIL_GETSIZE_T(p_new_size01), W = UTIL_GETSIZE_W(p_new_size01),
         L = UTIL_GETSIZE_L(p_new_size01), CHGSPEC_FLAG = '*', NEW_MAT = p_new_mat01, NEW_SPEC = p_new_spec01,
         NEW_SIZE = p_new_size01, USER_ID = p_user_id, UPDATE_TIME = NOW()
   WHERE PACK_NO = p_pack_no01;
END //

DELIMITER ;

-- ---------------------------------------------------------------- CSP26: external cut receiving
-- One cut size of an external cut: a new FG pack (IN_TYPE 8, IN_NO = the process, MAT_NO = the source coil).
DELIMITER //
CREATE OR REPLACE PROCEDURE P03_EXT_CUT_ITEM(IN p_no VARCHAR(20), IN p_date DATETIME, IN p_coil_no VARCHAR(50),
    IN p_cust_code VARCHAR(50), IN p_size VARCHAR(100), IN p_T VARCHAR(30), IN p_W VARCHAR(30), IN p_L VARCHAR(30),
    IN p_od VARCHAR(30), IN p_id VARCHAR(30), IN p_qty VARCHAR(30), IN p_wt VARCHAR(30), IN p_st_area VARCHAR(50),
    IN p_wh_code VARCHAR(50), IN p_remark VARCHAR(500), IN p_user_id VARCHAR(50))
BEGIN
  DECLARE v_pack VARCHAR(20);
  IF NULLIF(p_size, '') IS NOT NULL THEN
    CALL SEQ_PPD_PACKNO(p_date, v_pack);
    INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_NO, IN_NO, IN_TYPE, IN_FLAG, IN_DATE, CUST_CODE, MAT_CODE, COMMODITY,
        CONSIGN_FLAG, GRADE, COIL_NO, SIZE, T, W, L, OD, ID, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT, P_REMAIN_QTY,
        P_REMAIN_WT, ST_AREA, WH_CODE, REMARK, USER_ID, UPDATE_TIME)
      SELECT v_pack, p_coil_no, p_no, '8', '*', p_date, p_cust_code, MC.MAT_CODE, MC.COMMODITY, MC.CONSIGN_FLAG,
        MC.GRADE, MC.COIL_NO, p_size, NULLIF(p_T, ''), NULLIF(p_W, ''), NULLIF(p_L, ''), NULLIF(p_od, ''),
        NULLIF(p_id, ''), NULLIF(p_qty, ''), NULLIF(p_wt, ''), NULLIF(p_qty, ''), NULLIF(p_wt, ''), NULLIF(p_qty, ''),
        NULLIF(p_wt, ''), p_st_area, p_wh_code, p_remark, p_user_id, NOW()
      FROM (SELECT 1) X LEFT JOIN CS_MOTHER_COIL MC ON MC.MAT_NO = p_coil_no LIMIT 1;
  END IF;
END //

-- Header CS_EXTERNAL_CUT (Eyymm999), up to 10 cut sizes, and the source coil leaves stock when the
-- check-out box (p_cutstock_flag '*') is ticked. Returns OUT_PROCESS_NO as a row.
CREATE OR REPLACE PROCEDURE CSP26_PROC001(IN p_process_date VARCHAR(30),
    IN p_inv_no VARCHAR(100),
    IN p_maker_code VARCHAR(50),
    IN p_coil_no VARCHAR(50),
    IN p_cutstock_flag VARCHAR(10),
    IN p_cust_code VARCHAR(50),
    IN p_remark VARCHAR(500),
    IN p_size01 VARCHAR(100),
    IN p_size01_T VARCHAR(30),
    IN p_size01_W VARCHAR(30),
    IN p_size01_L VARCHAR(30),
    IN p_od01 VARCHAR(30),
    IN p_id01 VARCHAR(30),
    IN p_qty01 VARCHAR(30),
    IN p_wt01 VARCHAR(30),
    IN p_st_area01 VARCHAR(50),
    IN p_wh_code01 VARCHAR(50),
    IN p_remark01 VARCHAR(500),
    IN p_size02 VARCHAR(100),
    IN p_size02_T VARCHAR(30),
    IN p_size02_W VARCHAR(30),
    IN p_size02_L VARCHAR(30),
    IN p_od02 VARCHAR(30),
    IN p_id02 VARCHAR(30),
    IN p_qty02 VARCHAR(30),
    IN p_wt02 VARCHAR(30),
    IN p_st_area02 VARCHAR(50),
    IN p_wh_code02 VARCHAR(50),
    IN p_remark02 VARCHAR(500),
    IN p_size03 VARCHAR(100),
    IN p_size03_T VARCHAR(30),
    IN p_size03_W VARCHAR(30),
    IN p_size03_L VARCHAR(30),
    IN p_od03 VARCHAR(30),
    IN p_id03 VARCHAR(30),
    IN p_qty03 VARCHAR(30),
    IN p_wt03 VARCHAR(30),
    IN p_st_area03 VARCHAR(50),
    IN p_wh_code03 VARCHAR(50),
    IN p_remark03 VARCHAR(500),
    IN p_size04 VARCHAR(100),
    IN p_size04_T VARCHAR(30),
    IN p_size04_W VARCHAR(30),
    IN p_size04_L VARCHAR(30),
    IN p_od04 VARCHAR(30),
    IN p_id04 VARCHAR(30),
    IN p_qty04 VARCHAR(30),
    IN p_wt04 VARCHAR(30),
    IN p_st_area04 VARCHAR(50),
    IN p_wh_code04 VARCHAR(50),
    IN p_remark04 VARCHAR(500),
    IN p_size05 VARCHAR(100),
    IN p_size05_T VARCHAR(30),
    IN p_size05_W VARCHAR(30),
    IN p_size05_L VARCHAR(30),
    IN p_od05 VARCHAR(30),
    IN p_id05 VARCHAR(30),
    IN p_qty05 VARCHAR(30),
    IN p_wt05 VARCHAR(30),
    IN p_st_area05 VARCHAR(50),
    IN p_wh_code05 VARCHAR(50),
    IN p_remark05 VARCHAR(500),
    IN p_size06 VARCHAR(100),
    IN p_size06_T VARCHAR(30),
    IN p_size06_W VARCHAR(30),
    IN p_size06_L VARCHAR(30),
    IN p_od06 VARCHAR(30),
    IN p_id06 VARCHAR(30),
    IN p_qty06 VARCHAR(30),
    IN p_wt06 VARCHAR(30),
    IN p_st_area06 VARCHAR(50),
    IN p_wh_code06 VARCHAR(50),
    IN p_remark06 VARCHAR(500),
    IN p_size07 VARCHAR(100),
    IN p_size07_T VARCHAR(30),
    IN p_size07_W VARCHAR(30),
    IN p_size07_L VARCHAR(30),
    IN p_od07 VARCHAR(30),
    IN p_id07 VARCHAR(30),
    IN p_qty07 VARCHAR(30),
    IN p_wt07 VARCHAR(30),
    IN p_st_area07 VARCHAR(50),
    IN p_wh_code07 VARCHAR(50),
    IN p_remark07 VARCHAR(500),
    IN p_size08 VARCHAR(100),
    IN p_size08_T VARCHAR(30),
    IN p_size08_W VARCHAR(30),
    IN p_size08_L VARCHAR(30),
    IN p_od08 VARCHAR(30),
    IN p_id08 VARCHAR(30),
    IN p_qty08 VARCHAR(30),
    IN p_wt08 VARCHAR(30),
    IN p_st_area08 VARCHAR(50),
    IN p_wh_code08 VARCHAR(50),
    IN p_remark08 VARCHAR(500),
    IN p_size09 VARCHAR(100),
    IN p_size09_T VARCHAR(30),
    IN p_size09_W VARCHAR(30),
    IN p_size09_L VARCHAR(30),
    IN p_od09 VARCHAR(30),
    IN p_id09 VARCHAR(30),
    IN p_qty09 VARCHAR(30),
    IN p_wt09 VARCHAR(30),
    IN p_st_area09 VARCHAR(50),
    IN p_wh_code09 VARCHAR(50),
    IN p_remark09 VARCHAR(500),
    IN p_size10 VARCHAR(100),
    IN p_size10_T VARCHAR(30),
    IN p_size10_W VARCHAR(30),
    IN p_size10_L VARCHAR(30),
    IN p_od10 VARCHAR(30),
    IN p_id10 VARCHAR(30),
    IN p_qty10 VARCHAR(30),
    IN p_wt10 VARCHAR(30),
    IN p_st_area10 VARCHAR(50),
    IN p_wh_code10 VARCHAR(50),
    IN p_remark10 VARCHAR(500),
    IN p_total_wt VARCHAR(30),
    IN p_user_id VARCHAR(50))
BEGIN
  DECLARE v_date DATETIME DEFAULT IFNULL(NULLIF(p_process_date, ''), NOW());
  DECLARE v_no VARCHAR(20);
  CALL P03_NEXT_NO('EXTERNAL_CUT_NO', 'E', v_date, v_no);
  INSERT INTO CS_EXTERNAL_CUT (PROCESS_NO, PROCESS_TYPE, PROCESS_DATE, INV_NO, MAKER_CODE, COIL_NO, CUTSTOCK_FLAG,
      CUST_CODE, REMARK, USER_ID, UPDATE_TIME)
    VALUES (v_no, '8', v_date, p_inv_no, p_maker_code, p_coil_no, p_cutstock_flag, p_cust_code, p_remark, p_user_id, NOW());
  CALL P03_EXT_CUT_ITEM(v_no, v_date, p_coil_no, p_cust_code, p_size01, p_size01_T, p_size01_W, p_size01_L, p_od01, p_id01, p_qty01, p_wt01, p_st_area01, p_wh_code01, p_remark01, p_user_id);
  CALL P03_EXT_CUT_ITEM(v_no, v_date, p_coil_no, p_cust_code, p_size02, p_size02_T, p_size02_W, p_size02_L, p_od02, p_id02, p_qty02, p_wt02, p_st_area02, p_wh_code02, p_remark02, p_user_id);
  CALL P03_EXT_CUT_ITEM(v_no, v_date, p_coil_no, p_cust_code, p_size03, p_size03_T, p_size03_W, p_size03_L, p_od03, p_id03, p_qty03, p_wt03, p_st_area03, p_wh_code03, p_remark03, p_user_id);
  CALL P03_EXT_CUT_ITEM(v_no, v_date, p_coil_no, p_cust_code, p_size04, p_size04_T, p_size04_W, p_size04_L, p_od04, p_id04, p_qty04, p_wt04, p_st_area04, p_wh_code04, p_remark04, p_user_id);
  CALL P03_EXT_CUT_ITEM(v_no, v_date, p_coil_no, p_cust_code, p_size05, p_size05_T, p_size05_W, p_size05_L, p_od05, p_id05, p_qty05, p_wt05, p_st_area05, p_wh_code05, p_remark05, p_user_id);
  CALL P03_EXT_CUT_ITEM(v_no, v_date, p_coil_no, p_cust_code, p_size06, p_size06_T, p_size06_W, p_size06_L, p_od06, p_id06, p_qty06, p_wt06, p_st_area06, p_wh_code06, p_remark06, p_user_id);
  CALL P03_EXT_CUT_ITEM(v_no, v_date, p_coil_no, p_cust_code, p_size07, p_size07_T, p_size07_W, p_size07_L, p_od07, p_id07, p_qty07, p_wt07, p_st_area07, p_wh_code07, p_remark07, p_user_id);
  CALL P03_EXT_CUT_ITEM(v_no, v_date, p_coil_no, p_cust_code, p_size08, p_size08_T, p_size08_W, p_size08_L, p_od08, p_id08, p_qty08, p_wt08, p_st_area08, p_wh_code08, p_remark08, p_user_id);
  CALL P03_EXT_CUT_ITEM(v_no, v_date, p_coil_no, p_cust_code, p_size09, p_size09_T, p_size09_W, p_size09_L, p_od09, p_id09, p_qty09, p_wt09, p_st_area09, p_wh_code09, p_remark09, p_user_id);
  CALL P03_EXT_CUT_ITEM(v_no, v_date, p_coil_no, p_cust_code, p_size10, p_size10_T, p_size10_W, p_size10_L, p_od10, p_id10, p_qty10, p_wt10, p_st_area10, p_wh_code10, p_remark10, p_user_id);
  IF p_cutstock_flag = '*' THEN
    UPDATE CS_MOTHER_COIL SET OUT_FLAG = '*', OUT_DATE = v_date, REMAIN_QTY = 0, REMAIN_WT = 0, P_REMAIN_QTY = 0,
           P_REMAIN_WT = 0, USER_ID = p_user_id, UPDATE_TIME = NOW()
     WHERE MAT_NO = p_coil_no;
  END IF;
  SELECT v_no OUT_PROCESS_NO;
END //

DELIMITER ;

-- CSP02 and CSP02_SUBCON (its only readers) compare CS_YEAR.YEAR as text with the 4-digit year of a date:
-- a whole number, not DECIMAL(18,4) ("2026.0000").
ALTER TABLE CS_YEAR MODIFY COLUMN `YEAR` INT NULL;
-- Its first row is the year CSP02 and CSP02_SUBCON take in dates in: the year of the first load.
INSERT INTO CS_YEAR (`YEAR`) SELECT YEAR(CURDATE()) FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM CS_YEAR);
-- Import types of CSP01 and CSP01_SUBCON (the first selected on opening; CSCHSTK6 reads the type as
-- a number): '2' is CSN SUB-CONTRACT, which only a consigned coil may take, so '1' is the plain one.
INSERT IGNORE INTO CS_IMPORT_TYPE (IMPORT_TYPE, IMPORT_DESC) VALUES ('1', 'NORMAL'), ('2', 'CSN SUB-CONTRACT');
-- CSP01's indirect customers.
INSERT INTO CS_INDIRECT_CUSTOMER (CUST_CODE, CUST_NAME) SELECT '1', 'INDIRECT CUSTOMER' FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM CS_INDIRECT_CUSTOMER WHERE CUST_CODE = '1');
