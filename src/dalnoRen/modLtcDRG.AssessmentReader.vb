' Builds one long-term-care DRG assessment record from a single DataRow whose columns carry the
' ldl_ prefix, filling the record's header, patient, PART II section and audit fields in one pass.
' Text columns are trimmed strings, numeric codes go through Val, and the remaining columns are
' assigned as raw row values. A few fields are derived rather than copied: fallback dates, answer
' flags parsed from lineText, a patient classification, and a doctor name looked up when the row
' has none. When the EMR signature setting is on, stored signatures are decoded into image and
' text fields.
Imports cspModCommon

Namespace dalnoRen
Partial Module modLtcDRG
    ' DataRow에서 값을 불러오는 루틴
    Public Function ldlReadFromRs(dRc As DataRow) As Structures.emrLtcDrgListRecord
        Dim value As Structures.emrLtcDrgListRecord = Nothing
        ' init runs before any field is assigned, so the row overwrites its defaults; fields the
        ' row never reaches, such as the question flags when lineText is too short, keep whatever
        ' init left there.
        value.init()

        ' Reads a column by name through the DataRow indexer, which throws when the column is
        ' absent from the row's table, so every column named below must exist. A database null
        ' comes back as DBNull.Value.
        Dim fnc = Function(key As String) dRc(key)
        With value
            ' Fields assigned the raw value, with no & "" or Val, take whatever conversion their
            ' declared type needs, so a DBNull is not turned into an empty string or zero as it is
            ' on the other lines.
            .Auto = fnc("ldl_auto")
            ' Concatenating with "" turns DBNull into an empty string before Trim, so a null
            ' column yields "" rather than an error; this pattern repeats for every text field.
            .Version = Trim(fnc("ldl_version") & "")
            .Saup = Trim(fnc("ldl_saup") & "")
            .YoyangKiho = Trim(fnc("ldl_yoyangkiho") & "")
            .Chart = Trim(fnc("ldl_chart") & "")
            .Yuhyung = Trim(fnc("ldl_yuhyung") & "")
            ' ldl_etc2 is read here for Fibymd and again later for Etc2, so both fields hold the
            ' same trimmed text.
            .Fibymd = Trim(fnc("ldl_etc2") & "")   '대장암수술일 임시 사용
            .Ibymd = Trim(fnc("ldl_ibymd") & "")
            ' When etc2 is blank, Fibymd falls back to Ibymd, so it is empty only when both
            ' columns are empty.
            If Trim(.Fibymd) = "" Then .Fibymd = Trim(.Ibymd)
            .Startymd = Trim(fnc("ldl_startymd") & "")
            .Jinchal = Trim(fnc("ldl_jinchal") & "")
            .Index = Trim(fnc("ldl_index") & "")
            .Change = Trim(fnc("ldl_change") & "")
            .Beginymd = Trim(fnc("ldl_beginymd") & "")
            .Ymd = Trim(fnc("ldl_ymd") & "")
            ' A blank Beginymd becomes the earlier of Startymd and Ymd, compared as strings, which
            ' orders correctly only for equal-length digit dates. Example: Startymd "20240110" and
            ' Ymd "20240105" gives "20240110" >= "20240105", so Beginymd = "20240105"; with
            ' Startymd "20240101" the Else branch keeps "20240101".
            If Trim(.Beginymd) = "" Then
                If Trim(.Startymd) >= Trim(.Ymd) Then
                    .Beginymd = .Ymd
                Else
                    ' When Startymd is empty and Ymd is not, "" >= Ymd is false, so this branch
                    ' runs and Beginymd stays empty.
                    .Beginymd = .Startymd
                End If
            End If

            '환자정보
            .Suname = Trim(fnc("ldl_suname") & "")
            .Sex = Trim(fnc("ldl_sex") & "")
            .Nai = Trim(fnc("ldl_nai") & "")
            ' The identity number is stored encrypted, and DecryptValue receives the trimmed
            ' ciphertext together with the row's ldl_enctype value to decode it.
            .Jumin = DecryptValue(Trim(fnc("ldljumin") & ""), Trim(fnc("ldl_enctype") & ""))
            .Byungsil = Trim(fnc("ldl_byungsil") & "")
            .Gubun = Trim(fnc("ldl_gubun") & "")
            .Stay = Trim(fnc("ldl_stay") & "")
            .EducationLevelCode = Trim(fnc("ldl_career") & "")
            .BPHigh = fnc("ldl_bphigh")
            .BPLow = fnc("ldl_bplow")

            'PART II _ 01
            .HealthHabitFlags(1) = Val(fnc("ldl_a10_a") & "")
            .HealthHabitFlags(2) = Val(fnc("ldl_a10_b") & "")
            .HealthHabitFlags(3) = Val(fnc("ldl_a10_c") & "")
            .HealthHabitFlags(4) = Val(fnc("ldl_a10_d") & "")
            .LtcGradeApplicationCode = Val(fnc("ldl_a11") & "")
            .LtcGradeCode = Val(fnc("ldl_a12_a") & "")
            .LtcServiceFlags(1) = Val(fnc("ldl_a12_b1") & "")
            .LtcServiceFlags(2) = Val(fnc("ldl_a12_b2") & "")
            .LtcServiceFlags(3) = Val(fnc("ldl_a12_b3") & "")
            .LtcServiceFlags(4) = Val(fnc("ldl_a12_b4") & "")
            .LtcServiceFlags(5) = Val(fnc("ldl_a12_b5") & "")
            .LtcServiceFlags(6) = Val(fnc("ldl_a12_b6") & "")
            .LtcServiceFlags(7) = Val(fnc("ldl_a12_b7") & "")
            .LtcServiceFlags(8) = Val(fnc("ldl_a12_b8") & "")
            .LtcServiceIntentCode = Val(fnc("ldl_a13") & "")
            .SocialScreeningFlags(1) = Val(fnc("ldl_a14_a") & "")
            .SocialScreeningFlags(2) = Val(fnc("ldl_a14_b") & "")
            .SocialScreeningFlags(3) = Val(fnc("ldl_a14_c") & "")
            .SocialScreeningFlags(4) = Val(fnc("ldl_a14_d") & "")
            .SocialScreeningFlags(5) = Val(fnc("ldl_a14_e") & "")
            .SocialScreeningFlags(6) = Val(fnc("ldl_a14_f") & "")
            .SocialScreeningFlags(7) = Val(fnc("ldl_a14_g") & "")

            'PART II _ 02
            .ComaCode = fnc("ldl_b1")
            ' ComaCode takes the raw value while DeliriumCode is trimmed text, so the two codes
            ' may differ in type even though they sit in the same section.
            .DeliriumCode = Trim(fnc("ldl_b2") & "")

            'PART II _ 03
            .ShortTermMemoryCode = Trim(fnc("ldl_c1") & "")
            .DecisionMakingCode = Trim(fnc("ldl_c2") & "")
            .MakeUnderstoodCode = Trim(fnc("ldl_c3") & "")
            .VerbalExpressionCode = Trim(fnc("ldl_c4") & "")
            .BehaviorSymptomFrequencies(1) = Trim(fnc("ldl_c5_a") & "")
            .BehaviorSymptomFrequencies(2) = Trim(fnc("ldl_c5_b") & "")
            .BehaviorSymptomFrequencies(3) = Trim(fnc("ldl_c5_c") & "")
            .BehaviorSymptomFrequencies(4) = Trim(fnc("ldl_c5_d") & "")
            .BehaviorSymptomFrequencies(5) = Trim(fnc("ldl_c5_e") & "")
            .BehaviorSymptomFrequencies(6) = Trim(fnc("ldl_c5_f") & "")
            .BehaviorSymptomFrequencies(7) = Trim(fnc("ldl_c5_g") & "")
            .BehaviorSymptomFrequencies(8) = Trim(fnc("ldl_c5_h") & "")
            .BehaviorSymptomFrequencies(9) = Trim(fnc("ldl_c5_i") & "")
            .BehaviorSymptomFrequencies(10) = Trim(fnc("ldl_c5_j") & "")
            .BehaviorSymptomFrequencies(11) = Trim(fnc("ldl_c5_k") & "")
            .BehaviorSymptomFrequencies(12) = Trim(fnc("ldl_c5_l") & "")
            .BehaviorSymptomFrequencies(13) = Trim(fnc("ldl_c5_m") & "")
            .BehaviorSymptomFrequencies(14) = Trim(fnc("ldl_c5_n") & "")
            ' KMMSE's tested code is kept as text, while the CDR and GDS tested codes below go
            ' through Val and become numbers; each test's score is assigned raw and its date as
            ' trimmed text.
            .KmmseTestedCode = Trim(fnc("ldl_c6_a") & "")
            .KmmseScore = fnc("ldl_c6_b1")
            .KmmseTestDate = Trim(fnc("ldl_c6_b2") & "")
            .CdrTestedCode = Val(fnc("ldl_c7_a") & "")
            .CdrScore = fnc("ldl_c7_b1")
            .CdrTestDate = Trim(fnc("ldl_c7_b2") & "")
            .GdsTestedCode = Val(fnc("ldl_c7_c") & "")
            .GdsScore = fnc("ldl_c7_d1")
            .GdsTestDate = Trim(fnc("ldl_c7_d2") & "")

            'PART II _ 04
            .ActivityScores(1) = fnc("ldl_d1")
            .ActivityScores(2) = fnc("ldl_d2")
            .ActivityScores(3) = fnc("ldl_d3")
            .ActivityScores(4) = fnc("ldl_d4")
            .ActivityScores(5) = fnc("ldl_d5")
            .ActivityScores(6) = fnc("ldl_d6")
            .ActivityScores(7) = fnc("ldl_d7")
            .ActivityScores(8) = fnc("ldl_d8")
            .ActivityScores(9) = fnc("ldl_d9")
            .ActivityScores(10) = fnc("ldl_d10")
            ' The ADL qualifiers d12_a to d12_c are read straight from the row after the ten
            ' activity scores and the d11 activity code.
            .ActivityCode = fnc("ldl_d11")
            .AdlImprovableCode = fnc("ldl_d12_a")
            .AdlSlowButAbleCode = fnc("ldl_d12_b")
            .AdlAmPmVariesCode = fnc("ldl_d12_c")

            'PART II _ 05
            .BowelContinenceCode = fnc("ldl_e1")
            .BladderContinenceCode = fnc("ldl_e2")
            .ContinenceAidFlags(1) = fnc("ldl_e3_a")
            .ContinenceAidFlags(2) = fnc("ldl_e3_b")
            .ContinenceAidFlags(3) = fnc("ldl_e3_c")
            .ContinenceAidFlags(4) = fnc("ldl_e3_d")
            .ContinenceAidFlags(5) = fnc("ldl_e3_e")
            .ContinenceAidFlags(6) = fnc("ldl_e3_f")
            .ContinenceAidFlags(7) = fnc("ldl_e3_g")
            .ContinenceAidFlags(8) = fnc("ldl_e3_h")
            ' CatheterInsertDate comes from ldl_e3_g1, separate from the ten insert and remove
            ' pairs that follow; slot n reads ldl_e3_gn_1 for insertion and ldl_e3_gn_2 for
            ' removal.
            .CatheterInsertDate = Trim(fnc("ldl_e3_g1") & "")
            .CatheterInsertDates(1) = Trim(fnc("ldl_e3_g1_1") & "")
            .CatheterRemoveDates(1) = Trim(fnc("ldl_e3_g1_2") & "")
            .CatheterInsertDates(2) = Trim(fnc("ldl_e3_g2_1") & "")
            .CatheterRemoveDates(2) = Trim(fnc("ldl_e3_g2_2") & "")
            .CatheterInsertDates(3) = Trim(fnc("ldl_e3_g3_1") & "")
            .CatheterRemoveDates(3) = Trim(fnc("ldl_e3_g3_2") & "")
            .CatheterInsertDates(4) = Trim(fnc("ldl_e3_g4_1") & "")
            .CatheterRemoveDates(4) = Trim(fnc("ldl_e3_g4_2") & "")
            .CatheterInsertDates(5) = Trim(fnc("ldl_e3_g5_1") & "")
            .CatheterRemoveDates(5) = Trim(fnc("ldl_e3_g5_2") & "")
            .CatheterInsertDates(6) = Trim(fnc("ldl_e3_g6_1") & "")
            .CatheterRemoveDates(6) = Trim(fnc("ldl_e3_g6_2") & "")
            .CatheterInsertDates(7) = Trim(fnc("ldl_e3_g7_1") & "")
            .CatheterRemoveDates(7) = Trim(fnc("ldl_e3_g7_2") & "")
            .CatheterInsertDates(8) = Trim(fnc("ldl_e3_g8_1") & "")
            .CatheterRemoveDates(8) = Trim(fnc("ldl_e3_g8_2") & "")
            .CatheterInsertDates(9) = Trim(fnc("ldl_e3_g9_1") & "")
            .CatheterRemoveDates(9) = Trim(fnc("ldl_e3_g9_2") & "")
            .CatheterInsertDates(10) = Trim(fnc("ldl_e3_g10_1") & "")
            .CatheterRemoveDates(10) = Trim(fnc("ldl_e3_g10_2") & "")
            ' CatheterOtherDays reads ldl_e3_g11, the column after the ten date pairs.
            .CatheterOtherDays = fnc("ldl_e3_g11")
            ' The 090 field reads ldl_e4, while the plain code and day count read its sub-columns
            ' e4_a and e4_b.
            .VoidingDiaryCode090 = Val(fnc("ldl_e4") & "")
            .VoidingDiaryCode = Val(fnc("ldl_e4_a") & "")
            .VoidingDiaryDays = Val(fnc("ldl_e4_b") & "")

            'PART II _ 06
            .DiseaseFlags(1) = fnc("ldl_f1_a")
            .DiseaseFlags(2) = fnc("ldl_f1_b")
            .DiseaseFlags(3) = fnc("ldl_f1_c")
            .DiseaseFlags(4) = fnc("ldl_f1_d")
            .DiseaseFlags(5) = fnc("ldl_f1_e")
            .DiseaseFlags(6) = fnc("ldl_f1_f")
            .DiseaseFlags(7) = fnc("ldl_f1_g")
            .DiseaseFlags(8) = fnc("ldl_f1_h")
            .DiseaseFlags(9) = fnc("ldl_f1_i")
            .DiseaseFlags(10) = fnc("ldl_f1_j")
            .DiseaseFlags(11) = fnc("ldl_f1_k")
            .DiseaseFlags(12) = fnc("ldl_f1_l")
            .DiseaseFlags(13) = fnc("ldl_f1_m")
            .DiseaseFlags(14) = fnc("ldl_f1_n")
            .DiseaseFlags(15) = fnc("ldl_f1_o")
            .DiseaseFlags(16) = fnc("ldl_f1_p")
            .DiseaseFlags(17) = fnc("ldl_f1_q")
            .DiseaseFlags(18) = fnc("ldl_f1_r")
            .DiseaseFlags(19) = fnc("ldl_f1_s")
            .DiseaseFlags(20) = fnc("ldl_f1_t")
            .DiseaseFlags(21) = fnc("ldl_f1_u")
            .DiseaseFlags(22) = fnc("ldl_f1_v")
            .DiseaseFlags(23) = fnc("ldl_f1_w")
            .DiseaseFlags(24) = fnc("ldl_f1_x")
            .DiseaseFlags(25) = fnc("ldl_f1_y")
            .DiseaseFlags(26) = fnc("ldl_f1_z")
            ' After the letters a to z, slots 27 and 28 continue with the two-letter suffixes aa
            ' and ab.
            .DiseaseFlags(27) = fnc("ldl_f1_aa")
            .DiseaseFlags(28) = fnc("ldl_f1_ab")

            '추가
            .GlucoseTestCode = Trim(fnc("ldl_f1_a1_a") & "")
            .FastingGlucose = fnc("ldl_f1_a1_b1")
            .PostprandialGlucose = fnc("ldl_f1_a1_b2")
            .HbA1cTestCode = Trim(fnc("ldl_f1_a2_a") & "")
            .HbA1cValue = fnc("ldl_f1_a2_b1")
            .HbA1cTestDate = Trim(fnc("ldl_f1_a2_b2") & "")

            .NutritionDisorderFlags(1) = fnc("ldl_f2_a")
            .NutritionDisorderFlags(2) = fnc("ldl_f2_b")
            .NutritionDisorderFlags(3) = fnc("ldl_f2_c")
            .NutritionDisorderFlags(4) = fnc("ldl_f2_d")
            .NutritionDisorderFlags(5) = fnc("ldl_f2_e")
            .NutritionDisorderFlags(6) = fnc("ldl_f2_f")
            .NutritionDisorderFlags(7) = fnc("ldl_f2_g")
            .NutritionDisorderFlags(8) = fnc("ldl_f2_h")

            'PART II _ 07
            .HealthProblemFlags(1) = fnc("ldl_g1_a")
            .HealthProblemFlags(2) = fnc("ldl_g1_b")
            .HealthProblemFlags(3) = fnc("ldl_g1_c")
            .HealthProblemFlags(4) = fnc("ldl_g1_d")
            .HealthProblemFlags(5) = fnc("ldl_g1_e")
            .HealthProblemFlags(6) = fnc("ldl_g1_f")
            .HealthProblemFlags(7) = fnc("ldl_g1_g")
            .BodyTemperature = fnc("ldl_g1_a1")
            .FeverWorkupCode = fnc("ldl_g1_a2")
            .FeverDays = fnc("ldl_g1_a3")
            ' ldl_g2_a and ldl_g2_c each fill two fields: PainScores(1) and PainFrequencyCode hold
            ' the same value, as do PainScores(3) and PainReliefCode.
            .PainScores(1) = fnc("ldl_g2_a")
            .PainScores(2) = fnc("ldl_g2_b")
            .PainScores(3) = fnc("ldl_g2_c")
            .PainFrequencyCode = fnc("ldl_g2_a")
            .VasCode = fnc("ldl_g2_b1")
            .NrsCode = fnc("ldl_g2_b2")
            .FpsCode = fnc("ldl_g2_b3")
            .PainReliefCode = fnc("ldl_g2_c")
            .PainTreatmentCode = fnc("ldl_g2_c1")
            .CancerPainTreatmentCode = fnc("ldl_g2_c2")
            .FallPast30DaysCode = fnc("ldl_g3_a")
            .Fall31To180DaysCode = fnc("ldl_g3_b")
            .TerminalIllnessCode = fnc("ldl_g4")

            'PART II _ 08
            .SwallowingDifficultyCode = fnc("ldl_h1")
            .WeightMeasuredCode = fnc("ldl_h21_a")
            .BodyWeight = fnc("ldl_h21_b1")
            .WeightMeasureDate = Trim(fnc("ldl_h21_b2") & "")
            .WeightLossCode = fnc("ldl_h22")
            ' HeightMeasuredCode goes through Val, while WeightMeasuredCode above is assigned raw.
            .HeightMeasuredCode = Val(fnc("ldl_h23_a") & "")
            .BodyHeight = fnc("ldl_h23_b1")
            .HeightMeasureDate = Trim(fnc("ldl_h23_b2") & "")
            .ParenteralNutritionCode = fnc("ldl_h3_a")
            .TubeFeedingCode = fnc("ldl_h3_b")
            .TubeFeedingDoneCode = fnc("ldl_h3_b1")
            .TubeFeedingDays = fnc("ldl_h3_b2")
            .CalorieIntakeCode = Trim(fnc("ldl_h4_a") & "")
            .FluidIntakeCode = Trim(fnc("ldl_h4_b") & "")

            'PART II _ 09
            .PressureUlcerCounts(1) = fnc("ldl_i1_a1")
            .PressureUlcerCounts(2) = fnc("ldl_i1_a2")
            .PressureUlcerCounts(3) = fnc("ldl_i1_a3")
            .PressureUlcerCounts(4) = fnc("ldl_i1_a4")
            .VascularUlcerCounts(1) = fnc("ldl_i1_b1")
            .VascularUlcerCounts(2) = fnc("ldl_i1_b2")
            .VascularUlcerCounts(3) = fnc("ldl_i1_b3")
            .VascularUlcerCounts(4) = fnc("ldl_i1_b4")
            .NewPressureUlcerCode = fnc("ldl_i2_a")
            .NewPressureUlcerDate = Trim(fnc("ldl_i2_b") & "")
            .PressureUlcerHistoryCode = fnc("ldl_i3")
            .OtherSkinProblemFlags(1) = fnc("ldl_i4_a")
            .OtherSkinProblemFlags(2) = fnc("ldl_i4_b")
            .OtherSkinProblemFlags(3) = fnc("ldl_i4_c")
            .OtherSkinProblemFlags(4) = fnc("ldl_i4_d")
            .OtherSkinProblemFlags(5) = fnc("ldl_i4_e")
            .OpenLesionFootCode = fnc("ldl_i4_b1")
            .OpenLesionNonFootCode = fnc("ldl_i4_b2")
            .SkinTreatmentFlags(1) = fnc("ldl_i5_a")
            .SkinTreatmentFlags(2) = fnc("ldl_i5_b")
            .SkinTreatmentFlags(3) = fnc("ldl_i5_c")
            .SkinTreatmentFlags(4) = fnc("ldl_i5_d")
            .SkinTreatmentFlags(5) = fnc("ldl_i5_e")
            .SkinTreatmentFlags(6) = fnc("ldl_i5_f")
            .SkinTreatmentFlags(7) = fnc("ldl_i5_g")
            .SkinTreatmentFlags(8) = fnc("ldl_i5_h")
            .UlcerDressingFootCode = fnc("ldl_i5_d1")
            .UlcerDressingNonFootCode = fnc("ldl_i5_d2")
            .OtherDressingFootCode = fnc("ldl_i5_e1")
            .OtherDressingNonFootCode = fnc("ldl_i5_e2")

            'PART II _ 10
            .InjectionFrequencyCode = fnc("ldl_j1")
            ' The three medication codes go through Val, so a blank column reads as 0;
            ' InjectionFrequencyCode is assigned raw.
            .BpsdMedicationCode = Val(fnc("ldl_j2") & "")
            .DementiaMedicationCode = Val(fnc("ldl_j3") & "")
            .MedicationCountCode = Val(fnc("ldl_j4") & "")

            'PART II _ 11
            .SpecialTreatmentFlags(1) = fnc("ldl_k1_a")
            ' Follow-up columns are interleaved with the flags: IV days follow flag 1, oxygen
            ' readings follow flag 5, and ventilator codes follow flags 9 and 10.
            .IvMedicationDays = fnc("ldl_k1_a1")
            .SpecialTreatmentFlags(2) = fnc("ldl_k1_b")
            .SpecialTreatmentFlags(3) = fnc("ldl_k1_c")
            .SpecialTreatmentFlags(4) = fnc("ldl_k1_d")
            .SpecialTreatmentFlags(5) = fnc("ldl_k1_e")
            .OxygenSaturation = fnc("ldl_k1_e1")
            .OxygenDays = fnc("ldl_k1_e2")
            .SpecialTreatmentFlags(6) = fnc("ldl_k1_f")
            .SpecialTreatmentFlags(7) = fnc("ldl_k1_g")
            .SpecialTreatmentFlags(8) = fnc("ldl_k1_h")
            .SpecialTreatmentFlags(9) = fnc("ldl_k1_i")
            .VentilatorPersonalCode = fnc("ldl_k1_i1")
            .VentilatorHospitalCode = fnc("ldl_k1_i2")
            .SpecialTreatmentFlags(10) = fnc("ldl_k1_j")
            ' The 090 ventilator codes come from k1_j1 and k1_j2 and go through Val, while the
            ' plain ventilator codes from k1_i1 and k1_i2 are assigned raw.
            .VentilatorPersonalCode090 = Val(fnc("ldl_k1_j1") & "")
            .VentilatorHospitalCode090 = Val(fnc("ldl_k1_j2") & "")
            .SpecialTreatmentFlags(11) = fnc("ldl_k1_k")
            .SpecialTreatmentFlags(12) = fnc("ldl_k1_l")
            .RehabTherapyDays = fnc("ldl_k2")

            'PART II _ etc
            .ADL = fnc("ldl_adl")
            .Doctor = Trim(fnc("ldl_doctor") & "")
            .doctorName = Trim(fnc("ldl_doctorname") & "")
            .Tester = Trim(fnc("ldl_tester") & "")
            .inUser = Trim(fnc("ldl_username") & "")
            .inDate = Trim(fnc("ldl_insertdate") & "")
            .upUser = Trim(fnc("ldl_updateuser") & "")
            .upDate = Trim(fnc("ldl_updatedate") & "")
            .docDate = Trim(fnc("ldl_docdate") & "")
            .nurDate = Trim(fnc("ldl_nurdate") & "")
            .Etc1 = Trim(fnc("ldl_etc1") & "")
            .Etc2 = Trim(fnc("ldl_etc2") & "")
            .Etc3 = Trim(fnc("ldl_etc3") & "")
            .Etc4 = Trim(fnc("ldl_etc4") & "")
            .Etc5 = Trim(fnc("ldl_etc5") & "")
            .Etc6 = Trim(fnc("ldl_etc6") & "")
            ' End_ copies Etc6 and must stay after the Etc6 assignment; placed earlier, it would
            ' copy the default left by init.
            .End_ = .Etc6
            .Etc7 = Trim(fnc("ldl_etc7") & "")
            .Etc8 = Trim(fnc("ldl_etc8") & "")
            .Etc9 = Trim(fnc("ldl_etc9") & "")
            .Etc10 = Trim(fnc("ldl_etc10") & "")
            .DC = Trim(fnc("ldl_dc") & "")
            .dcUser = Trim(fnc("ldl_dcuser") & "")
            .dcDate = Trim(fnc("ldl_dcdate") & "")
            .docUser = Trim(fnc("ldl_docuser") & "")
            .nurUser = Trim(fnc("ldl_nuruser") & "")
            .inCert = Trim(fnc("ldl_incert") & "")
            .upCert = Trim(fnc("ldl_upcert") & "")
            .dcCert = Trim(fnc("ldl_dccert") & "")
            .docCert = Trim(fnc("ldl_doccert") & "")
            .nurCert = Trim(fnc("ldl_nurcert") & "")
            .Etc11 = Trim(fnc("ldl_etc11") & "")
            .Etc12 = Trim(fnc("ldl_etc12") & "")
            .Etc13 = Trim(fnc("ldl_etc13") & "")
            .Etc14 = Trim(fnc("ldl_etc14") & "")
            .Etc15 = Trim(fnc("ldl_etc15") & "")

            ' lineText must be filled before it is split below; it holds slash-separated answers
            ' whose meaning depends on Index.
            .lineText = Trim(fnc("ldl_linetext") & "")

            Dim itxt() As String
            ' Split keeps empty segments, so "Y//Y" gives three entries and the middle one reads
            ' as not "Y".
            itxt = Split(.lineText, "/")
            ' Each answer becomes 1 only when its segment is exactly an uppercase "Y", otherwise
            ' 0. When there are fewer segments than a case needs, that case's fields keep their
            ' init values, and extra segments are ignored. Example: Index 1 with "Y/N/Y/Y/N/N"
            ' gives PneumoniaQ1=1, PneQ2=0, PneQ3=1, PneQ4=1, PneQ5=0, PneQ6=0.
            Select Case .Index
                Case 1
                    ' An empty lineText yields fewer segments than any case requires, so none of
                    ' the question fields are set.
                    If itxt.Length >= 6 Then
                        .PneumoniaQ1 = IIf(itxt(0) = "Y", 1, 0)
                        .PneQ2 = IIf(itxt(1) = "Y", 1, 0)
                        .PneQ3 = IIf(itxt(2) = "Y", 1, 0)
                        .PneQ4 = IIf(itxt(3) = "Y", 1, 0)
                        .PneQ5 = IIf(itxt(4) = "Y", 1, 0)
                        .PneQ6 = IIf(itxt(5) = "Y", 1, 0)
                    End If
                Case 2
                    ' The sepsis case needs at least five segments: one for SepQ1 and four for
                    ' SepQ21 to SepQ24.
                    If itxt.Length >= 5 Then
                        .SepQ1 = IIf(itxt(0) = "Y", 1, 0)
                        .SepQ21 = IIf(itxt(1) = "Y", 1, 0)
                        .SepQ22 = IIf(itxt(2) = "Y", 1, 0)
                        .SepQ23 = IIf(itxt(3) = "Y", 1, 0)
                        .SepQ24 = IIf(itxt(4) = "Y", 1, 0)
                    End If
                Case 3
                    ' The third case needs three segments; an Index outside 1 to 3 sets no
                    ' question fields at all.
                    If itxt.Length >= 3 Then
                        .HemQ1 = IIf(itxt(0) = "Y", 1, 0)
                        .HemQ2 = IIf(itxt(1) = "Y", 1, 0)
                        .HemQ3 = IIf(itxt(2) = "Y", 1, 0)
                    End If
            End Select

            ' The last five free columns are read after the lineText parsing; the order between
            ' them and the parsing does not matter.
            .Etc16 = Trim(fnc("ldl_etc16") & "")
            .Etc17 = Trim(fnc("ldl_etc17") & "")
            .Etc18 = Trim(fnc("ldl_etc18") & "")
            .Etc19 = Trim(fnc("ldl_etc19") & "")
            .Etc20 = Trim(fnc("ldl_etc20") & "")

            ' 폐암 추가
            .pBunryu = GetPatientBunryu(.Startymd, .Etc4)

            'EMR서명 사용하면
            If UCase(modCommon.WSREC.Setup240) = "Y" Then
                ' Each signature is decoded only when its column is not null; EMRSignRead is
                ' handed the raw value together with the image field and text field for that
                ' signer.
                If Not IsDBNull(fnc("ldl_insign")) Then
                    EMRSignRead(fnc("ldl_insign"), .img_inSign, .inSign)
                End If
                '의료진
                If Not IsDBNull(fnc("ldl_docsign")) Then
                    EMRSignRead(fnc("ldl_docsign"), .img_docSign, .docSign)
                End If
                If Not IsDBNull(fnc("ldl_nursign")) Then
                    EMRSignRead(fnc("ldl_nursign"), .img_nurSign, .nurSign)
                End If
            End If
        End With

        ' The doctor-name lookup runs after the With block and only when ldl_doctorname was blank
        ' after trimming; it uses the Jinchal code and Startymd read above.
        If value.doctorName = "" Then
            value.doctorName = modCommon.doctorNameSeek(value.Jinchal, value.Startymd)
        End If

        ' A blank doctor name that the lookup also leaves empty is returned as it stands; nothing
        ' else in the record is revisited after this point.
        Return value
    End Function
End Module
End Namespace
