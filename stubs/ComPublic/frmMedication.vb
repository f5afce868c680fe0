' Stand-in for ComPublic.dll frmMedication: the patient's prescriptions (jy<yyyyMM> of the
' business unit's treatment database) over a date range, listed in a grid.
Imports cspModCommon.modCommon
Imports cspVarSetup.clsVarSetup

Namespace ComPublic
    Public Class frmMedication
        Inherits Form
        Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
        Private saup, chart, yuhyung As String

        Public Sub New(Optional embedded As Boolean = False)
            Text = "투약주사기록"
            Controls.Add(grid)
        End Sub

        Public Sub Environment_Setting(b As Boolean, usr As userRecord, saup As String, chart As String, suname As String, yuhyung As String,
                                       jinchal As String, refYmd As String, ibymd As String, byungsil As String, Optional s As String = "")
            Me.saup = saup : Me.chart = chart : Me.yuhyung = yuhyung
            Text = "투약주사기록 - " & suname
        End Sub

        Public Sub History(o As Object, b As Boolean, symd As String, eymd As String)
            Dim db = WSREC.JinryoDir & saup, ym = Strings.Left(symd, 6), dt As New DataTable
            Do While ym <= Strings.Left(eymd, 6)
                If TableExists(db, "jy" & ym) Then
                    dt.Merge(Lookup("SELECT jy_ymd AS 일자, jy_yscode AS 코드, jy_myung AS 명칭, jy_yongbup AS 용법, jy_gu AS 구분, jy_username AS 처방자 " &
                        "FROM `" & db & "`.jy" & ym & " WHERE jy_saup = @p0 AND jy_chart = @p1 AND jy_yuhyung = @p2 AND jy_ymd BETWEEN @p3 AND @p4 " &
                        "AND jy_dc <> '1' ORDER BY jy_ymd", saup, chart, yuhyung, symd, eymd))
                End If
                ym = Format(DateSerial(Val(Strings.Left(ym, 4)), Val(Mid(ym, 5, 2)) + 1, 1), "yyyyMM")
            Loop
            grid.DataSource = dt
        End Sub
    End Class
End Namespace
