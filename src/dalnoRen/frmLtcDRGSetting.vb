Namespace dalnoRen
Public Class frmLtcDRGSetting

    ' The EMR form whose written days the 배뇨일지작성일수 sheet of user평가표정보조회 counts,
    ' kept in baselist (CF / 배뇨일지) beside the pain-scale setting (CF / C1). "" when none is set.
    Friend Shared Function GetUrinMrfCode() As String
        Using dt As DataTable = ParamSelect(" SELECT bl_myung FROM baselist WHERE bl_gubun = 'CF' AND bl_code = '배뇨일지' ")
            Return If(dt.Rows.Count = 0, "", Trim(dt.Rows(0)("bl_myung") & ""))
        End Using
    End Function

    Private Sub frmLtcDRGSetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim code As String = GetUrinMrfCode()
        cmbUrin.Items.Add("")
        cmbUrin.SelectedIndex = 0
        Using dt As DataTable = ParamSelect(" SELECT mrf_code, mrf_name FROM emr.mrform ORDER BY mrf_name ")
            For Each dr As DataRow In dt.Rows
                cmbUrin.Items.Add(Trim(dr("mrf_code") & "") & " " & Trim(dr("mrf_name") & ""))
                If Trim(dr("mrf_code") & "") = code Then cmbUrin.SelectedIndex = cmbUrin.Items.Count - 1
            Next
        End Using
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' The form code is the text before the first space of the chosen item.
        Dim code As String = Split(cmbUrin.Text & " ", " ")(0)
        ParamExecute(" DELETE FROM baselist WHERE bl_gubun = 'CF' AND bl_code = '배뇨일지' ")
        If code <> "" Then ParamExecute(" INSERT INTO baselist (bl_gubun, bl_code, bl_myung) VALUES ('CF', '배뇨일지', @p0) ", code)
        Close()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Close()
    End Sub

End Class
End Namespace
