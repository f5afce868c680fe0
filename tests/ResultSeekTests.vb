' The old form's result lookup (FrmLtcDRGResultSeek) and the 090+ forms' patient data panel (user평가표정보조회).
Public Class ResultSeekTests
    Private Shared Function OldForm() As 환자평가표
        Return MainForm("00000101", "04", "20190510", "20190510", "0").pnl환자평가표.Controls.OfType(Of 환자평가표)().Single()
    End Function

    ' 103's row of this month's list, double-clicked: its 092 form.
    Private Shared Function Form092Of103() As 환자평가표092
        Dim f = MainForm()
        Dim list = f.sprIbList.ActiveSheet
        GridClicks.Click(f.sprIbList, Enumerable.Range(0, list.RowCount).First(Function(i) list.Cells(i, 0).Text = "00000103"), 0)
        Return UiActs.Form092(f)
    End Function

    ' The old form's A9 button opens the lookup on the stay's vital signs; a double-click brings the pressures back.
    <Fact>
    Public Sub OldFormTakesBloodPressureFromTheLookup()
        Dim old = OldForm()
        UiActs.WhenShown(Of FrmLtcDRGResultSeek)(Sub(r) GridClicks.Click(r.sprResult, 0, 0))
        old.btnA9.PerformClick()
        Assert.Equal("135", old.txtA9H.Text)
        Assert.Equal("85", old.txtA9L.Text)
    End Sub

    ' Closing the lookup without a choice leaves the form as it was.
    <Fact>
    Public Sub ClosingTheLookupKeepsTheForm()
        Dim old = OldForm()
        UiActs.WhenShown(Of FrmLtcDRGResultSeek)(Sub(r) r.btnExit.PerformClick())
        old.btnA9.PerformClick()
        Assert.Equal("130", old.txtA9H.Text)
    End Sub

    ' In the 092 form the A9 button shows the data panel over the page; a double-click fills A9 and hides it.
    <Fact>
    Public Sub PanelOf092FillsBloodPressure()
        Dim form = Form092Of103()
        form.btnA9.PerformClick()
        Dim info = UiActs.Descendants(form).OfType(Of user평가표정보조회)().Single()
        Assert.True(info.Visible)
        Assert.Equal("혈압", info.sprInfo.ActiveSheet.SheetName)
        GridClicks.Click(info.sprInfo, 0, 0)
        Assert.Equal("140", form.txtA9H.Text)
        Assert.Equal("85", form.txtA9L.Text)
        Assert.False(info.Visible)
    End Sub

    ' 103's fall on the 15th of last month lies within 30 days of this month's start: G3a's panel lists it and a
    ' double-click answers G3a 예.
    <Fact>
    Public Sub FallPanelListsFallsOfTheLast30Days()
        Dim form = Form092Of103()
        form.tabPatient.SelectedTab = form.tabiFG
        form.btnG3a.PerformClick()
        Dim info = UiActs.Descendants(form).OfType(Of user평가표정보조회)().Single()
        Assert.Equal(1, info.sprInfo.ActiveSheet.RowCount)
        GridClicks.Click(info.sprInfo, 0, 0)
        Assert.True(form.optG3a_1.Checked)
    End Sub
End Class
