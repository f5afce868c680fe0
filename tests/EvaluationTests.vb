' 기타 → 요양병원 적정성 평가 (frmLtcEvaluationList) → indicator patients (frmLtcEvaluation) → definitions
' (frmLtcEvaluationIndicators); then the indicator ratios on the sample's numbers.
Public Class EvaluationTests
    Private Const Month As String = "ldl_startymd LIKE CONCAT(DATE_FORMAT(CURDATE(), '%Y%m'), '%')"
    Private Const Stays As String = " ldl_index = '0' AND ldl_dc <> '1' AND ldl_yuhyung IN ('04', '05') AND " & Month

    <Fact>
    Public Sub ListThenIndicatorPatientsThenDefinitions()
        ScreenActs.Menu(MainForm(), "요양병원 적정성 평가")
        Dim l As frmLtcEvaluationList = Application.OpenForms("frmLtcEvaluationList")
        l.cmbGigan.SelectedIndex = 1 ' 전체기간
        l.btnSearch.PerformClick()
        Dim s = l.spr.ActiveSheet
        For r = 0 To s.RowCount - 1
            If s.Rows(r).Visible Then Assert.Contains(Enumerable.Range(0, s.ColumnCount), Function(c) s.Cells(r, c).Text.Contains("%"))
        Next
        ScreenActs.Raise(l.spr, "CellDoubleClick", New CellClickEventArgs(l.spr.GetRootWorkbook(), s.Rows("당뇨HbA1c").Index, s.Columns(Now.Month & "월").Index, 0, 0, MouseButtons.Left, False, False))
        Dim ev As frmLtcEvaluation = Application.OpenForms("frmLtcEvaluation")
        Application.DoEvents()
        Dim es = ev.sprList.ActiveSheet
        Assert.Equal({"당뇨HbA1c", "00000103"}, {es.SheetName, es.Cells(0, es.Columns("차트번호").Index).Text})
        ev.btnIndicator.PerformClick()
        Dim ind As frmLtcEvaluationIndicators = Application.OpenForms("frmLtcEvaluationIndicators")
        Assert.Equal("지표12_2024", ind.sprIndi.ActiveSheet.SheetName)
        Assert.Contains("HbA1c", ind.sprIndi.ActiveSheet.Cells(0, 1).Text)
    End Sub

    ' "numerator/denominator" of this month as the program reports it, and as counted here in SQL.
    Private Shared Function Rate(run As Action(Of clsProgessCell)) As String
        Dim sv As New SheetView With {.RowCount = 1, .ColumnCount = 1}
        run(New clsProgessCell(sv.Cells(0, 0)))
        Return Regex.Match(sv.Cells(0, 0).Text, "\((\d+/\d+)\)").Groups(1).Value
    End Function

    Private Shared Function Expect(numerator As String, from As String) As String
        Return Scalar($"SELECT IF(COUNT(*) = 0, '', CONCAT(IFNULL(SUM({numerator}), 0), '/', COUNT(*))) FROM {from}")
    End Function

    <Fact>
    Public Sub IndicatorRatiosMatchTheSample()
        Open()
        Dim ym = ThisMonth()
        ' 지표12: diabetics with an HbA1c test; in range when 0 < result <= 8.0 %.
        Assert.Equal(Expect("ldl_f1_a2_b1 > 0 AND ldl_f1_a2_b1 <= 8", "ltcdrglist WHERE ldl_f1_a = 1 AND ldl_f1_a2_a = '1' AND" & Stays),
                     Rate(Sub(c) clsEvaluation.GetDataTable_당뇨HbA1c(ym, c)))
        ' 지표6: dementia (F1 w or an F00-F03/G30 diagnosis); MMSE within 6 months and CDR or GDS within 12.
        Dim since = Function(col As String, months As Integer) $"{col} >= DATE_FORMAT(DATE_SUB(ldl_startymd, INTERVAL {months} MONTH), '%Y%m%d')"
        Assert.Equal(Expect($"ldl_c6_a = '1' AND {since("ldl_c6_b2", 6)} AND ((ldl_c7_a = 1 AND {since("ldl_c7_b2", 12)}) OR (ldl_c7_c = 1 AND {since("ldl_c7_d2", 12)}))",
                            "ltcdrglist WHERE" & Stays & " AND (ldl_f1_w = 1 OR EXISTS (SELECT 1 FROM d00001000 WHERE dd_chart = ldl_chart AND dd_gubun = 'C' " &
                            " AND LEFT(dd_code, 3) IN ('F00', 'F01', 'F02', 'F03', 'G30') AND dd_ymd <= CONCAT(DATE_FORMAT(CURDATE(), '%Y%m'), '31')))"),
                     Rate(Sub(c) clsEvaluation.GetDataTable_치매검사(ym, c)))
        ' 지표11 (2024-): stays assessed last month too (not all ADL <= 1), not 최고도/선택입원군 both times; improved
        ' when the ten ADL items sum at least 2 lower than last month.
        Dim sum = Function(a As String) String.Join("+", Enumerable.Range(1, 10).Select(Function(i) $"{a}.ldl_d{i}"))
        Assert.Equal(Expect($"({sum("p")}) - ({sum("c")}) >= 2",
                            "ltcdrglist c JOIN ltcdrglist p ON p.ldl_saup = c.ldl_saup AND p.ldl_chart = c.ldl_chart AND p.ldl_ibymd = c.ldl_ibymd " &
                            " AND p.ldl_index = '0' AND p.ldl_dc <> '1' AND p.ldl_yuhyung IN ('04', '05') AND p.ldl_ymd <> c.ldl_ymd " &
                            " AND p.ldl_startymd LIKE CONCAT(DATE_FORMAT(CURDATE() - INTERVAL 1 MONTH, '%Y%m'), '%') AND GREATEST(" & sum("p").Replace("+", ",") & ") > 1 " &
                            " WHERE c.ldl_index = '0' AND c.ldl_dc <> '1' AND c.ldl_yuhyung IN ('04', '05') AND c." & Month &
                            " AND NOT (LEFT(c.ldl_etc4, 2) IN ('A1', 'A7') AND LEFT(c.ldl_etc4, 2) = LEFT(p.ldl_etc4, 2))"),
                     Rate(Sub(c) clsEvaluation.GetDataTable_ADL개선(ym, c)))
        ' 지표16 (before 2024), January-June 2020: DUR-checked days over the stays' inpatient days in the half (2020's
        ' evaluation months are October on; the half still starts in January).
        Assert.Equal(Scalar("SELECT CONCAT(SUM((SELECT COUNT(DISTINCT dl_ymd) FROM durlist WHERE dl_saup = saup AND dl_chart = chart AND dl_weibgu = '1' " &
                            " AND dl_dc <> '1' AND dl_ymd BETWEEN f AND e)), '/', SUM(DATEDIFF(e, f) + 1)) FROM (SELECT ch_saup saup, it_chart chart, " &
                            " GREATEST(it_ibymd, '20200101') f, LEAST(IF(it_teymd = '', '20200630', it_teymd), '20200630') e FROM it JOIN ich ON it_chart = ch_chart " &
                            " AND it_ibymd = ch_ibymd WHERE ch_startymd <= '20200630' AND (ch_endymd = '' OR ch_endymd >= '20200101') AND ch_jabo < '1' " &
                            " AND ch_yuhyung IN ('04', '05') AND ch_kwamok < '80' GROUP BY it_chart, it_ibymd) s"),
                     Rate(Sub(c) clsEvaluation.GetDataTable_DUR점검("202001", "202006", c)))
        ' July-December 2019: 101's stay from the half's start (184 days) and 102's stay from 2019-11-01, discharged
        ' 2020-01-14, counted to the half's end only (61 days); no DUR check in 2019.
        Assert.Equal("0/245", Rate(Sub(c) clsEvaluation.GetDataTable_DUR점검("201907", "201912", c)))
    End Sub
End Class

Friend Module ScreenActs
    ' Raises an event of a control or item as the stand-in does when the user acts (its backing delegate).
    Sub Raise(target As Object, name As String, e As EventArgs)
        Dim t = target.GetType()
        Dim fld = t.GetField(name & "Event", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        While fld Is Nothing
            t = t.BaseType
            fld = t.GetField(name & "Event", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        End While
        CType(fld.GetValue(target), [Delegate])?.DynamicInvoke(target, e)
        Application.DoEvents()
    End Sub

    ' Clicks an item of the main window's 기타 menu.
    Sub Menu(f As FrmLtcDrgMain, text As String)
        Raise(f.btnETC.SubItems.First(Function(i) i.Text = text), "Click", EventArgs.Empty)
    End Sub
End Module
