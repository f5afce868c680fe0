' The main window's 간호 opens the nursing-record window (FrmLtcDRGNsLoad) on the patient's period; each tab
' shows the patient's records of it.
Public Class NursingTests
    <Fact>
    Public Sub EachTabShowsThePatientsRecords()
        Dim f = MainForm("00000101", "04", "20190510", ThisMonth() & "01", "0")
        f.btnNS.PerformClick()
        Dim ns As FrmLtcDRGNsLoad = Application.OpenForms("FrmLtcDRGNsLoad")
        Dim seen = {"2시간마다 체위변경 시행함", "54.5", "36.8", "400", "체중 감소 관찰, 영양 상담 의뢰.", "도네페질정5mg"}
        For i = 0 To seen.Length - 1
            ns.stabNs.SelectedTabIndex = i
            Assert.Contains(seen(i), Texts(ns.pnlBody))
        Next
    End Sub

    ' 102's I/O tab: the day's Total row shows the sum of its D and E diets (300 + 300) as the grid paints it, i.e. the
    ' Total cell paints as a plain cell holding 600 does.
    <Fact>
    Public Sub IoTotalRowShowsTheDaysSums()
        Dim f = MainForm("00000102", "05", "20200115", ThisMonth() & "01", "0")
        f.btnNS.PerformClick()
        Dim ns As FrmLtcDRGNsLoad = Application.OpenForms("FrmLtcDRGNsLoad")
        ns.stabNs.SelectedTabIndex = 3
        Dim spr = ns.pnlBody.Controls.OfType(Of frmWardIOSheet)().Single().sprNs
        Dim shot = Function()
                       Using b As New Drawing.Bitmap(spr.Width, spr.Height), m As New MemoryStream
                           spr.DrawToBitmap(b, New Drawing.Rectangle(0, 0, b.Width, b.Height)) : b.Save(m, Drawing.Imaging.ImageFormat.Png)
                           Return m.ToArray()
                       End Using
                   End Function
        Dim painted = shot()
        spr.ActiveSheet.Cells(6, 5).Formula = Nothing : spr.ActiveSheet.Cells(6, 5).Value = "600"
        Assert.Equal(painted, shot())
    End Sub

    ' The cell texts of the grids under c (FarPoint sheets and plain grids).
    Private Shared Function Texts(c As Control) As List(Of String)
        Dim all As New List(Of String)
        For Each x As Control In c.Controls
            If TypeOf x Is FpSpread Then
                Dim s = CType(x, FpSpread).ActiveSheet
                For r = 0 To s.RowCount - 1
                    all.AddRange(Enumerable.Range(0, s.ColumnCount).Select(Function(k) s.Cells(r, k).Text))
                Next
            ElseIf TypeOf x Is DataGridView Then
                For Each r As DataGridViewRow In CType(x, DataGridView).Rows
                    all.AddRange(r.Cells.Cast(Of DataGridViewCell).Select(Function(k) CStr(k.FormattedValue)))
                Next
            End If
            all.AddRange(Texts(x))
        Next
        Return all
    End Function
End Class
