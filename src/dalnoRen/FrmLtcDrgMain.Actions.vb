' Loads, saves, deletes and prints long-term-care evaluation and checklist records for the patient
' selected in the main form, and handles the search boxes and context menu of the admission list.
' Save and delete both branch on tabDRG.SelectedTabIndex: 0 is the evaluation and 1 to 3 are
' checklists. They act on ltcdrglist, then refresh the list colours, the form data and the history
' grid through HistoryLoadQuery. Deletes are soft: a row gets ldl_dc = '1' and is then excluded by
' every query here. MainVersion is compared as a string against "090" to choose between the older
' per-control save and delete calls and the newer path.
Imports cspModCommon.modCommon
Imports cspDrawPrint.clsPrn
Imports cspVarSetup
Imports MySql.Data.MySqlClient
Imports DevComponents.DotNetBar.Validator
Imports cspControls
Imports DevComponents.DotNetBar
Imports cspVarSetup.clsVarSetup
Imports System.Drawing.Printing
Imports cspModCommon
Imports cspModComSpread

Namespace dalnoRen
Partial Public Class FrmLtcDrgMain
    Inherits OfficeForm

    ''' <summary>
    ''' Fills sprHistory with the patient's non-deleted ltcdrglist rows whose ldl_index equals the
    ''' current tab index, ordered by admission date and then start date, newest first.
    ''' </summary>
    Friend Sub HistoryLoadQuery(ADKey As Structures.ADRGKey)
        Dim i As Integer
        Dim strQuery As String = ""
        Dim myData As DataTable
        Dim myDoc As String
        Dim myRole As String
        ' The tab index is used both as the ldl_index filter and to decide which grid columns are
        ' filled.
        Dim myTabIndex As Integer = tabDRG.SelectedTabIndex

        ' A blank chart returns before the grid is cleared, so the previous history stays visible.
        If Trim(ADKey.Chart) = "" Then Exit Sub

        sprHistory.Sheets(0).RowCount = 0
        ' For tabs 1 and 2 a ClsDRG insert method runs with saup and chart before the select, so
        ' anything it writes is part of the result; tabs 0 and 3 skip this step.
        Select Case myTabIndex
            Case 1
                With New ClsDRG
                    If Trim(ADKey.Chart) <> "" Then
                        .pneToLdlTableInsert(ADKey.Saup, ADKey.Chart)
                    End If
                End With
            Case 2
                With New ClsDRG
                    If Trim(ADKey.Chart) <> "" Then
                        .sepToLdlTableInsert(ADKey.Saup, ADKey.Chart)
                    End If
                End With
        End Select
        ' {0} is the escaped chart, {1} is the integer tab index and {2} is the Decryptsql
        ' expression for ldl_jumin aliased as ldljumin. ldl_etc4 and ldl_etc5 hold the cached code
        ' and name, and ldl_etc11 feeds the ADL column.
        strQuery = String.Format(
            " 
SELECT *, {2}, 
ldl_etc4 AS yscode, ldl_etc5 AS ysmyung, ldl_etc11 ADL 
FROM ltcdrglist 
WHERE ldl_chart = '{0}' 
AND ldl_index = '{1}' 
AND ldl_dc <> '1' 
ORDER BY ldl_ibymd DESC, ldl_startymd DESC ", MySqlHelper.EscapeString(ADKey.Chart), myTabIndex, Decryptsql("ldl_jumin", "ldljumin"))
        myData = My_SELECT(myCon, strQuery, WSREC.DBDir)
        If myData.Rows.Count > 0 Then
            ' The resolver maps header text to a column index through the hd delegate, so its
            ' Sheet must be set before hd is first called.
            Dim resolver As New ColumnIndexResolver(Nothing)
            resolver.Sheet = sprHistory.Sheets(0)
            Dim drg As New ClsDRG
            Dim hd As New ColHeaderFunc(Of String, Integer)(AddressOf resolver.GetColumnIndex)
            With resolver.Sheet
                ' The row count is set up front, and i is the grid row, advanced once per record.
                .RowCount = myData.Rows.Count
                For Each myRow As DataRow In myData.Rows
                    ' After ldlReadFromRs, several fields are overwritten with trimmed column
                    ' values; appending "" turns DBNull into an empty string before Trim.
                    Dim ldlR As Structures.emrLtcDrgListRecord = ldlReadFromRs(myRow)
                    myRole = ""
                    ldlR.Version = Trim(myRow("ldl_version") & "")
                    ldlR.Index = Trim(myRow("ldl_index") & "")
                    ldlR.Ymd = Trim(myRow("ldl_ymd") & "")
                    ldlR.Ibymd = Trim(myRow("ldl_ibymd") & "")
                    ldlR.Startymd = Trim(myRow("ldl_startymd") & "")
                    ' ldl_auto is the row key later used by the UPDATE statement.
                    ldlR.Auto = myRow("ldl_auto")
                    ldlR.Yuhyung = Trim(myRow("ldl_yuhyung") & "")
                    ' Only the evaluation tab (0) fills the code, name, ADL and total columns; the
                    ' other tabs read ldl_doctor into myRole instead.
                    If myTabIndex = 0 Then
                        ldlR.ysCode = Trim(myRow("ysCode") & "")
                        Dim 수가명칭 As String = Trim(myRow("ysMyung") & "")
                        ' When no code is cached, it is computed with LtcDRGSeek and the name is
                        ' looked up. Both are written back to ldl_etc4 and ldl_etc5 only if the
                        ' code is non-empty, so later loads read the stored values.
                        If Trim(ldlR.ysCode) = "" Then
                            ldlR.ysCode = drg.LtcDRGSeek(myCon, WSREC, ldlR.Ymd, ADKey.Saup, ADKey.Chart, ADKey.Yuhyung, ldlR.Ibymd, ldlR.Startymd, "", "", False, "", LDRGAppPath, "", False)
                            수가명칭 = modLtcDRG.ysMyungSeek(ldlR.ysCode, ldlR.Startymd)
                            If ldlR.ysCode <> "" Then
                                myDoc = " UPDATE ltcdrglist SET "
                                myDoc = myDoc & " ldl_etc4 = '" & MySqlHelper.EscapeString(ldlR.ysCode) & "', "
                                myDoc = myDoc & " ldl_etc5 = '" & MySqlHelper.EscapeString(If(수가명칭, "")) & "' "
                                myDoc = myDoc & " WHERE ldl_auto = " & ldlR.Auto & " "
                                myDoc = myDoc & " AND ldl_dc <> '1' "
                                My_EXECUTE(myCon, myDoc, WSREC.DBDir)
                            End If
                        End If
                        .Cells(i, hd("수가코드")).Value = ldlR.ysCode
                        .Cells(i, hd("수가명칭")).Value = 수가명칭
                        ' The ADL column is located by its key through Columns rather than through
                        ' the header resolver.
                        .Cells(i, .Columns("ADL").Index).Value = Trim(myRow("ADL") & "")
                        ' The total is computed from the ActivityScores that ldlReadFromRs filled.
                        .Cells(i, hd("총점수")).Value = modLtcDRG.GetAdlSum(ldlR.ActivityScores)
                    Else
                        myRole = Trim(myRow("ldl_doctor") & "")
                    End If
                    ldlR.Tester = Trim(myRow("ldl_tester") & "")
                    ' The full record is kept in the Tag of the row's first cell, so other
                    ' handlers can get it from a grid row.
                    .Cells(i, 0).Tag = ldlR
                    ' Dates are 8-digit yyyymmdd strings; for example, "20191101" is shown as
                    ' "2019-11-01".
                    .Cells(i, .Columns("작성일자").Index).Value = vbFormat(ldlR.Ymd, "0000-00-00")
                    .Cells(i, hd("입원일자")).Value = vbFormat(ldlR.Ibymd, "0000-00-00")
                    .Cells(i, hd("시작일자")).Value = vbFormat(ldlR.Startymd, "0000-00-00")
                    ' The type is zero-padded to two digits; for example, "3" becomes "03".
                    .Cells(i, hd("유형")).Value = vbFormat(ldlR.Yuhyung, "00")
                    ' Dates are fixed-width yyyymmdd strings, so string comparison orders them
                    ' correctly. Checklist rows starting before 20191101 use the opposite meaning
                    ' of codes 0 and 1. On the evaluation tab myRole stays empty and no role is
                    ' shown.
                    If ldlR.Index > "0" AndAlso ldlR.Startymd < "20191101" Then
                        Select Case Trim(myRole)
                            Case "0"
                                myRole = "의사"
                            Case "1"
                                myRole = "간호사"
                        End Select
                    Else
                        ' For example, a checklist starting 20200115 with ldl_doctor "0" takes
                        ' this branch and shows 간호사.
                        Select Case Trim(myRole)
                            Case "0"
                                myRole = "간호사"
                            Case "1"
                                myRole = "의사"
                        End Select
                    End If
                    .Cells(i, hd("담당")).Value = myRole
                    .Cells(i, hd("측정자")).Value = ldlR.Tester
                    i = i + 1
                Next
            End With
            drg = Nothing
        End If
        myData.Dispose()
        myData = Nothing
    End Sub

    ''' <summary>
    ''' Enter pads the typed chart number to 8 digits ("123" becomes "00000123") and searches column
    ''' 0 of the list; non-numeric text becomes "00000000" through Val.
    ''' </summary>
    Private Sub txtChart_KeyDown(sender As Object, e As KeyEventArgs) Handles txtChart.KeyDown
        If e.KeyCode = Keys.Enter Then
            SpreadSeek(sprIbList, 0, Format(Val(txtChart.Text), "00000000"), False)
        End If
    End Sub

    ''' <summary>
    ''' Enter searches column 2 of the list for the trimmed name.
    ''' </summary>
    Private Sub txtSuname_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSuname.KeyDown
        If e.KeyCode = Keys.Enter Then
            SpreadSeek(sprIbList, 2, Trim(txtSuname.Text), False)
        End If
    End Sub

    ''' <summary>
    ''' Both search boxes hide and empty themselves when they lose focus, so each right-click starts
    ''' with a blank box.
    ''' </summary>
    Private Sub txtChart_Leave(sender As Object, e As EventArgs) Handles txtChart.Leave
        txtChart.Visible = False
        txtChart.Text = ""
    End Sub

    Private Sub txtSuname_Leave(sender As Object, e As EventArgs) Handles txtSuname.Leave
        txtSuname.Visible = False
        txtSuname.Text = ""
    End Sub

    ''' <summary>
    ''' SpreadSort runs on every click. A right-click on header 0 or 2 places the matching search
    ''' box over that header. A right-click on a body row makes the row active and opens the context
    ''' menu with 출력 shown and 점검표비교 hidden.
    ''' </summary>
    Private Sub sprIbList_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprIbList.CellClick
        SpreadSort(sender, e)
        If e.Button = MouseButtons.Right Then
            If e.ColumnHeader Then
                Select Case e.Column
                    Case 0
                        SprHeader_Ctrl(sprIbList, 0, txtChart, 0)
                        txtChart.Visible = True
                        txtChart.Focus()
                    Case 2
                        SprHeader_Ctrl(sprIbList, 2, txtSuname, 0)
                        txtSuname.Visible = True
                        txtSuname.Focus()
                End Select
            Else
                sprIbList.ActiveSheet.SetActiveCell(e.Row, 0)
                출력.Visible = True
                점검표비교.Visible = False
                Me.ContextMenu.Show(MousePosition)
            End If
        End If
    End Sub

    ''' <summary>
    ''' FormLoadChk keeps sheet changes made during loading from triggering setup and a list reload.
    ''' </summary>
    Private Sub sprIbList_ActiveSheetChanged(sender As Object, e As EventArgs) Handles sprIbList.ActiveSheetChanged
        If FormLoadChk Then
            spreadSetting()
            ListLoad()
        End If
    End Sub

#Region " Save "
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If Trim(ADKey.Chart) = "" Then
            Msg("환자를 선택하세요.!!")
            Exit Sub
        End If
        ADRGDelete()
    End Sub

    ''' <summary>
    ''' Does nothing more when the tab's delete fails. On success it resets Endd, reloads the list,
    ''' colours, form data and history, then shows a red toast for 3000 ms.
    ''' </summary>
    Private Sub ADRGDelete()
        Dim DeleteTrue As Boolean = False
        Select Case tabDRG.SelectedTabIndex
            Case 0
                DeleteTrue = LtcDRGDelete()
            Case 1
                ' For checklists of versions before "090", success of either delete counts as
                ' success.
                DeleteTrue = specifyDelete(1, user폐렴점검표.ADKey)
                ' String comparison works here because versions are three-digit strings; for
                ' example, "085" < "090".
                If MainVersion < "090" Then
                    If user폐렴점검표.PNEDelete() Then DeleteTrue = True
                End If
                If DeleteTrue Then user폐렴점검표.PNEClear(False)
            Case 2
                DeleteTrue = specifyDelete(2, user패혈증점검표.ADKey)
                If MainVersion < "090" Then
                    If user패혈증점검표.SEPDelete() Then DeleteTrue = True
                End If
                If DeleteTrue Then user패혈증점검표.SEPClear(False)
            Case 3
                ' Tab 3 deletes only at version "090" or later; below that DeleteTrue stays False.
                If MainVersion >= "090" Then
                    DeleteTrue = specifyDelete(3, user체내출혈점검표.ADKey)
                    If DeleteTrue Then user체내출혈점검표.HemClear(False)
                End If
        End Select
        If DeleteTrue Then
            ADKey.Endd = 0
            ListLoad()
            ListColorSet()
            DataLoad("", "", "")
            HistoryLoadQuery(ADKey)
            ToastNotification.Show(Me, vbCrLf & "   삭제되었습니다.   " & vbCrLf, Nothing, 3000,
                                   eToastGlowColor.Red, eToastPosition.MiddleCenter)
        End If
    End Sub

    ''' <summary>
    ''' Maps indexes 1 to 3 to a form name and returns False for any other index. It then asks for
    ''' confirmation, applies the completed-record rule, locates the row, checks the signature and
    ''' finally soft-deletes the row.
    ''' </summary>
    Private Function specifyDelete(ByVal Index As Integer, ByVal aKey As Structures.ADRGKey) As Boolean
        Dim myDoc As String
        Dim formName As String
        Dim ldlAuto As Double
        Select Case Index
            Case 1
                formName = "폐렴점검표"
            Case 2
                formName = "패혈증점검표"
            Case 3
                formName = "체내출혈점검표"
            Case Else
                Return False
        End Select
        If Msg(aKey.Suname & "님의 " & formName & "를 삭제하시겠습니까?", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then
            Return False
        End If

        If chkEnd.Checked Then
            ' A completed record is refused to users whose Part is not "9", and also to Part "9"
            ' users whose Bu is "11"; everyone else gets a second confirmation.
            If Trim(LusrR.Part) <> "9" Or (Trim(LusrR.Part) = "9" And Trim(LusrR.Bu) = "11") Then
                Msg("완료된 " & formName & "는 삭제할 수 없습니다.!!")
                Return False
            End If
            If Msg("완료된 " & formName & "를 삭제하시겠습니까?", MessageBoxButtons.YesNo, 2, "") = DialogResult.No Then
                Return False
            End If
        End If

        ' ldlAutoSeek finds the row for the key and index; 0 means no row, and the function
        ' returns False without a message.
        ldlAuto = ldlAutoSeek(aKey.Saup, aKey.Chart, aKey.Yuhyung, aKey.Ibymd, aKey.Startymd, Index, "", "", "")
        If ldlAuto = 0 Then
            Return False
        End If
        ' The signature is checked only after a row has been found, so no signing happens when
        ' there is nothing to delete.
        If Not LtcDRGSign_OK(aKey.Ymd) Then
            Msg("사인을 하셔야 삭제할 수 있습니다.!!")
            Return False
        End If

        ' The row is kept but marked with ldl_dc = '1', the user, the sign and a 14-digit
        ' timestamp; every query in this class skips rows where ldl_dc is '1'.
        myDoc = " UPDATE ltcdrglist SET "
        myDoc = myDoc & " ldl_dc = '1', "
        myDoc = myDoc & " ldl_dcuser = '" & MySqlHelper.EscapeString(If(LusrR.ID, "")) & "', "
        myDoc = myDoc & " ldl_dcsign = '" & MySqlHelper.EscapeString(If(EMRSignAuto, "")) & "', "
        myDoc = myDoc & " ldl_dcdate = DATE_FORMAT(now(), '%Y%m%d%H%i%s') "
        myDoc = myDoc & " WHERE ldl_auto = " & ldlAuto & " "
        My_EXECUTE(myCon, myDoc, WSREC.DBDir)
        Return True

    End Function

    ''' <summary>
    ''' Same as Save, but passes True, which ADRGSave stores in LusrR.certSave before dispatching.
    ''' </summary>
    Private Sub btnEMRCERT_Click(sender As Object, e As EventArgs) Handles btnEMRCERT.Click
        If Trim(ADKey.Chart) = "" Then
            Msg("환자를 선택하세요.!!")
            Exit Sub
        End If
        ADRGSave(True)
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If Trim(ADKey.Chart) = "" Then
            Msg("환자를 선택하세요.!!")
            Exit Sub
        End If
        ADRGSave()
    End Sub

    Private Function ADRGSave(Optional ByVal EMRCertTrue As Boolean = False) As Boolean
        Dim SaveOk As Boolean = False
        LusrR.certSave = EMRCertTrue
        Select Case tabDRG.SelectedTabIndex
            Case 0
                SaveOk = LtcDRGSave()
            Case 1
                ' For tabs 1 and 2, SaveOk follows specifySave. The older-version PNESave or
                ' SEPSave call and the control clear run only after that succeeds.
                If specifySave(1) Then
                    SaveOk = True
                    If MainVersion < "090" Then
                        user폐렴점검표.PNESave()
                    End If
                    user폐렴점검표.PNEClear(False)
                End If
            Case 2
                If specifySave(2) Then
                    SaveOk = True
                    If MainVersion < "090" Then
                        If user패혈증점검표.SEPSave() Then SaveOk = True
                    End If
                    user패혈증점검표.SEPClear(False)
                End If
            Case 3
                SaveOk = specifySave(3)
                If SaveOk Then
                    user체내출혈점검표.HemClear(False)
                End If
        End Select
        ' Unlike delete, a successful save does not call ListLoad; it refreshes colours, form data
        ' and history, then shows a blue toast.
        If SaveOk Then
            ListColorSet()
            DataLoad("", "", "")
            HistoryLoadQuery(ADKey)
            ToastNotification.Show(Me, vbCrLf & "   저장되었습니다.   " & vbCrLf, Nothing, 3000,
                                   eToastGlowColor.Blue, eToastPosition.MiddleCenter)
        End If
        Return SaveOk
    End Function

    ''' <summary>
    ''' A signature is needed only when Setup240 is "Y" and NOSIGN is false.
    ''' </summary>
    Private Function LtcDRGSign_OK(Ymd As String) As Boolean
        ' With LtcEMRLoginSign set, the stored EMRSignAuto must be a positive number under Val.
        ' Otherwise the result of clsSign.Request, which is given the user, date and EMRSignAuto,
        ' decides.
        If UCase(WSREC.Setup240) = "Y" And Not NOSIGN Then
            If WSREC.LtcEMRLoginSign Then
                Return Val(EMRSignAuto) > 0
            Else
                Return clsSign.Request(LusrR, Ymd, "장기요양점검표", "", EMRSignAuto, "", "0")
            End If
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Below "090" it returns True without a dialog. Otherwise, if BaseSetting accepts the record,
    ''' the analysis form is shown modally and CanSave is returned; on save the ByRef record is
    ''' replaced by the dialog's record, so the caller sees the edits. If BaseSetting fails, it
    ''' returns True.
    ''' </summary>
    Friend Function LtcDRG090_AnalysisProgram(ByRef ldlR As Structures.emrLtcDrgListRecord) As Boolean
        If MainVersion < "090" Then
            Return True
        End If
        Using frmAnalysis As New frmAnalysisProgram
        With frmAnalysis
            If .BaseSetting(ldlR) Then
                .ShowDialog()
                If .CanSave Then ldlR = .DrgListRecord
                Return .CanSave
            Else
                Return True
            End If

        End With
        End Using
    End Function

    ''' <summary>
    ''' Skipped for an empty chart or a version before "090". Any open frmLtcDRGCheck is closed and
    ''' disposed first, so only one instance exists; the new one runs Check_Grade before it is
    ''' shown.
    ''' </summary>
    Private Sub LtcDRGCheck(ldlR As Structures.emrLtcDrgListRecord)
        Dim myForm As Form
        If ldlR.Chart = "" Or MainVersion < "090" Then
            Exit Sub
        End If

        myForm = Application.OpenForms("frmLtcDRGCheck")

        If myForm IsNot Nothing Then  '폼이 null 이 아니면 = 폼이 로드되어 있으면....
            myForm.Close() ' 폼을 종료시키고....
            myForm.Dispose()
            myForm = Nothing
        End If

        With New frmLtcDRGCheck(ldlR)
            .Check_Grade()
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Returns True unless baselist has a row with gubun 'LTC' and code '환자군분류체계'.
    ''' </summary>
    Private Function UseBunryuCheck() As Boolean
        Dim myDoc As String
        Dim BunryuTrue As Boolean = True
        Dim mydata As DataTable
        myDoc = " SELECT 1 FROM baselist "
        myDoc = myDoc & " WHERE bl_gubun = 'LTC' "
        myDoc = myDoc & " AND bl_code = '환자군분류체계' "
        mydata = My_SELECT(myCon, myDoc, WSREC.DBDir)
        If mydata.Rows.Count > 0 Then BunryuTrue = False
        mydata.Dispose()
        Return BunryuTrue
    End Function

    ''' <summary>
    ''' Each Exit Function leaves the result at its default of False. Endd is recomputed from
    ''' chkEnd, and only Part "9" users may delete a completed evaluation, without the Bu check or
    ''' second prompt that specifyDelete applies. On success it clears the evaluation control and
    ''' resets dtpYmd to now.
    ''' </summary>
    Friend Function LtcDRGDelete() As Boolean
        Dim myDoc As String
        Dim ldlAuto As Double
        If Msg(ADKey.Suname & "님의 환자평가표를 삭제하시겠습니까?", MessageBoxButtons.YesNo, , "") = DialogResult.No Then Exit Function
        ADKey.Endd = 0
        If chkEnd.Checked Then ADKey.Endd = 1
        If Trim(LusrR.Part) <> "9" And ADKey.Endd = 1 Then
            Msg("완료된 환자점검표는 삭제할 수 없습니다.!!")
            Exit Function
        End If
        ldlAuto = ldlAutoSeek(ADKey.Saup, ADKey.Chart, ADKey.Yuhyung, ADKey.Ibymd, ADKey.Startymd, 0, "", "", "")
        If ldlAuto = 0 Then Exit Function
        If Not LtcDRGSign_OK(ADKey.Ymd) Then
            Msg("사인을 하셔야 삭제할 수 있습니다.!!")
            Exit Function
        End If

        myDoc = " UPDATE ltcdrglist SET "
        myDoc = myDoc & " ldl_dc = '1', "
        myDoc = myDoc & " ldl_dcuser = '" & MySqlHelper.EscapeString(If(LusrR.ID, "")) & "', "
        myDoc = myDoc & " ldl_dcsign = '" & MySqlHelper.EscapeString(If(EMRSignAuto, "")) & "', "
        myDoc = myDoc & " ldl_dcdate = DATE_FORMAT(now(), '%Y%m%d%H%i%s') "
        myDoc = myDoc & " WHERE ldl_auto = " & ldlAuto & " "
        My_EXECUTE(myCon, myDoc, WSREC.DBDir)
        LtcDRGDelete = True
        user평가표.LtcDRGClear(False)
        dtpYmd.Value = Date.Now

    End Function

    ''' <summary>
    ''' Removing the Enter handler before adding it keeps repeated calls on the same control from
    ''' attaching it twice. The message is skipped when empty, and a non-negative SelectTabIndex
    ''' switches the evaluation control's tabPatient page.
    ''' </summary>
    Friend Sub ErrCheck(errMsg As String, myCtrl As Control, Optional ByVal SelectTabIndex As Integer = -1)
        RemoveHandler myCtrl.Enter, AddressOf EraseHighLight   '포커스 움직이면 하이라이트 지워지는 것을 안할라면
        HighLightControl = myCtrl
        If errMsg <> "" Then
            Msg(errMsg)
        End If
        If SelectTabIndex > -1 Then
            user평가표.tabPatient.SelectedTabIndex = SelectTabIndex
        End If
        Highlighter.SetHighlightColor(myCtrl, eHighlightColor.Red)
        AddHandler myCtrl.Enter, AddressOf EraseHighLight       '포커스 움직이면 하이라이트 지워지는 것을 안할라면
    End Sub

    ''' <summary>
    ''' Runs when the highlighted control gains focus; it forgets the stored control and removes its
    ''' red highlight.
    ''' </summary>
    Private Sub EraseHighLight(sender As Object, e As EventArgs)
        HighLightControl = Nothing
        Highlighter.SetHighlightColor(CType(sender, Control), eHighlightColor.None)
    End Sub

#End Region

#Region " Print "
    ''' <summary>
    ''' When a chart is selected and Setup247 is not "S", the user is offered a save first.
    ''' Answering No still prints, but a failed save stops printing. UsePrintDialog is False only
    ''' when the sender is btnPrint itself.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Dim okTrue As Boolean = True
        If Trim(ADKey.Chart) <> "" And UCase(WSREC.Setup247) <> "S" Then  '저장이 않된 상태?...
            If Msg("저장하시겠습니까?", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                okTrue = ADRGSave()
            End If
        End If
        If okTrue Then
            LDRGPrint(IIf(sender.Name = btnPrint.Name, False, True))
        End If
    End Sub

    ''' <summary>
    ''' Trim converts the tab index to a string for LtcDrgPrint; the other arguments come from the
    ''' current ADKey and MainVersion.
    ''' </summary>
    Private Sub LDRGPrint(Optional ByVal UsePrintDialog As Boolean = False)
        With New ClsDRG
            .LtcDrgPrint(
                Trim(tabDRG.SelectedTabIndex),
                ADKey.Ymd,
                ADKey.Chart,
                ADKey.Yuhyung,
                ADKey.Ibymd,
                ADKey.Startymd,
                MainVersion,
                UsePrintDialog)
        End With
    End Sub

    ''' <summary>
    ''' Raises a simulated left double-click on the active list cell so that row is loaded by the
    ''' double-click handler, then prints without a dialog.
    ''' </summary>
    Private Sub 출력_Click(sender As Object, e As EventArgs) Handles 출력.Click
        With sprIbList.ActiveSheet
            sprIbList_CellDoubleClick(sender, New FarPoint.Win.Spread.CellClickEventArgs(sprIbList.GetRootWorkbook(), .ActiveRowIndex, .ActiveColumnIndex, 0, 0, MouseButtons.Left, False, False))
        End With
        LDRGPrint(False)
    End Sub

#End Region

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Close()

    End Sub

    ''' <summary>
    ''' Requires a selected chart, closes any open FrmLtcDRGNsLoad, then opens a new one non-modally
    ''' with the current ADKey.
    ''' </summary>
    Private Sub btnNS_Click(sender As Object, e As EventArgs) Handles btnNS.Click
        Dim myForm As Form
        If Trim(ADKey.Chart) = "" Then
            Msg("환자를 선택하세요.!!")
            Exit Sub
        End If

        myForm = Application.OpenForms("FrmLtcDRGNsLoad")

        If myForm IsNot Nothing Then  '폼이 null 이 아니면 = 폼이 로드되어 있으면....
            myForm.Close() ' 폼을 종료시키고....
        End If
        With New FrmLtcDRGNsLoad(ADKey)
            .Show()
        End With


    End Sub

    Private Sub cmbDong_DropDownClosed(sender As Object, e As EventArgs) Handles cmbDong.DropDownClosed
    End Sub

    ''' <summary>
    ''' The ward combo is refilled every time its list opens; Enter in it reloads the admission
    ''' list.
    ''' </summary>
    Private Sub cmbDong_DropDown(sender As Object, e As EventArgs) Handles cmbDong.DropDown
        modLtcDRGSeek.DongComboSet(cmbDong)
    End Sub

    Private Sub cmbDong_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbDong.KeyDown
        If e.KeyCode = Keys.Enter Then
            ListLoad()
        End If
    End Sub

    ''' <summary>
    ''' With no chart, tabPatient returns to page 0 and is disabled. With a chart, it is enabled
    ''' only when Setup247 is not "S"; otherwise its state is left unchanged.
    ''' </summary>
    Private Sub lblChart_TextChanged(sender As Object, e As EventArgs) Handles lblChart.TextChanged
        If Trim(ADKey.Chart) = "" Then
            user평가표.tabPatient.SelectedTabIndex = 0
            user평가표.tabPatient.Enabled = False
        Else
            If UCase(WSREC.Setup247) <> "S" Then  '완료기능 사용유무...
                user평가표.tabPatient.Enabled = True
            End If
        End If
    End Sub


End Class

End Namespace
