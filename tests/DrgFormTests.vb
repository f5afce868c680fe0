' The acute-care DRG checklist (DrgForm) as the start's DRG argument opens it, on 106's first period
' (admitted on the 15th of last month); then the record builders the grouper and the payer's file rest on.
Public Class DrgFormTests
    Private Shared ReadOnly P15 As String = Format(Now.AddMonths(-1), "yyyyMM") & "15"
    Private Shared ReadOnly Stay As String = " FROM drgreport WHERE drr_chart = '00000106' AND drr_startymd = '" & P15 & "'"

    ' Lists the stay, saves a first checklist with the group the grouper finds (the main diagnosis and the other
    ' codes once each, 4.2 with its reason in the payer's record), loads it back from the list, prints, deletes,
    ' saves again.
    <Fact>
    Public Sub ListsSavesLoadsPrintsAndDeletes()
        Dim f = OpenStay()
        Dim out = IO.Path.Combine(IO.Path.GetTempPath(), "ltc-drg-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("LTCDRG_PRINT_DIR", out)
        Try
            f.txtNurse.Text = "이간호" : f.dtpOpYmd.Value = CDate(Format(Val(P15), "0000-00-00")) : f.opt111_1.Checked = True
            f.opt42_1.Checked = True : f.txt4_2_Reason.Text = "보행 곤란"
            f.btnSave.PerformClick()
            Assert.Equal("K35.8/N39.0///보행 곤란", Scalar("SELECT CONCAT_WS('/', drr_skcode, drr_skcode1, drr_skcode2, drr_skcode3, SUBSTRING_INDEX(drr_mt036, '/', -1))" & Stay))
            Assert.Equal("1", Scalar("SELECT drr_drgname = (SELECT sdr_myung FROM sdr WHERE sdr_ycode = drr_drgcode)" & Stay))
            Dim s = f.sprIbList.Sheets(0)
            Dim row = Enumerable.Range(0, s.RowCount).Single(Function(r) s.Cells(r, 0).Text = "00000106")
            Assert.Equal(Drawing.Color.Blue, s.Cells(row, 0).ForeColor)
            GridClicks.Click(f.sprIbList, row, 0)
            Assert.Equal({"이간호", "보행 곤란"}, {f.txtNurse.Text, f.txt4_2_Reason.Text})
            Answer = DialogResult.No
            f.btnPrint.PerformClick()
            Answer = DialogResult.Yes
            Assert.NotEmpty(IO.Directory.GetFiles(out, "*.png"))
            GridClicks.Click(f.sprIbList, row, 0)
            f.btnDelete.PerformClick()
            Assert.Equal("1", Scalar("SELECT drr_dc" & Stay))
            ' Filled and saved again after the delete: a new checklist, which the list shows.
            f.txtNurse.Text = "이간호" : f.dtpOpYmd.Value = CDate(Format(Val(P15), "0000-00-00")) : f.opt111_1.Checked = True
            f.btnSave.PerformClick()
            Assert.Equal(Drawing.Color.Blue, s.Cells(row, 0).ForeColor)
        Finally
            Answer = DialogResult.Yes
            My_EXECUTE(myCon, "DELETE" & Stay, WSREC.DBDir)
        End Try
    End Sub

    ' 106 still in hospital (no discharge date yet, as the EMR opens a running stay): the checklist saves with an
    ' empty discharge date.
    <Fact>
    Public Sub SavesAStayNotYetDischarged()
        Open()
        My_EXECUTE(myCon, "UPDATE it SET it_teymd = '' WHERE it_chart = '00000106'", WSREC.DBDir)
        Try
            Dim f = OpenStay()
            f.txtNurse.Text = "이간호" : f.dtpOpYmd.Value = CDate(Format(Val(P15), "0000-00-00")) : f.opt111_1.Checked = True
            f.btnSave.PerformClick()
            Assert.Equal("K35.8/", Scalar("SELECT CONCAT_WS('/', drr_skcode, drr_teymd)" & Stay))
        Finally
            My_EXECUTE(myCon, "UPDATE it SET it_teymd = DATE_FORMAT(CURDATE(), '%Y%m%d') WHERE it_chart = '00000106'", WSREC.DBDir)
            My_EXECUTE(myCon, "DELETE" & Stay, WSREC.DBDir)
        End Try
    End Sub

    ' DrgForm on 106's first period, as the start's DRG argument opens it.
    Private Function OpenStay() As DrgForm
        Open()
        CloseForms()
        Call New ClsDRG().DRGReportLoad(myCon, WSREC, WKSREC, "", LusrR, "1", "00000106", "04", P15, P15)
        Return Application.OpenForms.OfType(Of DrgForm)().First()
    End Function

    ' The payer's checklist line (MT036) by admission date: 20 fields before 2013-07 (3.2.4 at 17), 19 from then
    ' (3.2.4 dropped, as the 2023 print sheet drops it), 25 from 2023-03 with 4.1 and 4.2 at the end.
    <Fact>
    Public Sub ChecklistLinesPutEachAnswerInItsField()
        Dim r As New DRGReportRecord With {.Opymd = "20240102", .dr1_1 = 1, .dr1_1_1 = 2, .dr2_1_2 = 1, .dr2_1_4 = 1, .dr2_1_4_1 = "B", .dr2_1_4_2 = 3,
            .dr2_3 = 1, .dr2_3_1 = 3, .dr2_3_2 = 2, .dr3_1 = 1, .dr3_1_1 = 4, .dr3_2_4 = 1, .dr3_2_6 = 1,
            .R_Turbid = "2", .R_Reason = "백내장", .L_Turbid = "1", .L_Reason = "", .Life_Effect = "1", .Effect_Reason = "보행"}
        Dim line = Function(ibymd As String)
                       r.Ibymd = ibymd
                       Return modDRG.makingRecord(r)
                   End Function
        Assert.Equal("20240102/Y/2/N/Y/N/Y/B3/N/Y/32/N/N/4/N/N/N/Y/N/Y", line("20130630"))
        Assert.Equal("20240102/Y/2/N/Y/N/Y/B3/N/Y/32/N/N/4/N/N/N/N/Y", line("20130701"))
        Assert.Equal("20240102/Y/2/N/Y/N/Y/B3/N/Y/32/N/N/4/N/N/N/N/Y/2/백내장/1///보행", line("20230301"))
    End Sub

    ' The grouper's input line (kdrg33.in, JoinDRGRecord) for 106's second period (this month) as the host's call
    ' computes it: institution, resident number, start, days, result, the diagnoses, its drip (jCodes), weight.
    <Fact>
    Public Sub GrouperLineHoldsEachFieldInItsColumns()
        Open()
        Dim c01 = ThisMonth() & "01"
        Call New ClsDRG().DRGCodeFromInterface(myCon, WSREC, "12345678", "1", "00000106", "04", P15, c01, Format(Now, "yyyyMMdd"), "5001011234567")
        Dim rec = IO.File.ReadAllLines("kdrg33.in")(0)
        Assert.Equal({"12345678", "5001011234567", c01, RSet(Now.Day, 3), "1", "K358  N390  " & Space(48), "64990", "   62   18"},
                     {Mid(rec, 1, 8), Mid(rec, 9, 13), Mid(rec, 22, 8), Mid(rec, 30, 3), Mid(rec, 33, 1), Mid(rec, 34, 60), Mid(rec, 194, 5), Mid(rec, 274, 10)})
    End Sub
End Class
