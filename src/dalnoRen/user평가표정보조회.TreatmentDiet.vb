' Loads a patient's treatment, diet and nutrition records for a date range into named sheets of
' the sprInfo grid. JinryoLoad can instead use the same records to tick options on _controls.
' JinryoLoad and JinryoList both fetch one table through Set_JinryoDataTable, filter it with
' DataTable.Select expressions, and show each date only on the first row of its group. BesikList
' reads the besiklist table directly and appends a totals row. Nutrition fills the 영양실시 sheet from
' NsIoSheetRepository. Day counts and summaries are left in cell Tags for later readers.
Imports dalnoRen.Structures
Imports cspModCommon
Imports cspModComSpread
Imports FarPoint.Win.Spread
Imports MySql.Data.MySqlClient

Namespace dalnoRen
Partial Public Class user평가표정보조회
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' For each requested sheet, collects the distinct jy_ymd values of the matching rows. In
    ''' AutoCheck mode it sets controls from that count; otherwise it writes the rows to the grid.
    ''' It returns False only when the table is Nothing.
    ''' </summary>
    Public Function JinryoLoad(ByVal sDt As Date, ByVal eDt As Date, ByVal SheetNames() As String, Optional ByVal AutoCheck As Boolean = False, Optional ByVal drgKey As ADRGKey = Nothing) As Boolean
        ' An empty Chart on the passed key falls back to ADKey, so callers may omit drgKey.
        If drgKey.Chart = "" Then drgKey = ADKey

        ' The active sheet is cleared before the fetch, so it is left empty even when the method
        ' returns False.
        sprInfo.ActiveSheet.RowCount = 0

        ' The table is fetched once and reused by every sheet in the loop.
        Dim dtJin As DataTable = Set_JinryoDataTable(drgKey.Saup, drgKey.Chart, drgKey.Yuhyung, sDt, eDt, "")
        If dtJin Is Nothing Then Return False

        For Each Sheet As String In SheetNames
            sprInfo.Sheets(Sheet).RowCount = 0

            Dim drRows() As DataRow = Nothing

            ' Holds distinct dates, so the counts below are days, not rows: two rows on one day
            ' and one on another give a count of 2.
            Dim lstJiwon As New List(Of String)

            Select Case Sheet
                Case "인슐린주사"
                    ' DataTable SUBSTRING is 1-based, so SUBSTRING(ys_hmcode, 3, 2) is the third
                    ' and fourth characters. Sorting by jy_ymd DESC keeps rows of one day
                    ' adjacent, newest first.
                    drRows = dtJin.Select("jy_hcode = '04' AND (SUBSTRING(ys_hmcode, 3, 2) = '42' OR SUBSTRING(ys_hmcode, 3, 2) = '91') ", "jy_ymd DESC")
                Case "행동심리증상"
                    ' The flag sheets pass no sort order, so rows keep table order and equal dates
                    ' need not be adjacent.
                    drRows = dtJin.Select("ys_etc12 = '1' ")
                Case "치매약제"
                    drRows = dtJin.Select("ys_etc13 = '1' ")
                Case "정맥주사"
                    drRows = dtJin.Select("jy_hcode = '04' AND (jy_mcode = '20' OR jy_mcode = '30' OR jy_mcode = '31' OR jy_mcode = '32' OR jy_mcode = '40' OR jy_mcode = '51') ", "jy_ymd DESC")
                Case "전문재활치료"
                    drRows = dtJin.Select("jy_hcode = '06' AND (SUBSTRING(ys_hmcode, 3, 2) = '14' OR SUBSTRING(ycode, 1, 5) IN ( 'MM102', 'MM103') ) ", "jy_ymd DESC")

            End Select

            If drRows.Count > 0 Then
                For Each DR As DataRow In drRows
                    Dim sYmd As String = Trim(DR("jy_ymd") & "")
                    Dim sJisung As String = UCase(DR("jy_gschk") & "")
                    ' VB And binds tighter than Or. For 전문재활치료, a date counts when Setup123 is not
                    ' "Y", or when Setup123 is "Y", the date string is at or after Setup124 and
                    ' jy_gschk is "Y". Other sheets count every date.
                    If (Sheet <> "전문재활치료" Or (Sheet = "전문재활치료" And (UCase(WSREC.Setup123) = "Y" And WSREC.Setup124 <= sYmd And sJisung = "Y" Or UCase(WSREC.Setup123) <> "Y"))) Then
                        If Not lstJiwon Is Nothing Then
                            If Not lstJiwon.Contains(sYmd) Then lstJiwon.Add(sYmd)
                        End If
                    End If
                Next
                ' AutoCheck writes no grid rows, and 전문재활치료 has no case here.
                If AutoCheck Then
                    Select Case Sheet
                        Case "인슐린주사"
                            ' Exactly 7 days selects optJ1_2 and 1 to 6 selects optJ1_1. More than
                            ' 7 matches neither case, so the controls are left unchanged.
                            Select Case lstJiwon.Count
                                Case 7
                                    _controls.optJ1_2.Checked = True
                                    _controls.BtnJ1.BackColor = Color.DarkBlue
                                Case 1 To 6
                                    _controls.optJ1_1.Checked = True
                                    _controls.BtnJ1.BackColor = Color.DarkBlue
                            End Select
                        Case "행동심리증상"
                            ' These two sheets are ticked whenever any row matched, whatever the
                            ' count.
                            _controls.optJ2_1.Checked = True
                            _controls.BtnJ2.BackColor = Color.DarkBlue
                        Case "치매약제"
                            _controls.optJ3_1.Checked = True
                            _controls.BtnJ3.BackColor = Color.DarkBlue
                        Case "정맥주사"
                            ' Needs at least 3 distinct days, and the day count goes to iiK1a_1
                            ' only when that control exists.
                            If lstJiwon.Count >= 3 Then
                                _controls.ChecklistK1ItemA.Checked = True
                                _controls.btnK1_a.BackColor = Color.DarkBlue
                                If _controls.iiK1a_1 IsNot Nothing Then _controls.iiK1a_1.Value = lstJiwon.Count
                            End If
                    End Select
                Else
                    ' Grid mode writes one row per DataRow, not per day.
                    With sprInfo.Sheets(Sheet)
                        Dim oldYmd As String = ""
                        Dim r As Integer = -1
                        .RowCount = drRows.Count
                        For Each DR As DataRow In drRows
                            r += 1
                            Dim sYmd As String = Trim(DR("jy_ymd") & "")
                            ' The date is written only when it differs from the previous row, so a
                            ' run of equal dates shows it once.
                            If oldYmd <> sYmd Then
                                ' Val followed by the mask turns an eight-digit value such as
                                ' 12345678 into "1234-56-78".
                                .Cells(r, .Columns("일자").Index).Value = Format(Val(sYmd), "0000-00-00")
                            End If
                            oldYmd = sYmd

                            .Cells(r, .Columns("전산코드").Index).Value = Trim(DR("ycode") & "")
                            .Cells(r, .Columns("명칭").Index).Value = Trim(DR("jy_myung") & "")

                            If Sheet = "전문재활치료" Then
                                ' Compared case-sensitively here, unlike the UCase used for
                                ' counting above.
                                If Trim(DR("jy_gschk") & "") = "Y" Then
                                    .Cells(r, .Columns("지원실처리").Index).Value = True
                                End If
                            End If

                        Next

                        If Sheet = "인슐린주사" Or Sheet = "전문재활치료" Or Sheet = "정맥주사" Then
                            ' The distinct-day count for these three sheets is stored in the Tag
                            ' of cell (0,1).
                            .Cells(0, 1).Tag = lstJiwon.Count
                        End If

                    End With
                End If
            End If

        Next


        Return True
    End Function

    ''' <summary>
    ''' Fills the active sheet. It returns False when the table is Nothing, empty, or has no
    ''' matching rows.
    ''' </summary>
    Private Function JinryoList(ByVal ltcGubun As String, ByVal sDt As Date, ByVal eDt As Date) As Boolean
        sprInfo.ActiveSheet.RowCount = 0

        Dim dtJin As DataTable = Set_JinryoDataTable(ADKey.Saup, ADKey.Chart, ADKey.Yuhyung, sDt, eDt, "")
        If dtJin Is Nothing Then Return False

        If dtJin.Rows.Count = 0 Then Return False

        Dim sWhere As String = ""
        Dim drRows() As DataRow

        ' Case Else leaves sWhere empty, and DataTable.Select with an empty filter returns every
        ' row.
        Select Case ltcGubun
            Case "산소"
                sWhere = "ycode = '699900020' OR SUBSTRING(ycode, 1, 5) = 'M0040' "
            Case "유치도뇨관삽입"
                sWhere = "SUBSTRING(ycode, 1, 5) = 'M0060'"
            Case Else
        End Select
        drRows = dtJin.Select(sWhere, "jy_ymd DESC, ycode")

        If drRows.Count > 0 Then
            With sprInfo.ActiveSheet
                Dim r As Integer = -1
                Dim oldYmd As String = ""
                Dim jCnt As Integer = 0
                ' RowCount is preset to the match count. Rows with an empty ycode are skipped
                ' without advancing r, so the unused rows at the end are trimmed after the loop.
                .RowCount = drRows.Count
                For Each dr As DataRow In drRows
                    Dim sYmd As String = Trim(dr("jy_ymd") & "")
                    Dim jYcode As String = Trim(dr("ycode") & "")
                    If jYcode = "" Then Continue For
                    Dim jMyung As String = Trim(dr("jy_myung") & "")
                    r += 1
                    If oldYmd <> sYmd Then
                        ' jCnt counts date changes among kept rows. With the date-sorted rows this
                        ' equals the number of distinct days.
                        jCnt += 1
                        .Cells(r, .Columns("처방일자").Index).Value = Format(Val(sYmd), "0000-00-00")
                    End If
                    oldYmd = sYmd

                    ' The raw jy_ymd is kept in the Tag on every row, including rows whose
                    ' displayed date is blank.
                    .Cells(r, .Columns("처방일자").Index).Tag = sYmd
                    .Cells(r, .Columns("전산코드").Index).Value = jYcode
                    .Cells(r, .Columns("명칭").Index).Value = jMyung
                Next
                .Cells(0, 1).Tag = jCnt
                .RowCount = .GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1
            End With
        Else
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Writes one 식이정보 row per besiklist record in the range, then a green totals row.
    ''' </summary>
    Private Function BesikList(ByVal Symd As String, ByVal Eymd As String)
        With sprInfo.Sheets("식이정보")
            .RowCount = 0
            ' Keeps records with bl_yh '1', at least one meal checked and at least one meal gubun
            ' starting with '04'. The date bounds are inclusive string comparisons, and Nothing
            ' values are escaped as empty strings.
            Dim sSql As String = $"SELECT bl_ymd, 
                           bl_b_chk, bl_b_name, bl_b_calory, 
                           bl_l_chk, bl_l_name, bl_l_calory, 
                           bl_d_chk, bl_d_name, bl_d_calory, 
                           bl_k_chk, bl_k_name, bl_k_calory
                    FROM besiklist 
                    WHERE bl_chart = '{MySqlHelper.EscapeString(If(ADKey.Chart, ""))}'
                    AND bl_ymd >= '{MySqlHelper.EscapeString(If(Symd, ""))}'
                    AND bl_ymd <= '{MySqlHelper.EscapeString(If(Eymd, ""))}'
                    AND bl_yh = '1'
                    AND (bl_b_chk = '1' OR
                         bl_l_chk = '1' OR
                         bl_d_chk = '1' OR
                         bl_k_chk = '1'
                        )
                    AND (LEFT(bl_b_gubun, 2) = '04' OR 
                         LEFT(bl_l_gubun, 2) = '04' OR
                         LEFT(bl_d_gubun, 2) = '04' OR
                         LEFT(bl_k_gubun, 2) = '04'
                        )"

            Dim dr As MySqlConnector.MySqlDataReader = MyReader(myCon, sSql, WSREC.DBDir)
            If dr.HasRows Then
                ' Starts at -1 so the first increment gives row 0, matching RowCount grown by one
                ' per record.
                Dim bCnt As Integer = -1
                Dim lstBesik As New List(Of BesikData)

                While dr.Read
                    Dim bd As New BesikData
                    bd.[Date] = Trim(dr("bl_ymd") & "")

                    ' Each meal's name and calories are read only when its check value is "1". Val
                    ' of an empty field gives 0.
                    bd.BreakfastChecked = Trim(dr("bl_b_chk") & "")
                    If bd.BreakfastChecked = "1" Then
                        bd.b_Name = Trim(dr("bl_b_name") & "")
                        bd.b_Calory = Val(dr("bl_b_calory") & "")
                    End If
                    bd.LunchChecked = Trim(dr("bl_l_chk") & "")
                    If bd.LunchChecked = "1" Then
                        bd.l_Name = Trim(dr("bl_l_name") & "")
                        bd.l_Calory = Val(dr("bl_l_calory") & "")
                    End If
                    bd.DinnerChecked = Trim(dr("bl_d_chk") & "")
                    If bd.DinnerChecked = "1" Then
                        bd.d_Name = Trim(dr("bl_d_name") & "")
                        bd.d_Calory = Val(dr("bl_d_calory") & "")
                    End If
                    bd.OtherChecked = Trim(dr("bl_k_chk") & "")
                    If bd.OtherChecked = "1" Then
                        bd.k_Name = Trim(dr("bl_k_name") & "")
                        bd.k_Calory = Val(dr("bl_k_calory") & "")
                    End If

                    lstBesik.Add(bd)

                    bCnt += 1
                    .RowCount += 1
                    .Cells(bCnt, .Columns("일자").Index).Value = sFormat(bd.[Date], "0000-00-00")
                    .Cells(bCnt, .Columns("아침식이").Index).Value = bd.b_Name
                    .Cells(bCnt, .Columns("아침kcal").Index).Value = bd.b_Calory

                    .Cells(bCnt, .Columns("점심식이").Index).Value = bd.l_Name
                    .Cells(bCnt, .Columns("점심kcal").Index).Value = bd.l_Calory

                    .Cells(bCnt, .Columns("저녁식이").Index).Value = bd.d_Name
                    .Cells(bCnt, .Columns("저녁kcal").Index).Value = bd.d_Calory

                    .Cells(bCnt, .Columns("기타식이").Index).Value = bd.k_Name
                    .Cells(bCnt, .Columns("기타kcal").Index).Value = bd.k_Calory

                    ' Row total of the four meals, e.g. 500 + 600 + 0 + 0 = 1100.
                    .Cells(bCnt, .Columns("합계").Index).Value = bd.b_Calory + bd.l_Calory + bd.d_Calory + bd.k_Calory
                End While

                If .RowCount > 0 Then
                    bCnt += 1
                    .RowCount += 1
                    .Cells(bCnt, .Columns("일자").Index).Value = "합계"
                    ' Column totals are summed from lstBesik rather than the grid cells.
                    .Cells(bCnt, .Columns("아침kcal").Index).Value = lstBesik.Sum(Function(x) x.b_Calory)
                    .Cells(bCnt, .Columns("점심kcal").Index).Value = lstBesik.Sum(Function(x) x.l_Calory)
                    .Cells(bCnt, .Columns("저녁kcal").Index).Value = lstBesik.Sum(Function(x) x.d_Calory)
                    .Cells(bCnt, .Columns("기타kcal").Index).Value = lstBesik.Sum(Function(x) x.k_Calory)
                    ' The grand total equals the sum of the row totals: days of 1100 and 900 give
                    ' 2000.
                    .Cells(bCnt, .Columns("합계").Index).Value = lstBesik.Sum(Function(x) x.b_Calory + x.l_Calory + x.d_Calory + x.k_Calory)
                    ' Shades the whole totals row, from column 0 to the last column.
                    .Cells(bCnt, 0, bCnt, .ColumnCount - 1).BackColor = Color.FromArgb(192, 255, 192)
                End If
            End If
            dr.Close()
            dr.Dispose()
        End With

        Return True
    End Function

    ''' <summary>
    ''' Marks each intake record for fluid and tube feeding, and stores a 영양관리 summary on the sheet.
    ''' It returns False when the list is empty.
    ''' </summary>
    Private Function Nutrition(ByVal symd As String, ByVal eymd As String) As Boolean
        Dim lstNutrition As List(Of NsIoSheetModel) = NsIoSheetRepository.GetList영양섭취(ADKey.Chart, symd, eymd)
        Dim shYoungyang As SheetView = sprInfo.Sheets("영양실시")
        Dim hasFluid As Func(Of Double, Boolean) = Function(inFluid As Double) inFluid > 0
        ' An In_index of "O" or "N", in either case, never counts. Otherwise any positive
        ' In_dietcal or In_etccal counts.
        Dim hasTubeFeeding As Func(Of NsIoSheetModel, Boolean) = Function(io As NsIoSheetModel)
                                                                If UCase(io.In_index) = "O" OrElse UCase(io.In_index) = "N" Then
                                                                    Return False
                                                                Else
                                                                    Return io.In_dietcal > 0 Or io.In_etccal > 0
                                                                End If
                                                            End Function

        shYoungyang.RowCount = 0
        ' The sheet is sized before the empty check, so an empty list leaves zero rows and no
        ' summary Tag.
        shYoungyang.RowCount = lstNutrition.Count

        ' r starts at 0, the VB default for Integer.
        Dim r As Integer
        If lstNutrition.Count = 0 Then Return False

        Dim summary As New 영양관리
        ' A set, so several tube-feeding records on one day count once: three records over two
        ' days give LTubeDayCount 2.
        Dim tubeFeedDays As New HashSet(Of String)

        For Each item As NsIoSheetModel In lstNutrition
            Dim isExistFluid As Boolean = hasFluid(item.In_fluid)
            Dim isExistNgTube As Boolean = hasTubeFeeding(item)

            If isExistFluid Then
                ' Once any record has fluid, the flag stays True.
                summary.FluidExists = True
            End If

            If isExistNgTube Then
                tubeFeedDays.Add(item.Ymd)
                summary.LTubeExists = True
            End If

            ' One grid row per record, so a date can appear on several rows.
            CellX(shYoungyang, r, "일자").Value = item.Ymd
            CellX(shYoungyang, r, "정맥영양실시").Value = If(isExistFluid, "Y", "")
            CellX(shYoungyang, r, "경관영양실시").Value = If(isExistNgTube, "Y", "")
            r += 1
        Next

        summary.LTubeDayCount = tubeFeedDays.Count

        ' The summary travels with the sheet in the Tag of cell (0,0).
        shYoungyang.Cells(0, 0).Tag = summary

        Return True
    End Function

End Class
End Namespace
