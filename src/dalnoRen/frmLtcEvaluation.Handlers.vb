' Event handlers for an evaluation form: changing YearMonthInput resets the form title, the
' indicator combo and which columns the 욕창개선 sheet shows, all from the selected year. The
' indicator button passes that year and the combo's selected value to
' clsEvaluation.EvaluationIndicatorLoad. The other buttons export or print sprList, and
' column-header clicks sort it. Closing the form clears DoctorData.Find, a nested class lets
' clsEvaluation drive a progress bar, and two helpers map discharge codes to display labels.
Option Strict Off
Option Explicit On

Imports FarPoint.Win.Spread
Imports cspModComSpread
Imports cspModCommon

Namespace dalnoRen

    Partial Public Class frmLtcEvaluation
        Inherits DevComponents.DotNetBar.OfficeForm

#Region "1분기 적정성 심평원 제출(2019-05-09)=================================================================="

        '전체 퇴원환자의 퇴원후 이동처 ----------------------------------
        Private Function GetString퇴원후거주지(ByVal code As String) As String

            Select Case code
                Case "1" : Return "자가"
                Case "2" : Return "사회복지시설"
            End Select

            ' Any other code, including Nothing or an empty string, yields Nothing rather than a
            ' label.
            Return Nothing

        End Function

        '퇴원결과 
        Private Function GetString퇴원결과(ByVal code As String) As String

            Select Case code
                Case "1" : Return "계속"
                Case "2" : Return "이송"
                Case "3" : Return "회송"
                Case "4" : Return "사망"
                Case "9" : Return "퇴원(종결)"
            End Select

            ' Codes 5 to 8 and any other unmatched value fall through to Nothing, so callers get
            ' no label for them.
            Return Nothing

        End Function

#End Region

        '자식폼에서
        Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
            Me.Close()
        End Sub


        '지표 = '욕장개선','전신개선','요실금' 하나의 폼에서 처리시 지표 선택에 의한 코드 임..
        Private Sub btnIndicator_Click(sender As System.Object, e As System.EventArgs) Handles btnIndicator.Click

            Dim sELECTEDITEM As String = clsEvCombo.Combo_GetSelectedValue(Me.cmbGubun)

            ' Trim makes a whitespace-only selection count as no selection, so no load starts.
            If Trim(sELECTEDITEM) = "" Then
                Exit Sub
            End If

            Dim objs As New clsEvaluation()
            Call objs.EvaluationIndicatorLoad(YearMonthInput.Value.Year, sELECTEDITEM)

        End Sub

        '조회조건 클릭==============================================================
        Private Sub sprList_CellClick(sender As Object, e As CellClickEventArgs) Handles sprList.CellClick

            With Me.sprList.ActiveSheet

                ' Only header clicks sort, and an empty sheet is skipped before sorting; clicks on
                ' body cells do nothing here.
                If e.ColumnHeader = True Then
                    If .Rows.Count = 0 Then Exit Sub
                    Call SpreadSort(Me.sprList, e)
                End If

            End With

        End Sub

        '엑셀로 저장
        Private Sub btnExcel_Click(sender As System.Object, e As System.EventArgs) Handles btnExcel.Click

            SaveExcel(Me.cmbGubun.Text, Me.sprList, True)

        End Sub

        '인쇄
        Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click

            Dim sLine = ""
            Dim sPrintDate As String = Format(Date.Now, "yyyy-MM-dd")
            Dim strTitleFont As String = clsSpreadPrint.TitleFont
            Dim strHeaderFont As String = clsSpreadPrint.HeaderFont
            Dim strTitle As String = ""

            ' The title and header strings use Spread print codes: /l, /c and /r start left,
            ' centred and right sections, /n breaks a line and /p prints the page number.
            strTitle = "/c" & strTitleFont & clsEvaluation.GetTitle(YearMonthInput.Value.Year) & "/n /n "

            '출력물 Title + 우측정렬된 날짜 나오게끔
            sLine = "/l" & strHeaderFont & "출력일자 : " & sPrintDate & "/c" & strHeaderFont & "지표: " & Me.cmbGubun.Text & "/r#Page : /p/n "

            Call clsSpreadPrint.SpreadPrint(Me.sprList, sprList.ActiveSheetIndex, strTitle, sLine, False, PrintHeader.Show, PrintHeader.Show)
        End Sub

        Private Sub dtiYm_ValueChanged(sender As Object, e As EventArgs) Handles YearMonthInput.ValueChanged

            ' Each of these three steps reads YearMonthInput.Value.Year, so the title, combo and
            ' columns all follow the newly chosen year.
            Call SetTitle()
            Call SetCombo()
            Call SetSpreadColumns()


        End Sub

        Private Sub SetSpreadColumns()
            Dim sheet욕창개선 As SheetView = sprList.Sheets("욕창개선")

            For Each colName As String In New String() {"압력도구", "체위변경", "영양공급", "드레싱"}
                ' The four columns show only from 2022 on: a 2021 value hides them and 2022 shows
                ' them.
                sheet욕창개선.Columns(colName).Visible = YearMonthInput.Value.Year >= 2022
            Next

        End Sub

        '지표선택 combo변경
        Private Sub SetCombo()

            clsEvCombo.ComboSet_Evaulation(Me.cmbGubun, YearMonthInput.Value.Year)

        End Sub

        Private Sub SetTitle()

            Me.Text = clsEvaluation.GetTitle(YearMonthInput.Value.Year)
            Me.lblTitle.Text = clsEvaluation.GetTitle(YearMonthInput.Value.Year)

        End Sub

        Private Sub frmLtcEvaluation_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

            DoctorData.Find.Clear()

        End Sub


        Public Class clsProgessCell
            Implements clsEvaluation.iProgressCell

            Private Bar As DevComponents.DotNetBar.Controls.ProgressBarX

            Public Sub New(ByVal myBar As DevComponents.DotNetBar.Controls.ProgressBarX)
                Me.Bar = myBar
            End Sub

            Public Sub ProgressValue(ProgValue As Integer) Implements clsEvaluation.iProgressCell.ProgressValue

                ' A hidden bar is reset to zero and blank text before it is shown, so the first
                ' update starts from a clean bar.
                If Me.Bar.Visible = False Then
                    Me.Bar.Value = 0
                    Me.Bar.Text = Nothing
                    Me.Bar.Visible = True
                End If
                Me.Bar.Value = ProgValue
                ' DoEvents processes pending window messages so the bar can repaint between
                ' updates.
                System.Windows.Forms.Application.DoEvents()

            End Sub
            Public Sub ProgressEnd(Boonja As Integer, BoonMo As Integer) Implements clsEvaluation.iProgressCell.ProgressEnd
                ' Both arguments are ignored; ending only resets and hides the bar, so the next
                ' ProgressValue call shows it again from zero.
                Me.Bar.Value = 0
                Me.Bar.Text = Nothing
                Me.Bar.Visible = False
            End Sub
        End Class

    End Class

End Namespace
