-- Scalar functions that the program's SQL calls (dbo.X(...) is sent here as X(...)), the running-number
-- table CS_SEQUENCE_CONFIG, and the numbering procedures SEQ_MC_MATNO and SEQ_PPD_PACKNO.

-- Running numbers. A number is SYMBOL1 + DATE_FORMAT(date, PERIOD_FORMAT) + the counter padded to DIGITS.
-- The counter restarts at 1 when the period text of the date changes (LAST_PERIOD).
CREATE TABLE IF NOT EXISTS CS_SEQUENCE_CONFIG (
  `SEQUENCE_NAME` VARCHAR(50) NOT NULL PRIMARY KEY,
  `SYMBOL1` VARCHAR(20) NULL,
  `PERIOD_FORMAT` VARCHAR(20) NULL,
  `DIGITS` INT NULL,
  `LAST_PERIOD` VARCHAR(20) NULL,
  `LAST_SEQ` INT NULL,
  `DESCRIPTION` VARCHAR(200) NULL
);

-- DO_DONO and IDO_DONO: the program tells a delivery order from an internal one by the first letter of DO_NO.
INSERT IGNORE INTO CS_SEQUENCE_CONFIG (`SEQUENCE_NAME`, `SYMBOL1`, `PERIOD_FORMAT`, `DIGITS`, `LAST_PERIOD`, `LAST_SEQ`, `DESCRIPTION`) VALUES
  ('DO_DONO', 'D', '%y%m', 4, NULL, 0, 'Delivery order number'),
  ('IDO_DONO', 'I', '%y%m', 4, NULL, 0, 'Internal delivery order number'),
  ('MC_MATNO', '', '%y%m', 4, NULL, 0, 'Mother coil MAT_NO (commodity letter in front)'),
  ('MC_MATNO_CONSIGN', 'C', '%y%m', 4, NULL, 0, 'Mother coil MAT_NO of a consigned coil (commodity letter in front)'),
  ('PPD_PACKNO', 'P', '%y%m', 4, NULL, 0, 'Finished goods PACK_NO');

DELIMITER //

-- Part n (1 = T, 2 = W, 3 = L) of a size text "T X W X L" such as '0.5X1219X2438', as a number.
-- NULL when the size has no such part or the part is not a number (the length 'COIL' of a coil).
CREATE OR REPLACE FUNCTION UTIL_GETSIZE_PART(p_size VARCHAR(200), p_part INT) RETURNS DECIMAL(18,4) DETERMINISTIC
BEGIN
  DECLARE v VARCHAR(200);
  IF p_size IS NULL OR CHAR_LENGTH(UPPER(p_size)) - CHAR_LENGTH(REPLACE(UPPER(p_size), 'X', '')) < p_part - 1 THEN
    RETURN NULL;
  END IF;
  SET v = TRIM(SUBSTRING_INDEX(SUBSTRING_INDEX(UPPER(p_size), 'X', p_part), 'X', -1));
  IF v NOT REGEXP '^[0-9]*[.]?[0-9]+$' THEN
    RETURN NULL;
  END IF;
  RETURN CAST(v AS DECIMAL(18,4));
END //

CREATE OR REPLACE FUNCTION UTIL_GETSIZE_T(p_size VARCHAR(200)) RETURNS DECIMAL(18,4) DETERMINISTIC
  RETURN UTIL_GETSIZE_PART(p_size, 1) //

CREATE OR REPLACE FUNCTION UTIL_GETSIZE_W(p_size VARCHAR(200)) RETURNS DECIMAL(18,4) DETERMINISTIC
  RETURN UTIL_GETSIZE_PART(p_size, 2) //

CREATE OR REPLACE FUNCTION UTIL_GETSIZE_L(p_size VARCHAR(200)) RETURNS DECIMAL(18,4) DETERMINISTIC
  RETURN UTIL_GETSIZE_PART(p_size, 3) //

-- The letter(s) in front of the numbers of a series ('' for an unknown series).
CREATE OR REPLACE FUNCTION UTIL_GETSEQ_SYMBOL1(p_name VARCHAR(50)) RETURNS VARCHAR(20) READS SQL DATA
  RETURN IFNULL((SELECT SYMBOL1 FROM CS_SEQUENCE_CONFIG WHERE SEQUENCE_NAME = p_name), '') //

-- A customer's receivable amount on a date: the invoiced amount of the customer's delivery orders that are
-- not cancelled and not yet due, that is dated within the customer's credit term (CS_CUSTOMER.CREDIT, days)
-- up to that date. An invoice line (CS_INVOICE_ITEM, INV_NO = DO_NO) is priced per kg (DO_WT), per piece
-- (PRC_TYPE 'PCS', DO_QTY) or per lot ('LOT').
CREATE OR REPLACE FUNCTION GET_AR_AMT_BY_CUST(p_cust_code VARCHAR(50), p_date DATETIME) RETURNS DECIMAL(18,4) READS SQL DATA
BEGIN
  DECLARE v_days INT;
  DECLARE v_amt DECIMAL(18,4);
  SET p_date = IFNULL(p_date, NOW());
  SELECT IFNULL(CREDIT, 0) INTO v_days FROM CS_CUSTOMER WHERE CUST_CODE = p_cust_code LIMIT 1;
  SELECT SUM(CASE UPPER(IT.PRC_TYPE) WHEN 'PCS' THEN IT.PRICE * DI.DO_QTY WHEN 'LOT' THEN IT.PRICE
                                     ELSE IT.PRICE * DI.DO_WT END)
    INTO v_amt
    FROM CS_DO D
    JOIN CS_DO_ITEM DI ON DI.DO_NO = D.DO_NO AND (DI.CANCEL_FLAG IS NULL OR DI.CANCEL_FLAG <> '*')
    JOIN CS_INVOICE_ITEM IT ON IT.INV_NO = D.DO_NO AND IT.PACK_NO = DI.PACK_NO
   WHERE D.CUST_CODE = p_cust_code
     AND (D.CANCEL_FLAG IS NULL OR D.CANCEL_FLAG <> '*')
     AND D.DO_DATE <= p_date
     AND D.DO_DATE > DATE_SUB(p_date, INTERVAL IFNULL(v_days, 0) DAY);
  RETURN IFNULL(v_amt, 0);
END //

-- Next number of series p_name for date p_date (see CS_SEQUENCE_CONFIG). A series that has no row yet is
-- added with no symbol, period yymm and 4 digits. LAST_INSERT_ID(x) keeps the new counter for this session,
-- so two sessions never get the same number.
CREATE OR REPLACE PROCEDURE UTIL_NEXT_SEQ(IN p_name VARCHAR(50), IN p_date DATETIME, OUT out_seq VARCHAR(20))
BEGIN
  DECLARE v_fmt VARCHAR(20);
  DECLARE v_period VARCHAR(20);
  DECLARE v_symbol VARCHAR(20);
  DECLARE v_digits INT;
  SET p_date = IFNULL(p_date, NOW());
  INSERT IGNORE INTO CS_SEQUENCE_CONFIG (SEQUENCE_NAME, SYMBOL1, PERIOD_FORMAT, DIGITS, LAST_SEQ)
    VALUES (p_name, '', '%y%m', 4, 0);
  SELECT IFNULL(PERIOD_FORMAT, ''), IFNULL(SYMBOL1, ''), IFNULL(DIGITS, 4)
    INTO v_fmt, v_symbol, v_digits FROM CS_SEQUENCE_CONFIG WHERE SEQUENCE_NAME = p_name;
  SET v_period = DATE_FORMAT(p_date, v_fmt);
  UPDATE CS_SEQUENCE_CONFIG
     SET LAST_SEQ = LAST_INSERT_ID(IF(LAST_PERIOD <=> v_period, IFNULL(LAST_SEQ, 0) + 1, 1)),
         LAST_PERIOD = v_period
   WHERE SEQUENCE_NAME = p_name;
  SET out_seq = CONCAT(v_symbol, v_period, LPAD(LAST_INSERT_ID(), v_digits, '0'));
END //

-- Next mother coil MAT_NO: the commodity letter, then series MC_MATNO (MC_MATNO_CONSIGN for a consigned coil).
CREATE OR REPLACE PROCEDURE SEQ_MC_MATNO(IN p_commodity_code VARCHAR(10), IN p_consign_flag VARCHAR(10),
                                         IN p_date DATETIME, OUT out_seq VARCHAR(20))
BEGIN
  DECLARE v_seq VARCHAR(20);
  CALL UTIL_NEXT_SEQ(IF(p_consign_flag = '*', 'MC_MATNO_CONSIGN', 'MC_MATNO'), p_date, v_seq);
  SET out_seq = CONCAT(IFNULL(p_commodity_code, ''), v_seq);
END //

-- Next finished goods PACK_NO: series PPD_PACKNO.
CREATE OR REPLACE PROCEDURE SEQ_PPD_PACKNO(IN p_date DATETIME, OUT out_seq VARCHAR(20))
BEGIN
  CALL UTIL_NEXT_SEQ('PPD_PACKNO', p_date, out_seq);
END //

DELIMITER ;
