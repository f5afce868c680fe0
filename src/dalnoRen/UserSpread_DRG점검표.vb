' Fills a two-sheet DRG checklist spreadsheet from one DRGReportRecord, writing every value
' through a SpreadEvent wrapper around the chosen sheet. DataSetting fills sheet index 0, and
' DataSetting20230301 fills sheet index 1 with the same header and sections 1 to 3 plus section 4.
' Choice answers are not written as text: the item number and the recorded value form a label, and
' "▣" is written under it. Detail text comes from DrgForm.drNameSeek.
Imports cspModCommon.modCommon   ' sFormat

Namespace dalnoRen
Partial Public Class UserSpread_DRG점검표
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents FpSpread1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpread1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FpSpread1_Sheet2 As FarPoint.Win.Spread.SheetView

    Public Sub DataSetting(drg As DRGReportRecord)
        Dim spd As New SpreadEvent(FpSpread1.Sheets(0))

        spd.SetString("환자명", drg.Suname)
        ' Only the first seven characters of the resident number are used, masked as "000000-0",
        ' with "******" appended so the remaining digits never reach the sheet.
        spd.SetString("주민등록번호", sFormat(Strings.Left(drg.Jumin, 7), "000000-0") & "******")
        spd.SetString("입원일", sFormat(drg.Ibymd, "0000년 00월 00일"))
        spd.SetString("퇴원일", sFormat(drg.Teymd, "0000년 00월 00일"))
        spd.SetString("수술일", sFormat(drg.Opymd, "0000년 00월 00일"))

        spd.SetString("주진단", drg.skCode)
        spd.SetString("기타진단1", drg.skCode1)
        spd.SetString("기타진단2", drg.skCode2)
        spd.SetString("기타진단3", drg.skCode3)

        ' The answer is part of the label, so each possible answer maps to its own box; for
        ' example, dr1_1 = 2 marks "1.1_2".
        spd.SetString($"1.1_{drg.dr1_1}", "▣")
        ' The sub-answer box is marked only when 1.1 was answered 1, so other answers leave
        ' section 1.1.x blank.
        If drg.dr1_1 = 1 Then spd.SetString($"1.1.{drg.dr1_1_1}", "▣")

        spd.SetString($"2.1.1_{drg.dr2_1_1}", "▣")
        spd.SetString($"2.1.2_{drg.dr2_1_2}", "▣")
        spd.SetString($"2.1.3_{drg.dr2_1_3}", "▣")
        spd.SetString($"2.1.4_{drg.dr2_1_4}", "▣")
        If drg.dr2_1_4 = 1 Then
            ' Both codes are resolved to names and combined as "name【name】" in a single text cell.
            spd.SetString("2.1.4_내용", DrgForm.drNameSeek("2_1_4_1", drg.dr2_1_4_1) & "【" & DrgForm.drNameSeek("2_1_4_2", drg.dr2_1_4_2) & "】")
        End If

        spd.SetString($"2.2_{drg.dr2_2}", "▣")
        spd.SetString($"2.3_{drg.dr2_3}", "▣")
        If drg.dr2_3 = 1 Then
            ' The second lookup key is dr2_3_1 concatenated with dr2_3_2, so the sub-item name
            ' depends on the parent choice; for example, 2 and 3 look up "23".
            spd.SetString("2.3_내용", DrgForm.drNameSeek("2_3_1", drg.dr2_3_1) & "【" & DrgForm.drNameSeek("2_3_2", drg.dr2_3_1 & drg.dr2_3_2) & "】")
        End If


        spd.SetString($"2.4_{drg.dr2_4}", "▣")

        spd.SetString($"3.1_{drg.dr3_1}", "▣")
        If drg.dr3_1 = 1 Then spd.SetString($"3.1.{drg.dr3_1_1}", "▣")

        spd.SetString($"3.2.1_{drg.dr3_2_1}", "▣")
        spd.SetString($"3.2.2_{drg.dr3_2_2}", "▣")
        spd.SetString($"3.2.3_{drg.dr3_2_3}", "▣")
        spd.SetString($"3.2.4_{drg.dr3_2_4}", "▣")
        spd.SetString($"3.2.5_{drg.dr3_2_5}", "▣")
        spd.SetString($"3.2.6_{drg.dr3_2_6}", "▣")

        spd.SetString("작성자", drg.Nurse)
    End Sub


    ''' <summary>
    ''' Sections 1 to 3 follow the same rules as DataSetting, but on the second sheet.
    ''' </summary>
    Public Sub DataSetting20230301(drg As DRGReportRecord)
        Dim spd As New SpreadEvent(FpSpread1.Sheets(1))

        spd.SetString("환자명", drg.Suname)
        spd.SetString("주민등록번호", sFormat(Strings.Left(drg.Jumin, 7), "000000-0") & "******")
        spd.SetString("입원일", sFormat(drg.Ibymd, "0000년 00월 00일"))
        spd.SetString("퇴원일", sFormat(drg.Teymd, "0000년 00월 00일"))
        spd.SetString("수술일", sFormat(drg.Opymd, "0000년 00월 00일"))

        spd.SetString("주진단", drg.skCode)
        spd.SetString("기타진단1", drg.skCode1)
        spd.SetString("기타진단2", drg.skCode2)
        spd.SetString("기타진단3", drg.skCode3)

        spd.SetString($"1.1_{drg.dr1_1}", "▣")
        If drg.dr1_1 = 1 Then spd.SetString($"1.1.{drg.dr1_1_1}", "▣")

        spd.SetString($"2.1.1_{drg.dr2_1_1}", "▣")
        spd.SetString($"2.1.2_{drg.dr2_1_2}", "▣")
        spd.SetString($"2.1.3_{drg.dr2_1_3}", "▣")
        spd.SetString($"2.1.4_{drg.dr2_1_4}", "▣")
        If drg.dr2_1_4 = 1 Then
            spd.SetString("2.1.4_내용", DrgForm.drNameSeek("2_1_4_1", drg.dr2_1_4_1) & "【" & DrgForm.drNameSeek("2_1_4_2", drg.dr2_1_4_2) & "】")
        End If

        spd.SetString($"2.2_{drg.dr2_2}", "▣")
        spd.SetString($"2.3_{drg.dr2_3}", "▣")
        If drg.dr2_3 = 1 Then
            spd.SetString("2.3_내용", DrgForm.drNameSeek("2_3_1", drg.dr2_3_1) & "【" & DrgForm.drNameSeek("2_3_2", drg.dr2_3_1 & drg.dr2_3_2) & "】")
        End If


        spd.SetString($"2.4_{drg.dr2_4}", "▣")

        spd.SetString($"3.1_{drg.dr3_1}", "▣")
        If drg.dr3_1 = 1 Then spd.SetString($"3.1.{drg.dr3_1_1}", "▣")

        spd.SetString($"3.2.1_{drg.dr3_2_1}", "▣")
        spd.SetString($"3.2.2_{drg.dr3_2_2}", "▣")
        spd.SetString($"3.2.3_{drg.dr3_2_3}", "▣")

        ' Item 3.2.4 is not written on this sheet.
        spd.SetString($"3.2.5_{drg.dr3_2_5}", "▣")
        spd.SetString($"3.2.6_{drg.dr3_2_6}", "▣")

        ' Right and left eye values are written as given, with no lookup or checkbox.
        spd.SetString("4.1_R_T", drg.R_Turbid)
        spd.SetString("4.1_R_R", drg.R_Reason)
        spd.SetString("4.1_L_T", drg.L_Turbid)
        spd.SetString("4.1_L_R", drg.L_Reason)


        spd.SetString($"4.2_{drg.Life_Effect}", "▣")
        ' Unlike the other conditions, this compares trimmed text to "1", so a padded value such
        ' as " 1" still writes the reason.
        If Trim(drg.Life_Effect) = "1" Then
            spd.SetString("4.2_R", drg.Effect_Reason)
        End If

        spd.SetString("작성자", drg.Nurse)
    End Sub

End Class
End Namespace
