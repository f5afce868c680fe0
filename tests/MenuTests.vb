' The 기타 menu and 설정; the 서식, 서식리스트, 상병 and EMR뷰어 buttons.
Public Class MenuTests
    Private Shared Function Window(title As String) As Form
        Return Application.OpenForms.Cast(Of Form)().Single(Function(x) x.Text = title)
    End Function

    ' 점검표통계 counts the month's records by ward and the evaluations by patient group; 간호기록통계 opens the EMR's
    ' nursing statistics; 설정 keeps the urination diary's form.
    <Fact>
    Public Sub EtcMenuAndSettingsOpenWhatTheyName()
        Dim f = MainForm()
        ScreenActs.Menu(f, "점검표통계")
        Dim t = Application.OpenForms.OfType(Of FrmLtcDrgTong)().Single()
        t.btnSearch.PerformClick()
        Dim s = t.sprTong.Sheets(0)
        Dim month = $" FROM ltcdrglist WHERE ldl_dc <> '1' AND ldl_startymd LIKE '{ThisMonth()}%'"
        Assert.Equal(Val(Scalar("SELECT COUNT(*)" & month)), Enumerable.Range(0, s.RowCount).Sum(Function(r) Enumerable.Range(1, 4).Sum(Function(c) Val(s.Cells(r, c).Text))))
        Dim g = t.sprTong.Sheets(1)
        Assert.Equal(Scalar("SELECT GROUP_CONCAT(DISTINCT ldl_etc4 ORDER BY ldl_etc4)" & month & " AND ldl_index = '0'"),
                     String.Join(",", Enumerable.Range(0, g.RowCount).Select(Function(r) g.Cells(r, 0).Text)))
        ScreenActs.Menu(f, "간호기록통계")
        Assert.True(Window("간호기록통계").Visible)
        UiActs.WhenShown(Of frmLtcDRGSetting)(Sub(d)
                                                  d.cmbUrin.SelectedItem = "URIN01 배뇨일지"
                                                  d.btnSave.PerformClick()
                                              End Sub)
        Try
            f.btnPrtSet.PerformClick()
            Assert.Equal("URIN01", frmLtcDRGSetting.GetUrinMrfCode())
        Finally
            My_EXECUTE(myCon, "DELETE FROM baselist WHERE bl_gubun = 'CF' AND bl_code = '배뇨일지'", WSREC.DBDir)
        End Try
    End Sub

    ' 환자평가표제출자료생성: 생성 writes this month's evaluations, one positional line each in chart order (version, care
    ' home number, resident number in their bytes), to the file named in the save dialog.
    <Fact>
    Public Sub SubmissionFileHoldsTheMonthsLines()
        ScreenActs.Menu(MainForm(), "환자평가표제출자료생성")
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "ltc-submit-" & Guid.NewGuid().ToString("N") & ".txt")
        Dim tm As New Timer With {.Interval = 50}
        AddHandler tm.Tick, Sub()
                                Dim d = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.GetType().Name = "DialogForm" AndAlso x.Visible)
                                If d Is Nothing Then Return
                                tm.Dispose()
                                UiActs.Descendants(d).OfType(Of ComboBox)().First(Function(c) c.Text.StartsWith("LTC")).Text = file
                                UiActs.Descendants(d).OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
                            End Sub
        tm.Start()
        Application.OpenForms.OfType(Of FrmLtcDRGSubmit)().Single().btnMake.PerformClick()
        Dim lines = IO.File.ReadAllLines(file, Encoding.Default).Select(Function(l) Encoding.Default.GetBytes(l))
        Assert.Equal(Scalar("SELECT GROUP_CONCAT(CONCAT(ldl_version, ldl_yoyangkiho, ldl_jumin) ORDER BY ldl_chart SEPARATOR ',') FROM ltcdrglist " &
                            $"WHERE ldl_index = '0' AND ldl_dc <> '1' AND ldl_startymd LIKE '{ThisMonth()}%'"),
                     String.Join(",", lines.Select(Function(b) Encoding.Default.GetString(b, 0, 11) & Encoding.Default.GetString(b, 23, 13))))
    End Sub

    ' On a loaded patient: 서식 and 서식리스트 list the user's EMR forms, a form item of 서식 opens that form, 상병 shows the
    ' diagnosis history, EMR뷰어 the EMR viewer.
    <Fact>
    Public Sub PatientButtonsOpenWhatTheyName()
        Dim f = MainForm("00000101", "04", "20190510", ThisMonth() & "01", "0")
        For Each b In {f.btnForm, CObj(f.btnFormList)}
            If TypeOf b Is Button Then CType(b, Button).PerformClick() Else ScreenActs.Raise(b, "Click", EventArgs.Empty)
            Dim w = Window("서식리스트")
            Assert.Contains("00000101 김영수", w.Controls.OfType(Of Label)().Single().Text)
            Assert.Equal({"NSR01 간호정보조사지"}, w.Controls.OfType(Of ListBox)().Single().Items.Cast(Of String)())
            w.Close()
        Next
        ScreenActs.Raise(f.btnForm.SubItems.Cast(Of Object)().Single(Function(i) i.Text = "간호정보조사지"), "Click", EventArgs.Empty)
        Assert.Equal({"NSR01 간호정보조사지"}, Window("서식").Controls.OfType(Of ListBox)().Single().Items.Cast(Of String)())
        f.btnSkRead.PerformClick()
        Dim sk = f.sprHistory.ActiveSheet
        Assert.Equal({"J18.9", "F00.1"}, Enumerable.Range(0, sk.RowCount).Select(Function(r) sk.Cells(r, 0).Text))
        f.btnViewer.PerformClick()
        Assert.Contains("00000101 김영수", Window("EMR 열람").Controls(0).Text)
    End Sub
End Class
