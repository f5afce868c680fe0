' A row of the list loads into the evaluation form of the list's year-month (old, 090, 091, 092).
Public Class LoadTests
    ' Sets the list's year-month and double-clicks the patient's row on the active list sheet.
    Friend Shared Sub OpenRow(f As FrmLtcDrgMain, ym As String, chart As String)
        f.cmbYy.Text = Left(ym, 4) : f.cmbMm.Text = Right(ym, 2)
        Dim list = f.sprIbList.ActiveSheet
        GridClicks.Click(f.sprIbList, Enumerable.Range(0, list.RowCount).First(Function(i) list.Cells(i, 0).Text = chart), 0)
    End Sub

    ' 103's 092 evaluation this month has F1 a with its HbA1c answers (the row that once failed to load).
    <Theory>
    <InlineData("201905", "00000101", "환자평가표")>
    <InlineData("202001", "00000102", "환자평가표090")>
    <InlineData("202106", "00000103", "환자평가표091")>
    <InlineData("", "00000103", "환자평가표092")>
    Public Sub DoubleClickLoadsTheSavedEvaluation(ym As String, chart As String, form As String)
        ym = If(ym = "", ThisMonth(), ym)
        Dim f = MainForm()
        OpenRow(f, ym, chart)
        Dim shown = f.pnl환자평가표.Controls.Cast(Of Control)().Single()
        Assert.Equal(form, shown.GetType().Name)
        Assert.Equal(Scalar($"SELECT ldl_h21_b1 FROM ltcdrglist WHERE ldl_chart = '{chart}' AND ldl_startymd LIKE '{ym}%' AND ldl_index = '0' AND ldl_dc <> '1'"),
                     UiActs.Descendants(shown).First(Function(c) c.Name = "txtH21b_1").Text)
    End Sub
End Class
