-- Dialysis adequacy evaluation (frmOptEvalHemoDialysis and its screens).
-- The controller makes cs2002.hemodialysislist/hemodialysisbase from their templates (modCommon.TableCreate);
-- the monthly tables follow the same convention: cstemplate.ch/la for cs2002.chYYYYMM/laYYYYMM and
-- cstemplate.jinryo_jr/jy/js for the per-business visit database (WSREC.JinryoDir & "01" = jinryo01).
-- hemodialysislist has 334 columns: MyISAM, whose row limit they fit.
-- Seeds: business 01, year 2026: two dialysis-room doctors (91, 92), two nurses, three dialysis patients
-- (two outpatients, one inpatient) with visits, diagnoses and lab results.
CREATE TABLE IF NOT EXISTS cstemplate.hemodialysislist (
  hdl_auto bigint NOT NULL AUTO_INCREMENT, hdl_saup varchar(10) NOT NULL DEFAULT '', hdl_year varchar(10) NOT NULL DEFAULT '', hdl_weibgu varchar(10) NOT NULL DEFAULT '',
  hdl_chart varchar(20) NOT NULL DEFAULT '', hdl_jinchal varchar(10) NOT NULL DEFAULT '', hdl_docname text NOT NULL DEFAULT '', hdl_docmeonheo varchar(10) NOT NULL DEFAULT '',
  hdl_suname varchar(10) NOT NULL DEFAULT '', hdl_sex varchar(10) NOT NULL DEFAULT '', hdl_birthday varchar(10) NOT NULL DEFAULT '', hdl_ibymd varchar(10) NOT NULL DEFAULT '',
  hdl_skcode text NOT NULL DEFAULT '', hdl_skname text NOT NULL DEFAULT '', hdl_hosgubun varchar(10) NOT NULL DEFAULT '', hdl_status varchar(10) NOT NULL DEFAULT '',
  hdl_1_gubun varchar(20) NOT NULL DEFAULT '', hdl_1_count int NOT NULL DEFAULT 0, hdl_2_gubun varchar(20) NOT NULL DEFAULT '', hdl_2_count int NOT NULL DEFAULT 0,
  hdl_3_gubun varchar(20) NOT NULL DEFAULT '', hdl_3_count int NOT NULL DEFAULT 0, hdl_4_gubun varchar(20) NOT NULL DEFAULT '', hdl_4_count int NOT NULL DEFAULT 0,
  hdl_5_gubun varchar(20) NOT NULL DEFAULT '', hdl_5_count int NOT NULL DEFAULT 0, hdl_6_gubun varchar(20) NOT NULL DEFAULT '', hdl_6_count int NOT NULL DEFAULT 0,
  hdl_first1 varchar(10) NOT NULL DEFAULT '', hdl_firstymd1 varchar(10) NOT NULL DEFAULT '', hdl_first2 varchar(10) NOT NULL DEFAULT '', hdl_firstymd2 varchar(10) NOT NULL DEFAULT '',
  hdl_cause text NOT NULL DEFAULT '', hdl_heart varchar(10) NOT NULL DEFAULT '', hdl_he_skcode varchar(15) NOT NULL DEFAULT '', hdl_he_skname text NOT NULL DEFAULT '',
  hdl_he_gubun1 varchar(20) NOT NULL DEFAULT '', hdl_he_gubun2 varchar(20) NOT NULL DEFAULT '', hdl_he_gubun3 varchar(20) NOT NULL DEFAULT '', hdl_he_gubun4 varchar(20) NOT NULL DEFAULT '',
  hdl_brain varchar(10) NOT NULL DEFAULT '', hdl_br_skcode varchar(15) NOT NULL DEFAULT '', hdl_br_skname text NOT NULL DEFAULT '', hdl_br_gubun varchar(20) NOT NULL DEFAULT '',
  hdl_liver varchar(10) NOT NULL DEFAULT '', hdl_li_skcode varchar(15) NOT NULL DEFAULT '', hdl_li_skname text NOT NULL DEFAULT '', hdl_li_gubun varchar(20) NOT NULL DEFAULT '',
  hdl_stomach varchar(10) NOT NULL DEFAULT '', hdl_st_skcode varchar(15) NOT NULL DEFAULT '', hdl_st_skname text NOT NULL DEFAULT '', hdl_st_gubun varchar(20) NOT NULL DEFAULT '',
  hdl_lungs varchar(10) NOT NULL DEFAULT '', hdl_lu_skcode varchar(15) NOT NULL DEFAULT '', hdl_lu_skname text NOT NULL DEFAULT '', hdl_lu_gubun varchar(20) NOT NULL DEFAULT '',
  hdl_tumor varchar(10) NOT NULL DEFAULT '', hdl_tu_skcode varchar(15) NOT NULL DEFAULT '', hdl_tu_skname text NOT NULL DEFAULT '', hdl_tu_gubun varchar(20) NOT NULL DEFAULT '',
  hdl_diabetic varchar(10) NOT NULL DEFAULT '', hdl_di_skcode varchar(15) NOT NULL DEFAULT '', hdl_di_skname text NOT NULL DEFAULT '', hdl_di_gubun varchar(20) NOT NULL DEFAULT '',
  hdl_disability varchar(20) NOT NULL DEFAULT '', hdl_distype varchar(100) NOT NULL DEFAULT '', hdl_height double NOT NULL DEFAULT 0, hdl_1_wg_check varchar(10) NOT NULL DEFAULT '',
  hdl_1_before_weight double NOT NULL DEFAULT 0, hdl_1_after_weight double NOT NULL DEFAULT 0, hdl_2_wg_check varchar(10) NOT NULL DEFAULT '', hdl_2_before_weight double NOT NULL DEFAULT 0,
  hdl_2_after_weight double NOT NULL DEFAULT 0, hdl_3_wg_check varchar(10) NOT NULL DEFAULT '', hdl_3_before_weight double NOT NULL DEFAULT 0, hdl_3_after_weight double NOT NULL DEFAULT 0,
  hdl_4_wg_check varchar(10) NOT NULL DEFAULT '', hdl_4_before_weight double NOT NULL DEFAULT 0, hdl_4_after_weight double NOT NULL DEFAULT 0, hdl_5_wg_check varchar(10) NOT NULL DEFAULT '',
  hdl_5_before_weight double NOT NULL DEFAULT 0, hdl_5_after_weight double NOT NULL DEFAULT 0, hdl_6_wg_check varchar(10) NOT NULL DEFAULT '', hdl_6_before_weight double NOT NULL DEFAULT 0,
  hdl_6_after_weight double NOT NULL DEFAULT 0, hdl_1_appropriate varchar(10) NOT NULL DEFAULT '', hdl_1_ap_date varchar(10) NOT NULL DEFAULT '', hdl_1_ap_value1 double NOT NULL DEFAULT 0,
  hdl_1_ap_value2 double NOT NULL DEFAULT 0, hdl_2_appropriate varchar(10) NOT NULL DEFAULT '', hdl_2_ap_date varchar(10) NOT NULL DEFAULT '', hdl_2_ap_value1 double NOT NULL DEFAULT 0,
  hdl_2_ap_value2 double NOT NULL DEFAULT 0, hdl_3_appropriate varchar(10) NOT NULL DEFAULT '', hdl_3_ap_date varchar(10) NOT NULL DEFAULT '', hdl_3_ap_value1 double NOT NULL DEFAULT 0,
  hdl_3_ap_value2 double NOT NULL DEFAULT 0, hdl_4_appropriate varchar(10) NOT NULL DEFAULT '', hdl_4_ap_date varchar(10) NOT NULL DEFAULT '', hdl_4_ap_value1 double NOT NULL DEFAULT 0,
  hdl_4_ap_value2 double NOT NULL DEFAULT 0, hdl_5_appropriate varchar(10) NOT NULL DEFAULT '', hdl_5_ap_date varchar(10) NOT NULL DEFAULT '', hdl_5_ap_value1 double NOT NULL DEFAULT 0,
  hdl_5_ap_value2 double NOT NULL DEFAULT 0, hdl_6_appropriate varchar(10) NOT NULL DEFAULT '', hdl_6_ap_date varchar(10) NOT NULL DEFAULT '', hdl_6_ap_value1 double NOT NULL DEFAULT 0,
  hdl_6_ap_value2 double NOT NULL DEFAULT 0, hdl_1_vas_1 varchar(10) NOT NULL DEFAULT '', hdl_1_vas_1_1 varchar(10) NOT NULL DEFAULT '', hdl_1_vas_2 varchar(10) NOT NULL DEFAULT '',
  hdl_1_vas_2_1 varchar(10) NOT NULL DEFAULT '', hdl_1_vas_3 varchar(10) NOT NULL DEFAULT '', hdl_1_vas_3_1 varchar(10) NOT NULL DEFAULT '', hdl_2_vas_1 varchar(10) NOT NULL DEFAULT '',
  hdl_2_vas_1_1 varchar(10) NOT NULL DEFAULT '', hdl_2_vas_2 varchar(10) NOT NULL DEFAULT '', hdl_2_vas_2_1 varchar(10) NOT NULL DEFAULT '', hdl_2_vas_3 varchar(10) NOT NULL DEFAULT '',
  hdl_2_vas_3_1 varchar(10) NOT NULL DEFAULT '', hdl_3_vas_1 varchar(10) NOT NULL DEFAULT '', hdl_3_vas_1_1 varchar(10) NOT NULL DEFAULT '', hdl_3_vas_2 varchar(10) NOT NULL DEFAULT '',
  hdl_3_vas_2_1 varchar(10) NOT NULL DEFAULT '', hdl_3_vas_3 varchar(10) NOT NULL DEFAULT '', hdl_3_vas_3_1 varchar(10) NOT NULL DEFAULT '', hdl_4_vas_1 varchar(10) NOT NULL DEFAULT '',
  hdl_4_vas_1_1 varchar(10) NOT NULL DEFAULT '', hdl_4_vas_2 varchar(10) NOT NULL DEFAULT '', hdl_4_vas_2_1 varchar(10) NOT NULL DEFAULT '', hdl_4_vas_3 varchar(10) NOT NULL DEFAULT '',
  hdl_4_vas_3_1 varchar(10) NOT NULL DEFAULT '', hdl_5_vas_1 varchar(10) NOT NULL DEFAULT '', hdl_5_vas_1_1 varchar(10) NOT NULL DEFAULT '', hdl_5_vas_2 varchar(10) NOT NULL DEFAULT '',
  hdl_5_vas_2_1 varchar(10) NOT NULL DEFAULT '', hdl_5_vas_3 varchar(10) NOT NULL DEFAULT '', hdl_5_vas_3_1 varchar(10) NOT NULL DEFAULT '', hdl_6_vas_1 varchar(10) NOT NULL DEFAULT '',
  hdl_6_vas_1_1 varchar(10) NOT NULL DEFAULT '', hdl_6_vas_2 varchar(10) NOT NULL DEFAULT '', hdl_6_vas_2_1 varchar(10) NOT NULL DEFAULT '', hdl_6_vas_3 varchar(10) NOT NULL DEFAULT '',
  hdl_6_vas_3_1 varchar(10) NOT NULL DEFAULT '', hdl_1_hb varchar(10) NOT NULL DEFAULT '', hdl_1_hb_date varchar(10) NOT NULL DEFAULT '', hdl_1_hb_value double NOT NULL DEFAULT 0,
  hdl_2_hb varchar(10) NOT NULL DEFAULT '', hdl_2_hb_date varchar(10) NOT NULL DEFAULT '', hdl_2_hb_value double NOT NULL DEFAULT 0, hdl_3_hb varchar(10) NOT NULL DEFAULT '',
  hdl_3_hb_date varchar(10) NOT NULL DEFAULT '', hdl_3_hb_value double NOT NULL DEFAULT 0, hdl_4_hb varchar(10) NOT NULL DEFAULT '', hdl_4_hb_date varchar(10) NOT NULL DEFAULT '',
  hdl_4_hb_value double NOT NULL DEFAULT 0, hdl_5_hb varchar(10) NOT NULL DEFAULT '', hdl_5_hb_date varchar(10) NOT NULL DEFAULT '', hdl_5_hb_value double NOT NULL DEFAULT 0,
  hdl_6_hb varchar(10) NOT NULL DEFAULT '', hdl_6_hb_date varchar(10) NOT NULL DEFAULT '', hdl_6_hb_value double NOT NULL DEFAULT 0, hdl_1_plt varchar(10) NOT NULL DEFAULT '',
  hdl_2_plt varchar(10) NOT NULL DEFAULT '', hdl_3_plt varchar(10) NOT NULL DEFAULT '', hdl_4_plt varchar(10) NOT NULL DEFAULT '', hdl_5_plt varchar(10) NOT NULL DEFAULT '',
  hdl_6_plt varchar(10) NOT NULL DEFAULT '', hdl_1_tp varchar(10) NOT NULL DEFAULT '', hdl_2_tp varchar(10) NOT NULL DEFAULT '', hdl_3_tp varchar(10) NOT NULL DEFAULT '',
  hdl_4_tp varchar(10) NOT NULL DEFAULT '', hdl_5_tp varchar(10) NOT NULL DEFAULT '', hdl_6_tp varchar(10) NOT NULL DEFAULT '', hdl_1_alb varchar(10) NOT NULL DEFAULT '',
  hdl_1_alb_value double NOT NULL DEFAULT 0, hdl_2_alb varchar(10) NOT NULL DEFAULT '', hdl_2_alb_value double NOT NULL DEFAULT 0, hdl_3_alb varchar(10) NOT NULL DEFAULT '',
  hdl_3_alb_value double NOT NULL DEFAULT 0, hdl_4_alb varchar(10) NOT NULL DEFAULT '', hdl_4_alb_value double NOT NULL DEFAULT 0, hdl_5_alb varchar(10) NOT NULL DEFAULT '',
  hdl_5_alb_value double NOT NULL DEFAULT 0, hdl_6_alb varchar(10) NOT NULL DEFAULT '', hdl_6_alb_value double NOT NULL DEFAULT 0, hdl_1_glu varchar(10) NOT NULL DEFAULT '',
  hdl_2_glu varchar(10) NOT NULL DEFAULT '', hdl_3_glu varchar(10) NOT NULL DEFAULT '', hdl_4_glu varchar(10) NOT NULL DEFAULT '', hdl_5_glu varchar(10) NOT NULL DEFAULT '',
  hdl_6_glu varchar(10) NOT NULL DEFAULT '', hdl_1_bun varchar(10) NOT NULL DEFAULT '', hdl_2_bun varchar(10) NOT NULL DEFAULT '', hdl_3_bun varchar(10) NOT NULL DEFAULT '',
  hdl_4_bun varchar(10) NOT NULL DEFAULT '', hdl_5_bun varchar(10) NOT NULL DEFAULT '', hdl_6_bun varchar(10) NOT NULL DEFAULT '', hdl_1_cre varchar(10) NOT NULL DEFAULT '',
  hdl_1_cre_value double NOT NULL DEFAULT 0, hdl_2_cre varchar(10) NOT NULL DEFAULT '', hdl_2_cre_value double NOT NULL DEFAULT 0, hdl_3_cre varchar(10) NOT NULL DEFAULT '',
  hdl_3_cre_value double NOT NULL DEFAULT 0, hdl_4_cre varchar(10) NOT NULL DEFAULT '', hdl_4_cre_value double NOT NULL DEFAULT 0, hdl_5_cre varchar(10) NOT NULL DEFAULT '',
  hdl_5_cre_value double NOT NULL DEFAULT 0, hdl_6_cre varchar(10) NOT NULL DEFAULT '', hdl_6_cre_value double NOT NULL DEFAULT 0, hdl_1_ua varchar(10) NOT NULL DEFAULT '',
  hdl_2_ua varchar(10) NOT NULL DEFAULT '', hdl_3_ua varchar(10) NOT NULL DEFAULT '', hdl_4_ua varchar(10) NOT NULL DEFAULT '', hdl_5_ua varchar(10) NOT NULL DEFAULT '',
  hdl_6_ua varchar(10) NOT NULL DEFAULT '', hdl_1_na varchar(10) NOT NULL DEFAULT '', hdl_2_na varchar(10) NOT NULL DEFAULT '', hdl_3_na varchar(10) NOT NULL DEFAULT '',
  hdl_4_na varchar(10) NOT NULL DEFAULT '', hdl_5_na varchar(10) NOT NULL DEFAULT '', hdl_6_na varchar(10) NOT NULL DEFAULT '', hdl_1_k varchar(10) NOT NULL DEFAULT '',
  hdl_2_k varchar(10) NOT NULL DEFAULT '', hdl_3_k varchar(10) NOT NULL DEFAULT '', hdl_4_k varchar(10) NOT NULL DEFAULT '', hdl_5_k varchar(10) NOT NULL DEFAULT '',
  hdl_6_k varchar(10) NOT NULL DEFAULT '', hdl_1_cap varchar(10) NOT NULL DEFAULT '', hdl_1_ca_date varchar(10) NOT NULL DEFAULT '', hdl_1_p_date varchar(10) NOT NULL DEFAULT '',
  hdl_1_ca_value double NOT NULL DEFAULT 0, hdl_1_p_value double NOT NULL DEFAULT 0, hdl_2_cap varchar(10) NOT NULL DEFAULT '', hdl_2_ca_date varchar(10) NOT NULL DEFAULT '',
  hdl_2_p_date varchar(10) NOT NULL DEFAULT '', hdl_2_ca_value double NOT NULL DEFAULT 0, hdl_2_p_value double NOT NULL DEFAULT 0, hdl_3_cap varchar(10) NOT NULL DEFAULT '',
  hdl_3_ca_date varchar(10) NOT NULL DEFAULT '', hdl_3_p_date varchar(10) NOT NULL DEFAULT '', hdl_3_ca_value double NOT NULL DEFAULT 0, hdl_3_p_value double NOT NULL DEFAULT 0,
  hdl_4_cap varchar(10) NOT NULL DEFAULT '', hdl_4_ca_date varchar(10) NOT NULL DEFAULT '', hdl_4_p_date varchar(10) NOT NULL DEFAULT '', hdl_4_ca_value double NOT NULL DEFAULT 0,
  hdl_4_p_value double NOT NULL DEFAULT 0, hdl_5_cap varchar(10) NOT NULL DEFAULT '', hdl_5_ca_date varchar(10) NOT NULL DEFAULT '', hdl_5_p_date varchar(10) NOT NULL DEFAULT '',
  hdl_5_ca_value double NOT NULL DEFAULT 0, hdl_5_p_value double NOT NULL DEFAULT 0, hdl_6_cap varchar(10) NOT NULL DEFAULT '', hdl_6_ca_date varchar(10) NOT NULL DEFAULT '',
  hdl_6_p_date varchar(10) NOT NULL DEFAULT '', hdl_6_ca_value double NOT NULL DEFAULT 0, hdl_6_p_value double NOT NULL DEFAULT 0, hdl_1_tibc varchar(10) NOT NULL DEFAULT '',
  hdl_2_tibc varchar(10) NOT NULL DEFAULT '', hdl_3_tibc varchar(10) NOT NULL DEFAULT '', hdl_4_tibc varchar(10) NOT NULL DEFAULT '', hdl_5_tibc varchar(10) NOT NULL DEFAULT '',
  hdl_6_tibc varchar(10) NOT NULL DEFAULT '', hdl_1_fe varchar(10) NOT NULL DEFAULT '', hdl_2_fe varchar(10) NOT NULL DEFAULT '', hdl_3_fe varchar(10) NOT NULL DEFAULT '',
  hdl_4_fe varchar(10) NOT NULL DEFAULT '', hdl_5_fe varchar(10) NOT NULL DEFAULT '', hdl_6_fe varchar(10) NOT NULL DEFAULT '', hdl_1_ferritin varchar(10) NOT NULL DEFAULT '',
  hdl_2_ferritin varchar(10) NOT NULL DEFAULT '', hdl_3_ferritin varchar(10) NOT NULL DEFAULT '', hdl_4_ferritin varchar(10) NOT NULL DEFAULT '', hdl_5_ferritin varchar(10) NOT NULL DEFAULT '',
  hdl_6_ferritin varchar(10) NOT NULL DEFAULT '', hdl_1_pth varchar(10) NOT NULL DEFAULT '', hdl_2_pth varchar(10) NOT NULL DEFAULT '', hdl_3_pth varchar(10) NOT NULL DEFAULT '',
  hdl_4_pth varchar(10) NOT NULL DEFAULT '', hdl_5_pth varchar(10) NOT NULL DEFAULT '', hdl_6_pth varchar(10) NOT NULL DEFAULT '', hdl_1_hba1c varchar(10) NOT NULL DEFAULT '',
  hdl_2_hba1c varchar(10) NOT NULL DEFAULT '', hdl_3_hba1c varchar(10) NOT NULL DEFAULT '', hdl_4_hba1c varchar(10) NOT NULL DEFAULT '', hdl_5_hba1c varchar(10) NOT NULL DEFAULT '',
  hdl_6_hba1c varchar(10) NOT NULL DEFAULT '', hdl_1_chestpa varchar(10) NOT NULL DEFAULT '', hdl_2_chestpa varchar(10) NOT NULL DEFAULT '', hdl_3_chestpa varchar(10) NOT NULL DEFAULT '',
  hdl_4_chestpa varchar(10) NOT NULL DEFAULT '', hdl_5_chestpa varchar(10) NOT NULL DEFAULT '', hdl_6_chestpa varchar(10) NOT NULL DEFAULT '', hdl_hbsag varchar(10) NOT NULL DEFAULT '',
  hdl_hbsag_month text NOT NULL DEFAULT '', hdl_hbsab varchar(10) NOT NULL DEFAULT '', hdl_hbsab_month text NOT NULL DEFAULT '', hdl_hcvab varchar(10) NOT NULL DEFAULT '',
  hdl_hcvab_month text NOT NULL DEFAULT '', hdl_ekg varchar(10) NOT NULL DEFAULT '', hdl_ekg_month text NOT NULL DEFAULT '', hdl_1_hdrug varchar(10) NOT NULL DEFAULT '',
  hdl_1_hdrug_date varchar(10) NOT NULL DEFAULT '', hdl_2_hdrug varchar(10) NOT NULL DEFAULT '', hdl_2_hdrug_date varchar(10) NOT NULL DEFAULT '', hdl_3_hdrug varchar(10) NOT NULL DEFAULT '',
  hdl_3_hdrug_date varchar(10) NOT NULL DEFAULT '', hdl_4_hdrug varchar(10) NOT NULL DEFAULT '', hdl_4_hdrug_date varchar(10) NOT NULL DEFAULT '', hdl_5_hdrug varchar(10) NOT NULL DEFAULT '',
  hdl_5_hdrug_date varchar(10) NOT NULL DEFAULT '', hdl_6_hdrug varchar(10) NOT NULL DEFAULT '', hdl_6_hdrug_date varchar(10) NOT NULL DEFAULT '', hdl_count int NOT NULL DEFAULT 0,
  hdl_lab_satisfy double NOT NULL DEFAULT 0, hdl_ap_satisfy varchar(10) NOT NULL DEFAULT '', hdl_cap_satisfy varchar(10) NOT NULL DEFAULT '', hdl_lab_implement varchar(10) NOT NULL DEFAULT '',
  hdl_hb_satisfy varchar(10) NOT NULL DEFAULT '', hdl_hdrug_satisfy varchar(10) NOT NULL DEFAULT '', hdl_dc char(1) NOT NULL DEFAULT '0', hdl_inuser varchar(20) NOT NULL DEFAULT '',
  hdl_upuser varchar(20) NOT NULL DEFAULT '', hdl_dcuser varchar(20) NOT NULL DEFAULT '', hdl_indate varchar(14) NOT NULL DEFAULT '', hdl_update varchar(14) NOT NULL DEFAULT '',
  hdl_dcdate varchar(14) NOT NULL DEFAULT '', hdl_etc1 text NOT NULL DEFAULT '', hdl_etc2 text NOT NULL DEFAULT '', hdl_etc3 text NOT NULL DEFAULT '',
  hdl_etc4 text NOT NULL DEFAULT '', hdl_etc5 text NOT NULL DEFAULT '',
  PRIMARY KEY (hdl_auto), UNIQUE KEY hdl_patient (hdl_saup, hdl_year, hdl_weibgu, hdl_chart)) ENGINE=MyISAM;
CREATE TABLE IF NOT EXISTS cstemplate.hemodialysisbase (
  hdb_saup varchar(2) NOT NULL DEFAULT '', hdb_year varchar(4) NOT NULL DEFAULT '', hdb_gubun char(1) NOT NULL DEFAULT '',
  hdb_code varchar(20) NOT NULL DEFAULT '', hdb_name varchar(50) NOT NULL DEFAULT '',
  hdb_day double NOT NULL DEFAULT 0, hdb_workday double NOT NULL DEFAULT 0, hdb_only varchar(10) NOT NULL DEFAULT '',
  hdb_onlyday double NOT NULL DEFAULT 0, hdb_etc1 varchar(50) NOT NULL DEFAULT '', hdb_etc2 varchar(50) NOT NULL DEFAULT '',
  hdb_etc3 varchar(50) NOT NULL DEFAULT '', hdb_etc4 varchar(50) NOT NULL DEFAULT '', hdb_etc5 varchar(50) NOT NULL DEFAULT '',
  UNIQUE KEY hdb_key (hdb_saup, hdb_year, hdb_gubun, hdb_code));
-- Lab results of a month (chYYYYMM; ch_gubun '05' = imaging) and, with Setup75 = 'Y', the lab interface table
-- (laYYYYMM; la_key: chars 1-2 business, 6-13 chart, 21-28 date).
CREATE TABLE IF NOT EXISTS cstemplate.ch (
  ch_auto int NOT NULL AUTO_INCREMENT, ch_ymd varchar(8) NOT NULL DEFAULT '', ch_chart varchar(8) NOT NULL DEFAULT '',
  ch_saup varchar(2) NOT NULL DEFAULT '', ch_weibgu char(1) NOT NULL DEFAULT '', ch_yuhyung varchar(2) NOT NULL DEFAULT '',
  ch_gubun varchar(2) NOT NULL DEFAULT '', ch_yscode varchar(20) NOT NULL DEFAULT '', ch_chk char(1) NOT NULL DEFAULT '',
  ch_values varchar(100) NOT NULL DEFAULT '', ch_dc char(1) NOT NULL DEFAULT '0',
  PRIMARY KEY (ch_auto));
CREATE TABLE IF NOT EXISTS cstemplate.la (
  la_auto int NOT NULL AUTO_INCREMENT, la_key varchar(40) NOT NULL DEFAULT '', la_yscode varchar(20) NOT NULL DEFAULT '',
  la_chk char(1) NOT NULL DEFAULT '', la_values varchar(100) NOT NULL DEFAULT '', la_dc char(1) NOT NULL DEFAULT '0',
  PRIMARY KEY (la_auto));
-- Visits (jr), their orders (jy) and diagnoses (js) of a month in a business's visit database.
CREATE TABLE IF NOT EXISTS cstemplate.jinryo_jr (
  jr_auto int NOT NULL AUTO_INCREMENT, jr_chart varchar(8) NOT NULL DEFAULT '', jr_ymd varchar(8) NOT NULL DEFAULT '',
  jr_saup varchar(2) NOT NULL DEFAULT '', jr_weibgu char(1) NOT NULL DEFAULT '', jr_jinchal varchar(2) NOT NULL DEFAULT '',
  jr_suname varchar(50) NOT NULL DEFAULT '', jr_sex char(1) NOT NULL DEFAULT '', jr_birthday varchar(8) NOT NULL DEFAULT '',
  jr_dc char(1) NOT NULL DEFAULT '0',
  PRIMARY KEY (jr_auto));
CREATE TABLE IF NOT EXISTS cstemplate.jinryo_jy (
  jy_auto int NOT NULL AUTO_INCREMENT, jy_jrauto int NOT NULL DEFAULT 0, jy_chart varchar(8) NOT NULL DEFAULT '',
  jy_ymd varchar(8) NOT NULL DEFAULT '', jy_yscode varchar(20) NOT NULL DEFAULT '', jy_saup varchar(2) NOT NULL DEFAULT '',
  jy_weibgu char(1) NOT NULL DEFAULT '', jy_dc char(1) NOT NULL DEFAULT '0',
  PRIMARY KEY (jy_auto));
CREATE TABLE IF NOT EXISTS cstemplate.jinryo_js (
  js_auto int NOT NULL AUTO_INCREMENT, js_saup varchar(2) NOT NULL DEFAULT '', js_chart varchar(8) NOT NULL DEFAULT '',
  js_weibgu char(1) NOT NULL DEFAULT '', js_ymd varchar(8) NOT NULL DEFAULT '', js_dup int NOT NULL DEFAULT 0,
  js_skcode varchar(10) NOT NULL DEFAULT '', js_etc4 varchar(255) NOT NULL DEFAULT '',
  PRIMARY KEY (js_auto));
CREATE DATABASE IF NOT EXISTS jinryo01 CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
CREATE TABLE IF NOT EXISTS jinryo01.jr202601 LIKE cstemplate.jinryo_jr;
CREATE TABLE IF NOT EXISTS jinryo01.jy202601 LIKE cstemplate.jinryo_jy;
CREATE TABLE IF NOT EXISTS jinryo01.js202601 LIKE cstemplate.jinryo_js;
CREATE TABLE IF NOT EXISTS jinryo01.jr202602 LIKE cstemplate.jinryo_jr;
CREATE TABLE IF NOT EXISTS jinryo01.jy202602 LIKE cstemplate.jinryo_jy;
CREATE TABLE IF NOT EXISTS jinryo01.js202602 LIKE cstemplate.jinryo_js;
CREATE TABLE IF NOT EXISTS jinryo01.jr202603 LIKE cstemplate.jinryo_jr;
CREATE TABLE IF NOT EXISTS jinryo01.jy202603 LIKE cstemplate.jinryo_jy;
CREATE TABLE IF NOT EXISTS jinryo01.js202603 LIKE cstemplate.jinryo_js;
CREATE TABLE IF NOT EXISTS jinryo01.jr202604 LIKE cstemplate.jinryo_jr;
CREATE TABLE IF NOT EXISTS jinryo01.jy202604 LIKE cstemplate.jinryo_jy;
CREATE TABLE IF NOT EXISTS jinryo01.js202604 LIKE cstemplate.jinryo_js;
CREATE TABLE IF NOT EXISTS jinryo01.jr202605 LIKE cstemplate.jinryo_jr;
CREATE TABLE IF NOT EXISTS jinryo01.jy202605 LIKE cstemplate.jinryo_jy;
CREATE TABLE IF NOT EXISTS jinryo01.js202605 LIKE cstemplate.jinryo_js;
CREATE TABLE IF NOT EXISTS jinryo01.jr202606 LIKE cstemplate.jinryo_jr;
CREATE TABLE IF NOT EXISTS jinryo01.jy202606 LIKE cstemplate.jinryo_jy;
CREATE TABLE IF NOT EXISTS jinryo01.js202606 LIKE cstemplate.jinryo_js;
CREATE TABLE IF NOT EXISTS cs2002.ch202507 LIKE cstemplate.ch;
CREATE TABLE IF NOT EXISTS cs2002.ch202508 LIKE cstemplate.ch;
CREATE TABLE IF NOT EXISTS cs2002.ch202509 LIKE cstemplate.ch;
CREATE TABLE IF NOT EXISTS cs2002.ch202510 LIKE cstemplate.ch;
CREATE TABLE IF NOT EXISTS cs2002.ch202511 LIKE cstemplate.ch;
CREATE TABLE IF NOT EXISTS cs2002.ch202512 LIKE cstemplate.ch;
CREATE TABLE IF NOT EXISTS cs2002.ch202601 LIKE cstemplate.ch;
CREATE TABLE IF NOT EXISTS cs2002.ch202602 LIKE cstemplate.ch;
CREATE TABLE IF NOT EXISTS cs2002.ch202603 LIKE cstemplate.ch;
CREATE TABLE IF NOT EXISTS cs2002.ch202604 LIKE cstemplate.ch;
CREATE TABLE IF NOT EXISTS cs2002.ch202605 LIKE cstemplate.ch;
CREATE TABLE IF NOT EXISTS cs2002.ch202606 LIKE cstemplate.ch;
-- Staff of the dialysis room (doctor_bubcode / emp_bcode '20'); doctor_etc14 '1' = dialysis specialist,
-- emp_etc1 '1' = two years' experience or more.
INSERT IGNORE INTO cs2002.doctor (doctor_saup, doctor_code, doctor_myung, doctor_name, doctor_ymd, doctor_jungji, doctor_bubcode, doctor_meonheo, doctor_etc14) VALUES
  ('01', '91', '투석실', '김투석', '20240101', '', '20', 'HD10001', '1'),
  ('01', '92', '투석실', '이신장', '20260301', '', '20', 'HD10002', '');
INSERT IGNORE INTO cs2002.employee (emp_code, emp_name, emp_bcode, emp_ymd, emp_eymd, emp_dc, emp_etc1) VALUES
  ('HDN01', '박간호', '20', '20230101', '20260630', '0', '1'),
  ('HDN02', '최간호', '20', '20260201', '20260630', '0', '');
-- Codes: dialysis (claim code O7020...), labs (Hb, P, total Ca, HBsAg) and chest PA.
INSERT IGNORE INTO cs2002.ys (ys_code, ys_myung) VALUES
  ('HD7020', '혈액투석'), ('D0002050', 'Hemoglobin'), ('D2800040', 'Phosphorus'), ('D2800050', 'Total Calcium'),
  ('D7001000', 'HBsAg'), ('G2101000', 'Chest PA');
INSERT IGNORE INTO cs2002.jk (jk_code, jk_ymd, jk_ycode, jk_kormyung) VALUES
  ('HD7020', '20200101', 'O7020001', '혈액투석'), ('D0002050', '20200101', 'D0002050', 'Hemoglobin'),
  ('D2800040', '20200101', 'D2800040', 'Phosphorus'), ('D2800050', '20200101', 'D2800050', 'Total Calcium'),
  ('D7001000', '20200101', 'D7001000', 'HBsAg'), ('G2101000', '20200101', 'G2101000', 'Chest PA');
INSERT IGNORE INTO jinryo01.jr202601 (jr_auto, jr_chart, jr_ymd, jr_saup, jr_weibgu, jr_jinchal, jr_suname, jr_sex, jr_birthday, jr_dc) VALUES
  (914001, '91400001', '20260102', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914002, '91400001', '20260104', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914003, '91400001', '20260106', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914004, '91400001', '20260109', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914005, '91400001', '20260111', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914006, '91400001', '20260113', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914007, '91400001', '20260116', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914008, '91400001', '20260118', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914009, '91400002', '20260103', '01', '2', '91', '성춘향', '2', '19700520', '0'),
  (914010, '91400002', '20260110', '01', '2', '91', '성춘향', '2', '19700520', '0'),
  (914011, '91400002', '20260117', '01', '2', '91', '성춘향', '2', '19700520', '0');
INSERT IGNORE INTO jinryo01.jy202601 (jy_auto, jy_jrauto, jy_chart, jy_ymd, jy_yscode, jy_saup, jy_weibgu, jy_dc) VALUES
  (914001, 914001, '91400001', '20260102', 'HD7020', '01', '2', '0'),
  (914002, 914002, '91400001', '20260104', 'HD7020', '01', '2', '0'),
  (914003, 914003, '91400001', '20260106', 'HD7020', '01', '2', '0'),
  (914004, 914004, '91400001', '20260109', 'HD7020', '01', '2', '0'),
  (914005, 914005, '91400001', '20260111', 'HD7020', '01', '2', '0'),
  (914006, 914006, '91400001', '20260113', 'HD7020', '01', '2', '0'),
  (914007, 914007, '91400001', '20260116', 'HD7020', '01', '2', '0'),
  (914008, 914008, '91400001', '20260118', 'HD7020', '01', '2', '0'),
  (914009, 914009, '91400002', '20260103', 'HD7020', '01', '2', '0'),
  (914010, 914010, '91400002', '20260110', 'HD7020', '01', '2', '0'),
  (914011, 914011, '91400002', '20260117', 'HD7020', '01', '2', '0');
INSERT IGNORE INTO jinryo01.js202601 (js_saup, js_chart, js_weibgu, js_ymd, js_dup, js_skcode, js_etc4)
  SELECT * FROM (SELECT '01', '91400001', '2', '20260102', 0, 'N185', '만성 신장병(5기)' UNION ALL SELECT '01', '91400002', '2', '20260102', 0, 'N185', '만성 신장병(5기)') s WHERE NOT EXISTS (SELECT 1 FROM jinryo01.js202601 WHERE js_chart LIKE '914%');
INSERT IGNORE INTO jinryo01.jr202602 (jr_auto, jr_chart, jr_ymd, jr_saup, jr_weibgu, jr_jinchal, jr_suname, jr_sex, jr_birthday, jr_dc) VALUES
  (914012, '91400001', '20260202', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914013, '91400001', '20260204', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914014, '91400001', '20260206', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914015, '91400001', '20260209', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914016, '91400001', '20260211', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914017, '91400001', '20260213', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914018, '91400001', '20260216', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914019, '91400001', '20260218', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914020, '91400002', '20260203', '01', '2', '91', '성춘향', '2', '19700520', '0'),
  (914021, '91400002', '20260210', '01', '2', '91', '성춘향', '2', '19700520', '0'),
  (914022, '91400002', '20260217', '01', '2', '91', '성춘향', '2', '19700520', '0');
INSERT IGNORE INTO jinryo01.jy202602 (jy_auto, jy_jrauto, jy_chart, jy_ymd, jy_yscode, jy_saup, jy_weibgu, jy_dc) VALUES
  (914012, 914012, '91400001', '20260202', 'HD7020', '01', '2', '0'),
  (914013, 914013, '91400001', '20260204', 'HD7020', '01', '2', '0'),
  (914014, 914014, '91400001', '20260206', 'HD7020', '01', '2', '0'),
  (914015, 914015, '91400001', '20260209', 'HD7020', '01', '2', '0'),
  (914016, 914016, '91400001', '20260211', 'HD7020', '01', '2', '0'),
  (914017, 914017, '91400001', '20260213', 'HD7020', '01', '2', '0'),
  (914018, 914018, '91400001', '20260216', 'HD7020', '01', '2', '0'),
  (914019, 914019, '91400001', '20260218', 'HD7020', '01', '2', '0'),
  (914020, 914020, '91400002', '20260203', 'HD7020', '01', '2', '0'),
  (914021, 914021, '91400002', '20260210', 'HD7020', '01', '2', '0'),
  (914022, 914022, '91400002', '20260217', 'HD7020', '01', '2', '0');
INSERT IGNORE INTO jinryo01.js202602 (js_saup, js_chart, js_weibgu, js_ymd, js_dup, js_skcode, js_etc4)
  SELECT * FROM (SELECT '01', '91400001', '2', '20260202', 0, 'N185', '만성 신장병(5기)' UNION ALL SELECT '01', '91400002', '2', '20260202', 0, 'N185', '만성 신장병(5기)' UNION ALL SELECT '01', '91400002', '2', '20260203', 1, 'E112', '신장합병증을 동반한 2형 당뇨병') s WHERE NOT EXISTS (SELECT 1 FROM jinryo01.js202602 WHERE js_chart LIKE '914%');
INSERT IGNORE INTO jinryo01.jr202603 (jr_auto, jr_chart, jr_ymd, jr_saup, jr_weibgu, jr_jinchal, jr_suname, jr_sex, jr_birthday, jr_dc) VALUES
  (914023, '91400001', '20260302', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914024, '91400001', '20260304', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914025, '91400001', '20260306', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914026, '91400001', '20260309', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914027, '91400001', '20260311', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914028, '91400001', '20260313', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914029, '91400001', '20260316', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914030, '91400001', '20260318', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914031, '91400002', '20260303', '01', '2', '91', '성춘향', '2', '19700520', '0'),
  (914032, '91400002', '20260310', '01', '2', '91', '성춘향', '2', '19700520', '0'),
  (914033, '91400002', '20260317', '01', '2', '91', '성춘향', '2', '19700520', '0');
INSERT IGNORE INTO jinryo01.jy202603 (jy_auto, jy_jrauto, jy_chart, jy_ymd, jy_yscode, jy_saup, jy_weibgu, jy_dc) VALUES
  (914023, 914023, '91400001', '20260302', 'HD7020', '01', '2', '0'),
  (914024, 914024, '91400001', '20260304', 'HD7020', '01', '2', '0'),
  (914025, 914025, '91400001', '20260306', 'HD7020', '01', '2', '0'),
  (914026, 914026, '91400001', '20260309', 'HD7020', '01', '2', '0'),
  (914027, 914027, '91400001', '20260311', 'HD7020', '01', '2', '0'),
  (914028, 914028, '91400001', '20260313', 'HD7020', '01', '2', '0'),
  (914029, 914029, '91400001', '20260316', 'HD7020', '01', '2', '0'),
  (914030, 914030, '91400001', '20260318', 'HD7020', '01', '2', '0'),
  (914031, 914031, '91400002', '20260303', 'HD7020', '01', '2', '0'),
  (914032, 914032, '91400002', '20260310', 'HD7020', '01', '2', '0'),
  (914033, 914033, '91400002', '20260317', 'HD7020', '01', '2', '0');
INSERT IGNORE INTO jinryo01.js202603 (js_saup, js_chart, js_weibgu, js_ymd, js_dup, js_skcode, js_etc4)
  SELECT * FROM (SELECT '01', '91400001', '2', '20260302', 0, 'N185', '만성 신장병(5기)' UNION ALL SELECT '01', '91400002', '2', '20260302', 0, 'N185', '만성 신장병(5기)') s WHERE NOT EXISTS (SELECT 1 FROM jinryo01.js202603 WHERE js_chart LIKE '914%');
INSERT IGNORE INTO jinryo01.jr202604 (jr_auto, jr_chart, jr_ymd, jr_saup, jr_weibgu, jr_jinchal, jr_suname, jr_sex, jr_birthday, jr_dc) VALUES
  (914034, '91400001', '20260402', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914035, '91400001', '20260404', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914036, '91400001', '20260406', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914037, '91400001', '20260409', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914038, '91400001', '20260411', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914039, '91400001', '20260413', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914040, '91400001', '20260416', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914041, '91400001', '20260418', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914042, '91400002', '20260403', '01', '2', '91', '성춘향', '2', '19700520', '0'),
  (914043, '91400002', '20260410', '01', '2', '91', '성춘향', '2', '19700520', '0'),
  (914044, '91400002', '20260417', '01', '2', '91', '성춘향', '2', '19700520', '0'),
  (914045, '91400003', '20260403', '01', '1', '92', '이몽룡', '1', '19550101', '0'),
  (914046, '91400003', '20260410', '01', '1', '92', '이몽룡', '1', '19550101', '0'),
  (914047, '91400003', '20260417', '01', '1', '92', '이몽룡', '1', '19550101', '0');
INSERT IGNORE INTO jinryo01.jy202604 (jy_auto, jy_jrauto, jy_chart, jy_ymd, jy_yscode, jy_saup, jy_weibgu, jy_dc) VALUES
  (914034, 914034, '91400001', '20260402', 'HD7020', '01', '2', '0'),
  (914035, 914035, '91400001', '20260404', 'HD7020', '01', '2', '0'),
  (914036, 914036, '91400001', '20260406', 'HD7020', '01', '2', '0'),
  (914037, 914037, '91400001', '20260409', 'HD7020', '01', '2', '0'),
  (914038, 914038, '91400001', '20260411', 'HD7020', '01', '2', '0'),
  (914039, 914039, '91400001', '20260413', 'HD7020', '01', '2', '0'),
  (914040, 914040, '91400001', '20260416', 'HD7020', '01', '2', '0'),
  (914041, 914041, '91400001', '20260418', 'HD7020', '01', '2', '0'),
  (914042, 914042, '91400002', '20260403', 'HD7020', '01', '2', '0'),
  (914043, 914043, '91400002', '20260410', 'HD7020', '01', '2', '0'),
  (914044, 914044, '91400002', '20260417', 'HD7020', '01', '2', '0'),
  (914045, 914045, '91400003', '20260403', 'HD7020', '01', '1', '0'),
  (914046, 914046, '91400003', '20260410', 'HD7020', '01', '1', '0'),
  (914047, 914047, '91400003', '20260417', 'HD7020', '01', '1', '0');
INSERT IGNORE INTO jinryo01.js202604 (js_saup, js_chart, js_weibgu, js_ymd, js_dup, js_skcode, js_etc4)
  SELECT * FROM (SELECT '01', '91400001', '2', '20260402', 0, 'N185', '만성 신장병(5기)' UNION ALL SELECT '01', '91400002', '2', '20260402', 0, 'N185', '만성 신장병(5기)' UNION ALL SELECT '01', '91400003', '1', '20260402', 0, 'N185', '만성 신장병(5기)') s WHERE NOT EXISTS (SELECT 1 FROM jinryo01.js202604 WHERE js_chart LIKE '914%');
INSERT IGNORE INTO jinryo01.jr202605 (jr_auto, jr_chart, jr_ymd, jr_saup, jr_weibgu, jr_jinchal, jr_suname, jr_sex, jr_birthday, jr_dc) VALUES
  (914048, '91400001', '20260502', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914049, '91400001', '20260504', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914050, '91400001', '20260506', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914051, '91400001', '20260509', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914052, '91400001', '20260511', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914053, '91400001', '20260513', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914054, '91400001', '20260516', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914055, '91400001', '20260518', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914056, '91400002', '20260503', '01', '2', '91', '성춘향', '2', '19700520', '0'),
  (914057, '91400002', '20260510', '01', '2', '91', '성춘향', '2', '19700520', '0'),
  (914058, '91400002', '20260517', '01', '2', '91', '성춘향', '2', '19700520', '0'),
  (914059, '91400003', '20260503', '01', '1', '92', '이몽룡', '1', '19550101', '0'),
  (914060, '91400003', '20260510', '01', '1', '92', '이몽룡', '1', '19550101', '0'),
  (914061, '91400003', '20260517', '01', '1', '92', '이몽룡', '1', '19550101', '0');
INSERT IGNORE INTO jinryo01.jy202605 (jy_auto, jy_jrauto, jy_chart, jy_ymd, jy_yscode, jy_saup, jy_weibgu, jy_dc) VALUES
  (914048, 914048, '91400001', '20260502', 'HD7020', '01', '2', '0'),
  (914049, 914049, '91400001', '20260504', 'HD7020', '01', '2', '0'),
  (914050, 914050, '91400001', '20260506', 'HD7020', '01', '2', '0'),
  (914051, 914051, '91400001', '20260509', 'HD7020', '01', '2', '0'),
  (914052, 914052, '91400001', '20260511', 'HD7020', '01', '2', '0'),
  (914053, 914053, '91400001', '20260513', 'HD7020', '01', '2', '0'),
  (914054, 914054, '91400001', '20260516', 'HD7020', '01', '2', '0'),
  (914055, 914055, '91400001', '20260518', 'HD7020', '01', '2', '0'),
  (914056, 914056, '91400002', '20260503', 'HD7020', '01', '2', '0'),
  (914057, 914057, '91400002', '20260510', 'HD7020', '01', '2', '0'),
  (914058, 914058, '91400002', '20260517', 'HD7020', '01', '2', '0'),
  (914059, 914059, '91400003', '20260503', 'HD7020', '01', '1', '0'),
  (914060, 914060, '91400003', '20260510', 'HD7020', '01', '1', '0'),
  (914061, 914061, '91400003', '20260517', 'HD7020', '01', '1', '0');
INSERT IGNORE INTO jinryo01.js202605 (js_saup, js_chart, js_weibgu, js_ymd, js_dup, js_skcode, js_etc4)
  SELECT * FROM (SELECT '01', '91400001', '2', '20260502', 0, 'N185', '만성 신장병(5기)' UNION ALL SELECT '01', '91400002', '2', '20260502', 0, 'N185', '만성 신장병(5기)' UNION ALL SELECT '01', '91400003', '1', '20260502', 0, 'N185', '만성 신장병(5기)') s WHERE NOT EXISTS (SELECT 1 FROM jinryo01.js202605 WHERE js_chart LIKE '914%');
INSERT IGNORE INTO jinryo01.jr202606 (jr_auto, jr_chart, jr_ymd, jr_saup, jr_weibgu, jr_jinchal, jr_suname, jr_sex, jr_birthday, jr_dc) VALUES
  (914062, '91400001', '20260602', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914063, '91400001', '20260604', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914064, '91400001', '20260606', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914065, '91400001', '20260609', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914066, '91400001', '20260611', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914067, '91400001', '20260613', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914068, '91400001', '20260616', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914069, '91400001', '20260618', '01', '2', '91', '홍길동', '1', '19600315', '0'),
  (914070, '91400002', '20260603', '01', '2', '91', '성춘향', '2', '19700520', '0'),
  (914071, '91400002', '20260610', '01', '2', '91', '성춘향', '2', '19700520', '0'),
  (914072, '91400002', '20260617', '01', '2', '91', '성춘향', '2', '19700520', '0'),
  (914073, '91400003', '20260603', '01', '1', '92', '이몽룡', '1', '19550101', '0'),
  (914074, '91400003', '20260610', '01', '1', '92', '이몽룡', '1', '19550101', '0'),
  (914075, '91400003', '20260617', '01', '1', '92', '이몽룡', '1', '19550101', '0');
INSERT IGNORE INTO jinryo01.jy202606 (jy_auto, jy_jrauto, jy_chart, jy_ymd, jy_yscode, jy_saup, jy_weibgu, jy_dc) VALUES
  (914062, 914062, '91400001', '20260602', 'HD7020', '01', '2', '0'),
  (914063, 914063, '91400001', '20260604', 'HD7020', '01', '2', '0'),
  (914064, 914064, '91400001', '20260606', 'HD7020', '01', '2', '0'),
  (914065, 914065, '91400001', '20260609', 'HD7020', '01', '2', '0'),
  (914066, 914066, '91400001', '20260611', 'HD7020', '01', '2', '0'),
  (914067, 914067, '91400001', '20260613', 'HD7020', '01', '2', '0'),
  (914068, 914068, '91400001', '20260616', 'HD7020', '01', '2', '0'),
  (914069, 914069, '91400001', '20260618', 'HD7020', '01', '2', '0'),
  (914070, 914070, '91400002', '20260603', 'HD7020', '01', '2', '0'),
  (914071, 914071, '91400002', '20260610', 'HD7020', '01', '2', '0'),
  (914072, 914072, '91400002', '20260617', 'HD7020', '01', '2', '0'),
  (914073, 914073, '91400003', '20260603', 'HD7020', '01', '1', '0'),
  (914074, 914074, '91400003', '20260610', 'HD7020', '01', '1', '0'),
  (914075, 914075, '91400003', '20260617', 'HD7020', '01', '1', '0');
INSERT IGNORE INTO jinryo01.js202606 (js_saup, js_chart, js_weibgu, js_ymd, js_dup, js_skcode, js_etc4)
  SELECT * FROM (SELECT '01', '91400001', '2', '20260602', 0, 'N185', '만성 신장병(5기)' UNION ALL SELECT '01', '91400002', '2', '20260602', 0, 'N185', '만성 신장병(5기)' UNION ALL SELECT '01', '91400003', '1', '20260602', 0, 'N185', '만성 신장병(5기)') s WHERE NOT EXISTS (SELECT 1 FROM jinryo01.js202606 WHERE js_chart LIKE '914%');
INSERT IGNORE INTO cs2002.ch202601 (ch_auto, ch_ymd, ch_chart, ch_saup, ch_weibgu, ch_yuhyung, ch_gubun, ch_yscode, ch_chk, ch_values, ch_dc) VALUES
  (914001, '20260109', '91400001', '01', '2', '', '', 'D0002050', '1', '10.5', '0'),
  (914002, '20260109', '91400001', '01', '2', '', '', 'D2800040', '1', '4.5', '0'),
  (914003, '20260109', '91400001', '01', '2', '', '', 'D2800050', '1', '9.0', '0');
INSERT IGNORE INTO cs2002.ch202602 (ch_auto, ch_ymd, ch_chart, ch_saup, ch_weibgu, ch_yuhyung, ch_gubun, ch_yscode, ch_chk, ch_values, ch_dc) VALUES
  (914001, '20260209', '91400001', '01', '2', '', '', 'D0002050', '1', '9.8', '0'),
  (914002, '20260209', '91400001', '01', '2', '', '', 'D2800040', '1', '4.5', '0'),
  (914003, '20260209', '91400001', '01', '2', '', '', 'D2800050', '1', '9.0', '0'),
  (914005, '20260216', '91400001', '01', '2', '', '05', 'G2101000', '1', '', '0');
INSERT IGNORE INTO cs2002.ch202603 (ch_auto, ch_ymd, ch_chart, ch_saup, ch_weibgu, ch_yuhyung, ch_gubun, ch_yscode, ch_chk, ch_values, ch_dc) VALUES
  (914001, '20260309', '91400001', '01', '2', '', '', 'D0002050', '1', '11.2', '0'),
  (914002, '20260309', '91400001', '01', '2', '', '', 'D2800040', '1', '4.5', '0'),
  (914003, '20260309', '91400001', '01', '2', '', '', 'D2800050', '1', '9.0', '0'),
  (914004, '20260316', '91400001', '01', '2', '', '', 'D7001000', '1', '음성', '0');
INSERT IGNORE INTO cs2002.ch202604 (ch_auto, ch_ymd, ch_chart, ch_saup, ch_weibgu, ch_yuhyung, ch_gubun, ch_yscode, ch_chk, ch_values, ch_dc) VALUES
  (914001, '20260409', '91400001', '01', '2', '', '', 'D0002050', '1', '10.9', '0'),
  (914002, '20260409', '91400001', '01', '2', '', '', 'D2800040', '1', '4.5', '0'),
  (914003, '20260409', '91400001', '01', '2', '', '', 'D2800050', '1', '9.0', '0');
INSERT IGNORE INTO cs2002.ch202605 (ch_auto, ch_ymd, ch_chart, ch_saup, ch_weibgu, ch_yuhyung, ch_gubun, ch_yscode, ch_chk, ch_values, ch_dc) VALUES
  (914001, '20260509', '91400001', '01', '2', '', '', 'D0002050', '1', '9.6', '0'),
  (914002, '20260509', '91400001', '01', '2', '', '', 'D2800040', '1', '4.5', '0'),
  (914003, '20260509', '91400001', '01', '2', '', '', 'D2800050', '1', '9.0', '0');
INSERT IGNORE INTO cs2002.ch202606 (ch_auto, ch_ymd, ch_chart, ch_saup, ch_weibgu, ch_yuhyung, ch_gubun, ch_yscode, ch_chk, ch_values, ch_dc) VALUES
  (914001, '20260609', '91400001', '01', '2', '', '', 'D0002050', '1', '10.1', '0'),
  (914002, '20260609', '91400001', '01', '2', '', '', 'D2800040', '1', '4.5', '0'),
  (914003, '20260609', '91400001', '01', '2', '', '', 'D2800050', '1', '9.0', '0');
INSERT IGNORE INTO cs2002.ch202509 (ch_auto, ch_ymd, ch_chart, ch_saup, ch_weibgu, ch_yuhyung, ch_gubun, ch_yscode, ch_chk, ch_values, ch_dc) VALUES
  (914001, '20250910', '91400001', '01', '2', '', '', 'D7001000', '1', '음성', '0');
