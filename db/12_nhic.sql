-- The insurer's surveys (frmNhicList, frmNhicCostSurvey, frmNhicPatientList): the columns they read from the
-- shared tables, ltcdrglist, the visit tables of business 01 (WSREC.JinryoDir & "01" = jinryo01) made from the
-- TableCreate templates (cstemplate.jinryo_jr/jy/js), and seed rows: three patients (charts 95000001-3), two
-- admissions and outpatient visits on the surveys' default days of last year (2025: months 06 and 12; sample
-- days 05-27 and 11-26). The work tables (test.nhiclist*, nhiccost*, cs2002.inhiclist/wnhiclist) are made
-- by the screens themselves.


ALTER TABLE cs2002.bsh ADD COLUMN IF NOT EXISTS bsh_sayu varchar(2) NOT NULL DEFAULT '';

-- Long-term care patients' ADL scores (frmNhicPatientList adlSeek).
CREATE TABLE IF NOT EXISTS cs2002.ltcdrglist (
  ldl_auto int NOT NULL AUTO_INCREMENT, ldl_chart varchar(8) NOT NULL DEFAULT '', ldl_yuhyung varchar(2) NOT NULL DEFAULT '',
  ldl_ibymd varchar(8) NOT NULL DEFAULT '', ldl_startymd varchar(8) NOT NULL DEFAULT '',
  ldl_d5 char(1) NOT NULL DEFAULT '', ldl_d6 char(1) NOT NULL DEFAULT '', ldl_d8 char(1) NOT NULL DEFAULT '', ldl_d10 char(1) NOT NULL DEFAULT '',
  PRIMARY KEY (ldl_auto), KEY (ldl_chart, ldl_ibymd));

-- Visits (jr), orders (jy) and diagnoses (js) of a month. Columns are added one by one so that a template
-- made earlier by another group of screens gains the ones read here (and the dialysis screens' ones, 14_hemo.sql,
-- when this file makes it first).
CREATE TABLE IF NOT EXISTS cstemplate.jinryo_jr (jr_auto int NOT NULL AUTO_INCREMENT, PRIMARY KEY (jr_auto));
ALTER TABLE cstemplate.jinryo_jr
  ADD COLUMN IF NOT EXISTS jr_saup varchar(2) NOT NULL DEFAULT '', ADD COLUMN IF NOT EXISTS jr_weibgu char(1) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jr_chart varchar(8) NOT NULL DEFAULT '', ADD COLUMN IF NOT EXISTS jr_yuhyung varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jr_jinchal varchar(2) NOT NULL DEFAULT '', ADD COLUMN IF NOT EXISTS jr_kwamok varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jr_ymd varchar(8) NOT NULL DEFAULT '', ADD COLUMN IF NOT EXISTS jr_dd char(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jr_suname varchar(50) NOT NULL DEFAULT '', ADD COLUMN IF NOT EXISTS jr_dc char(1) NOT NULL DEFAULT '0',
  ADD COLUMN IF NOT EXISTS jr_sex char(1) NOT NULL DEFAULT '', ADD COLUMN IF NOT EXISTS jr_birthday varchar(8) NOT NULL DEFAULT '';
CREATE TABLE IF NOT EXISTS cstemplate.jinryo_jy (jy_auto int NOT NULL AUTO_INCREMENT, PRIMARY KEY (jy_auto));
ALTER TABLE cstemplate.jinryo_jy
  ADD COLUMN IF NOT EXISTS jy_saup varchar(2) NOT NULL DEFAULT '', ADD COLUMN IF NOT EXISTS jy_weibgu char(1) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_chart varchar(8) NOT NULL DEFAULT '', ADD COLUMN IF NOT EXISTS jy_yuhyung varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_jinchal varchar(2) NOT NULL DEFAULT '', ADD COLUMN IF NOT EXISTS jy_ymd varchar(8) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_dd char(2) NOT NULL DEFAULT '', ADD COLUMN IF NOT EXISTS jy_dup int NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS jy_yscode varchar(20) NOT NULL DEFAULT '', ADD COLUMN IF NOT EXISTS jy_myung varchar(255) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_hcode varchar(2) NOT NULL DEFAULT '', ADD COLUMN IF NOT EXISTS jy_mcode varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_gu char(1) NOT NULL DEFAULT '', ADD COLUMN IF NOT EXISTS jy_wecode varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_danga double NOT NULL DEFAULT 0, ADD COLUMN IF NOT EXISTS jy_ilto double NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS jy_haesu int NOT NULL DEFAULT 1, ADD COLUMN IF NOT EXISTS jy_chongto int NOT NULL DEFAULT 1,
  ADD COLUMN IF NOT EXISTS jy_simya char(1) NOT NULL DEFAULT '', ADD COLUMN IF NOT EXISTS jy_etc4 varchar(10) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_dc char(1) NOT NULL DEFAULT '0', ADD COLUMN IF NOT EXISTS jy_jrauto int NOT NULL DEFAULT 0;
CREATE TABLE IF NOT EXISTS cstemplate.jinryo_js (js_auto int NOT NULL AUTO_INCREMENT, PRIMARY KEY (js_auto));
ALTER TABLE cstemplate.jinryo_js
  ADD COLUMN IF NOT EXISTS js_saup varchar(2) NOT NULL DEFAULT '', ADD COLUMN IF NOT EXISTS js_weibgu char(1) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS js_chart varchar(8) NOT NULL DEFAULT '', ADD COLUMN IF NOT EXISTS js_yuhyung varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS js_ymd varchar(8) NOT NULL DEFAULT '', ADD COLUMN IF NOT EXISTS js_dd char(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS js_dup int NOT NULL DEFAULT 0, ADD COLUMN IF NOT EXISTS js_skcode varchar(10) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS js_result char(1) NOT NULL DEFAULT '', ADD COLUMN IF NOT EXISTS js_etc4 varchar(255) NOT NULL DEFAULT '';

CREATE DATABASE IF NOT EXISTS jinryo01 CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
CREATE TABLE IF NOT EXISTS jinryo01.jr202505 LIKE cstemplate.jinryo_jr;
CREATE TABLE IF NOT EXISTS jinryo01.jy202505 LIKE cstemplate.jinryo_jy;
CREATE TABLE IF NOT EXISTS jinryo01.js202505 LIKE cstemplate.jinryo_js;
CREATE TABLE IF NOT EXISTS jinryo01.jr202506 LIKE cstemplate.jinryo_jr;
CREATE TABLE IF NOT EXISTS jinryo01.jy202506 LIKE cstemplate.jinryo_jy;
CREATE TABLE IF NOT EXISTS jinryo01.js202506 LIKE cstemplate.jinryo_js;
CREATE TABLE IF NOT EXISTS jinryo01.jr202511 LIKE cstemplate.jinryo_jr;
CREATE TABLE IF NOT EXISTS jinryo01.jy202511 LIKE cstemplate.jinryo_jy;
CREATE TABLE IF NOT EXISTS jinryo01.js202511 LIKE cstemplate.jinryo_js;
CREATE TABLE IF NOT EXISTS jinryo01.jr202512 LIKE cstemplate.jinryo_jr;
CREATE TABLE IF NOT EXISTS jinryo01.jy202512 LIKE cstemplate.jinryo_jy;
CREATE TABLE IF NOT EXISTS jinryo01.js202512 LIKE cstemplate.jinryo_js;

-- The doctor, the patients (resident numbers stored as Encryptsql stores them, with the site key of
-- lib/dbcon.ini) and the codes with their prices.
INSERT IGNORE INTO cs2002.doctor (doctor_saup, doctor_code, doctor_myung, doctor_kwamok, doctor_name, doctor_ymd, doctor_jungji) VALUES
  ('01', '41', '조사의사', '01', '조사의사', '20000101', '');
INSERT IGNORE INTO cs2002.wj (wj_chart, wj_suname, wj_csuname, wj_jumin, wj_enctype, wj_post, wj_juso) VALUES
  ('95000001', '조사환자일', '조사환자일', HEX(AES_ENCRYPT('8501011234567', 'elvenix-site-key')), '1', '04524', '서울특별시 중구 세종대로 110'),
  ('95000002', '조사환자이', '조사환자이', HEX(AES_ENCRYPT('9203152345678', 'elvenix-site-key')), '1', '48058', '부산광역시 해운대구 센텀중앙로 79'),
  ('95000003', '조사환자삼', '조사환자삼', HEX(AES_ENCRYPT('0507073456789', 'elvenix-site-key')), '1', '61945', '광주광역시 서구 내방로 111');
INSERT IGNORE INTO cs2002.ys (ys_code, ys_myung, ys_yakgu, ys_hcode, ys_mcode, ys_hmcode) VALUES
  ('NHAA157', '초진진찰료', '1', '01', '01', '0101'), ('NHAB101', '입원료', '1', '02', '01', '0201'),
  ('NHDRUG1', '해열진통정', '3', '03', '01', '0301'), ('NHINJ1', '주사약', '4', '04', '01', '0401'),
  ('NHSUS1', '충수절제술', '1', '08', '21', '0821'), ('NHLAB1', '혈액검사', '1', '09', '01', '0901'),
  ('NHSONO1', '복부초음파', '1', '12', '40', '1240');
INSERT IGNORE INTO cs2002.jk (jk_code, jk_ymd, jk_ycode, jk_kormyung, jk_ildanga) VALUES
  ('NHAA157', '20250101', 'AA157', '초진진찰료', 17610), ('NHAB101', '20250101', 'AB101', '입원료', 50000),
  ('NHDRUG1', '20250101', '645301230', '해열진통정', 100), ('NHINJ1', '20250101', '641901630', '주사약', 1500),
  ('NHSUS1', '20250101', 'Q2860001', '충수절제술', 300000), ('NHLAB1', '20250101', 'B1010', '혈액검사', 3000),
  ('NHSONO1', '20250101', 'EB441', '복부초음파', 50000);

-- Admissions: chart 95000001 2025-06-02..06-05 (appendectomy), chart 95000002 2025-11-20..11-26.
INSERT IGNORE INTO cs2002.it (it_auto, it_chart, it_suname, it_ibymd, it_teymd, it_drgcode, it_jinchal, it_doload, it_ibload, it_etc2) VALUES
  (950001, '95000001', '조사환자일', '20250602', '20250605', '', '41', '1', '1', '0'),
  (950002, '95000002', '조사환자이', '20251120', '20251126', '', '41', '', '2', '0');
INSERT IGNORE INTO cs2002.ich (ch_chart, ch_ibymd, ch_startymd, ch_yuhyung, ch_saup, ch_gubun, ch_jabo) VALUES
  ('95000001', '20250602', '20250602', '04', '01', '2', '0'), ('95000002', '20251120', '20251120', '04', '01', '2', '0');
INSERT IGNORE INTO cs2002.bsh (bsh_chart, bsh_ibymd, bsh_ymd, bsh_jinchal) VALUES ('95000001', '20250602', '20250602', '41');

-- Outpatient visits: 95000003 on 05-27 (sample day), 95000002 on 06-10, 95000002 on 11-26 (sample day),
-- 95000003 on 12-15; the stays' first days are in jr too (weibgu 1). The tablets
-- of 05-27 are 2 a dose, 3 doses a day, for 5 days.
INSERT IGNORE INTO jinryo01.jr202505 (jr_auto, jr_saup, jr_weibgu, jr_chart, jr_yuhyung, jr_jinchal, jr_kwamok, jr_ymd, jr_dd, jr_suname) VALUES
  (950001, '01', '2', '95000003', '04', '41', '01', '20250527', '27', '조사환자삼');
INSERT IGNORE INTO jinryo01.jy202505 (jy_auto, jy_saup, jy_weibgu, jy_chart, jy_yuhyung, jy_jinchal, jy_ymd, jy_dd, jy_dup, jy_yscode, jy_hcode, jy_mcode, jy_gu, jy_wecode, jy_danga, jy_ilto, jy_haesu, jy_chongto) VALUES
  (950001, '01', '2', '95000003', '04', '41', '20250527', '27', 1, 'NHAA157', '01', '01', '', '', 17610, 1, 1, 1),
  (950002, '01', '2', '95000003', '04', '41', '20250527', '27', 2, 'NHDRUG1', '03', '01', '', '1', 100, 2, 3, 5),
  (950003, '01', '2', '95000003', '04', '41', '20250527', '27', 3, 'NHINJ1', '04', '01', '', '', 1500, 1, 1, 1);
INSERT IGNORE INTO jinryo01.js202505 (js_auto, js_saup, js_weibgu, js_chart, js_yuhyung, js_ymd, js_dd, js_dup, js_skcode) VALUES
  (950001, '01', '2', '95000003', '04', '20250527', '27', 1, 'J00');

INSERT IGNORE INTO jinryo01.jr202506 (jr_auto, jr_saup, jr_weibgu, jr_chart, jr_yuhyung, jr_jinchal, jr_kwamok, jr_ymd, jr_dd, jr_suname) VALUES
  (950001, '01', '1', '95000001', '04', '41', '01', '20250602', '02', '조사환자일'),
  (950002, '01', '2', '95000002', '04', '41', '01', '20250610', '10', '조사환자이');
INSERT IGNORE INTO jinryo01.jy202506 (jy_auto, jy_saup, jy_weibgu, jy_chart, jy_yuhyung, jy_jinchal, jy_ymd, jy_dd, jy_dup, jy_yscode, jy_hcode, jy_mcode, jy_gu, jy_wecode, jy_danga, jy_ilto, jy_haesu, jy_chongto) VALUES
  (950001, '01', '1', '95000001', '04', '41', '20250602', '02', 1, 'NHAB101', '02', '01', '', '', 50000, 1, 1, 3),
  (950002, '01', '1', '95000001', '04', '41', '20250603', '03', 1, 'NHSUS1', '08', '21', '', '', 300000, 1, 1, 1),
  (950003, '01', '1', '95000001', '04', '41', '20250603', '03', 2, 'NHINJ1', '04', '01', '', '1', 1500, 1, 1, 2),
  (950004, '01', '2', '95000002', '04', '41', '20250610', '10', 1, 'NHAA157', '01', '01', '', '', 17610, 1, 1, 1),
  (950005, '01', '2', '95000002', '04', '41', '20250610', '10', 2, 'NHDRUG1', '03', '01', '', '', 100, 1, 1, 3),
  (950006, '01', '2', '95000002', '04', '41', '20250610', '10', 3, 'NHDRUG1', '03', '01', '', '', 100, 1, 1, 3),
  (950007, '01', '2', '95000002', '04', '41', '20250610', '10', 4, 'NHSONO1', '12', '40', '1', '', 50000, 1, 1, 1);
INSERT IGNORE INTO jinryo01.js202506 (js_auto, js_saup, js_weibgu, js_chart, js_yuhyung, js_ymd, js_dd, js_dup, js_skcode) VALUES
  (950001, '01', '1', '95000001', '04', '20250602', '02', 1, 'K359'),
  (950002, '01', '2', '95000002', '04', '20250610', '10', 1, 'J00'),
  (950003, '01', '2', '95000002', '04', '20250610', '10', 2, 'R51');

INSERT IGNORE INTO jinryo01.jr202511 (jr_auto, jr_saup, jr_weibgu, jr_chart, jr_yuhyung, jr_jinchal, jr_kwamok, jr_ymd, jr_dd, jr_suname) VALUES
  (950001, '01', '1', '95000002', '04', '41', '01', '20251120', '20', '조사환자이'),
  (950002, '01', '2', '95000002', '04', '41', '01', '20251126', '26', '조사환자이');
INSERT IGNORE INTO jinryo01.jy202511 (jy_auto, jy_saup, jy_weibgu, jy_chart, jy_yuhyung, jy_jinchal, jy_ymd, jy_dd, jy_dup, jy_yscode, jy_hcode, jy_mcode, jy_gu, jy_wecode, jy_danga, jy_ilto, jy_haesu, jy_chongto) VALUES
  (950001, '01', '1', '95000002', '04', '41', '20251120', '20', 1, 'NHAB101', '02', '01', '', '', 50000, 1, 1, 6),
  (950002, '01', '2', '95000002', '04', '41', '20251126', '26', 1, 'NHAA157', '01', '01', '', '', 17610, 1, 1, 1);
INSERT IGNORE INTO jinryo01.js202511 (js_auto, js_saup, js_weibgu, js_chart, js_yuhyung, js_ymd, js_dd, js_dup, js_skcode) VALUES
  (950001, '01', '1', '95000002', '04', '20251120', '20', 1, 'I10'),
  (950002, '01', '2', '95000002', '04', '20251126', '26', 1, 'I10');

INSERT IGNORE INTO jinryo01.jr202512 (jr_auto, jr_saup, jr_weibgu, jr_chart, jr_yuhyung, jr_jinchal, jr_kwamok, jr_ymd, jr_dd, jr_suname) VALUES
  (950001, '01', '2', '95000003', '04', '41', '01', '20251215', '15', '조사환자삼');
INSERT IGNORE INTO jinryo01.jy202512 (jy_auto, jy_saup, jy_weibgu, jy_chart, jy_yuhyung, jy_jinchal, jy_ymd, jy_dd, jy_dup, jy_yscode, jy_hcode, jy_mcode, jy_gu, jy_wecode, jy_danga, jy_ilto, jy_haesu, jy_chongto) VALUES
  (950001, '01', '2', '95000003', '04', '41', '20251215', '15', 1, 'NHAA157', '01', '01', '', '', 17610, 1, 1, 1),
  (950002, '01', '2', '95000003', '04', '41', '20251215', '15', 2, 'NHLAB1', '09', '01', '', '', 3000, 1, 1, 1);
INSERT IGNORE INTO jinryo01.js202512 (js_auto, js_saup, js_weibgu, js_chart, js_yuhyung, js_ymd, js_dd, js_dup, js_skcode) VALUES
  (950001, '01', '2', '95000003', '04', '20251215', '15', 1, 'K297');
