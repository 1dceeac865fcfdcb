-- The common library's tables (lib/pelnodexModCommon): site setup, businesses, the baselist settings,
-- their change log, the program login log, the error log, the data-change log, notes, and the database of table
-- templates that TableCreate copies monthly tables from.
CREATE DATABASE IF NOT EXISTS cstemplate CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;

-- WSREC: one row per field of the site record (setup_code = field name).
CREATE TABLE IF NOT EXISTS cs2002.setup (
  setup_code varchar(50) NOT NULL,
  setup_value varchar(200) NOT NULL DEFAULT '',
  PRIMARY KEY (setup_code)
);
INSERT IGNORE INTO cs2002.setup (setup_code, setup_value) VALUES
  ('JinryoDir', 'jinryo'), ('MisDir', 'han'), ('BackUpDir', 'backup'), ('HanbangYn', 'N'), ('HanLocalYn', 'N'),
  ('Setup153', 'Y'), ('Setup237', '1'), ('UseCommonForm', 'Y');

-- WKSREC: the businesses (saup_no 1 = the first) and their per-business setup values.
CREATE TABLE IF NOT EXISTS cs2002.saup (
  saup_no varchar(2) NOT NULL,
  saup_yoyangno varchar(8) NOT NULL DEFAULT '',
  saup_name varchar(100) NOT NULL DEFAULT '',
  PRIMARY KEY (saup_no)
);
INSERT IGNORE INTO cs2002.saup (saup_no, saup_yoyangno, saup_name) VALUES ('01', '11100001', '본원');
CREATE TABLE IF NOT EXISTS cs2002.saupsetup (
  ss_saup varchar(2) NOT NULL,
  ss_code varchar(3) NOT NULL,
  ss_value varchar(200) NOT NULL DEFAULT '',
  PRIMARY KEY (ss_saup, ss_code)
);

-- clsBaseList / BaseListR / BaseListData: settings rows keyed by (bl_gubun, bl_code).
CREATE TABLE IF NOT EXISTS cs2002.baselist (
  bl_gubun varchar(100) NOT NULL,
  bl_code varchar(100) NOT NULL DEFAULT '',
  bl_myung text NULL,
  bl_user varchar(20) NOT NULL DEFAULT '',
  bl_etc1 text NULL,
  bl_etc2 text NULL,
  bl_etc3 text NULL,
  bl_etc4 text NULL,
  bl_etc5 text NULL,
  bl_encdata text NULL,
  bl_blob longblob NULL,
  PRIMARY KEY (bl_gubun, bl_code)
);
CREATE TABLE IF NOT EXISTS cs2002log.baselistlog (
  bl_auto int NOT NULL AUTO_INCREMENT,
  bl_logdatetime varchar(19) NOT NULL DEFAULT '',
  bl_loggubun char(1) NOT NULL DEFAULT '',
  bl_loguser varchar(20) NOT NULL DEFAULT '',
  bl_logcomputer varchar(100) NOT NULL DEFAULT '',
  bl_logsign varchar(100) NOT NULL DEFAULT '',
  bl_logtext text NULL,
  bl_gubun varchar(100) NOT NULL DEFAULT '',
  bl_code varchar(100) NOT NULL DEFAULT '',
  bl_myung text NULL,
  bl_user varchar(20) NOT NULL DEFAULT '',
  bl_etc1 text NULL,
  bl_etc2 text NULL,
  bl_etc3 text NULL,
  bl_etc4 text NULL,
  bl_etc5 text NULL,
  bl_encdata text NULL,
  bl_blob longblob NULL,
  PRIMARY KEY (bl_auto),
  KEY (bl_logdatetime)
);

-- LoginLogInsert / LoginLogInsert_Out.
CREATE TABLE IF NOT EXISTS cs2002log.loginlog (
  ll_auto bigint NOT NULL AUTO_INCREMENT,
  ll_id varchar(20) NOT NULL DEFAULT '',
  ll_name varchar(50) NOT NULL DEFAULT '',
  ll_computer varchar(100) NOT NULL DEFAULT '',
  ll_program varchar(100) NOT NULL DEFAULT '',
  ll_indate datetime NULL,
  ll_outdate datetime NULL,
  PRIMARY KEY (ll_auto)
);

-- ErrLog / ErrLog2.
CREATE TABLE IF NOT EXISTS cs2002log.errlog (
  el_auto bigint NOT NULL AUTO_INCREMENT,
  el_datetime datetime NULL,
  el_computer varchar(100) NOT NULL DEFAULT '',
  el_program varchar(100) NOT NULL DEFAULT '',
  el_where varchar(200) NOT NULL DEFAULT '',
  el_text text NULL,
  PRIMARY KEY (el_auto)
);


-- CsLog.Save: data-change log (MemberLogRepository reads the member rows' password changes from it).
CREATE TABLE IF NOT EXISTS cs2002log.cslog (
  cl_auto bigint NOT NULL AUTO_INCREMENT,
  cl_datetime varchar(14) NOT NULL DEFAULT '',
  cl_db varchar(50) NOT NULL DEFAULT '',
  cl_table varchar(100) NOT NULL DEFAULT '',
  cl_kind varchar(20) NOT NULL DEFAULT '',
  cl_key varchar(100) NOT NULL DEFAULT '',
  cl_user varchar(20) NOT NULL DEFAULT '',
  cl_computer varchar(100) NOT NULL DEFAULT '',
  cl_memo text NULL,
  cl_row mediumtext NULL,
  PRIMARY KEY (cl_auto),
  KEY (cl_table, cl_kind)
);

-- MeData: the notes.
CREATE TABLE IF NOT EXISTS cs2002.me (
  me_auto bigint NOT NULL AUTO_INCREMENT,
  me_ymd varchar(8) NOT NULL DEFAULT '',
  me_gubun varchar(2) NOT NULL DEFAULT '',
  me_songsin varchar(100) NOT NULL DEFAULT '',
  me_susin varchar(100) NOT NULL DEFAULT '',
  me_time varchar(20) NOT NULL DEFAULT '',
  me_neyong text NULL,
  me_chk varchar(2) NOT NULL DEFAULT '0',
  me_datagubun varchar(10) NOT NULL DEFAULT '',
  PRIMARY KEY (me_auto),
  KEY (me_ymd)
);

-- clsCommon.GonghyuCheck: public holidays besides Sundays.
CREATE TABLE IF NOT EXISTS cs2002.gonghyu (
  gh_ymd varchar(8) NOT NULL,
  gh_myung varchar(50) NOT NULL DEFAULT '',
  PRIMARY KEY (gh_ymd)
);

-- clsCalcModule.getJumdanga: point unit prices from jd_ymd on (saup/yuhyung '' = all).
CREATE TABLE IF NOT EXISTS cs2002.jumdanga (
  jd_saup varchar(2) NOT NULL DEFAULT '',
  jd_yuhyung varchar(2) NOT NULL DEFAULT '',
  jd_hanbang varchar(1) NOT NULL DEFAULT '0',
  jd_ymd varchar(8) NOT NULL,
  jd_danga double NOT NULL DEFAULT 0,
  PRIMARY KEY (jd_saup, jd_yuhyung, jd_hanbang, jd_ymd)
);

-- modCommon.bshJinchalSeek: the ward history of inpatient stays (attending doctor from bsh_ymd on).
CREATE TABLE IF NOT EXISTS cs2002.bsh (
  bsh_chart varchar(8) NOT NULL,
  bsh_ibymd varchar(8) NOT NULL,
  bsh_ymd varchar(8) NOT NULL,
  bsh_bscode varchar(9) NOT NULL DEFAULT '',
  bsh_jinchal varchar(10) NOT NULL DEFAULT '',
  PRIMARY KEY (bsh_chart, bsh_ibymd, bsh_ymd)
);

-- modCommon.roomClassCodeSeek: the beds (ward, room-class fee code) from bs_ymd on.
CREATE TABLE IF NOT EXISTS cs2002.bs (
  bs_code varchar(9) NOT NULL,
  bs_ymd varchar(8) NOT NULL,
  bs_ward varchar(10) NOT NULL DEFAULT '',
  bs_class varchar(20) NOT NULL DEFAULT '',
  PRIMARY KEY (bs_code, bs_ymd)
);
