' 출력 of an evaluation and a checklist, the list's 리스트 출력 and 리스트 엑셀 저장 (pages land as PNG files in
' LTCDRG_PRINT_DIR, the list as CSV in LTCDRG_OUT).
Public Class PrintTests
    ' The PNG pages that act prints; 출력's "save first?" is answered No, so the stored record is printed.
    Private Shared Function Pages(act As Action) As String()
        Dim dir = Path.Combine(Path.GetTempPath(), "ltcdrg-print-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("LTCDRG_PRINT_DIR", dir)
        Hospital.Answer = DialogResult.No
        Try
            act()
        Finally
            Hospital.Answer = DialogResult.Yes
            Environment.SetEnvironmentVariable("LTCDRG_PRINT_DIR", Nothing)
        End Try
        Return If(Directory.Exists(dir), Directory.GetFiles(dir, "*.png").Select(AddressOf Path.GetFileName).ToArray(), {})
    End Function

    ' The old form prints through FrmLtcDrgPrint; 090+ and checklists through the print sheets, which hold the values.
    <Fact>
    Public Sub PrintsEvaluationsAndAChecklist()
        Dim f = MainForm()
        LoadTests.OpenRow(f, "201905", "00000101")
        Assert.NotEmpty(Pages(Sub() f.btnPrint.PerformClick()))
        LoadTests.OpenRow(f, ThisMonth(), "00000103")
        Assert.Contains(Pages(Sub() f.btnPrint.PerformClick()), Function(p) p.StartsWith("092_"))
        Dim k = f.ADKey
        Dim sv = New ClsDRG().GetSheetView_LtcDRG(0, 0, k.Ymd, k.Chart, k.Yuhyung, k.Ibymd, k.Startymd, k.Version)
        Assert.Equal(Scalar($"SELECT ldl_h21_b1 FROM ltcdrglist WHERE ldl_chart = '00000103' AND ldl_startymd = '{k.Startymd}' AND ldl_index = '0' AND ldl_dc <> '1'"), sv.GetCellFromTag(Nothing, "H21b_1").Text)
        f.tabDRG.SelectedTabIndex = 2
        f.sprIbList.ActiveSheetIndex = 1
        LoadTests.OpenRow(f, ThisMonth(), "00000103")
        Assert.Contains(Pages(Sub() f.btnPrint.PerformClick()), Function(p) p.StartsWith("패혈증점검표_"))
        k = f.ADKey
        sv = New ClsDRG().GetSheetView_LtcDRG(0, 2, k.Ymd, k.Chart, k.Yuhyung, k.Ibymd, k.Startymd, k.Version)
        Assert.Equal({"박정호", "▣", "▣"}, {"환자명", "DQ1_1", "DQ21_0"}.Select(Function(t) sv.GetCellFromTag(Nothing, t).Text))
    End Sub

    ' The old form's page 3 (101's 2019-05 evaluation) numbers G's items and H4b's options as the form does.
    <Fact>
    Public Sub PrintsTheOldFormsNumbersAsTheForm()
        Open()
        Dim ifm As New FrmLtcDrgPrint With {.Ymd = "20190517", .Yuhyung = "04", .StartYmd = "20190510"}
        ifm.AdmissionRecord.Chart = "00000101" : ifm.AdmissionRecord.Ibymd = "20190510"
        Assert.NotEmpty(Pages(Sub() ifm.LDRG_Print()))
        Dim sv = ifm.sprList.Sheets(0)
        Assert.Equal({"2. 통증의 강도 및 빈도* (해당 칸에 '√'표시)", "3. 낙상 여부*", "4. 말기 질환*", "4. 1501-2000ml", "5. 2001ml이상"},
                     {sv.Cells(110, 1), sv.Cells(115, 1), sv.Cells(117, 1), sv.Cells(132, 32), sv.Cells(132, 39)}.Select(Function(c) c.Text))
    End Sub

    ' The EMR's print of a saved DRG checklist by its key (ClsDRG.DRGPrint(drAuto), the start's DRGPRINT).
    <Fact>
    Public Sub PrintsASavedDrgChecklistByItsKey()
        Dim key = CLng(Scalar($"SELECT drr_auto FROM drgreport WHERE drr_chart = '00000106' AND drr_startymd = '{ThisMonth()}01'"))
        Assert.Contains(Pages(Sub() Call New ClsDRG().DRGPrint(key)), Function(p) p.StartsWith("DRG점검표20230301_"))
    End Sub

    <Fact>
    Public Sub PrintsAndSavesTheList()
        Dim f = MainForm()
        Dim out = Path.Combine(Path.GetTempPath(), "ltcdrg-out-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("LTCDRG_OUT", out)
        Try
            Assert.NotEmpty(Pages(Sub() f.리스트출력.PerformClick()))
            f.리스트엑셀저장.PerformClick()
        Finally
            Environment.SetEnvironmentVariable("LTCDRG_OUT", Nothing)
        End Try
        Dim csv = Directory.GetFiles(out).Single()
        Assert.Equal($"환자평가표 리스트 (조회년월 {Left(ThisMonth(), 4)}.{Right(ThisMonth(), 2)}).csv", Path.GetFileName(csv))
        Dim lines = File.ReadAllLines(csv)
        Assert.Equal(f.sprIbList.ActiveSheet.RowCount + 1, lines.Length)
        Assert.StartsWith("""00000101"",""건강보험"",""김영수""", lines(1))
    End Sub
End Class
