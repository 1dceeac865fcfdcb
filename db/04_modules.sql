-- Tables that only the stand-ins for the maker's other modules (stubs/) read and write.
-- cspCalculate clsCalculate.HospInfoSeek: the region class of a business, in force from hi_ymd
-- (hi_gubun 'J' = the medical business).
CREATE TABLE IF NOT EXISTS cs2002.hospinfo (
  hi_gubun varchar(1) NOT NULL,
  hi_saup varchar(2) NOT NULL,
  hi_ymd varchar(8) NOT NULL,
  hi_region varchar(2) NOT NULL DEFAULT '',
  PRIMARY KEY (hi_gubun, hi_saup, hi_ymd)
);
-- pelnodexPreventDrugShopping clsPDS: the user's PDS flags ('1' = PDS off / test mode).
CREATE TABLE IF NOT EXISTS cs2002.pdsuser (
  pu_userid varchar(20) NOT NULL,
  pu_nouse varchar(1) NOT NULL DEFAULT '',
  pu_test varchar(1) NOT NULL DEFAULT '',
  pu_update varchar(14) NOT NULL DEFAULT '',
  PRIMARY KEY (pu_userid)
);
