-- Notes and others (frmMessage + SendView, frmOrderChang, frmDataExport, FrmPersonaloutput).
-- me is in 02_common.sql; member, kt, computer, bsbase, doctor, wj, it, ich, ys, jk in 01_member.sql and 05_shared.sql.

-- addorder: orders added after the day's prescription (ad_index '01' 약국, '03' 검사실, '10' PRN, '20' 컨설트, else 처방추가);
-- ad_bscode = ward 3 + room 4 + bed 2; ad_etc2 = '/'-joined category names (kt_myung of the xx00 codes).
CREATE TABLE IF NOT EXISTS cs2002.addorder (
  ad_auto int NOT NULL AUTO_INCREMENT, ad_index varchar(2) NOT NULL DEFAULT '', ad_bscode varchar(9) NOT NULL DEFAULT '',
  ad_ymd varchar(8) NOT NULL DEFAULT '', ad_chart varchar(8) NOT NULL DEFAULT '', ad_suname varchar(50) NOT NULL DEFAULT '',
  ad_message text NULL, ad_indate varchar(14) NOT NULL DEFAULT '', ad_etc2 varchar(200) NULL DEFAULT '',
  ad_jinchal varchar(10) NOT NULL DEFAULT '',
  PRIMARY KEY (ad_auto), UNIQUE KEY (ad_chart, ad_indate, ad_index));

-- bh: a patient's insurance rows (bh_yuhyung '04' 보험 … '09' 100%); jh: workplace codes and names.
CREATE TABLE IF NOT EXISTS cs2002.bh (
  bh_chart varchar(8) NOT NULL, bh_wjauto int NOT NULL DEFAULT 0, bh_chymd varchar(8) NOT NULL, bh_yuhyung varchar(2) NULL,
  bh_jongbl varchar(10) NULL DEFAULT '', bh_piboname varchar(50) NULL DEFAULT '', bh_jungno varchar(30) NULL DEFAULT '',
  bh_saupkiho varchar(20) NULL DEFAULT '', bh_pibojumin varchar(100) NOT NULL DEFAULT '', bh_enctype varchar(2) NOT NULL DEFAULT '',
  PRIMARY KEY (bh_chart, bh_chymd));
CREATE TABLE IF NOT EXISTS cs2002.jh (
  jh_saupkiho varchar(20) NOT NULL, jh_yuhyung varchar(2) NOT NULL, jh_saupmyung varchar(100) NOT NULL DEFAULT '',
  PRIMARY KEY (jh_saupkiho, jh_yuhyung));

-- The other tables Data Export writes out whole (SELECT *), in the main database.
CREATE TABLE IF NOT EXISTS cs2002.ns (
  ns_auto int NOT NULL AUTO_INCREMENT, ns_chart varchar(8) NOT NULL DEFAULT '', ns_ymd varchar(8) NOT NULL DEFAULT '',
  ns_jumin varchar(100) NOT NULL DEFAULT '', ns_enctype varchar(2) NOT NULL DEFAULT '', ns_neyong text NULL,
  PRIMARY KEY (ns_auto));
CREATE TABLE IF NOT EXISTS cs2002.vs (
  vs_auto int NOT NULL AUTO_INCREMENT, vs_chart varchar(8) NOT NULL DEFAULT '', vs_ymd varchar(8) NOT NULL DEFAULT '',
  vs_jumin varchar(100) NOT NULL DEFAULT '', vs_enctype varchar(2) NOT NULL DEFAULT '', vs_bp varchar(20) NOT NULL DEFAULT '',
  vs_bt double NOT NULL DEFAULT 0,
  PRIMARY KEY (vs_auto));
CREATE TABLE IF NOT EXISTS cs2002.progressnote (
  prog_auto int NOT NULL AUTO_INCREMENT, prog_chart varchar(8) NOT NULL DEFAULT '', prog_ymd varchar(8) NOT NULL DEFAULT '',
  prog_neyong text NULL, PRIMARY KEY (prog_auto));
CREATE TABLE IF NOT EXISTS cs2002.consult (
  con_auto int NOT NULL AUTO_INCREMENT, con_chart varchar(8) NOT NULL DEFAULT '', con_ymd varchar(8) NOT NULL DEFAULT '',
  con_neyong text NULL, PRIMARY KEY (con_auto));
CREATE TABLE IF NOT EXISTS cs2002.psygrouptherapy (
  pg_auto int NOT NULL AUTO_INCREMENT, pg_chart varchar(8) NOT NULL DEFAULT '', pg_ymd varchar(8) NOT NULL DEFAULT '',
  pg_neyong text NULL, PRIMARY KEY (pg_auto));
CREATE TABLE IF NOT EXISTS cs2002.psysingletherapy (
  ps_auto int NOT NULL AUTO_INCREMENT, ps_chart varchar(8) NOT NULL DEFAULT '', ps_ymd varchar(8) NOT NULL DEFAULT '',
  ps_neyong text NULL, PRIMARY KEY (ps_auto));
CREATE TABLE IF NOT EXISTS cs2002.mc (
  mc_code varchar(20) NOT NULL, mc_myung varchar(100) NOT NULL DEFAULT '', PRIMARY KEY (mc_code));
CREATE TABLE IF NOT EXISTS cs2002.mce (
  mce_code varchar(20) NOT NULL, mce_seq int NOT NULL DEFAULT 0, mce_ycode varchar(20) NOT NULL DEFAULT '',
  PRIMARY KEY (mce_code, mce_seq));
CREATE TABLE IF NOT EXISTS cs2002.mcc (
  mcc_code varchar(20) NOT NULL, mcc_memo text NULL, PRIMARY KEY (mcc_code));
CREATE TABLE IF NOT EXISTS cs2002.sjc (
  sjc_code varchar(20) NOT NULL, sjc_myung varchar(100) NOT NULL DEFAULT '', PRIMARY KEY (sjc_code));
CREATE TABLE IF NOT EXISTS cs2002.jd (
  jd_chart varchar(8) NOT NULL, jd_ymd varchar(8) NOT NULL, jd_time varchar(6) NOT NULL DEFAULT '',
  jd_suname varchar(50) NOT NULL DEFAULT '', PRIMARY KEY (jd_chart, jd_ymd));

-- Yearly and monthly tables come from their templates (TableCreate): sn<yyyy> of the main database from
-- cstemplate.sn; the visit tables of the per-business databases (WSREC.JinryoDir & "01" = jinryo01)
-- from cstemplate.jinryo_<table> (jr/jy/js shared with 14_hemo.sql; the columns the export reads are added).
CREATE TABLE IF NOT EXISTS cstemplate.sn (
  sn_auto int NOT NULL AUTO_INCREMENT, sn_chart varchar(8) NOT NULL DEFAULT '', sn_ymd varchar(8) NOT NULL DEFAULT '',
  sn_sinbunnum varchar(100) NOT NULL DEFAULT '', sn_enctype varchar(2) NOT NULL DEFAULT '', sn_money double NOT NULL DEFAULT 0,
  PRIMARY KEY (sn_auto));
CREATE TABLE IF NOT EXISTS cstemplate.jinryo_jr (
  jr_auto int NOT NULL AUTO_INCREMENT, jr_chart varchar(8) NOT NULL DEFAULT '', jr_ymd varchar(8) NOT NULL DEFAULT '',
  jr_suname varchar(50) NOT NULL DEFAULT '', PRIMARY KEY (jr_auto));
CREATE TABLE IF NOT EXISTS cstemplate.jinryo_jy (
  jy_auto int NOT NULL AUTO_INCREMENT, jy_chart varchar(8) NOT NULL DEFAULT '', jy_ymd varchar(8) NOT NULL DEFAULT '',
  jy_yscode varchar(20) NOT NULL DEFAULT '', PRIMARY KEY (jy_auto));
CREATE TABLE IF NOT EXISTS cstemplate.jinryo_js (
  js_auto int NOT NULL AUTO_INCREMENT, js_chart varchar(8) NOT NULL DEFAULT '', js_ymd varchar(8) NOT NULL DEFAULT '',
  js_skcode varchar(10) NOT NULL DEFAULT '', PRIMARY KEY (js_auto));
ALTER TABLE cstemplate.jinryo_jr ADD COLUMN IF NOT EXISTS jr_jumin varchar(100) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jr_enctype varchar(2) NOT NULL DEFAULT '', ADD COLUMN IF NOT EXISTS jr_yuhyung varchar(2) NOT NULL DEFAULT '';
ALTER TABLE cstemplate.jinryo_jy ADD COLUMN IF NOT EXISTS jy_dd varchar(2) NOT NULL DEFAULT '',
  ADD COLUMN IF NOT EXISTS jy_su double NOT NULL DEFAULT 0;
CREATE TABLE IF NOT EXISTS cstemplate.jinryo_jc (
  jc_auto int NOT NULL AUTO_INCREMENT, jc_chart varchar(8) NOT NULL DEFAULT '', jc_ymd varchar(8) NOT NULL DEFAULT '',
  jc_memo text NULL, PRIMARY KEY (jc_auto));
CREATE TABLE IF NOT EXISTS cstemplate.jinryo_jn (
  jn_auto int NOT NULL AUTO_INCREMENT, jn_chart varchar(8) NOT NULL DEFAULT '', jn_ymd varchar(8) NOT NULL DEFAULT '',
  jn_suname varchar(50) NOT NULL DEFAULT '', jn_jumin varchar(100) NOT NULL DEFAULT '', jn_enctype varchar(2) NOT NULL DEFAULT '',
  PRIMARY KEY (jn_auto));
CREATE TABLE IF NOT EXISTS cstemplate.jinryo_kb (
  kb_auto int NOT NULL AUTO_INCREMENT, kb_chart varchar(8) NOT NULL DEFAULT '', kb_ymd varchar(8) NOT NULL DEFAULT '',
  kb_no varchar(20) NOT NULL DEFAULT '', PRIMARY KEY (kb_auto));

CREATE TABLE IF NOT EXISTS cs2002.sn2023 LIKE cstemplate.sn;
CREATE DATABASE IF NOT EXISTS jinryo01 CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
CREATE TABLE IF NOT EXISTS jinryo01.jr202311 LIKE cstemplate.jinryo_jr;
CREATE TABLE IF NOT EXISTS jinryo01.jc202311 LIKE cstemplate.jinryo_jc;
CREATE TABLE IF NOT EXISTS jinryo01.jy202311 LIKE cstemplate.jinryo_jy;

-- Seed rows. Codes: departments 18xx (kt), insurance types 02xx (CodeMyungSeek "유형"), order categories xx00.
INSERT IGNORE INTO cs2002.kt (kt_code, kt_myung) VALUES
  ('0100', '약제과'), ('0300', '임상병리과'),
  ('0204', '보험'), ('0205', '의료급여'), ('0206', '일반'), ('0207', '자보'), ('0208', '산재'), ('0209', '100%');
-- Two users: a ward nurse (department 11, ward 05) and a doctor (06).
INSERT IGNORE INTO cs2002.member (user_id, user_name, user_bu, user_jinchal, user_part, user_jungji, user_ymd) VALUES
  ('NURSE01', '박간호', '11', '05', '1', '99991231', '20240101'),
  ('DOCTOR01', '김의사', '06', '01', '1', '99991231', '20240101');
-- Two workstations (department 2 + ward): the 5th ward's station and the front desk; a kiosk left out of notes.
INSERT IGNORE INTO cs2002.computer (computer_name, computer_uname, computer_bigo, computer_excludingmessages) VALUES
  ('WARD5-PC', '5병동 스테이션', '1105', '0'), ('DESK-PC', '원무 접수', '0100', '0'), ('KIOSK-PC', '무인수납기', '0100', '1');
-- Stations: index 1 lists them (notes), index 2 maps each to its wards (order changes).
INSERT IGNORE INTO cs2002.bsbase (bsb_index, bsb_station, bsb_stationname, bsb_ward) VALUES
  ('1', '05', '5병동', ''), ('2', '05', '5병동', '501'), ('2', '05', '5병동', '502');
INSERT IGNORE INTO cs2002.doctor (doctor_saup, doctor_code, doctor_myung, doctor_kwamok, doctor_name, doctor_ymd)
  VALUES ('01', 'D0001', '김의사', '01', '김의사', '20240101');

-- Three patients; resident numbers stored encrypted (HEX(AES_ENCRYPT(plain, EncKey of lib/dbcon.ini))), the third foreign.
INSERT IGNORE INTO cs2002.wj (wj_chart, wj_suname, wj_jumin, wj_enctype, wj_tel, wj_hptel, wj_fymd, wj_lymd, wj_post, wj_juso,
  wj_chamgo, wj_memo, wj_birthday, wj_sex) VALUES
  ('00009001', '홍길동', HEX(AES_ENCRYPT('8512031234567', 'elvenix-site-key')), '1', '02-123-4567', '010-1111-2222', '20240105', '20240120', '06236', '서울 강남구 테헤란로 1', '', '', '19851203', 'M'),
  ('00009002', '김영희', HEX(AES_ENCRYPT('9002152345678', 'elvenix-site-key')), '1', '', '010-3333-4444', '20240110', '20240110', '48058', '부산 해운대구 센텀로 2', '', '', '19900215', 'F'),
  ('00009003', '존스미스', HEX(AES_ENCRYPT('7707075123456', 'elvenix-site-key')), '1', '', '010-5555-6666', '20240115', '20240115', '06236', '서울 강남구 역삼로 3', '', '', '19770707', 'M');
INSERT IGNORE INTO cs2002.bh (bh_chart, bh_wjauto, bh_chymd, bh_yuhyung, bh_jongbl, bh_piboname, bh_jungno, bh_saupkiho, bh_pibojumin, bh_enctype)
  SELECT wj_chart, wj_auto, '20240105', '04', '1', wj_suname, '12345678901', '30001234', wj_jumin, '1' FROM cs2002.wj WHERE wj_chart = '00009001';
INSERT IGNORE INTO cs2002.bh (bh_chart, bh_wjauto, bh_chymd, bh_yuhyung, bh_jongbl, bh_piboname, bh_jungno, bh_saupkiho, bh_pibojumin, bh_enctype)
  SELECT wj_chart, wj_auto, '20240110', '06', '', wj_suname, '', '', '', '' FROM cs2002.wj WHERE wj_chart = '00009002';
INSERT IGNORE INTO cs2002.bh (bh_chart, bh_wjauto, bh_chymd, bh_yuhyung, bh_jongbl, bh_piboname, bh_jungno, bh_saupkiho, bh_pibojumin, bh_enctype)
  SELECT wj_chart, wj_auto, '20240115', '04', '1', wj_suname, '98765432100', '30001234', wj_jumin, '1' FROM cs2002.wj WHERE wj_chart = '00009003';
INSERT IGNORE INTO cs2002.jh (jh_saupkiho, jh_yuhyung, jh_saupmyung) VALUES ('30001234', '04', '한빛전자');

-- Orders added in the 5th ward and one for the pharmacy.
INSERT IGNORE INTO cs2002.addorder (ad_index, ad_bscode, ad_ymd, ad_chart, ad_suname, ad_message, ad_indate, ad_etc2, ad_jinchal) VALUES
  ('00', '501050101', '20240120', '00009001', '홍길동', '수액 추가', '20240120093000', '약제과/', '01'),
  ('10', '502050201', '20240120', '00009003', '존스미스', 'PRN 진통제', '20240120101500', '약제과/임상병리과/', '01'),
  ('01', '', '20240121', '00009002', '김영희', '약국 추가', '20240121140000', '약제과/', '01');

-- Notes: to ADMINISTRATOR by ID, and to this workstation (@@hostname = the program's COMNAME on this machine):
-- one unread, one D/C order notice, a progress (A) and a doctor-order (B) notice. Added once.
INSERT INTO cs2002.me (me_ymd, me_gubun, me_songsin, me_susin, me_time, me_neyong, me_chk, me_datagubun)
  SELECT DATE_FORMAT(CURDATE(), '%Y%m%d'), '1', 'NURSE01', 'ADMINISTRATOR', '09:10:00 100', '5병동 회의는 오후 3시입니다.', '0', ''
  FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM cs2002.me WHERE me_songsin = 'NURSE01' AND me_time = '09:10:00 100');
INSERT INTO cs2002.me (me_ymd, me_gubun, me_songsin, me_susin, me_time, me_neyong, me_chk, me_datagubun)
  SELECT DATE_FORMAT(CURDATE(), '%Y%m%d'), '', 'WARD5-PC', @@hostname, '09:20:00 200', '원무과 확인 바랍니다.', '0', ''
  FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM cs2002.me WHERE me_songsin = 'WARD5-PC' AND me_time = '09:20:00 200');
INSERT INTO cs2002.me (me_ymd, me_gubun, me_songsin, me_susin, me_time, me_neyong, me_chk, me_datagubun)
  SELECT '20240120', '', 'WARD5-PC', @@hostname, '11:00:00 300', '차트번호 : 00009001 홍길동 처방 삭제', '1', ''
  FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM cs2002.me WHERE me_songsin = 'WARD5-PC' AND me_time = '11:00:00 300');
INSERT INTO cs2002.me (me_ymd, me_gubun, me_songsin, me_susin, me_time, me_neyong, me_chk, me_datagubun)
  SELECT '20240120', '', 'WARD5-PC', @@hostname, '11:30:00 400', '00009001 홍길동 경과기록 작성', '1', 'A'
  FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM cs2002.me WHERE me_songsin = 'WARD5-PC' AND me_time = '11:30:00 400');
INSERT INTO cs2002.me (me_ymd, me_gubun, me_songsin, me_susin, me_time, me_neyong, me_chk, me_datagubun)
  SELECT '20240120', '', 'WARD5-PC', @@hostname, '11:40:00 500', '00009003 존스미스 의사지시 변경', '1', 'B'
  FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM cs2002.me WHERE me_songsin = 'WARD5-PC' AND me_time = '11:40:00 500');

-- Export rows: November 2023 for business 01 (visits of two patients, a note with a line break, 진료내역 in both halves).
INSERT IGNORE INTO cs2002.jd (jd_chart, jd_ymd, jd_time, jd_suname) VALUES ('00009001', '20231120', '090000', '홍길동');
INSERT IGNORE INTO cs2002.mc (mc_code, mc_myung) VALUES ('MC01', '감기세트');
INSERT IGNORE INTO cs2002.sjc (sjc_code, sjc_myung) VALUES ('S01', '두통');
INSERT INTO cs2002.ns (ns_chart, ns_ymd, ns_jumin, ns_enctype, ns_neyong)
  SELECT '00009001', '20231120', HEX(AES_ENCRYPT('8512031234567', 'elvenix-site-key')), '1', '활력징후 안정' FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM cs2002.ns WHERE ns_chart = '00009001' AND ns_ymd = '20231120');
INSERT INTO cs2002.sn2023 (sn_chart, sn_ymd, sn_sinbunnum, sn_enctype, sn_money)
  SELECT '00009001', '20231120', HEX(AES_ENCRYPT('8512031234567', 'elvenix-site-key')), '1', 15000 FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM cs2002.sn2023 WHERE sn_chart = '00009001');
INSERT INTO jinryo01.jr202311 (jr_chart, jr_ymd, jr_suname, jr_jumin, jr_enctype, jr_yuhyung)
  SELECT '00009001', '20231120', '홍길동', HEX(AES_ENCRYPT('8512031234567', 'elvenix-site-key')), '1', '04' FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM jinryo01.jr202311 WHERE jr_chart = '00009001');
INSERT INTO jinryo01.jr202311 (jr_chart, jr_ymd, jr_suname, jr_jumin, jr_enctype, jr_yuhyung)
  SELECT '00009002', '20231110', '김영희', HEX(AES_ENCRYPT('9002152345678', 'elvenix-site-key')), '1', '06' FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM jinryo01.jr202311 WHERE jr_chart = '00009002');
INSERT INTO jinryo01.jc202311 (jc_chart, jc_ymd, jc_memo)
  SELECT '00009001', '20231120', '재진\r\n다음 주 방문' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM jinryo01.jc202311);
INSERT INTO jinryo01.jy202311 (jy_chart, jy_ymd, jy_dd, jy_yscode, jy_su)
  SELECT '00009002', '20231110', '10', 'AA154', 1 FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM jinryo01.jy202311 WHERE jy_dd = '10');
INSERT INTO jinryo01.jy202311 (jy_chart, jy_ymd, jy_dd, jy_yscode, jy_su)
  SELECT '00009001', '20231120', '20', 'AA254', 1 FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM jinryo01.jy202311 WHERE jy_dd = '20');
