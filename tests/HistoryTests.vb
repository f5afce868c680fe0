' The history grid of the main window — repeat an old record, compare, diagnosis history.
Public Class HistoryTests
    Private Shared Function Patient101() As FrmLtcDrgMain
        Return MainForm("00000101", "04", "20190510", ThisMonth() & "01", "0")
    End Function

    ' Double-click last month's row to repeat it, tick 비교 to see it beside, open the 상병과거력 sheet.
    <Fact>
    Public Sub RepeatCompareAndDiagnoses()
        Dim f = Patient101()
        Assert.Equal("54.5", UiActs.Form092(f).txtH21b_1.Text)
        Shown.Clear()
        GridClicks.Click(f.sprHistory, 1, 0)
        Assert.Contains("계속하시겠습니까?", Shown.Single())
        Assert.Equal("58", UiActs.Form092(f).txtH21b_1.Text)
        f.chkCompare.Checked = True
        Dim c = Application.OpenForms.OfType(Of FrmLtcDRGComp)().Single()
        Assert.Equal(Format(Now.AddMonths(-1), "yyyy-MM") & "-01", c.lblStartYmd.Text)
        Assert.Equal("58", c.pnl환자평가표.Controls.OfType(Of 환자평가표092)().Single().txtH21b_1.Text)
        f.sprHistory.ActiveSheetIndex = 1
        Dim sk = f.sprHistory.Sheets(1)
        Assert.Equal({"J18.9", "F00.1"}, Enumerable.Range(0, sk.RowCount).Select(Function(r) sk.Cells(r, 0).Text))
    End Sub

    ' Answering No to "the month's evaluation exists, continue?" keeps the loaded one.
    <Fact>
    Public Sub NoKeepsTheCurrentEvaluation()
        Dim f = Patient101()
        Hospital.Answer = DialogResult.No
        Try
            GridClicks.Click(f.sprHistory, 1, 0)
        Finally
            Hospital.Answer = DialogResult.Yes
        End Try
        Assert.Equal("54.5", UiActs.Form092(f).txtH21b_1.Text)
    End Sub

    ' A repeated 090 record is moved to the 092 numbering: its ventilator (K1 j) becomes K1 i.
    <Fact>
    Public Sub RepeatOfA090RecordRenumbersK1()
        Dim f = MainForm("00000102", "05", "20200115", ThisMonth() & "01", "0")
        Dim h = f.sprHistory.Sheets(0)
        GridClicks.Click(f.sprHistory, h.RowCount - 1, 0)
        Assert.True(UiActs.Form092(f).ChecklistK1ItemI.Checked)
        Assert.False(UiActs.Form092(f).ChecklistK1ItemJ.Checked)
    End Sub

    ' On the pneumonia tab the pre-2019-11 checklist (pnelist) joins the history once, and 비교 loads it.
    <Fact>
    Public Sub OldPneumoniaChecklistJoinsTheHistory()
        Dim f = MainForm("00000101", "04", "20190510", ThisMonth() & "01", "1")
        f.HistoryLoadQuery(f.ADKey)
        Dim h = f.sprHistory.Sheets(0)
        Assert.Equal(2, h.RowCount)
        Assert.Equal("2019-05-10", h.Cells(1, 2).Text)
        f.chkCompare.Checked = True
        Dim c = Application.OpenForms.OfType(Of FrmLtcDRGComp)().Single()
        Assert.Equal("2019-05-10", c.lblStartYmd.Text)
        Assert.True(c.user폐렴점검표.optCQ1_1.Checked)
    End Sub
End Class

' What a user's mouse does, for the tests of the history grid, the classification check, the result lookup and the batch confirmation.
Friend Module UiActs
    Function Descendants(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Descendants(x)))
    End Function

    ' Runs act on the form of type T as soon as it is shown (a modal dialog blocks the caller meanwhile).
    Sub WhenShown(Of T As Form)(act As Action(Of T))
        Dim tm As New Timer With {.Interval = 50}
        AddHandler tm.Tick, Sub()
                                Dim frm = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                If frm Is Nothing OrElse Not frm.Visible Then Return
                                tm.Dispose()
                                act(frm)
                            End Sub
        tm.Start()
    End Sub

    Function Form092(f As FrmLtcDrgMain) As 환자평가표092
        Return f.pnl환자평가표.Controls.OfType(Of 환자평가표092)().First()
    End Function
End Module
