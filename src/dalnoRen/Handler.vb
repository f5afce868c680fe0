' Partial class code for the user평가표정보조회 user control that fills form fields from records and from
' the vs table, and reacts to edits on its info panel. 유치도뇨관삽입기간_Setting copies up to ten pairs of
' insert and remove dates into fixed pickers. VitalSignData_Matching puts the newest blood
' pressure, weight and height values in a date range into text boxes. The picker and check box
' handlers branch on lblinfoTitle.Text and do nothing while LoadChk is False. Dragging the title
' label moves the whole control, using isDragging and dragStartPoint, which are set on mouse down
' and cleared on mouse up.
Imports cspModCommon

Namespace dalnoRen
Partial Public Class user평가표정보조회
    Inherits UserControl


    ''' <summary>
    ''' Clears every slot first, so slots past the list's length keep no earlier dates. Entry ix
    ''' goes to slot ix + 1: with three records, slots 1 to 3 are filled and 4 to 10 stay cleared,
    ''' and entries past the tenth match no Case and are not shown.
    ''' </summary>
    Private Sub 유치도뇨관삽입기간_Setting(ctlL As List(Of catheterListRecord), insDay As Integer)
        유치도뇨관삽입기간_Clear()
        For ix As Integer = 0 To ctlL.Count - 1
            Select Case ix + 1
                Case 1
                    With _controls
                        ' A date is written only when isDates accepts it; otherwise the picker
                        ' text is set to Nothing, which blanks it.
                        .DateInput1_1.Text = If(isDates(ctlL(ix).insYmd), ctlL(ix).insYmd.Dtrim(), Nothing)
                        .E3g12DateTimeInput.Text = If(isDates(ctlL(ix).remYmd), ctlL(ix).remYmd.Dtrim(), Nothing)
                    End With
                Case 2
                    With _controls
                        .E3g21DateTimeInput.Text = If(isDates(ctlL(ix).insYmd), ctlL(ix).insYmd.Dtrim(), Nothing)
                        .E3g22DateTimeInput.Text = If(isDates(ctlL(ix).remYmd), ctlL(ix).remYmd.Dtrim(), Nothing)
                    End With
                Case 3
                    With _controls
                        .StartDateInput3_1.Text = If(isDates(ctlL(ix).insYmd), ctlL(ix).insYmd.Dtrim(), Nothing)
                        .StartDateInput3_2.Text = If(isDates(ctlL(ix).remYmd), ctlL(ix).remYmd.Dtrim(), Nothing)
                    End With
                Case 4
                    With _controls
                        .ExpiryDateInput4_1.Text = If(isDates(ctlL(ix).insYmd), ctlL(ix).insYmd.Dtrim(), Nothing)
                        .ExpiryDateInput4_2.Text = If(isDates(ctlL(ix).remYmd), ctlL(ix).remYmd.Dtrim(), Nothing)
                    End With
                Case 5
                    With _controls
                        .E3g51DateTimeInput.Text = If(isDates(ctlL(ix).insYmd), ctlL(ix).insYmd.Dtrim(), Nothing)
                        .E3g52DateTimeInput.Text = If(isDates(ctlL(ix).remYmd), ctlL(ix).remYmd.Dtrim(), Nothing)
                    End With
                Case 6
                    With _controls
                        .E3g61DateTimeInput.Text = If(isDates(ctlL(ix).insYmd), ctlL(ix).insYmd.Dtrim(), Nothing)
                        .E3g62DateTimeInput.Text = If(isDates(ctlL(ix).remYmd), ctlL(ix).remYmd.Dtrim(), Nothing)
                    End With
                Case 7
                    With _controls
                        .E3g71DateTimeInput.Text = If(isDates(ctlL(ix).insYmd), ctlL(ix).insYmd.Dtrim(), Nothing)
                        .E3g72DateTimeInput.Text = If(isDates(ctlL(ix).remYmd), ctlL(ix).remYmd.Dtrim(), Nothing)
                    End With
                Case 8
                    With _controls
                        .E3g81DateTimeInput.Text = If(isDates(ctlL(ix).insYmd), ctlL(ix).insYmd.Dtrim(), Nothing)
                        .E3g82DateTimeInput.Text = If(isDates(ctlL(ix).remYmd), ctlL(ix).remYmd.Dtrim(), Nothing)
                    End With
                Case 9
                    With _controls
                        .E3g91DateTimeInput.Text = If(isDates(ctlL(ix).insYmd), ctlL(ix).insYmd.Dtrim(), Nothing)
                        .E3g92DateTimeInput.Text = If(isDates(ctlL(ix).remYmd), ctlL(ix).remYmd.Dtrim(), Nothing)
                    End With
                Case 10
                    With _controls
                        .E3g101DateTimeInput.Text = If(isDates(ctlL(ix).insYmd), ctlL(ix).insYmd.Dtrim(), Nothing)
                        .E3g102DateTimeInput.Text = If(isDates(ctlL(ix).remYmd), ctlL(ix).remYmd.Dtrim(), Nothing)
                    End With
            End Select
        Next
        ' insDay is shown in txtE3g_11 whatever the list holds, even when it is empty.
        CType(_controls.txtE3g_11, TextBox).Text = insDay

    End Sub
    ''' <summary>
    ''' Keeps the start and end pickers a fixed number of days apart for two titles, 5 for "영양섭취방법"
    ''' and 6 for "영양실시"; any other title leaves both pickers untouched.
    ''' </summary>
    Private Sub IOSheet_dtiSetting(CtrlName As String)
        Dim iDay = 0

        Select Case lblinfoTitle.Text
            Case "영양섭취방법"
                iDay = 5
            Case "영양실시"
                iDay = 6
            Case Else
                Exit Sub
        End Select

        ' CtrlName names the picker that was edited, and the other picker is moved: with "영양실시"
        ' and an end date of the 10th, the start becomes the 4th.
        Select Case CtrlName
            Case dtiInfoSymd.Name
                dtiInfoEymd.Value = dtiInfoSymd.Value.AddDays(iDay)
            Case dtiInfoEymd.Name
                dtiInfoSymd.Value = dtiInfoEymd.Value.AddDays(-iDay)
        End Select
    End Sub

    ''' <summary>
    ''' Repeats the span adjustment when the end picker loses focus; sender.Name is resolved
    ''' late-bound on Object.
    ''' </summary>
    Private Sub dtiInfoEymd_Leave(sender As Object, e As EventArgs) Handles dtiInfoEymd.Leave
        If LoadChk = False Then Exit Sub
        IOSheet_dtiSetting(sender.Name)
    End Sub

    Private Sub dtiInfoEymd_ValueChanged(sender As Object, e As EventArgs) Handles dtiInfoEymd.ValueChanged
        ' The Focused check limits this to edits made while the user is on the picker, so values
        ' set from code do not start the adjustment.
        If LoadChk = False OrElse sender.Focused = False Then Exit Sub
        IOSheet_dtiSetting(sender.Name)
    End Sub

    ''' <summary>
    ''' Reads rows for one chart between sDt and eDt inclusive and fills three groups, each from the
    ''' newest row, ordered by vs_ymd only, whose column is non-empty. If that newest value is not
    ''' numeric, the group is left as it was and older rows are not tried. A filled group has its
    ''' button colored DarkBlue.
    ''' </summary>
    Public Sub VitalSignData_Matching(Chart As String, sDt As Date, eDt As Date)
        Dim SQL As String = "Select vs_ymd, vs_time, vs_hulap1, vs_hulap2, vs_weight, CAST(IFNULL(vs_cheon, 0) As Double) vs_cheon, vs_height, vs_spo2 FROM vs "
        ' Backslashes and single quotes in Chart are doubled so the value stays inside the quoted
        ' SQL literal.
        SQL += " WHERE vs_chart = '" & Replace(Replace(Chart, "\", "\\"), "'", "''") & "'"
        ' yyyyMMdd strings are fixed width and zero padded, so comparing them as text orders them
        ' the same as the dates.
        SQL += " AND vs_ymd >= '" & Format(sDt, "yyyyMMdd") & "' "
        SQL += " AND vs_ymd <= '" & Format(eDt, "yyyyMMdd") & "' "
        SQL += " AND vs_etc3 = '1' "
        SQL += " AND vs_dc <> '1' "
        Dim DtTbl As DataTable = modCommon.My_SELECT(modCommon.myCon, SQL, modCommon.WSREC.DBDir)
        If DtTbl.Rows.Count > 0 Then
            Dim rowsDr() As DataRow = Nothing
            Dim sYmd As String = Nothing

            ' Both pressure values must be non-empty in the same row.
            rowsDr = DtTbl.Select("vs_hulap1 <> '' AND vs_hulap2 <> '' ", "vs_ymd DESC")
            If rowsDr.Length > 0 Then
                sYmd = Trim(rowsDr(0)("vs_ymd") & "")
                Dim Val1 = Trim(rowsDr(0)("vs_hulap1") & "")
                Dim Val2 = Trim(rowsDr(0)("vs_hulap2") & "")
                If IsNumeric(Val1) = True And IsNumeric(Val2) = True Then
                    CType(_controls.txtA9H, TextBox).Text = Val2
                    CType(_controls.txtA9L, TextBox).Text = Val1
                    CType(_controls.btnA9, Control).BackColor = Color.DarkBlue
                End If
            End If

            rowsDr = DtTbl.Select("vs_weight <> ''", "vs_ymd DESC")
            If rowsDr.Length > 0 Then
                sYmd = Trim(rowsDr(0)("vs_ymd") & "")
                Dim Val1 = Trim(rowsDr(0)("vs_weight") & "")
                If IsNumeric(Val1) = True Then
                    ' The picker gets the date of the row the weight came from; sYmd is reassigned
                    ' for each group, so it always matches that group's row.
                    _controls.optH21a_1.Checked = True
                    CType(_controls.txtH21b_1, TextBox).Text = Val1
                    _controls.H21bDateTimeInput.Value = Set_Date(sYmd)
                    CType(_controls.btnH21b, Control).BackColor = Color.DarkBlue
                End If
            End If
            rowsDr = DtTbl.Select("vs_height <> ''", "vs_ymd DESC")
            If rowsDr.Length > 0 Then
                sYmd = Trim(rowsDr(0)("vs_ymd") & "")
                Dim Val1 = Trim(rowsDr(0)("vs_height") & "")
                If IsNumeric(Val1) = True Then
                    _controls.optH23a_1.Checked = True
                    CType(_controls.txtH23b_1, TextBox).Text = Val1
                    _controls.H23bDateTimeInput.Value = Set_Date(sYmd)
                    CType(_controls.btnH23b, Control).BackColor = Color.DarkBlue
                End If
            End If


        End If

        DtTbl.Dispose()
        DtTbl = Nothing
    End Sub

    ''' <summary>
    ''' Only hides the control, which leaves its field values in place for when it is shown again.
    ''' </summary>
    Private Sub btnInfoExit_Click(sender As Object, e As EventArgs) Handles btnInfoExit.Click
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' For "HbA1c", the check state is stored in BaseListData and chkCheck1 is cleared. Clearing it
    ''' raises chkCheck1_CheckedChanged, which stores False in HbA1c채혈일자, so at most one of the two
    ''' flags stays True. For "영양섭취방법", the case falls through to reload the list for the title; any
    ''' other title is ignored.
    ''' </summary>
    Private Sub chkEtcCc_CheckedChanged(sender As Object, e As EventArgs) Handles chkEtcCc.CheckedChanged
        If LoadChk = False Then Exit Sub
        Select Case Trim(lblinfoTitle.Text)
            Case "HbA1c"
                BaseListData.장기요양점검표.HbA1c처방일자 = chkEtcCc.Checked
                If chkEtcCc.Checked = True Then chkCheck1.Checked = False
                Exit Sub
            Case "영양섭취방법"
            Case Else
                Exit Sub
        End Select
        InfoListLoad(lblinfoTitle.Text)
    End Sub

    ''' <summary>
    ''' Mirror of chkEtcCc_CheckedChanged for HbA1c채혈일자; unchecking chkEtcCc here in turn writes
    ''' False to HbA1c처방일자.
    ''' </summary>
    Private Sub chkCheck1_CheckedChanged(sender As Object, e As EventArgs) Handles chkCheck1.CheckedChanged

        If LoadChk = False Then Exit Sub

        Select Case Trim(lblinfoTitle.Text)
            Case "HbA1c"
            Case Else
                Exit Sub
        End Select

        BaseListData.장기요양점검표.HbA1c채혈일자 = chkCheck1.Checked
        If chkCheck1.Checked = True Then chkEtcCc.Checked = False
    End Sub
    ''' <summary>
    ''' Initialize resets every field to an empty string, and dataReadFromDr calls it first so no
    ''' value carries over when an instance is reused. Appending "" before Trim turns a DBNull
    ''' column into an empty string.
    ''' </summary>
    Private Structure catheterListRecord
        Dim insertYmd As String
        Dim removeYmd As String
        Dim insYmd As String
        Dim remYmd As String
        Dim inUser As String        ' 등록자

        Public Sub Initialize()
            insertYmd = ""
            removeYmd = ""
            insYmd = ""
            remYmd = ""
            inUser = ""
        End Sub

        Public Sub dataReadFromDr(dR As DataRow)
            Initialize()
            insertYmd = Trim(dR("ctl_insertymd") & "")
            removeYmd = Trim(dR("ctl_removeymd") & "")
            inUser = Trim(dR("ctl_inuser") & "")
        End Sub
    End Structure

    ''' <summary>
    ''' A left-button press on the title starts a drag and records the grab point in label
    ''' coordinates.
    ''' </summary>
    Private Sub lblinfoTitle_MouseDown(sender As Object, e As MouseEventArgs) Handles lblinfoTitle.MouseDown
        If e.Button = MouseButtons.Left Then
            isDragging = True
            dragStartPoint = e.Location
        End If
    End Sub
    ''' <summary>
    ''' Keeps the grabbed point of the label under the cursor. The cursor is converted to the
    ''' parent's client coordinates, then the grab point plus the label's offset inside this control
    ''' is subtracted. With the label at (10, 5) grabbed at (20, 8) and the cursor at (200, 100),
    ''' the control moves to (170, 87). Parent must be set while dragging.
    ''' </summary>
    Private Sub Handle_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove, lblinfoTitle.MouseMove
        If isDragging Then
            Dim cursorInParent As Point = Parent.PointToClient(MousePosition)
            Dim grabX As Integer = dragStartPoint.X + lblinfoTitle.Left
            Dim grabY As Integer = dragStartPoint.Y + lblinfoTitle.Top
            Me.Location = New System.Drawing.Point(cursorInParent.X - grabX, cursorInParent.Y - grabY)
        End If
    End Sub

    ''' <summary>
    ''' Only a left-button release ends the drag, matching the button that started it.
    ''' </summary>
    Private Sub Handle_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp, lblinfoTitle.MouseUp
        If e.Button = MouseButtons.Left Then
            isDragging = False
        End If
    End Sub
    ''' <summary>
    ''' Fields are assigned from the DataRow without the &amp; "" used elsewhere, so each of the
    ''' five columns must be present and non-null.
    ''' </summary>
    Private Class Dementa
        Friend score As String, ymd As String, eYmd As String, time As String, gubun As String
        Public Sub New(dR As DataRow)
            score = dR("score")
            ymd = dR("ymd")
            eYmd = dR("eymd")
            time = dR("time")
            gubun = dR("gubun")
        End Sub

    End Class

    ''' <summary>
    ''' Trimmed copy of one ecf_ row, with &amp; "" turning DBNull into an empty string.
    ''' </summary>
    Public Structure EmrChartForms
        Public Ymd As String
        Public mrfName As String
        Public userName As String

        Public Sub New(dR As DataRow)
            Ymd = Trim(dR("ecf_ymd") & "")
            mrfName = Trim(dR("ecf_mrfname") & "")
            userName = Trim(dR("ecf_username") & "")


        End Sub
    End Structure
    ''' <summary>
    ''' One dated record with four groups (breakfast, lunch, dinner, other), each holding a checked
    ''' flag kept as a string, a name and a calorie value.
    ''' </summary>
    Private Structure BesikData
        Public [Date] As String

        Public BreakfastChecked As String
        Public b_Name As String
        Public b_Calory As Double

        Public LunchChecked As String
        Public l_Name As String
        Public l_Calory As Double

        Public DinnerChecked As String
        Public d_Name As String
        Public d_Calory As Double

        Public OtherChecked As String
        Public k_Name As String
        Public k_Calory As Double

    End Structure
    Private Structure 영양관리
        Friend FluidExists As Boolean
        Friend LTubeExists As Boolean
        Friend LTubeDayCount As Integer
        Friend KCal6DayAveragePercent As Double
        Friend Water6DayAverage As Double
    End Structure
    Private Structure ddRecord
        Dim Saup As String
        Dim Weibgu As String
        Dim Chart As String
        Dim Yuhyung As String
        Dim Jinchal As String
        Dim Ymd As String
        Dim ysCode As String
        Dim Values As String
        Dim Jungsang As String

    End Structure

End Class
End Namespace
