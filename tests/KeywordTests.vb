' The keyword search of nursing notes (frmLtcDRGNsSelectKeword, modal, from an evaluation form's C5/D/G2
' items through ClsDRG.Ns_SelectKeyWord) and its keyword settings (FrmKeywordSetting, kept in My.Settings).
Public Class KeywordTests
    ' On 101's 092 form the user double-clicks C5 a; in the search 설정 changes a's keyword to 통증 and saves; a
    ' then lists the one matching note, its day scores 1 and 적용 ticks score 1 on the form. The setting loads back.
    <Fact>
    Public Sub SettingAKeywordSearchesScoresAndTicksTheItem()
        Dim f = MainForm("00000101", "04", "20190510", ThisMonth() & "01", "0")
        Dim c5 = f.pnl환자평가표.Controls.OfType(Of 환자평가표092)().First().SpreadC5
        Dim k As New KeywordSettingController
        k.Init("C5")
        Dim was = New Global.My.MySettings().keywords_c5, times As New List(Of String), failed As Exception = Nothing
        Try
            k.SettingSave(New Specialized.StringCollection From {"a" & vbTab & "망상" & vbTab & "망상"})
            ' The search and the settings are modal, one over the other: a timer acts in each as the user would (and
            ' closes it on a failure).
            UiActs.WhenShown(Of FrmKeywordSetting)(Sub(ks)
                                                       Try
                                                           ' The user double-clicks a's Keyword cell, types 통증 and presses Enter.
                                                           Dim sh = ks.sprIbList.Sheets(0), bf = BindingFlags.NonPublic Or BindingFlags.Instance
                                                           Dim x = CInt(sh.RowHeader.Columns(0).Width + sh.Columns(0).Width + sh.Columns(1).Width) + 5, y = CInt(sh.ColumnHeader.Rows(0).Height) + 5
                                                           For Each m In {"OnMouseDown", "OnMouseUp", "OnMouseDoubleClick"}
                                                               GetType(FpSpread).GetMethod(m, bf).Invoke(ks.sprIbList, {New MouseEventArgs(MouseButtons.Left, 2, x, y, 0)})
                                                           Next
                                                           Dim ed = ks.sprIbList.Controls.OfType(Of TextBox)().Single()
                                                           ed.Text = "통증"
                                                           GetType(TextBox).GetMethod("OnKeyDown", bf).Invoke(ed, {New KeyEventArgs(Keys.Enter)})
                                                           ks.btnSave.PerformClick()
                                                       Catch ex As Exception
                                                           failed = ex
                                                       End Try
                                                       ks.btnExit.PerformClick()
                                                   End Sub)
            UiActs.WhenShown(Of frmLtcDRGNsSelectKeword)(Sub(d)
                                                             Try
                                                                 d.btnKeywordSetting.PerformClick()
                                                                 GridClicks.Click(d.sprMenu, 0, 0, "CellClick")
                                                                 Dim s = d.sprList.Sheets(0)
                                                                 times.AddRange(Enumerable.Range(0, s.RowCount).Select(Function(r) s.Cells(r, 1).Text))
                                                                 GridClicks.Click(d.sprList, 0, 0)
                                                                 d.btnAdd.PerformClick()
                                                             Catch ex As Exception
                                                                 failed = ex
                                                                 d.Close()
                                                             End Try
                                                         End Sub)
            GridClicks.Click(c5, 0, 0)
            If failed IsNot Nothing Then Throw failed
            k.Init("C5")
            Assert.Equal({"통증", "14:00", "True"}, {k.GetModel("a").keyword, String.Join(",", times), c5.Sheets(0).Cells(0, 2).Value & ""})
        Finally
            k.SettingSave(was)
        End Try
    End Sub

    ' A C5 item scores by the days with a matching note, not the notes: 1 day 1, 2 to 6 days 2, 7 days or more 3.
    <Fact>
    Public Sub ItemScoreCountsDaysWithMatchingNotes()
        Open()
        Dim ins = Sub(d As Integer) My_EXECUTE(myCon, "INSERT INTO ns (ns_chart, ns_ymd, ns_time, ns_dup, ns_neyong1, ns_neyong2, ns_nurse, ns_username, ns_etc2, ns_etc3, ns_etc4, ns_dc) " &
                                                      $"VALUES ('00000105', '{Format(Now.AddDays(-d), "yyyyMMdd")}', '10{d:00}', 9, '배회', '', '이간호', 'nurse1', '', '', '0', '0')", WSREC.DBDir)
        Dim scores As New List(Of Integer)
        Try
            Using d As New frmLtcDRGNsSelectKeword(New Control With {.Name = "환자평가표092"}) With {.Gubun = "C5", .Code = "n", .Chart = "00000105"}
                d.dtiSymd.Value = Now.AddDays(-10) : d.dtiEymd.Value = Now : d.txtKeyWord.Text = "배회"
                For Each day In {0, 0, 1, 2, 3, 4, 5, 6}
                    ins(day)
                    d.ListLoad()
                    GridClicks.Click(d.sprList, 0, 0)
                    scores.Add(d.sprMenu.Sheets(0).GetCellFromTag(Nothing, "n_cmb").Value)
                Next
            End Using
        Finally
            My_EXECUTE(myCon, "DELETE FROM ns WHERE ns_chart = '00000105' AND ns_neyong1 = '배회'", WSREC.DBDir)
        End Try
        Assert.Equal({1, 1, 2, 2, 2, 2, 2, 3}, scores)
    End Sub

    ' On 101's 092 form the user double-clicks D item 6 (scored 4), scores it 2 in the search, clicks the C5 tab and
    ' applies: D's scores reach the form, the ADL going from 18 to 16 and the total from 44 to 42, as after a header click.
    <Fact>
    Public Sub KeywordScoresOfDailyLivingUpdateTheAdl()
        Dim f = MainForm("00000101", "04", "20190510", ThisMonth() & "01", "0")
        Dim form = f.pnl환자평가표.Controls.OfType(Of 환자평가표092)().First()
        Dim was = {form.txtADL.Text, form.txtADLSum.Text}
        Dim failed As Exception = Nothing
        UiActs.WhenShown(Of frmLtcDRGNsSelectKeword)(Sub(d)
                                                         Try
                                                             d.sprMenu.ActiveSheet.GetCellFromTag(Nothing, "6_cmb").Value = 2
                                                             d.sprMenu.ActiveSheet = d.sprMenu.Sheets("C5")
                                                             d.btnAdd.PerformClick()
                                                         Catch ex As Exception
                                                             failed = ex
                                                             d.Close()
                                                         End Try
                                                     End Sub)
        GridClicks.Click(form.SpreadD, 5, 0)
        If failed IsNot Nothing Then Throw failed
        Assert.Equal({"18", "44", "16", "42"}, was.Concat({form.txtADL.Text, form.txtADLSum.Text}))
    End Sub

    ' A double-click on a found note says that `일상생활수행능력` (D1-10) items take none, and says nothing in G2's 통증 search.
    <Fact>
    Public Sub OnlyDailyLivingSaysItTakesNoDoubleClick()
        Open()
        Dim said As New List(Of String)
        For Each g In {"G2", "D1-10"}
            Using d As New frmLtcDRGNsSelectKeword(New Control With {.Name = "환자평가표092"}) With {.Gubun = g, .Chart = "00000101"}
                d.dtiSymd.Value = Now.AddDays(-1) : d.dtiEymd.Value = Now : d.txtKeyWord.Text = "통증"
                d.ListLoad()
                Dim n = Shown.Count
                GridClicks.Click(d.sprList, 0, 0)
                said.Add(g & ":" & String.Join("|", Shown.Skip(n)))
            End Using
        Next
        Assert.Equal({"G2:", "D1-10:`일상생활수행능력` 항목은 더블클릭 이벤트를 지원하지 않습니다."}, said)
    End Sub
End Class

Friend Module GridClicks
    ' Raises a grid's CellDoubleClick (or CellClick) as a left click on (row, col) of its active sheet does.
    Sub Click(spr As FpSpread, row As Integer, col As Integer, Optional evt As String = "CellDoubleClick")
        spr.ActiveSheet.SetActiveCell(row, col)
        Dim d = CType(GetType(FpSpread).GetField(evt & "Event", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(spr), [Delegate])
        d.DynamicInvoke(spr, New CellClickEventArgs(spr.GetRootWorkbook(), row, col, 0, 0, MouseButtons.Left, False, False))
        Application.DoEvents()
    End Sub
End Module
