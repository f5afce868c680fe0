' 기타 → 장기요양점검표 분석 (frmAnalysisProgramList); the pre-save analysis check of 090+
' evaluations (frmAnalysisProgram as LtcDRG090_AnalysisProgram opens it); the rules under them.
Public Class AnalysisTests
    ''' <summary>
    ''' SQL tail with spaces on both sides so it can follow "AND". It keeps only the current record
    ''' (ldl_index '0', ldl_dc not '1') whose start date begins with this month's yyyyMM, taken from
    ''' the database clock.
    ''' </summary>
    Private Const Cur As String = " ldl_index = '0' AND ldl_dc <> '1' AND ldl_startymd LIKE CONCAT(DATE_FORMAT(CURDATE(), '%Y%m'), '%') "

    ''' <summary>
    ''' Opens the list through the main form's menu and fetches it from the open forms by name; the
    ''' result is Nothing if the menu did not open it.
    ''' </summary>
    Private Shared Function OpenList() As frmAnalysisProgramList
        ScreenActs.Menu(MainForm(), "장기요양점검표 분석")
        Return Application.OpenForms("frmAnalysisProgramList")
    End Function

    ''' <summary>
    ''' Joins, with commas, the chart numbers of visible rows from r0 to r1, capped at the last row.
    ''' This makes the string comparable to GROUP_CONCAT. Only texts starting with "0" count, so
    ''' header and subtotal rows drop out. For example, r0 5 on an 8-row sheet reads rows 5 to 7,
    ''' and r1 = r0 - 1 gives an empty range and "".
    ''' </summary>
    Private Shared Function Charts(s As SheetView, col As String, Optional r0 As Integer = 0, Optional r1 As Integer = Integer.MaxValue) As String
        ' Takes the column found by that name, or else the column of the cell tagged with it.
        Dim c = If(s.Columns(col), s.GetCellFromTag(Nothing, col).Column).Index
        Return String.Join(",", Enumerable.Range(r0, Math.Min(r1, s.RowCount - 1) - r0 + 1).Where(Function(r) s.Rows(r).Visible AndAlso s.Cells(r, c).Text Like "0*").Select(Function(r) s.Cells(r, c).Text))
    End Function

    ''' <summary>
    ''' Loads this month's current row of the chart through the same mapper the program uses, with
    ''' the decrypted jumin column added; Rows(0) throws if there is none.
    ''' </summary>
    Private Shared Function Record(chart As String) As Structures.emrLtcDrgListRecord
        Open()
        Return modLtcDRG.ldlReadFromRs(My_SELECT(myCon, "SELECT *, " & Decryptsql("ldl_jumin", "ldljumin") & " FROM ltcdrglist WHERE ldl_chart = '" & chart & "' AND" & Cur, WSREC.DBDir).Rows(0))
    End Function

    <Fact>
    Public Sub ListsTheMonthByCategoryAndUpgradesSavesAndPrints()
        Dim l = OpenList()
        l.btnSearch.PerformClick()
        ' After a search, the default category shows the month's rows with ldl_saup '1', in chart
        ' order.
        Assert.Equal(Scalar("SELECT GROUP_CONCAT(ldl_chart ORDER BY ldl_chart) FROM ltcdrglist WHERE ldl_saup = '1' AND" & Cur), Charts(l.sprList.ActiveSheet, "차트번호"))
        l.cmbHang.SelectedItem = "통증 환자 리스트"
        ' Changing the category re-lists at once without another search.
        Assert.Equal(Scalar("SELECT GROUP_CONCAT(ldl_chart ORDER BY ldl_chart) FROM ltcdrglist WHERE ldl_g2_a > 0 AND" & Cur), Charts(l.sprList.ActiveSheet, "차트번호"))
        l.cmbHang.SelectedItem = "환자 분류군 상향조정이 가능한 환자 리스트"
        ' The upgrade list has its own sheet, where the chart column is named "차트".
        Assert.Equal("00000101,00000103", Charts(l.sprList.Sheets("환자분류군"), "차트"))
        ' A fresh temp folder per run; both the export and the print output are pointed there, so
        ' the files found below come from this click.
        Dim out = IO.Path.Combine(IO.Path.GetTempPath(), "ltc-analysis-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("LTCDRG_OUT", out)
        Environment.SetEnvironmentVariable("LTCDRG_PRINT_DIR", out)
        l.btnExcel.PerformClick()
        ' The CSV name carries the selected category.
        Assert.Contains("00000103", IO.File.ReadAllText(IO.Path.Combine(out, "장기요양분석(환자 분류군 상향조정이 가능한 환자 리스트).csv")))
        l.btnPrint.PerformClick()
        Assert.NotEmpty(IO.Directory.GetFiles(out, "*.png"))
    End Sub

    ' 의료고도 → 최고도: listed when exactly one of ADL >= 11 and (coma ...) holds, the met one marked pink.
    <Fact>
    Public Sub UpgradeCandidatesAreOneCriterionShort()
        Dim l = OpenList()
        l.cmbHang.SelectedItem = "환자 분류군 상향조정이 가능한 환자 리스트"
        Dim s = l.sprList.ActiveSheet
        ' The coma answer is kept so the Finally block can put it back whatever the loop asserts.
        Dim was = Scalar("SELECT ldl_b1 FROM ltcdrglist WHERE ldl_chart = '00000103' AND" & Cur)
        Try
            ' Both coma values are tried. In MySQL each comparison yields 0 or 1, so the sum = 1
            ' means exactly one criterion is met. For example, ADL 12 with b1 0 gives 1 (listed),
            ' while with b1 1 it gives 2 (not listed).
            For Each coma In {"0", "1"}
                My_EXECUTE(myCon, "UPDATE ltcdrglist SET ldl_b1 = " & coma & " WHERE ldl_chart = '00000103' AND" & Cur, WSREC.DBDir)
                l.btnSearch.PerformClick()
                ' The block's rows lie between its header row and the row named 최고도_ADL. When
                ' those two rows are adjacent, r1 = r0 - 1 and the block is empty.
                Dim r0 = s.Rows("최고도_ADL_H2").Index + 1, r1 = s.Rows("최고도_ADL").Index - 1
                Assert.Equal(Scalar("SELECT IFNULL(GROUP_CONCAT(ldl_chart), '') FROM ltcdrglist WHERE ldl_etc4 LIKE 'A2%' AND (ldl_adl >= 11) + (ldl_b1 = 1) = 1 AND" & Cur), Charts(s, "차트", r0, r1))
                ' With exactly one row listed, its ADL cell is expected pink and its coma cell
                ' grey.
                If r1 = r0 Then Assert.Equal({Drawing.Color.FromArgb(255, 170, 170), Drawing.Color.FromArgb(230, 230, 230)}, {s.Cells(r0, s.GetCellFromTag(Nothing, "최고도_ADL").Column.Index).BackColor, s.Cells(r0, s.GetCellFromTag(Nothing, "최고도_혼수").Column.Index).BackColor})
            Next
        Finally
            ' Val turns the stored text back into a number for the UPDATE.
            My_EXECUTE(myCon, "UPDATE ltcdrglist SET ldl_b1 = " & Val(was) & " WHERE ldl_chart = '00000103' AND" & Cur, WSREC.DBDir)
        End Try
    End Sub

    ' A 092 evaluation of 101 (ADL 10 below 6, 7, 9; weight 6 % down on last month) shows those sections; the
    ' user ticks 전적도움 for all ADL items, answers 체중감소 예 and presses 수정: the check passes and the record takes it.
    <Fact>
    Public Sub PreSaveCheckShowsFlagsAndTakesTheAnswers()
        ' Opens the patient as the launcher would, with a start date of the first of this month.
        Dim f = MainForm("00000101", "04", "20190510", ThisMonth() & "01", "0")
        Dim ldlR = Record("00000101")
        Dim seen As New List(Of String)
        ' The handler drives the check dialog once it appears: it records the flagged sections,
        ' answers them and presses 수정.
        UiActs.WhenShown(Of frmAnalysisProgram)(Sub(a)
                                                    Dim s = a.Spread.Sheets(0)
                                                    ' Section rows are the visible rows whose tag starts
                                                    ' with "S_"; their order is kept.
                                                    seen.AddRange(Enumerable.Range(0, s.RowCount).Where(Function(r) s.Rows(r).Visible AndAlso CStr(s.Rows(r).Tag) Like "S_*").Select(Function(r) CStr(s.Rows(r).Tag)))
                                                    Dim h = s.GetCellFromTag(Nothing, "D4_Header")
                                                    ' A left click on the D4 header cell, raised as the
                                                    ' grid's own event.
                                                    ScreenActs.Raise(a.Spread, "CellClick", New CellClickEventArgs(a.Spread.GetRootWorkbook(), h.Row.Index, h.Column.Index, 0, 0, MouseButtons.Left, False, False))
                                                    s.GetCellFromTag(Nothing, "M_H22_0001_체중감소여부").Value = "1"
                                                    a.btnUpdate.PerformClick()
                                                    ' Exit runs only if 수정 left the dialog open.
                                                    If a.Visible Then a.btnExit.PerformClick()
                                                End Sub)
        ' After the check returns True, ldlR is expected to hold the answers.
        Assert.True(f.LtcDRG090_AnalysisProgram(ldlR))
        Assert.Equal({"S_D1_11_0001", "S_D1_11_0002", "S_D1_11_0003", "S_D", "S_M_H22_0001"}, seen)
        ' Index 0 of the scores is skipped. Ten ADL scores of 4 (전적도움) are followed by weight-loss
        ' code 1 (예).
        Assert.Equal({4, 4, 4, 4, 4, 4, 4, 4, 4, 4, 1}, ldlR.ActivityScores.Skip(1).Append(ldlR.WeightLossCode))
    End Sub

    ''' <summary>
    ''' Reaches the protected key handlers of the grid and the text box.
    ''' </summary>
    Private Shared ReadOnly bf As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ' Once the window has painted, Space on the cell shows its list (one of Mono's tool strips) to pick from.
    Private Shared Sub PickIn(a As frmAnalysisProgram, tag As String, item As String)
        Dim cell = a.Spread.Sheets(0).GetCellFromTag(Nothing, tag)
        Application.DoEvents()
        a.Spread.Sheets(0).SetActiveCell(cell.Row.Index, cell.Column.Index)
        ' Space goes to the grid's protected OnKeyDown, as if typed on the active cell.
        GetType(FpSpread).GetMethod("OnKeyDown", bf).Invoke(a.Spread, {New KeyEventArgs(Keys.Space)})
        ' Reads ToolStripManager's private static list of weak references and takes the last
        ' visible ContextMenuStrip. Last throws if no list is showing.
        Dim list = CType(GetType(ToolStripManager).GetField("toolstrips", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), List(Of WeakReference)).Select(Function(w) w.Target).OfType(Of ContextMenuStrip)().Last(Function(m) m.Visible)
        ' Exactly one item must carry the text, or Single throws.
        list.Items.Cast(Of ToolStripItem)().Single(Function(i) i.Text = item).PerformClick()
    End Sub

    ' A digit and Enter typed in the cell.
    Private Shared Sub TypeIn(a As frmAnalysisProgram, tag As String, digit As Char)
        Dim cell = a.Spread.Sheets(0).GetCellFromTag(Nothing, tag)
        a.Spread.Sheets(0).SetActiveCell(cell.Row.Index, cell.Column.Index)
        ' The key press starts editing, which puts a TextBox editor inside the grid; Enter on that
        ' TextBox commits the digit.
        GetType(FpSpread).GetMethod("OnKeyPress", bf).Invoke(a.Spread, {New KeyPressEventArgs(digit)})
        GetType(TextBox).GetMethod("OnKeyDown", bf).Invoke(a.Spread.Controls.OfType(Of TextBox)().Single(), {New KeyEventArgs(Keys.Enter)})
    End Sub

    ''' <summary>
    ''' Deletes this month's current rows of the chart, in the list and in its log, so a saved test
    ''' evaluation does not reach other tests.
    ''' </summary>
    Private Shared Sub DeleteThisMonths(chart As String)
        For Each table In {"ltcdrglist", "ltcdrglistlog"}
            My_EXECUTE(myCon, $"DELETE FROM {table} WHERE ldl_chart = '{chart}' AND ldl_startymd LIKE '{ThisMonth()}%' AND ldl_index = '0'", WSREC.DBDir)
        Next
    End Sub

    ' 저장 of a new 092 evaluation of 104 with E3 a ticked and 배뇨일지 작성여부 아니오: the check knows the form's
    ' version and flags E3_0002. The user picks 예 from that cell's list, types 7 in the 작성일수 it opens and presses
    ' 수정: the evaluation saves with them.
    <Fact>
    Public Sub SaveChecksByTheFormVersion()
        Dim f = MainForm("00000104", "05", "20240805", ThisMonth() & "01", "0")
        Dim form As 환자평가표092 = SaveTests.Fill(f, ThisMonth(), Format(Now.AddMonths(-1), "yyyy-MM-01"), "46.5")
        ' Ticks E3 item a and answers E4 a with 아니오, which the check is expected to flag.
        form.chkE3(1).Checked = True : form.optE4a_0.Checked = True
        Dim seen As New List(Of String)
        UiActs.WhenShown(Of frmAnalysisProgram)(Sub(a)
                                                    Dim s = a.Spread.Sheets(0)
                                                    ' Every visible row tag is gathered, not only
                                                    ' section rows.
                                                    seen.AddRange(Enumerable.Range(0, s.RowCount).Where(Function(r) s.Rows(r).Visible).Select(Function(r) CStr(s.Rows(r).Tag)))
                                                    PickIn(a, "E3_0002_배뇨일지작성여부", "예")
                                                    TypeIn(a, "E3_0002_배뇨일지작성일수", "7"c)
                                                    a.btnUpdate.PerformClick()
                                                    If a.Visible Then a.btnExit.PerformClick()
                                                End Sub)
        f.btnSave.PerformClick()
        ' The saved values are read, and the rows deleted, before any assert, so a failing assert
        ' leaves no data behind. "1 7" means 예 and 7 days.
        Dim saved = Scalar($"SELECT CONCAT(ldl_e4_a, ' ', ldl_e4_b) FROM ltcdrglist WHERE ldl_chart = '00000104' AND ldl_startymd LIKE '{ThisMonth()}%' AND ldl_index = '0'")
        DeleteThisMonths("00000104")
        Assert.Contains("S_E3_0002", seen)
        Assert.Equal("1 7", saved)
    End Sub

    ' 저장 of a new 092 evaluation of 104 in a coma with no feeding flags B1_0003. The user picks 경관영양 예, types 9
    ' days and picks 칼로리 2 and 수분량 3 from the lists it opens, then 수정: saved, the form loads back ticking them.
    <Fact>
    Public Sub NutritionAnswersOfTheCheckSaveAndLoadBack()
        Dim f = MainForm("00000104", "05", "20240805", ThisMonth() & "01", "0")
        Dim form As 환자평가표092 = SaveTests.Fill(f, ThisMonth(), Format(Now.AddMonths(-1), "yyyy-MM-01"), "46.5")
        form.optB1_1.Checked = True
        UiActs.WhenShown(Of frmAnalysisProgram)(Sub(a)
                                                    ' The days, calorie and fluid cells are filled only
                                                    ' after 예, since picking 예 opens them.
                                                    PickIn(a, "B1_0003_경관영양", "예")
                                                    TypeIn(a, "B1_0003_경관영양일수", "9"c)
                                                    PickIn(a, "B1_0003_칼로리", "2. 26~50%")
                                                    PickIn(a, "B1_0003_수분량", "3. 1001~1500ml")
                                                    a.btnUpdate.PerformClick()
                                                    If a.Visible Then a.btnExit.PerformClick()
                                                End Sub)
        f.btnSave.PerformClick()
        Try
            ' A freshly opened main form reloads the saved evaluation; its 092 form is the panel's
            ' first control.
            form = MainForm("00000104", "05", "20240805", ThisMonth() & "01", "0").pnl환자평가표.Controls(0)
            ' List item 2 of 칼로리 and item 3 of 수분량 come back as options H4a_2 and H4b_3.
            Assert.Equal("9 True True", $"{form.H3bInput.Value} {form.optH4a_2.Checked} {form.optH4b_3.Checked}")
        Finally
            DeleteThisMonths("00000104")
        End Try
    End Sub

    ' The K1 checks read answers left empty (CDbl("") threw): they flag in both record layouts.
    <Theory, InlineData("092", 9), InlineData("090", 10)>
    Public Sub EmptyAnswersFlagTheK1Checks(version As String, k1 As Integer)
        Dim rec = Record("00000103")
        rec.Version = version
        rec.SpecialTreatmentFlags(k1) = 1
        ' Empty strings for the three answers the K1 checks read.
        rec.DecisionMakingCode = "" : rec.MakeUnderstoodCode = "" : rec.KmmseTestedCode = ""
        Using a As New frmAnalysisProgram
            Assert.True(a.BaseSetting(rec))
            Assert.True(a.Spread.Sheets(0).Rows("S_K1_0001").Visible AndAlso a.Spread.Sheets(0).Rows("S_K1_0002").Visible)
        End Using
    End Sub
End Class
