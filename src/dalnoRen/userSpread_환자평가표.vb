Imports cspModCommon

Namespace dalnoRen
Partial Public Class userSpread_환자평가표
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents FpSpread1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpread1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FpSpread1_Sheet2 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FpSpread1_Sheet3 As FarPoint.Win.Spread.SheetView

    ''' <summary>
    ''' Fills the template sheet chosen by the record's Version. It only writes into cells found by
    ''' tag, so the sheet must already carry the matching tags.
    ''' </summary>
    Friend Sub DataSetting(ldlR As Structures.emrLtcDrgListRecord)
        With FpSpread1.Sheets(ldlR.Version)
            ' Defined before "With ldlR", so the leading dot in the lambda binds to the sheet, not
            ' the record. If no cell carries the tag, nothing is written, so a code with no
            ' matching cell is skipped silently.
            Dim oSet As New CellValueSetter(Of String, String)(Sub(CellTag As String, CellValue As String)
                                                                   Dim rCell As FarPoint.Win.Spread.Cell = .GetCellFromTag(Nothing, CellTag)
                                                                   If rCell Is Nothing = False Then rCell.Value = CellValue
                                                               End Sub)
            ' Applied only to the signature cells by ImgSet.
            Dim TcType As New FarPoint.Win.Spread.CellType.ImageCellType With {
                .Style = 2
            }
            Dim iCnt, jCnt As Integer
            ' Index 0 is Nothing, so item numbers map straight to letters: listTag(1) is "a",
            ' listTag(3) is "c", and 27 and 28 give "aa" and "ab" for the 28-item F1 loop.
            Dim listTag As String() = {Nothing, "a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "m", "n", "o", "p", "q", "r", "s", "t", "u", "v", "w", "x", "y", "z", "aa", "ab"}

            Dim ImgSet As New CellValueSetter(Of String, Image)(Sub(CellTag As String, CellValue As Image)
                                                                    Dim rCell As FarPoint.Win.Spread.Cell = .GetCellFromTag(Nothing, CellTag)
                                                                    If rCell Is Nothing = False Then
                                                                        ' The cell type is switched to image before the
                                                                        ' value is set, so the Image shows as a picture.
                                                                        rCell.CellType = TcType
                                                                        rCell.Value = CellValue
                                                                    End If
                                                                End Sub)

            With ldlR
                ' For example, Chart "12345" and Yuhyung "1" give "12345-1".
                oSet("차트번호", .Chart & "-" & .Yuhyung)
                ' Splits the value into characters 1-3, 4-7 and 8-9. "ABCDEFGHI" gives
                ' "ABC/DEFG/HI". Shorter values give empty parts instead of an error.
                oSet("병실", Strings.Left(.Byungsil, 3) & "/" & Mid(.Byungsil, 4, 4) & "/" & Mid(.Byungsil, 8, 2))
                oSet("환자성명", .Suname)
                ' Only the first seven characters are passed, so the rest of the number never
                ' reaches the form.
                oSet("주민등록번호", CStr(modCommon.sFormat(Strings.Left(.Jumin, 7), "000000-0******")))
                ' Val turns an eight-digit yyyymmdd string into a number, and the placeholders
                ' split it 4-2-2. An empty value gives 0 and prints as all zeros.
                oSet("입원일", Format(Val(.Ibymd), "0000년 00월 00일"))
                oSet("요양개시일", Format(Val(.Startymd), "0000년 00월 00일"))
                oSet("작성일", Format(Val(.Ymd), "0000년 00월 00일"))
                ' Val drops leading zeros, so "01" and "1" both tick tag "A5_1".
                oSet("A5_" & Val(.Gubun), "▣")
                ' This is a text compare, so only Gubun exactly "1" fills A6-A8 and the A10-A14
                ' block.
                If .Gubun = "1" Then
                    oSet("A6", Format(Val(.Ymd), "0000년 00월 00일"))
                    oSet("A7_" & Val(.Stay), "▣")
                    oSet("A8_" & Val(.Career), "▣")
                End If
                oSet("A9_H", CStr(.BPHigh))
                oSet("A9_L", CStr(.BPLow))
                If .Gubun = "1" Then
                    oSet("A10a_" & (.ConsciousnessScores(1)), "▣")
                    oSet("A10b_" & (.ConsciousnessScores(2)), "▣")
                    oSet("A10c_" & (.ConsciousnessScores(3)), "▣")
                    oSet("A10d_" & (.ConsciousnessScores(4)), "▣")
                    oSet("A11_" & CStr(.OrientationCode), "▣")
                    If .OrientationCode = 5 Then
                        oSet("A12a_" & CStr(.RespirationCode), "▣")
                        For iCnt = 1 To 8
                            If .RespirationScores(iCnt) = 1 Then oSet("A12b_" & CStr(iCnt), "▣")
                        Next
                    End If
                    If (.OrientationCode = 2) Or (.OrientationCode = 4) Then oSet("A13_" & (.SwallowingCode), "▣")

                    oSet("A14a_" & CStr(.FeedingScores(1)), "▣")
                    ' The item details show only when the first score is 0. Item 1 rewrites A14a
                    ' with the same value.
                    If .FeedingScores(1) = 0 Then
                        For iCnt = 1 To 7
                            oSet("A14" & listTag(iCnt) & "_" & CStr(.FeedingScores(iCnt)), "▣")
                        Next
                    End If
                End If
                oSet("B1_" & (.DietCode), "▣")
                oSet("B2_" & (.DietNote), "▣")

                ' Section C is left blank when DietCode is "1".
                If .DietCode <> "1" Then
                    oSet("C1_" & CStr(Val(.ComplaintCode)), "▣")
                    oSet("C2_" & CStr(Val(.ComplaintNote)), "▣")
                    oSet("C3_" & CStr(Val(.ComplaintDetail)), "▣")
                    oSet("C4_" & CStr(Val(.ComplaintSummary)), "▣")
                    For iCnt = 1 To 14
                        oSet("C5" & listTag(iCnt) & "_" & CStr(.ComplaintItems(iCnt)), "√")
                    Next
                    oSet("C6a_" & CStr(Val(.SkinCode)), "▣")
                    oSet("C6b_1", CStr(.SkinScore))
                    ' Empty notes are skipped so no all-zero date is printed. The same applies to
                    ' every later "<> """ check before Format.
                    If .SkinNote <> "" Then oSet("C6b_2", Format(Val(.SkinNote), "0000년 00월 00일"))
                    oSet("C7a_" & CStr(Val(.ExcretionCode)), "▣")
                    oSet("C7b_1", CStr(.ExcretionRate))
                    If .ExcretionNote <> "" Then oSet("C7b_2", Format(Val(.ExcretionNote), "0000년 00월 00일"))
                    oSet("C7c_" & CStr(Val(.ExcretionFrequency)), "▣")
                    oSet("C7d_1", CStr(.ExcretionAid))
                    If .ExcretionAidNote <> "" Then oSet("C7d_2", Format(Val(.ExcretionAidNote), "0000년 00월 00일"))
                End If

                For iCnt = 1 To 10
                    oSet("D" & CStr(iCnt) & "_" & CStr(.ActivityScores(iCnt)), "√")
                Next
                oSet("D11_" & (.ActivityCode), "▣")
                oSet("E1_" & (.CognitionCode), "▣")
                oSet("E2_" & (.CognitionLevel), "▣")
                For iCnt = 1 To 8
                    If .BehaviorScores(iCnt) = 1 Then
                        oSet("E3_" & listTag(iCnt), "▣")
                        If iCnt = 7 Then
                            ' Versions from "092" on store up to ten date pairs plus a group code
                            ' for item 7. Older ones store one date.
                            If Trim(.Version) >= "092" Then
                                For jCnt = 1 To 10
                                    If Trim(.BehaviorGroupNotes1(jCnt)) <> "" Then oSet("E3_g_" & jCnt & "_1", Format(Val(.BehaviorGroupNotes1(jCnt)), "0000-00-00"))
                                    If Trim(.BehaviorGroupNotes2(jCnt)) <> "" Then oSet("E3_g_" & jCnt & "_2", Format(Val(.BehaviorGroupNotes2(jCnt)), "0000-00-00"))
                                Next
                                ' Format pads the code to two digits, so 5 prints "05". Zero or
                                ' negative codes leave the cell blank.
                                If .BehaviorGroupCode > 0 Then oSet("E3_g_11", Format(.BehaviorGroupCode, "00"))
                            Else
                                If .BehaviorGroupNote <> "" Then oSet("E3g_1", Format(Val(.BehaviorGroupNote), "0000년 00월 00일"))
                            End If
                        End If
                    End If
                Next
                ' Version is compared as text. "091" and later take the newer layout, which holds
                ' only while versions keep the same zero-padded width.
                If .Version >= "091" Then

                    oSet("E4a_" & (.MoodScore), "▣")
                    If .MoodScore = 1 Then
                        oSet("E4_b", CStr(.MoodFrequency))
                    End If
                Else
                    oSet("E4_" & (.MoodCode), "▣")
                End If

                For iCnt = 1 To 28
                    If .MedicationScores(iCnt) = 1 Then oSet("F1_" & listTag(iCnt), "▣")
                    ' The F1a detail cells are written on every call, whether item 1 is ticked or
                    ' not.
                    If iCnt = 1 Then
                        oSet("F1a1a_" & CStr(Val(.MedicationNameA)), "▣")
                        oSet("F1a1b_1", CStr(.MedicationDoseA))
                        oSet("F1a1b_2", CStr(.MedicationUnitA))
                        oSet("F1a2a_" & CStr(Val(.MedicationNameB)), "▣")
                        oSet("F1a2b_1", CStr(.MedicationDoseB))
                        If .MedicationUnitB <> "" Then oSet("F1a2b_2", Format(Val(.MedicationUnitB), "0000년 00월 00일"))
                    End If
                Next

                For iCnt = 1 To 8
                    If .MedicationFrequencies(iCnt) = 1 Then oSet("F2_" & listTag(iCnt), "▣")
                Next

                For iCnt = 1 To 7
                    If .NutritionScores(iCnt) = 1 Then oSet("G1_" & listTag(iCnt), "▣")
                    If iCnt = 1 Then
                        oSet("G1a1", CStr(.NutritionRate))
                        oSet("G1a2_" & CStr(Val(.NutritionCode)), "▣")
                        If .Version >= "091" Then oSet("G1a_3", CStr(.NutritionCount))
                    End If
                Next

                oSet("G2a_" & CStr(.PainFrequencyCode), "▣")
                oSet("G2b_1", CStr(.VasCode))
                oSet("G2b_2", CStr(.NrsCode))
                oSet("G2b_3", CStr(.FpsCode))

                If .Version >= "091" Then
                    oSet("G2c1_" & CStr(.PainReliefScore), "▣")
                    oSet("G2c2_" & CStr(.PainReliefNote), "▣")
                Else
                    oSet("G2c_" & CStr(.PainReliefCode), "▣")
                End If

                oSet("G3a_" & CStr(.SkinRiskScore), "▣")
                oSet("G3b_" & CStr(.SkinRiskCode), "▣")
                oSet("G4_" & CStr(.WoundCode), "▣")

                oSet("H1_" & CStr(.FallCode), "▣")
                oSet("H21a_" & CStr(.FallHistoryCode), "▣")
                oSet("H21b_1", CStr(.FallHistoryRate))
                If .FallHistoryNote <> "" Then oSet("H21b_2", Format(Val(.FallHistoryNote), "0000년 00월 00일"))
                oSet("H22_" & CStr(.FallRiskCode), "▣")
                oSet("H23a_" & CStr(.FallEnvironmentCode), "▣")
                oSet("H23b_1", CStr(.FallEnvironmentRate))
                If .FallEnvironmentNote <> "" Then oSet("H23b_2", Format(Val(.FallEnvironmentNote), "0000년 00월 00일"))
                oSet("H3a_" & CStr(.RestraintCode), "▣")
                If .Version >= "091" Then
                    oSet("H3b1_" & CStr(.RestraintDetail), "▣")
                    If .RestraintDetail = 1 Then oSet("H3b_2", CStr(.RestraintNote))
                Else
                    oSet("H3b_" & CStr(.RestraintScore), "▣")
                End If
                oSet("H4a_" & CStr(.SafetyNoteA), "▣")
                oSet("H4b_" & CStr(.SafetyNoteB), "▣")
                For iCnt = 1 To 4
                    ' Scores and details are written as text rather than as ticks.
                    oSet("I1a_" & CStr(iCnt), CStr(.NeedsScores(iCnt)))
                    oSet("I1b_" & CStr(iCnt), CStr(.NeedsDetails(iCnt)))
                Next
                oSet("I2a_" & .CarerCode, "▣")
                If .CarerNote <> "" Then oSet("I2b", Format(Val(.CarerNote), "0000년 00월 00일"))
                oSet("I3_" & .FamilyCode, "▣")
                For iCnt = 1 To 5
                    If .SupportScores(iCnt) = 1 Then oSet("I4_" & listTag(iCnt), "▣")
                Next

                For iCnt = 1 To 8
                    If .ServiceScores(iCnt) = 1 Then oSet("I5_" & listTag(iCnt), "▣")
                    ' The sub-ticks for items 4 and 5 depend on their own flags, not on whether
                    ' the item itself is ticked.
                    If iCnt = 4 Then
                        If .ServiceDayCode = 1 Then oSet("I5d_1", "▣")
                        If .ServiceDayNote = 1 Then oSet("I5d_2", "▣")
                    End If
                    If iCnt = 5 Then
                        If .ServiceEndCode = 1 Then oSet("I5e_1", "▣")
                        If .ServiceEndNote = 1 Then oSet("I5e_2", "▣")
                    End If
                Next
                oSet("J1_" & .DischargePlanCode, "▣")
                oSet("J2_" & .DischargeReadiness, "▣")
                oSet("J3_" & .DischargeTarget, "▣")
                oSet("J4_" & .DischargeNotes, "▣")

                For iCnt = 1 To 12
                    If .ScoreRecords(iCnt) = 1 Then
                        oSet("K1_" & listTag(iCnt), "▣")
                        ' Rewritten with the same value for every ticked item.
                        If .Version >= "091" Then oSet("K1a_1", CStr(.ScoreRecordCode))
                    End If
                    If iCnt = 5 Then
                        oSet("K1e_1", CStr(.ScoreRecordRate))
                        oSet("K1e_2", CStr(.ScoreRecordNote))
                    End If
                    ' From "091" on, the two sub-ticks belong to item 9. Before that, they belong
                    ' to item 10.
                    If .Version >= "091" Then
                        If iCnt = 9 Then
                            If .ScoreRecordFlag1 = 1 Then oSet("K1i_1", "▣")
                            If .ScoreRecordFlag2 = 1 Then oSet("K1i_2", "▣")
                        End If
                    Else
                        If iCnt = 10 Then
                            If .ScoreRecordMark1 = 1 Then oSet("K1j_1", "▣")
                            If .ScoreRecordMark2 = 1 Then oSet("K1j_2", "▣")
                        End If
                    End If

                Next
                oSet("K2", CStr(.SummaryCode))

                oSet("의사", .doctorName)
                ' A signature cell stays empty and keeps its cell type when no image is present.
                If .img_docSign Is Nothing = False Then ImgSet("의사사인", .img_docSign)
                oSet("간호사", .Tester)
                If .img_inSign Is Nothing = False Then ImgSet("간호사사인", .img_inSign)
            End With
        End With
    End Sub
End Class
End Namespace
