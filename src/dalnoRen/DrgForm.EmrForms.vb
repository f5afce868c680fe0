Namespace dalnoRen
Partial Public Class DrgForm

    ' As in FrmLtcDrgMain: 서식 and 서식리스트 open the EMR's list of the user's forms, a form item
    ' (Tag "n,F<mrf_code>", FormMenuAdd) that form, for the loaded patient.
    Private Sub btnForm_Click(sender As Object, e As EventArgs) Handles btnForm.Click, btnFormList.Click
        EMRFormOpen("")
    End Sub

    Private Sub btnObj_Click(sender As Object, e As EventArgs)
        Dim tag As String = sender.Tag & ""
        EMRFormOpen(Mid(tag, InStr(tag, ",F") + 2))
    End Sub

    Private Sub EMRFormOpen(mrfCode As String)
        If Trim(DrgRecord.Chart) = "" Then
            Msg("환자를 선택하세요.!!")
            Exit Sub
        End If
        modCommon.DllReflection("cspEMRNewViewer.dll", "clsEMRNewViewer").EMRFormLoad(DusrR, DrgRecord.Chart, mrfCode)
    End Sub

End Class
End Namespace
