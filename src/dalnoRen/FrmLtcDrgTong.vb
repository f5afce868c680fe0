Namespace dalnoRen
Public Class FrmLtcDrgTong

    Private Sub FrmLtcDrgTong_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        YmComboSet(cmbYy, cmbMm, Format(Date.Now, "yyyyMMdd"))
    End Sub

    ' The month's records (by start date): per ward (the first three digits of the room code) the
    ' evaluations and each checklist; per patient group the evaluations.
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' Val then Format pad the two boxes into yyyyMM, so year "2024" and month "3" give
        ' "202403", and a blank box reads as 0, giving zeros; the searches below match start dates
        ' with ym followed by "%".
        Dim ym As String = Format(Val(cmbYy.Text), "0000") & Format(Val(cmbMm.Text), "00")
        ' MySQL evaluates each comparison to 1 or 0, so every SUM counts that group's rows with
        ' index 0, 1, 2 or 3; discontinued rows (ldl_dc = '1') are left out.
        Dim dt As DataTable = ParamSelect(" SELECT LEFT(ldl_byungsil, 3) AS ward, SUM(ldl_index = '0') AS n0, SUM(ldl_index = '1') AS n1, " &
                                          " SUM(ldl_index = '2') AS n2, SUM(ldl_index = '3') AS n3 FROM ltcdrglist " &
                                          " WHERE ldl_dc <> '1' AND ldl_startymd LIKE @p0 " &
                                          " GROUP BY LEFT(ldl_byungsil, 3) ORDER BY ward ", ym & "%")
        With sprTong.Sheets(0)
            ' Sizing the sheet to the result also drops rows left from an earlier search.
            .RowCount = dt.Rows.Count
            For i As Integer = 0 To dt.Rows.Count - 1
                Dim ward As String = Trim(dt.Rows(i)("ward") & "")
                Dim wardName As String = bsBaseNameSeek("0", ward)
                ' Shows the bare ward code when the name lookup comes back blank.
                .Cells(i, 0).Value = If(Trim(wardName) = "", ward, wardName)
                For c As Integer = 0 To 3
                    ' Columns 1 to 4 take n0 to n3 in that order; appending "" keeps Val from
                    ' failing on a null and gives 0.
                    .Cells(i, c + 1).Value = Val(dt.Rows(i)("n" & c) & "")
                Next
            Next
        End With
        dt.Dispose()

        ' The second sheet counts evaluations only (index 0), one row per ldl_etc4 code, with MAX
        ' choosing a single ldl_etc5 per code.
        dt = ParamSelect(" SELECT ldl_etc4 AS code, MAX(ldl_etc5) AS name, COUNT(*) AS n FROM ltcdrglist " &
                         " WHERE ldl_index = '0' AND ldl_dc <> '1' AND ldl_startymd LIKE @p0 " &
                         " GROUP BY ldl_etc4 ORDER BY ldl_etc4 ", ym & "%")
        With sprTong.Sheets(1)
            .RowCount = dt.Rows.Count
            For i As Integer = 0 To dt.Rows.Count - 1
                Dim code As String = Trim(dt.Rows(i)("code") & "")
                .Cells(i, 0).Value = code
                ' The group is classified as of the first day of the searched month, for example
                ' "20240301".
                .Cells(i, 1).Value = GetPatientBunryu(ym & "01", code)
                .Cells(i, 2).Value = Trim(dt.Rows(i)("name") & "")
                .Cells(i, 3).Value = Val(dt.Rows(i)("n") & "")
            Next
        End With
        dt.Dispose()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Close()
    End Sub

End Class
End Namespace
