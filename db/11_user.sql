-- Users and rights (frmUser, its rights controls, 기본권한, 권한일괄, 권한이력, 처리자등록).
-- member, kt, doctor, bsbase, employee, authnew and authlog are in 01_member.sql and 05_shared.sql.

-- pronew: the programs whose rights 사용자관리 grants (pro_index '2').
CREATE TABLE IF NOT EXISTS cs2002.pronew (
  pro_index char(1) NOT NULL, pro_code varchar(50) NOT NULL, pro_myung varchar(100) NOT NULL DEFAULT '',
  pro_hanbang char(1) NOT NULL DEFAULT '0', pro_etc1 varchar(10) NOT NULL DEFAULT '',
  pro_seq int NOT NULL DEFAULT 0, pro_group varchar(50) NOT NULL DEFAULT '', pro_subgroup varchar(50) NOT NULL DEFAULT '',
  pro_groupseq int NOT NULL DEFAULT 0, pro_subgroupseq int NOT NULL DEFAULT 0,
  PRIMARY KEY (pro_index, pro_code));

-- certificateform: certificate forms (제증명); ceruserauth: a user's rights on them (cua_dc '1' = withdrawn).
CREATE TABLE IF NOT EXISTS cs2002.certificateform (
  cf_form varchar(20) NOT NULL, cf_formname varchar(100) NOT NULL DEFAULT '', cf_jungji varchar(8) NOT NULL DEFAULT '99991231',
  PRIMARY KEY (cf_form, cf_jungji));
CREATE TABLE IF NOT EXISTS cs2002.ceruserauth (
  cua_id varchar(20) NOT NULL, cua_form varchar(20) NOT NULL, cua_formname varchar(100) NOT NULL DEFAULT '', cua_seq int NOT NULL DEFAULT 0,
  cua_auth char(1) NOT NULL DEFAULT '0', cua_read char(1) NOT NULL DEFAULT '0', cua_insert char(1) NOT NULL DEFAULT '0',
  cua_delete char(1) NOT NULL DEFAULT '0', cua_print char(1) NOT NULL DEFAULT '0', cua_certyn char(1) NOT NULL DEFAULT '',
  cua_dc char(1) NOT NULL DEFAULT '0', cua_inuser varchar(20) NOT NULL DEFAULT '', cua_upuser varchar(20) NOT NULL DEFAULT '',
  cua_dcuser varchar(20) NOT NULL DEFAULT '', cua_indate varchar(14) NOT NULL DEFAULT '', cua_update varchar(14) NOT NULL DEFAULT '',
  cua_dcdate varchar(14) NOT NULL DEFAULT '', cua_insign longblob NULL, cua_upsign longblob NULL, cua_dcsign longblob NULL,
  cua_incert text NULL, cua_upcert text NULL, cua_dccert text NULL,
  cua_etc1 varchar(50) NOT NULL DEFAULT '', cua_etc2 varchar(50) NOT NULL DEFAULT '', cua_etc3 varchar(50) NOT NULL DEFAULT '',
  cua_etc4 varchar(50) NOT NULL DEFAULT '', cua_etc5 varchar(50) NOT NULL DEFAULT '',
  PRIMARY KEY (cua_id, cua_form));

-- fixedformauth: a user's rights on the common (fixed) forms (ffa_dc '1' = withdrawn).
CREATE TABLE IF NOT EXISTS cs2002.fixedformauth (
  ffa_id varchar(20) NOT NULL, ffa_formcode varchar(20) NOT NULL, ffa_formname varchar(100) NOT NULL DEFAULT '',
  ffa_auth char(1) NOT NULL DEFAULT '0', ffa_read char(1) NOT NULL DEFAULT '0', ffa_insert char(1) NOT NULL DEFAULT '0',
  ffa_delete char(1) NOT NULL DEFAULT '0', ffa_print char(1) NOT NULL DEFAULT '0', ffa_dc char(1) NOT NULL DEFAULT '0',
  ffa_inuser varchar(20) NOT NULL DEFAULT '', ffa_upuser varchar(20) NOT NULL DEFAULT '', ffa_dcuser varchar(20) NOT NULL DEFAULT '',
  ffa_indate varchar(14) NOT NULL DEFAULT '', ffa_update varchar(14) NOT NULL DEFAULT '', ffa_dcdate varchar(14) NOT NULL DEFAULT '',
  ffa_etc1 varchar(50) NOT NULL DEFAULT '', ffa_etc2 varchar(50) NOT NULL DEFAULT '', ffa_etc3 varchar(50) NOT NULL DEFAULT '',
  ffa_etc4 varchar(50) NOT NULL DEFAULT '', ffa_etc5 varchar(50) NOT NULL DEFAULT '',
  PRIMARY KEY (ffa_id, ffa_formcode));

-- emr.mrform: the EMR forms; emr.emrusersform: the forms each user may write, in the user's order.
CREATE TABLE IF NOT EXISTS emr.mrform (
  mrf_code varchar(20) NOT NULL, mrf_name varchar(100) NOT NULL DEFAULT '', mrf_symd varchar(8) NOT NULL DEFAULT '',
  mrf_eymd varchar(8) NOT NULL DEFAULT '99991231', mrf_file varchar(200) NOT NULL DEFAULT '', mrf_username varchar(50) NOT NULL DEFAULT '',
  PRIMARY KEY (mrf_code));
CREATE TABLE IF NOT EXISTS emr.emrusersform (
  euf_user varchar(20) NOT NULL, euf_seq int NOT NULL DEFAULT 0, euf_mrfcode varchar(20) NOT NULL, euf_mrfname varchar(100) NOT NULL DEFAULT '',
  euf_etc1 varchar(50) NOT NULL DEFAULT '', euf_etc2 varchar(50) NOT NULL DEFAULT '', euf_etc3 varchar(50) NOT NULL DEFAULT '',
  euf_etc4 varchar(50) NOT NULL DEFAULT '', euf_etc5 varchar(50) NOT NULL DEFAULT '',
  PRIMARY KEY (euf_user, euf_mrfcode));

-- Seed: sub-departments of 원무과, two wards, a second user, programs and forms to grant,
-- and 원무과's default rights.
INSERT IGNORE INTO cs2002.kt (kt_code, kt_myung, kt_kita) VALUES ('1901', '접수', '01'), ('1902', '수납', '01');
INSERT IGNORE INTO cs2002.bsbase (bsb_index, bsb_station, bsb_stationname) VALUES ('1', '01', '1병동'), ('1', '02', '2병동');
-- USER01's password is elvenix1! (stored as its SHA256 hex, as pelnodexClickCrypt hashes it).
INSERT IGNORE INTO cs2002.member (user_id, user_pass, user_name, user_bu, user_jinchal, user_part, user_jungji, user_ymd, user_lock)
VALUES ('USER01', 'b63b45da07ee0aa79a4fea2d3e2855080f244bf4a95e410211bb398a1af8aa18', '홍길동', '01', '01', '0', '99981231', '20260101', '3');
INSERT IGNORE INTO cs2002.pronew (pro_index, pro_code, pro_myung, pro_seq, pro_group, pro_subgroup, pro_groupseq, pro_subgroupseq) VALUES
  ('2', 'A001', '접수', 1, '원무', '외래', 1, 1),
  ('2', 'A002', '수납', 1, '원무', '외래', 1, 2),
  ('2', 'A101', '입원수속', 1, '원무', '입원', 2, 1),
  ('2', 'B001', '사용자관리', 2, '관리', '사용자', 1, 1),
  ('2', 'I001', '제증명발행대장', 3, '제증명', '발행', 1, 1);
INSERT IGNORE INTO emr.mrform (mrf_code, mrf_name, mrf_symd, mrf_eymd) VALUES
  ('M001', '입원기록지', '20260101', '99991231'), ('M002', '경과기록지', '20260101', '99991231');
INSERT IGNORE INTO cs2002.certificateform (cf_form, cf_formname, cf_jungji) VALUES
  ('C01', '진단서', '99991231'), ('C02', '소견서', '99991231');
INSERT IGNORE INTO cs2002.authnew (auth_index, auth_user, auth_procode, auth_promyung, auth_proseq, auth_auth, auth_select,
  auth_insert, auth_update, auth_delete, auth_print, auth_gubun) VALUES
  ('0', '01', 'A001', '접수', 1, '1', '0', '0', '0', '0', '0', 'A'),
  ('0', '01', 'A002', '수납', 2, '0', '1', '0', '0', '0', '1', 'A');
-- Site settings these screens read: the manager password that unlocks 사용자관리, and the per-user
-- certificate mode (Setup30 'Y', Setup31 '1') in which 인증서 가져오기 shows.
INSERT IGNORE INTO cs2002.setup (setup_code, setup_value) VALUES ('PassWord', 'elvenix'), ('Setup30', 'Y'), ('Setup31', '1');
