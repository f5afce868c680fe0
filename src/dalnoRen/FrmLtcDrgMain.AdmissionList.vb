' Lists long-term-care inpatients for a chosen year, month and ward, and loads the chosen patient
' into the tabbed checklist editors. Load sets control visibility from setup flags and writes a
' login log, and Shown then calls ListLoad. ListLoad fills one of two list sheets and calls
' ADKEY_ReLoad, which reselects the patient held in the form-level ADKey by replaying a
' double-click. IbwonChart fills ADKey from one admission row, passes it to the checklist controls
' and loads their data. FormLoadChk makes the tab-change handler ignore tab changes that the code
' itself makes while it sets up controls.
Imports cspModCommon
Imports cspModComSpread
Imports MySql.Data.MySqlClient

Namespace dalnoRen
Partial Public Class FrmLtcDrgMain
    Inherits DevComponents.DotNetBar.OfficeForm
    Implements IDRGForm

    ''' <summary>
    ''' CompareFormClose runs first. The logout entry is written only when Load stored a positive
    ''' log id in plogAuto.
    ''' </summary>
    Private Sub FrmLtcDrgMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        Call CompareFormClose()
        If LusrR.plogAuto > 0 Then LoginLogInsert_Out(LusrR.plogAuto)
        MyBase.Dispose()

    End Sub
    Private Sub FrmLtcDrgMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The value read from the ini file is used only in the chkNonAuto test below.
        modLtcDRG.DrgCodeValue = IniFile_Read(LDRGAppPath & "\suclient.ini", "0002", "129")
        Me.Text = "장기요양환자 점검표 등록【" & LusrR.ID & "-" & LusrR.Name & "】"

        Call UserControlAdd("")

        ' UCase makes the flag tests case-insensitive. The menu button and its items appear when
        ' either flag is "Y".
        If UCase(WSREC.Setup153) = "Y" Or UCase(WSREC.Setup244) = "Y" Then
            btnForm.Visible = True
            Call FormMenuAdd()
        Else
            btnForm.Visible = False
        End If
        '☆ 유효성 변경(2016.08.18)
        If UCase(WSREC.Setup247) <> "S" Then
            ' chkNonAuto becomes visible only when both Setup247 and the ini value are "C".
            If UCase(WSREC.Setup247) = "C" And UCase(modLtcDRG.DrgCodeValue) = "C" Then
                chkNonAuto.Visible = True
            End If
        End If

        If UCase(WSREC.Setup30) = "Y" Then
            btnEMRCERT.Visible = True
        End If

        ' chkEnd is enabled for Part "9" users, except those in Bu "11".
        If Trim(LusrR.Part) = "9" And Trim(LusrR.Bu) <> "11" Then
            chkEnd.Enabled = True
        End If

        ' A Bu "11" user with a Jinchal other than "00" gets the ward combo preset to their own
        ' code and name. ListLoad filters on the first two characters of this text, so these users
        ' see their own ward, and only Part "9" users can change it.
        If Trim(LusrR.Bu) = "11" And Trim(LusrR.Jinchal) <> "00" Then
            With cmbDong
                .Text = LusrR.Jinchal & " " & bsBaseNameSeek("1", LusrR.Jinchal)
                .Enabled = (LusrR.Part = "9")
            End With
        End If
        ' The returned log id is kept so that FormClosed can write the matching logout.
        LusrR.plogAuto = LoginLogInsert(LusrR, "장기요양점검표")

        ' Set only after all setup, so tab changes raised during Load do not clear or reload
        ' anything.
        FormLoadChk = True
    End Sub

    ''' <summary>
    ''' The list is loaded after the form has been painted, not during Load.
    ''' </summary>
    Private Sub FrmLtcDrgMain_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.Refresh()
        Call ListLoad()

    End Sub

    ''' <summary>
    ''' Looks up the single admission that matches all four keys, using the same jabo/etc2/etc4
    ''' filters as the list. If no row matches, the method returns at once and leaves ADKey and the
    ''' editors unchanged. Index picks the tab to show.
    ''' </summary>
    Public Sub IbwonChart(Chart As String, Yuhyung As String, Ibymd As String, Startymd As String, Index As Integer)
        Dim mySql As String = ""
        Dim myDt As DataTable

        mySql = " SELECT ch_saup, it_chart, it_ibymd, ch_startymd, ch_yuhyung, " & Decryptsql("it_jumin", "it_jumin") & ", it_suname, it_bscode, it_enctype, it_fymd FROM it, ich "
        mySql = mySql & " WHERE it_chart = ch_chart "
        mySql = mySql & " AND it_ibymd = ch_ibymd "
        mySql = mySql & " AND it_chart = '" & MySqlHelper.EscapeString(Chart & "") & "' "
        mySql = mySql & " AND ch_yuhyung = '" & MySqlHelper.EscapeString(Yuhyung & "") & "' "
        mySql = mySql & " AND it_ibymd ='" & MySqlHelper.EscapeString(Ibymd & "") & "' "
        mySql = mySql & " AND ch_startymd = '" & MySqlHelper.EscapeString(Startymd & "") & "' "
        mySql = mySql & " AND ch_jabo < '2' "
        mySql = mySql & " AND it_etc2 = '1' "
        mySql = mySql & " AND ch_etc4 <> '0' "

        myDt = My_SELECT(myCon, mySql, WSREC.DBDir)
        If myDt.Rows.Count = 0 Then
            myDt = Nothing
            Exit Sub
        Else
            Dim Row As DataRow = myDt.Rows(0)
            With ADKey
                .Saup = Trim(Row.Item("ch_saup") & "")
                If Trim(Yuhyung) = "08" Then
                    ' For type "08" a "0" is appended to SYoyangNo here. IbwonList stores
                    ' SYoyangNo without it.
                    .YoyangKiho = WKSREC(.Saup).SYoyangNo & "0"
                Else
                    .YoyangKiho = WKSREC(.Saup).Yoyangno
                End If

                .Chart = Trim(Chart)
                .Yuhyung = Trim(Yuhyung)
                .Ibymd = Trim(Ibymd)
                .Startymd = Trim(Startymd)
                .Fibymd = Trim(Row.Item("it_fymd") & "")
                .Suname = Trim(Row.Item("it_suname") & "")
                .Jumin = DecryptValue(Trim(Row.Item("it_jumin") & ""), Trim(Row.Item("it_enctype") & ""))
                ' Age is computed as of the period start date and cut to its first three
                ' characters.
                .Nai = Strings.Left(NaiGaesan(.Startymd, .Jumin), 3)
                .Sex = sexSeek(.Jumin)

                Dim Jinchal As String = modLtcDRG.ibwonJinchalSeek(.Chart, .Ibymd, .Startymd)

                .Byungsil = Trim(Mid(Jinchal, 3))
                ' Only start dates from the cutoff onward get a previous-check date. Eight-digit
                ' yyyyMMdd strings compare in date order.
                If Trim(.Startymd) >= "20240701" Then .prevMonthStart = prevCheckDateSeek(.Saup, .Chart, .Yuhyung, .Ibymd, .Startymd, .Fibymd)
            End With
        End If
        myDt = Nothing
        ' FormLoadChk stays false while the period combos and the tab index are set. Otherwise
        ' tabDRG_SelectedTabChanged would clear the form and reload the list mid-setup.
        FormLoadChk = False
        cmbYy.Text = Strings.Left(ADKey.Startymd, 4)
        cmbMm.Text = Mid(ADKey.Startymd, 5, 2)
        dtpYmd.Value = Now

        tabDRG.SelectedTabIndex = Index
        FormLoadChk = True
        Call UserControlAdd("")
        ' Forms made at Load, before the patient was known, are reused: they take its key here.
        환자평가표ADKeySet(ADKey) : user폐렴점검표.ADKey = ADKey : user패혈증점검표.ADKey = ADKey : user체내출혈점검표.ADKey = ADKey
        ' Loads the editors for the ADKey values that were just set.
        Call DataLoad("", "", "", False)

    End Sub

    ''' <summary>
    ''' Pads the combo values into yyyyMM, so a month entered as "7" becomes "07".
    ''' </summary>
    Public Sub ListLoad()
        Dim ym As String, index As Integer, preGabSql As String = "", jinchal As String

        ym = Format(Val(cmbYy.Text), "0000") & Format(Val(cmbMm.Text), "00")
        index = tabDRG.SelectedTabIndex
        jinchal = Strings.Left(cmbDong.Text, 2)
        ' A ward text whose first two characters are not a number of 1 or more means all wards. In
        ' that case preGabSql stays empty and IbwonList adds no station filter.
        If Val(jinchal) < 1 Then
            jinchal = "00"
        Else
            preGabSql = modLtcDRG.stationSeek(jinchal)
        End If

        ' The period combos are locked during the query so the period cannot change while the list
        ' is being built.
        cmbYy.Enabled = False
        cmbMm.Enabled = False

        ' Sheet 0 is the admission list. Any other active sheet is filled by ADRGList.
        If sprIbList.ActiveSheetIndex = 0 Then
            Call IbwonList(ym, index, preGabSql)
        Else
            Call ADRGList(index, ym, preGabSql)
        End If

        Call ADKEY_ReLoad()

        cmbYy.Enabled = True
        cmbMm.Enabled = True

    End Sub

    ''' <summary>
    ''' Does nothing when no patient is current. Otherwise it finds the first row whose chart number
    ''' equals ADKey.Chart and replays a left double-click on it, which reloads that patient. Only
    ''' the chart number is compared, so the first admission row for that chart wins. If no row
    ''' matches, the form is cleared.
    ''' </summary>
    Private Sub ADKEY_ReLoad()
        With sprIbList.ActiveSheet
            If ADKey.Chart <> "" Then
                For i As Integer = 0 To .RowCount - 1
                    Dim Chart As String = Trim(.Cells(i, .Columns("차트번호").Index).Value)
                    If ADKey.Chart = Chart Then
                        Call sprIbList_CellDoubleClick(sprIbList, New FarPoint.Win.Spread.CellClickEventArgs(sprIbList.GetRootWorkbook, i, .Columns("차트번호").Index, 0, 0, MouseButtons.Left, False, False))
                        Exit Sub
                    End If
                Next
                Call Clear(True)
            End If
        End With
    End Sub

    Private Sub ControlEnabled(Bool As Boolean)
        cmbYy.Enabled = Bool
        cmbMm.Enabled = Bool
    End Sub
    ''' <summary>
    ''' Changes column visibility only while the checklist-standard flag is on. Only the three
    ''' checklist tabs show the special start date.
    ''' </summary>
    Private Sub spreadSetting()
        If BaseListR.점검표작성기준.사용 Then
            With sprIbList.ActiveSheet
                Select Case tabDRG.SelectedTab.Text
                    Case "환자평가표"
                        .Columns("특정시작일자").Visible = False
                    Case "폐렴점검표", "패혈증점검표", "체내출혈점검표"
                        .Columns("특정시작일자").Visible = True
                End Select
            End With
        End If
    End Sub
    ''' <summary>
    ''' Ignored while FormLoadChk is false. Pending edits go through CompareFormClose before
    ''' anything changes. Then sheet 1 takes the tab's name, and the list, editor data and history
    ''' are reloaded for the current ADKey.
    ''' </summary>
    Private Sub tabDRG_SelectedTabChanged(sender As Object, e As DevComponents.DotNetBar.TabStripTabChangedEventArgs) Handles tabDRG.SelectedTabChanged

        If FormLoadChk = False Then Exit Sub

        Call CompareFormClose()
        sprIbList.Sheets(1).SheetName = tabDRG.SelectedTab.Text

        Call spreadSetting()

        With sprHistory.Sheets(0)
            Select Case tabDRG.SelectedTab.Text
                Case "환자평가표"
                    .ColumnHeader.Cells(0, 0).Value = "작성일자"
                    .Columns("유형").Visible = True
                    .Columns("ADL").Visible = True
                    .Columns("수가코드").Visible = True
                    .Columns("수가명칭").Visible = True
                    lblHistory.Text = "환자평가표 과거력"
                    ' Only this tab enables Save and Delete. The checklist tabs leave the two
                    ' buttons as they were.
                    btnSave.Enabled = True
                    btnDelete.Enabled = True

                Case "폐렴점검표", "패혈증점검표", "체내출혈점검표"
                    .ColumnHeader.Cells(0, 0).Value = "진단일자"
                    .Columns("유형").Visible = False
                    .Columns("ADL").Visible = False
                    .Columns("수가코드").Visible = False
                    .Columns("수가명칭").Visible = False
                    lblHistory.Text = tabDRG.SelectedTab.Text & " 과거력"
            End Select
            Call Clear(False)
            Call ListLoad()
            Call DataLoad("", "", "", False)
            Call HistoryLoadQuery(ADKey)
        End With

    End Sub

    ''' <summary>
    ''' For a month before the current one, returns that month's last day, so a February in a leap
    ''' year gives ym &amp; "29". For the current month, a future month, or an ym that does not form
    ''' a valid date, it returns today as yyyyMMdd.
    ''' </summary>
    Friend Shared Function GetIbwonListYmd(ymd As String) As String
        Dim retDate As String
        Dim nowDate As String = Format(Now, "yyyyMMdd")
        Dim ym As String = Strings.Left(ymd, 6)

        ' Six-digit yyyyMM strings compare in calendar order.
        If ym < Format(Now, "yyyyMM") And IsDate(Format(Val(ym), "0000-00-") & "01") Then
            Dim Year As Integer = Val(Strings.Left(ym, 4))
            Dim Month As Integer = Val(Mid(ym, 5, 2))
            Dim Lastday As Integer = DateTime.DaysInMonth(Year, Month)
            retDate = ym & Lastday
        Else
            retDate = nowDate
        End If


        Return retDate
    End Function

    ''' <summary>
    ''' Rebuilds sheet 0 and keeps the current or active chart number so that its row can be
    ''' reselected.
    ''' </summary>
    Private Sub IbwonList(Ym As String, tabInx As Integer, StationSql As String)
        Dim myDt As DataTable, ListYmd As String, Sql As String
        Dim wardStationDic As Dictionary(Of String, String) = SetWardStation_Dictionary()
        Dim ChangeCheck As Boolean   '병동 변경시 체크
        Dim selChartNo As String = ""
        Dim RowChk As String = ""
        Dim chkMaum As String = ""

        Dim ListIdx As Integer

        With sprIbList.Sheets(0)
            If ADKey.Chart <> "" Then
                selChartNo = ADKey.Chart
            Else
                If .ActiveRowIndex > -1 Then
                    selChartNo = Trim(.Cells(.ActiveRowIndex, 0).Value)
                End If
            End If
            ' Setting RowCount to zero first drops every old row and tag.
            .RowCount = 0
            .RowCount = 99999
        End With

        ' This one date drives both the ward lookup and the age calculation.
        ListYmd = GetIbwonListYmd(Ym)

        ' The subquery takes the latest bsh row on or before ListYmd. It pads bscode to nine
        ' characters, so characters 1–9 hold the room and 10–11 the jinchal, which the code slices
        ' apart below.
        Sql = " SELECT ch_saup, it_chart, it_fymd, it_ibymd, ch_startymd, ch_endymd, ch_yuhyung, " & Decryptsql("it_jumin", "it_jumin") & ", it_suname, it_bscode, it_enctype "

        '2023-04-13 진료과 변경까지 가져오도록
        Sql += " ,(SELECT CONCAT(RPAD(bsh_bscode, 9, ' '), bsh_jinchal) FROM bsh WHERE bsh_chart = it_chart AND bsh_ibymd = it_ibymd AND bsh_ymd <= '" & MySqlHelper.EscapeString(ListYmd & "") & "' ORDER BY bsh_ymd DESC LIMIT 1) BscodeJinchal "

        Sql += " FROM it, ich "
        Sql += " WHERE it_chart = ch_chart "
        Sql += " AND it_ibymd = ch_ibymd "
        Sql += " AND LEFT(ch_startymd, 6) = '" & MySqlHelper.EscapeString(Ym & "") & "'"
        Sql += " AND ch_jabo < '2' "
        Sql += " AND it_etc2 = '1' "

        ' Tab 0 takes etc4 '1'. The other tabs take etc4 '3' plus their own etc9 rule, and any
        ' index above 3 gets no etc9 rule.
        Select Case tabInx
            Case 0  '공단제출용
                Sql += " AND ch_etc4 = '1' "
            Case Else
                Sql += " AND ch_etc4 = '3' "
                Select Case tabInx
                    Case 1  '비제출용
                        Sql += " AND ch_etc9 <= '1' "
                    Case 2  '탈락자
                        Sql += " AND (ch_etc9 < '1' OR ch_etc9 = '2') "
                    Case 3  '보류자
                        Sql += " AND (ch_etc9 < '1' OR ch_etc9 = '6') "
                End Select
        End Select

        Sql += " AND ch_kwamok < '80' "
        Sql += " AND ch_etc13 <> '1' "

        Dim AddHaving As Boolean = False
        ' The filter uses HAVING because it tests the BscodeJinchal alias of a select-list
        ' subquery.
        If Trim(StationSql) <> "" Then
            AddHaving = True
            Sql = Sql & vbLf & " HAVING LEFT(BscodeJinchal, 3) IN ( " & StationSql & " ) "
        End If
        '전체환자보기 체크 해제시 차수별 제약사항
        If chkAllJinchal.Checked = False Then
            '1차만 제약사항 소속진찰파트 남은 환자만
            If tabInx = 0 Then
                ' Unless all patients are shown, Bu "06" users on tab 0 see only rows whose
                ' jinchal equals theirs. AddHaving decides whether this starts the HAVING clause
                ' or extends it with AND.
                If LusrR.Bu = "06" Then
                    Sql = Sql & vbLf & IIf(AddHaving, " AND ", " HAVING ") & "SUBSTRING(BscodeJinchal, 10, 2) = '" & MySqlHelper.EscapeString(LusrR.Jinchal & "") & "' "
                End If
            End If
        End If

        ' Bu "11" users get rows sorted by room first, and everyone else by chart number.
        If LusrR.Bu = "11" Then
            Sql = Sql & " ORDER BY SUBSTRING(bscodejinchal, 1, 9), it_chart, ch_startymd "
        Else
            Sql = Sql & " ORDER BY it_chart ASC, ch_startymd ASC "
        End If

        myDt = My_SELECT(myCon, Sql, WSREC.DBDir)

        If myDt.Rows.Count = 0 Then
            sprIbList.Sheets(0).RowCount = 0
            myDt = Nothing
            Exit Sub
        End If

        ' Only the first row passed to ListColorSetting is flagged as a ward change.
        ChangeCheck = True '초기에는 병동변경 아님

        Dim ListSheet As FarPoint.Win.Spread.SheetView = sprIbList.Sheets(0)
        With ListSheet
            .RowCount = myDt.Rows.Count
            For Each R As DataRow In myDt.Rows
                ' Each row carries its own key in the tag of column 0, and ListColorSet reads it
                ' back from there.
                Dim rowKey As Structures.ADRGKey = New Structures.ADRGKey

                With rowKey
                    .Index = CStr(tabInx)
                    .Chart = Trim(R.Item("it_chart") & "")
                    .Saup = Trim(R.Item("ch_saup") & "")
                    .Yuhyung = Trim(R.Item("ch_yuhyung") & "")
                    .Suname = Trim(R.Item("it_suname") & "")
                    .Jumin = DecryptValue(Trim(R.Item("it_jumin") & ""), Trim(R.Item("it_enctype") & ""))
                    .Nai = Strings.Left(NaiGaesan(ListYmd, .Jumin), 3)
                    .Sex = sexSeek(.Jumin)

                    Dim BscodeJinchal As String = R.Item("BscodeJinchal") & ""

                    '2023-04-13 진료과 변경까지 가져오도록
                    .Byungsil = Trim(Strings.Left(BscodeJinchal, 9))
                    .Jinchal = Mid(BscodeJinchal, 10, 2)
                    .Startymd = Trim(R.Item("ch_startymd") & "")
                    .Endymd = Trim(R.Item("ch_endymd") & "")
                    .Ibymd = Trim(R.Item("it_ibymd") & "")
                    .Fibymd = Trim(R.Item("it_fymd") & "")
                    If Trim(.Yuhyung) = "08" Then
                        .YoyangKiho = WKSREC(.Saup).SYoyangNo
                    Else
                        .YoyangKiho = WKSREC(.Saup).Yoyangno
                    End If

                    If BaseListR.점검표작성기준.사용 Then
                        If tabInx <> 0 Then .spStartymd = clsCalcModule.spStartymdSeek(.Chart, .Ibymd, .Startymd)

                        ' A row is skipped when its key matches the previous row's. The key is
                        ' chart plus admit date, with the special start date added on tabs other
                        ' than 0. So on tab 0, two consecutive periods of one admission show as
                        ' one row.
                        RowChk = .Chart & .Ibymd & If(tabInx <> 0, .spStartymd, "")
                        If Trim(chkMaum) = Trim(RowChk) Then
                            Continue For
                        Else
                            chkMaum = Trim(RowChk)
                        End If
                    End If

                    If BaseListR.점검표작성기준.사용 And tabInx <> 0 Then
                        ' The colour call gets rowKey before its 평가구분, ADL and gubunName fields
                        ' are written to the cells below.
                        Call ListColorSettingOne(ListIdx, rowKey)
                        ChangeCheck = False
                    Else
                        Call ListColorSetting(ListIdx, ChangeCheck, Ym, rowKey, "입원리스트")
                        ChangeCheck = False
                    End If

                    CellX(ListSheet, ListIdx, 0).Tag = rowKey

                    CellX(ListSheet, ListIdx, "차트번호").Value = .Chart
                    CellX(ListSheet, ListIdx, "유형").Value = CodeMyungSeek("유형", .Yuhyung, False, "", False)

                    CellX(ListSheet, ListIdx, "수진자").Value = .Suname
                    CellX(ListSheet, ListIdx, "성").Value = .Sex
                    CellX(ListSheet, ListIdx, "나이").Value = Val(.Nai)
                    CellX(ListSheet, ListIdx, "병실").Value = WardStationSeek(.Byungsil, wardStationDic)
                    CellX(ListSheet, ListIdx, "시작일자").Value = modLtcDRG.vbFormat(.Startymd, "0000-00-00")
                    CellX(ListSheet, ListIdx, "종료일자").Value = modLtcDRG.vbFormat(.Endymd, "0000-00-00")
                    CellX(ListSheet, ListIdx, "입원일자").Value = modLtcDRG.vbFormat(.Ibymd, "0000-00-00")
                    CellX(ListSheet, ListIdx, "주민번호").Value = modLtcDRG.vbFormat(.Jumin, "000000-0000000")
                    CellX(ListSheet, ListIdx, "사업").Value = Trim(.Saup)
                    CellX(ListSheet, ListIdx, "요양기호").Value = Trim(.YoyangKiho)
                    ' Val turns an empty first-admission date into 0 before formatting.
                    CellX(ListSheet, ListIdx, "최초입원일").Value = modLtcDRG.vbFormat(Val(.Fibymd), "0000-00-00")
                    CellX(ListSheet, ListIdx, "진찰").Value = .Jinchal
                    If BaseListR.점검표작성기준.사용 And tabInx <> 0 Then
                        CellX(ListSheet, ListIdx, "특정시작일자").Value = Format(Val(.spStartymd), "0000-00-00")
                    End If
                    If tabInx = 0 Then
                        CellX(ListSheet, ListIdx, "평가구분").Value = .평가구분
                    End If
                    CellX(ListSheet, ListIdx, "ADL").Value = .ADL
                    CellX(ListSheet, ListIdx, "수가분류").Value = .gubunName

                    ' Reselects and scrolls to the remembered chart. If the chart appears more
                    ' than once, the last row wins.
                    If selChartNo = .Chart Then
                        sprIbList.Sheets(0).SetActiveCell(ListIdx, 0)
                        sprIbList.SetViewportTopRow(0, ListIdx)
                    End If
                End With
                ListIdx += 1
            Next

            ' Trims the sheet to the rows actually written, which can be fewer than the query rows
            ' once duplicates are skipped.
            .RowCount = ListIdx
        End With

    End Sub

    ''' <summary>
    ''' Recolors every row of the active sheet from the key in its tag, resetting the fore colour
    ''' first. Rows without an ADRGKey tag are left uncoloured.
    ''' </summary>
    Private Sub ListColorSet()
        With sprIbList.ActiveSheet
            If .RowCount = 0 Then Exit Sub
            For i As Integer = 0 To .RowCount - 1
                .Cells(i, 0, i, .ColumnCount - 1).ForeColor = Nothing
                If TypeOf .Cells(i, 0).Tag Is Structures.ADRGKey Then
                    Dim rowKey As Structures.ADRGKey = CType(.Cells(i, 0).Tag, Structures.ADRGKey)
                    If BaseListR.점검표작성기준.사용 And Trim(rowKey.Index) <> "0" Then
                        Call ListColorSettingOne(i, rowKey)
                        .Cells(i, 0).Tag = rowKey
                    Else
                        ' Row 0 is passed as the ward-change start. The period comes from the
                        ' key's start date, and the key is stored back into the tag after the
                        ' call.
                        Call ListColorSetting(i, IIf(i = 0, True, False), Strings.Left(rowKey.Startymd, 6), rowKey, .SheetName)
                        .Cells(i, 0).Tag = rowKey
                    End If
                End If
            Next
        End With
    End Sub

End Class
End Namespace
