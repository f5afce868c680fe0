Imports dalnoRen
Imports FarPoint.Win.Spread

' Job 6: the history grid of the main window — repeat an old record, compare, diagnosis history.
Public Class HistoryTests
    <Fact>
    Public Sub Explore()
        Dim f = MainForm("00000104", "05", "20240805", ThisMonth() & "01", "0")
        Dim h = f.sprHistory.Sheets(0)
        Console.WriteLine("rows " & h.RowCount)
        For r = 0 To h.RowCount - 1
            Console.WriteLine(String.Join("|", Enumerable.Range(0, h.ColumnCount).Select(Function(c) h.Cells(r, c).Text)))
        Next
        Console.WriteLine("ADL before " & Form092(f).txtADL.Text & " weight " & Form092(f).txtH21b_1.Text)
        h.SetActiveCell(1, 0)
        Shown.Clear()
        UiActs.DoubleClick(f.sprHistory, 1, 0)
        Console.WriteLine("msgs " & String.Join(" / ", Shown))
        Console.WriteLine("ADL after " & Form092(f).txtADL.Text & " weight " & Form092(f).txtH21b_1.Text)
    End Sub
End Class

Friend Module UiActs
    Function Form092(f As FrmLtcDrgMain) As 환자평가표092
        Return f.pnl환자평가표.Controls.OfType(Of 환자평가표092)().First()
    End Function
    ' Raises the grid's CellDoubleClick as a double-click on (row, col) of the active sheet does.
    Sub DoubleClick(spr As FpSpread, row As Integer, col As Integer)
        spr.ActiveSheet.SetActiveCell(row, col)
        Dim d = CType(GetType(FpSpread).GetField("CellDoubleClickEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(spr), [Delegate])
        d.DynamicInvoke(spr, New CellClickEventArgs(spr.GetRootWorkbook(), row, col, 0, 0, MouseButtons.Left, False, False))
        Application.DoEvents()
    End Sub
End Module
