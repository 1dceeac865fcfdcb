-- The non-covered item report (frmNhicBigupUpload and the screens it opens): the report list, its run log, the
-- insurer's standard codes and their proposed matches, the diagnoses that are left out of the report, the
-- oriental-medicine code tables (hys/hjk/hyj beside ys/jk/yj of 05_shared.sql), the work table in `test`, and the
-- per-business visit database (WSREC.JinryoDir & saup = jinryo01) with its monthly jr/jy/js tables, which
-- TableCreate copies from cstemplate.jinryo_jr/jy/js. Seed: one report month (2026-03) of business 01.

-- nhicbiguplist: one row per visit (nbl_seqnumber) and non-covered item of the report month.
CREATE TABLE IF NOT EXISTS cs2002.nhicbiguplist (
  nbl_auto bigint NOT NULL AUTO_INCREMENT, nbl_ym varchar(6) NOT NULL DEFAULT '', nbl_seqnumber int NOT NULL DEFAULT 0,
  nbl_yoyangkiho varchar(10) NOT NULL DEFAULT '', nbl_chart varchar(8) NOT NULL DEFAULT '', nbl_inymd varchar(8) NOT NULL DEFAULT '',
  nbl_yuhyung varchar(2) NOT NULL DEFAULT '', nbl_weibgu char(1) NOT NULL DEFAULT '', nbl_suname varchar(50) NOT NULL DEFAULT '',
  nbl_birthday varchar(5) NOT NULL DEFAULT '', nbl_nhicyuhyung char(1) NOT NULL DEFAULT '', nbl_dept varchar(2) NOT NULL DEFAULT '',
  nbl_ibdays int NOT NULL DEFAULT 0, nbl_yh char(1) NOT NULL DEFAULT '', nbl_subject char(1) NOT NULL DEFAULT '',
  nbl_subjectname varchar(50) NOT NULL DEFAULT '', nbl_code varchar(20) NOT NULL DEFAULT '', nbl_name varchar(255) NOT NULL DEFAULT '',
  nbl_yscode varchar(20) NOT NULL DEFAULT '', nbl_ycode varchar(20) NOT NULL DEFAULT '', nbl_ysname varchar(255) NOT NULL DEFAULT '',
  nbl_yakgu varchar(1) NOT NULL DEFAULT '', nbl_hmcode varchar(2) NOT NULL DEFAULT '', nbl_gubun char(1) NOT NULL DEFAULT '',
  nbl_gubunname varchar(50) NOT NULL DEFAULT '', nbl_danga double NOT NULL DEFAULT 0, nbl_quantity double NOT NULL DEFAULT 0,
  nbl_kumak double NOT NULL DEFAULT 0, nbl_skcode1 varchar(10) NOT NULL DEFAULT '', nbl_skname1 varchar(255) NOT NULL DEFAULT '',
  nbl_skcode2 varchar(10) NOT NULL DEFAULT '', nbl_skname2 varchar(255) NOT NULL DEFAULT '', nbl_opcode varchar(20) NOT NULL DEFAULT '',
  nbl_opname varchar(255) NOT NULL DEFAULT '', nbl_etc1 varchar(50) NOT NULL DEFAULT '', nbl_etc2 varchar(50) NOT NULL DEFAULT '',
  nbl_etc3 varchar(50) NOT NULL DEFAULT '', nbl_etc4 varchar(50) NOT NULL DEFAULT '', nbl_etc5 varchar(50) NOT NULL DEFAULT '',
  PRIMARY KEY (nbl_auto), KEY (nbl_ym, nbl_yoyangkiho, nbl_chart));
-- nhicbiguplog: one row per build (조회) with its counts.
CREATE TABLE IF NOT EXISTS cs2002.nhicbiguplog (
  nbl_auto bigint NOT NULL AUTO_INCREMENT, nbl_saup varchar(2) NOT NULL DEFAULT '', nbl_ym varchar(6) NOT NULL DEFAULT '',
  nbl_computer varchar(100) NOT NULL DEFAULT '', nbl_userid varchar(20) NOT NULL DEFAULT '', nbl_sdate varchar(14) NOT NULL DEFAULT '',
  nbl_mdate varchar(14) NOT NULL DEFAULT '', nbl_edate varchar(14) NOT NULL DEFAULT '', nbl_totalcount int NOT NULL DEFAULT 0,
  nbl_bigupcount int NOT NULL DEFAULT 0, nbl_errorcount int NOT NULL DEFAULT 0, nbl_errorcodecount int NOT NULL DEFAULT 0,
  nbl_etc1 varchar(50) NOT NULL DEFAULT '', nbl_etc2 varchar(50) NOT NULL DEFAULT '', nbl_etc3 varchar(50) NOT NULL DEFAULT '',
  nbl_etc4 varchar(50) NOT NULL DEFAULT '', nbl_etc5 varchar(50) NOT NULL DEFAULT '',
  PRIMARY KEY (nbl_auto), KEY (nbl_saup, nbl_ym));
-- bigupbase: the insurer's standard non-covered codes, valid from bb_ymd to bb_eymd.
CREATE TABLE IF NOT EXISTS cs2002.bigupbase (
  bb_code varchar(20) NOT NULL, bb_seq int NOT NULL DEFAULT 0, bb_ymd varchar(8) NOT NULL DEFAULT '', bb_eymd varchar(8) NOT NULL DEFAULT '99991231',
  bb_name varchar(500) NOT NULL DEFAULT '', bb_lclass varchar(255) NOT NULL DEFAULT '', bb_mclass varchar(255) NOT NULL DEFAULT '',
  bb_sclass varchar(255) NOT NULL DEFAULT '', bb_subject char(1) NOT NULL DEFAULT '', bb_subjectname1 varchar(100) NOT NULL DEFAULT '',
  bb_subjectname2 varchar(100) NOT NULL DEFAULT '', bb_gubun char(1) NOT NULL DEFAULT '', bb_gubunname varchar(50) NOT NULL DEFAULT '',
  bb_medical char(1) NOT NULL DEFAULT '', bb_dental char(1) NOT NULL DEFAULT '', bb_herb char(1) NOT NULL DEFAULT '',
  bb_etc1 varchar(50) NOT NULL DEFAULT '', bb_etc2 varchar(50) NOT NULL DEFAULT '', bb_etc3 varchar(50) NOT NULL DEFAULT '',
  bb_etc4 varchar(50) NOT NULL DEFAULT '', bb_etc5 varchar(50) NOT NULL DEFAULT '',
  PRIMARY KEY (bb_code, bb_seq));
-- bigupmatchcode: a proposed standard code (or exclusion) for claim codes starting with bmc_ycode.
CREATE TABLE IF NOT EXISTS cs2002.bigupmatchcode (
  bmc_exception char(1) NOT NULL DEFAULT '0', bmc_ycode varchar(20) NOT NULL, bmc_len int NOT NULL DEFAULT 0,
  bmc_gubunname varchar(50) NOT NULL DEFAULT '', bmc_subjectname1 varchar(100) NOT NULL DEFAULT '', bmc_lclass varchar(255) NOT NULL DEFAULT '',
  bmc_mclass varchar(255) NOT NULL DEFAULT '', bmc_sclass varchar(255) NOT NULL DEFAULT '', bmc_subject char(1) NOT NULL DEFAULT '',
  bmc_code varchar(20) NOT NULL DEFAULT '', bmc_medical char(1) NOT NULL DEFAULT '', bmc_dental char(1) NOT NULL DEFAULT '',
  bmc_herb char(1) NOT NULL DEFAULT '', bmc_etc1 varchar(50) NOT NULL DEFAULT '', bmc_etc2 varchar(50) NOT NULL DEFAULT '',
  bmc_etc3 varchar(50) NOT NULL DEFAULT '', bmc_etc4 varchar(50) NOT NULL DEFAULT '', bmc_etc5 varchar(50) NOT NULL DEFAULT '',
  PRIMARY KEY (bmc_ycode, bmc_code));
-- nhicexsk: diagnoses the report leaves blank (nes_relcode lists related codes).
CREATE TABLE IF NOT EXISTS cs2002.nhicexsk (
  nes_skcode varchar(10) NOT NULL, nes_relcode varchar(500) NOT NULL DEFAULT '',
  PRIMARY KEY (nes_skcode));
-- Oriental-medicine codes and prices: as ys/jk/yj, with the non-point flag in ys_notjumsu.
CREATE TABLE IF NOT EXISTS cs2002.hys LIKE cs2002.ys;
ALTER TABLE cs2002.hys ADD COLUMN IF NOT EXISTS ys_notjumsu varchar(1) NOT NULL DEFAULT '';
CREATE TABLE IF NOT EXISTS cs2002.hjk LIKE cs2002.jk;
CREATE OR REPLACE VIEW cs2002.hyj AS
  SELECT ys.*, jk.* FROM cs2002.hys ys JOIN cs2002.hjk jk ON jk.jk_code = ys.ys_code
  AND jk.jk_ymd = (SELECT MAX(j2.jk_ymd) FROM cs2002.hjk j2 WHERE j2.jk_code = ys.ys_code);
-- The unmapped codes of the last build, test.biguperror<computer name>, as firstSetting creates it.
SET @bel = CONCAT('CREATE TABLE IF NOT EXISTS test.`biguperror', @@hostname, '` (bel_yh VARCHAR(1) NOT NULL, bel_yscode VARCHAR(20) NOT NULL, ',
  'bel_ycode VARCHAR(20) NOT NULL, bel_ysname VARCHAR(255) NOT NULL, bel_yakgu VARCHAR(1) NOT NULL, bel_hmcode VARCHAR(4) NOT NULL, ',
  'PRIMARY KEY (bel_yh, bel_yscode))');
PREPARE bel FROM @bel;
EXECUTE bel;
DEALLOCATE PREPARE bel;

-- Templates of the monthly visit tables (the same base as 14_hemo.sql) and the columns the report reads.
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
ALTER TABLE cstemplate.jinryo_jr
  ADD COLUMN IF NOT EXISTS jr_yuhyung varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jr_chojae varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jr_age int NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS jr_jumin varchar(100) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jr_enctype varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jr_kwamok varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jr_toyak int NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS jr_gongsang varchar(1) NOT NULL DEFAULT '0';
ALTER TABLE cstemplate.jinryo_jy
  ADD COLUMN IF NOT EXISTS jy_yuhyung varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_myung varchar(255) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_danga double NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS jy_ilto double NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS jy_chongto double NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS jy_gu varchar(1) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_hcode varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_mcode varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_etc4 varchar(10) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_simya varchar(1) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_yongbup varchar(10) NOT NULL DEFAULT '';
ALTER TABLE cstemplate.jinryo_js
  ADD COLUMN IF NOT EXISTS js_yuhyung varchar(2) NOT NULL DEFAULT '';
CREATE DATABASE IF NOT EXISTS jinryo01 CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
CREATE TABLE IF NOT EXISTS jinryo01.jr202603 LIKE cstemplate.jinryo_jr;
CREATE TABLE IF NOT EXISTS jinryo01.jy202603 LIKE cstemplate.jinryo_jy;
CREATE TABLE IF NOT EXISTS jinryo01.js202603 LIKE cstemplate.jinryo_js;
ALTER TABLE jinryo01.jr202603
  ADD COLUMN IF NOT EXISTS jr_yuhyung varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jr_chojae varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jr_age int NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS jr_jumin varchar(100) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jr_enctype varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jr_kwamok varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jr_toyak int NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS jr_gongsang varchar(1) NOT NULL DEFAULT '0';
ALTER TABLE jinryo01.jy202603
  ADD COLUMN IF NOT EXISTS jy_yuhyung varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_myung varchar(255) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_danga double NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS jy_ilto double NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS jy_chongto double NOT NULL DEFAULT 0,
  ADD COLUMN IF NOT EXISTS jy_gu varchar(1) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_hcode varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_mcode varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_etc4 varchar(10) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_simya varchar(1) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_yongbup varchar(10) NOT NULL DEFAULT '';
ALTER TABLE jinryo01.js202603
  ADD COLUMN IF NOT EXISTS js_yuhyung varchar(2) NOT NULL DEFAULT '';

-- Seed, report month 2026-03 of business 01 (a clinic: March only).
INSERT IGNORE INTO cs2002.doctor (doctor_saup, doctor_code, doctor_myung, doctor_kwamok, doctor_ymd) VALUES ('01', 'BG01', '비급여의사', '01', '20200101');
-- Non-covered codes: BG001 mapped to CZ0001, BG002 not mapped (its claim code has a proposal), BG003 excluded;
-- N0711 a covered surgery.
INSERT IGNORE INTO cs2002.ys (ys_code, ys_myung, ys_yakgu, ys_hcode, ys_mcode, ys_hmcode, ys_etc4, ys_etc23, ys_etc24, ys_etc25) VALUES
  ('BG001', '도수치료', '1', '01', '01', '0101', '1', '1', 'CZ0001', '41도수치료'),
  ('BG002', '일회용 수술재료', '8', '08', '01', '0801', '1', '0', '', ''),
  ('BG003', '영양주사', '1', '04', '01', '0401', '1', '2', '', ''),
  ('N0711', '슬관절 수술', '1', '08', '21', '0821', '', '', '', '');
INSERT IGNORE INTO cs2002.jk (jk_code, jk_ymd, jk_ycode, jk_kormyung, jk_ildanga, jk_bogu) VALUES
  ('BG001', '20260101', 'BG001', '도수치료', 50000, '3'), ('BG002', '20260101', 'BG002A01', '일회용 수술재료', 12000, '3'),
  ('BG003', '20260101', 'BG003', '영양주사', 30000, '3'), ('N0711', '20260101', 'N0711', '슬관절 수술', 300000, '1');
INSERT IGNORE INTO cs2002.bigupbase (bb_code, bb_seq, bb_ymd, bb_eymd, bb_name, bb_lclass, bb_mclass, bb_sclass, bb_subject, bb_gubun, bb_medical) VALUES
  ('CZ0001', 1, '20200101', '99991231', '도수치료', '행위', '재활', '도수치료', '4', '1', 'Y'),
  ('CZ0002', 1, '20200101', '99991231', '일회용 수술재료 세트', '치료재료', '수술', '일회용', '4', '2', 'Y'),
  ('CZ0003', 1, '20200101', '99991231', '일반진단서', '제증명', '진단서', '일반', '5', '4', 'Y');
INSERT IGNORE INTO cs2002.bigupmatchcode (bmc_exception, bmc_ycode, bmc_len, bmc_subject, bmc_code) VALUES ('0', 'BG002A01', 8, '4', 'CZ0002');
INSERT IGNORE INTO cs2002.nhicexsk (nes_skcode, nes_relcode) VALUES ('J00', '');
-- Stays: 90000002 admitted and discharged in March (6 days), 90000003 admitted in March and still in (9999),
-- 90000004 admitted in February and still in (8888).
INSERT IGNORE INTO cs2002.it (it_auto, it_chart, it_suname, it_ibymd, it_teymd, it_highrisk) VALUES
  (913002, '90000002', '비급여이', '20260310', '20260315', '0'), (913003, '90000003', '비급여삼', '20260320', '', '0'),
  (913004, '90000004', '비급여사', '20260215', '', '0');
INSERT IGNORE INTO cs2002.ich (ch_itauto, ch_chart, ch_ibymd, ch_startymd, ch_endymd, ch_yuhyung, ch_saup, ch_jabo, ch_kwamok) VALUES
  (913002, '90000002', '20260310', '20260310', '20260315', '04', '01', '0', '01'),
  (913003, '90000003', '20260320', '20260320', '', '04', '01', '0', '01'),
  (913004, '90000004', '20260215', '20260215', '', '04', '01', '0', '01');
-- Visits (resident numbers stored encrypted under the site key of lib/dbcon.ini) and their items.
INSERT IGNORE INTO jinryo01.jr202603 (jr_auto, jr_chart, jr_ymd, jr_saup, jr_weibgu, jr_jinchal, jr_suname, jr_yuhyung, jr_chojae, jr_age, jr_jumin, jr_enctype, jr_kwamok, jr_toyak, jr_gongsang, jr_dc) VALUES
  (913001, '90000001', '20260305', '01', '2', '01', '비급여일', '04', '1', 41, HEX(AES_ENCRYPT('8501011234567', 'elvenix-site-key')), '1', '01', 0, '0', '0'),
  (913002, '90000001', '20260312', '01', '2', '01', '비급여일', '04', '2', 41, HEX(AES_ENCRYPT('8501011234567', 'elvenix-site-key')), '1', '01', 0, '0', '0'),
  (913003, '90000002', '20260311', '01', '1', '01', '비급여이', '04', '1', 56, HEX(AES_ENCRYPT('7003152234567', 'elvenix-site-key')), '1', '01', 0, '0', '0'),
  (913004, '90000003', '20260321', '01', '1', '01', '비급여삼', '04', '1', 6, HEX(AES_ENCRYPT('2001013234567', 'elvenix-site-key')), '1', '01', 0, '0', '0'),
  (913005, '90000004', '20260305', '01', '1', '01', '비급여사', '04', '1', 66, HEX(AES_ENCRYPT('6005051234567', 'elvenix-site-key')), '1', '01', 0, '0', '0');
INSERT IGNORE INTO jinryo01.jy202603 (jy_auto, jy_jrauto, jy_chart, jy_ymd, jy_saup, jy_weibgu, jy_yuhyung, jy_yscode, jy_myung, jy_danga, jy_ilto, jy_chongto, jy_gu, jy_hcode, jy_mcode, jy_dc) VALUES
  (913001, 913001, '90000001', '20260305', '01', '2', '04', 'BG001', '도수치료', 50000, 1, 2, '2', '01', '01', '0'),
  (913002, 913001, '90000001', '20260305', '01', '2', '04', 'BG001', '도수치료', 50000, 1, 1, '2', '01', '01', '0'),
  (913003, 913001, '90000001', '20260305', '01', '2', '04', 'BG002', '일회용 수술재료', 12000, 1, 1, '2', '08', '01', '0'),
  (913004, 913001, '90000001', '20260305', '01', '2', '04', 'BG003', '영양주사', 30000, 1, 1, '2', '04', '01', '0'),
  (913005, 913002, '90000001', '20260312', '01', '2', '04', 'BG001', '도수치료', 50000, 1, 1, '2', '01', '01', '0'),
  (913006, 913003, '90000002', '20260311', '01', '1', '04', 'BG001', '도수치료', 50000, 1, 1, '2', '01', '01', '0'),
  (913007, 913003, '90000002', '20260311', '01', '1', '04', 'N0711', '슬관절 수술', 300000, 1, 1, '1', '08', '21', '0'),
  (913008, 913004, '90000003', '20260321', '01', '1', '04', 'BG001', '도수치료', 50000, 1, 1, '2', '01', '01', '0'),
  (913009, 913005, '90000004', '20260305', '01', '1', '04', 'BG001', '도수치료', 50000, 1, 1, '2', '01', '01', '0');
INSERT IGNORE INTO jinryo01.js202603 (js_auto, js_saup, js_chart, js_weibgu, js_yuhyung, js_ymd, js_dup, js_skcode, js_etc4) VALUES
  (913001, '01', '90000001', '2', '04', '20260305', 1, 'M5456', '요추 염좌'), (913002, '01', '90000001', '2', '04', '20260305', 2, 'J00', '감기');
