Namespace dalnoRen
Public Class FrmLtcDRGSubmit

    Private Sub FrmLtcDRGSubmit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        YmComboSet(cmbYy, cmbMm, Format(Date.Now, "yyyyMMdd"))
    End Sub

    ' The month's evaluations (by start date) as positional record lines, one a line, in the
    ' byte widths LtcDRGMakingString counts, to the file the user picks.
    Private Sub btnMake_Click(sender As Object, e As EventArgs) Handles btnMake.Click
        ' Val turns blank or non-numeric text into 0, so year 2024 and month 3 give "202403",
        ' while a blank month gives "202400".
        Dim ym As String = Format(Val(cmbYy.Text), "0000") & Format(Val(cmbMm.Text), "00")
        ' Only evaluation rows (ldl_index 0) that are not soft-deleted are read. Start dates are
        ' yyyymmdd text, so the prefix pattern matches one month, e.g. "202403%". The sort order
        ' sets the order of lines in the file.
        Dim dt As DataTable = ParamSelect(" SELECT *, " & Decryptsql("ldl_jumin", "ldljumin") & " FROM ltcdrglist " &
                                          " WHERE ldl_index = '0' AND ldl_dc <> '1' AND ldl_startymd LIKE @p0 " &
                                          " ORDER BY ldl_saup, ldl_chart, ldl_startymd ", ym & "%")
        If dt.Rows.Count = 0 Then
            Msg(ym & " 제출할 환자평가표가 없습니다.!!")
            Exit Sub
        End If
        Using dlg As New SaveFileDialog With {.FileName = "LTC" & ym & ".txt", .Filter = "텍스트 파일 (*.txt)|*.txt|모든 파일 (*.*)|*.*"}
            ' The dialog opens only after rows are found. Cancelling it writes nothing.
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            Dim lines As New List(Of String)
            For Each dr As DataRow In dt.Rows
                Dim ldlR As Structures.emrLtcDrgListRecord = ldlReadFromRs(dr)
                lines.Add(LtcDRGMakingString(ldlR, ldlR.YoyangKiho, ldlR.Etc4))
            Next
            ' An existing file with the chosen name is overwritten. One record goes on each line.
            IO.File.WriteAllLines(dlg.FileName, lines, System.Text.Encoding.Default)
            lblResult.Text = lines.Count & "건 저장: " & dlg.FileName
        End Using
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Close()
    End Sub

End Class
End Namespace
