' When a row of the sprInfo sheet is double-clicked, values from that row are copied into the
' assessment-form controls reached through _controls. The current text of lblinfoTitle decides
' which kind of data the sheet holds and which form controls receive it. Most branches check an
' option or checkbox and fill a text box. Several also turn an eight-digit date tag into
' yyyy-MM-dd text for a date input. Some branches read summary data from the tags of the first-row
' cells instead of from the clicked row. After the Select the control hides itself.
Option Strict Off
Imports cspModCommon
Imports cspModComSpread

Namespace dalnoRen
Partial Public Class user평가표정보조회
    Inherits System.Windows.Forms.UserControl

    Private Sub sprInfo_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprInfo.CellDoubleClick
        ' Clicks on the column header carry no data row, so they are ignored.
        If e.ColumnHeader Then Exit Sub
        With sprInfo.ActiveSheet
            ' With no rows there is nothing to copy, and e.Row would not point at data.
            If .RowCount = 0 Then Exit Sub

            ' Each case's column names match the layout the sheet has for that title; a title with
            ' no case skips straight to hiding the control.
            Select Case lblinfoTitle.Text
                Case "혈압"
                    DirectCast(_controls.txtA9H, TextBox).Text = .Cells(e.Row, .Columns("혈압고").Index).Value
                    DirectCast(_controls.txtA9L, TextBox).Text = .Cells(e.Row, .Columns("혈압저").Index).Value

                Case "MMSE"
                    _controls.optC6a_1.Checked = True
                    DirectCast(_controls.txtC6b_1, TextBox).Text = Trim(.Cells(e.Row, .Columns("결과").Index).Value)
                    ' The date lives in the cell Tag as digits, and Format(Val(tag), "0000-00-00")
                    ' turns an eight-digit value into dash-separated yyyy-MM-dd text. A blank or
                    ' non-numeric tag gives 0, which becomes "0000-00-00" and fails IsDate. The
                    ' option and text box above are already set by then, and Exit Select still
                    ' reaches the hide step.
                    If IsDate(Format(Val(.CellX(e.Row, "측정일자").Tag), "0000-00-00")) = False Then
                        Call modCommon.Msg("날짜형식을 확인하세요.!!", MessageBoxButtons.OK, 1, "")
                        Exit Select
                    End If
                    _controls.dtiC6b_2.Value = Format(Val(.CellX(e.Row, "측정일자").Tag), "0000-00-00")

                Case "CDR"
                    _controls.optC7a_1.Checked = True
                    DirectCast(_controls.txtC7b_1, TextBox).Text = Trim(.Cells(e.Row, .Columns("결과").Index).Value)
                    If IsDate(Format(Val(.CellX(e.Row, "측정일자").Tag), "0000-00-00")) = False Then
                        Call modCommon.Msg("날짜형식을 확인하세요.!!", MessageBoxButtons.OK, 1, "")
                        Exit Select
                    End If
                    _controls.dtiC7b_2.Value = Format(Val(.CellX(e.Row, "측정일자").Tag), "0000-00-00")

                Case "GDS"
                    _controls.optC7c_1.Checked = True
                    DirectCast(_controls.txtC7d_1, TextBox).Text = Trim(.Cells(e.Row, .Columns("결과").Index).Value)
                    If IsDate(Format(Val(.CellX(e.Row, "측정일자").Tag), "0000-00-00")) = False Then
                        Call modCommon.Msg("날짜형식을 확인하세요.!!", MessageBoxButtons.OK, 1, "")
                        Exit Select
                    End If
                    _controls.dtiC7d_2.Value = Format(Val(.CellX(e.Row, "측정일자").Tag), "0000-00-00")

                Case "BST공복"
                    _controls.chkF1_a.Checked = True
                    _controls.optF1a1a_1.Checked = True
                    DirectCast(_controls.txtF1a1b_1, TextBox).Text = Trim(.Cells(e.Row, .Columns("BST").Index).Value)

                Case "BST식후"
                    _controls.chkF1_a.Checked = True
                    _controls.optF1a1a_1.Checked = True
                    DirectCast(_controls.txtF1a1b_2, TextBox).Text = Trim(.Cells(e.Row, .Columns("BST").Index).Value)

                Case "HbA1c"
                    _controls.optF1a2a_1.Checked = True
                    DirectCast(_controls.txtF1a2b_1, TextBox).Text = Trim(.Cells(e.Row, .Columns("결과").Index).Value)
                    ' The HbA1c date column is picked from configuration flags: the prescription
                    ' date wins if its flag is set, then the blood-draw date, and otherwise the
                    ' measured date.
                    Dim ftField As String = If(BaseListData.장기요양점검표.HbA1c처방일자, "처방일자", If(BaseListData.장기요양점검표.HbA1c채혈일자, "채혈일자", "측정일자"))
                    If IsDate(Format(Val(.CellX(e.Row, ftField).Tag), "0000-00-00")) = False Then
                        Call modCommon.Msg("날짜형식을 확인하세요.!!", MessageBoxButtons.OK, 1, "")
                        Exit Select
                    End If
                    _controls.SectionF1DateInput2.Value = Format(Val(.CellX(e.Row, ftField).Tag), "0000-00-00")

                Case "체온"
                    _controls.CheckG1A.Checked = True
                    DirectCast(_controls.txtG1a_1, TextBox).Text = Trim(.Cells(e.Row, .Columns("체온").Index).Value)

                Case "통증"
                    Dim sTemp As String = Trim(.Cells(e.Row, .Columns("평가구분").Index).Value)
                    Dim nVal As Integer = Val(.Cells(e.Row, .Columns("점수").Index).Value)
                    ' All three pain-scale boxes are reset to "0" first, so only the box for the
                    ' matching scale keeps the score. A scale name with no case leaves all three
                    ' at zero.
                    DirectCast(_controls.txtG2b_1, TextBox).Text = "0"
                    DirectCast(_controls.txtG2b_2, TextBox).Text = "0"
                    DirectCast(_controls.txtG2b_3, TextBox).Text = "0"
                    Select Case sTemp
                        Case "VAS"
                            DirectCast(_controls.txtG2b_1, TextBox).Text = nVal
                        Case "NRS"
                            DirectCast(_controls.txtG2b_2, TextBox).Text = nVal
                        Case "FPS"
                            DirectCast(_controls.txtG2b_3, TextBox).Text = nVal
                        Case "FLACC"
                            ' FLACC has no box on the form, so the handler leaves with Exit Sub.
                            ' That skips the final hide, and the control stays open with the three
                            ' boxes already zeroed.
                            Call modCommon.Msg("장기요양점검표 통증구분에 FLACC가 없습니다.", MessageBoxButtons.OK, 1, "")
                            Exit Sub
                    End Select

                Case "몸무게"
                    _controls.optH21a_1.Checked = True
                    ' The "###.#" format keeps at most one decimal place and drops a leading zero,
                    ' so 0.5 shows as ".5".
                    DirectCast(_controls.txtH21b_1, TextBox).Text = Format(Val(.Cells(e.Row, .Columns("몸무게").Index).Value), "###.#")
                    If IsDate(Format(Val(.CellX(e.Row, "측정일자").Tag), "0000-00-00")) = False Then
                        Call modCommon.Msg("날짜형식을 확인하세요.!!", MessageBoxButtons.OK, 1, "")
                        Exit Select
                    End If
                    _controls.H21bDateTimeInput.Value = Format(Val(.CellX(e.Row, "측정일자").Tag), "0000-00-00")

                Case "키"
                    _controls.optH23a_1.Checked = True
                    DirectCast(_controls.txtH23b_1, TextBox).Text = Format(Val(.Cells(e.Row, .Columns("키").Index).Value), "###.#")
                    If IsDate(Format(Val(.CellX(e.Row, "측정일자").Tag), "0000-00-00")) = False Then
                        Call modCommon.Msg("날짜형식을 확인하세요.!!", MessageBoxButtons.OK, 1, "")
                        Exit Select
                    End If
                    _controls.H23bDateTimeInput.Value = Format(Val(.CellX(e.Row, "측정일자").Tag), "0000-00-00")

                Case "산소포화도"
                    _controls.ChecklistK1ItemE.Checked = True
                    DirectCast(_controls.txtK1e_1, TextBox).Text = Trim(.Cells(e.Row, .Columns("산소포화도").Index).Value)

                Case "산소"
                    _controls.ChecklistK1ItemE.Checked = True
                    ' The oxygen value is not taken from the clicked row; it comes from the Tag of
                    ' cell (0,1), whichever row was double-clicked.
                    DirectCast(_controls.txtK1e_2, TextBox).Text = Trim(.Cells(0, 1).Tag)

                Case "낙상30일이내"
                    _controls.optG3a_1.Checked = True

                Case "낙상31-180일"
                    _controls.optG3b_1.Checked = True

                Case "유치도뇨관삽입"
                    _controls.chkE3_g.Checked = True
                    If IsDate(Format(Val(.CellX(e.Row, "처방일자").Tag), "0000-00-00")) = False Then
                        Call modCommon.Msg("날짜형식을 확인하세요.!!", MessageBoxButtons.OK, 1, "")
                        Exit Select
                    End If
                    _controls.SectionE3DateInput1.Value = Format(Val(.CellX(e.Row, "처방일자").Tag), "0000-00-00")

                Case "영양실시"
                    ' The nutrition summary is expected as a 영양관리 object in the Tag of cell (0,0).
                    ' Without one, the control just hides and no option changes.
                    If Not TypeOf .Cells(0, 0).Tag Is 영양관리 Then
                        Me.Visible = False
                        Exit Sub
                    End If
                    Dim FinfoData As 영양관리 = .Cells(0, 0).Tag
                    If FinfoData.FluidExists Then
                        _controls.optH3a_1.Checked = True
                    Else
                        _controls.optH3a_0.Checked = True
                    End If

                    If FinfoData.LTubeExists Then
                        _controls.optH3b1_1.Checked = True
                    Else
                        _controls.optH3b1_0.Checked = True
                    End If

                    ' The day count is written only when the version check passes and a tube
                    ' exists; otherwise H3bInput keeps its previous value.
                    If ADKey.Version >= "091" Then
                        If FinfoData.LTubeExists Then
                            _controls.H3bInput.Value = FinfoData.LTubeDayCount
                        End If
                    End If

                Case "영양섭취방법"
                    If Not TypeOf .Cells(0, 0).Tag Is 영양관리 Then
                        Me.Visible = False
                        Exit Sub
                    End If
                    Dim FinfoData As 영양관리 = .Cells(0, 0).Tag

                    ' When neither fluid nor tube feeding exists, neither the calorie group nor
                    ' the water group is touched.
                    If FinfoData.FluidExists OrElse FinfoData.LTubeExists Then
                        Dim piKCal6DayAveragePercent As Double = FinfoData.KCal6DayAveragePercent
                        ' The six-day average calorie percentage is banded top-down, so the first
                        ' match wins: 60 selects optH4a_3 and 30 selects optH4a_2. The third
                        ' test's upper bound of 75 is never reached, because 51–75 is caught by
                        ' the band before it.
                        If piKCal6DayAveragePercent >= 76 AndAlso piKCal6DayAveragePercent <= 100 Then
                            _controls.optH4a_4.Checked = True
                        ElseIf piKCal6DayAveragePercent >= 51 AndAlso piKCal6DayAveragePercent <= 75 Then
                            _controls.optH4a_3.Checked = True
                        ElseIf piKCal6DayAveragePercent >= 26 AndAlso piKCal6DayAveragePercent <= 75 Then
                            _controls.optH4a_2.Checked = True
                        ElseIf piKCal6DayAveragePercent > 0 AndAlso piKCal6DayAveragePercent <= 25 Then
                            _controls.optH4a_1.Checked = True
                        Else
                            _controls.optH4a_0.Checked = True
                        End If

                        Dim pidWater6DayAverage As Double = FinfoData.Water6DayAverage
                        ' The water bands use strict "greater than", so exactly 1500 selects
                        ' optH4b_3 and exactly 500 selects optH4b_1. An average of 0 or less
                        ' selects optH4b_0.
                        If pidWater6DayAverage > 2000 Then
                            _controls.optH4b_5.Checked = True
                        ElseIf pidWater6DayAverage > 1500 Then
                            _controls.optH4b_4.Checked = True
                        ElseIf pidWater6DayAverage > 1000 Then
                            _controls.optH4b_3.Checked = True
                        ElseIf pidWater6DayAverage > 500 Then
                            _controls.optH4b_2.Checked = True
                        ElseIf pidWater6DayAverage > 0 Then
                            _controls.optH4b_1.Checked = True
                        Else
                            _controls.optH4b_0.Checked = True
                        End If
                    End If

                Case "인슐린주사"
                    ' A non-numeric dosage tag leaves both options unchanged. CInt rounds half to
                    ' even, so 6.5 becomes 6 and selects optJ1_0. A dosage of 0 or below matches
                    ' neither branch.
                    If Not IsNumeric(.Cells(0, 1).Tag) Then Exit Select
                    Dim piDosage As Integer = CInt(.Cells(0, 1).Tag)

                    If piDosage >= 7 Then
                        _controls.optJ1_1.Checked = True
                    ElseIf piDosage >= 1 AndAlso piDosage <= 6 Then
                        _controls.optJ1_0.Checked = True
                    End If

                Case "행동심리증상"
                    _controls.optJ2_1.Checked = True

                Case "치매약제"
                    _controls.optJ3_1.Checked = True

                Case "복용한의약품"
                    ' Val turns a blank tag into 0, which selects optJ4_0. The count comes from
                    ' cell (0,1), not from the clicked row.
                    Dim pidTaking As Double = Val(.Cells(0, 1).Tag)

                    If pidTaking >= 15 Then
                        _controls.optJ4_4.Checked = True
                    ElseIf pidTaking >= 10 AndAlso pidTaking <= 14 Then
                        _controls.optJ4_3.Checked = True
                    ElseIf pidTaking >= 5 AndAlso pidTaking <= 9 Then
                        _controls.optJ4_2.Checked = True
                    ElseIf pidTaking >= 1 AndAlso pidTaking <= 4 Then
                        _controls.optJ4_1.Checked = True
                    ElseIf pidTaking = 0 Then
                        _controls.optJ4_0.Checked = True
                    End If

                Case "정맥주사"
                    ' Answering No only skips the checkbox and day count; the control is still
                    ' hidden afterwards.
                    If Not modCommon.Msg("`정맥주사에 의한 투약` 항목에 체크하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = DialogResult.Yes Then Exit Select

                    _controls.ChecklistK1ItemA.Checked = True
                    Dim ivDays As Double = Val(.Cells(0, 1).Tag)
                    ' iiK1a_1 may be Nothing, so the day count is written only when that input
                    ' exists. CInt rounds the Val result to a whole number.
                    If _controls.iiK1a_1 IsNot Nothing Then
                        _controls.iiK1a_1.Value = CInt(ivDays)
                    End If

                Case "전문재활치료"
                    ' The numeric Val result is implicitly converted to text under Option Strict
                    ' Off, so a blank tag shows "0".
                    DirectCast(_controls.txtK2, TextBox).Text = Val(.Cells(0, 1).Tag)

                Case "배뇨일지작성일수"
                    _controls.optE4a_1.Checked = True
                    ' The diary day count comes from the Tag of cell (0,0), not from the clicked
                    ' row.
                    _controls.iiE4_b.Value = CInt(Val(.Cells(0, 0).Tag))

                Case "유치도뇨관삽입기간"
                    ' Cell (0,1) carries the catheter record list and cell (0,0) carries the days
                    ' counted after the tenth period.
                    Dim catheters As List(Of catheterListRecord) = .Cells(0, 1).Tag
                    Dim otherDays As Integer = Val(.Cells(0, 0).Tag)

                    ' The catheter records and leftover days are handed to 유치도뇨관삽입기간_Setting,
                    ' which fills the period inputs.
                    Call 유치도뇨관삽입기간_Setting(catheters, otherDays)

            End Select

            ' Every case that finishes or leaves through Exit Select ends here, so the popup
            ' closes once its values are copied.
            Me.Visible = False
        End With
    End Sub

    Private Function isDates(Ymd As String) As Boolean
        ' This applies the same digits-to-yyyy-MM-dd conversion as the handler's date checks and
        ' returns whether the result is a valid date. For example, "20240105" becomes "2024-01-05"
        ' and is accepted, while an empty string becomes "0000-00-00" and is rejected.
        isDates = If(IsDate(Format(Val(Ymd), "0000-00-00")), True, False)
    End Function

    ''' <summary>
    ''' Blanks both date inputs of each of the ten catheter periods, then the txtE3g_11 text box, so
    ''' a new fill does not mix with earlier periods.
    ''' </summary>
    Private Sub 유치도뇨관삽입기간_Clear()
        'E3g_1
        _controls.DateInput1_1.Text = ""
        _controls.E3g12DateTimeInput.Text = ""
        'E3g_2
        _controls.E3g21DateTimeInput.Text = ""
        _controls.E3g22DateTimeInput.Text = ""
        'E3g_3
        _controls.StartDateInput3_1.Text = ""
        _controls.StartDateInput3_2.Text = ""
        'E3g_4
        _controls.ExpiryDateInput4_1.Text = ""
        _controls.ExpiryDateInput4_2.Text = ""
        'E3g_5
        _controls.E3g51DateTimeInput.Text = ""
        _controls.E3g52DateTimeInput.Text = ""
        'E3g_6
        _controls.E3g61DateTimeInput.Text = ""
        _controls.E3g62DateTimeInput.Text = ""
        'E3g_7
        _controls.E3g71DateTimeInput.Text = ""
        _controls.E3g72DateTimeInput.Text = ""
        'E3g_8
        _controls.E3g81DateTimeInput.Text = ""
        _controls.E3g82DateTimeInput.Text = ""
        'E3g_9
        _controls.E3g91DateTimeInput.Text = ""
        _controls.E3g92DateTimeInput.Text = ""
        'E3g_10
        _controls.E3g101DateTimeInput.Text = ""
        _controls.E3g102DateTimeInput.Text = ""
        DirectCast(_controls.txtE3g_11, TextBox).Text = ""
    End Sub
End Class
End Namespace
