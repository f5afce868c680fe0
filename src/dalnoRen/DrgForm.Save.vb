' Validates the DRG checklist entered on the form, writes it to the drgreport table, then looks up
' and stores the DRG code for the stay. DRGSave starts from the form's shared DrgRecord, checks
' dates and identifiers, and copies each checklist control into the record. It stops with False at
' the first failed rule, sometimes only after the user declines a Yes/No warning. After an
' optional electronic signature, it either builds a full REPLACE for a record without a key or
' updates the existing row keyed by drr_auto. A second UPDATE then stores the code and name from
' drgCodeSeek, and the record is written back to DrgRecord.
Imports cspModCommon.modCommon
Imports FarPoint.Win
Imports FarPoint.Win.Spread
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports MySql.Data.MySqlClient


Namespace dalnoRen
Partial Public Class DrgForm
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Returns False when a check fails or a warning is declined, without writing to drgreport.
    ''' Returns True once the row is written, even when the DRG code lookup reports a message. Every
    ''' rejection exits at once, so each later check runs only after the earlier ones have passed.
    ''' </summary>
    Private Function DRGSave() As Boolean
        Dim insignCheckSql As String
        Dim sql As String = ""
        ' Filled by drgCodeSeek; any text in it ends the function before the code is stored.
        Dim seekMsg As String = ""
        Dim r As New DRGReportRecord

        ' Saup, Chart, Yuhyung, Ibymd, Startymd and the other stay values are never assigned here,
        ' so they come from DrgRecord as it stood before the call.
        r = DrgRecord

        With r
            ' Set at the start so that only the explicit False assignments before each Exit
            ' Function turn the result into a failure.
            DRGSave = True

            ' .Teymd here is the value already in the record, because the label is read only
            ' further down; a stay with no discharge date yet is not checked. The day count is
            ' inclusive, so start day 1 to end day 30 gives 29 + 1 = 30 and passes, while day 31
            ' warns. Answering Yes continues the save.
            If Trim(.Teymd) <> "" AndAlso CInt(DateDiff("d", vbFormat(.Startymd, "0000-00-00"), vbFormat(.Teymd, "0000-00-00")) + 1) > 30 Then
                If cspModCommon.modCommon.Msg("DRG입원기간은 최대 30일입니다.!! 그래도 계속하시겠습니까?" & vbCrLf & vbCrLf & _
                                              "입퇴원등록에서 분리등록하세요.!!", MessageBoxButtons.YesNo, 1, "") = Windows.Forms.DialogResult.No Then
                    DRGSave = False
                    Exit Function
                End If
            End If

            ' When the DRG start differs from admission, the inclusive gap must be at least 7
            ' days. Admission 20240101 with start 20240105 gives 4 + 1 = 5, which warns; start
            ' 20240107 gives 7 and passes. Equal dates skip the check.
            If Trim(.Ibymd) <> Trim(.Startymd) Then
                If CInt(DateDiff("d", vbFormat(.Ibymd, "0000-00-00"), vbFormat(.Startymd, "0000-00-00")) + 1) < 7 Then
                    If cspModCommon.modCommon.Msg("입원시부터 DRG적용까지의 기간은 7일 이상이어야합니다.!! 그래도 계속하시겠습니까?" & vbCrLf & vbCrLf & _
                                                  "입퇴원등록에서 확인하세요.!!", MessageBoxButtons.YesNo, 1, "") = Windows.Forms.DialogResult.No Then
                        DRGSave = False
                        Exit Function
                    End If
                End If
            End If

            .Nurse = Trim(txtNurse.Text)
            If Trim(.Nurse) = "" Then
                Call ErrCheck("DRG점검표의 평가자를 입력하세요.!!", txtNurse)
                DRGSave = False
                Exit Function
            End If

            ' Always an 8-digit yyyyMMdd string from the picker value. vbFormat with 0000-00-00
            ' turns 20240315 into 2024-03-15 so that IsDate can read it.
            .Ymd = Format(dtpYmd.Value, "yyyyMMdd")
            If Not IsDate(vbFormat(.Ymd, "0000-00-00")) Then
                Call ErrCheck("작성일자가 날짜형식이 아닙니다.!!" & vbCrLf & "작성일자를 확인하세요.!!", dtpYmd)
                DRGSave = False
                Exit Function
            Else
                ' A plain string comparison is enough because both values are 8-digit yyyyMMdd,
                ' which sorts in date order. A form dated 20240301 against a start of 20240305 is
                ' rejected.
                If Trim(.Ymd) < Trim(.Startymd) Then
                    Call ErrCheck("작성일자가 시작일자보다 작습니다.!!" & vbCrLf & "작성일자를 확인하세요.!!", dtpYmd)
                    DRGSave = False
                    Exit Function
                End If
            End If
            ' From here on .Teymd holds the label's discharge date with its dashes removed, and
            ' this is the value checked below and saved.
            .Teymd = Replace(lblTeYmd.Text, "-", "")

            ' .Yoyangkiho comes from the record, not from a control on this form, and must be all
            ' digits with a length of 7 or 8.
            If Not IsNumeric(.Yoyangkiho) Or Len(.Yoyangkiho) < 7 Or Len(.Yoyangkiho) > 8 Then
                cspModCommon.modCommon.Msg("요양기호 입력이 잘 못 되었습니다.!!" & vbCrLf & "환경설정(사업자)를 확인하세요.!!", MessageBoxButtons.OK, 1, "")
                DRGSave = False
                Exit Function
            End If

            ' .Jumin must be exactly 13 digits; the same value is passed to drgCodeSeek after the
            ' save.
            If Not IsNumeric(.Jumin) Or Len(.Jumin) <> 13 Then
                cspModCommon.modCommon.Msg("주민번호 입력이 잘 못 되었습니다.!!" & vbCrLf & "인적사항을 확인하세요.!!", MessageBoxButtons.OK, 1, "")
                DRGSave = False
                Exit Function
            End If

            If Not IsDate(vbFormat(.Ibymd, "0000-00-00")) Then
                cspModCommon.modCommon.Msg("입원일자가 날짜형식이 아닙니다.!!" & vbCrLf & "입퇴원등록에서 입원일자를 확인하세요.!!", MessageBoxButtons.OK, 1, "")
                DRGSave = False
                Exit Function
            End If

            ' An empty discharge date is allowed; only a non-empty one must form a valid date.
            If Trim(.Teymd) <> "" And Not IsDate(vbFormat(.Teymd, "0000-00-00")) Then
                cspModCommon.modCommon.Msg("퇴원일자가 날짜형식이 아닙니다.!!" & vbCrLf & "입퇴원등록에서 퇴원일자를 확인하세요.!!", MessageBoxButtons.OK, 1, "")
                DRGSave = False
                Exit Function
            End If
            If Not IsDate(vbFormat(.Startymd, "0000-00-00")) Then
                cspModCommon.modCommon.Msg("시작일자가 날짜형식이 아닙니다.!!" & vbCrLf & "입퇴원등록에서 시작일자를 확인하세요.!!", MessageBoxButtons.OK, 1, "")
                DRGSave = False
                Exit Function
            End If

            ' The dashes are stripped from the picker's display text, so that text must reduce to
            ' an 8-digit year-month-day string, or the IsDate check below rejects it.
            .Opymd = Replace(dtpOpYmd.Text, "-", "")
            If Not IsDate(vbFormat(.Opymd, "0000-00-00")) Then
                Call ErrCheck("수술일자가 날짜형식이 아닙니다.!!" & vbCrLf & "수술일자를 확인하세요.!!", dtpOpYmd)
                DRGSave = False
                Exit Function
            End If
            ' Stored as a 24-hour four-digit time, so 2:05 pm becomes 1405.
            .opTime = Format(dtpOpTime.Value, "HHmm")

            ' Called with the record before the checklist fields are filled. Both SQL paths save
            ' the skCode fields as they stand on r after this call.
            Call CopySkCodes(r)

            ' Single-choice items are stored as 1 when the _1 option is checked and 0 otherwise,
            ' so an item with neither option checked saves as 0.
            .dr1_1 = IIf(opt11_1.Checked = True, 1, 0)
            .dr1_1_1 = 0
            ' Options 111 are indexed 1 to 3. The first checked option gives the stored value, and
            ' 0 means none was chosen.
            For ix As Integer = 1 To 3
                If Opt("111")(ix).Checked = True Then
                    .dr1_1_1 = ix
                    Exit For
                End If
            Next
            ' For admissions on or after 20130701, compared as yyyyMMdd strings, a choice is
            ' required; earlier stays may save with 0.
            If Trim(.Ibymd) >= "20130701" And .dr1_1_1 = 0 Then
                Call cspModCommon.modCommon.Msg("마취 종류를 선택하셔야 합니다.!!" & vbCrLf & vbCrLf & _
                                                "2013년 7월 1일 부터 마취종류는 필수 선택사항입니다.!!", MessageBoxButtons.OK, 1, "")
                DRGSave = False
                Exit Function
            End If

            .dr2_1_1 = IIf(opt211_1.Checked = True, 1, 0)
            .dr2_1_2 = IIf(opt212_1.Checked = True, 1, 0)
            .dr2_1_3 = IIf(opt213_1.Checked = True, 1, 0)
            .dr2_1_4 = IIf(opt214_1.Checked = True, 1, 0)
            ' Reset first so the detail fields save as empty and 0 whenever item 2_1_4 is not
            ' checked.
            .dr2_1_4_1 = ""
            .dr2_1_4_2 = 0
            If .dr2_1_4 = 1 Then
                ' Only the first character of the combo text is kept. It must be A, B or C in
                ' either case and is saved in the case entered.
                .dr2_1_4_1 = Mid(cmb214_1.Text, 1, 1)
                If UCase(.dr2_1_4_1) <> "A" And UCase(.dr2_1_4_1) <> "B" And UCase(.dr2_1_4_1) <> "C" Then
                    Call ErrCheck("마취사고 혹은 마취부작용이 존재시 마취종류를 선택하셔야 합니다.!!", cmb214_1)
                    DRGSave = False
                    Exit Function
                End If

                .dr2_1_4_2 = 0

                ' The leading digit of the combo text gives the value. A blank or non-digit start
                ' leaves 0, which the 1-to-6 range check then rejects; text starting with 4 saves
                ' 4.
                If IsNumeric(Mid(cmb214_2.Text, 1, 1)) Then
                    .dr2_1_4_2 = CDec(Mid(cmb214_2.Text, 1, 1))
                End If

                If .dr2_1_4_2 < 1 Or .dr2_1_4_2 > 6 Then
                    Call ErrCheck("마취사고 혹은 마취부작용이 존재시 사고 혹은 부작용 종류를 선택하셔야 합니다.!!", cmb214_2)
                    DRGSave = False
                    Exit Function
                End If
            End If

            .dr2_2 = IIf(opt22_1.Checked = True, 1, 0)
            .dr2_3 = IIf(opt23_1.Checked = True, 1, 0)
            .dr2_3_1 = 0
            .dr2_3_2 = 0
            ' Both combo values are read only when item 2_3 is checked; otherwise they stay 0.
            If .dr2_3 = 1 Then
                If IsNumeric(Mid(cmb23_1.Text, 1, 1)) Then
                    .dr2_3_1 = CDec(Mid(cmb23_1.Text, 1, 1))
                End If

                ' The first combo's leading digit must be 1 to 8, and it decides which range the
                ' second combo must fall in.
                If .dr2_3_1 < 1 Or .dr2_3_1 > 8 Then
                    Call ErrCheck("수술 합병증 및 부작용이 존재시 수술 종류를 선택하셔야 합니다.!!", cmb23_1)
                    DRGSave = False
                    Exit Function
                End If

                If IsNumeric(Mid(cmb23_2.Text, 1, 1)) Then
                    .dr2_3_2 = CDec(Mid(cmb23_2.Text, 1, 1))
                End If

                ' The allowed second value depends on the first: 1 allows 1-5; 2, 3 and 6 allow
                ' 1-3; 4 and 5 allow 1-2. Values 7 and 8 have no case, so any second value, even
                ' 0, is accepted. First 2 with second 4 is rejected; first 7 with second 0 saves.
                Select Case .dr2_3_1
                    Case 1
                        If .dr2_3_2 < 1 Or .dr2_3_2 > 5 Then
                            MsgBox("수술 합병증 및 부작용이 존재시 수술 합병증 및 부작용을 선택하셔야 합니다.!!")
                            DRGSave = False
                            Exit Function
                        End If
                    Case 2, 3, 6
                        If .dr2_3_2 < 1 Or .dr2_3_2 > 3 Then
                            MsgBox("수술 합병증 및 부작용이 존재시 수술 합병증 및 부작용을 선택하셔야 합니다.!!")
                            DRGSave = False
                            Exit Function
                        End If
                    Case 4, 5
                        If .dr2_3_2 < 1 Or .dr2_3_2 > 2 Then
                            MsgBox("수술 합병증 및 부작용이 존재시 수술 합병증 및 부작용을 선택하셔야 합니다.!!")
                            DRGSave = False
                            Exit Function
                        End If
                End Select
            End If

            .dr2_4 = IIf(opt24_1.Checked = True, 1, 0)

            .dr3_1 = IIf(opt31_1.Checked = True, 1, 0)

            ' Reset so that an unchecked item 3_1 saves 0. When it is checked, one of the four
            ' options 311 must be checked, and the first checked option gives the value.
            .dr3_1_1 = 0
            If .dr3_1 = 1 Then
                For ix As Integer = 1 To 4
                    If Opt("311")(ix).Checked = True Then
                        .dr3_1_1 = ix
                        Exit For
                    End If
                Next
                If .dr3_1_1 = 0 Then
                    cspModCommon.modCommon.Msg("정상퇴원이 아닌경우 퇴원의 유형을 선택하셔야 합니다.!!", MessageBoxButtons.OK, 1, "")
                    DRGSave = False
                    Exit Function
                End If
            End If

            .dr3_2_1 = IIf(opt321_1.Checked = True, 1, 0)
            .dr3_2_2 = IIf(opt322_1.Checked = True, 1, 0)
            .dr3_2_3 = IIf(opt323_1.Checked = True, 1, 0)
            .dr3_2_4 = IIf(opt324_1.Checked = True, 1, 0)
            .dr3_2_5 = IIf(opt325_1.Checked = True, 1, 0)
            .dr3_2_6 = IIf(opt326_1.Checked = True, 1, 0)

            ' Each extra code keeps at most the first 5 characters of its combo text; an empty
            ' combo saves an empty string.
            .addCode1 = Mid(AddCodeCombo1.Text, 1, 5)
            .addCode2 = Mid(AddCodeCombo2.Text, 1, 5)
            .addCode3 = Mid(AddCodeCombo3.Text, 1, 5)
            .addCode4 = Mid(AddCodeCombo4.Text, 1, 5)
            .addCode5 = Mid(AddCodeCombo5.Text, 1, 5)

            .Weight = Trim(txtWeight.Text)
            ' Val turns an empty or non-numeric age into 0, so such a record also needs a weight.
            ' An age of "0" requires one as well, while "1" does not.
            If Val(.Nai) < 1 And Trim(.Weight) = "" Then
                MsgBox("1세미만인 경우 입원시 체중을 입력하셔야 합니다.!!")
                DRGSave = False
                Exit Function
            End If

            .Respiration = Trim(txtRespiration.Text)

            ' Each check box becomes 0 or 1. These five values are saved as text in drr_etc1 to
            ' drr_etc5, in this order.
            .drgGasan1 = 0
            If chkGasan1.Checked = True Then .drgGasan1 = 1

            .drgGasan2 = 0
            If chkGasan2.Checked = True Then .drgGasan2 = 1

            .drgGasan3 = 0
            If chkGasan3.Checked = True Then .drgGasan3 = 1

            .notGonghyu = 0
            If chkNotGonghyu.Checked = True Then .notGonghyu = 1

            .notSimya = 0
            If chkNotSimya.Checked = True Then .notSimya = 1

            ' Only the first character is kept, so text starting with 3 saves "3". Anything other
            ' than 1 to 4, including an empty combo, is saved as "0".
            .exceptIndex = Strings.Left(cmbExceptIndex.Text, 1)
            Select Case Trim(.exceptIndex)
                Case "1", "2", "3", "4"
                Case Else
                    .exceptIndex = "0"
            End Select

            ' Cleared first so the field is empty whenever no signature is requested.
            .signFile = ""
            ' A signature is requested only when Setup240 is Y and NOSIGN is False. If
            ' EMRSignRequest returns False, the save stops before any drgreport write.
            If UCase(WSREC.Setup240) = "Y" And NOSIGN = False Then
                ' The signature table is chosen by the year of the form date: Ymd 20240315 gives
                ' emrsign2024. That name goes to TableExist before the request is made.
                Dim signTable As String = "emrsign" & Mid(.Ymd, 1, 4)
                Call TableExist(myCon, "emrsign", WSREC.DBDir, signTable, True)
                If EMRSignRequest(.signFile, signTable, "DRG점검표", .Ymd, DusrR, "drg", Nothing) = False Then
                    MsgBox("사인을 하셔야 저장할 수 있습니다.!!")
                    DRGSave = False
                    Exit Function
                End If
            End If

            ' The 2023 fields are read from the form only for admissions from 20230101. For
            ' earlier stays they keep whatever DrgRecord already held, and both SQL paths still
            ' write them.
            If Trim(.Ibymd) >= "20230101" Then
                .R_Turbid = Trim(txt4_1_R_Turbid.Text)
                .R_Reason = Trim(txt4_1_R_Reason.Text)
                .L_Turbid = Trim(txt4_1_L_Turbid.Text)
                .L_Reason = Trim(txt4_1_L_Reason.Text)
                .Life_Effect = IIf(opt42_1.Checked = True, "1", "0")
                .Effect_Reason = ""
                ' A checked daily-life effect requires a reason; otherwise the reason is saved
                ' empty.
                If Trim(.Life_Effect) = "1" Then
                    .Effect_Reason = Trim(txt4_2_Reason.Text)
                    If Trim(.Effect_Reason) = "" Then
                        cspModCommon.modCommon.Msg("주 증상의 일상생활수행능력에 대한 영향이 있는경우 사유를 입력하셔야 합니다.!!", MessageBoxButtons.OK, 1, "")
                        DRGSave = False
                        Exit Function
                    End If
                End If
            End If

            ' makingRecord runs after the checklist, eye and daily-life fields above are set.
            .MT036 = makingRecord(r)

            ' A zero key means the record has no row yet. drrAutoSeek is then asked using Saup,
            ' Chart, Yuhyung, Ibymd and Startymd. A nonzero result sends the save down the UPDATE
            ' path instead of inserting again.
            If .Auto = 0 Then .Auto = drrAutoSeek(.Saup, .Chart, .Yuhyung, .Ibymd, .Startymd)

            If .Auto = 0 Then
                ' Numeric checklist values are joined in unquoted and text values pass through
                ' SqlText. drr_dc starts at '0', and drr_indate gets the current time as a
                ' 14-digit yyyyMMddHHmmss string. The update and dc columns start empty or NULL,
                ' and EMRSignAuto fills drr_insign.
                sql = " REPLACE INTO drgreport "
                sql = sql & " ( drr_auto, drr_ymd, drr_saup, drr_chart, drr_yuhyung, drr_fibymd, drr_ibymd, drr_teymd, drr_startymd, drr_yoyangkiho, drr_suname, drr_sex, drr_nai, drr_jumin, "
                sql = sql & " drr_byungsil, drr_opymd, drr_optime, drr_skcode, drr_skcode1, drr_skcode2, drr_skcode3, drr_1_1, drr_1_1_1, drr_2_1_1, drr_2_1_2, drr_2_1_3, drr_2_1_4, drr_2_1_4_1, "
                sql = sql & " drr_2_1_4_2, drr_2_2, drr_2_3, drr_2_3_1, drr_2_3_2, drr_2_4, drr_3_1, drr_3_1_1, drr_3_2_1, drr_3_2_2, drr_3_2_3, drr_3_2_4, drr_3_2_5, drr_3_2_6, drr_nurse, "
                sql = sql & " drr_addcode1, drr_addcode2, drr_addcode3, drr_addcode4, drr_addcode5, drr_weight, drr_respiration, drr_dc, drr_indate, drr_update, drr_dcdate, drr_inuser, drr_upuser, "
                sql = sql & " drr_dcuser, drr_insign, drr_upsign, drr_dcsign, drr_incert, drr_upcert, drr_dccert, drr_mt036, drr_etc1, drr_etc2, drr_etc3, drr_etc4, drr_etc5, drr_exceptindex, "
                sql = sql & " drr_r_turbid, drr_r_reason, drr_l_turbid, drr_l_reason, drr_life_effect, drr_effect_reason ) "
                sql = sql & " VALUES ( "
                sql = sql & " " & .Auto & ", '" & SqlText(.Ymd) & "', '" & SqlText(.Saup) & "', '" & SqlText(.Chart) & "', '" & SqlText(.Yuhyung) & "', '" & SqlText(.Fibymd) & "', '" & SqlText(.Ibymd) & "', '" & SqlText(.Teymd) & "', '" & SqlText(.Startymd) & "', "
                sql = sql & " '" & SqlText(.Yoyangkiho) & "', '" & SqlText(.Suname) & "', '" & SqlText(.Sex) & "', '" & SqlText(.Nai) & "', '', '" & SqlText(.Byungsil) & "', '" & SqlText(.Opymd) & "', '" & SqlText(.opTime) & "', "
                sql = sql & " '" & SqlText(.skCode) & "', '" & SqlText(.skCode1) & "', '" & SqlText(.skCode2) & "', '" & SqlText(.skCode3) & "', " & .dr1_1 & ", " & .dr1_1_1 & ", " & .dr2_1_1 & ", " & .dr2_1_2 & ", " & .dr2_1_3 & ", "
                sql = sql & " " & .dr2_1_4 & ", '" & SqlText(.dr2_1_4_1) & "', " & .dr2_1_4_2 & ", " & .dr2_2 & ", " & .dr2_3 & ", " & .dr2_3_1 & ", " & .dr2_3_2 & ", " & .dr2_4 & ", " & .dr3_1 & ", "
                sql = sql & " " & .dr3_1_1 & ", " & .dr3_2_1 & ", " & .dr3_2_2 & ", " & .dr3_2_3 & ", " & .dr3_2_4 & ", " & .dr3_2_5 & ", " & .dr3_2_6 & ", '" & SqlText(.Nurse) & "', '" & SqlText(.addCode1) & "', "
                sql = sql & " '" & SqlText(.addCode2) & "', '" & SqlText(.addCode3) & "', '" & SqlText(.addCode4) & "', '" & SqlText(.addCode5) & "', '" & SqlText(.Weight) & "', '" & SqlText(.Respiration) & "', '0', DATE_FORMAT(now(),'%Y%m%d%H%i%s'), "
                sql = sql & " '', '', '" & SqlText(DusrR.ID) & "', '', '', '" & SqlText(EMRSignAuto) & "', NULL, NULL, '" & SqlText(.inCert) & "', '', '', '" & SqlText(.MT036) & "', '" & SqlText(.drgGasan1) & "', '" & SqlText(.drgGasan2) & "', '" & SqlText(.drgGasan3) & "', "
                sql = sql & " '" & SqlText(.notGonghyu) & "', '" & SqlText(.notSimya) & "', '" & SqlText(.exceptIndex) & "', '" & SqlText(.R_Turbid) & "', '" & SqlText(.R_Reason) & "', '" & SqlText(.L_Turbid) & "', '" & SqlText(.L_Reason) & "', '" & SqlText(.Life_Effect) & "', "
                sql = sql & " '" & SqlText(.Effect_Reason) & "' ) "
                ' The final drg-code UPDATE filters on .Auto, so it depends on this call leaving
                ' the new row's key in .Auto.
                Call My_EXECUTE(myCon, sql, WSREC.DBDir, .Auto)
            Else
                ' drr_saup, drr_chart, drr_yuhyung, drr_fibymd, drr_ibymd, drr_jumin, drr_dc and
                ' the drr_in* columns are not in this SET list. They keep the values written when
                ' the row was first saved.
                sql = " UPDATE drgreport SET "
                sql = sql & " drr_r_turbid = '" & SqlText(.R_Turbid) & "', "
                sql = sql & " drr_r_reason = '" & SqlText(.R_Reason) & "', "
                sql = sql & " drr_l_turbid = '" & SqlText(.L_Turbid) & "', "
                sql = sql & " drr_l_reason = '" & SqlText(.L_Reason) & "', "
                sql = sql & " drr_life_effect = '" & SqlText(.Life_Effect) & "', "
                sql = sql & " drr_effect_reason = '" & SqlText(.Effect_Reason) & "', "
                sql = sql & " drr_ymd = '" & SqlText(.Ymd) & "', "
                sql = sql & " drr_teymd = '" & SqlText(.Teymd) & "', "
                sql = sql & " drr_startymd = '" & SqlText(.Startymd) & "', "
                sql = sql & " drr_yoyangkiho = '" & SqlText(.Yoyangkiho) & "', "
                sql = sql & " drr_suname = '" & SqlText(.Suname) & "', "
                sql = sql & " drr_sex = '" & SqlText(.Sex) & "', "
                sql = sql & " drr_nai = '" & SqlText(.Nai) & "', "
                sql = sql & " drr_byungsil = '" & SqlText(.Byungsil) & "', "
                sql = sql & " drr_opymd = '" & SqlText(.Opymd) & "', "
                sql = sql & " drr_optime = '" & SqlText(.opTime) & "', "
                sql = sql & " drr_skcode = '" & SqlText(.skCode) & "', "
                sql = sql & " drr_skcode1 = '" & SqlText(.skCode1) & "', "
                sql = sql & " drr_skcode2 = '" & SqlText(.skCode2) & "', "
                sql = sql & " drr_skcode3 = '" & SqlText(.skCode3) & "', "
                sql = sql & " drr_1_1 = " & .dr1_1 & ", "
                sql = sql & " drr_1_1_1 = " & .dr1_1_1 & ", "
                sql = sql & " drr_2_1_1 = " & .dr2_1_1 & ", "
                sql = sql & " drr_2_1_2 = " & .dr2_1_2 & ", "
                sql = sql & " drr_2_1_3 = " & .dr2_1_3 & ", "
                sql = sql & " drr_2_1_4 = " & .dr2_1_4 & ", "
                sql = sql & " drr_2_1_4_1 = '" & SqlText(.dr2_1_4_1) & "', "
                sql = sql & " drr_2_1_4_2 = " & .dr2_1_4_2 & ", "
                sql = sql & " drr_2_2 = " & .dr2_2 & ", "
                sql = sql & " drr_2_3 = " & .dr2_3 & ", "
                sql = sql & " drr_2_3_1 = " & .dr2_3_1 & ", "
                sql = sql & " drr_2_3_2 = " & .dr2_3_2 & ", "
                sql = sql & " drr_2_4 = " & .dr2_4 & ", "
                sql = sql & " drr_3_1 = " & .dr3_1 & ", "
                sql = sql & " drr_3_1_1 = " & .dr3_1_1 & ", "
                sql = sql & " drr_3_2_1 = " & .dr3_2_1 & ", "
                sql = sql & " drr_3_2_2 = " & .dr3_2_2 & ", "
                sql = sql & " drr_3_2_3 = " & .dr3_2_3 & ", "
                sql = sql & " drr_3_2_4 = " & .dr3_2_4 & ", "
                sql = sql & " drr_3_2_5 = " & .dr3_2_5 & ", "
                sql = sql & " drr_3_2_6 = " & .dr3_2_6 & ", "
                sql = sql & " drr_nurse = '" & SqlText(.Nurse) & "', "
                sql = sql & " drr_addcode1 = '" & SqlText(.addCode1) & "', "
                sql = sql & " drr_addcode2 = '" & SqlText(.addCode2) & "', "
                sql = sql & " drr_addcode3 = '" & SqlText(.addCode3) & "', "
                sql = sql & " drr_addcode4 = '" & SqlText(.addCode4) & "', "
                sql = sql & " drr_addcode5 = '" & SqlText(.addCode5) & "', "
                sql = sql & " drr_weight = '" & SqlText(.Weight) & "', "
                sql = sql & " drr_respiration = '" & SqlText(.Respiration) & "', "
                sql = sql & " drr_etc1 = '" & SqlText(.drgGasan1) & "', "
                sql = sql & " drr_etc2 = '" & SqlText(.drgGasan2) & "', "
                sql = sql & " drr_etc3 = '" & SqlText(.drgGasan3) & "', "
                sql = sql & " drr_etc4 = '" & SqlText(.notGonghyu) & "', "
                sql = sql & " drr_etc5 = '" & SqlText(.notSimya) & "', "
                sql = sql & " drr_exceptindex = '" & SqlText(.exceptIndex) & "', "
                ' drr_insign is filled only when EMRSignAuto is positive and the row has no insign
                ' yet. The first signature is therefore kept, while drr_upsign is replaced on
                ' every save.
                If Val(EMRSignAuto) > 0 Then
                    Dim dt As DataTable
                    insignCheckSql = " SELECT 1 FROM drgreport "
                    insignCheckSql = insignCheckSql & " WHERE drr_auto = " & .Auto
                    insignCheckSql = insignCheckSql & " AND drr_insign IS NULL "
                    dt = cspModCommon.modCommon.My_SELECT(myCon, insignCheckSql, WSREC.DBDir)
                    If dt.Rows.Count > 0 Then
                        sql = sql & " drr_insign = '" & SqlText(EMRSignAuto) & "', "
                    End If
                    dt.Dispose()
                End If
                ' Each update overwrites the previous update time, user, signature and
                ' certificate. The time uses the same 14-digit format as drr_indate.
                sql = sql & " drr_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s'), "
                sql = sql & " drr_upuser = '" & SqlText(DusrR.ID) & "', "
                sql = sql & " drr_upsign = '" & SqlText(EMRSignAuto) & "', "
                sql = sql & " drr_upcert = '" & SqlText(.upCert) & "', "
                sql = sql & " drr_mt036 = '" & SqlText(.MT036) & "' "
                sql = sql & " WHERE drr_auto = " & .Auto & " "
                Call My_EXECUTE(myCon, sql, WSREC.DBDir)
            End If

            ' The code is sought only after the row is saved, using the record's identifiers and
            ' its stay dates, including the discharge date from the label.
            .drgCode = drgCodeSeek(.Yoyangkiho, .Saup, .Chart, .Yuhyung, .Ibymd, .Startymd, .Teymd, .Jumin, seekMsg, 0, 0, "", "", "", .drgName, False, "", "", "", "", "", "", "", "")
            ' Any lookup message is shown and the function returns True. The checklist stays
            ' saved, but drr_drgcode and drr_drgname are not updated, and DrgRecord is not
            ' reassigned from r.
            If Trim(seekMsg) <> "" Then
                Call cspModCommon.modCommon.Msg(seekMsg, MessageBoxButtons.OK, 1, "")
                DRGSave = True
                Exit Function
            End If
            sql = " UPDATE drgreport SET "
            sql = sql & " drr_drgcode = '" & SqlText(.drgCode) & "', "
            sql = sql & " drr_drgname = '" & SqlText(.drgName) & "' "
            sql = sql & " WHERE drr_auto = " & .Auto & " "
            Call My_EXECUTE(myCon, sql, WSREC.DBDir)
            ' Stores r back in the form's DrgRecord, so later calls see the key, the dates and the
            ' DRG code set here.
            DrgRecord = r

            DRGSave = True

        End With
    End Function
End Class
End Namespace
