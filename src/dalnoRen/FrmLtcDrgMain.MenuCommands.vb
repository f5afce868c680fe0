' Handles the menu, context-menu and toolbar actions of the main assessment form, plus its history
' sheet and its side-by-side comparison view. Menu clicks either bring an already open child form
' forward or create a new one, and FormMenuAdd adds one button per user form row under btnForm,
' all routed to btnObj_Click. Comparison starts from chkCompare or the 점검표비교 context item and goes
' into Compare_LtcDRG. That method builds a FrmLtcDRGComp for the same tab, closes any earlier one
' through CompareFormClose, and docks the new one to the right edge through FormLoc, which
' LocationChanged calls again whenever this form moves. Most handlers return early until
' FormLoadChk is set, and each string key placed into SQL passes through EscapeSqlText.
Imports cspCommon.Structures
Imports cspModCommon
Imports cspModComSpread
Imports cspVarSetup
Imports MySql.Data.MySqlClient
Imports FarPoint.Win.Spread
Imports FarPoint.Win
Imports DevComponents.DotNetBar

Namespace dalnoRen
Partial Public Class FrmLtcDrgMain
    Inherits DevComponents.DotNetBar.OfficeForm
    Implements IDRGForm

    ''' <summary>
    ''' Single-instance pattern: Application.OpenForms is scanned by Name, and an open
    ''' FrmLtcDRGSubmit is restored from minimized and focused instead of a second copy being
    ''' created.
    ''' </summary>
    Private Sub 환자평가표제출자료생성_Click(sender As Object, e As EventArgs) Handles 환자평가표제출자료생성.Click

        For Each ofrm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms
            If ofrm.Name = "FrmLtcDRGSubmit" Then
                ofrm.WindowState = System.Windows.Forms.FormWindowState.Normal
                ofrm.Activate()
                Exit Sub
            End If
        Next ofrm
        Dim frmT = New FrmLtcDRGSubmit()
        frmT.Show()

    End Sub

    ''' <summary>
    ''' Same check as above, matched on the exact Name "FrmLtcDRGTong"; if that form's Name differs,
    ''' each click opens another copy.
    ''' </summary>
    Private Sub 점검표통계_Click(sender As Object, e As EventArgs) Handles 점검표통계.Click
        For Each ofrm As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms
            If ofrm.Name = "FrmLtcDRGTong" Then
                ofrm.WindowState = System.Windows.Forms.FormWindowState.Normal
                ofrm.Activate()
                Exit Sub
            End If
        Next ofrm

        Dim frmT = New FrmLtcDrgTong()
        frmT.Show()

    End Sub

    ''' <summary>
    ''' fms is Object, so nsStatistics is called late-bound on the class loaded by
    ''' modCommon.DllReflection. A missing DLL or a changed signature shows up only as a run-time
    ''' exception here, not at compile time.
    ''' </summary>
    Private Sub 간호기록통계_Click(sender As Object, e As EventArgs) Handles 간호기록통계.Click
        Dim fms As New Object

        fms = modCommon.DllReflection("pelnodexEMRWardRecord.dll", "clsEMRWardRecode")
        fms.nsStatistics(WSREC, myCon, LusrR)

    End Sub

    Private Sub 적정성평가_Click(sender As Object, e As EventArgs) Handles 적정성평가.Click

    End Sub

    ''' <summary>
    ''' Concatenating with "" turns Nothing into an empty string before MySqlHelper.EscapeString
    ''' escapes quotes and backslashes, so callers may pass unset key fields.
    ''' </summary>
    Private Shared Function EscapeSqlText(ByVal value As String) As String
        Return MySqlHelper.EscapeString("" & value)
    End Function

    ''' <summary>
    ''' Both emr.mrform and emr.emrusersform must exist; if either is missing the menu is left
    ''' unchanged and no query runs.
    ''' </summary>
    Private Sub FormMenuAdd()
        Dim i As Integer
        Dim sqlstr As String = ""
        Dim dt As DataTable = Nothing
        Dim mrfName As String
        Dim mrfCode As String

        Dim btnMrf() As ButtonItem = New ButtonItem(i) {}

        If modCommon.TableExist(myCon, "", "emr", "mrform", False) Then
            If modCommon.TableExist(myCon, "", "emr", "emrusersform", False) Then
                Try
                    sqlstr = " SELECT DISTINCT euf_mrfcode, euf_mrfname FROM emr.emrusersform, emr.mrform "
                    sqlstr += " WHERE euf_mrfcode = mrf_code "
                    ' With a blank user ID the filter is dropped, so forms assigned to any user
                    ' are listed; DISTINCT collapses repeated code/name pairs.
                    If Trim(LusrR.ID) <> "" Then sqlstr = sqlstr & " AND euf_user = '" & EscapeSqlText(LusrR.ID) & "' "
                    sqlstr += " AND NOT( mrf_kind IN ( 'SCAN', '차트서식' )) "
                    sqlstr += " ORDER BY euf_seq ASC "

                    dt = modCommon.My_SELECT(myCon, sqlstr, modCommon.WSREC.DBDir)

                    ' An empty result exits without touching the menu.
                    If dt.Rows.Count = 0 Then
                        dt = Nothing
                        Exit Sub
                    Else
                        If dt.Rows.Count > 0 Then
                            ' i is raised before use, so the first row gets index 2, the second 3,
                            ' and so on; that index ends up in each button's Tag.
                            i = 1

                            For Each row As DataRow In dt.Rows
                                mrfCode = Trim("" & row.Item("euf_mrfcode"))
                                mrfName = Trim("" & row.Item("euf_mrfname"))

                                i = i + 1
                                ' On the first row a plain ReDim sizes the array to 0..2, and
                                ' later rows grow it with Preserve so earlier buttons stay in it.
                                ' The buttons outlive this local array because btnForm.SubItems
                                ' holds them.
                                If i = 2 Then
                                    ReDim btnMrf(i)
                                Else
                                    ReDim Preserve btnMrf(i)
                                End If

                                btnMrf(i) = New ButtonItem()
                                Call AddmnuButton(btnMrf(i), i, mrfName, mrfCode)

                            Next row
                        End If
                    End If

                Catch ex As Exception
                    ' A failure in the query or while building buttons is logged with the SQL
                    ' text. Buttons added before the failure stay in the menu.
                    ErrLog2(sqlstr, True)
                    dt = Nothing
                    Exit Sub
                End Try
                dt = Nothing
            End If

        End If

    End Sub

    ''' <summary>
    ''' The Tag has the form "&lt;index&gt;,F&lt;code&gt;", so index 2 with code "A01" gives
    ''' "2,FA01". Every button shares btnObj_Click, which must read the Tag to know which form was
    ''' picked.
    ''' </summary>
    Private Sub AddmnuButton(ByVal btnObj As ButtonItem, ByVal Index As Integer, ByVal mrfName As String, ByVal mrfCode As String)

        btnForm.SubItems.Add(btnObj)
        btnObj.Tag() = Index & ",F" & mrfCode
        btnObj.Text = mrfName
        AddHandler btnObj.Click, AddressOf btnObj_Click

    End Sub

    ''' <summary>
    ''' Returns "N" for a business unit outside 1–4 (a non-numeric string gives Val 0, so it also
    ''' yields "N"), "H" when WKSREC(Saup).kSetup11 is "Y" in any letter case, and "Y" otherwise. An
    ''' exception while reading the setup also yields "N"; SkLoad skips loading on "N" and passes
    ''' True as the Hanbang flag on "H".
    ''' </summary>
    Friend Function HanbangCheck(ByVal Saup As String) As String

        If Val(Saup) < 1 Or Val(Saup) > 4 Then
            HanbangCheck = "N" : Exit Function
        End If

        Try
            If UCase(WKSREC(Saup).kSetup11) = "Y" Then
                HanbangCheck = "H" : Exit Function
            Else
                HanbangCheck = "Y" : Exit Function
            End If
        Catch ex As Exception
            HanbangCheck = "N"
        End Try

    End Function

    ''' <summary>
    ''' Sheet 1 is cleared first, so any early exit leaves it empty rather than showing the previous
    ''' patient. HistoryTableNameSeek picks the source table from the chart and the Hanbang flag.
    ''' </summary>
    Friend Sub SkLoad(ByVal akeyR As ADRGKey)
        Dim txt As String
        sprHistory.Sheets(1).RowCount = 0
        Dim hb As String = HanbangCheck(akeyR.Saup)

        If hb = "N" Then Exit Sub
        Dim Hanbang As Boolean = IIf(hb = "H", True, False)

        Dim baseTb As String = modCommon.HistoryTableNameSeek(akeyR.Chart, Hanbang)
        Dim dt As DataTable
        Dim i As Integer

        Dim SP As SheetView
        SP = sprHistory.Sheets(1)

        i = 0

        ' The query keeps rows with dd_gubun 'C' and a non-empty dd_jinchal, dated from the
        ' admission date up to today. Dates are yyyyMMdd strings, so plain string comparison
        ' orders them as dates.
        If Trim(ADKey.Chart) <> "" Then
            txt = " SELECT dd_code, dd_myung, dd_ymd FROM " & baseTb
            txt = txt & " WHERE dd_saup = '" & EscapeSqlText(akeyR.Saup) & "' "
            txt = txt & " AND dd_weibgu = '1' "
            txt = txt & " AND dd_chart = '" & EscapeSqlText(akeyR.Chart) & "' "
            txt = txt & " AND dd_jinchal <> '' "
            txt = txt & " AND dd_gubun = 'C' "
            txt = txt & " AND dd_ymd >= '" & EscapeSqlText(akeyR.Ibymd) & "' "
            txt = txt & " AND dd_ymd <= '" & Format(Date.Now, "yyyyMMdd") & "' "
            ' Months are newest first, and days within a month oldest first. For example 20240210,
            ' 20240302 and 20240315 come out as 20240302, 20240315, 20240210.
            txt = txt & " ORDER BY LEFT(dd_ymd, 6) DESC, dd_ymd , dd_dup; "
            dt = modCommon.My_SELECT(myCon, txt, modCommon.WSREC.DBDir)

            If dt.Rows.Count > 0 Then
                With SP
                    ' RowCount is set once and i walks rows in query order. Columns are found by
                    ' their key, so reordering columns on the sheet does not break the fill.
                    .RowCount = dt.Rows.Count
                    For Each row As DataRow In dt.Rows
                        .Cells(i, .Columns("코드").Index).Value = Trim("" & row.Item(0))
                        .Cells(i, .Columns("명칭").Index).Value = Trim("" & row.Item(1))
                        ' Val("20240315") is 20240315, which the "0000-00-00" pattern shows as
                        ' 2024-03-15; an empty date gives 0 and shows as 0000-00-00.
                        .Cells(i, .Columns("개시일자").Index).Value = Format(Val("" & row.Item(2)), "0000-00-00")

                        i += 1
                    Next row
                End With
            End If

            dt = Nothing

        End If

    End Sub

    ''' <summary>
    ''' History is loaded lazily: only when the user switches to the sheet named "상병과거력", and only
    ''' after the form has finished loading.
    ''' </summary>
    Private Sub sprHistory_ActiveSheetChanged(sender As Object, e As EventArgs) Handles sprHistory.ActiveSheetChanged
        If FormLoadChk = False Then Exit Sub


        If Me.sprHistory.ActiveSheet.SheetName = "상병과거력" Then

            SkLoad(ADKey)

        End If
    End Sub

    ''' <summary>
    ''' A right-click on a data cell of sheet 0 shows the context menu with 출력 hidden and 점검표비교
    ''' shown; nothing happens on an empty list or on a column header.
    ''' </summary>
    Private Sub sprHistory_CellClick(sender As Object, e As CellClickEventArgs) Handles sprHistory.CellClick
        If e.ColumnHeader = False And e.Button = Windows.Forms.MouseButtons.Right Then
            Dim ssht As SheetView
            ssht = sprHistory.Sheets(0)

            If ssht.RowCount = 0 Then Exit Sub

            출력.Visible = False
            점검표비교.Visible = True

            ContextMenu.Show(Cursor.Position)

            ' Moving the active cell to the clicked cell matters because 점검표비교_Click reads the row
            ' through ActiveRowIndex.
            ssht.SetActiveCell(e.Row, e.Column)
            ssht = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The record to compare with sits in the Tag of column 0 of the active row. Rows whose Tag is
    ''' not an emrLtcDrgListRecord are ignored.
    ''' </summary>
    Private Sub 점검표비교_Click(sender As Object, e As EventArgs) Handles 점검표비교.Click
        Dim keyR As ADRGKey
        keyR = ADKey

        If Trim(keyR.Chart) = "" Then Exit Sub

        Dim sht As SheetView
        sht = sprHistory.Sheets(0)

        If sht.RowCount = 0 Or Trim(keyR.Chart) = "" Then Exit Sub

        If TypeOf sht.Cells(sht.ActiveRowIndex, 0).Tag Is emrLtcDrgListRecord Then
            With CType(sht.Cells(sht.ActiveRowIndex, 0).Tag, emrLtcDrgListRecord)


                ' Only the dates and version come from the selected row; every other key field is
                ' taken from ADKey.
                keyR.Ymd = .Ymd
                keyR.Ibymd = .Ibymd
                keyR.Startymd = .Startymd
                keyR.Version = .Version
            End With
            sht = Nothing

            Call Compare_LtcDRG(keyR)
        End If

    End Sub

    ''' <summary>
    ''' Unchecking closes any open comparison form. Checking looks for the most recent earlier
    ''' assessment of the same patient and tab.
    ''' </summary>
    Private Sub chkCompare_CheckedChanged(sender As Object, e As EventArgs) Handles chkCompare.CheckedChanged
        If FormLoadChk = False Then Exit Sub

        If Me.chkCompare.Checked = False Then
            Call CompareFormClose()
            Exit Sub
        End If

        Dim keyR As ADRGKey
        keyR = ADKey
        If Trim(keyR.Chart) = "" Then Exit Sub

        Dim SqlStr As String = ""
        ' The filter is same saup and chart, start date strictly before the current one, ldl_dc
        ' not '1', and ldl_index equal to the selected tab index. Descending order makes row 0 the
        ' latest: with current 20240301 and earlier 20240101 and 20231001, 20240101 is chosen.
        SqlStr = " SELECT ldl_ymd, ldl_ibymd, ldl_startymd, ldl_version FROM ltcdrglist " & vbNewLine &
        " WHERE ldl_saup = '" & EscapeSqlText(keyR.Saup) & "' " & vbNewLine &
        " AND ldl_chart = '" & EscapeSqlText(keyR.Chart) & "' " & vbNewLine &
        " AND ldl_startymd < '" & EscapeSqlText(keyR.Startymd) & "' " & vbNewLine &
        " AND ldl_dc <> '1' " & vbNewLine &
        " AND ldl_index = '" & Me.tabDRG.SelectedTabIndex & "' " & vbNewLine &
        " ORDER BY ldl_startymd DESC "

        Dim dt As DataTable = modCommon.My_SELECT(myCon, SqlStr, modCommon.WSREC.DBDir)

        ' With no earlier assessment nothing is shown, but the checkbox stays checked.
        If dt.Rows.Count = 0 Then
            dt = Nothing
            Exit Sub
        Else
            Dim row As DataRow = dt.Rows(0)

            keyR.Ymd = Trim("" & row.Item("ldl_ymd"))
            keyR.Ibymd = Trim("" & row.Item("ldl_ibymd"))

            ' A different admission date triggers a Yes/No prompt. No cancels the comparison, also
            ' leaving the checkbox checked.
            If ADKey.Ibymd <> keyR.Ibymd Then
                If modCommon.Msg("이전 평가표의 입원일자가 현재 입원일자와 다릅니다. 그래도 비교하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.No Then
                    Exit Sub
                End If
            End If

            keyR.Startymd = Trim("" & row.Item("ldl_startymd"))
            keyR.Version = Trim("" & row.Item("ldl_version"))

            Call Compare_LtcDRG(keyR)

        End If
    End Sub

    ''' <summary>
    ''' The comparison form is built for the key's version, and its header labels are filled from
    ''' the key. For example, "20240301" is shown as 2024-03-01 and Byungsil is shown through the
    ''' "000/0000/00" pattern.
    ''' </summary>
    Private Sub Compare_LtcDRG(ByVal compareKey As ADRGKey)

        Dim frmC As New FrmLtcDRGComp(compareKey.Version)

        With frmC

            .dtpYmd.Text = Set_Date(compareKey.Ymd)
            .lblIbymd.Text = vbFormat(compareKey.Ibymd, "0000-00-00")
            .lblStartYmd.Text = vbFormat(compareKey.Startymd, "0000-00-00")
            .lblChart.Text = compareKey.Chart
            .lblSuname.Text = compareKey.Suname
            .lblSex.Text = compareKey.Sex
            .lblNai.Text = compareKey.Nai
            .lblByungSil.Text = vbFormat(compareKey.Byungsil, "000/0000/00")
            .lblYuhyung.Text = CodeMyungSeek("유형", compareKey.Yuhyung, False, "", False)

            ' The same tab as this form is selected, and the Select Case below uses that tab's
            ' text to decide which control to build and load.
            .tabDRG.SelectedTabIndex = Me.tabDRG.SelectedTabIndex

            Select Case .tabDRG.SelectedTab.Text
                Case "환자평가표"
                    ' The version string picks the assessment control class. Any version other
                    ' than "092", "091" or "090" falls to 환자평가표.
                    Select Case compareKey.Version
                        Case "092"
                            .user환자평가표092 = New 환자평가표092(False)
                            .user환자평가표092.Dock = DockStyle.Fill
                            .user환자평가표092._mainForm = Me
                            .user환자평가표092.FormLoadChk = True
                        Case "091"
                            .user환자평가표091 = New 환자평가표091(False)
                            .user환자평가표091.Dock = DockStyle.Fill
                            .user환자평가표091.frmLtcDRG = Me
                            .user환자평가표091.FormLoadChk = True
                        Case "090"
                            .user환자평가표090 = New 환자평가표090(False)
                            .user환자평가표090.Dock = DockStyle.Fill
                            .user환자평가표090.frmLtcDRG = Me
                            .user환자평가표090.FormLoadChk = True
                        Case Else
                            .user환자평가표 = New 환자평가표(False)
                            .user환자평가표.Dock = DockStyle.Fill
                            .user환자평가표.frmLtcDRG = Me
                            .user환자평가표.FormLoadChk = True
                    End Select
                    .pnl환자평가표.Controls.Add(.user평가표)

                    ' When LtcDRGLoad returns False and .user평가표 is set, the comparison form is
                    ' closed and disposed and nothing is shown. When .user평가표 is Nothing, the
                    ' Select is left and the form is still positioned and shown.
                    If LtcDRGLoad(compareKey, compareKey.Ibymd, compareKey.Startymd, compareKey.Yuhyung, frmC, False) = False Then
                        If .user평가표 Is Nothing Then Exit Select
                        frmC.Close()
                        frmC.Dispose()
                        Call CompareFormClose()
                        Exit Sub
                    End If
                Case "폐렴점검표"
                    .user폐렴점검표 = New 폐렴점검표
                    .user폐렴점검표.frmLtcDRG = Me
                    .user폐렴점검표.Dock = DockStyle.Fill
                    .pnl폐렴점검표.Controls.Add(.user폐렴점검표)
                    .user폐렴점검표.PNEClear(False)
                    .user폐렴점검표.ADKey = compareKey

                    ' Start dates are compared as yyyyMMdd strings. From 20191101 onward
                    ' specifyLoad fills frmC; earlier dates use the control's own PNELoad.
                    If compareKey.Startymd >= "20191101" Then
                        Call specifyLoad(compareKey, compareKey.Ibymd, compareKey.Startymd, compareKey.Yuhyung, Me.tabDRG.SelectedTab.Text, False, "", 0, "", False, frmC)
                    Else
                        .user폐렴점검표.PNELoad(compareKey, compareKey.Ibymd, compareKey.Startymd, compareKey.Yuhyung)
                    End If
                Case "패혈증점검표"
                    .user패혈증점검표 = New 패혈증점검표
                    .user패혈증점검표._mainForm = Me
                    .user패혈증점검표.Dock = DockStyle.Fill
                    .pnl패혈증점검표.Controls.Add(.user패혈증점검표)
                    .user패혈증점검표.SEPClear(False)
                    .user패혈증점검표.ADKey = compareKey

                    If compareKey.Startymd >= "20191101" Then
                        Call specifyLoad(compareKey, compareKey.Ibymd, compareKey.Startymd, compareKey.Yuhyung, Me.tabDRG.SelectedTab.Text, False, "", 0, "", False, frmC)
                    Else
                        .user패혈증점검표.SEPLoad(compareKey, compareKey.Ibymd, compareKey.Startymd, compareKey.Yuhyung)
                    End If
                Case "체내출혈점검표"
                    .user체내출혈점검표 = New 체내출혈점검표
                    .user체내출혈점검표.frmLtcDRG = Me
                    .user체내출혈점검표.Dock = DockStyle.Fill
                    .pnl체내출혈점검표.Controls.Add(.user체내출혈점검표)
                    .user체내출혈점검표.HemClear(False)
                    .user체내출혈점검표.ADKey = compareKey

                    ' For 체내출혈점검표 there is no older-date loader, so assessments before 20191101
                    ' stay at the cleared state.
                    If compareKey.Startymd >= "20191101" Then
                        Call specifyLoad(compareKey, compareKey.Ibymd, compareKey.Startymd, compareKey.Yuhyung, Me.tabDRG.SelectedTab.Text, False, "", 0, "", False, frmC)
                    End If

            End Select

            ' frmC has not been shown yet, so it is not in OpenForms and survives this call; only
            ' a previously open comparison form is closed.
            Call CompareFormClose()

            .LtcDrgTagIndex = Me.tabDRG.SelectedTabIndex

            Call FormLoc(frmC)

            frmC.Show()
        End With

    End Sub

    ''' <summary>
    ''' Keeps an open comparison form docked to this form whenever this form moves.
    ''' </summary>
    Private Sub FrmLtcDrgMain_LocationChanged(sender As Object, e As EventArgs) Handles Me.LocationChanged

        Dim frmPT As System.Windows.Forms.Form = System.Windows.Forms.Application.OpenForms.Item("FrmLtcDRGComp")

        If frmPT Is Nothing = False Then

            Call FormLoc(frmPT)

        End If

    End Sub

    ''' <summary>
    ''' Example: with Left 100, Width 800, Top 50 and Height 700 here, the comparison form moves to
    ''' (900, 50) with height 700. Its width is left unchanged.
    ''' </summary>
    Private Sub FormLoc(ByVal CompForm As System.Windows.Forms.Form)
        Dim nTop As Integer = Me.Top
        Dim nLeft As Integer = Me.Left + Me.Width

        CompForm.Location = New Point(nLeft, nTop)

        CompForm.Height = Me.Height
    End Sub

    ''' <summary>
    ''' Mirrors the sender's patient tab selection onto this form's assessment control.
    ''' </summary>
    Private Sub PresTabPatient_SelectedChangeEvent(ByVal sender As Object, ByVal e As EventArgs)
        user평가표.tabPatient.SelectedTabIndex = CType(sender, DevComponents.DotNetBar.TabControl).SelectedTabIndex
    End Sub

    ''' <summary>
    ''' When a comparison form is open, both it and this form take the sender's patient tab index.
    ''' When none is open, neither is changed.
    ''' </summary>
    Private Sub sTabPatient_SelectedChangeEvent(ByVal sender As Object, ByVal e As EventArgs)

        Dim frmPT As System.Windows.Forms.Form = System.Windows.Forms.Application.OpenForms.Item("FrmLtcDRGComp")

        If frmPT Is Nothing = False Then

            Dim frmC As FrmLtcDRGComp = CType(frmPT, FrmLtcDRGComp)

            If Not frmPT Is Nothing Then
                frmC.user평가표.tabPatient.SelectedTabIndex = CType(sender, DevComponents.DotNetBar.TabControl).SelectedTabIndex
            End If

            user평가표.tabPatient.SelectedTabIndex = CType(sender, DevComponents.DotNetBar.TabControl).SelectedTabIndex

        End If

    End Sub

    ''' <summary>
    ''' The form is found by Name, then closed and disposed; nothing happens when none is open.
    ''' </summary>
    Private Sub CompareFormClose()
        Dim frm = System.Windows.Forms.Application.OpenForms.Item("FrmLtcDRGComp")

        If frm Is Nothing = False Then
            frm.Close()
            frm.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Checking fills dtiBeginYmd from ADKey.Startymd. "20240301" becomes 2024-03-01 and passes
    ''' IsDate, while an empty value gives 0000-00-00 and fails.
    ''' </summary>
    Private Sub chkChange_CheckedChanged(sender As Object, e As EventArgs) Handles chkChange.CheckedChanged
        If Not FormLoadChk Then

            Exit Sub

        Else

            If chkChange.Checked = True Then
                If Not IsDate(Format(Val(ADKey.Startymd), "0000-00-00")) Then
                    ' On failure the picker stays disabled, but the checkbox remains checked.
                    modCommon.Msg("시작일자를 확인하세요.!!", MessageBoxButtons.OK, 1, "")
                    Exit Sub
                Else
                    dtiBeginYmd.Enabled = True
                    dtiBeginYmd.Value = CDate(Format(Val(ADKey.Startymd), "0000-00-00"))
                End If
            Else
                ' Unchecking disables the picker and resets it to today, which is what GetStartYmd
                ' then returns.
                dtiBeginYmd.Enabled = False
                dtiBeginYmd.Value = Date.Now
            End If

        End If

    End Sub

    ''' <summary>
    ''' An open list form is closed and replaced with a fresh instance instead of being reused.
    ''' </summary>
    Private Sub btnAnalysisProgram_Click(sender As Object, e As EventArgs) Handles btnAnalysisProgram.Click
        Dim frmOpen As System.Windows.Forms.Form = System.Windows.Forms.Application.OpenForms("frmAnalysisProgramList")
        If frmOpen IsNot Nothing Then
            frmOpen.Close()
            frmOpen.Dispose()
            frmOpen = Nothing
        End If

        Dim frm As New frmAnalysisProgramList
        frm.Show()

    End Sub

    ''' <summary>
    ''' The form named "frmAnalysisProgram_Except" is closed if open. frmLtcDRGSetting is then shown
    ''' modally and disposed once it returns.
    ''' </summary>
    Private Sub btnPrtSet_Click(sender As Object, e As EventArgs) Handles btnPrtSet.Click

        Dim frmOpen As System.Windows.Forms.Form = System.Windows.Forms.Application.OpenForms("frmAnalysisProgram_Except")
        If frmOpen IsNot Nothing Then
            frmOpen.Close()
            frmOpen.Dispose()
            frmOpen = Nothing
        End If

        Dim frm As New frmLtcDRGSetting
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    ''' <summary>
    ''' Reloads the list so the new checkbox state applies.
    ''' </summary>
    Private Sub chkAllJinchal_CheckedChanged(sender As Object, e As EventArgs) Handles chkAllJinchal.CheckedChanged
        If FormLoadChk = False Then Exit Sub

        ListLoad()
    End Sub

    Private Sub btnEvaluationList_Click(sender As Object, e As EventArgs) Handles btnEvaluationList.Click
        Dim frmOpen As System.Windows.Forms.Form = System.Windows.Forms.Application.OpenForms("frmLtcEvaluationList")
        If frmOpen IsNot Nothing Then
            frmOpen.Close()
            frmOpen.Dispose()
        End If

        Dim frm As New frmLtcEvaluationList
        frm.Show()
    End Sub

    ''' <summary>
    ''' Exposes the start-date override to IDRGForm callers; GetStartYmd should be read only when
    ''' this is True.
    ''' </summary>
    Public ReadOnly Property StartYmdChanged As Boolean Implements IDRGForm.StartYmdChanged
        Get
            StartYmdChanged = chkChange.Checked
        End Get
    End Property
#Disable Warning IDE1006 ' 명명 스타일
    Public ReadOnly Property GetStartYmd As String Implements IDRGForm.GetStartYmd
#Enable Warning IDE1006 ' 명명 스타일
        Get
            ' Returned as yyyyMMdd so it compares as a string with the other date fields.
            GetStartYmd = dtiBeginYmd.Value.ToString("yyyyMMdd")
        End Get
    End Property

#Disable Warning IDE1006 ' 명명 스타일
    Public ReadOnly Property GetYmd As String Implements IDRGForm.GetYmd
#Enable Warning IDE1006 ' 명명 스타일
        Get
            GetYmd = dtpYmd.Value.ToString("yyyyMMdd")
        End Get
    End Property

    ''' <summary>
    ''' A patient must be selected first. The check then runs on a fresh record stamped with
    ''' MainVersion.
    ''' </summary>
    Private Sub btn환자군분류체계_Click(sender As Object, e As EventArgs) Handles btn환자군분류체계.Click

        If ADKey.Chart = "" Then
            modCommon.Msg("환자를 먼저 선택하세요.!!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        Dim ldlR As emrLtcDrgListRecord = New emrLtcDrgListRecord
        ldlR.init()

        ' patRecordSetting fills ldlR from the current assessment. A False result means no check
        ' runs.
        If user평가표.patRecordSetting(ldlR) Then
            ldlR.Version = MainVersion
            Call LtcDRGCheck(ldlR)
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' The title is the selected tab text followed by " 리스트", and the join line carries the year
    ''' and month from the combos. The print and Excel handlers share both.
    ''' </summary>
    Private Function GetPrintValues() As (pTitle As String, pJoinTxt As String)
        Dim pTitle As String = $"{tabDRG.SelectedTab.Text} 리스트"
        Dim pJoinTxt As String = $"조회년월: {cmbYy.Text}.{cmbMm.Text}"

        Return (pTitle, pJoinTxt)
    End Function

    Private Sub 리스트출력_Click(sender As Object, e As EventArgs) Handles 리스트출력.Click
        Dim printValues = GetPrintValues()
        clsSpreadPrint.EasyPrint(sprIbList, sprIbList.ActiveSheetIndex,
                                 printValues.pTitle, "", printValues.pJoinTxt, "",
                                 PrintOrientation.Auto, PrintHeader.Show, PrintHeader.Show,
                                 False, False)
    End Sub

    Private Sub 리스트엑셀저장_Click(sender As Object, e As EventArgs) Handles 리스트엑셀저장.Click
        Dim printValues = GetPrintValues()


        ' Colons are stripped because Windows file names cannot contain ':'.
        modComSpread.SaveExcel($"{printValues.pTitle} ({printValues.pJoinTxt})".Replace(":", ""), sprIbList, True)
    End Sub

    Private Sub btn화면저장_Click(sender As Object, e As EventArgs) Handles btn화면저장.Click
        ' Saves the current layout under LAYOUT_KEY; btn화면초기화 clears it under the same key.
        modCommon.SaveLayout(Me, LAYOUT_KEY)
    End Sub

    Private Sub btn화면초기화_Click(sender As Object, e As EventArgs) Handles btn화면초기화.Click
        modCommon.ClearLayout(Me, LAYOUT_KEY)
    End Sub


    Private Sub dtpYmd_ValueChanged(sender As Object, e As EventArgs) Handles dtpYmd.ValueChanged

    End Sub

    ''' <summary>
    ''' Reloads the list when the combo changes, but only after form load.
    ''' </summary>
    Private Sub cmbDong_SelectedValueChanged(sender As Object, e As EventArgs) Handles cmbDong.SelectedValueChanged
        If FormLoadChk = False Then Exit Sub
        ListLoad()
    End Sub

    ''' <summary>
    ''' Disposes the designer components container, then lets the base form release its own
    ''' resources even if that step throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
End Namespace
