Imports cspModCommon

Namespace dalnoRen
Partial Module modLtcDRG
    ' DataRow에서 값을 불러오는 루틴
    Public Function ldlReadFromRs(dRc As DataRow) As Structures.emrLtcDrgListRecord
        ' Every field the rest of this routine leaves unset keeps the value init gives it. This
        ' covers the checklist flags when Index matches no case or the list is short, and the
        ' signature fields when signatures are off or the column is null.
        Dim value As Structures.emrLtcDrgListRecord = Nothing
        value.init()

        ' Looks up the column by name, so a column missing from the row's table throws instead of
        ' returning an empty value. A null column comes back as DBNull.
        Dim fnc = Function(key As String) dRc(key)
        With value
            .Auto = fnc("ldl_auto")
            ' Concatenating with "" turns DBNull into an empty string, so the text fields below
            ' are never null. Columns read without it are handed on as stored, DBNull included.
            .Version = Trim(fnc("ldl_version") & "")
            .Saup = Trim(fnc("ldl_saup") & "")
            .YoyangKiho = Trim(fnc("ldl_yoyangkiho") & "")
            .Chart = Trim(fnc("ldl_chart") & "")
            .Yuhyung = Trim(fnc("ldl_yuhyung") & "")
            .Fibymd = Trim(fnc("ldl_etc2") & "")   '대장암수술일 임시 사용
            .Ibymd = Trim(fnc("ldl_ibymd") & "")
            ' An empty date here falls back to Ibymd, so Fibymd is empty only when both columns
            ' are empty.
            If Trim(.Fibymd) = "" Then .Fibymd = Trim(.Ibymd)
            .Startymd = Trim(fnc("ldl_startymd") & "")
            .Jinchal = Trim(fnc("ldl_jinchal") & "")
            .Index = Trim(fnc("ldl_index") & "")
            .Change = Trim(fnc("ldl_change") & "")
            .Beginymd = Trim(fnc("ldl_beginymd") & "")
            .Ymd = Trim(fnc("ldl_ymd") & "")
            ' Beginymd is filled only when the stored value is empty.
            If Trim(.Beginymd) = "" Then
                ' This is a plain string comparison, which orders dates correctly only when both
                ' are the same fixed-width digit form. It keeps the earlier of the two, e.g.
                ' Startymd "20240310" and Ymd "20240305" give "20240305". An empty string sorts
                ' first, so if either date is empty, Beginymd becomes empty.
                If Trim(.Startymd) >= Trim(.Ymd) Then
                    .Beginymd = .Ymd
                Else
                    .Beginymd = .Startymd
                End If
            End If

            '환자정보
            .Suname = Trim(fnc("ldl_suname") & "")
            .Sex = Trim(fnc("ldl_sex") & "")
            .Nai = Trim(fnc("ldl_nai") & "")
            ' The stored value is decrypted with the encryption type from the same row, so both
            ' columns must come from one record.
            .Jumin = DecryptValue(Trim(fnc("ldljumin") & ""), Trim(fnc("ldl_enctype") & ""))
            .Byungsil = Trim(fnc("ldl_byungsil") & "")
            .Gubun = Trim(fnc("ldl_gubun") & "")
            .Stay = Trim(fnc("ldl_stay") & "")
            .Career = Trim(fnc("ldl_career") & "")
            .BPHigh = fnc("ldl_bphigh")
            .BPLow = fnc("ldl_bplow")

            'PART II _ 01
            .ConsciousnessScores(1) = Val(fnc("ldl_a10_a") & "")
            .ConsciousnessScores(2) = Val(fnc("ldl_a10_b") & "")
            .ConsciousnessScores(3) = Val(fnc("ldl_a10_c") & "")
            .ConsciousnessScores(4) = Val(fnc("ldl_a10_d") & "")
            .OrientationCode = Val(fnc("ldl_a11") & "")
            .RespirationCode = Val(fnc("ldl_a12_a") & "")
            .RespirationScores(1) = Val(fnc("ldl_a12_b1") & "")
            .RespirationScores(2) = Val(fnc("ldl_a12_b2") & "")
            .RespirationScores(3) = Val(fnc("ldl_a12_b3") & "")
            .RespirationScores(4) = Val(fnc("ldl_a12_b4") & "")
            .RespirationScores(5) = Val(fnc("ldl_a12_b5") & "")
            .RespirationScores(6) = Val(fnc("ldl_a12_b6") & "")
            .RespirationScores(7) = Val(fnc("ldl_a12_b7") & "")
            .RespirationScores(8) = Val(fnc("ldl_a12_b8") & "")
            .SwallowingCode = Val(fnc("ldl_a13") & "")
            .FeedingScores(1) = Val(fnc("ldl_a14_a") & "")
            .FeedingScores(2) = Val(fnc("ldl_a14_b") & "")
            .FeedingScores(3) = Val(fnc("ldl_a14_c") & "")
            .FeedingScores(4) = Val(fnc("ldl_a14_d") & "")
            .FeedingScores(5) = Val(fnc("ldl_a14_e") & "")
            .FeedingScores(6) = Val(fnc("ldl_a14_f") & "")
            .FeedingScores(7) = Val(fnc("ldl_a14_g") & "")

            'PART II _ 02
            .DietCode = fnc("ldl_b1")
            .DietNote = Trim(fnc("ldl_b2") & "")

            'PART II _ 03
            .ComplaintCode = Trim(fnc("ldl_c1") & "")
            .ComplaintNote = Trim(fnc("ldl_c2") & "")
            .ComplaintDetail = Trim(fnc("ldl_c3") & "")
            .ComplaintSummary = Trim(fnc("ldl_c4") & "")
            .ComplaintItems(1) = Trim(fnc("ldl_c5_a") & "")
            .ComplaintItems(2) = Trim(fnc("ldl_c5_b") & "")
            .ComplaintItems(3) = Trim(fnc("ldl_c5_c") & "")
            .ComplaintItems(4) = Trim(fnc("ldl_c5_d") & "")
            .ComplaintItems(5) = Trim(fnc("ldl_c5_e") & "")
            .ComplaintItems(6) = Trim(fnc("ldl_c5_f") & "")
            .ComplaintItems(7) = Trim(fnc("ldl_c5_g") & "")
            .ComplaintItems(8) = Trim(fnc("ldl_c5_h") & "")
            .ComplaintItems(9) = Trim(fnc("ldl_c5_i") & "")
            .ComplaintItems(10) = Trim(fnc("ldl_c5_j") & "")
            .ComplaintItems(11) = Trim(fnc("ldl_c5_k") & "")
            .ComplaintItems(12) = Trim(fnc("ldl_c5_l") & "")
            .ComplaintItems(13) = Trim(fnc("ldl_c5_m") & "")
            .ComplaintItems(14) = Trim(fnc("ldl_c5_n") & "")
            .SkinCode = Trim(fnc("ldl_c6_a") & "")
            .SkinScore = fnc("ldl_c6_b1")
            .SkinNote = Trim(fnc("ldl_c6_b2") & "")
            .ExcretionCode = Val(fnc("ldl_c7_a") & "")
            .ExcretionRate = fnc("ldl_c7_b1")
            .ExcretionNote = Trim(fnc("ldl_c7_b2") & "")
            .ExcretionFrequency = Val(fnc("ldl_c7_c") & "")
            .ExcretionAid = fnc("ldl_c7_d1")
            .ExcretionAidNote = Trim(fnc("ldl_c7_d2") & "")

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
            .ActivityCode = fnc("ldl_d11")
            .TransferCode = fnc("ldl_d12_a")
            .TransferScore = fnc("ldl_d12_b")
            .TransferAid = fnc("ldl_d12_c")

            'PART II _ 05
            .CognitionCode = fnc("ldl_e1")
            .CognitionLevel = fnc("ldl_e2")
            .BehaviorScores(1) = fnc("ldl_e3_a")
            .BehaviorScores(2) = fnc("ldl_e3_b")
            .BehaviorScores(3) = fnc("ldl_e3_c")
            .BehaviorScores(4) = fnc("ldl_e3_d")
            .BehaviorScores(5) = fnc("ldl_e3_e")
            .BehaviorScores(6) = fnc("ldl_e3_f")
            .BehaviorScores(7) = fnc("ldl_e3_g")
            .BehaviorScores(8) = fnc("ldl_e3_h")
            .BehaviorGroupNote = Trim(fnc("ldl_e3_g1") & "")
            .BehaviorGroupNotes1(1) = Trim(fnc("ldl_e3_g1_1") & "")
            .BehaviorGroupNotes2(1) = Trim(fnc("ldl_e3_g1_2") & "")
            .BehaviorGroupNotes1(2) = Trim(fnc("ldl_e3_g2_1") & "")
            .BehaviorGroupNotes2(2) = Trim(fnc("ldl_e3_g2_2") & "")
            .BehaviorGroupNotes1(3) = Trim(fnc("ldl_e3_g3_1") & "")
            .BehaviorGroupNotes2(3) = Trim(fnc("ldl_e3_g3_2") & "")
            .BehaviorGroupNotes1(4) = Trim(fnc("ldl_e3_g4_1") & "")
            .BehaviorGroupNotes2(4) = Trim(fnc("ldl_e3_g4_2") & "")
            .BehaviorGroupNotes1(5) = Trim(fnc("ldl_e3_g5_1") & "")
            .BehaviorGroupNotes2(5) = Trim(fnc("ldl_e3_g5_2") & "")
            .BehaviorGroupNotes1(6) = Trim(fnc("ldl_e3_g6_1") & "")
            .BehaviorGroupNotes2(6) = Trim(fnc("ldl_e3_g6_2") & "")
            .BehaviorGroupNotes1(7) = Trim(fnc("ldl_e3_g7_1") & "")
            .BehaviorGroupNotes2(7) = Trim(fnc("ldl_e3_g7_2") & "")
            .BehaviorGroupNotes1(8) = Trim(fnc("ldl_e3_g8_1") & "")
            .BehaviorGroupNotes2(8) = Trim(fnc("ldl_e3_g8_2") & "")
            .BehaviorGroupNotes1(9) = Trim(fnc("ldl_e3_g9_1") & "")
            .BehaviorGroupNotes2(9) = Trim(fnc("ldl_e3_g9_2") & "")
            .BehaviorGroupNotes1(10) = Trim(fnc("ldl_e3_g10_1") & "")
            .BehaviorGroupNotes2(10) = Trim(fnc("ldl_e3_g10_2") & "")
            .BehaviorGroupCode = fnc("ldl_e3_g11")
            .MoodCode = Val(fnc("ldl_e4") & "")
            .MoodScore = Val(fnc("ldl_e4_a") & "")
            .MoodFrequency = Val(fnc("ldl_e4_b") & "")

            'PART II _ 06
            .MedicationScores(1) = fnc("ldl_f1_a")
            .MedicationScores(2) = fnc("ldl_f1_b")
            .MedicationScores(3) = fnc("ldl_f1_c")
            .MedicationScores(4) = fnc("ldl_f1_d")
            .MedicationScores(5) = fnc("ldl_f1_e")
            .MedicationScores(6) = fnc("ldl_f1_f")
            .MedicationScores(7) = fnc("ldl_f1_g")
            .MedicationScores(8) = fnc("ldl_f1_h")
            .MedicationScores(9) = fnc("ldl_f1_i")
            .MedicationScores(10) = fnc("ldl_f1_j")
            .MedicationScores(11) = fnc("ldl_f1_k")
            .MedicationScores(12) = fnc("ldl_f1_l")
            .MedicationScores(13) = fnc("ldl_f1_m")
            .MedicationScores(14) = fnc("ldl_f1_n")
            .MedicationScores(15) = fnc("ldl_f1_o")
            .MedicationScores(16) = fnc("ldl_f1_p")
            .MedicationScores(17) = fnc("ldl_f1_q")
            .MedicationScores(18) = fnc("ldl_f1_r")
            .MedicationScores(19) = fnc("ldl_f1_s")
            .MedicationScores(20) = fnc("ldl_f1_t")
            .MedicationScores(21) = fnc("ldl_f1_u")
            .MedicationScores(22) = fnc("ldl_f1_v")
            .MedicationScores(23) = fnc("ldl_f1_w")
            .MedicationScores(24) = fnc("ldl_f1_x")
            .MedicationScores(25) = fnc("ldl_f1_y")
            .MedicationScores(26) = fnc("ldl_f1_z")
            .MedicationScores(27) = fnc("ldl_f1_aa")
            .MedicationScores(28) = fnc("ldl_f1_ab")

            '추가
            .MedicationNameA = Trim(fnc("ldl_f1_a1_a") & "")
            .MedicationDoseA = fnc("ldl_f1_a1_b1")
            .MedicationUnitA = fnc("ldl_f1_a1_b2")
            .MedicationNameB = Trim(fnc("ldl_f1_a2_a") & "")
            .MedicationDoseB = fnc("ldl_f1_a2_b1")
            .MedicationUnitB = Trim(fnc("ldl_f1_a2_b2") & "")

            .MedicationFrequencies(1) = fnc("ldl_f2_a")
            .MedicationFrequencies(2) = fnc("ldl_f2_b")
            .MedicationFrequencies(3) = fnc("ldl_f2_c")
            .MedicationFrequencies(4) = fnc("ldl_f2_d")
            .MedicationFrequencies(5) = fnc("ldl_f2_e")
            .MedicationFrequencies(6) = fnc("ldl_f2_f")
            .MedicationFrequencies(7) = fnc("ldl_f2_g")
            .MedicationFrequencies(8) = fnc("ldl_f2_h")

            'PART II _ 07
            .NutritionScores(1) = fnc("ldl_g1_a")
            .NutritionScores(2) = fnc("ldl_g1_b")
            .NutritionScores(3) = fnc("ldl_g1_c")
            .NutritionScores(4) = fnc("ldl_g1_d")
            .NutritionScores(5) = fnc("ldl_g1_e")
            .NutritionScores(6) = fnc("ldl_g1_f")
            .NutritionScores(7) = fnc("ldl_g1_g")
            .NutritionRate = fnc("ldl_g1_a1")
            .NutritionCode = fnc("ldl_g1_a2")
            .NutritionCount = fnc("ldl_g1_a3")
            .PainScores(1) = fnc("ldl_g2_a")
            .PainScores(2) = fnc("ldl_g2_b")
            .PainScores(3) = fnc("ldl_g2_c")
            .PainFrequencyCode = fnc("ldl_g2_a")
            .VasCode = fnc("ldl_g2_b1")
            .NrsCode = fnc("ldl_g2_b2")
            .FpsCode = fnc("ldl_g2_b3")
            .PainReliefCode = fnc("ldl_g2_c")
            .PainReliefScore = fnc("ldl_g2_c1")
            .PainReliefNote = fnc("ldl_g2_c2")
            .SkinRiskScore = fnc("ldl_g3_a")
            .SkinRiskCode = fnc("ldl_g3_b")
            .WoundCode = fnc("ldl_g4")

            'PART II _ 08
            .FallCode = fnc("ldl_h1")
            .FallHistoryCode = fnc("ldl_h21_a")
            .FallHistoryRate = fnc("ldl_h21_b1")
            .FallHistoryNote = Trim(fnc("ldl_h21_b2") & "")
            .FallRiskCode = fnc("ldl_h22")
            .FallEnvironmentCode = Val(fnc("ldl_h23_a") & "")
            .FallEnvironmentRate = fnc("ldl_h23_b1")
            .FallEnvironmentNote = Trim(fnc("ldl_h23_b2") & "")
            .RestraintCode = fnc("ldl_h3_a")
            .RestraintScore = fnc("ldl_h3_b")
            .RestraintDetail = fnc("ldl_h3_b1")
            .RestraintNote = fnc("ldl_h3_b2")
            .SafetyNoteA = Trim(fnc("ldl_h4_a") & "")
            .SafetyNoteB = Trim(fnc("ldl_h4_b") & "")

            'PART II _ 09
            .NeedsScores(1) = fnc("ldl_i1_a1")
            .NeedsScores(2) = fnc("ldl_i1_a2")
            .NeedsScores(3) = fnc("ldl_i1_a3")
            .NeedsScores(4) = fnc("ldl_i1_a4")
            .NeedsDetails(1) = fnc("ldl_i1_b1")
            .NeedsDetails(2) = fnc("ldl_i1_b2")
            .NeedsDetails(3) = fnc("ldl_i1_b3")
            .NeedsDetails(4) = fnc("ldl_i1_b4")
            .CarerCode = fnc("ldl_i2_a")
            .CarerNote = Trim(fnc("ldl_i2_b") & "")
            .FamilyCode = fnc("ldl_i3")
            .SupportScores(1) = fnc("ldl_i4_a")
            .SupportScores(2) = fnc("ldl_i4_b")
            .SupportScores(3) = fnc("ldl_i4_c")
            .SupportScores(4) = fnc("ldl_i4_d")
            .SupportScores(5) = fnc("ldl_i4_e")
            .SupportRate = fnc("ldl_i4_b1")
            .SupportNote = fnc("ldl_i4_b2")
            .ServiceScores(1) = fnc("ldl_i5_a")
            .ServiceScores(2) = fnc("ldl_i5_b")
            .ServiceScores(3) = fnc("ldl_i5_c")
            .ServiceScores(4) = fnc("ldl_i5_d")
            .ServiceScores(5) = fnc("ldl_i5_e")
            .ServiceScores(6) = fnc("ldl_i5_f")
            .ServiceScores(7) = fnc("ldl_i5_g")
            .ServiceScores(8) = fnc("ldl_i5_h")
            .ServiceDayCode = fnc("ldl_i5_d1")
            .ServiceDayNote = fnc("ldl_i5_d2")
            .ServiceEndCode = fnc("ldl_i5_e1")
            .ServiceEndNote = fnc("ldl_i5_e2")

            'PART II _ 10
            .DischargePlanCode = fnc("ldl_j1")
            .DischargeReadiness = Val(fnc("ldl_j2") & "")
            .DischargeTarget = Val(fnc("ldl_j3") & "")
            .DischargeNotes = Val(fnc("ldl_j4") & "")

            'PART II _ 11
            .ScoreRecords(1) = fnc("ldl_k1_a")
            .ScoreRecordCode = fnc("ldl_k1_a1")
            .ScoreRecords(2) = fnc("ldl_k1_b")
            .ScoreRecords(3) = fnc("ldl_k1_c")
            .ScoreRecords(4) = fnc("ldl_k1_d")
            .ScoreRecords(5) = fnc("ldl_k1_e")
            .ScoreRecordRate = fnc("ldl_k1_e1")
            .ScoreRecordNote = fnc("ldl_k1_e2")
            .ScoreRecords(6) = fnc("ldl_k1_f")
            .ScoreRecords(7) = fnc("ldl_k1_g")
            .ScoreRecords(8) = fnc("ldl_k1_h")
            .ScoreRecords(9) = fnc("ldl_k1_i")
            .ScoreRecordFlag1 = fnc("ldl_k1_i1")
            .ScoreRecordFlag2 = fnc("ldl_k1_i2")
            .ScoreRecords(10) = fnc("ldl_k1_j")
            .ScoreRecordMark1 = Val(fnc("ldl_k1_j1") & "")
            .ScoreRecordMark2 = Val(fnc("ldl_k1_j2") & "")
            .ScoreRecords(11) = fnc("ldl_k1_k")
            .ScoreRecords(12) = fnc("ldl_k1_l")
            .SummaryCode = fnc("ldl_k2")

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
            ' ldl_etc2 also feeds Fibymd above, so both fields start from the same trimmed text.
            .Etc2 = Trim(fnc("ldl_etc2") & "")
            .Etc3 = Trim(fnc("ldl_etc3") & "")
            .Etc4 = Trim(fnc("ldl_etc4") & "")
            .Etc5 = Trim(fnc("ldl_etc5") & "")
            .Etc6 = Trim(fnc("ldl_etc6") & "")
            ' End_ takes the already-trimmed Etc6, so the assignment must stay after Etc6 is read.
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

            .lineText = Trim(fnc("ldl_linetext") & "")

            Dim itxt() As String
            ' An empty lineText splits into a single empty element, which fails every length check
            ' below and leaves all flags unset.
            itxt = Split(.lineText, "/")
            ' Index selects which checklist lineText holds: 1 is pneumonia with 6 flags, 2 is
            ' sepsis with 5, and 3 is haemorrhage with 3. Only the fields of that one checklist
            ' are written.
            Select Case .Index
                Case 1
                    ' A list shorter than the checklist leaves all of its flags unset, not just
                    ' the missing ones. Extra segments beyond the count are ignored.
                    If itxt.Length >= 6 Then
                        ' Only an exact, case-sensitive "Y" counts as 1. "y", " Y" or an empty
                        ' segment give 0, e.g. "Y/N/Y/Y/N/N" gives 1,0,1,1,0,0.
                        .PneumoniaQ1 = IIf(itxt(0) = "Y", 1, 0)
                        .PneQ2 = IIf(itxt(1) = "Y", 1, 0)
                        .PneQ3 = IIf(itxt(2) = "Y", 1, 0)
                        .PneQ4 = IIf(itxt(3) = "Y", 1, 0)
                        .PneQ5 = IIf(itxt(4) = "Y", 1, 0)
                        .PneQ6 = IIf(itxt(5) = "Y", 1, 0)
                    End If
                Case 2
                    If itxt.Length >= 5 Then
                        .SepQ1 = IIf(itxt(0) = "Y", 1, 0)
                        .SepQ21 = IIf(itxt(1) = "Y", 1, 0)
                        .SepQ22 = IIf(itxt(2) = "Y", 1, 0)
                        .SepQ23 = IIf(itxt(3) = "Y", 1, 0)
                        .SepQ24 = IIf(itxt(4) = "Y", 1, 0)
                    End If
                Case 3
                    If itxt.Length >= 3 Then
                        .HemQ1 = IIf(itxt(0) = "Y", 1, 0)
                        .HemQ2 = IIf(itxt(1) = "Y", 1, 0)
                        .HemQ3 = IIf(itxt(2) = "Y", 1, 0)
                    End If
            End Select

            .Etc16 = Trim(fnc("ldl_etc16") & "")
            .Etc17 = Trim(fnc("ldl_etc17") & "")
            .Etc18 = Trim(fnc("ldl_etc18") & "")
            .Etc19 = Trim(fnc("ldl_etc19") & "")
            .Etc20 = Trim(fnc("ldl_etc20") & "")

            ' 폐암 추가
            .pBunryu = GetPatientBunryu(.Startymd, .Etc4)

            'EMR서명 사용하면
            If UCase(modCommon.WSREC.Setup240) = "Y" Then
                ' Null signature columns are skipped, so their image and sign fields keep their
                ' init values and EMRSignRead never gets DBNull.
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

        ' The name is looked up only when the row carries none. The lookup uses the doctor code in
        ' Jinchal and the start date, which must already be filled, so it stays after the With
        ' block.
        If value.doctorName = "" Then
            value.doctorName = modCommon.doctorNameSeek(value.Jinchal, value.Startymd)
        End If

        Return value
    End Function
End Module
End Namespace
