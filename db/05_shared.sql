-- Code and patient tables that several groups of screens read (cs2002).
CREATE TABLE IF NOT EXISTS cs2002.kt (
  kt_code varchar(4) NOT NULL, kt_myung varchar(100) NOT NULL DEFAULT '', kt_kita varchar(10) NOT NULL DEFAULT '',
  PRIMARY KEY (kt_code));
CREATE TABLE IF NOT EXISTS cs2002.doctor (
  doctor_saup varchar(2) NOT NULL DEFAULT '01', doctor_code varchar(10) NOT NULL, doctor_myung varchar(50) NOT NULL DEFAULT '',
  doctor_kwamok varchar(2) NOT NULL DEFAULT '', doctor_name varchar(50) NOT NULL DEFAULT '',
  doctor_ymd varchar(8) NOT NULL DEFAULT '', doctor_jungji varchar(8) NOT NULL DEFAULT '',
  doctor_bubcode varchar(2) NOT NULL DEFAULT '', doctor_meonheo varchar(20) NOT NULL DEFAULT '',
  doctor_etc3 varchar(10) NOT NULL DEFAULT '', doctor_etc14 varchar(10) NOT NULL DEFAULT '', doctor_etc15 varchar(10) NOT NULL DEFAULT '',
  PRIMARY KEY (doctor_saup, doctor_code));
CREATE TABLE IF NOT EXISTS cs2002.computer (
  computer_name varchar(50) NOT NULL, computer_uname varchar(50) NOT NULL DEFAULT '', computer_bigo varchar(50) NOT NULL DEFAULT '',
  computer_ip varchar(50) NOT NULL DEFAULT '', computer_excludingmessages char(1) NULL DEFAULT '0',
  PRIMARY KEY (computer_name));
CREATE TABLE IF NOT EXISTS cs2002.bsbase (
  bsb_index char(1) NOT NULL, bsb_station varchar(10) NOT NULL, bsb_stationname varchar(50) NOT NULL DEFAULT '',
  bsb_ward varchar(10) NOT NULL DEFAULT '',
  PRIMARY KEY (bsb_index, bsb_station, bsb_ward));
CREATE TABLE IF NOT EXISTS cs2002.employee (
  emp_code varchar(20) NOT NULL, emp_name varchar(50) NOT NULL DEFAULT '', emp_bcode varchar(2) NOT NULL DEFAULT '',
  emp_userid varchar(20) NOT NULL DEFAULT '', emp_ymd varchar(8) NOT NULL DEFAULT '', emp_eymd varchar(8) NOT NULL DEFAULT '99991231',
  emp_dc char(1) NOT NULL DEFAULT '0', emp_etc1 varchar(50) NOT NULL DEFAULT '',
  PRIMARY KEY (emp_code));
CREATE TABLE IF NOT EXISTS cs2002.authnew (
  auth_index char(1) NOT NULL, auth_user varchar(20) NOT NULL, auth_procode varchar(50) NOT NULL,
  auth_promyung varchar(100) NOT NULL DEFAULT '', auth_proseq int NOT NULL DEFAULT 0, auth_auth varchar(3) NOT NULL DEFAULT '',
  auth_select char(1) NOT NULL DEFAULT '', auth_insert char(1) NOT NULL DEFAULT '', auth_update char(1) NOT NULL DEFAULT '',
  auth_delete char(1) NOT NULL DEFAULT '', auth_print char(1) NOT NULL DEFAULT '', auth_inuser varchar(20) NOT NULL DEFAULT '',
  auth_etc1 varchar(50) NOT NULL DEFAULT '', auth_etc2 varchar(50) NOT NULL DEFAULT '', auth_etc3 varchar(50) NOT NULL DEFAULT '',
  auth_gubun varchar(2) NOT NULL DEFAULT 'A',
  PRIMARY KEY (auth_index, auth_user, auth_procode, auth_gubun));
CREATE TABLE IF NOT EXISTS cs2002.authlog (
  auth_auto bigint NOT NULL AUTO_INCREMENT, auth_date varchar(14) NOT NULL DEFAULT '', auth_user varchar(20) NOT NULL DEFAULT '',
  auth_pro varchar(50) NOT NULL DEFAULT '', auth_promyung varchar(100) NOT NULL DEFAULT '', auth_type varchar(3) NOT NULL DEFAULT '',
  auth_proseq varchar(10) NOT NULL DEFAULT '', auth_gubun char(1) NOT NULL DEFAULT '', auth_auth varchar(3) NOT NULL DEFAULT '',
  auth_select char(1) NOT NULL DEFAULT '', auth_insert char(1) NOT NULL DEFAULT '', auth_update char(1) NOT NULL DEFAULT '',
  auth_delete char(1) NOT NULL DEFAULT '', auth_print char(1) NOT NULL DEFAULT '', auth_inuser varchar(20) NOT NULL DEFAULT '',
  auth_etc1 varchar(50) NOT NULL DEFAULT '', auth_etc2 varchar(50) NOT NULL DEFAULT '', auth_etc3 varchar(50) NOT NULL DEFAULT '',
  PRIMARY KEY (auth_auto));
CREATE TABLE IF NOT EXISTS cs2002.wj (
  wj_auto int NOT NULL AUTO_INCREMENT, wj_chart varchar(8) NOT NULL, wj_suname varchar(50) NOT NULL DEFAULT '',
  wj_csuname varchar(50) NOT NULL DEFAULT '', wj_jumin varchar(100) NOT NULL DEFAULT '', wj_enctype varchar(2) NOT NULL DEFAULT '',
  wj_tel varchar(20) NOT NULL DEFAULT '', wj_hptel varchar(20) NOT NULL DEFAULT '', wj_fymd varchar(8) NOT NULL DEFAULT '',
  wj_lymd varchar(8) NOT NULL DEFAULT '', wj_post varchar(6) NOT NULL DEFAULT '', wj_juso varchar(200) NOT NULL DEFAULT '',
  wj_chamgo text NULL, wj_memo text NULL, wj_birthday varchar(8) NOT NULL DEFAULT '', wj_sex char(1) NOT NULL DEFAULT '',
  wj_black tinyint NOT NULL DEFAULT 0,
  PRIMARY KEY (wj_auto), UNIQUE KEY (wj_chart));
CREATE TABLE IF NOT EXISTS cs2002.it (
  it_auto int NOT NULL AUTO_INCREMENT, it_chart varchar(8) NOT NULL DEFAULT '', it_suname varchar(50) NOT NULL DEFAULT '',
  it_ibymd varchar(8) NOT NULL DEFAULT '', it_teymd varchar(8) NOT NULL DEFAULT '', it_tetime varchar(6) NOT NULL DEFAULT '',
  it_drgcode varchar(10) NOT NULL DEFAULT '', it_sanggubun varchar(2) NOT NULL DEFAULT '', it_jinchal varchar(2) NOT NULL DEFAULT '',
  it_doload varchar(2) NOT NULL DEFAULT '', it_ibload varchar(2) NOT NULL DEFAULT '', it_etc2 char(1) NOT NULL DEFAULT '',
  it_bscode varchar(9) NOT NULL DEFAULT '', it_gubun varchar(2) NOT NULL DEFAULT '', it_highrisk char(1) NOT NULL DEFAULT '',
  it_jumin varchar(100) NOT NULL DEFAULT '', it_enctype varchar(2) NOT NULL DEFAULT '',
  PRIMARY KEY (it_auto));
CREATE TABLE IF NOT EXISTS cs2002.ich (
  ch_itauto int NOT NULL DEFAULT 0, ch_chart varchar(8) NOT NULL, ch_ibymd varchar(8) NOT NULL, ch_startymd varchar(8) NOT NULL DEFAULT '',
  ch_endymd varchar(8) NOT NULL DEFAULT '', ch_yuhyung varchar(2) NOT NULL DEFAULT '', ch_saup varchar(2) NOT NULL DEFAULT '01',
  ch_gubun char(1) NOT NULL DEFAULT '', ch_jabo char(1) NOT NULL DEFAULT '', ch_kwamok varchar(2) NOT NULL DEFAULT '',
  PRIMARY KEY (ch_chart, ch_ibymd, ch_startymd));
CREATE TABLE IF NOT EXISTS cs2002.ys (
  ys_code varchar(20) NOT NULL, ys_myung varchar(255) NOT NULL DEFAULT '', ys_yakgu varchar(1) NOT NULL DEFAULT '',
  ys_hcode varchar(2) NOT NULL DEFAULT '', ys_mcode varchar(2) NOT NULL DEFAULT '', ys_hmcode varchar(4) NOT NULL DEFAULT '',
  ys_jungji varchar(8) NOT NULL DEFAULT '', ys_etc4 varchar(10) NOT NULL DEFAULT '', ys_etc23 varchar(10) NOT NULL DEFAULT '',
  ys_etc24 varchar(20) NOT NULL DEFAULT '', ys_etc25 varchar(255) NOT NULL DEFAULT '',
  PRIMARY KEY (ys_code));
CREATE TABLE IF NOT EXISTS cs2002.jk (
  jk_code varchar(20) NOT NULL, jk_ymd varchar(8) NOT NULL, jk_ycode varchar(20) NOT NULL DEFAULT '',
  jk_kormyung varchar(255) NOT NULL DEFAULT '', jk_ildanga double NOT NULL DEFAULT 0, jk_bogu varchar(2) NOT NULL DEFAULT '',
  PRIMARY KEY (jk_code, jk_ymd));
-- yj: each code with its newest price row.
CREATE OR REPLACE VIEW cs2002.yj AS
  SELECT ys.*, jk.* FROM cs2002.ys ys JOIN cs2002.jk jk ON jk.jk_code = ys.ys_code
  AND jk.jk_ymd = (SELECT MAX(j2.jk_ymd) FROM cs2002.jk j2 WHERE j2.jk_code = ys.ys_code);
INSERT IGNORE INTO cs2002.kt (kt_code, kt_myung) VALUES ('1800', '부서'), ('1801', '원무과'), ('1806', '진료실'), ('1811', '병동'), ('1899', '전부서');
