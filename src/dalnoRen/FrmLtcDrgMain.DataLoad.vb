Imports cspModCommon
Imports DevComponents.DotNetBar
Imports FarPoint.Win.Spread

Namespace dalnoRen
Partial Public Class FrmLtcDrgMain
    Inherits OfficeForm
    Implements IDRGForm

    ''' <summary>
    ''' Resets the screen before a new selection. With ijClear left True the patient header and
    ''' every ADRGKey are blanked through InjukClear. With False they survive, and only the
    ''' highlight, the four assessment panels and the date picker are reset.
    ''' </summary>
    Private Sub Clear(Optional ByVal ijClear As Boolean = True)
        ' The highlight is removed only when a control was marked earlier; HighLightControl itself
        ' keeps pointing at that control.
        If HighLightControl IsNot Nothing Then
            Highlighter.SetHighlightColor(HighLightControl, DevComponents.DotNetBar.Validator.eHighlightColor.None)
        End If
        If ijClear Then
            Call InjukClear()
        End If
        ' Every panel is cleared here whatever tab is selected, unlike UserLtcDRGClear, which
        ' touches only the visible one. False is the same argument DataLoad later forwards as
        ' Repeat.
        Call 환자평가표Clear(False)
        Call user폐렴점검표.PNEClear(False)
        Call user패혈증점검표.SEPClear(False)
        Call user체내출혈점검표.HemClear(False)
        Me.dtpYmd.Value = Date.Now()
    End Sub

    ''' <summary>
    ''' Blanks the header labels and gives the form and each of the three checklist controls its own
    ''' new ADRGKey, so no panel keeps the previous patient's key. The evaluation panel gets its key
    ''' through 환자평가표ADKeySet rather than a property.
    ''' </summary>
    Private Sub InjukClear()
        Me.lblChart.Text = ""
        Me.lblYuhyung.Text = ""
        Me.lblSuname.Text = ""
        Me.lblSex.Text = ""
        Me.lblNai.Text = ""
        Me.lblJumin.Text = ""
        Me.lblIbymd.Text = ""
        Me.lblStartYmd.Text = ""
        Me.lblByungSil.Text = ""
        Me.lblFIbYmd.Text = ""
        Me.chkEnd.Checked = False
        ADKey = New ADRGKey
        Call 환자평가표ADKeySet(New ADRGKey)
        Me.user폐렴점검표.ADKey = New ADRGKey
        Me.user패혈증점검표.ADKey = New ADRGKey
        Me.user체내출혈점검표.ADKey = New ADRGKey
        ' Both history sheets are emptied and sheet 0 is reselected, so
        ' sprHistory_CellDoubleClick, which acts only on sheet 0, finds no stale row.
        Me.sprHistory.Sheets(0).RowCount = 0
        Me.sprHistory.Sheets(1).RowCount = 0
        Me.sprHistory.ActiveSheetIndex = 0
    End Sub

    ''' <summary>
    ''' Cancel uses the default ijClear, so the header and keys are reset too.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Clear()
    End Sub

    ''' <summary>
    ''' Looks for an evaluation record (ldl_index 0) of the same patient whose start date falls in
    ''' the month of ADKey.Startymd. Rows come newest first, so the first row supplies the return
    ''' value and the ByRef ibYmd and Yuhyung. Example: rows starting on day 20 and day 5, with the
    ''' key starting on day 5, leave row 0 captured; the second row then matches the key and
    ''' everything is emptied.
    ''' </summary>
    Private Function ThisMonthStartYmd(ByRef ibYmd As String, ByRef Yuhyung As String) As String
        Dim sSql As String = ""
        Dim Dt As DataTable
        ibYmd = ""
        ' ibYmd is emptied before this early return but Yuhyung is not, so the caller's own value
        ' is what remains.
        If Trim(ADKey.Chart) = "" Then Return ""
        ' Clearing history sheet 0 here is a side effect; the double-click handler refills it
        ' through HistoryLoadQuery after DataLoad.
        Me.sprHistory.Sheets(0).RowCount = 0
        sSql = " SELECT ldl_yuhyung yuhyung, ldl_startymd startymd, ldl_ibymd ibymd "
        sSql = sSql & " FROM ltcdrglist "
        sSql = sSql & " WHERE ldl_saup = '" & ADKey.Saup & "' "
        sSql = sSql & " AND ldl_chart = '" & ADKey.Chart & "' "
        ' Left(..., 6) keeps the yyyymm part of the eight-character start date, so LIKE matches
        ' every day of that month.
        sSql = sSql & " AND ldl_startymd LIKE '" & Microsoft.VisualBasic.Left(ADKey.Startymd, 6) & "%'"
        sSql = sSql & " AND ldl_index = '0' "
        sSql = sSql & " AND ldl_dc <> '1' "
        sSql = sSql & " ORDER BY ldl_startymd DESC "
        Dt = My_SELECT(myCon, sSql, WSREC.DBDir)
        If Dt.Rows.Count = 0 Then
            Dt = Nothing
            Return ""
        Else
            Dim foundStartYmd As String = ""
            For rowIndex = 0 To Dt.Rows.Count - 1
                Dim tRow As DataRow = Dt.Rows(rowIndex)
                Dim tStartYmd As String = Trim(tRow.Item("startymd") & "")
                Dim tIbYmd As String = Trim(tRow.Item("ibymd") & "")
                Dim tYuhyung As String = Trim(tRow.Item("yuhyung") & "")
                ' The match test runs before the row-0 capture. A match on the first row therefore
                ' returns empty at once, and a match on a later row discards what row 0 stored,
                ' because the selected admission already has its own record.
                If tStartYmd = ADKey.Startymd And tIbYmd = ADKey.Ibymd Then
                    foundStartYmd = ""
                    ibYmd = ""
                    Yuhyung = ""
                    Exit For
                End If
                If rowIndex = 0 Then
                    foundStartYmd = tStartYmd
                    ibYmd = tIbYmd
                    Yuhyung = tYuhyung
                End If
            Next
            Dt = Nothing
            Return foundStartYmd
        End If

    End Function

    ''' <summary>
    ''' Reads the ADRGKey kept in the Tag of column 0 of the given row and sheet, returning True
    ''' when one is found. Whatever the outcome, the key gets MainVersion and is handed to the
    ''' evaluation panel and all three checklists, so after a miss they all hold an empty key.
    ''' </summary>
    Public Function SelectedADRGKey(ByVal sprObj As FarPoint.Win.Spread.FpSpread, Row As Integer, Optional ByVal tSheet As Integer = 0) As Boolean
        ADKey = New ADRGKey
        Dim pSheet As SheetView
        pSheet = sprObj.Sheets(tSheet)
        If TypeOf pSheet.Cells(Row, 0).Tag Is ADRGKey Then
            ADKey = CType(pSheet.Cells(Row, 0).Tag, ADRGKey)
            With ADKey
                ' Dates are fixed-width yyyymmdd text, so string comparison orders them like
                ' dates; prevMonthStart is looked up only for start dates on or after the
                ' threshold.
                If Trim(.Startymd) >= "20240701" Then
                    .prevMonthStart = prevCheckDateSeek(.Saup, .Chart, .Yuhyung, .Ibymd, .Startymd, .Fibymd)
                End If
            End With
            SelectedADRGKey = True
        Else
            SelectedADRGKey = False
        End If
        ADKey.Version = MainVersion
        pSheet = Nothing
        Call 환자평가표ADKeySet(ADKey)
        user폐렴점검표.ADKey = ADKey
        user패혈증점검표.ADKey = ADKey
        user체내출혈점검표.ADKey = ADKey
    End Function

    ''' <summary>
    ''' Opens a patient. It clears the form, takes the key from the active row, and may swap in
    ''' another same-month evaluation. It then loads the active tab, refreshes history and
    ''' comparison, focuses the first input and opens the EMR viewer. Nothing happens on an empty
    ''' list or while LpInsRun is set.
    ''' </summary>
    Private Sub sprIbList_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprIbList.CellDoubleClick
        Dim pSheet As SheetView
        pSheet = sprIbList.ActiveSheet
        ' GetLastNonEmptyRow gives -1 when the sheet holds no data.
        If pSheet.GetLastNonEmptyRow(NonEmptyItemFlag.Data) = -1 Then Exit Sub
        If LpInsRun Then
            Msg("장기요양 점검표 분석 프로그램을 실행중입니다.", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        Call Clear()
        If SelectedADRGKey(Me.sprIbList, pSheet.ActiveRowIndex, Me.sprIbList.ActiveSheetIndex) Then
            pSheet = Nothing
            Me.btnSave.Enabled = True
            Dim ibYmd As String = ""
            Dim yuhyung As String = ""

            Dim monthStartYmd As String = ""
            Dim repeat As Boolean = False
            ' Rows painted blue by ListColorSetting already have a record of their own, so the
            ' same-month lookup runs only on the evaluation tab and for rows not painted blue. The
            ' Enter key path passes the active row as e.Row, the same row the key came from.
            If Me.tabDRG.SelectedTabIndex = 0 _
                        And Not Me.sprIbList.ActiveSheet.Cells(e.Row, 1).ForeColor = Color.Blue Then
                monthStartYmd = ThisMonthStartYmd(ibYmd, yuhyung)
                ' Example: the selected row starts on day 15 and the month already holds a record
                ' starting on day 1, so the user is asked. Yes keeps those dates and marks the
                ' load as a repeat; No empties them, so DataLoad falls back to ADKey's own dates.
                If monthStartYmd <> "" AndAlso monthStartYmd <> ADKey.Startymd Then
                    If Msg(ADKey.Suname & "(" & ADKey.Chart & ")님의 시작일자(" & Format(Val(monthStartYmd), "0000-00-00") & ")에 해당월 점검표가 존재합니다.!! 해당 데이터를 불러오겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
                        monthStartYmd = ""
                        ibYmd = ""
                        yuhyung = ""
                    Else
                        repeat = True
                    End If
                End If
            End If
            Call DataLoad(ibYmd, monthStartYmd, yuhyung, repeat)

            Call HistoryLoadQuery(ADKey)
            Call chkCompare_CheckedChanged(Nothing, Nothing)
            ' Setting Cancel stops the spread's own double-click handling after the load.
            e.Cancel = True

            ' Focus goes to the first panel of the visible tab; the Tab key sent afterwards moves
            ' focus on from that panel to its next control.
            Select Case Me.tabDRG.SelectedTab.Text
                Case "환자평가표"
                    Me.user평가표.FocusToPanelA5()
                Case "폐렴점검표"
                    Me.user폐렴점검표.pnlCQ1.Focus()
                    SendKeys.Send("{tab}")
                Case "패혈증점검표"
                    Me.user패혈증점검표._q1Panel2.Focus()
                    SendKeys.Send("{tab}")
                Case "체내출혈점검표"
                    Me.user체내출혈점검표.Item1Panel.Focus()
                    SendKeys.Send("{tab}")
            End Select
            cls열람.EMRViewerLoad(LusrR, ADKey.Chart, "", True)
        End If
    End Sub

    ''' <summary>
    ''' Enter reuses the double-click path with arguments built from the active cell, so keyboard
    ''' and mouse open a row alike.
    ''' </summary>
    Private Sub sprIbList_KeyDown(sender As Object, e As KeyEventArgs) Handles sprIbList.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim pSheet As SheetView
            pSheet = Me.sprIbList.ActiveSheet
            Call sprIbList_CellDoubleClick(Nothing, New FarPoint.Win.Spread.CellClickEventArgs(Me.sprIbList.GetRootWorkbook(), pSheet.ActiveRowIndex, pSheet.ActiveColumnIndex, 0, 0, MouseButtons.Left, False, False))
        End If
    End Sub

    ''' <summary>
    ''' Only sheet 0 rows carry the emrLtcDrgListRecord tags that HistoryLoad reads.
    ''' </summary>
    Private Sub sprHistory_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprHistory.CellDoubleClick
        If sprHistory.ActiveSheetIndex <> 0 Then Exit Sub
        Call Me.HistoryLoad()
    End Sub

    ''' <summary>
    ''' Loads a past record from the history list into the active tab as a repeat. Unless
    ''' WSREC.Setup247 is S (any case), the user first confirms when the record belongs to another
    ''' admission date. The user then confirms either overwriting an existing record for the current
    ''' start date or repeating the chosen one.
    ''' </summary>
    Private Sub HistoryLoad()
        Dim tSubject As String = ""
        Dim rec As New emrLtcDrgListRecord
        ' tSubject only feeds the prompt text; a tab index above 3 leaves it empty.
        Select Case tabDRG.SelectedTabIndex
            Case 0
                tSubject = "환자평가표"
            Case 1
                tSubject = "폐렴 점검표"
            Case 2
                tSubject = "패혈증 점검표"
            Case 3
                tSubject = "체내출혈 점검표"
        End Select
        Dim pSheet As SheetView
        pSheet = sprHistory.Sheets(0)
        If pSheet.RowCount <> 0 And Trim(ADKey.Chart) <> "" Then
            If TypeOf pSheet.Cells(pSheet.ActiveRowIndex, 0).Tag Is emrLtcDrgListRecord Then
                rec = CType(pSheet.Cells(pSheet.ActiveRowIndex, 0).Tag, emrLtcDrgListRecord)
                pSheet = Nothing
                If UCase(WSREC.Setup247) <> "S" Then
                    If Trim(ADKey.Ibymd) <> Trim(rec.Ibymd) Then
                        If Msg(ADKey.Suname & "(" & ADKey.Chart & ")님의 현재입원일자와 다릅니다." & vbNewLine & "계속하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
                            Exit Sub
                        End If
                    End If
                    ' The tab index is passed straight through as the checklist index, matching
                    ' the 0 to 3 mapping ListExist uses.
                    If ListExist(ADKey.Saup, ADKey.Chart, ADKey.Yuhyung, ADKey.Ibymd, ADKey.Startymd, tabDRG.SelectedTabIndex, "") Then
                        If Msg(ADKey.Suname & "(" & ADKey.Chart & ")님의 시작일자(" & Format(Val(ADKey.Startymd), "0000-00-00") & ")의 " & tSubject & "가 존재합니다.!!" & vbNewLine & "계속하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
                            Exit Sub
                        End If
                    Else
                        If Msg(ADKey.Suname & "(" & ADKey.Chart & ")님의 시작일자(" & Format(Val(rec.Startymd), "0000-00-00") & ")의 " & tSubject & "를 반복하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
                            Exit Sub
                        End If
                    End If
                End If
                ' Repeat is always True here, and the dates come from the history record rather
                ' than from ADKey.
                DataLoad(rec.Ibymd, rec.Startymd, rec.Yuhyung, True)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills blank dates and yuhyung from ADKey, shows the header, clears the visible panel, then
    ''' dispatches to the loader for the selected tab by its caption. Afterwards the end date and
    ''' the date picker are set from ADKey, whose Ymd the loaders overwrite with the saved record's
    ''' date.
    ''' </summary>
    Private Sub DataLoad(Optional ByVal IbYmd As String = "", Optional ByVal StartYmd As String = "", Optional ByVal Yuhyung As String = "", Optional ByVal Repeat As Boolean = False)

        If Trim(ADKey.Chart) = "" Then Exit Sub

        '--넘겨받은 날자가 있을경우 해당날자로 불러온다.-------------------------------------
        IbYmd = IIf(IbYmd = "", ADKey.Ibymd, IbYmd)
        StartYmd = IIf(StartYmd = "", ADKey.Startymd, StartYmd)
        Yuhyung = IIf(Yuhyung = "", ADKey.Yuhyung, Yuhyung)
        '--------------------------------------------------------------------------------------------
        InjukDisp() '환자정보 Display
        '욕창 환자 평가표 Clear
        UserLtcDRGClear(Repeat)

        ' Only an Endd of exactly 1 checks the end box; anything else, empty included, unchecks
        ' it.
        If ADKey.Endd = "1" Then
            Me.chkEnd.Checked = True
        Else
            Me.chkEnd.Checked = False
        End If

        Select Case Me.tabDRG.SelectedTab.Text
            Case "환자평가표"
                Call LtcDRGLoad(ADKey, IbYmd, StartYmd, Yuhyung, Nothing, Repeat)
            Case "폐렴점검표" '90부터 변경된 값들을 체크후 활성화.=> MainVersion>=090 
                ' MainVersion is compared as text, so three-digit values such as 095 pass and 089
                ' does not. Below that, the panels use their own loaders.
                If MainVersion >= "090" Then
                    Call specifyLoad(ADKey, IbYmd, StartYmd, Yuhyung, Me.tabDRG.SelectedTab.Text, nRepeat:=Repeat)
                Else
                    Call user폐렴점검표.PNELoad(ADKey, IbYmd, StartYmd, Yuhyung)
                End If
            Case "패혈증점검표"
                '90부터 변경된 값들을 체크후 활성화.=> MainVersion>=090 
                If MainVersion >= "090" Then
                    Call specifyLoad(ADKey, IbYmd, StartYmd, Yuhyung, Me.tabDRG.SelectedTab.Text, nRepeat:=Repeat)
                Else
                    Call user패혈증점검표.SEPLoad(ADKey, IbYmd, StartYmd, Yuhyung)
                End If
            Case "체내출혈점검표"
                ' This checklist has no separate loader and always goes through specifyLoad.
                Call specifyLoad(ADKey, IbYmd, StartYmd, Yuhyung, Me.tabDRG.SelectedTab.Text, nRepeat:=Repeat)
        End Select
        ' When the key has no end date it is fetched with GetEndYmd.
        Me.lblEndYmd.Text = sFormat(If(ADKey.Endymd = "", GetEndYmd(ADKey), ADKey.Endymd), "0000-00-00")
        Me.dtpYmd.Text = Set_Date(ADKey.Ymd)
    End Sub

    ''' <summary>
    ''' Loads one checklist (ldl_index 1, 2 or 3, chosen from the tab caption) from ltcdrglist into
    ''' the main form's panel, or into frmCompare's panel when one is given. Any other caption
    ''' returns before querying. ADKey is ByRef, so its Ymd takes the loaded record's date.
    ''' </summary>
    Private Sub specifyLoad(ByRef ADKey As ADRGKey, ByVal SIbymd As String, ByVal SStartymd As String, Yuhyung As String, tabText As String, Optional ByVal hisAdd As Boolean = False, Optional ByVal Symd As String = "", Optional ByVal SDoctor As Integer = 0, Optional ByVal STester As String = "", Optional ByVal nRepeat As Boolean = False, Optional ByVal frmCompare As FrmLtcDRGComp = Nothing)
        Dim sSql As String
        Dim strDoctor As String
        Dim strTester As String
        Dim strEndd As String
        Dim Dt As DataTable
        Dim tabIndex As Integer
        Select Case tabText
            Case "폐렴점검표"
                tabIndex = 1
                ' The main panel is cleared only when loading into it; a compare load leaves the
                ' main form untouched.
                If frmCompare Is Nothing Then
                    Call user폐렴점검표.PNEClear(nRepeat)
                End If
            Case "패혈증점검표"
                tabIndex = 2
                If frmCompare Is Nothing Then
                    Call user패혈증점검표.SEPClear(nRepeat)
                End If
            Case "체내출혈점검표"
                tabIndex = 3
                If frmCompare Is Nothing Then
                    Call user체내출혈점검표.HemClear(nRepeat)
                End If
            Case Else
                Exit Sub
        End Select
        sSql = " SELECT *, " & Decryptsql("ldl_jumin", "ldljumin") & " FROM ltcdrglist "
        sSql = sSql & " WHERE ldl_saup = '" & ADKey.Saup & "' "
        sSql = sSql & " AND ldl_chart = '" & ADKey.Chart & "' "
        sSql = sSql & " AND ldl_yuhyung = '" & Yuhyung & "' "
        sSql = sSql & " AND ldl_ibymd = '" & SIbymd & "' "  'Added 2022-02-22-표수정.
        ' With the 점검표작성기준 setting on, any record from spStartymd up to the requested start date
        ' qualifies, and the DESC order puts the latest of them in row 0. Otherwise only an exact
        ' start date matches.
        If BaseListR.점검표작성기준.사용 Then
            sSql = sSql & " AND ldl_startymd >= '" & ADKey.spStartymd & "' "
            sSql = sSql & " AND ldl_startymd <= '" & SStartymd & "' "
        Else
            sSql = sSql & " AND ldl_startymd = '" & SStartymd & "' "
        End If
        sSql = sSql & " AND ldl_index = '" & tabIndex & "' "

        ' hisAdd narrows the match to one write date, Symd, and later takes doctor and tester from
        ' the arguments instead of the record.
        If hisAdd Then '점검표분석 History에 추가되어진 케이스일 경우
            sSql = sSql & " AND ldl_ymd = '" & Symd & "' "
        End If
        sSql = sSql & " AND ldl_dc <> '1' "
        If BaseListR.점검표작성기준.사용 Then
            sSql = sSql & " ORDER BY ldl_startymd DESC "
        End If

        Dt = My_SELECT(myCon, sSql, WSREC.DBDir)
        If Dt.Rows.Count = 0 Then
            Dt.Dispose()
            Dt = Nothing
            Exit Sub
        End If
        Dim rec As emrLtcDrgListRecord = ldlReadFromRs(Dt.Rows(0))
        ADKey.Ymd = rec.Ymd
        strEndd = rec.End_
        ' A repeated record is shown as not ended, whatever its stored flag.
        If nRepeat Then strEndd = "0"
        If hisAdd Then
            ' SDoctor is an Integer, so Trim yields its text form.
            strDoctor = Trim(SDoctor)
            strTester = Trim(STester)
        Else
            strDoctor = rec.Doctor
            strTester = rec.Tester
        End If
        If frmCompare Is Nothing Then
            Select Case tabText
                Case "폐렴점검표"
                    Call user폐렴점검표.pneDisplay(rec.lineText, strDoctor, strTester, strEndd, rec.Ymd, rec.img_inSign, rec.inSign, nRepeat, False)
                Case "패혈증점검표"
                    Call user패혈증점검표.sepDisplay(rec.lineText, strDoctor, strTester, strEndd, rec.Ymd, rec.img_inSign, rec.inSign, nRepeat, False)
                Case "체내출혈점검표"
                    Call user체내출혈점검표.hemDisplay(rec.lineText, strDoctor, strTester, strEndd, rec.Ymd, rec.img_inSign, rec.inSign, nRepeat, False)
            End Select
        Else
            ' The compare form always shows the end flag as 0 and passes True as the last
            ' argument, where the main form passes False.
            Select Case tabText
                Case "폐렴점검표"
                    Call frmCompare.user폐렴점검표.pneDisplay(rec.lineText, strDoctor, strTester, "0", rec.Ymd, rec.img_inSign, rec.inSign, nRepeat, True)
                Case "패혈증점검표"
                    Call frmCompare.user패혈증점검표.sepDisplay(rec.lineText, strDoctor, strTester, "0", rec.Ymd, rec.img_inSign, rec.inSign, nRepeat, True)
                Case "체내출혈점검표"
                    Call frmCompare.user체내출혈점검표.hemDisplay(rec.lineText, strDoctor, strTester, "0", rec.Ymd, rec.img_inSign, rec.inSign, nRepeat, True)
            End Select
        End If
        Dt.Dispose()
        Dt = Nothing
        Exit Sub
    End Sub

    ''' <summary>
    ''' Loads the evaluation record (ldl_index 0) into the main evaluation panel, or into
    ''' frmCompare's panel. It returns what the display call returns, or False when no record
    ''' exists. With the 점검표작성기준 setting on, it takes the earliest record whose start date is in the
    ''' month of StartYmd; otherwise it takes the exact start date.
    ''' </summary>
    Friend Function LtcDRGLoad(ByRef aKEY As ADRGKey, ByVal IbYmd As String, StartYmd As String,
                             ByVal Yuhyung As String,
                             Optional ByVal frmCompare As FrmLtcDRGComp = Nothing, Optional ByVal Repeat As Boolean = False) As Boolean

        Dim lpLtcDRG As New ClsDRG
        Dim LtcLine As String = ""
        Dim recordFound As Boolean = True
        ' Year and month text are padded to four and two digits, so a month of 3 becomes 03 and
        ' the six-character yyyymm compares correctly with the threshold. The test follows the
        ' list's selected month, not the record's date.
        If Trim(Format(Val(cmbYy.Text), "0000") & Format(Val(cmbMm.Text), "00")) >= "202407" Then
            If frmCompare Is Nothing Then
                Call Me.UserControlAdd(Yuhyung)
            End If
        End If

        Dim sSql As String = " SELECT *, " & Decryptsql("ldl_jumin", "ldljumin") & " FROM ltcdrglist "
        sSql = sSql & " WHERE ldl_saup = '" & aKEY.Saup & "' "
        sSql = sSql & " AND ldl_chart = '" & aKEY.Chart & "' "
        ' The yuhyung filter is applied only when loading into the main form.
        If frmCompare Is Nothing Then
            sSql = sSql & " AND ldl_yuhyung = '" & Yuhyung & "' "
        End If
        sSql = sSql & " AND ldl_ibymd = '" & IbYmd & "' "  'Added 2022-02-22-표수정.
        If BaseListR.점검표작성기준.사용 Then
            sSql = sSql & " AND ldl_startymd LIKE '" & Microsoft.VisualBasic.Left(StartYmd, 6) & "%' "
        Else
            sSql = sSql & " AND ldl_startymd = '" & StartYmd & "' "
        End If
        sSql = sSql & " AND ldl_index = '0' "
        sSql = sSql & " AND ldl_dc <> '1' "
        If BaseListR.점검표작성기준.사용 Then
            sSql = sSql & " ORDER BY ldl_startymd ASC "
        End If
        Dim Dt As DataTable = My_SELECT(myCon, sSql, WSREC.DBDir)
        If Dt.Rows.Count = 0 Then
            recordFound = False
            If frmCompare Is Nothing Then
                ' When no record exists and the admission date equals the start date, the panel's
                ' A5 option is preset.
                If Trim(aKEY.Ibymd) = Trim(aKEY.Startymd) Then
                    Call Me.user평가표.CheckToOptA5_1()
                End If
            End If
        End If
        ' This always acts on the main form's panel, even during a compare load, and is told
        ' whether the record was missing.
        If MainVersion >= "090" Then
            Me.user평가표.AutoDataSetting(Not recordFound)
        End If
        If recordFound = False Then
            '환자 기존 데이타 없음
            Dt.Dispose()
            Dt = Nothing
            LtcDRGLoad = False
            Exit Function
        End If
        Dim lpRow As DataRow = Dt.Rows(0)
        aKEY.Ymd = Trim(lpRow!ldl_ymd & "")
        Dim lpRec As emrLtcDrgListRecord = ldlReadFromRs(lpRow)
        ' For a repeat, the doctor is looked up again for the current start date. The tester
        ' becomes the logged-in user, or empty when that user's Bu is 06. Both lookups use the
        ' form's ADKey, not aKEY.
        If Repeat = True Then
            Dim lpSDoctor As String = clsIt.getBshData(aKEY.Chart, ADKey.Startymd, "bsh_jinchal", "")
            lpRec.doctorName = doctorNameSeek(lpSDoctor, ADKey.Startymd)
            lpRec.docUser = ""
            lpRec.Tester = If(LusrR.Bu = "06", "", LusrR.Name)
        End If
        Dt.Dispose()
        Dt = Nothing
        If Not frmCompare Is Nothing Then
            ' On this path LtcLine is still the empty string it started with, because LtcDRGSeek
            ' runs only for the main form.
            frmCompare.user평가표.SetCode(LtcLine, StartYmd)
            frmCompare.user평가표.ADKey = aKEY
            With frmCompare.user평가표.tabPatient
                ' Removing before adding keeps exactly one subscription however many compare loads
                ' run.
                RemoveHandler .SelectedTabChanged, AddressOf PresTabPatient_SelectedChangeEvent
                AddHandler .SelectedTabChanged, AddressOf PresTabPatient_SelectedChangeEvent
            End With

            LtcDRGLoad = frmCompare.user평가표.LtcDRGDisplay(lpRec, False, True)
            Call SetColor_CompareData(frmCompare.user평가표)
        Else
            ' LtcDRGSeek produces the code line that SetCode hands to the panel ahead of
            ' LtcDRGDisplay.
            LtcLine = lpLtcDRG.LtcDRGSeek(myCon, WSREC, "", aKEY.Saup, aKEY.Chart, aKEY.Yuhyung, IbYmd, StartYmd, "", "", False, "", LDRGAppPath, "", False)
            lpLtcDRG = Nothing
            Me.dtpYmd.Text = Set_Date(ADKey.Ymd)
            Me.user평가표.SetCode(LtcLine, StartYmd)
            LtcDRGLoad = Me.user평가표.LtcDRGDisplay(lpRec, Repeat, False)
        End If
    End Function

    ''' <summary>
    ''' Resets the date picker to today and clears only the panel of the visible tab, passing Repeat
    ''' through.
    ''' </summary>
    Private Sub UserLtcDRGClear(Optional ByVal Repeat As Boolean = False)
        Me.dtpYmd.Value = Date.Now
        Select Case Me.tabDRG.SelectedTab.Text
            Case "환자평가표"
                Call 환자평가표Clear(Repeat)
            Case "폐렴점검표"
                Call user폐렴점검표.PNEClear(Repeat)
            Case "패혈증점검표"
                Call user패혈증점검표.SEPClear(Repeat)
            Case "체내출혈점검표"
                Call user체내출혈점검표.HemClear(Repeat)
        End Select
    End Sub

    ''' <summary>
    ''' Copies the current ADKey into the header labels. The resident number is cut to its first
    ''' seven characters before formatting, so the rest of the pattern shows as masked.
    ''' </summary>
    Private Sub InjukDisp()
        With ADKey
            Me.lblChart.Text = Trim(.Chart)
            Me.lblYuhyung.Text = CodeMyungSeek("유형", .Yuhyung, False, "", False)
            Me.lblSuname.Text = Trim(.Suname)
            Me.lblSex.Text = Trim(.Sex)
            Me.lblNai.Text = Val(.Nai)
            Me.lblJumin.Text = vbFormat(Mid(.Jumin, 1, 7), "000000-0******")
            Me.lblByungSil.Text = vbFormat(.Byungsil, "000/0000/00")
            Me.lblIbymd.Text = vbFormat(.Ibymd, "0000-00-00")
            Me.lblStartYmd.Text = vbFormat(.Startymd, "0000-00-00")
            Me.lblFIbYmd.Text = vbFormat(.Fibymd, "0000-00-00")
        End With
    End Sub
End Class
End Namespace
