' Stand-ins for the classes the program loads by name (DllReflection/DllRef): cspEMRAuth.dll
' clsEMRAuth (signature pad), cspEMRNewViewer.dll clsEMRNewViewer (EMR print settings, EMR form window),
' cspCalculate.dll clsCalculate (fee amount) and pelnodexEMRWardRecord.dll clsEMRWardRecode
' (nursing statistics). They live in Stubs.dll, where DllReflection finds them by class name.
Imports cspModCommon.modCommon
Imports cspVarSetup.clsVarSetup

Namespace cspEMRAuth
    Public Class clsEMRAuth
        ' Writes the captured signature to signFile, as the pad does after a signature.
        Public Function EMRSignRequest(signFile As String, basePath As String) As Boolean
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(signFile.Replace("\", IO.Path.DirectorySeparatorChar)))
            IO.File.WriteAllBytes(signFile, cspModCommon.SignImage(Environment.UserName))
            Return True
        End Function
    End Class
End Namespace

Namespace cspEMRNewViewer
    Public Class clsEMRNewViewer
        ' EMR print layout of the sheet: no grid borders, colours kept, no dialog, form code in the header, scaled to one page.
        Public Sub PrintInfoSetting(spread As Object, nSheet As Integer, Optional mrfCode As Object = Nothing)
            Dim pi = spread.Sheets(nSheet).PrintInfo
            pi.ShowBorder = False
            pi.ShowColor = True
            pi.ShowPrintDialog = False
            pi.SmartPrintRules = New FarPoint.Win.Spread.SmartPrintRulesCollection From {New FarPoint.Win.Spread.ScaleRule(FarPoint.Win.Spread.ResetOption.All, 1, 0.3, 0.01)}
            If mrfCode IsNot Nothing Then pi.Header = "/r" & mrfCode.ToString()
            spread.Sheets(nSheet).PrintInfo = pi
        End Sub

        ' The EMR form window for the patient: the form mrfCode, or with no code the user's forms to choose from.
        Public Sub EMRFormLoad(usr As userRecord, chart As String, mrfCode As String)
            Dim sql = "SELECT mrf_code, mrf_name FROM emr.mrform WHERE mrf_code = '" & MySqlHelper.EscapeString(mrfCode) & "'"
            If mrfCode = "" Then sql = "SELECT euf_mrfcode, euf_mrfname FROM emr.emrusersform, emr.mrform WHERE euf_mrfcode = mrf_code " &
                                       "AND euf_user = '" & MySqlHelper.EscapeString(usr.ID & "") & "' ORDER BY euf_seq"
            Dim forms = My_SELECT(myCon, sql, WSREC.DBDir).Rows.Cast(Of DataRow)().Select(Function(r) r(0) & " " & r(1))
            Dim f As New Form With {.Text = If(mrfCode = "", "서식리스트", "서식"), .Size = New Size(360, 240), .StartPosition = FormStartPosition.CenterScreen}
            f.Controls.Add(New ListBox With {.Dock = DockStyle.Fill, .DataSource = forms.ToList()})
            f.Controls.Add(New Label With {.Dock = DockStyle.Top, .Text = "환자: " & chart & " " & wjSunameSeek(chart) & "  사용자: " & usr.Name})
            f.Show()
        End Sub
    End Class
End Namespace

Namespace cspCalculate
    Public Class clsCalculate
        ' Amount = points x won per point, rounded to 10 won.
        Public Function JumsuDangGaesan(ymd As String, points As Decimal, perPoint As Decimal) As Decimal
            Return Math.Round(points * perPoint / 10, MidpointRounding.AwayFromZero) * 10
        End Function
    End Class
End Namespace

Namespace pelnodexEMRWardRecord
    Public Class clsEMRWardRecode
        ' Nursing-record counts by month and nurse (ns), in a window.
        Public Sub nsStatistics(ws As SuRec, con As MySqlConnection, usr As userRecord)
            Dim dt = My_SELECT(con, "SELECT LEFT(ns_ymd, 6) AS 년월, ns_nurse AS 간호사, COUNT(*) AS 기록수, COUNT(DISTINCT ns_chart) AS 환자수 " &
                                    "FROM ns WHERE ns_dc <> '1' GROUP BY LEFT(ns_ymd, 6), ns_nurse ORDER BY 1 DESC, 2", ws.DBDir)
            Dim f As New Form With {.Text = "간호기록통계", .Size = New Size(480, 360), .StartPosition = FormStartPosition.CenterScreen}
            f.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .DataSource = dt,
                                                  .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill})
            f.Show()
        End Sub
    End Class
End Namespace
