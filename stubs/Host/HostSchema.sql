-- Host database (WSREC.DBDir) tables that the exam module reads: stand-in schema, columns from src's SQL and models.
-- Run by modCommon.DbConLoad; {yyyyMM} becomes the current month (monthly order/result tables ch/la). No rows are shipped.

CREATE TABLE IF NOT EXISTS baselist (
  bl_gubun VARCHAR(50) NOT NULL,
  bl_code VARCHAR(100) NOT NULL,
  bl_myung TEXT NOT NULL,
  bl_etc1 VARCHAR(255) NOT NULL DEFAULT '',
  bl_etc2 VARCHAR(255) NOT NULL DEFAULT '',
  PRIMARY KEY (bl_gubun, bl_code)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS wj (
  wj_chart VARCHAR(20) NOT NULL,
  wj_csuname VARCHAR(100) NOT NULL DEFAULT '',
  wj_birthday VARCHAR(100) NOT NULL DEFAULT '',
  wj_jumin VARCHAR(255) NOT NULL DEFAULT '',
  wj_sex VARCHAR(100) NOT NULL DEFAULT '',
  wj_tel VARCHAR(100) NOT NULL DEFAULT '',
  wj_hptel VARCHAR(100) NOT NULL DEFAULT '',
  wj_post VARCHAR(100) NOT NULL DEFAULT '',
  wj_juso VARCHAR(255) NOT NULL DEFAULT '',
  wj_bunji VARCHAR(255) NOT NULL DEFAULT '',
  wj_jinchal VARCHAR(100) NOT NULL DEFAULT '',
  wj_etc1 VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (wj_chart)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS bh (
  bh_auto INT NOT NULL AUTO_INCREMENT,
  bh_chart VARCHAR(100) NOT NULL DEFAULT '',
  bh_ymd VARCHAR(100) NOT NULL DEFAULT '',
  bh_yuhyung VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (bh_auto), KEY (bh_chart, bh_ymd)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS doctor (
  doctor_code VARCHAR(20) NOT NULL,
  doctor_ymd VARCHAR(100) NOT NULL DEFAULT '',
  doctor_saup VARCHAR(100) NOT NULL DEFAULT '',
  doctor_jungji VARCHAR(100) NOT NULL DEFAULT '',
  doctor_myung VARCHAR(100) NOT NULL DEFAULT '',
  doctor_name VARCHAR(100) NOT NULL DEFAULT '',
  doctor_meonheo VARCHAR(100) NOT NULL DEFAULT '',
  doctor_kwamok VARCHAR(100) NOT NULL DEFAULT '',
  doctor_jong VARCHAR(100) NOT NULL DEFAULT '',
  doctor_jinryogye VARCHAR(100) NOT NULL DEFAULT '',
  doctor_tel VARCHAR(100) NOT NULL DEFAULT '',
  doctor_hptel VARCHAR(100) NOT NULL DEFAULT '',
  doctor_email VARCHAR(100) NOT NULL DEFAULT '',
  doctor_post VARCHAR(100) NOT NULL DEFAULT '',
  doctor_bunji VARCHAR(100) NOT NULL DEFAULT '',
  doctor_university VARCHAR(100) NOT NULL DEFAULT '',
  doctor_hakbun VARCHAR(100) NOT NULL DEFAULT '',
  doctor_drugkey VARCHAR(100) NOT NULL DEFAULT '',
  doctor_drugenckey VARCHAR(100) NOT NULL DEFAULT '',
  doctor_etc1 VARCHAR(100) NOT NULL DEFAULT '',
  doctor_etc2 VARCHAR(100) NOT NULL DEFAULT '',
  doctor_etc3 VARCHAR(100) NOT NULL DEFAULT '',
  doctor_user VARCHAR(100) NOT NULL DEFAULT '',
  doctor_sign LONGBLOB NULL,
  doctor_jik LONGBLOB NULL,
  doctor_etc4 VARCHAR(100) NOT NULL DEFAULT '',
  doctor_etc5 VARCHAR(100) NOT NULL DEFAULT '',
  doctor_etc6 VARCHAR(100) NOT NULL DEFAULT '',
  doctor_kind VARCHAR(100) NOT NULL DEFAULT '',
  doctor_skwamok VARCHAR(100) NOT NULL DEFAULT '',
  doctor_etc7 VARCHAR(100) NOT NULL DEFAULT '',
  doctor_etc8 VARCHAR(100) NOT NULL DEFAULT '',
  doctor_etc9 VARCHAR(100) NOT NULL DEFAULT '',
  doctor_etc10 VARCHAR(100) NOT NULL DEFAULT '',
  doctor_bubcode VARCHAR(100) NOT NULL DEFAULT '',
  doctor_etc11 VARCHAR(100) NOT NULL DEFAULT '',
  doctor_etc12 VARCHAR(100) NOT NULL DEFAULT '',
  doctor_etc13 VARCHAR(100) NOT NULL DEFAULT '',
  doctor_etc14 VARCHAR(100) NOT NULL DEFAULT '',
  doctor_etc15 VARCHAR(100) NOT NULL DEFAULT '',
  doctor_gumjin INT NOT NULL DEFAULT 0,
  PRIMARY KEY (doctor_code, doctor_ymd)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS yk (
  yk_auto INT NOT NULL AUTO_INCREMENT,
  yk_chojin VARCHAR(100) DEFAULT '',
  yk_gubun VARCHAR(100) DEFAULT '',
  yk_chart VARCHAR(100) DEFAULT '',
  yk_yuhyung VARCHAR(100) DEFAULT '',
  yk_hptel VARCHAR(100) DEFAULT '',
  yk_juso VARCHAR(100) DEFAULT '',
  yk_sebujuso VARCHAR(100) DEFAULT '',
  yk_ykymd VARCHAR(100) DEFAULT '',
  yk_yktime VARCHAR(100) DEFAULT '',
  yk_suname VARCHAR(100) DEFAULT '',
  yk_jumin VARCHAR(100) DEFAULT '',
  yk_dymd VARCHAR(100) DEFAULT '',
  yk_dtime VARCHAR(100) DEFAULT '',
  yk_jinchal VARCHAR(100) DEFAULT '',
  yk_ykname VARCHAR(100) DEFAULT '',
  yk_sayucode VARCHAR(100) DEFAULT '',
  yk_sayu TEXT NOT NULL,
  yk_rtf MEDIUMTEXT NOT NULL,
  yk_check VARCHAR(100) DEFAULT '',
  yk_username VARCHAR(100) DEFAULT '',
  yk_sayugubun VARCHAR(100) DEFAULT '',
  yk_etc1 VARCHAR(100) DEFAULT '',
  yk_etc2 VARCHAR(100) DEFAULT '',
  yk_etc3 VARCHAR(100) DEFAULT '',
  yk_dc VARCHAR(100) DEFAULT '',
  yk_canceldate VARCHAR(100) DEFAULT '',
  yk_dcdate VARCHAR(100) DEFAULT '',
  yk_canceluser VARCHAR(100) DEFAULT '',
  yk_dcuser VARCHAR(100) DEFAULT '',
  yk_upuser VARCHAR(100) DEFAULT '',
  yk_update VARCHAR(100) DEFAULT '',
  yk_incert VARCHAR(100) DEFAULT '',
  yk_cancelcert VARCHAR(100) DEFAULT '',
  yk_dccert VARCHAR(100) DEFAULT '',
  yk_etc4 VARCHAR(100) DEFAULT '',
  yk_etc5 VARCHAR(100) DEFAULT '',
  yk_etc6 VARCHAR(100) DEFAULT '',
  yk_etc7 VARCHAR(100) DEFAULT '',
  yk_etc8 VARCHAR(100) DEFAULT '',
  yk_etc9 VARCHAR(100) DEFAULT '',
  yk_etc10 VARCHAR(100) DEFAULT '',
  yk_etc11 VARCHAR(100) DEFAULT '',
  yk_etc12 VARCHAR(100) DEFAULT '',
  yk_etc13 VARCHAR(100) DEFAULT '',
  yk_etc14 VARCHAR(100) DEFAULT '',
  yk_etc15 VARCHAR(100) DEFAULT '',
  PRIMARY KEY (yk_auto), KEY (yk_ykymd, yk_chart)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS gh (
  gh_saup VARCHAR(100) NOT NULL DEFAULT '',
  gh_ymd VARCHAR(100) NOT NULL DEFAULT '',
  gh_doctor VARCHAR(100) NOT NULL DEFAULT '',
  gh_movesu VARCHAR(100) NOT NULL DEFAULT '',
  gh_jinsu VARCHAR(100) NOT NULL DEFAULT '',
  gh_username VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (gh_saup, gh_ymd, gh_doctor)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS labbase (
  lb_index VARCHAR(100) NOT NULL DEFAULT '',
  lb_gubun VARCHAR(100) NOT NULL DEFAULT '',
  lb_code VARCHAR(100) NOT NULL DEFAULT '',
  lb_subcode VARCHAR(100) NOT NULL DEFAULT '',
  lb_dup INT NOT NULL DEFAULT 0,
  lb_myung VARCHAR(100) NOT NULL DEFAULT '',
  lb_chamgo VARCHAR(100) NOT NULL DEFAULT '',
  lb_enable VARCHAR(100) NOT NULL DEFAULT '',
  lb_etc1 VARCHAR(100) NOT NULL DEFAULT '',
  lb_etc2 VARCHAR(100) NOT NULL DEFAULT '',
  lb_etc3 VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (lb_index, lb_gubun, lb_code, lb_subcode, lb_dup)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS kgs (
  gs_code VARCHAR(100) NOT NULL DEFAULT '',
  gs_subcode VARCHAR(100) NOT NULL DEFAULT '',
  gs_myung VARCHAR(255) NOT NULL DEFAULT '',
  gs_submyung VARCHAR(255) NOT NULL DEFAULT '',
  PRIMARY KEY (gs_code, gs_subcode)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS ys (
  ys_code VARCHAR(100) NOT NULL DEFAULT '',
  ys_jungji VARCHAR(100) NOT NULL DEFAULT '',
  ys_myung VARCHAR(255) NOT NULL DEFAULT '',
  PRIMARY KEY (ys_code, ys_jungji)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS ch{yyyyMM} (
  ch_auto INT NOT NULL AUTO_INCREMENT,
  ch_chart VARCHAR(100) NOT NULL DEFAULT '',
  ch_ymd VARCHAR(100) NOT NULL DEFAULT '',
  ch_gubun VARCHAR(100) NOT NULL DEFAULT '',
  ch_yscode VARCHAR(100) NOT NULL DEFAULT '',
  ch_dc VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (ch_auto), KEY (ch_chart, ch_ymd)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS la{yyyyMM} (
  la_auto INT NOT NULL AUTO_INCREMENT,
  la_chauto INT NOT NULL DEFAULT 0,
  la_subcode VARCHAR(100) NOT NULL DEFAULT '',
  la_values VARCHAR(255) NOT NULL DEFAULT '',
  la_chk VARCHAR(100) NOT NULL DEFAULT '',
  la_dc VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (la_auto), KEY (la_chauto)
) DEFAULT CHARSET=utf8mb4;
