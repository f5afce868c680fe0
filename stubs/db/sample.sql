-- A small hospital: 2 wards, 3 users, 5 long-term-care inpatients (old/090/091/092 form months and this month)
-- and 1 acute-care DRG patient. Dates follow the current month. Load after schema.sql: mysql < sample.sql
SET NAMES utf8mb4;
USE ltc;
SET @cur = DATE_FORMAT(CURDATE(), '%Y%m'), @prev = DATE_FORMAT(CURDATE() - INTERVAL 1 MONTH, '%Y%m'),
  @today = DATE_FORMAT(CURDATE(), '%Y%m%d'), @pend = DATE_FORMAT(LAST_DAY(CURDATE() - INTERVAL 1 MONTH), '%Y%m%d');
SET @c01 = CONCAT(@cur, '01'), @p01 = CONCAT(@prev, '01'), @p15 = CONCAT(@prev, '15');
CALL make_month(@cur); CALL make_month(@prev); CALL make_month('201905'); CALL make_month('202001');
CALL make_month('202106'); CALL make_month('202408');
TRUNCATE wssetup; TRUNCATE wksetup; TRUNCATE member; TRUNCATE doctor; TRUNCATE bsbase; TRUNCATE baselist; TRUNCATE it;
TRUNCATE ich; TRUNCATE bsh; TRUNCATE bh; TRUNCATE ltcdrglist; TRUNCATE ltcdrglistlog; TRUNCATE pnelist; TRUNCATE seplist;
TRUNCATE vs; TRUNCATE ns; TRUNCATE nstpr; TRUNCATE progressnote; TRUNCATE nsiosheet; TRUNCATE besiklist;
TRUNCATE catheterlist; TRUNCATE fixedform; TRUNCATE dementiaresultlist; TRUNCATE durlist; TRUNCATE jk; TRUNCATE ys;
TRUNCATE sk; TRUNCATE sdr; TRUNCATE gh; TRUNCATE drgreport; TRUNCATE d00001000; TRUNCATE emr.emrusersform;
TRUNCATE emr.mrform; TRUNCATE emr.emrchartforms;
EXECUTE IMMEDIATE CONCAT('TRUNCATE ch', @cur); EXECUTE IMMEDIATE CONCAT('TRUNCATE la', @cur);
EXECUTE IMMEDIATE CONCAT('TRUNCATE ch', @prev); EXECUTE IMMEDIATE CONCAT('TRUNCATE la', @prev);
EXECUTE IMMEDIATE CONCAT('TRUNCATE ltc1.js', @cur); EXECUTE IMMEDIATE CONCAT('TRUNCATE ltc1.js', @prev);
EXECUTE IMMEDIATE CONCAT('TRUNCATE ltc1.jr', @cur); EXECUTE IMMEDIATE CONCAT('TRUNCATE ltc1.jr', @prev);
EXECUTE IMMEDIATE CONCAT('TRUNCATE ltc1.jy', @cur); EXECUTE IMMEDIATE CONCAT('TRUNCATE ltc1.jy', @prev);
EXECUTE IMMEDIATE CONCAT('TRUNCATE ltc1.cjy', @cur); EXECUTE IMMEDIATE CONCAT('TRUNCATE ltc1.cjy', @prev);

INSERT INTO wssetup VALUES ('Setup240', 'N'), ('Setup237', ''), ('Setup75', 'Y'), ('Setup4', 'N'), ('Setup153', 'Y');
INSERT INTO wksetup VALUES ('1', '12345678', '12345679', 'N');
INSERT INTO member (user_id, user_name, user_bu, user_jinchal, user_part) VALUES
  ('doc1', '김의사', '06', '01', '1'), ('nurse1', '이간호', '11', '', '2'), ('admin', '관리자', '01', '', '9');
INSERT INTO doctor VALUES ('1', '01', '01', 'doc1', '김의사', '20000101', '99991231');
INSERT INTO bsbase VALUES ('1', '01', '1병동', ''), ('1', '02', '2병동', ''), ('2', '01', '', '101'), ('2', '02', '', '201'),
  ('0', '101', '1병동', ''), ('0', '201', '2병동', '');
INSERT INTO baselist VALUES ('유형', '04', '건강보험'), ('유형', '05', '의료급여1종'), ('유형', '07', '의료급여2종'),
  ('CF', 'C1', 'VAS'), ('LTC', 'A7010', '분석 제외');

-- Patients: 101 old form (2019-05), 102 form 090 (2019-11, readmitted 2020-01), 103 form 091 (2021-06), 104 form 092 (2024-08),
-- 105 admitted this month, 106 acute-care DRG patient discharged today.
INSERT INTO it (it_auto, it_chart, it_ibymd, it_fymd, it_teymd, it_suname, it_jumin, it_enctype, it_bscode, it_jinchal,
  it_gubun, it_np, it_etc2, it_etc3, it_etc11, it_etc19) VALUES
  (1, '00000101', '20190510', '20190510', '', '김영수', '4005151234567', '', '101010101', '01', '2', '1', '1', '', '0', '0'),
  (7, '00000102', '20191101', '20191101', '20200114', '이순자', '4203022234567', '', '101010102', '01', '2', '1', '1', '', '0', '0'),
  (2, '00000102', '20200115', '20191101', '', '이순자', '4203022234567', '', '101010102', '01', '2', '1', '1', '', '0', '0'),
  (3, '00000103', '20210610', '20210610', '', '박정호', '3807071234567', '', '201020101', '01', '2', '1', '1', '', '0', '0'),
  (4, '00000104', '20240805', '20240805', '', '최말순', '4511112234567', '', '201020102', '01', '2', '1', '1', '', '0', '0'),
  (5, '00000105', @c01, @c01, '', '정대호', '4808081234567', '', '101010103', '01', '2', '1', '1', '', '0', '0'),
  (6, '00000106', @p15, @p15, @today, '한철민', '5001011234567', '', '201020103', '01', '2', '4', '0', '1000000', '0', '0');
INSERT INTO ich (ch_itauto, ch_saup, ch_chart, ch_ibymd, ch_startymd, ch_endymd, ch_yuhyung, ch_jabo, ch_kwamok,
  ch_etc4, ch_etc9, ch_etc13, ch_dc) VALUES
  (1, '1', '00000101', '20190510', '20190510', '20190531', '04', '0', '01', '1', '0', '0', '0'),
  (1, '1', '00000101', '20190510', @p01, @pend, '04', '0', '01', '1', '0', '0', '0'),
  (1, '1', '00000101', '20190510', @c01, '', '04', '0', '01', '1', '0', '0', '0'),
  (7, '1', '00000102', '20191101', '20191101', '20191130', '05', '0', '01', '1', '0', '0', '0'),
  (2, '1', '00000102', '20200115', '20200115', '20200131', '05', '0', '01', '1', '0', '0', '0'),
  (2, '1', '00000102', '20200115', @p01, @pend, '05', '0', '01', '1', '0', '0', '0'),
  (2, '1', '00000102', '20200115', @c01, '', '05', '0', '01', '1', '0', '0', '0'),
  (3, '1', '00000103', '20210610', '20210610', '20210630', '04', '0', '01', '1', '0', '0', '0'),
  (3, '1', '00000103', '20210610', @p01, @pend, '04', '0', '01', '1', '0', '0', '0'),
  (3, '1', '00000103', '20210610', @c01, '', '04', '0', '01', '1', '0', '0', '0'),
  (4, '1', '00000104', '20240805', '20240805', '20240831', '05', '0', '01', '1', '0', '0', '0'),
  (4, '1', '00000104', '20240805', @p01, @pend, '05', '0', '01', '1', '0', '0', '0'),
  (4, '1', '00000104', '20240805', @c01, '', '05', '0', '01', '1', '0', '0', '0'),
  (5, '1', '00000105', @c01, @c01, '', '07', '0', '01', '3', '0', '0', '0'),
  (6, '1', '00000106', @p15, @p15, @pend, '04', '0', '01', '1', '0', '0', '0'),
  (6, '1', '00000106', @p15, @c01, @today, '04', '0', '01', '1', '0', '0', '0');
INSERT INTO bsh VALUES ('00000101', '20190510', '20190510', '101010101', '01', '입원'),
  ('00000102', '20191101', '20191101', '101010102', '01', '입원'), ('00000102', '20200115', '20200115', '101010102', '01', '입원'),
  ('00000103', '20210610', '20210610', '101010104', '01', '입원'),
  ('00000103', '20210610', @p15, '201020101', '01', '전실'), ('00000104', '20240805', '20240805', '201020102', '01', '입원'),
  ('00000105', @c01, @c01, '101010103', '01', '입원'), ('00000106', @p15, @p15, '201020103', '01', '입원');
INSERT INTO bh VALUES ('00000106', '04', @p15, @p15);

INSERT INTO jk (jk_code, jk_ymd, jk_kormyung, jk_bodanga, jk_ycode, jk_bogasan) VALUES
  ('A213', '20080101', '요양병원 의료고도', 60000, 'A213', ''), ('A312', '20080101', '요양병원 의료중도', 55000, 'A312', ''),
  ('A620', '20080101', '요양병원 의료경도', 50000, 'A620', ''), ('A611', '20080101', '요양병원 의료경도', 50000, 'A611', ''),
  ('INS01', '20080101', '휴먼인슐린주', 3000, '642100010', ''), ('RISP1', '20080101', '리스페리돈정1mg', 300, '644500010', '1'),
  ('DON05', '20080101', '도네페질정5mg', 500, '645300010', '1'), ('NS100', '20080101', '생리식염수100ml', 1000, '649900010', ''),
  ('PT001', '20080101', '단순운동치료', 2000, 'MM102', ''), ('O2001', '20080101', '산소흡입', 1500, '699900020', ''),
  ('FOL01', '20080101', '유치도뇨관삽입', 5000, 'M0060', ''), ('HBA1C', '20080101', '당화혈색소', 7000, 'C3825', ''),
  ('ASA01', '20080101', '아스피린정100mg', 50, '641200010', '1');
INSERT INTO ys (ys_code, ys_sungbun, ys_hmcode, ys_hcode, ys_mcode, ys_yakgu, ys_etc3, ys_etc12, ys_etc13) VALUES
  ('INS01', '1836', '0442', '04', '20', '1', '', '', ''), ('RISP1', '2242', '0311', '03', '10', '3', '', '1', ''),
  ('DON05', '1485', '0311', '03', '10', '3', '', '', '1'), ('NS100', '2190', '0420', '04', '20', '1', '', '', ''),
  ('PT001', '', '0614', '06', '10', '', '', '', ''), ('O2001', '', '0700', '07', '10', '', '', '', ''),
  ('FOL01', '', '0700', '07', '10', '', '', '', ''), ('HBA1C', '', '0800', '08', '10', '', '', '', ''),
  ('ASA01', '1016', '0311', '03', '10', '3', '', '', '');
INSERT INTO sk VALUES ('J189', '20080101', '상세불명의 폐렴', 'Pneumonia, unspecified'),
  ('F001', '20080101', '알츠하이머병에서의 치매', 'Dementia in Alzheimer disease'),
  ('N390', '20080101', '요로감염', 'Urinary tract infection'),
  ('K358', '20080101', '기타 및 상세불명의 급성 충수염', 'Other and unspecified acute appendicitis');
INSERT INTO sdr VALUES ('MM102', '20080101', '단순운동치료'), ('D1010', '20080101', '폐렴'),
  ('G08101', '20080101', '충수절제술'), ('G08111', '20080101', '충수절제술');
INSERT INTO gh VALUES ('00', @c01);

-- Saved evaluations (index 0) in each form version, last month and this month; checklists (1 pneumonia, 2 sepsis, 3 bleeding).
INSERT INTO ltcdrglist (ldl_version, ldl_saup, ldl_yoyangkiho, ldl_chart, ldl_yuhyung, ldl_etc2, ldl_ibymd, ldl_startymd,
  ldl_jinchal, ldl_index, ldl_ymd, ldl_suname, ldl_sex, ldl_nai, ldl_jumin, ldl_enctype, ldl_byungsil, ldl_gubun,
  ldl_d1, ldl_d2, ldl_d3, ldl_d4, ldl_d5, ldl_d6, ldl_d7, ldl_d8, ldl_d9, ldl_d10, ldl_adl, ldl_etc11, ldl_h21_a, ldl_h21_b1,
  ldl_h21_b2, ldl_h23_a, ldl_h23_b1, ldl_g2_a, ldl_g2_b1, ldl_i1_a2, ldl_e3_g, ldl_etc4, ldl_etc5, ldl_etc6, ldl_linetext,
  ldl_doctor, ldl_doctorname, ldl_tester, ldl_username, ldl_insertdate, ldl_dc) VALUES
  ('', '1', '12345678', '00000101', '04', '20190510', '20190510', '20190510', '01', '0', '20190517', '김영수', 'M', '79',
   '4005151234567', '', '101010101', '0', 3,3,3,3,3,3,3,3,3,3, 30, '30', 1, 58.5, '20190515', 1, 165, 0, 0, 0, 0, 'A611', '요양병원 의료경도', '', '',
   '김의사', '김의사', '이간호', 'nurse1', '20190517090000', '0'),
  ('090', '1', '12345678', '00000102', '05', '20200115', '20200115', '20200115', '01', '0', '20200122', '이순자', 'F', '77',
   '4203022234567', '', '101010102', '0', 2,2,2,2,2,2,2,2,2,2, 20, '20', 1, 49, '20200120', 1, 152, 1, 5, 0, 0, 'A620', '요양병원 의료경도', '', '',
   '김의사', '김의사', '이간호', 'nurse1', '20200122090000', '0'),
  ('091', '1', '12345678', '00000103', '04', '20210610', '20210610', '20210610', '01', '0', '20210617', '박정호', 'M', '82',
   '3807071234567', '', '101010104', '0', 4,4,4,4,4,4,4,4,4,4, 40, '40', 1, 61, '20210615', 1, 170, 0, 0, 1, 1, 'A213', '요양병원 의료고도', '', '',
   '김의사', '김의사', '이간호', 'nurse1', '20210617090000', '0'),
  ('092', '1', '12345678', '00000104', '05', '20240805', '20240805', '20240805', '01', '0', '20240812', '최말순', 'F', '78',
   '4511112234567', '', '201020102', '0', 3,3,3,3,3,3,3,3,3,3, 30, '30', 1, 47, '20240810', 1, 150, 0, 0, 0, 0, 'A312', '요양병원 의료중도', '', '',
   '김의사', '김의사', '이간호', 'nurse1', '20240812090000', '0'),
  ('092', '1', '12345678', '00000101', '04', '20190510', '20190510', @p01, '01', '0', @p15, '김영수', 'M', '86',
   '4005151234567', '', '101010101', '0', 3,3,3,3,3,3,3,3,3,3, 30, '30', 1, 58, @p15, 1, 165, 1, 4, 0, 0, 'A312', '요양병원 의료중도', '', '',
   '김의사', '김의사', '이간호', 'nurse1', CONCAT(@p15, '090000'), '0'),
  ('092', '1', '12345678', '00000102', '05', '20200115', '20200115', @p01, '01', '0', @p15, '이순자', 'F', '84',
   '4203022234567', '', '101010102', '0', 2,2,2,2,2,2,2,2,2,2, 20, '20', 1, 50, @p15, 1, 152, 0, 0, 0, 0, 'A620', '요양병원 의료경도', '', '',
   '김의사', '김의사', '이간호', 'nurse1', CONCAT(@p15, '090000'), '0'),
  ('092', '1', '12345678', '00000103', '04', '20210610', '20210610', @p01, '01', '0', @p15, '박정호', 'M', '88',
   '3807071234567', '', '201020101', '0', 4,4,4,4,4,4,4,4,4,4, 40, '40', 1, 60, @p15, 1, 170, 0, 0, 1, 1, 'A213', '요양병원 의료고도', '', '',
   '김의사', '김의사', '이간호', 'nurse1', CONCAT(@p15, '090000'), '0'),
  ('092', '1', '12345678', '00000104', '05', '20240805', '20240805', @p01, '01', '0', @p15, '최말순', 'F', '81',
   '4511112234567', '', '201020102', '0', 3,3,3,3,3,3,3,3,3,3, 30, '30', 1, 47, @p15, 1, 150, 0, 0, 0, 0, 'A312', '요양병원 의료중도', '', '',
   '김의사', '김의사', '이간호', 'nurse1', CONCAT(@p15, '090000'), '0'),
  ('092', '1', '12345678', '00000101', '04', '20190510', '20190510', @c01, '01', '0', @today, '김영수', 'M', '86',
   '4005151234567', '', '101010101', '0', 3,3,3,3,3,4,4,4,4,3, 34, '34', 1, 54.5, @today, 1, 165, 1, 5, 0, 0, 'A312', '요양병원 의료중도', '', '',
   '김의사', '김의사', '이간호', 'nurse1', CONCAT(@today, '090000'), '0'),
  ('092', '1', '12345678', '00000102', '05', '20200115', '20200115', @c01, '01', '0', @today, '이순자', 'F', '84',
   '4203022234567', '', '101010102', '0', 2,2,2,2,2,2,2,2,2,2, 20, '20', 1, 49.5, @today, 1, 152, 0, 0, 0, 0, 'A620', '요양병원 의료경도', '', '',
   '', '', '이간호', 'nurse1', CONCAT(@today, '090000'), '0'),
  ('092', '1', '12345678', '00000103', '04', '20210610', '20210610', @c01, '01', '0', @today, '박정호', 'M', '88',
   '3807071234567', '', '201020101', '0', 4,4,4,4,4,4,4,4,4,4, 40, '40', 1, 59, @today, 1, 170, 0, 0, 1, 1, 'A213', '요양병원 의료고도', '', '',
   '김의사', '김의사', '이간호', 'nurse1', CONCAT(@today, '090000'), '0'),
  ('092', '1', '12345678', '00000101', '04', '20190510', '20190510', @c01, '01', '1', @today, '김영수', 'M', '86',
   '4005151234567', '', '101010101', '0', 0,0,0,0,0,0,0,0,0,0, 0, '', 0, 0, '', 0, 0, 0, 0, 0, 0, '', '', '', 'Y/N/Y/N/N/N',
   '김의사', '김의사', '이간호', 'nurse1', CONCAT(@today, '100000'), '0'),
  ('092', '1', '12345678', '00000103', '04', '20210610', '20210610', @c01, '01', '2', @today, '박정호', 'M', '88',
   '3807071234567', '', '201020101', '0', 0,0,0,0,0,0,0,0,0,0, 0, '', 0, 0, '', 0, 0, 0, 0, 0, 0, '', '', '', 'Y/N/N/N/N',
   '김의사', '김의사', '이간호', 'nurse1', CONCAT(@today, '100000'), '0'),
  ('092', '1', '12345678', '00000103', '04', '20210610', '20210610', @c01, '01', '3', @today, '박정호', 'M', '88',
   '3807071234567', '', '201020101', '0', 0,0,0,0,0,0,0,0,0,0, 0, '', 0, 0, '', 0, 0, 0, 0, 0, 0, '', '', '', 'N/Y/N',
   '김의사', '김의사', '이간호', 'nurse1', CONCAT(@today, '100000'), '0');
INSERT INTO pnelist (pne_chart, pne_yuhyung, pne_ibymd, pne_startymd, pne_ymd, pne_byungsil, pne_dc, pne_enctype, pne_etc1,
  pne_jumin, pne_nai, pne_sex, pne_suname, pne_q1, pne_q2, pne_q3, pne_q4, pne_q5, pne_q6, pne_doctor, pne_tester, pne_inuser,
  pne_indate) VALUES ('00000101', '04', '20190510', '20190510', '20190520', '101010101', '0', '', '0', '4005151234567', '79', 'M',
  '김영수', 1, 0, 1, 0, 0, 0, 1, '이간호', 'nurse1', '20190520090000');
INSERT INTO seplist (sep_chart, sep_yuhyung, sep_ibymd, sep_startymd, sep_ymd, sep_byungsil, sep_dc, sep_enctype, sep_etc1,
  sep_jumin, sep_nai, sep_sex, sep_suname, sep_q1, sep_q21, sep_q22, sep_q23, sep_q24, sep_doctor, sep_tester, sep_inuser,
  sep_indate) VALUES ('00000101', '04', '20190510', '20190510', '20190521', '101010101', '0', '', '0', '4005151234567', '79', 'M',
  '김영수', 1, 1, 0, 0, 0, 1, '이간호', 'nurse1', '20190521090000');

INSERT INTO drgreport (drr_saup, drr_chart, drr_yuhyung, drr_ibymd, drr_startymd, drr_ymd, drr_fibymd, drr_teymd,
  drr_yoyangkiho, drr_suname, drr_sex, drr_nai, drr_byungsil, drr_skcode, drr_1_1, drr_2_1_1, drr_nurse, drr_weight,
  drr_respiration, drr_dc, drr_indate, drr_inuser, drr_drgcode, drr_drgname) VALUES
  ('1', '00000106', '04', @p15, @c01, @today, @p15, @today, '12345678', '한철민', 'M', '76', '201020103', 'K35.8', 1, 1,
   '이간호', '62', '18', '0', CONCAT(@today, '110000'), 'nurse1', 'G08111', '충수절제술');

-- Nursing records for this month and last month.
INSERT INTO vs (vs_chart, vs_ymd, vs_time, vs_nurse, vs_hulap1, vs_hulap2, vs_maekbak, vs_hohup, vs_cheon, vs_weight,
  vs_height, vs_glucose, vs_spo2, vs_etc3, vs_dc) VALUES
  ('00000101', @p15, '0900', '이간호', '80', '130', '78', '18', '36.5', '58', '165', '110', '97', '1', '0'),
  ('00000101', @today, '0900', '이간호', '82', '135', '80', '20', '36.8', '54.5', '165', '125', '96', '1', '0'),
  ('00000102', @p15, '0900', '이간호', '72', '118', '70', '18', '36.5', '50', '152', '95', '98', '1', '0'),
  ('00000103', @p15, '1000', '이간호', '84', '138', '86', '20', '36.9', '60', '170', '170', '95', '1', '0'),
  ('00000102', @today, '0900', '이간호', '70', '120', '72', '18', '36.4', '49.5', '152', '98', '98', '1', '0'),
  ('00000103', @today, '1000', '이간호', '85', '140', '88', '22', '37.2', '59', '170', '180', '94', '1', '0'),
  ('00000104', @c01, '0900', '이간호', '75', '125', '70', '18', '36.6', '47', '150', '105', '97', '1', '0'),
  ('00000105', @today, '0900', '이간호', '78', '128', '76', '18', '36.7', '66', '172', '101', '98', '1', '0'),
  ('00000106', @today, '0900', '이간호', '88', '145', '96', '24', '38.1', '62', '168', '140', '92', '1', '0');
INSERT INTO ns (ns_chart, ns_ymd, ns_time, ns_dup, ns_neyong1, ns_neyong2, ns_nurse, ns_username, ns_etc2, ns_etc3, ns_etc4, ns_dc) VALUES
  ('00000101', @p15, '1000', 1, '낙상 위험', '침상 난간 올림, 낙상 예방 교육함', '이간호', 'nurse1', '', '', '0', '0'),
  ('00000101', @today, '0930', 1, '욕창 위험', '2시간마다 체위변경 시행함', '이간호', 'nurse1', '', '', '0', '0'),
  ('00000101', @today, '1400', 2, '통증', '통증 호소하여 진통제 투여함', '이간호', 'nurse1', '', '', '1', '0'),
  ('00000102', @today, '1000', 1, '영양 불균형', '경관영양 시행함', '이간호', 'nurse1', '', '', '0', '0'),
  ('00000103', @today, '1100', 1, '배뇨 장애', '유치도뇨관 유지, 배뇨일지 작성함', '이간호', 'nurse1', '', '', '0', '0'),
  ('00000105', @today, '0900', 1, '입원', '신환 입원하여 병동 안내함', '이간호', 'nurse1', '', '', '0', '0');
INSERT INTO nstpr (ntpr_chart, ntpr_ymd, ntpr_ibterm, ntpr_temperature1, ntpr_pulse1, ntpr_respire1, ntpr_bplow1, ntpr_bphigh1,
  ntpr_vstime1, ntpr_glucose1, ntpr_glucosetime1, ntpr_oral1, ntpr_urine1, ntpr_stool1, ntpr_nursesign1) VALUES
  ('00000101', @c01, 1, '36.6', '78', '18', '80', '130', '0900', '115', '0700', '1200', '900', '1', '이간호'),
  ('00000101', @today, 1, '36.8', '80', '20', '82', '135', '0900', '125', '0700', '1100', '850', '1', '이간호'),
  ('00000103', @today, 1, '37.2', '88', '22', '85', '140', '1000', '180', '0700', '800', '700', '0', '이간호');
INSERT INTO progressnote (prog_gubun, prog_saup, prog_chart, prog_ymd, prog_dup, prog_time, prog_progress, prog_username,
  prog_jinchal, prog_indate, prog_dc) VALUES
  ('A', '1', '00000101', @p15, 1, '1000', '상태 안정적. 현 처방 유지.', 'doc1', '01', CONCAT(@p15, '100000'), '0'),
  ('A', '1', '00000101', @today, 1, '1030', '체중 감소 관찰, 영양 상담 의뢰.', 'doc1', '01', CONCAT(@today, '103000'), '0'),
  ('A', '1', '00000103', @today, 1, '1100', '혈당 조절 위해 인슐린 용량 조정.', 'doc1', '01', CONCAT(@today, '110000'), '0');
INSERT INTO nsiosheet (io_saup, io_chart, io_ibymd, io_ymd, io_shift, io_time, io_itauto, io_yuhyung, io_jinchal, io_bscode,
  io_suname, io_nurse, io_in_index, io_in_dietg, io_in_dietcc, io_in_dietcal, io_in_water, io_in_fluidcc, io_in_totalcc,
  io_in_totalcal, io_out_urinefreq, io_out_urine, io_out_total, io_dc) VALUES
  ('1', '00000102', '20200115', @today, 'D', '0800', 2, '05', '01', '101010102', '이순자', '이간호', 'L', 300, 300, 300, 200, 0, 500, 300, 4, 600, 600, '0'),
  ('1', '00000102', '20200115', @today, 'E', '1800', 2, '05', '01', '101010102', '이순자', '이간호', 'L', 300, 300, 300, 200, 0, 500, 300, 3, 500, 500, '0'),
  ('1', '00000101', '20190510', @today, 'D', '1200', 1, '04', '01', '101010101', '김영수', '이간호', 'O', 400, 400, 500, 300, 0, 700, 500, 5, 800, 800, '0');
INSERT INTO besiklist (bl_chart, bl_ymd, bl_yh, bl_b_chk, bl_b_name, bl_b_calory, bl_b_gubun, bl_l_chk, bl_l_name, bl_l_calory,
  bl_l_gubun, bl_d_chk, bl_d_name, bl_d_calory, bl_d_gubun) VALUES
  ('00000102', @today, '1', '1', '경관식', 300, '0401', '1', '경관식', 300, '0401', '1', '경관식', 300, '0401'),
  ('00000101', @today, '1', '1', '일반식', 500, '0101', '1', '당뇨식', 500, '0401', '1', '일반식', 500, '0101');
INSERT INTO catheterlist VALUES ('00000103', @p15, '', 'nurse1', '0');
INSERT INTO fixedform (ff_chart, ff_ymd, ff_time, ff_gubun, ff_sebugubun, ff_score, ff_painfps, ff_field1, ff_balymd, ff_baltime, ff_dc) VALUES
  ('00000101', @today, '1400', 'C1', '1', '5', '0', '1', '', '', '0'), ('00000101', @p15, '1000', 'D1', '', '18', '', '', '', '', '0'),
  ('00000103', @p15, '2200', 'A2', '', '', '', '', @p15, '2200', '0');
INSERT INTO dementiaresultlist (drl_chart, drl_mmse, drl_cdr, drl_gds, drl_symd, drl_eymd, drl_dc) VALUES
  ('00000101', '17', '2', '5', @p01, '99991231', '0'), ('00000104', '21', '1', '4', '20240810', '99991231', '0');
INSERT INTO durlist VALUES ('1', '00000101', @today, '1', '04', '0');
INSERT INTO d00001000 VALUES ('1', '1', '00000101', '04', '01', 'C', '20190510', 1, 'F00.1', '알츠하이머병에서의 치매'),
  ('1', '1', '00000101', '04', '01', 'C', @p15, 1, 'J18.9', '상세불명의 폐렴'),
  ('1', '1', '00000103', '04', '01', 'C', '20210610', 1, 'N39.0', '요로감염'),
  ('1', '1', '00000103', '04', '01', 'B', @p15, 1, 'HBA1C', '당화혈색소'),
  ('1', '1', '00000103', '04', '01', 'B', @today, 1, 'HBA1C', '당화혈색소');

-- Monthly tables: rows are staged in the templates, then copied into the month named by their date.
INSERT INTO ch (ch_auto, ch_gdauto, ch_jyauto, ch_saup, ch_weibgu, ch_chart, ch_yuhyung, ch_jinchal, ch_ymd, ch_gubun,
  ch_yscode, ch_values, ch_jungsang, ch_dc) VALUES
  (1, 1, 11, '1', '1', '00000103', '04', '01', @p15, '03', 'HBA1C', '7.2', '4.0~6.0', '0'),
  (2, 2, 12, '1', '1', '00000103', '04', '01', @today, '03', 'HBA1C', '', '4.0~6.0', '0');
INSERT INTO la (la_chauto, la_gdauto, la_jyauto, la_yscode, la_values, la_jungsang, la_finishymd, la_acdate, la_opdate, la_dc) VALUES
  (2, 2, 12, 'HBA1C', '6.8', '4.0~6.0', @today, CONCAT(@today, '0800'), CONCAT(@today, '1500'), '0');
INSERT INTO ltc1.js (js_saup, js_weibgu, js_chart, js_yuhyung, js_ymd, js_dup, js_symd, js_skcode, js_kwamok, js_result, js_etc1, js_etc4) VALUES
  ('1', '1', '00000106', '04', @p15, 1, @p15, 'K35.8', '01', '', '1', ''),
  ('1', '1', '00000106', '04', @c01, 1, @p15, 'K35.8', '01', '1', '1', ''),
  ('1', '1', '00000106', '04', @c01, 2, @p15, 'N39.0', '01', '', '2', ''),
  ('1', '1', '00000101', '04', @p15, 1, '20190510', 'F00.1', '01', '', '1', ''),
  ('1', '1', '00000101', '04', @c01, 1, '20190510', 'F00.1', '01', '', '1', ''),
  ('1', '1', '00000103', '04', @p15, 1, @p15, 'N39.0', '01', '', '1', ''),
  ('1', '1', '00000103', '04', @c01, 1, @p15, 'N39.0', '01', '', '1', '');
INSERT INTO ltc1.jr (jr_auto, jr_saup, jr_weibgu, jr_chart, jr_suname, jr_ymd, jr_dc) VALUES
  (1, '1', '1', '00000101', '김영수', @p15, '0'), (2, '1', '1', '00000101', '김영수', @today, '0'),
  (3, '1', '1', '00000103', '박정호', @today, '0'), (4, '1', '1', '00000106', '한철민', @today, '0');
INSERT INTO ltc1.jy (jy_jrauto, jy_saup, jy_weibgu, jy_chart, jy_yuhyung, jy_ymd, jy_dup, jy_yscode, jy_myung, jy_hcode,
  jy_mcode, jy_yongbup, jy_gu, jy_dpgubun, jy_username, jy_gschk, jy_dc) VALUES
  (1, '1', '1', '00000101', '04', @p15, 1, 'RISP1', '리스페리돈정1mg', '03', '10', 'TID', '0', '01', 'doc1', '', '0'),
  (2, '1', '1', '00000101', '04', @today, 1, 'RISP1', '리스페리돈정1mg', '03', '10', 'TID', '0', '01', 'doc1', '', '0'),
  (2, '1', '1', '00000101', '04', @today, 2, 'DON05', '도네페질정5mg', '03', '10', 'QD', '0', '01', 'doc1', '', '0'),
  (2, '1', '1', '00000101', '04', @today, 3, 'ASA01', '아스피린정100mg', '03', '10', 'QD', '0', '01', 'doc1', '', '0'),
  (2, '1', '1', '00000101', '04', @today, 4, 'O2001', '산소흡입', '07', '10', '', '0', '', 'doc1', '', '0'),
  (3, '1', '1', '00000103', '04', @today, 1, 'INS01', '휴먼인슐린주', '04', '20', 'SC', '0', '', 'doc1', '', '0'),
  (3, '1', '1', '00000103', '04', @today, 2, 'NS100', '생리식염수100ml', '04', '20', 'IV', '0', '', 'doc1', '', '0'),
  (3, '1', '1', '00000103', '04', @today, 3, 'PT001', '단순운동치료', '06', '10', '', '0', '', 'doc1', 'Y', '0'),
  (3, '1', '1', '00000103', '04', @today, 4, 'FOL01', '유치도뇨관삽입', '07', '10', '', '0', '', 'doc1', '', '0'),
  (4, '1', '1', '00000106', '04', @today, 1, 'NS100', '생리식염수100ml', '04', '20', 'IV', '0', '', 'doc1', '', '0');
EXECUTE IMMEDIATE CONCAT('INSERT INTO ch', @prev, ' SELECT * FROM ch WHERE ch_ymd LIKE ''', @prev, '%''');
EXECUTE IMMEDIATE CONCAT('INSERT INTO ch', @cur, ' SELECT * FROM ch WHERE ch_ymd LIKE ''', @cur, '%''');
EXECUTE IMMEDIATE CONCAT('INSERT INTO la', @cur, ' SELECT * FROM la');
EXECUTE IMMEDIATE CONCAT('INSERT INTO ltc1.js', @prev, ' SELECT * FROM ltc1.js WHERE js_ymd LIKE ''', @prev, '%''');
EXECUTE IMMEDIATE CONCAT('INSERT INTO ltc1.js', @cur, ' SELECT * FROM ltc1.js WHERE js_ymd LIKE ''', @cur, '%''');
EXECUTE IMMEDIATE CONCAT('INSERT INTO ltc1.jr', @prev, ' SELECT * FROM ltc1.jr WHERE jr_ymd LIKE ''', @prev, '%''');
EXECUTE IMMEDIATE CONCAT('INSERT INTO ltc1.jr', @cur, ' SELECT * FROM ltc1.jr WHERE jr_ymd LIKE ''', @cur, '%''');
EXECUTE IMMEDIATE CONCAT('INSERT INTO ltc1.jy', @prev, ' SELECT * FROM ltc1.jy WHERE jy_ymd LIKE ''', @prev, '%''');
EXECUTE IMMEDIATE CONCAT('INSERT INTO ltc1.jy', @cur, ' SELECT * FROM ltc1.jy WHERE jy_ymd LIKE ''', @cur, '%''');
EXECUTE IMMEDIATE CONCAT('INSERT INTO ltc1.cjy', @prev, ' SELECT * FROM ltc1.jy WHERE jy_ymd LIKE ''', @prev, '%''');
EXECUTE IMMEDIATE CONCAT('INSERT INTO ltc1.cjy', @cur, ' SELECT * FROM ltc1.jy WHERE jy_ymd LIKE ''', @cur, '%''');
TRUNCATE ch; TRUNCATE la; TRUNCATE ltc1.js; TRUNCATE ltc1.jr; TRUNCATE ltc1.jy;

INSERT INTO emr.mrform VALUES ('URIN01', '배뇨일지', '기록지'), ('NSR01', '간호정보조사지', '기록지'), ('SCAN01', '외부검사지', 'SCAN');
INSERT INTO emr.emrusersform VALUES ('nurse1', 'URIN01', '배뇨일지', 1), ('nurse1', 'NSR01', '간호정보조사지', 2),
  ('doc1', 'NSR01', '간호정보조사지', 1), ('nurse1', 'SCAN01', '외부검사지', 3);
INSERT INTO emr.emrchartforms (ecf_chart, ecf_ymd, ecf_mrfcode, ecf_mrfname, ecf_username) VALUES
  ('00000103', @p15, 'URIN01', '배뇨일지', '이간호'), ('00000103', @today, 'URIN01', '배뇨일지', '이간호');

-- 103 is diabetic (F1 a) with an HbA1c result (7.2%) on its last two evaluations: rows for the HbA1c indicator (지표12).
UPDATE ltcdrglist SET ldl_f1_a = 1, ldl_f1_a2_a = '1', ldl_f1_a2_b1 = 7.2, ldl_f1_a2_b2 = @p15
  WHERE ldl_chart = '00000103' AND ldl_index = '0' AND ldl_startymd IN (@p01, @c01);

-- Evaluations are 평가구분 (A5) 2 = 계속입원중; the forms have no code 0.
UPDATE ltcdrglist SET ldl_gubun = '2' WHERE ldl_index = '0';

-- 101's sepsis checklist of last month (Q24 only), aspirin's newer fee version, the won per point and the group 106's
-- first period falls in.
INSERT INTO seplist (sep_chart, sep_yuhyung, sep_ibymd, sep_startymd, sep_ymd, sep_byungsil, sep_dc, sep_enctype, sep_etc1,
  sep_jumin, sep_nai, sep_sex, sep_suname, sep_q1, sep_q21, sep_q22, sep_q23, sep_q24, sep_doctor, sep_tester, sep_inuser,
  sep_indate) VALUES ('00000101', '04', '20190510', @p01, @p15, '101010101', '0', '', '0', '4005151234567', '86', 'M',
  '김영수', 1, 0, 0, 0, 1, 0, '이간호', 'nurse1', CONCAT(@p15, '090000'));
INSERT INTO jk (jk_code, jk_ymd, jk_kormyung, jk_bodanga, jk_ycode, jk_bogasan) VALUES
  ('ASA01', @p01, '아스피린정100mg', 60, '641200020', '1');
INSERT INTO jumdanga VALUES ('00', '04', '20080101', 80);
INSERT INTO sdr VALUES ('G08121', '20080101', '충수절제술, 중증 합병증');
-- Saved evaluations hold the answers their forms require: the old form's B2-C6a, F1 a1, blood pressure, height date.
UPDATE ltcdrglist SET ldl_b2 = '0', ldl_c1 = '0', ldl_c2 = '0', ldl_c3 = '0', ldl_c4 = '0', ldl_c6_a = '0' WHERE ldl_version = '' AND ldl_index = '0';
UPDATE ltcdrglist SET ldl_f1_a1_a = '0' WHERE ldl_f1_a = 1 AND ldl_f1_a1_a = '';
UPDATE ltcdrglist SET ldl_bphigh = 130, ldl_bplow = 80, ldl_h23_b2 = ldl_h21_b2 WHERE ldl_index = '0';
-- 101's vital signs in the old form's month (the old form's result lookup).
INSERT INTO vs (vs_chart, vs_ymd, vs_time, vs_nurse, vs_hulap1, vs_hulap2, vs_weight, vs_glucose, vs_dc) VALUES
  ('00000101', '20190515', '0900', '이간호', '85', '135', '58.5', '120', '0');
-- 102's 090 evaluation used the ventilator (K1 j in 090's numbering; K1 i from 091 on) on its first site, with the
-- cognition answers (C2, C3) the pre-save check expects of a ventilated patient.
UPDATE ltcdrglist SET ldl_k1_j = 1, ldl_k1_j1 = 1, ldl_c2 = '3', ldl_c3 = '3' WHERE ldl_chart = '00000102' AND ldl_version = '090';
-- Stays with no evaluation yet in the old form's and 091's months (101 2019-06, 103 2021-07), and 101's 2019-07
-- period that is not submitted (ch_etc4 3, listed on the checklist tabs).
INSERT INTO ich (ch_itauto, ch_saup, ch_chart, ch_ibymd, ch_startymd, ch_endymd, ch_yuhyung, ch_jabo, ch_kwamok,
  ch_etc4, ch_etc9, ch_etc13, ch_dc) VALUES
  (1, '1', '00000101', '20190510', '20190601', '20190630', '04', '0', '01', '1', '0', '0', '0'),
  (1, '1', '00000101', '20190510', '20190701', '20190731', '04', '0', '01', '3', '0', '0', '0'),
  (3, '1', '00000103', '20210610', '20210701', '20210731', '04', '0', '01', '1', '0', '0', '0');
-- Behaviour items E3 d and e of 101, 103 and 104: with 103's E3 g, the flags the grouper counts give the
-- patient groups in ldl_etc4 (A + group + ADL level + flags).
UPDATE ltcdrglist SET ldl_e3_d = 1, ldl_e3_e = 1 WHERE ldl_chart IN ('00000101', '00000103', '00000104') AND ldl_index = '0';
-- 103's 091 evaluation: the catheter insertion date its E3 g needs.
UPDATE ltcdrglist SET ldl_e3_g1 = '20210612' WHERE ldl_chart = '00000103' AND ldl_version = '091';
