' Shows one chart's vital-sign records for a date range in the sprWardVital grid. vitalList stores
' the chart and range in the public fields and then calls vitalLoad, which reads them. vitalLoad
' clears the grid, queries the vs table and writes one grid row per record.
Option Strict Off
Option Explicit On

Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports cspModCommon
Imports MySql.Data.MySqlClient

Namespace dalnoRen
Public Class frmWardVital

    Public Symd As String
    Public Eymd As String
    Public Chart As String

    Sub firstSetting()
        modCommon.ComNameSeek()
    End Sub

    Sub vitalList(ByVal sChart As String, ByVal sSymd As String, ByVal sEymd As String)
        Chart = sChart
        Symd = sSymd
        Eymd = sEymd
        vitalLoad()
    End Sub

    Private Sub vitalLoad()
        Dim sSql As String
        Dim dt As DataTable
        Dim LastDate As String = ""
        Dim nRow As Integer
        Dim sVsYmd As String, Stime As String, sNurse As String

        With sprWardVital.ActiveSheet
            ' Clearing first means a reload never leaves rows from a previous chart or range, even
            ' when the new query returns nothing.
            If .RowCount > 0 Then .RemoveRows(0, .RowCount)
            .RowCount = 0
        End With

        sSql = " SELECT * FROM vs "
        sSql = sSql & " WHERE vs_chart = '" & MySqlHelper.EscapeString(Chart & "") & "' "
        sSql = sSql & " AND vs_ymd >= '" & MySqlHelper.EscapeString(Symd & "") & "' "
        sSql = sSql & " AND vs_ymd <= '" & MySqlHelper.EscapeString(Eymd & "") & "' "
        ' Records whose vs_dc is '1' are left out of the grid.
        sSql = sSql & " AND vs_dc <> '1' "
        ' The date sort direction follows WSREC.listAscending, while times within a day are always
        ' ascending, so each date's records stay together.
        sSql = sSql & " ORDER BY vs_ymd " & If(WSREC.listAscending, "ASC", "DESC") & ", vs_time ASC "
        dt = My_SELECT(myCon, sSql, "")
        ' With no matching records the method returns here, leaving the cleared grid empty.
        If dt.Rows.Count = 0 Then
            dt = Nothing
            Exit Sub
        End If

        nRow = -1
        With sprWardVital.ActiveSheet
            For Each row As DataRow In dt.Rows
                Application.DoEvents()
                sVsYmd = Trim(row("vs_ymd") & "")
                Stime = Replace(Trim(row("vs_time") & ""), ":", "")
                sNurse = Trim(row("vs_nurse") & "")

                nRow = nRow + 1
                ' Rows are added 100 at a time: the first record grows 0 rows to 100, and the
                ' record at index 99 grows it to 200.
                If .RowCount <= nRow + 1 Then
                    .RowCount += 100
                End If

                ' Because records of one date are adjacent, the date is written only on the first
                ' row of each date group.
                If Trim(LastDate) <> Trim(sVsYmd) Then
                    .Cells(nRow, 0).Value = Format(myVal(sVsYmd), "0000-00-00")
                    LastDate = Trim(sVsYmd)
                End If
                ' A stored time such as "9:05" loses its colon, becomes 905 and is shown as
                ' "09:05".
                .Cells(nRow, 1).Value = Format(myVal(Stime), "00:00")
                .Cells(nRow, 2).Value = Trim(sNurse)
                .Cells(nRow, 3).Value = Trim(row("vs_hulap2") & "")
                .Cells(nRow, 4).Value = Trim(row("vs_hulap1") & "")
                .Cells(nRow, 5).Value = Trim(row("vs_maekbak") & "")
                .Cells(nRow, 6).Value = Trim(row("vs_hohup") & "")
                .Cells(nRow, 7).Value = Trim(row("vs_cheon") & "")
                .Cells(nRow, 8).Value = Trim(row("vs_weight") & "")
                .Cells(nRow, 9).Value = Trim(row("vs_height") & "")
                .Cells(nRow, 10).Value = Trim(row("vs_bmi") & "")
                .Cells(nRow, 11).Value = Trim(row("vs_glucose") & "")
                .Cells(nRow, 12).Value = Trim(row("vs_spo2") & "")
                .Cells(nRow, 13).Value = Trim(row("vs_intake") & "")
                .Cells(nRow, 14).Value = Trim(row("vs_urine") & "")
                .Cells(nRow, 15).Value = Trim(row("vs_stools") & "")
                .Cells(nRow, 16).Value = Trim(row("vs_fluids") & "")
                .Cells(nRow, 17).Value = Trim(row("vs_blood") & "")
                .Cells(nRow, 18).Value = Trim(row("vs_aspiration") & "")
                .Cells(nRow, 19).Value = Trim(row("vs_drainage") & "")
                .Cells(nRow, 20).Value = Trim(row("vs_vomitus") & "")
            Next row
            ' This trims the unused rows left over from the 100-row growth steps.
            .RowCount = .GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1
        End With

        dt = Nothing
    End Sub

End Class
End Namespace
