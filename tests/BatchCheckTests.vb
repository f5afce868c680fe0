' The doctors' batch confirmation (ClsDRG.batchLDRGChecking → frmLtcDRGBatchCheck) and its detail view.
Public Class BatchCheckTests
    Private Shared Function Open(Optional jinchal As String = Nothing) As frmLtcDRGBatchCheck
        Hospital.Open()
        Hospital.CloseForms()
        Call New ClsDRG().batchLDRGChecking(If(jinchal, LusrR.Jinchal), LusrR, 0, "", "")
        Return Application.OpenForms.OfType(Of frmLtcDRGBatchCheck)().Single()
    End Function

    Private Shared Function Row(b As frmLtcDRGBatchCheck, chart As String) As Integer
        Dim s = b.sprList.Sheets(0)
        Return Enumerable.Range(0, s.RowCount).Where(Function(r) s.Cells(r, 1).Text = chart).DefaultIfEmpty(-1).First()
    End Function

    Private Shared Function DocUser() As String
        Return Scalar("SELECT ldl_docuser FROM ltcdrglist WHERE ldl_chart = '00000102' AND ldl_index = '0' AND ldl_startymd = '" & ThisMonth() & "01'")
    End Function

    ' The doctor ticks an unconfirmed evaluation and saves; undoing it from the confirmed list restores it.
    <Fact>
    Public Sub ConfirmAndUndoAnEvaluation()
        Dim b = Open()
        Dim s = b.sprList.Sheets(0)
        s.Cells(Row(b, "00000102"), 0).Value = True
        b.btnSave.PerformClick()
        Assert.Equal("doc1", DocUser())
        Assert.Equal("김의사", Scalar("SELECT ldl_doctorname FROM ltcdrglist WHERE ldl_chart = '00000102' AND ldl_index = '0' AND ldl_startymd = '" & ThisMonth() & "01'"))
        Assert.Equal(-1, Row(b, "00000102"))
        b.optOk.Checked = True
        b.btnSearch.PerformClick()
        s.Cells(Row(b, "00000102"), 0).Value = True
        b.btnSignCancel.PerformClick()
        Assert.Equal("", DocUser())
    End Sub

    ' A double-click opens the record in the evaluation form of its own version.
    <Fact>
    Public Sub DetailShowsTheRecordInItsVersionsForm()
        Dim b = Open()
        GridClicks.Click(b.sprList, Row(b, "00000103"), 1)
        Dim l = Application.OpenForms.OfType(Of frmLtcDRGBatchCheckLoad)().Single()
        Dim form = l.pnlBody.Controls.OfType(Of 환자평가표092)().Single()
        Assert.Equal("00000103", l.FpSpread2.Sheets(0).GetCellFromTag(Nothing, "차트번호").Text)
        Assert.Equal("59", form.txtH21b_1.Text)
    End Sub

    ' Another doctor sees only his patients unless 진료실전체 is ticked; months before 2019-11 are refused.
    <Fact>
    Public Sub FiltersByDoctorAndMonth()
        Dim b = Open("02")
        Assert.Equal(0, b.sprList.Sheets(0).RowCount)
        b.chkAllJinchal.Checked = True
        Assert.NotEqual(-1, Row(b, "00000103"))
        Shown.Clear()
        b.MonthPicker.Value = New Date(2019, 10, 1)
        b.btnSearch.PerformClick()
        Assert.Contains("2019년 11월부터 가능합니다.!!", Shown)
    End Sub
End Class
