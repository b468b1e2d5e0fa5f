-- Stored procedures of the master-data screens RF001-RF012, RF003A, RF017, RF019-RF021.
-- Each screen calls PROC001 to save (p_ACTION 'A' adds, 'U' updates the row the screen loaded),
-- PROC002 to cancel (CANCEL_FLAG = '*', the row stays) and PROC003 to re-use a cancelled row
-- (CANCEL_FLAG cleared). Named and parameterised as the screens call them (without '@'); blank
-- boxes arrive as NULL. USER_ID / UPDATE_TIME record who saved last.

-- RF021 keeps the QR code picture in CS_TISI_LINK (the logo goes to CS_LOGO under the TISI id).
ALTER TABLE CS_TISI_LINK MODIFY `TISI_QR_CODE` LONGBLOB NULL;

-- Lists the master screens read and no screen writes (RF002 selects the first delivery type on
-- opening; RF006 selects spool '6'; RF003 plating specs, RF003A commodities, RF003A/RF017 scrap
-- alloys, RF006 part symbols). Commodity SHEET is the one the BOI databases offer (CSPO, CSPO2).
INSERT INTO CS_DELIVERY (DEL_CODE, DEL_DESC_THAI) SELECT '1', 'DELIVERY' FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM CS_DELIVERY WHERE DEL_CODE = '1');
INSERT INTO CS_PLATING_SPEC (PLATING_SPEC) SELECT 'PLATING' FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM CS_PLATING_SPEC WHERE PLATING_SPEC = 'PLATING');
INSERT IGNORE INTO CS_COMMODITY (COMMODITY_CODE, COMMODITY_NAME) VALUES ('1', 'SHEET');
INSERT INTO CS_SCRAP_ALLOY (ALLOY_ID, ALLOY) SELECT '1', 'ALLOY' FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM CS_SCRAP_ALLOY WHERE ALLOY_ID = '1');
INSERT IGNORE INTO CS_SPOOL (SPOOL_ID, SPOOL_DESC) VALUES ('6', 'SPOOL');
INSERT INTO CS_PART_SYMBOL (SYMBOL_ID, DESCRIPT) SELECT '1', 'SYMBOL' FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM CS_PART_SYMBOL WHERE SYMBOL_ID = '1');

DELIMITER //

-- RF001 machine code. The capacity parameters (thickness, width, T015..T600) are not on the screen and
-- always come as NULL; they are taken and left unused, so an update keeps what those columns hold.
CREATE OR REPLACE PROCEDURE RF001_PROC001(IN p_ACTION VARCHAR(10), IN p_mc_code VARCHAR(50),
    IN p_mc_name VARCHAR(200), IN p_install_date DATETIME, IN p_maker VARCHAR(100), IN p_kw VARCHAR(100),
    IN p_model VARCHAR(100), IN p_mc_wt DECIMAL(18,4), IN p_mfg_date DATETIME, IN p_mc_line VARCHAR(100),
    IN p_remarks VARCHAR(500), IN p_process VARCHAR(100), IN p_report_flag VARCHAR(10), IN p_USER_ID VARCHAR(50),
    IN p_thick_min VARCHAR(100), IN p_thick_max VARCHAR(100), IN p_width_min VARCHAR(100),
    IN p_width_max VARCHAR(100), IN p_cutsize_width_min VARCHAR(100), IN p_cutsize_width_max VARCHAR(100),
    IN p_cutsize_length_min VARCHAR(100), IN p_cutsize_length_max VARCHAR(100),
    IN p_uncoiler_coil_id VARCHAR(100), IN p_uncoiler_coil_od VARCHAR(100),
    IN p_recoiler_coil_id VARCHAR(100), IN p_recoiler_coil_od VARCHAR(100), IN p_wtperpack VARCHAR(100),
    IN p_htperpack VARCHAR(100), IN p_tolerance VARCHAR(100), IN p_cap_weight VARCHAR(100),
    IN p_t015 VARCHAR(100), IN p_t027 VARCHAR(100), IN p_t030 VARCHAR(100), IN p_t040 VARCHAR(100),
    IN p_t050 VARCHAR(100), IN p_t060 VARCHAR(100), IN p_t070 VARCHAR(100), IN p_t080 VARCHAR(100),
    IN p_t090 VARCHAR(100), IN p_t100 VARCHAR(100), IN p_t120 VARCHAR(100), IN p_t140 VARCHAR(100),
    IN p_t160 VARCHAR(100), IN p_t180 VARCHAR(100), IN p_t200 VARCHAR(100), IN p_t230 VARCHAR(100),
    IN p_t260 VARCHAR(100), IN p_t280 VARCHAR(100), IN p_t300 VARCHAR(100), IN p_t320 VARCHAR(100),
    IN p_t360 VARCHAR(100), IN p_t400 VARCHAR(100), IN p_t450 VARCHAR(100), IN p_t500 VARCHAR(100),
    IN p_t600 VARCHAR(100))
BEGIN
  IF p_ACTION = 'A' THEN
    INSERT INTO CS_MACHINE_CODE (MC_CODE, MC_NAME, INSTALL_DATE, MAKER, KW, MODEL, MC_WT, MFG_DATE, MC_LINE,
        REMARKS, PROCESS, REPORT_FLAG, USER_ID, UPDATE_TIME)
      VALUES (p_mc_code, p_mc_name, p_install_date, p_maker, p_kw, p_model, p_mc_wt, p_mfg_date, p_mc_line,
        p_remarks, p_process, p_report_flag, p_USER_ID, NOW());
  ELSE
    UPDATE CS_MACHINE_CODE SET MC_NAME = p_mc_name, INSTALL_DATE = p_install_date, MAKER = p_maker, KW = p_kw,
        MODEL = p_model, MC_WT = p_mc_wt, MFG_DATE = p_mfg_date, MC_LINE = p_mc_line, REMARKS = p_remarks,
        PROCESS = p_process, REPORT_FLAG = p_report_flag, USER_ID = p_USER_ID, UPDATE_TIME = NOW()
      WHERE MC_CODE = p_mc_code;
  END IF;
END //
CREATE OR REPLACE PROCEDURE RF001_PROC002(IN p_mc_code VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_MACHINE_CODE SET CANCEL_FLAG = '*', USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE MC_CODE = p_mc_code;
END //
CREATE OR REPLACE PROCEDURE RF001_PROC003(IN p_mc_code VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_MACHINE_CODE SET CANCEL_FLAG = NULL, USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE MC_CODE = p_mc_code;
END //

-- RF002 customer.
CREATE OR REPLACE PROCEDURE RF002_PROC001(IN p_ACTION VARCHAR(10), IN p_cust_code VARCHAR(50),
    IN p_cust_abv VARCHAR(100), IN p_cust_name VARCHAR(200), IN p_cust_name_tha VARCHAR(200),
    IN p_office VARCHAR(100), IN p_office_zip VARCHAR(100), IN p_office_tel VARCHAR(100),
    IN p_factory VARCHAR(100), IN p_factory_zip VARCHAR(100), IN p_factory_tel VARCHAR(100),
    IN p_boi VARCHAR(100), IN p_sticker_flag VARCHAR(10), IN p_kgs_pcs_flag VARCHAR(10),
    IN p_spc_twoline VARCHAR(100), IN p_spc_twoline2 VARCHAR(100), IN p_cpo_flag VARCHAR(10),
    IN p_product VARCHAR(100), IN p_credit DECIMAL(18,4), IN p_contact VARCHAR(100), IN p_position VARCHAR(100),
    IN p_saleman VARCHAR(100), IN p_address1 VARCHAR(500), IN p_address2 VARCHAR(500),
    IN p_delivery_type VARCHAR(50), IN p_document VARCHAR(100), IN p_credit_line DECIMAL(18,4),
    IN p_vat DECIMAL(18,4), IN p_CUST_TAX_ID VARCHAR(50), IN p_CUST_BRANCH_NO VARCHAR(50),
    IN p_CREDIT_EXPIRE_DATE DATETIME, IN p_USER_ID VARCHAR(50))
BEGIN
  IF p_ACTION = 'A' THEN
    INSERT INTO CS_CUSTOMER (CUST_CODE, USER_ID, UPDATE_TIME) VALUES (p_cust_code, p_USER_ID, NOW());
  END IF;
  UPDATE CS_CUSTOMER SET CUST_ABV = p_cust_abv, CUST_NAME = p_cust_name, CUST_NAME_THA = p_cust_name_tha,
      OFFICE = p_office, OFFICE_ZIP = p_office_zip, OFFICE_TEL = p_office_tel, FACTORY = p_factory,
      FACTORY_ZIP = p_factory_zip, FACTORY_TEL = p_factory_tel, BOI = p_boi, STICKER_FLAG = p_sticker_flag,
      KGS_PCS_FLAG = p_kgs_pcs_flag, SPC_TWOLINE = p_spc_twoline, SPC_TWOLINE2 = p_spc_twoline2,
      CPO_FLAG = p_cpo_flag, PRODUCT = p_product, CREDIT = p_credit, CONTACT = p_contact, POSITION = p_position,
      SALEMAN = p_saleman, ADDRESS1 = p_address1, ADDRESS2 = p_address2, DELIVERY_TYPE = p_delivery_type,
      DOCUMENT = p_document, CREDIT_LINE = p_credit_line, VAT = p_vat, VAT_RATE = p_vat,
      CUST_TAX_ID = p_CUST_TAX_ID, CUST_BRANCH_NO = p_CUST_BRANCH_NO, CREDIT_EXPIRE_DATE = p_CREDIT_EXPIRE_DATE,
      USER_ID = p_USER_ID, UPDATE_TIME = NOW()
    WHERE CUST_CODE = p_cust_code;
END //
CREATE OR REPLACE PROCEDURE RF002_PROC002(IN p_cust_code VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_CUSTOMER SET CANCEL_FLAG = '*', USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE CUST_CODE = p_cust_code;
END //
CREATE OR REPLACE PROCEDURE RF002_PROC003(IN p_cust_code VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_CUSTOMER SET CANCEL_FLAG = NULL, USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE CUST_CODE = p_cust_code;
END //

-- RF003 material code.
CREATE OR REPLACE PROCEDURE RF003_PROC001(IN p_ACTION VARCHAR(10), IN p_mat_code VARCHAR(50),
    IN p_mat_spec VARCHAR(200), IN p_mat_abv VARCHAR(100), IN p_mat_thick DECIMAL(18,4), IN p_remarks VARCHAR(500),
    IN p_plating_spec VARCHAR(200), IN p_tisi_logo VARCHAR(100), IN p_tisi_import_license VARCHAR(100),
    IN p_tisi_cutting_license VARCHAR(100), IN p_tisi_message VARCHAR(500), IN p_logo_id1 VARCHAR(100),
    IN p_logo_id2 VARCHAR(100), IN p_logo_id3 VARCHAR(100), IN p_USER_ID VARCHAR(50))
BEGIN
  IF p_ACTION = 'A' THEN
    INSERT INTO CS_MATERIAL (MAT_CODE, USER_ID, UPDATE_TIME) VALUES (p_mat_code, p_USER_ID, NOW());
  END IF;
  UPDATE CS_MATERIAL SET MAT_SPEC = p_mat_spec, MAT_ABV = p_mat_abv, MAT_THICK = p_mat_thick, REMARKS = p_remarks,
      PLATING_SPEC = p_plating_spec, TISI_LOGO = p_tisi_logo, TISI_IMPORT_LICENSE = p_tisi_import_license,
      TISI_CUTTING_LICENSE = p_tisi_cutting_license, TISI_MESSAGE = p_tisi_message, LOGO_ID1 = p_logo_id1,
      LOGO_ID2 = p_logo_id2, LOGO_ID3 = p_logo_id3, USER_ID = p_USER_ID, UPDATE_TIME = NOW()
    WHERE MAT_CODE = p_mat_code;
END //
CREATE OR REPLACE PROCEDURE RF003_PROC002(IN p_mat_code VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_MATERIAL SET CANCEL_FLAG = '*', USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE MAT_CODE = p_mat_code;
END //
CREATE OR REPLACE PROCEDURE RF003_PROC003(IN p_mat_code VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_MATERIAL SET CANCEL_FLAG = NULL, USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE MAT_CODE = p_mat_code;
END //

-- RF003A material spec (chromate 'C' / 'N', alloy).
CREATE OR REPLACE PROCEDURE RF003A_PROC001(IN p_ACTION VARCHAR(10), IN p_mat_spec VARCHAR(50),
    IN p_chromate_code VARCHAR(50), IN p_mill_no VARCHAR(50), IN p_commodity_code VARCHAR(50),
    IN p_hardness VARCHAR(100), IN p_alloy VARCHAR(100), IN p_temper VARCHAR(100), IN p_surface VARCHAR(100),
    IN p_standard VARCHAR(100), IN p_HS_CODE VARCHAR(50), IN p_DENSITY DECIMAL(18,4), IN p_ALLOY_ID VARCHAR(50),
    IN p_remark VARCHAR(500), IN p_ALLOY_ABV VARCHAR(100), IN p_USER_ID VARCHAR(50))
BEGIN
  IF p_ACTION = 'A' THEN
    INSERT INTO CS_MATERIAL_SPEC (MAT_SPEC, USER_ID, UPDATE_TIME) VALUES (p_mat_spec, p_USER_ID, NOW());
  END IF;
  UPDATE CS_MATERIAL_SPEC SET CHROMATE_CODE = p_chromate_code, MILL_NO = p_mill_no, COMMODITY_CODE = p_commodity_code,
      HARDNESS = p_hardness, ALLOY = p_alloy, TEMPER = p_temper, SURFACE = p_surface, STANDARD = p_standard,
      HS_CODE = p_HS_CODE, DENSITY = p_DENSITY, ALLOY_ID = p_ALLOY_ID, REMARK = p_remark, ALLOY_ABV = p_ALLOY_ABV,
      USER_ID = p_USER_ID, UPDATE_TIME = NOW()
    WHERE MAT_SPEC = p_mat_spec;
END //
CREATE OR REPLACE PROCEDURE RF003A_PROC002(IN p_mat_spec VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_MATERIAL_SPEC SET CANCEL_FLAG = '*', USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE MAT_SPEC = p_mat_spec;
END //
CREATE OR REPLACE PROCEDURE RF003A_PROC003(IN p_mat_spec VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_MATERIAL_SPEC SET CANCEL_FLAG = NULL, USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE MAT_SPEC = p_mat_spec;
END //

-- RF004 maker.
CREATE OR REPLACE PROCEDURE RF004_PROC001(IN p_ACTION VARCHAR(10), IN p_maker_code VARCHAR(50),
    IN p_maker_name VARCHAR(200), IN p_status VARCHAR(100), IN p_remarks VARCHAR(500), IN p_USER_ID VARCHAR(50))
BEGIN
  IF p_ACTION = 'A' THEN
    INSERT INTO CS_MAKER (MAKER_CODE, MAKER_NAME, STATUS, REMARKS, USER_ID, UPDATE_TIME)
      VALUES (p_maker_code, p_maker_name, p_status, p_remarks, p_USER_ID, NOW());
  ELSE
    UPDATE CS_MAKER SET MAKER_NAME = p_maker_name, STATUS = p_status, REMARKS = p_remarks, USER_ID = p_USER_ID,
        UPDATE_TIME = NOW() WHERE MAKER_CODE = p_maker_code;
  END IF;
END //
CREATE OR REPLACE PROCEDURE RF004_PROC002(IN p_maker_code VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_MAKER SET CANCEL_FLAG = '*', USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE MAKER_CODE = p_maker_code;
END //
CREATE OR REPLACE PROCEDURE RF004_PROC003(IN p_maker_code VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_MAKER SET CANCEL_FLAG = NULL, USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE MAKER_CODE = p_maker_code;
END //

-- RF005 pack type with its picture.
CREATE OR REPLACE PROCEDURE RF005_PROC001(IN p_ACTION VARCHAR(10), IN p_pack_type VARCHAR(50),
    IN p_detail VARCHAR(500), IN p_picture LONGBLOB, IN p_remarks VARCHAR(500), IN p_USER_ID VARCHAR(50))
BEGIN
  IF p_ACTION = 'A' THEN
    INSERT INTO CS_PACK_TYPE (PACK_TYPE, DETAIL, PICTURE, REMARKS, USER_ID, UPDATE_TIME)
      VALUES (p_pack_type, p_detail, p_picture, p_remarks, p_USER_ID, NOW());
  ELSE
    UPDATE CS_PACK_TYPE SET DETAIL = p_detail, PICTURE = p_picture, REMARKS = p_remarks, USER_ID = p_USER_ID,
        UPDATE_TIME = NOW() WHERE PACK_TYPE = p_pack_type;
  END IF;
END //
CREATE OR REPLACE PROCEDURE RF005_PROC002(IN p_pack_type VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_PACK_TYPE SET CANCEL_FLAG = '*', USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE PACK_TYPE = p_pack_type;
END //
CREATE OR REPLACE PROCEDURE RF005_PROC003(IN p_pack_type VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_PACK_TYPE SET CANCEL_FLAG = NULL, USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE PACK_TYPE = p_pack_type;
END //

-- RF006 part code. p_sd_by is 'LORROZA', 'CUSTOMER' or ''; p_sd_no is the customer's SD number;
-- p_CHAR_SYMn go to CHARACTER_SYMBOLn. An add records who registered the part.
CREATE OR REPLACE PROCEDURE RF006_PROC001(IN p_ACTION VARCHAR(10), IN p_part_code VARCHAR(50),
    IN p_mat_code VARCHAR(500),
    IN p_VALDERIA_SPEC VARCHAR(500),
    IN p_VALDERIA_MAT_NAME VARCHAR(500),
    IN p_last_size VARCHAR(500),
    IN p_last_process VARCHAR(500),
    IN p_last_factor VARCHAR(500),
    IN p_last_od VARCHAR(500),
    IN p_last_id VARCHAR(500),
    IN p_limit VARCHAR(500),
    IN p_skid_size VARCHAR(500),
    IN p_pack_type VARCHAR(500),
    IN p_quality_1 VARCHAR(500),
    IN p_quality_2 VARCHAR(500),
    IN p_sd_by VARCHAR(500),
    IN p_sd_no VARCHAR(500),
    IN p_part_no VARCHAR(500),
    IN p_part_name VARCHAR(500),
    IN p_limit_camber VARCHAR(500),
    IN p_limit_mend VARCHAR(500),
    IN p_limit_wave VARCHAR(500),
    IN p_limit_murr VARCHAR(500),
    IN p_limit_other VARCHAR(500),
    IN p_limit_cross VARCHAR(500),
    IN p_limit_width VARCHAR(500),
    IN p_limit_hight VARCHAR(500),
    IN p_limit_thick VARCHAR(500),
    IN p_spool VARCHAR(500),
    IN p_CAMBER VARCHAR(500),
    IN p_BURR VARCHAR(500),
    IN p_commodity VARCHAR(500),
    IN p_sample VARCHAR(500),
    IN p_max_od VARCHAR(500),
    IN p_min_od VARCHAR(500),
    IN p_max_id VARCHAR(500),
    IN p_min_id VARCHAR(500),
    IN p_upper_lower VARCHAR(500),
    IN p_slit_ul VARCHAR(500),
    IN p_max_wt VARCHAR(500),
    IN p_min_wt VARCHAR(500),
    IN p_max_no_pallete VARCHAR(500),
    IN p_process1 VARCHAR(500),
    IN p_size1 VARCHAR(500),
    IN p_factor1 VARCHAR(500),
    IN p_divide1 VARCHAR(500),
    IN p_time1 VARCHAR(500),
    IN p_od1 VARCHAR(500),
    IN p_id1 VARCHAR(500),
    IN p_process2 VARCHAR(500),
    IN p_size2 VARCHAR(500),
    IN p_factor2 VARCHAR(500),
    IN p_divide2 VARCHAR(500),
    IN p_time2 VARCHAR(500),
    IN p_od2 VARCHAR(500),
    IN p_id2 VARCHAR(500),
    IN p_process3 VARCHAR(500),
    IN p_size3 VARCHAR(500),
    IN p_factor3 VARCHAR(500),
    IN p_divide3 VARCHAR(500),
    IN p_time3 VARCHAR(500),
    IN p_od3 VARCHAR(500),
    IN p_id3 VARCHAR(500),
    IN p_process4 VARCHAR(500),
    IN p_size4 VARCHAR(500),
    IN p_factor4 VARCHAR(500),
    IN p_divide4 VARCHAR(500),
    IN p_time4 VARCHAR(500),
    IN p_od4 VARCHAR(500),
    IN p_id4 VARCHAR(500),
    IN p_process5 VARCHAR(500),
    IN p_size5 VARCHAR(500),
    IN p_factor5 VARCHAR(500),
    IN p_divide5 VARCHAR(500),
    IN p_time5 VARCHAR(500),
    IN p_od5 VARCHAR(500),
    IN p_id5 VARCHAR(500),
    IN p_CHAR_SYM1 VARCHAR(500),
    IN p_CHAR_SYM2 VARCHAR(500),
    IN p_CHAR_SYM3 VARCHAR(500),
    IN p_CHAR_SYM4 VARCHAR(500),
    IN p_CHAR_SYM5 VARCHAR(500),
    IN p_CHAR_SYM6 VARCHAR(500),
    IN p_CHAR_SYM7 VARCHAR(500),
    IN p_CHAR_SYM8 VARCHAR(500),
    IN p_CHAR_SYM9 VARCHAR(500),
    IN p_CHAR_SYM10 VARCHAR(500),
    IN p_limit_thick_plus VARCHAR(500),
    IN p_limit_thick_minus VARCHAR(500),
    IN p_limit_thick_min VARCHAR(500),
    IN p_limit_thick_max VARCHAR(500),
    IN p_limit_width_plus VARCHAR(500),
    IN p_limit_width_minus VARCHAR(500),
    IN p_limit_width_min VARCHAR(500),
    IN p_limit_width_max VARCHAR(500),
    IN p_limit_length_plus VARCHAR(500),
    IN p_limit_length_minus VARCHAR(500),
    IN p_limit_length_min VARCHAR(500),
    IN p_limit_length_max VARCHAR(500),
    IN p_limit_cross_plus VARCHAR(500),
    IN p_limit_cross_minus VARCHAR(500),
    IN p_limit_cross_min VARCHAR(500),
    IN p_limit_cross_max VARCHAR(500),
    IN p_limit_burr_max VARCHAR(500),
    IN p_limit_camber_max VARCHAR(500),
    IN p_limit_wave_max VARCHAR(500),
    IN p_limit_flatness_max VARCHAR(500),
    IN p_USER_ID VARCHAR(50))
BEGIN
  IF p_ACTION = 'A' THEN
    INSERT INTO CS_PART_CODE (PART_CODE, REGISTER_USER_ID, REGISTER_DATE) VALUES (p_part_code, p_USER_ID, NOW());
  END IF;
  UPDATE CS_PART_CODE SET
    `MAT_CODE` = p_mat_code,
    `VALDERIA_SPEC` = p_VALDERIA_SPEC,
    `VALDERIA_MAT_NAME` = p_VALDERIA_MAT_NAME,
    `LAST_SIZE` = p_last_size,
    `LAST_PROCESS` = p_last_process,
    `LAST_FACTOR` = p_last_factor,
    `LAST_OD` = p_last_od,
    `LAST_ID` = p_last_id,
    `LIMIT` = p_limit,
    `SKID_SIZE` = p_skid_size,
    `PACK_TYPE` = p_pack_type,
    `QUALITY_1` = p_quality_1,
    `QUALITY_2` = p_quality_2,
    `SD_BY` = p_sd_by,
    `SD_CUSTOMER_NO` = p_sd_no,
    `PART_NO` = p_part_no,
    `PART_NAME` = p_part_name,
    `LIMIT_CAMBER` = p_limit_camber,
    `LIMIT_MEND` = p_limit_mend,
    `LIMIT_WAVE` = p_limit_wave,
    `LIMIT_MURR` = p_limit_murr,
    `LIMIT_OTHER` = p_limit_other,
    `LIMIT_CROSS` = p_limit_cross,
    `LIMIT_WIDTH` = p_limit_width,
    `LIMIT_HIGHT` = p_limit_hight,
    `LIMIT_THICK` = p_limit_thick,
    `SPOOL` = p_spool,
    `CAMBER` = p_CAMBER,
    `BURR` = p_BURR,
    `COMMODITY` = p_commodity,
    `SAMPLE` = p_sample,
    `MAX_OD` = p_max_od,
    `MIN_OD` = p_min_od,
    `MAX_ID` = p_max_id,
    `MIN_ID` = p_min_id,
    `UPPER_LOWER` = p_upper_lower,
    `SLIT_UL` = p_slit_ul,
    `MAX_WT` = p_max_wt,
    `MIN_WT` = p_min_wt,
    `MAX_NO_PALLETE` = p_max_no_pallete,
    `PROCESS1` = p_process1,
    `SIZE1` = p_size1,
    `FACTOR1` = p_factor1,
    `DIVIDE1` = p_divide1,
    `TIME1` = p_time1,
    `OD1` = p_od1,
    `ID1` = p_id1,
    `PROCESS2` = p_process2,
    `SIZE2` = p_size2,
    `FACTOR2` = p_factor2,
    `DIVIDE2` = p_divide2,
    `TIME2` = p_time2,
    `OD2` = p_od2,
    `ID2` = p_id2,
    `PROCESS3` = p_process3,
    `SIZE3` = p_size3,
    `FACTOR3` = p_factor3,
    `DIVIDE3` = p_divide3,
    `TIME3` = p_time3,
    `OD3` = p_od3,
    `ID3` = p_id3,
    `PROCESS4` = p_process4,
    `SIZE4` = p_size4,
    `FACTOR4` = p_factor4,
    `DIVIDE4` = p_divide4,
    `TIME4` = p_time4,
    `OD4` = p_od4,
    `ID4` = p_id4,
    `PROCESS5` = p_process5,
    `SIZE5` = p_size5,
    `FACTOR5` = p_factor5,
    `DIVIDE5` = p_divide5,
    `TIME5` = p_time5,
    `OD5` = p_od5,
    `ID5` = p_id5,
    `CHARACTER_SYMBOL1` = p_CHAR_SYM1,
    `CHARACTER_SYMBOL2` = p_CHAR_SYM2,
    `CHARACTER_SYMBOL3` = p_CHAR_SYM3,
    `CHARACTER_SYMBOL4` = p_CHAR_SYM4,
    `CHARACTER_SYMBOL5` = p_CHAR_SYM5,
    `CHARACTER_SYMBOL6` = p_CHAR_SYM6,
    `CHARACTER_SYMBOL7` = p_CHAR_SYM7,
    `CHARACTER_SYMBOL8` = p_CHAR_SYM8,
    `CHARACTER_SYMBOL9` = p_CHAR_SYM9,
    `CHARACTER_SYMBOL10` = p_CHAR_SYM10,
    `LIMIT_THICK_PLUS` = p_limit_thick_plus,
    `LIMIT_THICK_MINUS` = p_limit_thick_minus,
    `LIMIT_THICK_MIN` = p_limit_thick_min,
    `LIMIT_THICK_MAX` = p_limit_thick_max,
    `LIMIT_WIDTH_PLUS` = p_limit_width_plus,
    `LIMIT_WIDTH_MINUS` = p_limit_width_minus,
    `LIMIT_WIDTH_MIN` = p_limit_width_min,
    `LIMIT_WIDTH_MAX` = p_limit_width_max,
    `LIMIT_LENGTH_PLUS` = p_limit_length_plus,
    `LIMIT_LENGTH_MINUS` = p_limit_length_minus,
    `LIMIT_LENGTH_MIN` = p_limit_length_min,
    `LIMIT_LENGTH_MAX` = p_limit_length_max,
    `LIMIT_CROSS_PLUS` = p_limit_cross_plus,
    `LIMIT_CROSS_MINUS` = p_limit_cross_minus,
    `LIMIT_CROSS_MIN` = p_limit_cross_min,
    `LIMIT_CROSS_MAX` = p_limit_cross_max,
    `LIMIT_BURR_MAX` = p_limit_burr_max,
    `LIMIT_CAMBER_MAX` = p_limit_camber_max,
    `LIMIT_WAVE_MAX` = p_limit_wave_max,
    `LIMIT_FLATNESS_MAX` = p_limit_flatness_max,
    SD_NO = p_sd_no, USER_ID = p_USER_ID, UPDATE_TIME = NOW()
  WHERE PART_CODE = p_part_code;
END //
CREATE OR REPLACE PROCEDURE RF006_PROC002(IN p_part_code VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_PART_CODE SET CANCEL_FLAG = '*', USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE PART_CODE = p_part_code;
END //
CREATE OR REPLACE PROCEDURE RF006_PROC003(IN p_part_code VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_PART_CODE SET CANCEL_FLAG = NULL, USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE PART_CODE = p_part_code;
END //

-- RF007 process.
CREATE OR REPLACE PROCEDURE RF007_PROC001(IN p_ACTION VARCHAR(10), IN p_process VARCHAR(50),
    IN p_process_name VARCHAR(200), IN p_USER_ID VARCHAR(50))
BEGIN
  IF p_ACTION = 'A' THEN
    INSERT INTO CS_PROCESS (PROCESS, PROCESS_NAME, USER_ID, UPDATE_TIME) VALUES (p_process, p_process_name, p_USER_ID, NOW());
  ELSE
    UPDATE CS_PROCESS SET PROCESS_NAME = p_process_name, USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE PROCESS = p_process;
  END IF;
END //
CREATE OR REPLACE PROCEDURE RF007_PROC002(IN p_process VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_PROCESS SET CANCEL_FLAG = '*', USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE PROCESS = p_process;
END //
CREATE OR REPLACE PROCEDURE RF007_PROC003(IN p_process VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_PROCESS SET CANCEL_FLAG = NULL, USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE PROCESS = p_process;
END //

-- RF008 supplier (p_domestic 'D' domestic / 'I' import).
CREATE OR REPLACE PROCEDURE RF008_PROC001(IN p_ACTION VARCHAR(10), IN p_sup_code VARCHAR(50),
    IN p_name_eng VARCHAR(200), IN p_name_tha VARCHAR(200), IN p_tel_no VARCHAR(50), IN p_address1 VARCHAR(500),
    IN p_address2 VARCHAR(500), IN p_credit DECIMAL(18,4), IN p_credit_line DECIMAL(18,4), IN p_VAT DECIMAL(18,4),
    IN p_remark VARCHAR(500), IN p_contact VARCHAR(100), IN p_domestic VARCHAR(100), IN p_BEGIN_DATE DATETIME,
    IN p_USER_ID VARCHAR(50))
BEGIN
  IF p_ACTION = 'A' THEN
    INSERT INTO CS_SUPPLY (SUP_CODE, USER_ID, UPDATE_TIME) VALUES (p_sup_code, p_USER_ID, NOW());
  END IF;
  UPDATE CS_SUPPLY SET NAME_ENG = p_name_eng, NAME_THA = p_name_tha, TEL_NO = p_tel_no, ADDRESS1 = p_address1,
      ADDRESS2 = p_address2, CREDIT = p_credit, CREDIT_LINE = p_credit_line, VAT = p_VAT, REMARK = p_remark,
      CONTACT = p_contact, DOMESTIC = p_domestic, BEGIN_DATE = p_BEGIN_DATE, USER_ID = p_USER_ID, UPDATE_TIME = NOW()
    WHERE SUP_CODE = p_sup_code;
END //
CREATE OR REPLACE PROCEDURE RF008_PROC002(IN p_sup_code VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_SUPPLY SET CANCEL_FLAG = '*', USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE SUP_CODE = p_sup_code;
END //
CREATE OR REPLACE PROCEDURE RF008_PROC003(IN p_sup_code VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_SUPPLY SET CANCEL_FLAG = NULL, USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE SUP_CODE = p_sup_code;
END //

-- RF009 warehouse.
CREATE OR REPLACE PROCEDURE RF009_PROC001(IN p_ACTION VARCHAR(10), IN p_wh_code VARCHAR(50),
    IN p_wh_name VARCHAR(200), IN p_USER_ID VARCHAR(50))
BEGIN
  IF p_ACTION = 'A' THEN
    INSERT INTO CS_WAREHOUSE_CODE (WH_CODE, WH_NAME, USER_ID, UPDATE_TIME) VALUES (p_wh_code, p_wh_name, p_USER_ID, NOW());
  ELSE
    UPDATE CS_WAREHOUSE_CODE SET WH_NAME = p_wh_name, USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE WH_CODE = p_wh_code;
  END IF;
END //
CREATE OR REPLACE PROCEDURE RF009_PROC002(IN p_wh_code VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_WAREHOUSE_CODE SET CANCEL_FLAG = '*', CANCEL_DATE = NOW(), USER_ID = p_USER_ID, UPDATE_TIME = NOW()
    WHERE WH_CODE = p_wh_code;
END //
CREATE OR REPLACE PROCEDURE RF009_PROC003(IN p_wh_code VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_WAREHOUSE_CODE SET CANCEL_FLAG = NULL, CANCEL_DATE = NULL, USER_ID = p_USER_ID, UPDATE_TIME = NOW()
    WHERE WH_CODE = p_wh_code;
END //

-- RF010 delivery place of a customer.
CREATE OR REPLACE PROCEDURE RF010_PROC001(IN p_ACTION VARCHAR(10), IN p_deli_place_code VARCHAR(50),
    IN p_deli_place_name VARCHAR(200), IN p_cust_code VARCHAR(50), IN p_address1 VARCHAR(500),
    IN p_address2 VARCHAR(500), IN p_remarks VARCHAR(500), IN p_USER_ID VARCHAR(50))
BEGIN
  IF p_ACTION = 'A' THEN
    INSERT INTO CS_DELIVERY_PLACE (DELI_PLACE_CODE, USER_ID, UPDATE_TIME) VALUES (p_deli_place_code, p_USER_ID, NOW());
  END IF;
  UPDATE CS_DELIVERY_PLACE SET DELI_PLACE_NAME = p_deli_place_name, CUST_CODE = p_cust_code, ADDRESS1 = p_address1,
      ADDRESS2 = p_address2, REMARKS = p_remarks, REMARK = p_remarks, USER_ID = p_USER_ID, UPDATE_TIME = NOW()
    WHERE DELI_PLACE_CODE = p_deli_place_code;
END //
CREATE OR REPLACE PROCEDURE RF010_PROC002(IN p_deli_place_code VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_DELIVERY_PLACE SET CANCEL_FLAG = '*', USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE DELI_PLACE_CODE = p_deli_place_code;
END //
CREATE OR REPLACE PROCEDURE RF010_PROC003(IN p_deli_place_code VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_DELIVERY_PLACE SET CANCEL_FLAG = NULL, USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE DELI_PLACE_CODE = p_deli_place_code;
END //

-- RF011 reference size of a material: the size text 'T x W x L' and its three numbers.
CREATE OR REPLACE PROCEDURE RF011_PROC001(IN p_ACTION VARCHAR(10), IN p_MAT_CODE VARCHAR(50), IN p_SIZE VARCHAR(200),
    IN p_SIZE_T DECIMAL(18,4), IN p_SIZE_W DECIMAL(18,4), IN p_SIZE_L VARCHAR(50), IN p_ITEM INT,
    IN p_UNIT_TYPE VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  IF p_ACTION = 'A' THEN
    INSERT INTO CS_MAT_REF_SIZE (MAT_CODE, SIZE, USER_ID, UPDATE_TIME) VALUES (p_MAT_CODE, p_SIZE, p_USER_ID, NOW());
  END IF;
  UPDATE CS_MAT_REF_SIZE SET T = p_SIZE_T, W = p_SIZE_W, L = p_SIZE_L, SIZE_T = p_SIZE_T, SIZE_W = p_SIZE_W,
      SIZE_L = IF(p_SIZE_L REGEXP '^[0-9]+(\\.[0-9]+)?$', p_SIZE_L, NULL), ITEM = p_ITEM, UNIT_TYPE = p_UNIT_TYPE,
      USER_ID = p_USER_ID, UPDATE_TIME = NOW()
    WHERE MAT_CODE = p_MAT_CODE AND SIZE = p_SIZE;
END //
CREATE OR REPLACE PROCEDURE RF011_PROC002(IN p_MAT_CODE VARCHAR(50), IN p_SIZE VARCHAR(200), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_MAT_REF_SIZE SET CANCEL_FLAG = '*', CANCEL_DATE = NOW(), USER_ID = p_USER_ID, UPDATE_TIME = NOW()
    WHERE MAT_CODE = p_MAT_CODE AND SIZE = p_SIZE;
END //
CREATE OR REPLACE PROCEDURE RF011_PROC003(IN p_MAT_CODE VARCHAR(50), IN p_SIZE VARCHAR(200), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_MAT_REF_SIZE SET CANCEL_FLAG = NULL, CANCEL_DATE = NULL, USER_ID = p_USER_ID, UPDATE_TIME = NOW()
    WHERE MAT_CODE = p_MAT_CODE AND SIZE = p_SIZE;
END //

-- RF012 stock area.
CREATE OR REPLACE PROCEDURE RF012_PROC001(IN p_ACTION VARCHAR(10), IN p_ST_AREA VARCHAR(50),
    IN p_AREA_NAME VARCHAR(200), IN p_USER_ID VARCHAR(50))
BEGIN
  IF p_ACTION = 'A' THEN
    INSERT INTO CS_STOCK_AREA (ST_AREA, AREA_NAME, USER_ID, UPDATE_TIME) VALUES (p_ST_AREA, p_AREA_NAME, p_USER_ID, NOW());
  ELSE
    UPDATE CS_STOCK_AREA SET AREA_NAME = p_AREA_NAME, USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE ST_AREA = p_ST_AREA;
  END IF;
END //
CREATE OR REPLACE PROCEDURE RF012_PROC002(IN p_ST_AREA VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_STOCK_AREA SET CANCEL_FLAG = '*', CANCEL_DATE = NOW(), USER_ID = p_USER_ID, UPDATE_TIME = NOW()
    WHERE ST_AREA = p_ST_AREA;
END //
CREATE OR REPLACE PROCEDURE RF012_PROC003(IN p_ST_AREA VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_STOCK_AREA SET CANCEL_FLAG = NULL, CANCEL_DATE = NULL, USER_ID = p_USER_ID, UPDATE_TIME = NOW()
    WHERE ST_AREA = p_ST_AREA;
END //

-- RF017 scrap price of one alloy for a month: replaces that month's price of the alloy.
CREATE OR REPLACE PROCEDURE RF017_PROC001(IN p_YEAR INT, IN p_MONTH INT, IN p_USER_ID VARCHAR(50),
    IN p_ALLOY_ID VARCHAR(50), IN p_UNIT_PRICE VARCHAR(255))
BEGIN
  DELETE FROM CS_SCRAP_PRICE WHERE `YEAR` = p_YEAR AND `MONTH` = p_MONTH AND ALLOY_ID = p_ALLOY_ID;
  INSERT INTO CS_SCRAP_PRICE (ALLOY_ID, `YEAR`, `MONTH`, UNIT_PRICE, USER_ID, UPDATE_TIME)
    VALUES (p_ALLOY_ID, p_YEAR, p_MONTH, NULLIF(TRIM(p_UNIT_PRICE), ''), p_USER_ID, NOW());
END //

-- RF019 quality point with its picture.
CREATE OR REPLACE PROCEDURE RF019_PROC001(IN p_ACTION VARCHAR(10), IN p_Q_POINT VARCHAR(100), IN p_picture LONGBLOB,
    IN p_remarks VARCHAR(500), IN p_USER_ID VARCHAR(50))
BEGIN
  IF p_ACTION = 'A' THEN
    INSERT INTO CS_Q_POINT (Q_POINT, USER_ID, UPDATE_TIME) VALUES (p_Q_POINT, p_USER_ID, NOW());
  END IF;
  UPDATE CS_Q_POINT SET PICTURE = p_picture, REMARKS = p_remarks, USER_ID = p_USER_ID, UPDATE_TIME = NOW()
    WHERE Q_POINT = p_Q_POINT;
END //
CREATE OR REPLACE PROCEDURE RF019_PROC002(IN p_Q_POINT VARCHAR(100), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_Q_POINT SET CANCEL_FLAG = '*', USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE Q_POINT = p_Q_POINT;
END //
CREATE OR REPLACE PROCEDURE RF019_PROC003(IN p_Q_POINT VARCHAR(100), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_Q_POINT SET CANCEL_FLAG = NULL, USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE Q_POINT = p_Q_POINT;
END //

-- RF020 limit sample with its picture.
CREATE OR REPLACE PROCEDURE RF020_PROC001(IN p_ACTION VARCHAR(10), IN p_LIMIT_SAMPLE VARCHAR(100), IN p_picture LONGBLOB,
    IN p_remarks VARCHAR(500), IN p_USER_ID VARCHAR(50))
BEGIN
  IF p_ACTION = 'A' THEN
    INSERT INTO CS_LIMIT_SAMPLE (LIMIT_SAMPLE, USER_ID, UPDATE_TIME) VALUES (p_LIMIT_SAMPLE, p_USER_ID, NOW());
  END IF;
  UPDATE CS_LIMIT_SAMPLE SET PICTURE = p_picture, REMARKS = p_remarks, USER_ID = p_USER_ID, UPDATE_TIME = NOW()
    WHERE LIMIT_SAMPLE = p_LIMIT_SAMPLE;
END //
CREATE OR REPLACE PROCEDURE RF020_PROC002(IN p_LIMIT_SAMPLE VARCHAR(100), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_LIMIT_SAMPLE SET CANCEL_FLAG = '*', USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE LIMIT_SAMPLE = p_LIMIT_SAMPLE;
END //
CREATE OR REPLACE PROCEDURE RF020_PROC003(IN p_LIMIT_SAMPLE VARCHAR(100), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_LIMIT_SAMPLE SET CANCEL_FLAG = NULL, USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE LIMIT_SAMPLE = p_LIMIT_SAMPLE;
END //

-- RF021 TISI link: link, QR code and message in CS_TISI_LINK, the logo in CS_LOGO under the TISI id
-- (RF021 and RF003 read it from there). CS_TISI_LINK has no cancel mark (RF021 shows none and RF003
-- joins it with CS_MATERIAL, whose CANCEL_FLAG it reads unqualified), so DELETE removes the id and
-- its logo; RE-USE has nothing to restore and only records the user.
CREATE OR REPLACE PROCEDURE RF021_PROC001(IN p_ACTION VARCHAR(10), IN p_TISI_ID VARCHAR(50), IN p_TISI_LINK VARCHAR(100),
    IN p_TISI_QR_CODE LONGBLOB, IN p_TISI_LOGO LONGBLOB, IN p_TISI_MESSAGE VARCHAR(500),
    IN p_IMPORT_LICENSE_FLAG VARCHAR(10), IN p_CUTTING_LICENSE_FLAG VARCHAR(10), IN p_USER_ID VARCHAR(50))
BEGIN
  IF p_ACTION = 'A' THEN
    INSERT INTO CS_TISI_LINK (TISI_ID, USER_ID, UPDATE_TIME) VALUES (p_TISI_ID, p_USER_ID, NOW());
  END IF;
  UPDATE CS_TISI_LINK SET TISI_LINK = p_TISI_LINK, TISI_QR_CODE = p_TISI_QR_CODE, TISI_MESSAGE = p_TISI_MESSAGE,
      IMPORT_LICENSE_FLAG = p_IMPORT_LICENSE_FLAG, CUTTING_LICENSE_FLAG = p_CUTTING_LICENSE_FLAG,
      USER_ID = p_USER_ID, UPDATE_TIME = NOW()
    WHERE TISI_ID = p_TISI_ID;
  INSERT INTO CS_LOGO (LOGO_ID, LOGO_IMG) VALUES (p_TISI_ID, p_TISI_LOGO) ON DUPLICATE KEY UPDATE LOGO_IMG = p_TISI_LOGO;
END //
CREATE OR REPLACE PROCEDURE RF021_PROC002(IN p_TISI_ID VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  DELETE FROM CS_TISI_LINK WHERE TISI_ID = p_TISI_ID;
  DELETE FROM CS_LOGO WHERE LOGO_ID = p_TISI_ID;
END //
CREATE OR REPLACE PROCEDURE RF021_PROC003(IN p_TISI_ID VARCHAR(50), IN p_USER_ID VARCHAR(50))
BEGIN
  UPDATE CS_TISI_LINK SET USER_ID = p_USER_ID, UPDATE_TIME = NOW() WHERE TISI_ID = p_TISI_ID;
END //

-- EX010 productivity data: the packs made between the two dates (both days whole), by cutting
-- machine, with the spec of their material and the maker of the coil they were cut from.
CREATE OR REPLACE PROCEDURE EX010_SELECT(IN BDATE DATETIME, IN EDATE DATETIME)
BEGIN
  SELECT F.IN_MC CUT_MACHINE, F.IN_DATE PROCESS_DATE, F.PACK_NO PALLETE_NO, F.ORDER_SHEET_NO, F.JOB_NO, F.MAT_CODE,
      M.MAT_SPEC, F.SIZE, F.T, F.W, F.L, C.MAKER_CODE, F.CONTRACT_NO, F.IN_QTY PROCESS_QTY, F.IN_WT PROCESS_WT, F.USER_ID
    FROM CS_FINISH_GOODS F
      LEFT JOIN CS_MATERIAL M ON M.MAT_CODE = F.MAT_CODE
      LEFT JOIN CS_MOTHER_COIL C ON C.MAT_NO = F.MAT_NO
    WHERE F.IN_DATE >= DATE(BDATE) AND F.IN_DATE < DATE(EDATE) + INTERVAL 1 DAY AND F.CANCEL_FLAG IS NULL
    ORDER BY F.IN_MC, F.IN_DATE, F.PACK_NO;
END //

DELIMITER ;
