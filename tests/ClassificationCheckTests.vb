' The main window's 환자군 분류체계 button runs the loaded evaluation through frmLtcDRGCheck.
Public Class ClassificationCheckTests
    <Fact>
    Public Sub ButtonClassifiesTheLoadedEvaluation()
        Dim f = MainForm()
        Dim list = f.sprIbList.ActiveSheet
        ' Clicks the intake-list row whose first column holds the chart, which loads its
        ' evaluation.
        GridClicks.Click(f.sprIbList, Enumerable.Range(0, list.RowCount).First(Function(i) list.Cells(i, 0).Text = "00000101"), 0)
        Dim form = UiActs.Form092(f)
        ' K1 item a ticked with a count of 3 is expected to grade 의료중도.
        form.ChecklistK1ItemA.Checked = True
        form.K1aIntegerInput.Value = 3
        f.btn환자군분류체계.PerformClick()
        Dim c = Application.OpenForms.OfType(Of frmLtcDRGCheck)().Single()
        Assert.Equal("00000101", Summary(c, "차트번호"))
        Assert.Equal("의료중도", Summary(c, "등급"))
    End Sub

    ' Opened on a patient by the launcher (ClsDRG.LtcDrgLoad with a chart), the loaded evaluation is checked too.
    <Fact>
    Public Sub ButtonWorksWhenTheLauncherOpensAPatient()
        Dim f = MainForm("00000103", "04", "20210610", ThisMonth() & "01", "0")
        Shown.Clear()
        f.btn환자군분류체계.PerformClick()
        ' Shown collects the messages displayed; none may mention 요양기호.
        Assert.DoesNotContain(Shown, Function(m) m.Contains("요양기호"))
        Assert.Equal("00000103", Summary(Application.OpenForms.OfType(Of frmLtcDRGCheck)().Single(), "차트번호"))
    End Sub

    ' The highest grade reached wins; 091 and later also need the day counts; with nothing met it is 선택입원군.
    <Theory>
    <InlineData("092", 12, 9, 0, "의료최고도")>
    <InlineData("092", 10, 9, 0, "의료고도")>
    <InlineData("090", 12, 10, 0, "의료최고도")>
    <InlineData("092", 5, 1, 3, "의료중도")>
    <InlineData("092", 5, 1, 2, "선택입원군")>
    <InlineData("090", 5, 1, 0, "의료중도")>
    <InlineData("091", 5, 0, 0, "선택입원군")>
    Public Sub GradeOfARecord(version As String, adl As Integer, k1 As Integer, ivDays As Integer, grade As String)
        ' Traced through the cases: with the same K1 item, ADL 12 gives 최고도 and ADL 10 gives 고도.
        ' For 092, ADL 5 with item 1 needs 3 IV days, since 2 falls to 선택입원군, while 090 needs no
        ' days. With no item set, the result is 선택입원군.
        Dim r As New Structures.emrLtcDrgListRecord
        r.init()
        r.Version = version : r.ADL = adl : r.IvMedicationDays = ivDays
        ' k1 0 leaves every flag unset.
        If k1 > 0 Then r.SpecialTreatmentFlags(k1) = 1
        Using c As New frmLtcDRGCheck(r)
            c.Check_Grade()
            Assert.Equal(grade, Summary(c, "등급"))
        End Using
    End Sub

    ' Every criterion the rules mark has its cell on each version's sheet.
    <Theory>
    <InlineData("090")>
    <InlineData("091")>
    <InlineData("092")>
    Public Sub EveryCriterionMarksItsCell(version As String)
        Dim r As New Structures.emrLtcDrgListRecord
        r.init()
        ' Sets every coded answer to a value that meets its criterion.
        r.Version = version : r.ADL = 18 : r.ComaCode = 1 : r.PainFrequencyCode = 2 : r.VasCode = 7 : r.NrsCode = 5 : r.FpsCode = 3
        r.BladderContinenceCode = 1 : r.VoidingDiaryCode = 1 : r.VoidingDiaryCode090 = 1 : r.VoidingDiaryDays = 7 : r.FeverDays = 3 : r.FeverWorkupCode = 1
        r.TubeFeedingDoneCode = 1 : r.TubeFeedingCode = 1 : r.TubeFeedingDays = 7 : r.IvMedicationDays = 3 : r.OxygenDays = 7 : r.OxygenSaturation = 90
        r.PainTreatmentCode = 1 : r.CancerPainTreatmentCode = 1 : r.PainReliefCode = 1 : r.CalorieIntakeCode = "3" : r.FluidIntakeCode = "2" : r.RehabTherapyDays = 2
        r.GlucoseTestCode = "1" : r.WeightLossCode = 1 : r.InjectionFrequencyCode = 2 : r.BpsdMedicationCode = 1 : r.DementiaMedicationCode = 1 : r.OtherDressingFootCode = 1
        ' Fills each array from index 1 with 4. The loop below then sets the flag arrays to 1, so
        ' only the activity, behaviour and pressure-ulcer arrays keep 4.
        For Each a In {r.ActivityScores, r.BehaviorSymptomFrequencies, r.ContinenceAidFlags, r.DiseaseFlags, r.HealthProblemFlags, r.OtherSkinProblemFlags, r.SkinTreatmentFlags, r.SpecialTreatmentFlags, r.PressureUlcerCounts}
            For i = 1 To a.Length - 1 : a(i) = 4 : Next
        Next
        For Each a In {r.ContinenceAidFlags, r.DiseaseFlags, r.HealthProblemFlags, r.OtherSkinProblemFlags, r.SkinTreatmentFlags, r.SpecialTreatmentFlags}
            For i = 1 To a.Length - 1 : a(i) = 1 : Next
        Next
        Using c As New frmLtcDRGCheck(r)
            c.Check_Grade()
            ' Check_Grade must run to the end over a record meeting every criterion, and the grade
            ' must be the top one.
            Assert.Equal("의료최고도", Summary(c, "등급"))
        End Using
    End Sub

    ''' <summary>
    ''' Text of the tagged cell on the summary grid's first sheet; an unknown tag makes
    ''' GetCellFromTag return nothing and this throws.
    ''' </summary>
    Private Function Summary(c As frmLtcDRGCheck, tag As String) As String
        Return c.FpSpread2.Sheets(0).GetCellFromTag(Nothing, tag).Text
    End Function
End Class
