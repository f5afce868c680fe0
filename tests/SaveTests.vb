' An evaluation of each form version and each checklist saved with 저장, loaded back by a double-click
' in the month's list and deleted with 삭제, as a user does in the main window; then the rules they rest on.
Public Class SaveTests
    ' A control of a form by its field name; Nothing where that form version has none.
    Private Shared Function Ctl(form As Control, name As String) As Control
        Return form.GetType().GetProperty(name, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(form)
    End Function

    ' The main window on the tab and month the user picks.
    Private Shared Function Month(ym As String, Optional tab As Integer = 0) As FrmLtcDrgMain
        Dim f = MainForm()
        f.tabDRG.SelectedTabIndex = tab
        f.cmbYy.SelectedItem = CInt(Left(ym, 4)) : f.cmbMm.SelectedItem = Mid(ym, 5)
        Return f
    End Function

    Private Shared Sub Pick(f As FrmLtcDrgMain, chart As String)
        Dim l = f.sprIbList.Sheets(0)
        GridClicks.Click(f.sprIbList, Enumerable.Range(0, l.RowCount).First(Function(i) l.Cells(i, 0).Text = chart), 0)
    End Sub

    ' Another evaluation of the patient repeated from the history grid, then the date, names and weight typed in.
    Friend Shared Function Fill(f As FrmLtcDrgMain, ym As String, repeat As String, weight As String) As Control
        Dim h = f.sprHistory.Sheets(0)
        GridClicks.Click(f.sprHistory, Enumerable.Range(0, h.RowCount).First(Function(i) h.Cells(i, 2).Text = repeat), 0)
        f.dtpYmd.Value = DateSerial(Left(ym, 4), Mid(ym, 5), 8)
        Dim form = f.pnl환자평가표.Controls(0)
        For Each v In {("txtDoctor", "김의사"), ("txtNurse", "이간호"), ("txtTester", "이간호"), ("txtH21b_1", weight)}
            Dim c = Ctl(form, v.Item1)
            If c IsNot Nothing Then c.Text = v.Item2
        Next
        Return form
    End Function

    ' Stays with no evaluation yet: old form (2019-06), 090, 091 and 092 (this month). The row takes the form's
    ' version, the weight and the group code the grouper gives; loaded back it shows them with the code's name; 삭제
    ' marks it deleted, and the history no longer lists it.
    <Theory>
    <InlineData("00000101", "201906", "2019-05-10", "", "58")>
    <InlineData("00000102", "201911", "2020-01-15", "090", "48.5")>
    <InlineData("00000103", "202107", "2021-06-10", "091", "60.5")>
    <InlineData("00000104", "", "", "092", "46.5")>
    Public Sub SaveLoadDeleteEvaluation(chart As String, ym As String, repeat As String, version As String, weight As String)
        If ym = "" Then ym = ThisMonth() : repeat = Format(Now.AddMonths(-1), "yyyy-MM-01")
        Dim f = Month(ym)
        Pick(f, chart)
        Fill(f, ym, repeat, weight)
        f.btnSave.PerformClick()
        Dim where = $" FROM ltcdrglist WHERE ldl_chart = '{chart}' AND ldl_startymd LIKE '{ym}%' AND ldl_index = '0'"
        Try
            Dim row = Scalar("SELECT CONCAT_WS('|', ldl_version, ldl_h21_b1, ldl_etc4, ldl_etc5)" & where).Split("|"c)
            Assert.Equal({version, weight}, row.Take(2))
            Assert.Matches("^A\d{3}$", row(2))
            Assert.NotEqual("미등록", row(3))
            f.btnCancel.PerformClick()
            Pick(f, chart)
            Dim form = f.pnl환자평가표.Controls(0)
            Assert.Equal({weight, row(2), row(3)}, {Ctl(form, "txtH21b_1").Text, If(Ctl(form, "txtyscode"), Ctl(form, "lblYsCode")).Text,
                                                    If(Ctl(form, "txtysmyung"), Ctl(form, "lblYsMyung")).Text})
            f.btnDelete.PerformClick()
            Assert.Equal("1 doc1", Scalar("SELECT CONCAT(ldl_dc, ' ', ldl_dcuser)" & where))
            Dim h = f.sprHistory.Sheets(0)
            Assert.DoesNotContain(Format(Val(ym & "01"), "0000-00-00"), Enumerable.Range(0, h.RowCount).Select(Function(i) h.Cells(i, 2).Text))
        Finally
            My_EXECUTE(myCon, "DELETE" & where, WSREC.DBDir)
            My_EXECUTE(myCon, "DELETE" & where.Replace("ltcdrglist", "ltcdrglistlog"), WSREC.DBDir)
        End Try
    End Sub

    ' Stays with no checklist yet: 105 this month (092) on the three tabs, 101 in 2019-07 (old form) on the two it
    ' has. The answers go to ltcdrglist (index = tab) as a Y/N line in question order, for the old form also to
    ' pnelist/seplist, where its tabs read them (doctor 0 there, as in its ltcdrglist rows); they load back, the
    ' tab and the history grid showing the doctor; 삭제 marks both deleted. A type-08 stay's row takes the special
    ' care-home number (SYoyangNo and "0"), the others the ordinary one.
    <Theory>
    <InlineData(1, "", "00000105", "optCQ1_1,optCQ3_1", "Y/N/Y/N/N/N")>
    <InlineData(2, "", "00000105", "_q1YesOption2,_q24YesOption2", "Y/N/N/N/Y")>
    <InlineData(3, "", "00000105", "optE2_1", "N/Y/N")>
    <InlineData(1, "201907", "00000101", "optCQ1_1,optCQ3_1", "Y/N/Y/N/N/N")>
    <InlineData(2, "201907", "00000101", "_q1YesOption2,_q24YesOption2", "Y/N/N/N/Y")>
    <InlineData(1, "", "00000105", "optCQ1_1,optCQ3_1", "Y/N/Y/N/N/N", "08")>
    Public Sub SaveLoadDeleteChecklist(tab As Integer, ym As String, chart As String, yes As String, line As String, Optional kind As String = "")
        If ym = "" Then ym = ThisMonth()
        Dim stay = $" WHERE ch_chart = '{chart}' AND ch_startymd LIKE '{ym}%'"
        Dim was = Scalar("SELECT ch_yuhyung FROM ich" & stay)
        If kind <> "" Then My_EXECUTE(myCon, $"UPDATE ich SET ch_yuhyung = '{kind}'" & stay, WSREC.DBDir)
        Dim f = Month(ym, tab)
        Pick(f, chart)
        Dim letter = "CDE"(tab - 1)
        Dim ticks = yes.Split(","c).Append($"opt{letter}Doctor")
        Dim checklist = Function() {f.pnl폐렴점검표, f.pnl패혈증점검표, f.pnl체내출혈점검표}(tab - 1).Controls(0)
        For Each n In ticks
            CType(Ctl(checklist(), n), RadioButton).Checked = True
        Next
        Ctl(checklist(), $"txt{letter}Tester").Text = "이간호"
        f.dtpYmd.Value = DateSerial(Left(ym, 4), Mid(ym, 5), 9)
        f.btnSave.PerformClick()
        Dim where = $" FROM ltcdrglist WHERE ldl_chart = '{chart}' AND ldl_startymd LIKE '{ym}%' AND ldl_index = '{tab}'"
        Dim p = If(tab = 1, "pne", "sep")
        Dim old = $" FROM {p}list WHERE {p}_chart = '{chart}' AND {p}_startymd LIKE '{ym}%'"
        Try
            Assert.Equal(line & If(ym < "201911", "|0|", "|1|") & "이간호", Scalar("SELECT CONCAT_WS('|', ldl_linetext, ldl_doctor, ldl_tester)" & where))
            Assert.Equal(If(kind = "08", "123456790", "12345678"), Scalar("SELECT ldl_yoyangkiho" & where))
            Assert.Equal(If(ym < "201911", "1|0|0", ""), Scalar($"SELECT CONCAT_WS('|', {p}_q1, {p}_doctor, {p}_dc)" & old))
            f.btnCancel.PerformClick()
            Pick(f, chart)
            Assert.All(ticks, Sub(n) Assert.True(CType(Ctl(checklist(), n), RadioButton).Checked, n))
            Assert.Equal("이간호", Ctl(checklist(), $"txt{letter}Tester").Text)
            Dim h = f.sprHistory.Sheets(0)
            Assert.Equal("의사", h.Cells(Enumerable.Range(0, h.RowCount).Single(Function(i) h.Cells(i, 2).Text = Format(Val(ym & "01"), "0000-00-00")), 8).Text)
            f.btnDelete.PerformClick()
            Assert.Equal("1", Scalar("SELECT ldl_dc" & where))
            Assert.Equal(If(ym < "201911", "1", ""), Scalar($"SELECT {p}_dc" & old))
        Finally
            My_EXECUTE(myCon, "DELETE" & where, WSREC.DBDir)
            My_EXECUTE(myCon, "DELETE" & old, WSREC.DBDir)
            My_EXECUTE(myCon, $"UPDATE ich SET ch_yuhyung = '{was}'" & stay, WSREC.DBDir)
        End Try
    End Sub

    ' The record lines the grouper and the submission file read: version, care home number, name, resident number,
    ' first admission, start, kind, date and blood pressure in their bytes, then the ten ADL items at byte 100 (old
    ' form, version from the setup or 089) or 143 (090 on).
    <Theory>
    <InlineData("00000101", "20190510", "089", 100)>
    <InlineData("00000102", "20200115", "090", 143)>
    <InlineData("00000103", "20210610", "091", 143)>
    <InlineData("00000104", "20240805", "092", 143)>
    Public Sub RecordLinesPlaceFieldsByByte(chart As String, startymd As String, version As String, adlAt As Integer)
        Open()
        Dim r = modLtcDRG.ldlReadFromRs(My_SELECT(myCon, $"SELECT *, ldl_jumin ldljumin FROM ltcdrglist WHERE ldl_chart = '{chart}' " &
                                                        $"AND ldl_startymd = '{startymd}' AND ldl_index = '0'", WSREC.DBDir).Rows(0))
        Dim b = Encoding.Default.GetBytes(modLtcDRG.LtcDRGMakingString(r, r.YoyangKiho, ""))
        Dim field = Function(at As Integer, n As Integer) Encoding.Default.GetString(b, at, n).TrimEnd()
        Assert.Equal({version, "12345678", r.Suname, r.Jumin, r.Fibymd, startymd, r.Gubun, r.Ymd, r.BPHigh.ToString("000"), r.BPLow.ToString("000")},
                     {field(0, 3), field(3, 8), field(11, 12), field(23, 13), field(36, 8), field(44, 8), field(52, 1), field(53, 8), field(63, 3), field(66, 3)})
        Assert.Equal(String.Concat(r.ActivityScores.Skip(1)), field(adlAt, 10))
    End Sub

    ' Both ADL sums (the record's and the history grid's) score an item 0-3 as 1-4, and 4 (total dependence) or 8 (the
    ' activity did not occur) as 5.
    <Fact>
    Public Sub AdlSumsAgree()
        Dim r As New Structures.emrLtcDrgListRecord With {.ActivityScores = {0, 0, 1, 2, 3, 4, 8, 0, 1, 2, 3}}
        Assert.Equal(1 + 2 + 3 + 4 + 5 + 5 + 1 + 2 + 3 + 4, r.GetAdlSum())
        Assert.Equal(r.GetAdlSum(), modLtcDRG.GetAdlSum(r.ActivityScores))
    End Sub

    ' 저장 refuses an evaluation without 작성일자, doctor or evaluator, saying which, and writes nothing.
    <Theory>
    <InlineData("dtpYmd", "작성일자를 입력하세요.!!")>
    <InlineData("txtDoctor", "환자평가표의 의사명을 입력하세요.!!")>
    <InlineData("txtNurse", "환자평가표의 평가자를 입력하세요.!!")>
    Public Sub SaveRefusesEmptyFields(field As String, message As String)
        Dim f = Month(ThisMonth())
        Pick(f, "00000104")
        Dim c = If(Ctl(Fill(f, ThisMonth(), Format(Now.AddMonths(-1), "yyyy-MM-01"), "46.5"), field), f.dtpYmd)
        c.Text = ""
        Shown.Clear()
        f.btnSave.PerformClick()
        Assert.Contains(message, Shown)
        Assert.Equal("0", Scalar($"SELECT COUNT(*) FROM ltcdrglist WHERE ldl_chart = '00000104' AND ldl_startymd = '{ThisMonth()}01'"))
    End Sub

    ' 삭제 keeps a completed (완료) evaluation from a user outside part 9, and keeps any when the user answers No.
    <Fact>
    Public Sub DeleteSparesCompletedOrDeclined()
        Open()
        Dim where = $" WHERE ldl_chart = '00000103' AND ldl_startymd = '{ThisMonth()}01' AND ldl_index = '0'"
        My_EXECUTE(myCon, "UPDATE ltcdrglist SET ldl_etc6 = '1'" & where, WSREC.DBDir)
        Try
            Dim f = Month(ThisMonth())
            Pick(f, "00000103")
            Shown.Clear()
            f.btnDelete.PerformClick()
            Assert.Contains("완료된 환자점검표는 삭제할 수 없습니다.!!", Shown)
            My_EXECUTE(myCon, "UPDATE ltcdrglist SET ldl_etc6 = '0'" & where, WSREC.DBDir)
            f.chkEnd.Checked = False
            Hospital.Answer = DialogResult.No
            f.btnDelete.PerformClick()
        Finally
            Hospital.Answer = DialogResult.Yes
            My_EXECUTE(myCon, "UPDATE ltcdrglist SET ldl_etc6 = '0'" & where, WSREC.DBDir)
        End Try
        Assert.Equal("0", Scalar("SELECT ldl_dc FROM ltcdrglist" & where))
    End Sub
End Class
