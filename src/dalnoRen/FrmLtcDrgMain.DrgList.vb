Imports cspModCommon.modCommon
Imports dalnoRen.Structures
Imports cspModComSpread.modComSpread
Imports cspModCommon

Imports dalnoRen.modLtcDRG
Imports dalnoRen.modLtcDRGSeek

Namespace dalnoRen
Partial Public Class FrmLtcDrgMain

    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Marks a list row that already has a record in the cached month table. InFirst=True reloads
    ''' _dataTable for Ym first, so one query can serve every later row. On a match the end flag and
    ''' gubun are copied into drgR, plus ADL, ys code and name and the derived gubun names on the
    ''' evaluation tab. The row turns blue when Gubun is the default, and its first cell turns red
    ''' when the record is ended.
    ''' </summary>
    Private Sub ListColorSetting(Row As Integer, InFirst As Boolean, Ym As String, ByRef drgR As ADRGKey, Optional Gubun As String = "입원리스트")
        Dim Index As Integer = Me.tabDRG.SelectedTabIndex

        If InFirst = True Then
            _dataTable = Nothing
            ListExist_DataTable(_dataTable, Ym)
        End If

        ' Endd is reset before the lookup, so a row without a match, or a missing table, ends with
        ' 0.
        drgR.Endd = 0
        If _dataTable Is Nothing Then Exit Sub

        Dim rowFilter As String
        ' The filter uses the aliased column names that every form of the ListExist_DataTable
        ' query shares.
        rowFilter = " chart = '" & drgR.Chart & "' "
        rowFilter = rowFilter & " AND yuhyung = '" & drgR.Yuhyung & "' "
        rowFilter = rowFilter & " AND ibymd = '" & drgR.Ibymd & "' "
        rowFilter = rowFilter & " AND startymd = '" & drgR.Startymd & "' "
        ' Only on tab 0 is the filter narrowed by saup, a column the pnelist and seplist forms of
        ' the cached query do not select.
        If Me.tabDRG.SelectedTabIndex = 0 Then
            rowFilter = rowFilter & " AND saup = '" & drgR.Saup & "' "
        End If

        Dim matches() As System.Data.DataRow
        matches = _dataTable.Select(rowFilter)

        If matches.Length > 0 Then
            drgR.Endd = Val(matches(0).Item("end") & "")
            drgR.Gubun = Trim(matches(0).Item("gubun") & "")
            If Index = 0 Then
                drgR.ADL = Val(Trim(matches(0).Item("ldl_etc11") & ""))
                drgR.ysCode = Trim(matches(0).Item("ldl_etc4") & "")
                drgR.ysMyung = Trim(matches(0).Item("ldl_etc5") & "")

                Get_GubunName(drgR.ADL, drgR.Startymd, drgR.ysCode, drgR.ysMyung, drgR.gubunName, drgR.sGubunName)
            End If

            With Me.sprIbList.ActiveSheet
                If Gubun = "입원리스트" Then
                    ' Other Gubun values leave the colour unchanged but still copy the data and
                    ' mark ended rows red.
                    .Cells(Row, 0, Row, .ColumnCount - 1).ForeColor = System.Drawing.Color.Blue
                End If

                If drgR.Endd = "1" Then .Cells(Row, 0).ForeColor = System.Drawing.Color.Red
            End With

        End If
    End Sub

    ''' <summary>
    ''' Checks one row by querying ltcdrglist directly for drgR.Index. It accepts any start date
    ''' from spStartymd to Startymd and takes the latest first. Unlike ListColorSetting it colours
    ''' the row blue whatever Gubun is, and it leaves drgR untouched when nothing is found.
    ''' </summary>
    Private Sub ListColorSettingOne(Row As Integer, ByRef drgR As ADRGKey)
        Dim RS As System.Data.DataTable
        Dim SqlQuery As String = ""

        SqlQuery = " SELECT * FROM ltcdrglist
                WHERE ldl_saup = '" & drgR.Saup & "'
                AND ldl_chart = '" & drgR.Chart & "'  
                AND ldl_ibymd = '" & drgR.Ibymd & "'
                AND ldl_startymd >= '" & drgR.spStartymd & "' 
                AND ldl_startymd <= '" & drgR.Startymd & "'
                AND ldl_index = '" & drgR.Index & "'
                AND ldl_dc <> '1'
                ORDER BY ldl_startymd DESC "
        RS = My_SELECT(myCon, SqlQuery, WSREC.DBDir)

        If RS.Rows.Count < 1 Then
            RS.Dispose() : RS = Nothing
            Exit Sub
        End If

        ' ldl_etc6 is the column the list queries alias as end.
        drgR.Endd = Val(RS.Rows(0).Item("ldl_etc6") & "")
        drgR.Gubun = Trim(RS.Rows(0).Item("ldl_gubun") & "")

        With Me.sprIbList.ActiveSheet
            .Cells(Row, 0, Row, .ColumnCount - 1).ForeColor = System.Drawing.Color.Blue
            If drgR.Endd = "1" Then .Cells(Row, 0).ForeColor = System.Drawing.Color.Red
        End With

        RS.Dispose() : RS = Nothing
    End Sub

    ''' <summary>
    ''' Derives sex from the seventh character of Jumin: odd digits give M, even digits give F,
    ''' anything else an empty string. For an unhyphenated value this is the first digit after the
    ''' six-digit front part; a hyphenated value has the hyphen there and yields an empty string.
    ''' </summary>
    Function sexSeek(Jumin As String) As String
        Select Case Mid(Jumin, 7, 1)
            Case "1", "3", "5", "7", "9"
                sexSeek = "M"
            Case "0", "2", "4", "6", "8"
                sexSeek = "F"
            Case Else
                sexSeek = ""
        End Select
    End Function

    ''' <summary>
    ''' Loads every non-cancelled record of month Ym for the current tab into dT, comparing Ym with
    ''' the first six characters of the start date. From version 090 all tabs read ltcdrglist
    ''' filtered by ldl_index. Earlier versions read ltcdrglist, pnelist or seplist by tab, aliasing
    ''' columns to common names.
    ''' </summary>
    Private Sub ListExist_DataTable(ByRef dT As System.Data.DataTable, Ym As String)
        Dim RS As System.Data.DataTable
        Dim SqlQuery As String = ""
        Dim Index As Integer = Me.tabDRG.SelectedTabIndex

        If Me.MainVersion < "090" Then
            Select Case Index
                Case 0
                    GoTo L_0
                Case 1
                    GoTo L_1
                Case 2
                    GoTo L_2
            End Select
            ' An older version with a tab index above 2 jumps straight to L_3 without building a
            ' query.
            GoTo L_3
        End If

L_0:
        SqlQuery = " SELECT ldl_etc6 AS end    , ldl_chart AS chart      , ldl_yuhyung AS yuhyung, "
        SqlQuery = SqlQuery & "       ldl_ibymd AS ibymd, ldl_startymd AS startymd, ldl_saup AS saup, ldl_version version, ldl_gubun AS gubun, ldl_etc4, ldl_etc5, ldl_etc11 "
        SqlQuery = SqlQuery & " FROM ltcdrglist "
        SqlQuery = SqlQuery & " WHERE LEFT(ldl_startymd, 6) = '" & Ym & "' "
        SqlQuery = SqlQuery & " AND ldl_index = '" & Index & "' "
        SqlQuery = SqlQuery & " AND ldl_dc <> '1' "

        GoTo L_3

L_1:
        SqlQuery = " SELECT pne_etc1 AS end   , pne_chart AS chart, pne_yuhyung AS yuhyung, "
        SqlQuery = SqlQuery & "       pne_ibymd AS ibymd, pne_startymd AS startymd, '' version, '' gubun "
        SqlQuery = SqlQuery & " FROM pnelist "
        SqlQuery = SqlQuery & " WHERE LEFT(pne_startymd, 6) = '" & Ym & "' "
        SqlQuery = SqlQuery & " AND pne_dc <> '1' "

        GoTo L_3

' L_2 has no GoTo; it falls through into L_3.
L_2:
        SqlQuery = " SELECT sep_etc1 AS end   , sep_chart AS chart, sep_yuhyung AS yuhyung, "
        SqlQuery = SqlQuery & "       sep_ibymd AS ibymd, sep_startymd AS startymd, '' version, '' gubun "
        SqlQuery = SqlQuery & " FROM seplist "
        SqlQuery = SqlQuery & " WHERE LEFT(sep_startymd, 6) = '" & Ym & "' "
        SqlQuery = SqlQuery & " AND sep_dc <> '1' "

L_3:
        dT = My_SELECT(myCon, SqlQuery, WSREC.DBDir)

    End Sub

    ''' <summary>
    ''' Returns whether a non-cancelled record exists for the exact saup, chart, yuhyung, admission
    ''' and start dates, and reports its end flag through nEnd, or 0 when none. From version 090,
    ''' index 1 to 3 selects that checklist in ltcdrglist and anything else the evaluation (index
    ''' 0). Older versions map 0, 1 and 2 to ltcdrglist, pnelist and seplist; the latter two have no
    ''' saup filter.
    ''' </summary>
    Private Function ListExist(Saup As String, Chart As String, Yuhyung As String,
                               Ibymd As String, Startymd As String, Index As Integer, Optional ByRef nEnd As String = "") As Boolean

        Dim RS As System.Data.DataTable
        Dim SqlQuery As String = ""

        If Me.MainVersion >= "090" Then
            SqlQuery = " SELECT ldl_ymd AS ymd, ldl_etc6 AS end FROM ltcdrglist "
            SqlQuery = SqlQuery & " WHERE ldl_saup = '" & Saup & "' "
            SqlQuery = SqlQuery & " AND ldl_chart = '" & Chart & "' "
            SqlQuery = SqlQuery & " AND ldl_yuhyung = '" & Yuhyung & "' "
            SqlQuery = SqlQuery & " AND ldl_ibymd = '" & Ibymd & "' "
            SqlQuery = SqlQuery & " AND ldl_startymd = '" & Startymd & "' "
            Select Case Index
                Case 1, 2, 3
                    SqlQuery = SqlQuery & " AND ldl_index = '" & Index & "' "
                Case Else
                    SqlQuery = SqlQuery & " AND ldl_index = '0' "
            End Select
            SqlQuery = SqlQuery & " AND ldl_dc <> '1' "
        Else
            Select Case Index
                ' The older evaluation query does not filter on ldl_index.
                Case 0
                    SqlQuery = " SELECT ldl_ymd AS ymd, ldl_etc6 AS end FROM ltcdrglist "
                    SqlQuery = SqlQuery & " WHERE ldl_saup = '" & Saup & "' "
                    SqlQuery = SqlQuery & " AND ldl_chart = '" & Chart & "' "
                    SqlQuery = SqlQuery & " AND ldl_yuhyung = '" & Yuhyung & "' "
                    SqlQuery = SqlQuery & " AND ldl_ibymd = '" & Ibymd & "' "
                    SqlQuery = SqlQuery & " AND ldl_startymd = '" & Startymd & "' "
                    SqlQuery = SqlQuery & " AND ldl_dc <> '1' "

                Case 1
                    SqlQuery = " SELECT pne_ymd AS ymd, pne_etc1 AS end FROM pnelist "
                    SqlQuery = SqlQuery & " WHERE pne_chart = '" & Chart & "' "
                    SqlQuery = SqlQuery & " AND pne_yuhyung = '" & Yuhyung & "' "
                    SqlQuery = SqlQuery & " AND pne_ibymd = '" & Ibymd & "' "
                    SqlQuery = SqlQuery & " AND pne_startymd = '" & Startymd & "' "
                    SqlQuery = SqlQuery & " AND pne_dc <> '1' "

                Case 2
                    SqlQuery = " SELECT sep_ymd AS ymd, sep_etc1 AS end FROM seplist "
                    SqlQuery = SqlQuery & " WHERE sep_chart = '" & Chart & "' "
                    SqlQuery = SqlQuery & " AND sep_yuhyung = '" & Yuhyung & "' "
                    SqlQuery = SqlQuery & " AND sep_ibymd = '" & Ibymd & "' "
                    SqlQuery = SqlQuery & " AND sep_startymd = '" & Startymd & "' "
                    SqlQuery = SqlQuery & " AND sep_dc <> '1' "
            End Select
        End If

        RS = My_SELECT(myCon, SqlQuery, WSREC.DBDir)

        If RS.Rows.Count = 0 Then
            ListExist = False
            nEnd = 0
        Else
            ListExist = True
            nEnd = Trim(RS.Rows(0).Item("End") & "")
        End If

        RS = Nothing
        Exit Function
    End Function

    ''' <summary>
    ''' Fills sheet 1 of sprIbList with month Ym's records for tab tabInx, tagging column 0 of each
    ''' row with its ADRGKey so SelectedADRGKey can read it back. The chart of the current key, or
    ''' of the active row, is remembered and reselected after the reload. The query branches like
    ''' ListExist_DataTable and adds optional ward and jinchal filters.
    ''' </summary>
    Private Sub ADRGList(tabInx As Integer, Ym As String, StationSql As String)

        Dim nRow As Integer
        Dim RS As System.Data.DataTable
        Dim SqlQuery As String = ""
        Dim wardStationDic As System.Collections.Generic.Dictionary(Of String, String) = SetWardStation_Dictionary()
        Dim Chart As String = ""

        Dim sp As FarPoint.Win.Spread.SheetView = Me.sprIbList.Sheets(1)

        If Me.ADKey.Chart <> "" Then
            Chart = Me.ADKey.Chart
        Else
            If sp.ActiveRowIndex > -1 Then
                Chart = Trim(sp.Cells(sp.ActiveRowIndex, 0).Value)
            End If
        End If

        ' Resetting to 0 clears all old cells; 99999 is a temporary size, replaced by the real row
        ' count once the query returns.
        sp.RowCount = 0
        sp.RowCount = 99999
        sp = Nothing

        If Me.MainVersion < "090" Then
            Select Case tabInx
                Case 0
                    GoTo L_0
                Case 1
                    GoTo L_1
                Case 2
                    GoTo L_2
            End Select
            GoTo L_3
        End If

L_0:
        SqlQuery = " SELECT ldl_ymd    , ldl_chart   , ldl_yuhyung , ldl_suname, ldl_sex, "
        SqlQuery = SqlQuery & "       ldl_nai    , ldl_byungsil, ldl_startymd, ldl_ibymd , " & Decryptsql("ldl_jumin", "Jumin") & ", "
        SqlQuery = SqlQuery & "       ldl_enctype, ldl_etc6 AS end,  ldl_saup, ldl_yoyangkiho, ldl_etc2, ldl_version, ldl_jinchal, ldl_gubun gubun, ldl_etc4, ldl_etc5, ldl_etc11 "
        SqlQuery = SqlQuery & " FROM ltcdrglist "
        SqlQuery = SqlQuery & " WHERE LEFT(ldl_startymd, 6) = '" & Ym & "'"
        ' StationSql is inserted as it stands into IN (...), so it has to arrive as a ready
        ' comma-separated list, matched against the first three characters of byungsil.
        If Trim(StationSql) <> "" Then
            SqlQuery = SqlQuery & " AND LEFT(ldl_byungsil, 3) IN ( " & StationSql & " ) "
        End If
        ' Users whose Bu is 06 see only rows for their own jinchal unless the all-jinchal box is
        ' checked.
        If Me.chkAllJinchal.Checked = False Then
            If LusrR.Bu = "06" Then
                SqlQuery = SqlQuery & " AND ldl_jinchal = '" & LusrR.Jinchal & "' "
            End If
        End If
        SqlQuery = SqlQuery & " AND ldl_dc <> '1' "
        SqlQuery = SqlQuery & " AND ldl_index = '" & tabInx & "' "
        SqlQuery = SqlQuery & " ORDER BY ldl_chart ASC, ldl_startymd ASC "

        GoTo L_3

L_1:
        SqlQuery = " SELECT pne_ymd    , pne_chart   , pne_yuhyung , pne_suname, pne_sex, "
        SqlQuery = SqlQuery & "       pne_nai    , pne_byungsil, pne_startymd, pne_ibymd , " & Decryptsql("pne_jumin", "Jumin") & ", "
        SqlQuery = SqlQuery & "       pne_enctype, pne_etc1 AS end "
        SqlQuery = SqlQuery & " FROM pnelist "
        SqlQuery = SqlQuery & " WHERE LEFT(pne_startymd, 6) = '" & Ym & "'"
        If Trim(StationSql) <> "" Then
            SqlQuery = SqlQuery & " AND LEFT(pne_byungsil, 3) IN ( " & StationSql & " ) "
        End If
        SqlQuery = SqlQuery & " AND pne_dc <> '1' "
        SqlQuery = SqlQuery & " ORDER BY pne_chart ASC, pne_startymd ASC "

        GoTo L_3
L_2:
        SqlQuery = " SELECT sep_ymd    , sep_chart   , sep_yuhyung , sep_suname, sep_sex, "
        SqlQuery = SqlQuery & "       sep_nai    , sep_byungsil, sep_startymd, sep_ibymd , " & Decryptsql("sep_jumin", "Jumin") & ", "
        SqlQuery = SqlQuery & "       sep_enctype, sep_etc1 AS end "
        SqlQuery = SqlQuery & " FROM seplist "
        SqlQuery = SqlQuery & " WHERE LEFT(sep_startymd, 6) = '" & Ym & "'"
        If Trim(StationSql) <> "" Then
            SqlQuery = SqlQuery & " AND LEFT(sep_byungsil, 3) IN ( " & StationSql & " ) "
        End If

        SqlQuery = SqlQuery & " AND sep_dc <> '1' "
        SqlQuery = SqlQuery & " ORDER BY sep_chart ASC, sep_startymd ASC "

L_3:

        RS = My_SELECT(myCon, SqlQuery, WSREC.DBDir)

        If RS.Rows.Count = 0 Then
            Me.sprIbList.Sheets(1).RowCount = 0
            RS = Nothing
            Exit Sub
        End If

        sp = Me.sprIbList.Sheets(1)
        sp.RowCount = RS.Rows.Count

        For Each dtRow As System.Data.DataRow In RS.Rows

            Dim drgR As ADRGKey : drgR = Nothing

            ' Columns are read by position, so the select lists above have to keep their order: 0
            ' ymd, 1 chart, and so on up to 11 end.
            drgR.Ymd = Trim(dtRow.Item(0) & "")
            drgR.Chart = Trim(dtRow.Item(1) & "")
            drgR.Yuhyung = Trim(dtRow.Item(2) & "")
            drgR.Suname = Trim(dtRow.Item(3) & "")
            drgR.Sex = Trim(dtRow.Item(4) & "")
            drgR.Nai = Trim(dtRow.Item(5) & "")
            drgR.Byungsil = Trim(dtRow.Item(6) & "")
            drgR.Startymd = Trim(dtRow.Item(7) & "")
            drgR.Ibymd = Trim(dtRow.Item(8) & "")
            drgR.Jumin = DecryptValue(Trim(dtRow.Item(9) & ""), Trim(dtRow.Item(10) & ""))
            drgR.Endd = Val(dtRow.Item(11) & "")

            ' Positions 12 to 16 and the ldl_etc columns exist only in the ltcdrglist query, which
            ' is the one used on tab 0 or from version 090.
            If tabInx = 0 Or Me.MainVersion >= "090" Then
                drgR.Saup = Trim(dtRow.Item(12) & "")
                drgR.YoyangKiho = Trim(dtRow.Item(13) & "")
                drgR.Etc2 = Trim(dtRow.Item(14) & "")
                ' An empty etc2 falls back to the admission date for the first-admission column.
                If drgR.Etc2 = "" Then drgR.Etc2 = drgR.Ibymd

                drgR.ADL = Val(Trim(dtRow.Item("ldl_etc11") & ""))
                drgR.ysCode = Trim(dtRow.Item("ldl_etc4") & "")
                drgR.ysMyung = Trim(dtRow.Item("ldl_etc5") & "")

                Get_GubunName(drgR.ADL, drgR.Startymd, drgR.ysCode, drgR.ysMyung, drgR.gubunName, drgR.sGubunName)

            End If

            ' Rows without a saup, such as those from pnelist or seplist, get one from Get_Saup.
            If drgR.Saup = "" Then drgR.Saup = Get_Saup(drgR.Chart, drgR.Ymd)

            If Me.MainVersion >= "090" Then
                drgR.Version = Trim(dtRow.Item(15) & "")
                drgR.Jinchal = Trim(dtRow.Item(16) & "")
            End If

            If tabInx = 0 Then
                drgR.Gubun = Trim(dtRow.Item("gubun") & "")
            End If

            CellX(sp, nRow, 0).Tag = drgR

            CellX(sp, nRow, "차트번호").Value = drgR.Chart
            CellX(sp, nRow, "유형").Value = CodeMyungSeek("유형", drgR.Yuhyung, False, "", False)

            CellX(sp, nRow, "수진자").Value = drgR.Suname
            CellX(sp, nRow, "성").Value = drgR.Sex
            CellX(sp, nRow, "나이").Value = Val(drgR.Nai)
            CellX(sp, nRow, "병실").Value = WardStationSeek(drgR.Byungsil, wardStationDic)
            CellX(sp, nRow, "시작일자").Value = vbFormat(drgR.Startymd, "0000-00-00")
            CellX(sp, nRow, "입원일자").Value = vbFormat(drgR.Ibymd, "0000-00-00")
            CellX(sp, nRow, "주민번호").Value = vbFormat(drgR.Jumin, "000000-0000000")
            CellX(sp, nRow, "사업").Value = drgR.Saup
            CellX(sp, nRow, "요양기호").Value = drgR.YoyangKiho
            CellX(sp, nRow, "최초입원일").Value = vbFormat(Val(drgR.Etc2), "0000-00-00")
            CellX(sp, nRow, "작성일자").Value = vbFormat(Val(drgR.Ymd), "0000-00-00")
            CellX(sp, nRow, "진찰").Value = drgR.Jinchal
            CellX(sp, nRow, "평가구분").Value = drgR.평가구분
            CellX(sp, nRow, "ADL").Value = drgR.ADL
            CellX(sp, nRow, "수가분류").Value = drgR.gubunName

            If Trim(drgR.Endd) = "1" Then sp.Cells(nRow, 0).ForeColor = Color.Red
            ' Rows are ordered by chart, then start date, so when a chart has several rows the
            ' last, latest-starting one ends up active.
            If Chart = drgR.Chart Then
                sp.SetActiveCell(nRow, 0)
                Me.sprIbList.SetViewportTopRow(0, nRow)
            End If

            nRow += +1

        Next

        ' End dates are filled only after every row has its tag, since SetADRGListEndYmd reads the
        ' tags back.
        SetADRGListEndYmd(Ym)

        sp = Nothing
        RS = Nothing

    End Sub

    ''' <summary>
    ''' Fills the 종료일자 column for every row with one IchData query. The charts of all tagged keys
    ''' are joined into an IN list, limited to start dates in month ym and ch_jabo below 1. Each row
    ''' then picks the record matching its saup, chart, yuhyung, admission and start dates.
    ''' </summary>
    Private Sub SetADRGListEndYmd(ym As String)
        Dim sp As FarPoint.Win.Spread.SheetView = Me.sprIbList.Sheets(1)

        If sp.RowCount = 0 Then Exit Sub

        Dim items As New List(Of ADRGKey)

        For i As Integer = 0 To sp.RowCount - 1
            items.Add(sp.Cells(i, 0).Tag)
        Next

        Dim strChart As String() = items.Select(Function(x) x.Chart).ToArray
        ' Join with "','" inside the outer quotes turns charts A and B into ('A','B').
        Dim ichItems = IchData.GetList("ch_saup, ch_chart, ch_yuhyung, ch_ibymd, ch_startymd, ch_endymd", $"
            AND ch_chart IN ('{Join(strChart, "','")}') 
            AND ch_startymd LIKE '{ym}%'
            AND ch_jabo < '1' ")
        For i As Integer = 0 To sp.RowCount - 1

            Dim rowKey As ADRGKey = sp.Cells(i, 0).Tag
            Dim ich = ichItems.Find(Function(x) x.ch_saup = rowKey.Saup _
                             AndAlso x.ch_chart = rowKey.Chart _
                             AndAlso x.ch_yuhyung = rowKey.Yuhyung _
                             AndAlso x.ch_ibymd = rowKey.Ibymd _
                             AndAlso x.ch_startymd = rowKey.Startymd)

            sp.Cells(i, sp.Columns("종료일자").Index).Value = sFormat(ich.endymd, "0000-00-00")

        Next

    End Sub

    ''' <summary>
    ''' Looks up a key's end date in IchData by chart, start date and yuhyung only; saup and
    ''' admission date are not compared.
    ''' </summary>
    Private Function GetEndYmd(drgKey As ADRGKey) As String
        Dim model = IchData.GetModel("ch_endymd",
            $"
            AND ch_chart = '{drgKey.Chart}' 
            AND ch_startymd = '{drgKey.Startymd}' 
            AND ch_yuhyung = '{drgKey.Yuhyung}'
            AND ch_jabo < '1'")

        Return model.endymd

    End Function

    ''' <summary>
    ''' Both combo boxes share this handler. FormLoadChk keeps it idle during form loading;
    ''' afterwards the user controls are rebuilt for the current yuhyung and the list is reloaded.
    ''' </summary>
    Private Sub cmbYy_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbYy.SelectedIndexChanged, cmbMm.SelectedIndexChanged
        If FormLoadChk = True Then
            UserControlAdd(ADKey.Yuhyung)
            ListLoad()
        End If
    End Sub
End Class
End Namespace
