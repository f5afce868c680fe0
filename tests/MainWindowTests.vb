''' <summary>
''' Checks that the main window, once opened, lists at least three rows whose first-column chart
''' numbers include 00000101.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Public Sub ListsThisMonthsPatientsFromTheStart()
        Dim f = MainForm()
        Dim sheet = f.sprIbList.ActiveSheet
        Assert.True(sheet.RowCount >= 3)
        Dim charts = Enumerable.Range(0, sheet.RowCount).Select(Function(r) sheet.Cells(r, 0).Text).ToList()
        Assert.Contains("00000101", charts)
    End Sub
End Class
