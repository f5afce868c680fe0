' Lists one month's long-term-care assessment records for a chosen site, and optionally a ward, in
' the spread sheet 분석, filtered by the category chosen in cmbHang. The constructor fills the
' combos and prepares both sheets. After Load, each category change picks the active sheet and
' which column groups are visible, then calls ListLoad. ListLoad hands the 환자분류군 sheet to
' ListLoad_Upgrade; for 분석 it builds SQL from the site, month, category and a version code derived
' from the month, then writes one row per record.
Imports FarPoint.Win.Spread.CellType
Imports ComPublic
Imports cspModCommon
Imports cspModCommon.modCommon
Imports cspControls
Imports cspModComSpread.modComSpread
Imports cspControls.modControls
Imports dalnoRen.modLtcDRG
Imports dalnoRen.Structures
Imports cspDrawPrint.Class_Labels

Namespace dalnoRen
Partial Public Class frmAnalysisProgramList
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Set only in Load so the SelectedIndexChanged raised while the constructor sets
    ''' cmbHang.SelectedIndex does not run a query before the form is shown.
    ''' </summary>
    Private FormLoadChk As Boolean = False

    Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

        dtiYm.Value = CDate(Date.Now.ToShortDateString)
        ComboSet_Saup(cmbSaup, Format(Date.Now, "yyyyMMdd"), False, True, False)
        If cmbSaup.Items.Count > 0 Then cmbSaup.SelectedIndex = 0

        ' With a single site there is nothing to choose, so the combo is locked.
        If cmbSaup.Items.Count = 1 Then cmbSaup.Enabled = False

        With cmbHang.Items
            .Clear()
            .Add("전체 리스트")
            .Add("와상 환자의 ADL상태 리스트")
            .Add("발열 환자 리스트")
            .Add("정맥/경관 영양 환자 리스트")
            .Add("혼수인 환자의 정맥/경관 영양 리스트")
            .Add("소변 조절 가능 하나 배뇨 훈련 시행 중인 환자 리스트")
            .Add("통증 환자 리스트")
            .Add("욕창 환자 리스트")
            .Add("환자 분류군 상향조정이 가능한 환자 리스트")
        End With
        ' This raises SelectedIndexChanged, but FormLoadChk is still False here, so no list is
        ' loaded yet.
        cmbHang.SelectedIndex = 0

        sprList.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Always
        sprList.ActiveSheetIndex = 0
        ' The sheet starts empty; ListLoad allocates rows as records arrive.
        sprList.Sheets("분석").RowCount = 0

        sprList.Sheets("환자분류군").RowHeader.Visible = False
        sprList.Sheets("환자분류군").ColumnHeader.Visible = False

    End Sub

    Private Sub frmAnalysisProgramList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FormLoadChk = True
    End Sub

    Private Sub cmbHang_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbHang.SelectedIndexChanged
        If FormLoadChk = False Then Exit Sub

        ' The text must match the entry added above exactly, or the upgrade sheet is never
        ' selected.
        If cmbHang.Text = "환자 분류군 상향조정이 가능한 환자 리스트" Then
            sprList.ActiveSheet = sprList.Sheets("환자분류군")
        Else
            sprList.ActiveSheet = sprList.Sheets("분석")
            With sprList.ActiveSheet

                ' Every column strictly between ADL and 수가코드 is shown for the full list and hidden
                ' otherwise; the cases below then re-show only the group for the chosen category,
                ' e.g. the pain list leaves 통증, 암성통증, VAS, NRS and FPS visible.
                .Columns(.Columns("ADL").Index + 1, .Columns("수가코드").Index - 1).Visible = IIf(cmbHang.Text = "전체 리스트", True, False)

                Select Case cmbHang.Text
                    Case "와상 환자의 ADL상태 리스트"
                        .Columns(.Columns("ADL_1").Index, .Columns("ADL_10").Index).Visible = True

                    Case "발열 환자 리스트"
                        ' Shows every column from 탈수 through 경관영양 in sheet order, so the fever
                        ' list also shows the nutrition columns.
                        .Columns(.Columns("탈수").Index, .Columns("경관영양").Index).Visible = True

                    Case "정맥/경관 영양 환자 리스트"
                        .Columns(.Columns("정맥영양").Index, .Columns("경관영양").Index).Visible = True

                    Case "혼수인 환자의 정맥/경관 영양 리스트"
                        .Columns(.Columns("정맥영양").Index, .Columns("경관영양").Index).Visible = True

                    Case "소변 조절 가능 하나 배뇨 훈련 시행 중인 환자 리스트"
                        .Columns("방광 훈련").Visible = True

                    Case "통증 환자 리스트"
                        .Columns("통증").Visible = True
                        .Columns("암성통증").Visible = True
                        .Columns("VAS").Visible = True
                        .Columns("NRS").Visible = True
                        .Columns("FPS").Visible = True

                    Case "욕창 환자 리스트"
                        .Columns(.Columns("1단계").Index, .Columns("4단계").Index).Visible = True
                End Select

            End With
        End If

        ListLoad()
    End Sub

    ''' <summary>
    ''' Compares yyyyMM strings lexically, which works because both are six fixed-width digits; e.g.
    ''' "202012" is below "202105" but at least "202011", so it yields "090".
    ''' </summary>
    Private Function GetVersionFromYm(ym As String)
        Select Case ym
            Case Is >= "202105"
                Return "091"
            Case Is >= "202011"
                Return "090"
            Case Else
                Return "089"
        End Select
    End Function

    Private Sub ListLoad()

        ' The active sheet was chosen by the category handler.
        If sprList.ActiveSheet.SheetName = "환자분류군" Then
            ListLoad_Upgrade()
            Exit Sub
        End If

        sprList.Sheets("분석").RowCount = 0

        Dim strHang As String = cmbHang.Text
        ' The site and ward codes are the first two characters of each combo's text.
        Dim saup As String = Microsoft.VisualBasic.Left(cmbSaup.Text, 2)
        Dim stationList As String = ""
        Dim dong As String = Mid(cmbDong.Text, 1, 2)
        ' A ward code of "00" or any non-numeric text counts as all wards, so no station filter is
        ' applied.
        If Val(dong) < 1 Then
            dong = "00"
        Else
            stationList = modLtcDRG.stationSeek(dong)
            ' An empty station list for a chosen ward leaves the sheet empty without querying.
            If String.IsNullOrWhiteSpace(stationList) Then
                sprList.Sheets("분석").RowCount = 0
                Exit Sub
            End If
        End If
        Dim ym As String = Format(dtiYm.Value, "yyyyMM")
        Dim ver As String = GetVersionFromYm(ym)
        Dim tubeFeedingColumn = If(ver >= "091", "ldl_h3_b1", "ldl_h3_b")

        Dim strSQL = " SELECT *, " & Decryptsql("ldl_jumin", "ldljumin")
        ' BscodeJinchal takes the latest bsh row for the same chart and admission dated on or
        ' before the start date, with the code padded to 9 characters before jinchal, so fixed
        ' prefixes can be cut from it later.
        strSQL &= " ,@bshdata:= usf_bsh_latestdata(ldl_chart, ldl_startymd, ''),
	            usf_bsh_conv('bscode', @bshdata) bscode,
	            (SELECT CONCAT(RPAD(bsh_bscode, 9, ' '), bsh_jinchal) FROM bsh 
              WHERE bsh_chart = ldl_chart 
              AND bsh_ibymd = ldl_ibymd 
              AND bsh_ymd <= ldl_startymd 
              ORDER BY bsh_ymd DESC LIMIT 1) BscodeJinchal "
        strSQL &= " From ltcdrglist "
        strSQL &= " Where ldl_index = '0' "
        strSQL &= " AND ldl_dc <> '1' "
        ' The prefix match covers every start date in the month, e.g. "202105%".
        strSQL &= " AND ldl_startymd LIKE '" & ym & "%'"
        strSQL &= " AND ldl_saup = '" & saup & "'"

        Select Case strHang
            Case "와상 환자의 ADL상태 리스트"
                strSQL &= " AND ldl_d11 = 1 "
            Case "발열 환자 리스트"
                strSQL &= " AND ldl_g1_a = 1 "
            Case "정맥/경관 영양 환자 리스트"
                strSQL &= $" AND (ldl_h3_a = 1 OR {tubeFeedingColumn} = 1)"
            Case "혼수인 환자의 정맥/경관 영양 리스트"
                strSQL &= " AND ldl_b1 = 1 "
                strSQL &= $" AND (ldl_h3_a = 1 OR {tubeFeedingColumn} = 1)"
            Case "소변 조절 가능 하나 배뇨 훈련 시행 중인 환자 리스트"
                strSQL &= " AND ldl_e2 = 0 "
                strSQL &= " AND ldl_e3_b = 1"
            Case "통증 환자 리스트"
                strSQL &= " AND ldl_g2_a > 0 "
            Case "욕창 환자 리스트"
                strSQL &= " AND ( ldl_i1_a1 > 0 OR ldl_i1_a2 > 0 OR ldl_i1_a3 > 0 OR ldl_i1_a4 > 0 ) "
        End Select

        ' HAVING is used because BscodeJinchal is a select alias; its first three characters are
        ' matched against the ward's stations.
        If Not String.IsNullOrWhiteSpace(stationList) Then
            strSQL &= " HAVING LEFT(BscodeJinchal, 3) IN ( " & stationList & " ) "
        End If

        strSQL &= " ORDER BY ldl_chart "
        Dim dt As DataTable = My_SELECT(myCon, strSQL, WSREC.DBDir)

        If dt.Rows.Count > 0 Then
            Dim contentRowIdx As Integer = -1
            With sprList.Sheets("분석")

                For Each dr As DataRow In dt.Rows
                    contentRowIdx += 1
                    ' Rows grow in blocks of 100 rather than one at a time; the surplus is trimmed
                    ' after the loop.
                    If contentRowIdx >= .RowCount Then .RowCount += 100
                    Dim record As emrLtcDrgListRecord = ldlReadFromRs(dr)
                    ' The first 9 characters are the padded room code built in the query.
                    record.Byungsil = Microsoft.VisualBasic.Left(Trim(dr("BscodeJinchal") & ""), 9)

                    '환자정보
                    .Cells(contentRowIdx, .Columns("차트번호").Index).Value = record.Chart
                    .Cells(contentRowIdx, .Columns("유형").Index).Value = record.Yuhyung
                    .Cells(contentRowIdx, .Columns("수진자").Index).Value = record.Suname
                    .Cells(contentRowIdx, .Columns("성").Index).Value = record.Sex
                    .Cells(contentRowIdx, .Columns("나이").Index).Value = Val(record.Nai)
                    ' The room is left blank when no bsh row was found.
                    .Cells(contentRowIdx, .Columns("병실").Index).Value = If(Trim(record.Byungsil) = "", "", Format(Val(record.Byungsil), "000/0000/00"))
                    ' Eight-digit dates are turned into dashed form, e.g. 20210501 becomes
                    ' 2021-05-01.
                    .Cells(contentRowIdx, .Columns("입원일자").Index).Value = Format(Val(record.Ibymd), "0000-00-00")
                    .Cells(contentRowIdx, .Columns("시작일자").Index).Value = Format(Val(record.Startymd), "0000-00-00")
                    .Cells(contentRowIdx, .Columns("ADL").Index).Value = record.ADL
                    For adlIdx = 1 To 10
                        .Cells(contentRowIdx, .Columns("ADL_" & adlIdx).Index).Value = ADLData_ToString(record.ActivityScores(adlIdx))
                    Next adlIdx
                    Add_CheckString(record.HealthProblemFlags(2) = 1, .Cells(contentRowIdx, .Columns("탈수").Index))
                    Add_CheckString(record.HealthProblemFlags(3) = 1, .Cells(contentRowIdx, .Columns("구토").Index))
                    Add_CheckString(record.WeightLossCode = 1, .Cells(contentRowIdx, .Columns("체중감소").Index))

                    Dim tubeFeeding As Boolean = If(ver >= "091", record.TubeFeedingDoneCode = 1, record.TubeFeedingCode = 1)
                    Add_CheckString(record.ParenteralNutritionCode = 1, .Cells(contentRowIdx, .Columns("정맥영양").Index))
                    Add_CheckString(tubeFeeding, .Cells(contentRowIdx, .Columns("경관영양").Index))
                    Add_CheckString(record.ContinenceAidFlags(2) = 1, .Cells(contentRowIdx, .Columns("방광 훈련").Index))

                    ' Code 1 means pain that is not daily, and any higher code means daily pain;
                    ' zero leaves the cell blank.
                    .Cells(contentRowIdx, .Columns("통증").Index).Value = If(record.PainFrequencyCode > 0, record.PainFrequencyCode & " " & If(record.PainFrequencyCode = 1, "통증은 있으나 매일은 아님", "매일 통증이 있음"), "")
                    ' Cancer pain and the VAS, NRS and FPS scores are filled only for daily pain,
                    ' and a zero score is shown blank.
                    If record.PainFrequencyCode > 1 Then
                        Add_CheckString(record.CancerPainTreatmentCode = 1, .Cells(contentRowIdx, .Columns("암성통증").Index))
                        .Cells(contentRowIdx, .Columns("VAS").Index).Value = If(record.VasCode > 0, record.VasCode, "")
                        .Cells(contentRowIdx, .Columns("NRS").Index).Value = If(record.NrsCode > 0, record.NrsCode, "")
                        .Cells(contentRowIdx, .Columns("FPS").Index).Value = If(record.FpsCode > 0, record.FpsCode, "")
                    End If

                    ' Columns 1단계 to 4단계 hold the pressure ulcer counts for indexes 1 to 4.
                    CellX(sprList.Sheets("분석"), contentRowIdx, "1단계").Value = record.PressureUlcerCounts(1)
                    CellX(sprList.Sheets("분석"), contentRowIdx, "2단계").Value = record.PressureUlcerCounts(2)
                    CellX(sprList.Sheets("분석"), contentRowIdx, "3단계").Value = record.PressureUlcerCounts(3)
                    CellX(sprList.Sheets("분석"), contentRowIdx, "4단계").Value = record.PressureUlcerCounts(4)

                    '정보입력
                    .Cells(contentRowIdx, .Columns("수가코드").Index).Value = record.Etc4
                    .Cells(contentRowIdx, .Columns("수가명칭").Index).Value = record.Etc5
                    .Cells(contentRowIdx, .Columns("작성일자").Index).Value = Format(Val(record.Ymd), "0000-00-00")
                Next

                ' Trims to the last filled row; e.g. 3 records leave 100 rows allocated, the last
                ' filled row index is 2, so RowCount becomes 3.
                .RowCount = .GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1
            End With
        End If
        dt.Dispose()
        dt = Nothing
    End Sub

    ''' <summary>
    ''' Resets the progress bar to zero whenever it is shown or hidden.
    ''' </summary>
    Private Sub BarShow(bool As Boolean)
        Bar.Value = 0
        Bar.Visible = bool
    End Sub

End Class
End Namespace
