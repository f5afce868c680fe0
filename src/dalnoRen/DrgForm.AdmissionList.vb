' Fills the two admission sheets of sprIbList for a chosen month and ward, and maps form item
' codes to label text. ListLoad reads the year, month and ward combos and builds an optional
' station filter. It locks the year and month combos while the progress bar runs, then calls
' IbwonList for sheet 0 or DRGList for sheet 1. IbwonList reads admissions from the it and ich
' tables and asks drgExist whether each one already has a drgreport record; DRGList reads
' drgreport directly. Both clear their sheet, refill it, and reselect the row whose chart matches
' the previously active row.
Imports cspModCommon

Namespace dalnoRen
Partial Public Class DrgForm
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Returns "" when Gubun is none of the four keys or nIndex matches no case, so callers always
    ''' get a string and never an error. nIndex is an Object because the keys compare it
    ''' differently: as a letter, as a number, or as a two-character string.
    ''' </summary>
    Public Shared Function drNameSeek(ByVal Gubun As String, ByVal nIndex As Object) As String
        drNameSeek = ""

        Select Case Gubun
            Case "2_1_4_1"
                ' UCase makes the letter lookup case-insensitive, so "b" and "B" both return the
                ' second label.
                Select Case UCase(nIndex)
                    Case "A"
                        drNameSeek = "전신마취"
                    Case "B"
                        drNameSeek = "부위마취"
                    Case "C"
                        drNameSeek = "기타국소마취"
                End Select
            Case "2_1_4_2"
                Select Case nIndex
                    Case 1
                        drNameSeek = "중추신경계(경련,마비,의식장애 등)"
                    Case 2
                        drNameSeek = "순환계(부정맥,저혈압,심장정지 등)"
                    Case 3
                        drNameSeek = "호흡계(후두경련,호흡장애 등)"
                    Case 4
                        drNameSeek = "과민반응(Anaphylaxis)"
                    Case 5
                        drNameSeek = "국소합병증(혈종,손상등)"
                    Case 6
                        drNameSeek = "기타부작용"
                End Select
            Case "2_3_1"
                Select Case nIndex
                    Case 1
                        drNameSeek = "수정체수술"
                    Case 2
                        drNameSeek = "편도 및 아데노이드 절제술"
                    Case 3
                        drNameSeek = "충수절제술"
                    Case 4
                        drNameSeek = "서혜 및 대퇴부 탈장수술"
                    Case 5
                        drNameSeek = "항문 및 항문주위 수술"
                    Case 6
                        drNameSeek = "기타 자궁 및 자궁 부속기 수술"
                    Case 7
                        drNameSeek = "제왕절개분만"
                End Select
            Case "2_3_2"
                ' The code has two characters: the first selects one of seven groups ("1" to "7"),
                ' the second selects an item within that group. For example, "62" goes to group 6,
                ' item 2. A one-character value gives "" because Mid returns an empty second
                ' character, which matches no case.
                Select Case Mid(nIndex, 1, 1)
                    Case "1"
                        Select Case Mid(nIndex, 2, 1)
                            Case "1"
                                drNameSeek = "출혈(전방출혈, 유리체출혈 등)"
                            Case "2"
                                drNameSeek = "유리체 탈출(Vitreous prolapse)"
                            Case "3"
                                drNameSeek = "안압상승"
                            Case "4"
                                drNameSeek = "기타 합병증"
                        End Select
                    Case "2"
                        Select Case Mid(nIndex, 2, 1)
                            Case "1"
                                drNameSeek = "출혈(bleeding)"
                            Case "2"
                                drNameSeek = "기도폐쇄(airway obstruction)"
                            Case "3"
                                drNameSeek = "기타 합병증"
                        End Select
                    Case "3"
                        Select Case Mid(nIndex, 2, 1)
                            Case "1"
                                drNameSeek = "출혈(bleeding)"
                            Case "2"
                                drNameSeek = "분루(facal fistula)"
                            Case "3"
                                drNameSeek = "기타 합병증"
                        End Select
                    Case "4"
                        Select Case Mid(nIndex, 2, 1)
                            Case "1"
                                drNameSeek = "출혈(bleeding)"
                            Case "2"
                                drNameSeek = "기타 합병증"
                        End Select
                    Case "5"
                        Select Case Mid(nIndex, 2, 1)
                            Case "1"
                                drNameSeek = "출혈(bleeding)"
                            Case "2"
                                drNameSeek = "기타 합병증"
                        End Select
                    Case "6"
                        Select Case Mid(nIndex, 2, 1)
                            Case "1"
                                drNameSeek = "출혈(bleeding)"
                            Case "2"
                                drNameSeek = "요루(urinary fistula)"
                            Case "3"
                                drNameSeek = "기타 합병증"
                        End Select
                    Case "7"
                        Select Case Mid(nIndex, 2, 1)
                            Case "1"
                                drNameSeek = "출혈(bleeding)-이완성출혈제외"
                            Case "2"
                                drNameSeek = "신생아 합병증(수술중 출산 손상)"
                            Case "3"
                                drNameSeek = "기타 합병증"
                        End Select
                End Select
        End Select
    End Function

    ''' <summary>
    ''' Reloads whichever sheet is active, using the month and ward currently shown in the combos.
    ''' </summary>
    Private Sub ListLoad()
        Dim stationSql As String = ""
        ' Year and month are each padded to at least two digits and joined, so "2024" and "3" give
        ' "202403". This six-character value is compared against LEFT(..., 6) of the stored date
        ' strings.
        Dim Ym As String = vbFormat(cmbYy.Text, "00") & vbFormat(cmbMm.Text, "00")
        Dim WardKiho As String = Mid(cmbDong.Text, 1, 2)

        ' A ward prefix that Val reads as below 1, such as an empty, zero or non-numeric text,
        ' means all wards. stationSql stays empty, so neither list adds a station clause.
        If Val(WardKiho) < 1 Then
            WardKiho = "00"
        Else
            stationSql = stationSeek(WardKiho)
        End If

        cBar.Value = 0
        cBar.Visible = True
        ' The year and month combos are disabled during the load because their change handler
        ' calls ListLoad. They are re-enabled once the sheet is filled.
        cmbYy.Enabled = False
        cmbMm.Enabled = False

        ' Only sheet indexes 0 and 1 load anything. Any other index just shows and hides the
        ' progress bar.
        Select Case sprIbList.ActiveSheetIndex
            Case 0
                IbwonList(Ym, stationSql)
            Case 1
                DRGList(Ym, stationSql)
        End Select

        cBar.Visible = False
        cmbYy.Enabled = True
        cmbMm.Enabled = True
    End Sub

    Private Sub IbwonList(ByVal Ym As String, ByVal stationSql As String)
        Dim n As Integer
        Dim AgeYmd As String
        Dim sql As String

        Dim WardStat As Dictionary(Of String, String) = SetWardStation_Dictionary()
        Dim active_chart As String = ""

        ' The active row's chart is read before RowCount is reset to 0, so the same patient can be
        ' reselected after the reload.
        With sprIbList.Sheets(0)
            If .ActiveRowIndex > -1 Then
                active_chart = Trim(.Cells(.ActiveRowIndex, cSprIbType.Chart).Value)
            End If
            .RowCount = 0
        End With


        n = 0
        ' AgeYmd holds the full date from dtpYmd, and ages are worked out as of
        ' that date.
        AgeYmd = Format(dtpYmd.Value, "yyyyMMdd")

        sql = " SELECT ch_saup, it_chart, it_fymd, it_ibymd, ch_startymd, ch_endymd, ch_yuhyung, " &
              Decryptsql("it_jumin", "it_jumin") & ", it_suname, it_bscode, it_enctype "

        sql = sql & " FROM it, ich "
        ' Joining on both chart and admission date ties each it row to the ich rows of that
        ' admission. One admission can therefore produce several rows that differ by ch_startymd,
        ' which is why ch_startymd is the last sort key.
        sql = sql & " WHERE it_chart = ch_chart "
        sql = sql & " AND it_ibymd = ch_ibymd "
        ' Rows are chosen by the month of ch_endymd, together with the fixed code filters that
        ' follow.
        sql = sql & " AND LEFT(ch_endymd, 6) = '" & SqlText(Ym) & "'"
        sql = sql & " AND ch_yuhyung = '04' "
        sql = sql & " AND ch_jabo < '2' "
        sql = sql & " AND it_np = '4' "
        sql = sql & " AND ch_etc4 = '1' "
        sql = sql & " AND ch_kwamok < '80' "

        If Trim(stationSql) <> "" Then
            sql = sql & " AND LEFT(it_bscode, 3) IN ( " & stationSql & " ) "
        End If
        sql = sql & " ORDER BY it_chart ASC, it_ibymd ASC, ch_startymd ASC "

        Dim dt As DataTable = My_SELECT(myCon, sql, WSREC.DBDir)
        ' With no rows, the sheet has already been cleared to zero rows, so it simply stays empty.
        If (dt.Rows.Count = 0) Then
            dt = Nothing
            Exit Sub
        End If

        With sprIbList.Sheets(0)
            .RowCount = dt.Rows.Count
            For Each dt_row As DataRow In dt.Rows
                Dim Saup As String = Trim(dt_row.Item("ch_saup") & "")
                Dim Chart As String = Trim(dt_row.Item("it_chart") & "")
                Dim Yuhyung As String = Trim(dt_row.Item("ch_yuhyung") & "")
                Dim SuName As String = Trim(dt_row.Item("it_suname") & "")
                ' Each row's number is decoded with DecryptValue, using that row's own it_enctype.
                Dim Jumin As String = DecryptValue(Trim(dt_row.Item("it_jumin") & ""), Trim(dt_row.Item("it_enctype") & ""))
                Dim bscode As String = Trim(dt_row.Item("it_bscode") & "")
                Dim Fibymd As String = Trim(dt_row.Item("it_fymd") & "")
                Dim ibymd As String = Trim(dt_row.Item("it_ibymd") & "")
                Dim endymd As String = Trim(dt_row.Item("ch_endymd") & "")
                Dim startymd As String = Trim(dt_row.Item("ch_startymd") & "")

                ' Age is computed as of the dtpYmd date rather than today. The first three
                ' characters are kept and then converted with Val for the cell.
                Dim Nai As String = Mid(NaiGaesan(AgeYmd, Jumin), 1, 3)
                Dim Sex As String

                ' Sex comes from the seventh character of the number: an odd digit gives "M", and
                ' anything else, including a short or empty value, gives "F".
                Select Case Mid(Jumin, 7, 1)
                    Case "1", "3", "5", "7", "9"
                        Sex = "M"
                    Case Else
                        Sex = "F"
                End Select

                Dim YYoyangkiho As String
                If Trim(Yuhyung) = "08" Then
                    YYoyangkiho = WKSREC(Saup).SYoyangNo
                Else
                    YYoyangkiho = WKSREC(Saup).Yoyangno
                End If
                Dim drrAuto As Double
                ' drrAuto is filled by reference, and it is 0 when no report exists. Its value
                ' goes into the drrAuto column so the row can be tied back to its report record.
                Dim dExists As Boolean = drgExist(Saup, Chart, Yuhyung, ibymd, startymd, drrAuto)

                .Cells(n, cSprIbType.Chart).Value = Chart
                .Cells(n, cSprIbType.Yuhyung).Value = CodeMyungSeek("유형", Yuhyung, False, "", False)
                .Cells(n, cSprIbType.Yuhyung).Tag = Yuhyung
                .Cells(n, cSprIbType.Name).Value = SuName
                .Cells(n, cSprIbType.Sex).Value = Sex
                .Cells(n, cSprIbType.Nai).Value = Val(Nai)
                .Cells(n, cSprIbType.Station).Value = WardStationSeek(bscode, WardStat)
                .Cells(n, cSprIbType.Station).Tag = bscode
                .Cells(n, cSprIbType.Ibymd).Value = vbFormat(ibymd, "0000-00-00")
                .Cells(n, cSprIbType.Startymd).Value = vbFormat(startymd, "0000-00-00")
                .Cells(n, cSprIbType.EndYmd).Value = vbFormat(endymd, "0000-00-00")
                .Cells(n, cSprIbType.Jumin).Value = vbFormat(Jumin, "000000-0000000")
                .Cells(n, cSprIbType.Saup).Value = Trim(Saup)
                .Cells(n, cSprIbType.Yoyangkiho).Value = Trim(YYoyangkiho)
                .Cells(n, cSprIbType.fibyumd).Value = vbFormat(Fibymd, "0000-00-00")
                .Cells(n, cSprIbType.drrAuto).Value = drrAuto


                ' Rows that already have an active drgreport record are painted blue across every
                ' column.
                If dExists Then
                    .Cells(n, 0, n, .ColumnCount - 1).ForeColor = Color.Blue
                End If

                If active_chart = Chart Then
                    .SetActiveCell(n, 0)
                    sprIbList.SetViewportTopRow(0, n)
                End If

                n += 1
                ' Progress is a whole percentage of the rows done, so 3 of 12 rows gives 25.
                cBar.Value = Int((n / dt.Rows.Count) * 100)
            Next

            ' Shrinks the row count to the last row that holds data.
            .RowCount = .GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1
        End With

        dt = Nothing
    End Sub

    ''' <summary>
    ''' Lists saved drgreport records, unlike IbwonList, which lists admissions from it and ich.
    ''' This list filters on the month of drr_startymd instead of an end date and skips records
    ''' whose drr_dc is '1'.
    ''' </summary>
    Private Sub DRGList(ByVal Ym As String, ByVal stationSql As String)
        Dim n As Integer

        Dim WardStat As Dictionary(Of String, String) = SetWardStation_Dictionary()
        Dim active_chart As String = ""

        ' As in IbwonList, the active chart is remembered before clearing so it can be reselected.
        With sprIbList.Sheets(1)
            If .ActiveRowIndex > -1 Then
                active_chart = Trim(.Cells(.ActiveRowIndex, cSprDrList.Chart).Value)
            End If
            .RowCount = 0
        End With

        Dim sql As String = " SELECT drr_auto, drr_saup, drr_chart, drr_yuhyung, drr_suname, " &
                            " drr_sex, drr_nai, drr_byungsil, drr_ibymd, drr_startymd, " &
                            " drr_teymd, drr_yoyangkiho, drr_fibymd " &
                            " FROM drgreport "

        sql = sql & " WHERE LEFT(drr_startymd, 6) = '" & SqlText(Ym) & "'"
        sql = sql & " AND drr_yuhyung = '04' "

        If Trim(stationSql) <> "" Then
            sql = sql & " AND LEFT(drr_byungsil, 3) IN ( " & stationSql & " ) "
        End If
        sql = sql & " AND drr_dc <> '1' "
        sql = sql & " ORDER BY drr_chart ASC, drr_ibymd ASC, drr_startymd ASC "

        Dim dt As DataTable = My_SELECT(myCon, sql, WSREC.DBDir)
        If (dt.Rows.Count = 0) Then
            dt = Nothing
            Exit Sub
        End If

        With sprIbList.Sheets(1)
            .RowCount = dt.Rows.Count
            For Each dt_row As DataRow In dt.Rows
                .Cells(n, cSprDrList.Chart).Value = Trim(dt_row.Item("drr_chart") & "")
                .Cells(n, cSprDrList.Yuhyung).Value = CodeMyungSeek("유형", Trim(dt_row.Item("drr_yuhyung") & ""), False, "", False)
                .Cells(n, cSprDrList.Yuhyung).Tag = Trim(dt_row.Item("drr_yuhyung") & "")
                .Cells(n, cSprDrList.Name).Value = Trim(dt_row.Item("drr_suname") & "")
                .Cells(n, cSprDrList.Sex).Value = Trim(dt_row.Item("drr_sex") & "")
                .Cells(n, cSprDrList.Nai).Value = Val(dt_row.Item("drr_nai"))
                .Cells(n, cSprDrList.Station).Value = WardStationSeek(Trim(dt_row.Item("drr_byungsil") & ""), WardStat)
                .Cells(n, cSprDrList.Station).Tag = Trim(dt_row.Item("drr_byungsil") & "")
                .Cells(n, cSprDrList.Ibymd).Value = vbFormat(Trim(dt_row.Item("drr_ibymd") & ""), "0000-00-00")
                .Cells(n, cSprDrList.Startymd).Value = vbFormat(Trim(dt_row.Item("drr_startymd") & ""), "0000-00-00")
                .Cells(n, cSprDrList.EndYmd).Value = vbFormat(Trim(dt_row.Item("drr_teymd") & ""), "0000-00-00")
                ' The number is not stored in drgreport, so it is looked up by chart with
                ' wjJuminSeek, adding one lookup per row.
                .Cells(n, cSprDrList.Jumin).Value = vbFormat(wjJuminSeek(Trim(dt_row.Item("drr_chart") & ""), ""), "000000-0000000")
                .Cells(n, cSprDrList.Saup).Value = Trim(dt_row.Item("drr_saup") & "")
                .Cells(n, cSprDrList.Yoyangkiho).Value = Trim(dt_row.Item("drr_yoyangkiho") & "")
                .Cells(n, cSprDrList.fibyumd).Value = vbFormat(Trim(dt_row.Item("drr_fibymd") & ""), "0000-00-00")
                .Cells(n, cSprDrList.drrAuto).Value = dt_row.Item("drr_auto")

                ' When several rows share the remembered chart, each match moves the active cell,
                ' so the last one ends up selected. The same holds in IbwonList.
                If active_chart = Trim(dt_row.Item("drr_chart") & "") Then
                    .SetActiveCell(n, 0)
                    sprIbList.SetViewportTopRow(0, n)
                End If

                n += 1
                cBar.Value = Int((n / dt.Rows.Count) * 100)
            Next

        End With

        dt = Nothing
    End Sub

    ''' <summary>
    ''' Looks for an active report matching all five keys: business, chart, type, admission date and
    ''' start date. Records with drr_dc = '1' are ignored. If several rows match, the first returned
    ''' row's drr_auto is used; the query has no ORDER BY, so which row comes first is not fixed.
    ''' </summary>
    Private Function drgExist(ByVal Saup As String, ByVal Chart As String, ByVal Yuhyung As String, ByVal Ibymd As String, ByVal Startymd As String, Optional ByRef drrAuto As Double = 0) As Boolean

        Dim SQL As String = " SELECT drr_auto FROM drgreport "

        SQL = SQL & " WHERE drr_saup = '" & SqlText(Saup) & "' "
        SQL = SQL & " AND drr_chart = '" & SqlText(Chart) & "' "
        SQL = SQL & " AND drr_yuhyung = '" & SqlText(Yuhyung) & "' "
        SQL = SQL & " AND drr_ibymd = '" & SqlText(Ibymd) & "' "
        SQL = SQL & " AND drr_startymd = '" & SqlText(Startymd) & "' "
        SQL = SQL & " AND drr_dc <> '1' "


        Dim dt As DataTable = My_SELECT(myCon, SQL, WSREC.DBDir)
        If (dt.Rows.Count = 0) Then
            drgExist = False
            drrAuto = 0
        Else
            drgExist = True
            drrAuto = dt.Rows(0).Item("drr_auto")
        End If
        dt = Nothing
    End Function

    ''' <summary>
    ''' Nothing becomes "" before MySqlHelper.EscapeString escapes quote and backslash characters.
    ''' This lets the value sit inside the single-quoted literals the queries build.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        Return MySqlConnector.MySqlHelper.EscapeString(If(value, ""))
    End Function

    ''' <summary>
    ''' Does nothing until FormLoadChk is True. After that, any year or month change reloads the
    ''' active sheet.
    ''' </summary>
    Private Sub cmbYyMm_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbMm.SelectedIndexChanged, cmbYy.SelectedIndexChanged
        If FormLoadChk = False Then Exit Sub
        ListLoad()
    End Sub

    ''' <summary>
    ''' DongComboSet refills the ward combo each time it gets focus.
    ''' </summary>
    Private Sub cmbDong_Enter(sender As Object, e As EventArgs) Handles cmbDong.Enter
        DongComboSet(cmbDong)
    End Sub

    ''' <summary>
    ''' A ward change reloads the active sheet through the same FormLoadChk guard as the year and
    ''' month handler.
    ''' </summary>
    Private Sub cmbDong_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDong.SelectedIndexChanged
        If FormLoadChk = False Then Exit Sub
        ListLoad()
    End Sub

End Class
End Namespace
