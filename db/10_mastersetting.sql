-- 관리자설정 (frmMasterSetting and its pages): the tables the pages make on demand (templates for TableCreate),
-- the common-form list, and the seed rows a first open needs. baselist and cs2002log.baselistlog are the library's (02).

-- makefixform: the common forms listed on the 공통서식 page (made from its template when missing).
CREATE TABLE IF NOT EXISTS cstemplate.makefixform (
  mff_code varchar(10) NOT NULL, mff_name varchar(100) NOT NULL DEFAULT '', mff_sayonggubun char(1) NOT NULL DEFAULT '1',
  mff_etc1 varchar(50) NOT NULL DEFAULT '', mff_etc2 varchar(50) NOT NULL DEFAULT '',
  PRIMARY KEY (mff_code));
CREATE TABLE IF NOT EXISTS cs2002.makefixform LIKE cstemplate.makefixform;
INSERT IGNORE INTO cs2002.makefixform (mff_code, mff_name, mff_sayonggubun) VALUES
  ('F1', '낙상위험도평가', '1'), ('F2', '욕창위험도평가', '1'), ('F10', '퇴원요약지', '0');

-- interface.intfresult: results sent by the height scale / BP meter (연동관련 › 신장계혈압계연동; PLManager adds the BP columns).
CREATE TABLE IF NOT EXISTS cstemplate.intfresult (
  ir_auto int NOT NULL AUTO_INCREMENT, ir_datetime datetime NULL, ir_chart varchar(8) NOT NULL DEFAULT '',
  ir_device varchar(20) NOT NULL DEFAULT '', ir_height varchar(10) NOT NULL DEFAULT '', ir_weight varchar(10) NOT NULL DEFAULT '',
  ir_bmi varchar(10) NOT NULL DEFAULT '', ir_done char(1) NOT NULL DEFAULT '0',
  PRIMARY KEY (ir_auto));

-- 첩약건강보험 / 자동차보험: the herbal-medicine tables and their log twins (herbsTableCreate).
CREATE TABLE IF NOT EXISTS cstemplate.herbscalc (hc_auto int NOT NULL AUTO_INCREMENT, hc_chart varchar(8) NOT NULL DEFAULT '', hc_ymd varchar(8) NOT NULL DEFAULT '', PRIMARY KEY (hc_auto));
CREATE TABLE IF NOT EXISTS cstemplate.herbscd LIKE cstemplate.herbscalc;
CREATE TABLE IF NOT EXISTS cstemplate.herbscdl LIKE cstemplate.herbscalc;
CREATE TABLE IF NOT EXISTS cstemplate.herbsin LIKE cstemplate.herbscalc;
CREATE TABLE IF NOT EXISTS cstemplate.herbsroom LIKE cstemplate.herbscalc;
CREATE TABLE IF NOT EXISTS cstemplate.herbsrx LIKE cstemplate.herbscalc;
CREATE TABLE IF NOT EXISTS cstemplate.herbsrxl LIKE cstemplate.herbscalc;
CREATE TABLE IF NOT EXISTS cstemplate.herbscalclog LIKE cstemplate.herbscalc;
CREATE TABLE IF NOT EXISTS cstemplate.herbscdlog LIKE cstemplate.herbscalc;
CREATE TABLE IF NOT EXISTS cstemplate.herbscdllog LIKE cstemplate.herbscalc;
CREATE TABLE IF NOT EXISTS cstemplate.herbsinlog LIKE cstemplate.herbscalc;
CREATE TABLE IF NOT EXISTS cstemplate.herbsroomlog LIKE cstemplate.herbscalc;
CREATE TABLE IF NOT EXISTS cstemplate.herbsrxlog LIKE cstemplate.herbscalc;
CREATE TABLE IF NOT EXISTS cstemplate.herbsrxllog LIKE cstemplate.herbscalc;

-- 검진실 › 검진사용: the health-check result table (CreateTableUtils.AddTableCreateGumjin).
CREATE TABLE IF NOT EXISTS cstemplate.gumjin (
  gj_auto int NOT NULL AUTO_INCREMENT, gj_chart varchar(8) NOT NULL DEFAULT '', gj_ymd varchar(8) NOT NULL DEFAULT '',
  gj_gubun varchar(2) NOT NULL DEFAULT '', gj_result text NULL,
  PRIMARY KEY (gj_auto));

-- The site's administrator password, which unlocks 관리자설정 for users other than ADMINISTRATOR.
INSERT IGNORE INTO cs2002.setup (setup_code, setup_value) VALUES ('PassWord', 'elvenix');
-- A computer for the per-computer lists (PDS, 음성호출, 통화매니저).
INSERT IGNORE INTO cs2002.computer (computer_name, computer_ip) VALUES ('DESK-01', '127.0.0.1');
