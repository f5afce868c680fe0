' The plain slips, each shown on the sample data through the program's own code.
Public Class SlipTests
    ' Old form (2019-05): the pneumonia tab loads pnelist through PNELoad (doctor 0, nurse 1) and shows the role the
    ' history grid shows for the row moved into ltcdrglist; the head shows it_fymd.
    <Fact>
    Public Sub OldPneumoniaChecklistLoadsNurseAndFirstAdmission()
        Dim f = MainForm("00000101", "04", "20190510", "20190510", "1")
        Dim c = f.pnl폐렴점검표.Controls.OfType(Of 폐렴점검표)().First()
        Dim h = f.sprHistory.Sheets(0)
        Assert.True(c.optCNurse.Checked)
        Assert.Equal("간호사", h.Cells(h.RowCount - 1, 8).Text)
        Assert.Equal("2019-05-10", f.lblFIbYmd.Text)
    End Sub

    ' The sepsis tab loads seplist through SEPLoad and migrates its rows to ltcdrglist (Q1/Q21-Q24 line).
    <Fact>
    Public Sub OldSepsisChecklistLoadsNurseAndMigratesQ24()
        Dim f = MainForm("00000101", "04", "20190510", "20190510", "2")
        Assert.True(f.pnl패혈증점검표.Controls.OfType(Of 패혈증점검표)().First().optDNurse.Checked)
        Dim p = Format(Now.AddMonths(-1), "yyyyMM")
        Assert.Equal("Y/N/N/N/Y/" & p & "15", Scalar("SELECT ldl_linetext FROM ltcdrglist WHERE ldl_chart = '00000101' AND ldl_index = '2' AND ldl_startymd = '" & p & "01'"))
    End Sub

    ' Aspirin has two fee versions (jk): the newest on or before the date gives code and price.
    <Fact>
    Public Sub FeeLookupsTakeTheNewestVersion()
        Open()
        Dim dt = modLtcDRG.Set_JinryoDataTable("1", "00000101", "04", Now.Date, Now.Date)
        Assert.Equal("641200020", dt.Select("jy_yscode = 'ASA01'")(0)("ycode"))
        Assert.Equal(60 * 80, modLtcDRG.ysDangaSeek("1", "ASA01", Format(Now, "yyyyMMdd")))
    End Sub

    ' The 2012 layout of the DRG record: field 19 is dr3_2_6.
    <Fact>
    Public Sub DrgRecord2012EndsWithDr326()
        Dim r As New DRGReportRecord With {.Ibymd = "20121001", .Opymd = "20121002", .dr3_2_6 = 1}
        Assert.EndsWith("/N/Y", modDRG.makingRecord(r))
    End Sub

    ' A first DRG checklist of 106's first period: saving stores the group the grouper finds and its name.
    <Fact>
    Public Sub DrgSaveStoresTheFoundGroupName()
        Open()
        CloseForms()
        Dim p = Format(Now.AddMonths(-1), "yyyyMM") & "15"
        Call New ClsDRG().DRGReportLoad(myCon, WSREC, WKSREC, "", LusrR, "1", "00000106", "04", p, p)
        Dim f = Application.OpenForms.OfType(Of DrgForm)().First()
        f.txtNurse.Text = "이간호" : f.dtpOpYmd.Value = CDate(Format(Val(p), "0000-00-00")) : f.opt111_1.Checked = True
        f.btnSave.PerformClick()
        Dim where = " FROM drgreport WHERE drr_chart = '00000106' AND drr_startymd = '" & p & "'"
        Dim saved = Scalar("SELECT CONCAT(drr_drgcode, ' ', drr_drgname)" & where)
        My_EXECUTE(myCon, "DELETE" & where, WSREC.DBDir)
        Assert.Equal("G08121 충수절제술, 중증 합병증", saved)
    End Sub
End Class
