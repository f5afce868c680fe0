-- Hospital database for the long-term-care evaluation program (MariaDB). Load: mysql < schema.sql
-- ltc   main database (WSREC.DBDir, My.Settings.DbName)
-- ltc1  jinryo database of site (saup) '1' = WSREC.JinryoDir & saup: monthly js/jy/cjy/jr<yyyymm>
-- emr   EMR forms (emr.emrusersform, emr.mrform, emr.emrchartforms)
-- Monthly tables: CALL ltc.make_month('yyyymm') creates ltc.ch/la<yyyymm>, ltc1.js/jy/cjy/jr<yyyymm>
-- and ltc.emrsign<yyyy> from the templates ch, la, js, jy, jr, emrsign below.
-- Diagnosis/order history per 1000 charts: d<8-digit next multiple of 1000> (charts 0-999: d00001000).
-- emrcert: certificate check table for certAddedCheck (its callers name the table; none in src).
CREATE DATABASE IF NOT EXISTS ltc CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS ltc1 CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS emr CHARACTER SET utf8mb4;
USE ltc;

CREATE TABLE IF NOT EXISTS wssetup (ws_field VARCHAR(64) PRIMARY KEY, ws_value VARCHAR(255) DEFAULT '');
CREATE TABLE IF NOT EXISTS wksetup (ws_saup VARCHAR(64) PRIMARY KEY, ws_yoyangno VARCHAR(64) DEFAULT '',
  ws_syoyangno VARCHAR(64) DEFAULT '', ws_ksetup11 VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS member (user_id VARCHAR(64) PRIMARY KEY, user_name VARCHAR(64) DEFAULT '',
  user_bu VARCHAR(64) DEFAULT '', user_jinchal VARCHAR(64) DEFAULT '', user_part VARCHAR(64) DEFAULT '',
  user_certid VARCHAR(64) DEFAULT '', user_certdn VARCHAR(255) DEFAULT '', user_certnumber VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS doctor (doctor_saup VARCHAR(64) DEFAULT '', doctor_kwamok VARCHAR(64) DEFAULT '',
  doctor_jinchal VARCHAR(64) DEFAULT '', doctor_id VARCHAR(64) DEFAULT '', doctor_name VARCHAR(64) DEFAULT '',
  doctor_symd VARCHAR(64) DEFAULT '', doctor_eymd VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS bsbase (bsb_index VARCHAR(64) DEFAULT '', bsb_station VARCHAR(64) DEFAULT '',
  bsb_stationname VARCHAR(64) DEFAULT '', bsb_ward VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS baselist (bl_gubun VARCHAR(64) DEFAULT '', bl_code VARCHAR(64) DEFAULT '',
  bl_myung VARCHAR(255) DEFAULT '');
CREATE TABLE IF NOT EXISTS serversetup (ss_section VARCHAR(64) DEFAULT '', ss_key VARCHAR(64) DEFAULT '',
  ss_value VARCHAR(255) DEFAULT '', PRIMARY KEY (ss_section, ss_key));
CREATE TABLE IF NOT EXISTS loginlog (ll_auto INT AUTO_INCREMENT PRIMARY KEY, ll_user VARCHAR(64) DEFAULT '',
  ll_program VARCHAR(64) DEFAULT '', ll_computer VARCHAR(64) DEFAULT '', ll_indate VARCHAR(64) DEFAULT '',
  ll_outdate VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS userauth (ua_id VARCHAR(64) DEFAULT '', ua_program VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS jumdanga (jd_saup VARCHAR(64) DEFAULT '', jd_kind VARCHAR(64) DEFAULT '',
  jd_ymd VARCHAR(64) DEFAULT '', jd_danga DOUBLE DEFAULT 0);

CREATE TABLE IF NOT EXISTS it (it_auto INT AUTO_INCREMENT PRIMARY KEY, it_chart VARCHAR(64) DEFAULT '',
  it_ibymd VARCHAR(64) DEFAULT '', it_fymd VARCHAR(64) DEFAULT '', it_teymd VARCHAR(64) DEFAULT '',
  it_suname VARCHAR(64) DEFAULT '', it_jumin VARCHAR(64) DEFAULT '', it_enctype VARCHAR(64) DEFAULT '',
  it_bscode VARCHAR(64) DEFAULT '', it_jinchal VARCHAR(64) DEFAULT '', it_gubun VARCHAR(64) DEFAULT '',
  it_np VARCHAR(64) DEFAULT '', it_etc2 VARCHAR(64) DEFAULT '', it_etc3 VARCHAR(64) DEFAULT '',
  it_etc10 VARCHAR(64) DEFAULT '', it_etc11 VARCHAR(64) DEFAULT '', it_etc15 VARCHAR(64) DEFAULT '',
  it_etc19 VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS ich (ch_itauto INT DEFAULT 0, ch_saup VARCHAR(64) DEFAULT '', ch_chart VARCHAR(64) DEFAULT '',
  ch_ibymd VARCHAR(64) DEFAULT '', ch_startymd VARCHAR(64) DEFAULT '', ch_endymd VARCHAR(64) DEFAULT '',
  ch_yuhyung VARCHAR(64) DEFAULT '', ch_jabo VARCHAR(64) DEFAULT '', ch_kwamok VARCHAR(64) DEFAULT '',
  ch_etc4 VARCHAR(64) DEFAULT '', ch_etc9 VARCHAR(64) DEFAULT '', ch_etc13 VARCHAR(64) DEFAULT '',
  ch_dc VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS bsh (bsh_chart VARCHAR(64) DEFAULT '', bsh_ibymd VARCHAR(64) DEFAULT '',
  bsh_ymd VARCHAR(64) DEFAULT '', bsh_bscode VARCHAR(64) DEFAULT '', bsh_jinchal VARCHAR(64) DEFAULT '',
  bsh_sayu VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS bh (bh_chart VARCHAR(64) DEFAULT '', bh_yuhyung VARCHAR(64) DEFAULT '',
  bh_chymd VARCHAR(64) DEFAULT '', bh_sagoymd VARCHAR(64) DEFAULT '');

CREATE TABLE IF NOT EXISTS ltcdrglist (ldl_auto INT AUTO_INCREMENT PRIMARY KEY,
  ldl_version VARCHAR(64) DEFAULT '', ldl_saup VARCHAR(64) DEFAULT '', ldl_yoyangkiho VARCHAR(64) DEFAULT '',
  ldl_chart VARCHAR(64) DEFAULT '', ldl_yuhyung VARCHAR(64) DEFAULT '', ldl_etc2 VARCHAR(64) DEFAULT '',
  ldl_ibymd VARCHAR(64) DEFAULT '', ldl_startymd VARCHAR(64) DEFAULT '', ldl_jinchal VARCHAR(64) DEFAULT '',
  ldl_index VARCHAR(64) DEFAULT '', ldl_change VARCHAR(64) DEFAULT '', ldl_beginymd VARCHAR(64) DEFAULT '',
  ldl_ymd VARCHAR(64) DEFAULT '', ldl_suname VARCHAR(64) DEFAULT '', ldl_sex VARCHAR(64) DEFAULT '',
  ldl_nai VARCHAR(64) DEFAULT '', ldl_enctype VARCHAR(64) DEFAULT '', ldl_byungsil VARCHAR(64) DEFAULT '',
  ldl_gubun VARCHAR(64) DEFAULT '', ldl_stay VARCHAR(64) DEFAULT '', ldl_career VARCHAR(64) DEFAULT '', ldl_bphigh INT DEFAULT 0,
  ldl_bplow INT DEFAULT 0, ldl_a10_a INT DEFAULT 0, ldl_a10_b INT DEFAULT 0, ldl_a10_c INT DEFAULT 0, ldl_a10_d INT DEFAULT 0,
  ldl_a11 INT DEFAULT 0, ldl_a12_a INT DEFAULT 0, ldl_a12_b1 INT DEFAULT 0, ldl_a12_b2 INT DEFAULT 0, ldl_a12_b3 INT DEFAULT 0,
  ldl_a12_b4 INT DEFAULT 0, ldl_a12_b5 INT DEFAULT 0, ldl_a12_b6 INT DEFAULT 0, ldl_a12_b7 INT DEFAULT 0, ldl_a12_b8 INT DEFAULT 0,
  ldl_a13 INT DEFAULT 0, ldl_a14_a INT DEFAULT 0, ldl_a14_b INT DEFAULT 0, ldl_a14_c INT DEFAULT 0, ldl_a14_d INT DEFAULT 0,
  ldl_a14_e INT DEFAULT 0, ldl_a14_f INT DEFAULT 0, ldl_a14_g INT DEFAULT 0, ldl_b1 INT DEFAULT 0, ldl_b2 TEXT DEFAULT '',
  ldl_c1 VARCHAR(64) DEFAULT '', ldl_c2 TEXT DEFAULT '', ldl_c3 TEXT DEFAULT '', ldl_c4 TEXT DEFAULT '',
  ldl_c5_a VARCHAR(64) DEFAULT '', ldl_c5_b VARCHAR(64) DEFAULT '', ldl_c5_c VARCHAR(64) DEFAULT '',
  ldl_c5_d VARCHAR(64) DEFAULT '', ldl_c5_e VARCHAR(64) DEFAULT '', ldl_c5_f VARCHAR(64) DEFAULT '',
  ldl_c5_g VARCHAR(64) DEFAULT '', ldl_c5_h VARCHAR(64) DEFAULT '', ldl_c5_i VARCHAR(64) DEFAULT '',
  ldl_c5_j VARCHAR(64) DEFAULT '', ldl_c5_k VARCHAR(64) DEFAULT '', ldl_c5_l VARCHAR(64) DEFAULT '',
  ldl_c5_m VARCHAR(64) DEFAULT '', ldl_c5_n VARCHAR(64) DEFAULT '', ldl_c6_a VARCHAR(64) DEFAULT '', ldl_c6_b1 INT DEFAULT 0,
  ldl_c6_b2 TEXT DEFAULT '', ldl_c7_a INT DEFAULT 0, ldl_c7_b1 DOUBLE DEFAULT 0, ldl_c7_b2 TEXT DEFAULT '', ldl_c7_c INT DEFAULT 0,
  ldl_c7_d1 INT DEFAULT 0, ldl_c7_d2 TEXT DEFAULT '', ldl_d1 INT DEFAULT 0, ldl_d2 INT DEFAULT 0, ldl_d3 INT DEFAULT 0,
  ldl_d4 INT DEFAULT 0, ldl_d5 INT DEFAULT 0, ldl_d6 INT DEFAULT 0, ldl_d7 INT DEFAULT 0, ldl_d8 INT DEFAULT 0,
  ldl_d9 INT DEFAULT 0, ldl_d10 INT DEFAULT 0, ldl_d11 INT DEFAULT 0, ldl_d12_a INT DEFAULT 0, ldl_d12_b INT DEFAULT 0,
  ldl_d12_c INT DEFAULT 0, ldl_e1 INT DEFAULT 0, ldl_e2 INT DEFAULT 0, ldl_e3_a INT DEFAULT 0, ldl_e3_b INT DEFAULT 0,
  ldl_e3_c INT DEFAULT 0, ldl_e3_d INT DEFAULT 0, ldl_e3_e INT DEFAULT 0, ldl_e3_f INT DEFAULT 0, ldl_e3_g INT DEFAULT 0,
  ldl_e3_h INT DEFAULT 0, ldl_e3_g1 TEXT DEFAULT '', ldl_e3_g1_1 VARCHAR(64) DEFAULT '', ldl_e3_g1_2 VARCHAR(64) DEFAULT '',
  ldl_e3_g2_1 VARCHAR(64) DEFAULT '', ldl_e3_g2_2 VARCHAR(64) DEFAULT '', ldl_e3_g3_1 VARCHAR(64) DEFAULT '',
  ldl_e3_g3_2 VARCHAR(64) DEFAULT '', ldl_e3_g4_1 VARCHAR(64) DEFAULT '', ldl_e3_g4_2 VARCHAR(64) DEFAULT '',
  ldl_e3_g5_1 VARCHAR(64) DEFAULT '', ldl_e3_g5_2 VARCHAR(64) DEFAULT '', ldl_e3_g6_1 VARCHAR(64) DEFAULT '',
  ldl_e3_g6_2 VARCHAR(64) DEFAULT '', ldl_e3_g7_1 VARCHAR(64) DEFAULT '', ldl_e3_g7_2 VARCHAR(64) DEFAULT '',
  ldl_e3_g8_1 VARCHAR(64) DEFAULT '', ldl_e3_g8_2 VARCHAR(64) DEFAULT '', ldl_e3_g9_1 VARCHAR(64) DEFAULT '',
  ldl_e3_g9_2 VARCHAR(64) DEFAULT '', ldl_e3_g10_1 VARCHAR(64) DEFAULT '', ldl_e3_g10_2 VARCHAR(64) DEFAULT '',
  ldl_e3_g11 INT DEFAULT 0, ldl_e4 INT DEFAULT 0, ldl_e4_a INT DEFAULT 0, ldl_e4_b INT DEFAULT 0, ldl_f1_a INT DEFAULT 0,
  ldl_f1_b INT DEFAULT 0, ldl_f1_c INT DEFAULT 0, ldl_f1_d INT DEFAULT 0, ldl_f1_e INT DEFAULT 0, ldl_f1_f INT DEFAULT 0,
  ldl_f1_g INT DEFAULT 0, ldl_f1_h INT DEFAULT 0, ldl_f1_i INT DEFAULT 0, ldl_f1_j INT DEFAULT 0, ldl_f1_k INT DEFAULT 0,
  ldl_f1_l INT DEFAULT 0, ldl_f1_m INT DEFAULT 0, ldl_f1_n INT DEFAULT 0, ldl_f1_o INT DEFAULT 0, ldl_f1_p INT DEFAULT 0,
  ldl_f1_q INT DEFAULT 0, ldl_f1_r INT DEFAULT 0, ldl_f1_s INT DEFAULT 0, ldl_f1_t INT DEFAULT 0, ldl_f1_u INT DEFAULT 0,
  ldl_f1_v INT DEFAULT 0, ldl_f1_w INT DEFAULT 0, ldl_f1_x INT DEFAULT 0, ldl_f1_y INT DEFAULT 0, ldl_f1_z INT DEFAULT 0,
  ldl_f1_aa INT DEFAULT 0, ldl_f1_ab INT DEFAULT 0, ldl_f1_a1_a VARCHAR(64) DEFAULT '', ldl_f1_a1_b1 INT DEFAULT 0,
  ldl_f1_a1_b2 INT DEFAULT 0, ldl_f1_a2_a VARCHAR(64) DEFAULT '', ldl_f1_a2_b1 DOUBLE DEFAULT 0,
  ldl_f1_a2_b2 VARCHAR(64) DEFAULT '', ldl_f2_a INT DEFAULT 0, ldl_f2_b INT DEFAULT 0, ldl_f2_c INT DEFAULT 0,
  ldl_f2_d INT DEFAULT 0, ldl_f2_e INT DEFAULT 0, ldl_f2_f INT DEFAULT 0, ldl_f2_g INT DEFAULT 0, ldl_f2_h INT DEFAULT 0,
  ldl_g1_a INT DEFAULT 0, ldl_g1_b INT DEFAULT 0, ldl_g1_c INT DEFAULT 0, ldl_g1_d INT DEFAULT 0, ldl_g1_e INT DEFAULT 0,
  ldl_g1_f INT DEFAULT 0, ldl_g1_g INT DEFAULT 0, ldl_g1_a1 DOUBLE DEFAULT 0, ldl_g1_a2 INT DEFAULT 0, ldl_g1_a3 INT DEFAULT 0,
  ldl_g2_a INT DEFAULT 0, ldl_g2_b INT DEFAULT 0, ldl_g2_c INT DEFAULT 0, ldl_g2_b1 INT DEFAULT 0, ldl_g2_b2 INT DEFAULT 0,
  ldl_g2_b3 INT DEFAULT 0, ldl_g2_c1 INT DEFAULT 0, ldl_g2_c2 INT DEFAULT 0, ldl_g3_a INT DEFAULT 0, ldl_g3_b INT DEFAULT 0,
  ldl_g4 INT DEFAULT 0, ldl_h1 INT DEFAULT 0, ldl_h21_a INT DEFAULT 0, ldl_h21_b1 DOUBLE DEFAULT 0,
  ldl_h21_b2 VARCHAR(64) DEFAULT '', ldl_h22 INT DEFAULT 0, ldl_h23_a INT DEFAULT 0, ldl_h23_b1 DOUBLE DEFAULT 0,
  ldl_h23_b2 VARCHAR(64) DEFAULT '', ldl_h3_a INT DEFAULT 0, ldl_h3_b INT DEFAULT 0, ldl_h3_b1 INT DEFAULT 0,
  ldl_h3_b2 INT DEFAULT 0, ldl_h4_a TEXT DEFAULT '', ldl_h4_b TEXT DEFAULT '', ldl_i1_a1 INT DEFAULT 0, ldl_i1_a2 INT DEFAULT 0,
  ldl_i1_a3 INT DEFAULT 0, ldl_i1_a4 INT DEFAULT 0, ldl_i1_b1 INT DEFAULT 0, ldl_i1_b2 INT DEFAULT 0, ldl_i1_b3 INT DEFAULT 0,
  ldl_i1_b4 INT DEFAULT 0, ldl_i2_a INT DEFAULT 0, ldl_i2_b TEXT DEFAULT '', ldl_i3 INT DEFAULT 0, ldl_i4_a INT DEFAULT 0,
  ldl_i4_b INT DEFAULT 0, ldl_i4_c INT DEFAULT 0, ldl_i4_d INT DEFAULT 0, ldl_i4_e INT DEFAULT 0, ldl_i4_b1 INT DEFAULT 0,
  ldl_i4_b2 INT DEFAULT 0, ldl_i5_a INT DEFAULT 0, ldl_i5_b INT DEFAULT 0, ldl_i5_c INT DEFAULT 0, ldl_i5_d INT DEFAULT 0,
  ldl_i5_e INT DEFAULT 0, ldl_i5_f INT DEFAULT 0, ldl_i5_g INT DEFAULT 0, ldl_i5_h INT DEFAULT 0, ldl_i5_d1 INT DEFAULT 0,
  ldl_i5_d2 INT DEFAULT 0, ldl_i5_e1 INT DEFAULT 0, ldl_i5_e2 INT DEFAULT 0, ldl_j1 INT DEFAULT 0, ldl_j2 INT DEFAULT 0,
  ldl_j3 INT DEFAULT 0, ldl_j4 INT DEFAULT 0, ldl_k1_a INT DEFAULT 0, ldl_k1_a1 INT DEFAULT 0, ldl_k1_b INT DEFAULT 0,
  ldl_k1_c INT DEFAULT 0, ldl_k1_d INT DEFAULT 0, ldl_k1_e INT DEFAULT 0, ldl_k1_e1 DOUBLE DEFAULT 0, ldl_k1_e2 INT DEFAULT 0,
  ldl_k1_f INT DEFAULT 0, ldl_k1_g INT DEFAULT 0, ldl_k1_h INT DEFAULT 0, ldl_k1_i INT DEFAULT 0, ldl_k1_i1 INT DEFAULT 0,
  ldl_k1_i2 INT DEFAULT 0, ldl_k1_j INT DEFAULT 0, ldl_k1_j1 INT DEFAULT 0, ldl_k1_j2 INT DEFAULT 0, ldl_k1_k INT DEFAULT 0,
  ldl_k1_l INT DEFAULT 0, ldl_k2 INT DEFAULT 0, ldl_adl INT DEFAULT 0, ldl_doctor VARCHAR(64) DEFAULT '',
  ldl_doctorname VARCHAR(64) DEFAULT '', ldl_tester VARCHAR(64) DEFAULT '', ldl_username VARCHAR(64) DEFAULT '',
  ldl_insertdate VARCHAR(64) DEFAULT '', ldl_updateuser VARCHAR(64) DEFAULT '', ldl_updatedate VARCHAR(64) DEFAULT '',
  ldl_docdate VARCHAR(64) DEFAULT '', ldl_nurdate VARCHAR(64) DEFAULT '', ldl_etc1 VARCHAR(64) DEFAULT '',
  ldl_etc3 VARCHAR(64) DEFAULT '', ldl_etc4 VARCHAR(64) DEFAULT '', ldl_etc5 VARCHAR(64) DEFAULT '',
  ldl_etc6 VARCHAR(64) DEFAULT '', ldl_etc7 VARCHAR(64) DEFAULT '', ldl_etc8 VARCHAR(64) DEFAULT '',
  ldl_etc9 VARCHAR(64) DEFAULT '', ldl_etc10 VARCHAR(64) DEFAULT '', ldl_dc VARCHAR(64) DEFAULT '',
  ldl_dcuser VARCHAR(64) DEFAULT '', ldl_dcdate VARCHAR(64) DEFAULT '', ldl_docuser VARCHAR(64) DEFAULT '',
  ldl_nuruser VARCHAR(64) DEFAULT '', ldl_incert VARCHAR(64) DEFAULT '', ldl_upcert VARCHAR(64) DEFAULT '',
  ldl_dccert VARCHAR(64) DEFAULT '', ldl_doccert VARCHAR(64) DEFAULT '', ldl_nurcert VARCHAR(64) DEFAULT '',
  ldl_etc11 VARCHAR(64) DEFAULT '', ldl_etc12 VARCHAR(64) DEFAULT '', ldl_etc13 VARCHAR(64) DEFAULT '',
  ldl_etc14 VARCHAR(64) DEFAULT '', ldl_etc15 VARCHAR(64) DEFAULT '', ldl_linetext TEXT DEFAULT '',
  ldl_etc16 VARCHAR(64) DEFAULT '', ldl_etc17 VARCHAR(64) DEFAULT '', ldl_etc18 VARCHAR(64) DEFAULT '',
  ldl_etc19 VARCHAR(64) DEFAULT '', ldl_etc20 VARCHAR(64) DEFAULT '', ldl_insign BLOB, ldl_docsign BLOB, ldl_nursign BLOB,
  ldl_jumin VARCHAR(64) DEFAULT '', ldl_upsign BLOB, ldl_dcsign BLOB);
CREATE TABLE IF NOT EXISTS ltcdrglistlog (ldl_logauto INT AUTO_INCREMENT PRIMARY KEY, ldl_loggubun VARCHAR(64) DEFAULT '',
  ldl_loguser VARCHAR(64) DEFAULT '', ldl_logcomputer VARCHAR(64) DEFAULT '', ldl_logsign VARCHAR(64) DEFAULT '')
  SELECT * FROM ltcdrglist WHERE 0;
CREATE TABLE IF NOT EXISTS pnelist (
  pne_auto INT AUTO_INCREMENT PRIMARY KEY, pne_chart VARCHAR(64) DEFAULT '', pne_yuhyung VARCHAR(64) DEFAULT '',
  pne_ibymd VARCHAR(64) DEFAULT '', pne_startymd VARCHAR(64) DEFAULT '', pne_ymd VARCHAR(64) DEFAULT '',
  pne_byungsil VARCHAR(64) DEFAULT '', pne_dc VARCHAR(64) DEFAULT '', pne_dccert VARCHAR(64) DEFAULT '',
  pne_dcdate VARCHAR(64) DEFAULT '', pne_dcsign BLOB, pne_dcuser VARCHAR(64) DEFAULT '', pne_doctor INT DEFAULT 0,
  pne_enctype VARCHAR(64) DEFAULT '', pne_etc1 VARCHAR(64) DEFAULT '', pne_etc10 VARCHAR(64) DEFAULT '',
  pne_etc2 VARCHAR(64) DEFAULT '', pne_etc3 VARCHAR(64) DEFAULT '', pne_etc4 VARCHAR(64) DEFAULT '',
  pne_etc5 VARCHAR(64) DEFAULT '', pne_etc6 VARCHAR(64) DEFAULT '', pne_etc7 VARCHAR(64) DEFAULT '',
  pne_etc8 VARCHAR(64) DEFAULT '', pne_etc9 VARCHAR(64) DEFAULT '', pne_incert VARCHAR(64) DEFAULT '',
  pne_indate VARCHAR(64) DEFAULT '', pne_insign BLOB, pne_inuser VARCHAR(64) DEFAULT '',
  pne_jumin VARCHAR(64) DEFAULT '', pne_nai VARCHAR(64) DEFAULT '', pne_q1 INT DEFAULT 0, pne_q2 INT DEFAULT 0,
  pne_q3 INT DEFAULT 0, pne_q4 INT DEFAULT 0, pne_q5 INT DEFAULT 0, pne_q6 INT DEFAULT 0,
  pne_sex VARCHAR(64) DEFAULT '', pne_suname VARCHAR(64) DEFAULT '', pne_tester VARCHAR(64) DEFAULT '',
  pne_upcert VARCHAR(64) DEFAULT '', pne_update VARCHAR(64) DEFAULT '', pne_upsign BLOB,
  pne_upuser VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS seplist (
  sep_auto INT AUTO_INCREMENT PRIMARY KEY, sep_chart VARCHAR(64) DEFAULT '', sep_yuhyung VARCHAR(64) DEFAULT '',
  sep_ibymd VARCHAR(64) DEFAULT '', sep_startymd VARCHAR(64) DEFAULT '', sep_ymd VARCHAR(64) DEFAULT '',
  sep_byungsil VARCHAR(64) DEFAULT '', sep_dc VARCHAR(64) DEFAULT '', sep_dccert VARCHAR(64) DEFAULT '',
  sep_dcdate VARCHAR(64) DEFAULT '', sep_dcsign BLOB, sep_dcuser VARCHAR(64) DEFAULT '', sep_doctor INT DEFAULT 0,
  sep_enctype VARCHAR(64) DEFAULT '', sep_etc1 VARCHAR(64) DEFAULT '', sep_etc10 VARCHAR(64) DEFAULT '',
  sep_etc2 VARCHAR(64) DEFAULT '', sep_etc3 VARCHAR(64) DEFAULT '', sep_etc4 VARCHAR(64) DEFAULT '',
  sep_etc5 VARCHAR(64) DEFAULT '', sep_etc6 VARCHAR(64) DEFAULT '', sep_etc7 VARCHAR(64) DEFAULT '',
  sep_etc8 VARCHAR(64) DEFAULT '', sep_etc9 VARCHAR(64) DEFAULT '', sep_incert VARCHAR(64) DEFAULT '',
  sep_indate VARCHAR(64) DEFAULT '', sep_insign BLOB, sep_inuser VARCHAR(64) DEFAULT '',
  sep_jumin VARCHAR(64) DEFAULT '', sep_nai VARCHAR(64) DEFAULT '', sep_q1 INT DEFAULT 0, sep_q21 INT DEFAULT 0,
  sep_q22 INT DEFAULT 0, sep_q23 INT DEFAULT 0, sep_q24 INT DEFAULT 0, sep_sex VARCHAR(64) DEFAULT '',
  sep_suname VARCHAR(64) DEFAULT '', sep_tester VARCHAR(64) DEFAULT '', sep_upcert VARCHAR(64) DEFAULT '',
  sep_update VARCHAR(64) DEFAULT '', sep_upsign BLOB, sep_upuser VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS adllist (adl_auto INT AUTO_INCREMENT PRIMARY KEY, adl_chart VARCHAR(64) DEFAULT '',
  adl_ymd VARCHAR(64) DEFAULT '', adl_dc VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS qualist (qua_auto INT AUTO_INCREMENT PRIMARY KEY, qua_chart VARCHAR(64) DEFAULT '',
  qua_ymd VARCHAR(64) DEFAULT '', qua_dc VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS syplist (syp_auto INT AUTO_INCREMENT PRIMARY KEY, syp_chart VARCHAR(64) DEFAULT '',
  syp_ymd VARCHAR(64) DEFAULT '', syp_dc VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS emrsign (es_auto INT AUTO_INCREMENT PRIMARY KEY, es_date VARCHAR(64) DEFAULT '',
  es_program VARCHAR(64) DEFAULT '', es_user VARCHAR(64) DEFAULT '', es_computer VARCHAR(64) DEFAULT '',
  es_usernmae VARCHAR(64) DEFAULT '', es_sign MEDIUMBLOB, es_cert TEXT DEFAULT '', es_etc1 VARCHAR(64) DEFAULT '',
  es_etc2 VARCHAR(64) DEFAULT '', es_etc3 VARCHAR(64) DEFAULT '', es_etc4 VARCHAR(64) DEFAULT '',
  es_etc5 VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS emrcert (ec_auto INT AUTO_INCREMENT PRIMARY KEY, ec_saup VARCHAR(64) DEFAULT '',
  ec_chart VARCHAR(64) DEFAULT '', ec_ymd VARCHAR(64) DEFAULT '', ec_eauto INT DEFAULT 0, ec_index VARCHAR(64) DEFAULT '',
  ec_code VARCHAR(64) DEFAULT '', ec_decryption TEXT DEFAULT '', ec_user VARCHAR(64) DEFAULT '', ec_dc VARCHAR(64) DEFAULT '');

CREATE TABLE IF NOT EXISTS vs (vs_auto INT AUTO_INCREMENT PRIMARY KEY, vs_chart VARCHAR(64) DEFAULT '',
  vs_ymd VARCHAR(64) DEFAULT '', vs_time VARCHAR(64) DEFAULT '', vs_nurse VARCHAR(64) DEFAULT '',
  vs_hulap1 VARCHAR(64) DEFAULT '', vs_hulap2 VARCHAR(64) DEFAULT '', vs_maekbak VARCHAR(64) DEFAULT '',
  vs_hohup VARCHAR(64) DEFAULT '', vs_cheon VARCHAR(64) DEFAULT '', vs_weight VARCHAR(64) DEFAULT '',
  vs_height VARCHAR(64) DEFAULT '', vs_bmi VARCHAR(64) DEFAULT '', vs_glucose VARCHAR(64) DEFAULT '',
  vs_spo2 VARCHAR(64) DEFAULT '', vs_intake VARCHAR(64) DEFAULT '', vs_urine VARCHAR(64) DEFAULT '',
  vs_stools VARCHAR(64) DEFAULT '', vs_fluids VARCHAR(64) DEFAULT '', vs_blood VARCHAR(64) DEFAULT '',
  vs_aspiration VARCHAR(64) DEFAULT '', vs_drainage VARCHAR(64) DEFAULT '', vs_vomitus VARCHAR(64) DEFAULT '',
  vs_etc3 VARCHAR(64) DEFAULT '', vs_dc VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS ns (ns_auto INT AUTO_INCREMENT PRIMARY KEY, ns_chart VARCHAR(64) DEFAULT '',
  ns_ymd VARCHAR(64) DEFAULT '', ns_time VARCHAR(64) DEFAULT '', ns_dup INT DEFAULT 0, ns_neyong1 TEXT DEFAULT '',
  ns_neyong2 TEXT DEFAULT '', ns_nurse VARCHAR(64) DEFAULT '', ns_username VARCHAR(64) DEFAULT '',
  ns_etc2 VARCHAR(64) DEFAULT '', ns_etc3 VARCHAR(64) DEFAULT '', ns_etc4 VARCHAR(64) DEFAULT '',
  ns_dc VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS nstpr (
  ntpr_chart VARCHAR(64) DEFAULT '', ntpr_ymd VARCHAR(64) DEFAULT '', ntpr_artificialkeep VARCHAR(64) DEFAULT '',
  ntpr_artificialout VARCHAR(64) DEFAULT '', ntpr_bphigh1 VARCHAR(64) DEFAULT '', ntpr_bphigh2 VARCHAR(64) DEFAULT '',
  ntpr_bphigh3 VARCHAR(64) DEFAULT '', ntpr_bphigh4 VARCHAR(64) DEFAULT '', ntpr_bplow1 VARCHAR(64) DEFAULT '',
  ntpr_bplow2 VARCHAR(64) DEFAULT '', ntpr_bplow3 VARCHAR(64) DEFAULT '', ntpr_bplow4 VARCHAR(64) DEFAULT '',
  ntpr_breakfirst1 VARCHAR(64) DEFAULT '', ntpr_breakfirst2 VARCHAR(64) DEFAULT '',
  ntpr_breakfirst3 VARCHAR(64) DEFAULT '', ntpr_cintubation1 VARCHAR(64) DEFAULT '',
  ntpr_cprend VARCHAR(64) DEFAULT '', ntpr_cprstart VARCHAR(64) DEFAULT '', ntpr_dinner1 VARCHAR(64) DEFAULT '',
  ntpr_dinner2 VARCHAR(64) DEFAULT '', ntpr_dinner3 VARCHAR(64) DEFAULT '', ntpr_drainage1 VARCHAR(64) DEFAULT '',
  ntpr_drainage2 VARCHAR(64) DEFAULT '', ntpr_drainage3 VARCHAR(64) DEFAULT '', ntpr_ekgend VARCHAR(64) DEFAULT '',
  ntpr_ekgspo2 VARCHAR(64) DEFAULT '', ntpr_ekgstart VARCHAR(64) DEFAULT '', ntpr_erorder1 VARCHAR(64) DEFAULT '',
  ntpr_erorder2 VARCHAR(64) DEFAULT '', ntpr_erorder3 VARCHAR(64) DEFAULT '', ntpr_erorder4 VARCHAR(64) DEFAULT '',
  ntpr_fluid1 VARCHAR(64) DEFAULT '', ntpr_fluid2 VARCHAR(64) DEFAULT '', ntpr_fluid3 VARCHAR(64) DEFAULT '',
  ntpr_foley1 VARCHAR(64) DEFAULT '', ntpr_glucose1 VARCHAR(64) DEFAULT '', ntpr_glucose2 VARCHAR(64) DEFAULT '',
  ntpr_glucose3 VARCHAR(64) DEFAULT '', ntpr_glucose4 VARCHAR(64) DEFAULT '', ntpr_glucosetime1 VARCHAR(64) DEFAULT '',
  ntpr_glucosetime2 VARCHAR(64) DEFAULT '', ntpr_glucosetime3 VARCHAR(64) DEFAULT '',
  ntpr_glucosetime4 VARCHAR(64) DEFAULT '', ntpr_ibterm INT DEFAULT 0, ntpr_insulin1 VARCHAR(64) DEFAULT '',
  ntpr_insulin2 VARCHAR(64) DEFAULT '', ntpr_insulin3 VARCHAR(64) DEFAULT '', ntpr_insulin4 VARCHAR(64) DEFAULT '',
  ntpr_insulintime1 VARCHAR(64) DEFAULT '', ntpr_insulintime2 VARCHAR(64) DEFAULT '',
  ntpr_insulintime3 VARCHAR(64) DEFAULT '', ntpr_insulintime4 VARCHAR(64) DEFAULT '',
  ntpr_lintubation1 VARCHAR(64) DEFAULT '', ntpr_lunch1 VARCHAR(64) DEFAULT '', ntpr_lunch2 VARCHAR(64) DEFAULT '',
  ntpr_lunch3 VARCHAR(64) DEFAULT '', ntpr_mixed1 VARCHAR(64) DEFAULT '', ntpr_mixed2 VARCHAR(64) DEFAULT '',
  ntpr_mixed3 VARCHAR(64) DEFAULT '', ntpr_ninsulin1 VARCHAR(64) DEFAULT '', ntpr_ninsulin2 VARCHAR(64) DEFAULT '',
  ntpr_ninsulin3 VARCHAR(64) DEFAULT '', ntpr_ninsulin4 VARCHAR(64) DEFAULT '', ntpr_nursesign1 VARCHAR(64) DEFAULT '',
  ntpr_nursesign2 VARCHAR(64) DEFAULT '', ntpr_nursesign3 VARCHAR(64) DEFAULT '', ntpr_oral1 VARCHAR(64) DEFAULT '',
  ntpr_oral2 VARCHAR(64) DEFAULT '', ntpr_oral3 VARCHAR(64) DEFAULT '', ntpr_oxygen VARCHAR(64) DEFAULT '',
  ntpr_oxygen1 VARCHAR(64) DEFAULT '', ntpr_oxygen2 VARCHAR(64) DEFAULT '', ntpr_oxygen3 VARCHAR(64) DEFAULT '',
  ntpr_oxygenkeep VARCHAR(64) DEFAULT '', ntpr_oxygenout VARCHAR(64) DEFAULT '',
  ntpr_parenteral1 VARCHAR(64) DEFAULT '', ntpr_parenteral2 VARCHAR(64) DEFAULT '',
  ntpr_parenteral3 VARCHAR(64) DEFAULT '', ntpr_pulse1 VARCHAR(64) DEFAULT '', ntpr_pulse2 VARCHAR(64) DEFAULT '',
  ntpr_pulse3 VARCHAR(64) DEFAULT '', ntpr_pulse4 VARCHAR(64) DEFAULT '', ntpr_respire1 VARCHAR(64) DEFAULT '',
  ntpr_respire2 VARCHAR(64) DEFAULT '', ntpr_respire3 VARCHAR(64) DEFAULT '', ntpr_respire4 VARCHAR(64) DEFAULT '',
  ntpr_stool1 VARCHAR(64) DEFAULT '', ntpr_stool2 VARCHAR(64) DEFAULT '', ntpr_stool3 VARCHAR(64) DEFAULT '',
  ntpr_stooltimes1 VARCHAR(64) DEFAULT '', ntpr_stooltimes2 VARCHAR(64) DEFAULT '',
  ntpr_stooltimes3 VARCHAR(64) DEFAULT '', ntpr_temperature1 VARCHAR(64) DEFAULT '',
  ntpr_temperature2 VARCHAR(64) DEFAULT '', ntpr_temperature3 VARCHAR(64) DEFAULT '',
  ntpr_temperature4 VARCHAR(64) DEFAULT '', ntpr_tintubation VARCHAR(64) DEFAULT '',
  ntpr_totalintake1 VARCHAR(64) DEFAULT '', ntpr_totalintake2 VARCHAR(64) DEFAULT '',
  ntpr_totalintake3 VARCHAR(64) DEFAULT '', ntpr_totaloutput1 VARCHAR(64) DEFAULT '',
  ntpr_totaloutput2 VARCHAR(64) DEFAULT '', ntpr_totaloutput3 VARCHAR(64) DEFAULT '',
  ntpr_tube1 VARCHAR(64) DEFAULT '', ntpr_tube2 VARCHAR(64) DEFAULT '', ntpr_tube3 VARCHAR(64) DEFAULT '',
  ntpr_tubefeeding1 VARCHAR(64) DEFAULT '', ntpr_tubefeeding2 VARCHAR(64) DEFAULT '',
  ntpr_tubefeeding3 VARCHAR(64) DEFAULT '', ntpr_urine1 VARCHAR(64) DEFAULT '', ntpr_urine2 VARCHAR(64) DEFAULT '',
  ntpr_urine3 VARCHAR(64) DEFAULT '', ntpr_vstime1 VARCHAR(64) DEFAULT '', ntpr_vstime2 VARCHAR(64) DEFAULT '',
  ntpr_vstime3 VARCHAR(64) DEFAULT '', ntpr_vstime4 VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS progressnote (prog_auto INT AUTO_INCREMENT PRIMARY KEY, prog_gubun VARCHAR(64) DEFAULT '',
  prog_saup VARCHAR(64) DEFAULT '', prog_chart VARCHAR(64) DEFAULT '', prog_ymd VARCHAR(64) DEFAULT '',
  prog_dup INT DEFAULT 0, prog_time VARCHAR(64) DEFAULT '', prog_progress TEXT DEFAULT '', prog_rtf TEXT DEFAULT '',
  prog_username VARCHAR(64) DEFAULT '', prog_jinchal VARCHAR(64) DEFAULT '', prog_indate VARCHAR(64) DEFAULT '',
  prog_dc VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS nsiosheet (
  io_auto INT AUTO_INCREMENT PRIMARY KEY, io_saup VARCHAR(64) DEFAULT '', io_chart VARCHAR(64) DEFAULT '',
  io_ibymd VARCHAR(64) DEFAULT '', io_ymd VARCHAR(64) DEFAULT '', io_shift VARCHAR(64) DEFAULT '',
  io_time VARCHAR(64) DEFAULT '', io_batch VARCHAR(64) DEFAULT '', io_batchtime VARCHAR(64) DEFAULT '',
  io_bscode VARCHAR(64) DEFAULT '', io_check VARCHAR(64) DEFAULT '', io_dc VARCHAR(64) DEFAULT '',
  io_dccert VARCHAR(64) DEFAULT '', io_dcdate VARCHAR(64) DEFAULT '', io_dcsign BLOB, io_dcuser VARCHAR(64) DEFAULT '',
  io_etc1 VARCHAR(64) DEFAULT '', io_etc2 VARCHAR(64) DEFAULT '', io_etc3 VARCHAR(64) DEFAULT '',
  io_etc4 VARCHAR(64) DEFAULT '', io_etc5 VARCHAR(64) DEFAULT '', io_ibterm DOUBLE DEFAULT 0,
  io_in_dietcal DOUBLE DEFAULT 0, io_in_dietcc DOUBLE DEFAULT 0, io_in_dietg DOUBLE DEFAULT 0,
  io_in_etc VARCHAR(64) DEFAULT '', io_in_etccal DOUBLE DEFAULT 0, io_in_etccc DOUBLE DEFAULT 0,
  io_in_fluid DOUBLE DEFAULT 0, io_in_fluidcc DOUBLE DEFAULT 0, io_in_fluidname VARCHAR(64) DEFAULT '',
  io_in_fluidtime VARCHAR(64) DEFAULT '', io_in_index VARCHAR(64) DEFAULT '', io_in_spare1 DOUBLE DEFAULT 0,
  io_in_spare2 DOUBLE DEFAULT 0, io_in_spare3 DOUBLE DEFAULT 0, io_in_spare4 DOUBLE DEFAULT 0,
  io_in_spare5 DOUBLE DEFAULT 0, io_in_totalcal DOUBLE DEFAULT 0, io_in_totalcc DOUBLE DEFAULT 0,
  io_in_water DOUBLE DEFAULT 0, io_incert VARCHAR(64) DEFAULT '', io_indate VARCHAR(64) DEFAULT '', io_insign BLOB,
  io_inuser VARCHAR(64) DEFAULT '', io_itauto DOUBLE DEFAULT 0, io_jinchal VARCHAR(64) DEFAULT '',
  io_nai VARCHAR(64) DEFAULT '', io_nurse VARCHAR(64) DEFAULT '', io_out_urinefreq DOUBLE DEFAULT 0,
  io_out_etc DOUBLE DEFAULT 0, io_out_spare1 DOUBLE DEFAULT 0, io_out_spare2 DOUBLE DEFAULT 0,
  io_out_spare3 DOUBLE DEFAULT 0, io_out_spare4 DOUBLE DEFAULT 0, io_out_spare5 DOUBLE DEFAULT 0, io_out_stool DOUBLE DEFAULT 0,
  io_out_total DOUBLE DEFAULT 0, io_out_urine DOUBLE DEFAULT 0, io_out_vomit DOUBLE DEFAULT 0,
  io_sex VARCHAR(64) DEFAULT '', io_suname VARCHAR(64) DEFAULT '', io_upcert VARCHAR(64) DEFAULT '',
  io_update VARCHAR(64) DEFAULT '', io_upsign BLOB, io_upuser VARCHAR(64) DEFAULT '',
  io_yuhyung VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS besiklist (bl_chart VARCHAR(64) DEFAULT '', bl_ymd VARCHAR(64) DEFAULT '',
  bl_yh VARCHAR(64) DEFAULT '', bl_b_chk VARCHAR(64) DEFAULT '', bl_b_name VARCHAR(64) DEFAULT '',
  bl_b_calory DOUBLE DEFAULT 0, bl_b_gubun VARCHAR(64) DEFAULT '', bl_l_chk VARCHAR(64) DEFAULT '',
  bl_l_name VARCHAR(64) DEFAULT '', bl_l_calory DOUBLE DEFAULT 0, bl_l_gubun VARCHAR(64) DEFAULT '',
  bl_d_chk VARCHAR(64) DEFAULT '', bl_d_name VARCHAR(64) DEFAULT '', bl_d_calory DOUBLE DEFAULT 0,
  bl_d_gubun VARCHAR(64) DEFAULT '', bl_k_chk VARCHAR(64) DEFAULT '', bl_k_name VARCHAR(64) DEFAULT '',
  bl_k_calory DOUBLE DEFAULT 0, bl_k_gubun VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS catheterlist (ctl_chart VARCHAR(64) DEFAULT '', ctl_insertymd VARCHAR(64) DEFAULT '',
  ctl_removeymd VARCHAR(64) DEFAULT '', ctl_inuser VARCHAR(64) DEFAULT '', ctl_dc VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS fixedform (ff_auto INT AUTO_INCREMENT PRIMARY KEY, ff_chart VARCHAR(64) DEFAULT '',
  ff_ymd VARCHAR(64) DEFAULT '', ff_time VARCHAR(64) DEFAULT '', ff_gubun VARCHAR(64) DEFAULT '',
  ff_sebugubun VARCHAR(64) DEFAULT '', ff_score VARCHAR(64) DEFAULT '', ff_painfps VARCHAR(64) DEFAULT '',
  ff_field1 VARCHAR(64) DEFAULT '', ff_balymd VARCHAR(64) DEFAULT '', ff_baltime VARCHAR(64) DEFAULT '',
  ff_dc VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS dementiaresultlist (drl_auto INT AUTO_INCREMENT PRIMARY KEY, drl_chart VARCHAR(64) DEFAULT '',
  drl_mmse VARCHAR(64) DEFAULT '', drl_cdr VARCHAR(64) DEFAULT '', drl_gds VARCHAR(64) DEFAULT '',
  drl_symd VARCHAR(64) DEFAULT '', drl_eymd VARCHAR(64) DEFAULT '', drl_dc VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS durlist (dl_saup VARCHAR(64) DEFAULT '', dl_chart VARCHAR(64) DEFAULT '',
  dl_ymd VARCHAR(64) DEFAULT '', dl_weibgu VARCHAR(64) DEFAULT '', dl_yuhyung VARCHAR(64) DEFAULT '',
  dl_dc VARCHAR(64) DEFAULT '');

CREATE TABLE IF NOT EXISTS jk (jk_code VARCHAR(64) DEFAULT '', jk_ymd VARCHAR(64) DEFAULT '',
  jk_kormyung VARCHAR(255) DEFAULT '', jk_bodanga DOUBLE DEFAULT 0, jk_ycode VARCHAR(64) DEFAULT '',
  jk_bogasan VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS ys (ys_code VARCHAR(64) PRIMARY KEY, ys_sungbun VARCHAR(64) DEFAULT '',
  ys_hmcode VARCHAR(64) DEFAULT '', ys_hcode VARCHAR(64) DEFAULT '', ys_mcode VARCHAR(64) DEFAULT '',
  ys_yakgu VARCHAR(64) DEFAULT '', ys_etc3 VARCHAR(64) DEFAULT '', ys_etc4 VARCHAR(64) DEFAULT '',
  ys_etc12 VARCHAR(64) DEFAULT '', ys_etc13 VARCHAR(64) DEFAULT '');
CREATE OR REPLACE VIEW yj AS SELECT ys.*, jk.* FROM ys JOIN jk ON jk_code = ys_code;
CREATE TABLE IF NOT EXISTS sk (sk_code VARCHAR(64) DEFAULT '', sk_ymd VARCHAR(64) DEFAULT '',
  sk_kormyung VARCHAR(255) DEFAULT '', sk_engmyung VARCHAR(255) DEFAULT '');
CREATE TABLE IF NOT EXISTS sdr (sdr_ycode VARCHAR(64) DEFAULT '', sdr_ymd VARCHAR(64) DEFAULT '',
  sdr_myung VARCHAR(255) DEFAULT '');
CREATE TABLE IF NOT EXISTS gh (gh_saup VARCHAR(64) DEFAULT '', gh_ymd VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS drgreport (
  drr_auto INT AUTO_INCREMENT PRIMARY KEY, drr_saup VARCHAR(64) DEFAULT '', drr_chart VARCHAR(64) DEFAULT '',
  drr_yuhyung VARCHAR(64) DEFAULT '', drr_ibymd VARCHAR(64) DEFAULT '', drr_startymd VARCHAR(64) DEFAULT '',
  drr_ymd VARCHAR(64) DEFAULT '', drr_1_1 INT DEFAULT 0, drr_1_1_1 INT DEFAULT 0, drr_2_1_1 INT DEFAULT 0,
  drr_2_1_2 INT DEFAULT 0, drr_2_1_3 INT DEFAULT 0, drr_2_1_4 INT DEFAULT 0, drr_2_1_4_1 VARCHAR(64) DEFAULT '',
  drr_2_1_4_2 INT DEFAULT 0, drr_2_2 INT DEFAULT 0, drr_2_3 INT DEFAULT 0, drr_2_3_1 INT DEFAULT 0,
  drr_2_3_2 INT DEFAULT 0, drr_2_4 INT DEFAULT 0, drr_3_1 INT DEFAULT 0, drr_3_1_1 INT DEFAULT 0,
  drr_3_2_1 INT DEFAULT 0, drr_3_2_2 INT DEFAULT 0, drr_3_2_3 INT DEFAULT 0, drr_3_2_4 INT DEFAULT 0,
  drr_3_2_5 INT DEFAULT 0, drr_3_2_6 INT DEFAULT 0, drr_addcode1 VARCHAR(64) DEFAULT '',
  drr_addcode2 VARCHAR(64) DEFAULT '', drr_addcode3 VARCHAR(64) DEFAULT '', drr_addcode4 VARCHAR(64) DEFAULT '',
  drr_addcode5 VARCHAR(64) DEFAULT '', drr_byungsil VARCHAR(64) DEFAULT '', drr_dc VARCHAR(64) DEFAULT '',
  drr_dccert VARCHAR(64) DEFAULT '', drr_dcdate VARCHAR(64) DEFAULT '', drr_dcsign BLOB,
  drr_dcuser VARCHAR(64) DEFAULT '', drr_drgcode VARCHAR(64) DEFAULT '', drr_drgname VARCHAR(255) DEFAULT '',
  drr_effect_reason TEXT DEFAULT '', drr_etc1 VARCHAR(64) DEFAULT '', drr_etc10 VARCHAR(64) DEFAULT '',
  drr_etc2 VARCHAR(64) DEFAULT '', drr_etc3 VARCHAR(64) DEFAULT '', drr_etc4 VARCHAR(64) DEFAULT '',
  drr_etc5 VARCHAR(64) DEFAULT '', drr_etc6 VARCHAR(64) DEFAULT '', drr_etc7 VARCHAR(64) DEFAULT '',
  drr_etc8 VARCHAR(64) DEFAULT '', drr_etc9 VARCHAR(64) DEFAULT '', drr_exceptindex VARCHAR(64) DEFAULT '',
  drr_fibymd VARCHAR(64) DEFAULT '', drr_incert VARCHAR(64) DEFAULT '', drr_indate VARCHAR(64) DEFAULT '',
  drr_insign BLOB, drr_inuser VARCHAR(64) DEFAULT '', drr_jumin VARCHAR(64) DEFAULT '', drr_l_reason TEXT DEFAULT '',
  drr_l_turbid VARCHAR(64) DEFAULT '', drr_life_effect VARCHAR(64) DEFAULT '', drr_mt036 VARCHAR(64) DEFAULT '',
  drr_nai VARCHAR(64) DEFAULT '', drr_nurse VARCHAR(64) DEFAULT '', drr_optime VARCHAR(64) DEFAULT '',
  drr_opymd VARCHAR(64) DEFAULT '', drr_r_reason TEXT DEFAULT '', drr_r_turbid VARCHAR(64) DEFAULT '',
  drr_respiration VARCHAR(64) DEFAULT '', drr_sex VARCHAR(64) DEFAULT '', drr_skcode VARCHAR(64) DEFAULT '',
  drr_skcode1 VARCHAR(64) DEFAULT '', drr_skcode2 VARCHAR(64) DEFAULT '', drr_skcode3 VARCHAR(64) DEFAULT '',
  drr_suname VARCHAR(64) DEFAULT '', drr_teymd VARCHAR(64) DEFAULT '', drr_upcert VARCHAR(64) DEFAULT '',
  drr_update VARCHAR(64) DEFAULT '', drr_upsign BLOB, drr_upuser VARCHAR(64) DEFAULT '',
  drr_weight VARCHAR(64) DEFAULT '', drr_yoyangkiho VARCHAR(64) DEFAULT '');

CREATE TABLE IF NOT EXISTS d00001000 (dd_saup VARCHAR(64) DEFAULT '', dd_weibgu VARCHAR(64) DEFAULT '',
  dd_chart VARCHAR(64) DEFAULT '', dd_yuhyung VARCHAR(64) DEFAULT '', dd_jinchal VARCHAR(64) DEFAULT '',
  dd_gubun VARCHAR(64) DEFAULT '', dd_ymd VARCHAR(64) DEFAULT '', dd_dup INT DEFAULT 0, dd_code VARCHAR(64) DEFAULT '',
  dd_myung VARCHAR(255) DEFAULT '');
CREATE TABLE IF NOT EXISTS ch (ch_auto INT AUTO_INCREMENT PRIMARY KEY, ch_gdauto INT DEFAULT 0, ch_jyauto INT DEFAULT 0,
  ch_saup VARCHAR(64) DEFAULT '', ch_weibgu VARCHAR(64) DEFAULT '', ch_chart VARCHAR(64) DEFAULT '',
  ch_yuhyung VARCHAR(64) DEFAULT '', ch_jinchal VARCHAR(64) DEFAULT '', ch_ymd VARCHAR(64) DEFAULT '',
  ch_gubun VARCHAR(64) DEFAULT '', ch_yscode VARCHAR(64) DEFAULT '', ch_values VARCHAR(64) DEFAULT '',
  ch_jungsang VARCHAR(64) DEFAULT '', ch_dc VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS la (la_auto INT AUTO_INCREMENT PRIMARY KEY, la_chauto INT DEFAULT 0, la_gdauto INT DEFAULT 0,
  la_jyauto INT DEFAULT 0, la_yscode VARCHAR(64) DEFAULT '', la_values VARCHAR(64) DEFAULT '',
  la_jungsang VARCHAR(64) DEFAULT '', la_finishymd VARCHAR(64) DEFAULT '', la_acdate VARCHAR(64) DEFAULT '',
  la_opdate VARCHAR(64) DEFAULT '', la_dc VARCHAR(64) DEFAULT '');

CREATE TABLE IF NOT EXISTS ltc1.js (js_saup VARCHAR(64) DEFAULT '', js_weibgu VARCHAR(64) DEFAULT '',
  js_chart VARCHAR(64) DEFAULT '', js_yuhyung VARCHAR(64) DEFAULT '', js_ymd VARCHAR(64) DEFAULT '', js_dup INT DEFAULT 0,
  js_symd VARCHAR(64) DEFAULT '', js_skcode VARCHAR(64) DEFAULT '', js_kwamok VARCHAR(64) DEFAULT '',
  js_result VARCHAR(64) DEFAULT '', js_etc1 VARCHAR(64) DEFAULT '', js_etc4 VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS ltc1.jr (jr_auto INT AUTO_INCREMENT PRIMARY KEY, jr_saup VARCHAR(64) DEFAULT '',
  jr_weibgu VARCHAR(64) DEFAULT '', jr_chart VARCHAR(64) DEFAULT '', jr_suname VARCHAR(64) DEFAULT '',
  jr_ymd VARCHAR(64) DEFAULT '', jr_dc VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS ltc1.jy (jy_auto INT AUTO_INCREMENT PRIMARY KEY, jy_jrauto INT DEFAULT 0,
  jy_saup VARCHAR(64) DEFAULT '', jy_weibgu VARCHAR(64) DEFAULT '', jy_chart VARCHAR(64) DEFAULT '',
  jy_yuhyung VARCHAR(64) DEFAULT '', jy_ymd VARCHAR(64) DEFAULT '', jy_dup INT DEFAULT 0, jy_yscode VARCHAR(64) DEFAULT '',
  jy_myung VARCHAR(255) DEFAULT '', jy_hcode VARCHAR(64) DEFAULT '', jy_mcode VARCHAR(64) DEFAULT '',
  jy_yongbup VARCHAR(64) DEFAULT '', jy_gu VARCHAR(64) DEFAULT '', jy_dpgubun VARCHAR(64) DEFAULT '',
  jy_username VARCHAR(64) DEFAULT '', jy_gschk VARCHAR(64) DEFAULT '', jy_dc VARCHAR(64) DEFAULT '');

CREATE TABLE IF NOT EXISTS emr.emrusersform (euf_user VARCHAR(64) DEFAULT '', euf_mrfcode VARCHAR(64) DEFAULT '',
  euf_mrfname VARCHAR(255) DEFAULT '', euf_seq INT DEFAULT 0);
CREATE TABLE IF NOT EXISTS emr.mrform (mrf_code VARCHAR(64) PRIMARY KEY, mrf_name VARCHAR(255) DEFAULT '',
  mrf_kind VARCHAR(64) DEFAULT '');
CREATE TABLE IF NOT EXISTS emr.emrchartforms (ecf_auto INT AUTO_INCREMENT PRIMARY KEY, ecf_chart VARCHAR(64) DEFAULT '',
  ecf_ymd VARCHAR(64) DEFAULT '', ecf_mrfcode VARCHAR(64) DEFAULT '', ecf_mrfname VARCHAR(255) DEFAULT '',
  ecf_username VARCHAR(64) DEFAULT '');

DELIMITER //
CREATE OR REPLACE PROCEDURE make_month(ym CHAR(6))
BEGIN
  EXECUTE IMMEDIATE CONCAT('CREATE TABLE IF NOT EXISTS ltc.ch', ym, ' LIKE ltc.ch');
  EXECUTE IMMEDIATE CONCAT('CREATE TABLE IF NOT EXISTS ltc.la', ym, ' LIKE ltc.la');
  EXECUTE IMMEDIATE CONCAT('CREATE TABLE IF NOT EXISTS ltc1.js', ym, ' LIKE ltc1.js');
  EXECUTE IMMEDIATE CONCAT('CREATE TABLE IF NOT EXISTS ltc1.jr', ym, ' LIKE ltc1.jr');
  EXECUTE IMMEDIATE CONCAT('CREATE TABLE IF NOT EXISTS ltc1.jy', ym, ' LIKE ltc1.jy');
  EXECUTE IMMEDIATE CONCAT('CREATE TABLE IF NOT EXISTS ltc1.cjy', ym, ' LIKE ltc1.jy');
  EXECUTE IMMEDIATE CONCAT('CREATE TABLE IF NOT EXISTS ltc.emrsign', LEFT(ym, 4), ' LIKE ltc.emrsign');
END //
-- Latest ward record of a chart on or before ymd (of admission ibymd unless empty), as 'bscode|jinchal'.
CREATE OR REPLACE FUNCTION usf_bsh_latestdata(chart VARCHAR(64), ymd VARCHAR(64), ibymd VARCHAR(64)) RETURNS VARCHAR(255)
  READS SQL DATA
  RETURN IFNULL((SELECT CONCAT(bsh_bscode, '|', bsh_jinchal) FROM bsh WHERE bsh_chart = chart AND bsh_ymd <= ymd
    AND (ibymd = '' OR bsh_ibymd = ibymd) ORDER BY bsh_ymd DESC LIMIT 1), '') //
-- Part of usf_bsh_latestdata's value: kind 'bscode' or 'jinchal'.
CREATE OR REPLACE FUNCTION usf_bsh_conv(kind VARCHAR(16), data VARCHAR(255)) RETURNS VARCHAR(64)
  DETERMINISTIC
  RETURN IF(IFNULL(data, '') = '', '', IF(kind = 'jinchal', SUBSTRING_INDEX(data, '|', -1), SUBSTRING_INDEX(data, '|', 1))) //
DELIMITER ;
