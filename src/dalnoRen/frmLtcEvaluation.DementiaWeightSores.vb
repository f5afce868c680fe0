' Fills three evaluation sheets of the sprList spread control (dementia testing, month-over-month
' weight loss and new pressure sores), each from a DataTable that a clsEvaluation query returns
' for the year-month Ym. All three methods take the same path. They clear their own named sheet
' and fetch rows with a progress cell bound to Bar. They sort the rows by 분자 descending, then by
' chart number. They write one sheet row per data row, growing the sheet in blocks of 100, and
' finally trim RowCount to the last row holding data. Rows whose 분자 is "1" are drawn blue with a ▶
' marker. The structure in column "ldl" supplies type, clinic room and patient group for every
' row.
Imports FarPoint.Win.Spread
Imports dalnoRen.modLtcDRG
Imports cspModCommon

Namespace dalnoRen
Partial Public Class frmLtcEvaluation
    Inherits DevComponents.DotNetBar.OfficeForm

    Private Sub ListLoad_치매환자중와MMSE치매척도검사실시환자분율(Ym As String)

        ' Resetting RowCount to 0 drops the previous run's rows, so an empty result leaves the
        ' sheet empty rather than stale.
        sprList.Sheets("치매검사").RowCount = 0

        ' Starts at -1 so the first increment inside the loop writes to row 0.
        Dim nCnt As Integer = -1

        Dim dt As DataTable = clsEvaluation.GetDataTable_치매검사(Ym, New clsProgessCell(Bar))

        If dt.Rows.Count > 0 Then

            With Me.sprList.Sheets("치매검사")

                ' Sorting 분자 descending places the "1" rows above the others, and ties are ordered
                ' by chart number.
                For Each dr In dt.Select("", "분자 DESC, 차트번호")

                    Dim nGbn As String = CType(dr.Item("분자"), String)
                    Dim sStartYmd As String = Trim(dr.Item("시작일자") & "")
                    Dim sChartno As String = Trim(dr.Item("차트번호") & "")
                    Dim sName As String = Trim(dr.Item("수진자명") & "")
                    Dim sBuwonYmd As String = Trim(dr.Item("입원일자") & "")
                    Dim sFloor As String = Trim(dr.Item("병동") & "")
                    Dim sChimae As String = Trim(dr.Item("치매여부") & "")
                    Dim sSangbyung As String = Trim(dr.Item("상병") & "")

                    Dim chk_Ymd As String = Trim(dr.Item("mmse_ymd") & "")
                    Dim chk_Val As String = Trim(dr.Item("mmse_value") & "")
                    Dim chk_cdr_Ymd As String = Trim(dr.Item("cdr_ymd") & "")
                    Dim chk_cdr_Val As String = Trim(dr.Item("cdr_value") & "")
                    Dim chk_gds_Ymd As String = Trim(dr.Item("gds_ymd") & "")
                    Dim chk_gds_Val As String = Trim(dr.Item("gds_value") & "")

                    Dim cmpDate = CDate(Set_Date(sStartYmd)).AddMonths(-6)

                    ' The "ldl" column holds a whole record structure rather than text; it feeds
                    ' the last three columns.
                    Dim rec As Structures.emrLtcDrgListRecord = dr.Item("ldl")

                    nCnt += 1

                    ' Rows are added 100 at a time rather than per record. The surplus is removed
                    ' after the loop.
                    If .RowCount <= nCnt Then .RowCount += 100

                    ' Color.Empty keeps non-numerator rows at the default color; the numerator
                    ' rows are colored across every column.
                    Me.sprList.Sheets("치매검사").Cells(nCnt, 0, nCnt, .ColumnCount - 1).ForeColor = If(nGbn = "1", Color.Blue, Color.Empty)
                    .Cells(nCnt, .Columns("분자").Index).Value = If(nGbn = "1", "▶", "")
                    .Cells(nCnt, .Columns("차트번호").Index).Value = sChartno
                    .Cells(nCnt, .Columns("수진자명").Index).Value = sName
                    .Cells(nCnt, .Columns("시작일자").Index).Value = Set_Date(sStartYmd)
                    .Cells(nCnt, .Columns("입원일자").Index).Value = Set_Date(sBuwonYmd)
                    .Cells(nCnt, .Columns("병동").Index).Value = clsIt.GetBsCodeStr(sFloor)
                    .Cells(nCnt, .Columns("치매").Index).Value = IIf(sChimae = "1", "√", "")
                    .Cells(nCnt, .Columns("상병").Index).Value = sSangbyung
                    .Cells(nCnt, .Columns("MMSE일자").Index).Value = Set_Date(chk_Ymd)
                    ' OverDateCheck gets the start date, the test date and a month offset (-6 for
                    ' MMSE here, -12 for CDR and GDS below); when it returns True the date cell is
                    ' shown red.
                    If OverDateCheck(sStartYmd, chk_Ymd, -6) Then .Cells(nCnt, .Columns("MMSE일자").Index).ForeColor = Color.Red

                    ' Val yields 0 for blank or non-numeric text, so a missing score leaves the
                    ' cell empty instead of showing 0; "24" shows 24, "" shows nothing.
                    If Val(chk_Val) > 0 Then .Cells(nCnt, .Columns("MMSE점수").Index).Value = Val(chk_Val)

                    .Cells(nCnt, .Columns("CDR일자").Index).Value = Set_Date(chk_cdr_Ymd)
                    If OverDateCheck(sStartYmd, chk_cdr_Ymd, -12) Then .Cells(nCnt, .Columns("CDR일자").Index).ForeColor = Color.Red

                    If Val(chk_cdr_Val) > 0 Then .Cells(nCnt, .Columns("CDR점수").Index).Value = Val(chk_cdr_Val)

                    .Cells(nCnt, .Columns("GDS일자").Index).Value = Set_Date(chk_gds_Ymd)
                    If OverDateCheck(sStartYmd, chk_gds_Ymd, -12) Then .Cells(nCnt, .Columns("GDS일자").Index).ForeColor = Color.Red

                    If Val(chk_gds_Val) > 0 Then .Cells(nCnt, .Columns("GDS점수").Index).Value = Val(chk_gds_Val)

                    .Cells(nCnt, .Columns("유형").Index).Value = CodeMyungSeek("유형", rec.Yuhyung, False, "", False)
                    ' The clinic cell joins the room code with the name looked up for that room as
                    ' of the record's own start date.
                    .Cells(nCnt, .Columns("진료실").Index).Value = rec.Jinchal & " " & DoctorData.Find.GetModel(rec.Jinchal, rec.Startymd).myung
                    .Cells(nCnt, .Columns("환자군분류").Index).Value = rec.pBunryu
                Next
                ' GetLastNonEmptyRow returns a zero-based index, so adding 1 gives the count. For
                ' example, 130 records written into 200 rows leave index 129, and RowCount becomes
                ' 130.
                .RowCount = .GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1
            End With
        End If
    End Sub

    Private Sub ListLoad_전월비교5프로이상체중감소환자분율(Ym As String)

        ' Same clearing step as the dementia list, for the weight-loss sheet.
        sprList.Sheets("체중감소").RowCount = 0

        Dim nCnt As Integer = -1

        Dim dt As DataTable = clsEvaluation.GetDataTable_체중감소(Ym, New clsProgessCell(Bar))

        If dt.Rows.Count > 0 Then

            With Me.sprList.Sheets("체중감소")

                For Each dr In dt.Select("", "분자 DESC, 차트번호")

                    Dim nGbn As String = CType(dr.Item("분자"), String)
                    Dim sChartno As String = Trim(dr.Item("차트번호") & "")
                    Dim sName As String = Trim(dr.Item("수진자명") & "")
                    Dim sBuwonYmd As String = Trim(dr.Item("입원일자") & "")
                    Dim sFloor As String = Trim(dr.Item("병동") & "")

                    Dim curYmd As String = Trim(dr.Item("작성일자") & "")
                    Dim befYmd As String = Trim(dr.Item("이전작성일자") & "")

                    Dim curYmdChuk As String = Trim(dr.Item("체중측정일자") & "")
                    Dim befYmdChuk As String = Trim(dr.Item("이전체중측정일자") & "")

                    Dim curStartYmd As String = Trim(dr.Item("시작일자") & "")
                    Dim befStartYmd As String = Trim(dr.Item("이전시작일자") & "")

                    ' Val returns 0 for blank weights, so a missing measurement shows as 0 in the
                    ' weight columns.
                    Dim curChuk As Single = Val(dr.Item("체중") & "")
                    Dim befChuk As Single = Val(dr.Item("이전체중") & "")
                    ' The loss rate comes precomputed from the query; this method only formats it
                    ' for display.
                    Dim cmpChuk As Single = Val(dr.Item("체중감소율") & "")
                    Dim sBmi As String = Trim(dr.Item("BMI") & "")
                    ' The weight-loss flag is kept separate from 분자 so the two can be compared
                    ' below.
                    Dim sGbn2 As String = CType(dr.Item("체중감소여부"), String)

                    Dim rec As Structures.emrLtcDrgListRecord = dr.Item("ldl")

                    nCnt += 1

                    If .RowCount <= nCnt Then .RowCount += 100

                    Me.sprList.Sheets("체중감소").Cells(nCnt, 0, nCnt, .ColumnCount - 1).ForeColor = If(nGbn = "1", Color.Blue, Color.Empty)
                    .Cells(nCnt, .Columns("분자").Index).Value = If(nGbn = "1", "▶", "")
                    .Cells(nCnt, .Columns("차트번호").Index).Value = sChartno
                    .Cells(nCnt, .Columns("수진자명").Index).Value = sName
                    .Cells(nCnt, .Columns("입원일자").Index).Value = Set_Date(sBuwonYmd)
                    .Cells(nCnt, .Columns("병동").Index).Value = clsIt.GetBsCodeStr(sFloor)
                    .Cells(nCnt, .Columns("전월작성일자").Index).Value = Set_Date(befYmd)
                    .Cells(nCnt, .Columns("전월시작일자").Index).Value = Set_Date(befStartYmd)
                    .Cells(nCnt, .Columns("전월측정일자").Index).Value = Set_Date(befYmdChuk)
                    .Cells(nCnt, .Columns("전월체중").Index).Value = befChuk
                    .Cells(nCnt, .Columns("해당월작성일자").Index).Value = Set_Date(curYmd)
                    .Cells(nCnt, .Columns("해당월시작일자").Index).Value = Set_Date(curStartYmd)
                    .Cells(nCnt, .Columns("해당월측정일자").Index).Value = Set_Date(curYmdChuk)
                    .Cells(nCnt, .Columns("해당월체중").Index).Value = curChuk
                    ' The rate is passed through RoundD with 2 and a percent sign is appended, so
                    ' the cell holds text, not a number.
                    .Cells(nCnt, .Columns("체중감소비율").Index).Value = RoundD(cmpChuk, 2, False, "") & "%"
                    .Cells(nCnt, .Columns("BMI").Index).Value = sBmi
                    .Cells(nCnt, .Columns("체중감소여부").Index).Value = If(sGbn2 = "1", "√", "")

                    ' Red marks rows where the numerator flag and the weight-loss flag disagree.
                    ' For example, 분자 "1" with 체중감소여부 "0", or 분자 "0" with "1", turns red. The red
                    ' runs from the previous-month start date column to the last column and
                    ' overrides the blue set above.
                    If (nGbn = "1" And sGbn2 <> "1") Or (nGbn <> "1" And sGbn2 = "1") Then .Cells(nCnt, .Columns("전월시작일자").Index, nCnt, .ColumnCount - 1).ForeColor = Color.Red

                    .Cells(nCnt, .Columns("유형").Index).Value = CodeMyungSeek("유형", rec.Yuhyung, False, "", False)
                    ' The doctor lookup date here is the current month's start date from the row.
                    .Cells(nCnt, .Columns("진료실").Index).Value = rec.Jinchal & " " & DoctorData.Find.GetModel(rec.Jinchal, curStartYmd).myung
                    .Cells(nCnt, .Columns("환자군분류").Index).Value = rec.pBunryu
                Next
                .RowCount = .GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1
            End With
        End If

        ' The table is released once all its values have been written into the sheet.
        dt.Dispose()
        dt = Nothing

    End Sub

    Private Sub ListLoad_욕창이새로생긴환자분율(Ym As String)

        ' Same clearing step, for the pressure-sore sheet.
        sprList.Sheets("욕창발생").RowCount = 0

        Dim nCnt As Integer = -1

        Dim dt As DataTable = clsEvaluation.GetDataTable_욕창발생(Ym, New clsProgessCell(Bar))

        If dt.Rows.Count > 0 Then

            With Me.sprList.Sheets("욕창발생")

                For Each dr In dt.Select("", "분자 DESC, 차트번호")

                    Dim nGbn As String = CType(dr.Item("분자"), String)
                    Dim sChartno As String = Trim(dr.Item("차트번호") & "")
                    Dim sName As String = Trim(dr.Item("수진자명") & "")
                    Dim sBuwonYmd As String = Trim(dr.Item("입원일자") & "")
                    Dim sFloor As String = Trim(dr.Item("병동") & "")
                    Dim sStartYmd As String = Trim(dr.Item("시작일자") & "")
                    ' Declared with upper bound 4, so indices 0 to 4 exist; index 0 stays unused
                    ' and 1 to 4 map to the stage columns.
                    Dim sYokNow(4) As String

                    Dim sChkChwiByunKyung As String = Trim(dr.Item("체위변경하기") & "")
                    Dim sChkIlUhNunk As String = Trim(dr.Item("일어나앉기") & "")
                    Dim sChkOumJukNunk As String = Trim(dr.Item("옮겨앉기") & "")
                    Dim sChkBangOut As String = Trim(dr.Item("방밖으로나오기") & "")

                    ' Column names are composed as "욕창1단계" through "욕창4단계", so the query must
                    ' return all four, or Item throws.
                    For ii As Integer = 1 To 4 Step 1
                        sYokNow(ii) = Trim(dr.Item("욕창" & ii & "단계") & "")
                    Next

                    ' The previous month's four activity items mirror the current month's ones
                    ' read above, for side-by-side display.
                    Dim sBefStartYmd As String = Trim(dr.Item("이전시작일자") & "")
                    Dim sBefChkChwi As String = Trim(dr.Item("이전체위변경하기") & "")
                    Dim sBefIlUh As String = Trim(dr.Item("이전일어나앉기") & "")
                    Dim sBefOumJuk As String = Trim(dr.Item("이전옮겨앉기") & "")
                    Dim sBefBangOut As String = Trim(dr.Item("이전방밖으로나오기") & "")

                    Dim rec As Structures.emrLtcDrgListRecord = dr.Item("ldl")

                    nCnt += 1

                    If .RowCount <= nCnt Then .RowCount += 100

                    Me.sprList.Sheets("욕창발생").Cells(nCnt, 0, nCnt, .ColumnCount - 1).ForeColor = If(nGbn = "1", Color.Blue, Color.Empty)
                    .Cells(nCnt, .Columns("분자").Index).Value = If(nGbn = "1", "▶", "")
                    .Cells(nCnt, .Columns("차트번호").Index).Value = sChartno
                    .Cells(nCnt, .Columns("수진자명").Index).Value = sName
                    .Cells(nCnt, .Columns("입원일자").Index).Value = Set_Date(sBuwonYmd)
                    .Cells(nCnt, .Columns("병동").Index).Value = clsIt.GetBsCodeStr(sFloor)
                    .Cells(nCnt, .Columns("전월시작일자").Index).Value = Set_Date(sBefStartYmd)
                    ' Each activity value goes through Val and then CInt before ADLData_ToString,
                    ' so blank text is passed as 0.
                    .Cells(nCnt, .Columns("전월체위변경하기").Index).Value = ADLData_ToString(CInt(Val(sBefChkChwi)))
                    .Cells(nCnt, .Columns("전월일어나앉기").Index).Value = ADLData_ToString(CInt(Val(sBefIlUh)))
                    .Cells(nCnt, .Columns("전월옮겨앉기").Index).Value = ADLData_ToString(CInt(Val(sBefOumJuk)))
                    .Cells(nCnt, .Columns("전월방밖으로나오기").Index).Value = ADLData_ToString(CInt(Val(sBefBangOut)))

                    .Cells(nCnt, .Columns("해당월시작일자").Index).Value = Set_Date(sStartYmd)
                    .Cells(nCnt, .Columns("해당월체위변경하기").Index).Value = ADLData_ToString(CInt(Val(sChkChwiByunKyung)))
                    .Cells(nCnt, .Columns("해당월일어나앉기").Index).Value = ADLData_ToString(CInt(Val(sChkIlUhNunk)))
                    .Cells(nCnt, .Columns("해당월옮겨앉기").Index).Value = ADLData_ToString(CInt(Val(sChkOumJukNunk)))
                    .Cells(nCnt, .Columns("해당월방밖으로나오기").Index).Value = ADLData_ToString(CInt(Val(sChkBangOut)))

                    ' Stage values are written as raw trimmed text into columns whose names are
                    ' composed the same way as when they were read.
                    For ii As Integer = 1 To 4 Step 1
                        .Cells(nCnt, .Columns("욕창" & ii & "단계").Index).Value = sYokNow(ii)
                    Next

                    .Cells(nCnt, .Columns("유형").Index).Value = CodeMyungSeek("유형", rec.Yuhyung, False, "", False)
                    ' Lookup uses this month's start date, as in the weight-loss list.
                    .Cells(nCnt, .Columns("진료실").Index).Value = rec.Jinchal & " " & DoctorData.Find.GetModel(rec.Jinchal, sStartYmd).myung
                    .Cells(nCnt, .Columns("환자군분류").Index).Value = rec.pBunryu
                Next
                ' Trims the block-grown rows back to the last row holding data.
                .RowCount = .GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1
            End With
        End If

        dt.Dispose()
        dt = Nothing

    End Sub

End Class
End Namespace
