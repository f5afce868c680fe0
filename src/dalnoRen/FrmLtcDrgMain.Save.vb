Namespace dalnoRen
Partial Public Class FrmLtcDrgMain
    Inherits DevComponents.DotNetBar.OfficeForm

#Region " Save "
    ' The evaluation tab: the control packs and checks the record, 090 and later pass the analysis
    ' check, the group code comes from the grouper, and the row goes to ltcdrglist (index 0).
    Private Function LtcDRGSave() As Boolean
        Dim ldlR As New emrLtcDrgListRecord
        If Not YmdEntered() OrElse Not user평가표.patRecordSetting(ldlR) Then Return False
        ldlR.Version = MainVersion
        If Not LtcDRG090_AnalysisProgram(ldlR) Then Return False
        If Not SaveReady(ldlR, 0) Then Return False
        With ldlR
            .Change = If(chkChange.Checked, "1", "0")
            .Beginymd = If(chkChange.Checked, GetStartYmd, "")
            .Etc4 = LtcDRGGroupCode(ldlR, "", False)
            .Etc5 = If(.Etc4 = "", "", ysMyungSeek(.Etc4, .Startymd))
        End With
        LtcDRGDataSet(ldlR, If(ldlR.Auto > 0, "update", "insert"))
        Return True
    End Function

    ' The checklist tabs 1-3: one ltcdrglist row per stay at ldl_index 1-3, answers in ldl_linetext.
    Private Function specifySave(ByVal Index As Integer) As Boolean
        Dim ldlR As New emrLtcDrgListRecord
        Dim packed As Boolean
        If Not YmdEntered() Then Return False
        Select Case Index
            Case 1 : packed = user폐렴점검표.pneToStructureSetting(ldlR)
            Case 2 : packed = user패혈증점검표.sepToStructureSetting(ldlR)
            Case 3 : packed = user체내출혈점검표.hemToStructureSetting(ldlR)
        End Select
        If Not packed OrElse Not SaveReady(ldlR, Index) Then Return False
        ' Checklists starting before 2019-11 hold doctor 0 and nurse 1, as pnelist/seplist and the history grid do.
        If ldlR.Startymd < "20191101" Then ldlR.Doctor = If(Val(ldlR.Doctor) = 1, 0, 1)
        LtcDRGDataSet(ldlR, If(ldlR.Auto > 0, "update", "insert"))
        Return True
    End Function

    ' DataLoad leaves the date empty when the stay has no record yet.
    Private Function YmdEntered() As Boolean
        If dtpYmd.Value <> Date.MinValue Then Return True
        ErrCheck("작성일자를 입력하세요.!!", dtpYmd)
        Return False
    End Function

    ' What the packers leave to the main form (index, version, date, end flag, the row to update),
    ' then the signature and, from the certificate button, the certificate login.
    Private Function SaveReady(ByRef ldlR As emrLtcDrgListRecord, Index As Integer) As Boolean
        With ldlR
            .Index = Index
            .Version = MainVersion
            .Ymd = Format(dtpYmd.Value, "yyyyMMdd")
            .Etc2 = .Fibymd
            .Etc6 = If(chkEnd.Checked, "1", "0")
            .Auto = ldlAutoSeek(.Saup, .Chart, .Yuhyung, .Ibymd, .Startymd, Index)
            If Not LtcDRGSign_OK(.Ymd) Then
                Msg("사인을 하셔야 저장할 수 있습니다.!!")
                Return False
            End If
            If LusrR.certSave AndAlso (LusrR.certIndex = 1 Or LusrR.certIndex = 2) Then
                LusrR.certYes = clsCert.Login(LusrR, False, False)
                If Not LusrR.certYes Then
                    Msg("인증서 로그인을 하지 않으면 저장할 수 없습니다.!!", MessageBoxButtons.OK, 1, "")
                    Return False
                End If
                .inCert = LusrR.certPass
                .upCert = LusrR.certPass
            End If
        End With
        Return True
    End Function
#End Region

    Private Sub btnSkRead_Click(sender As Object, e As EventArgs) Handles btnSkRead.Click
        If Trim(ADKey.Chart) = "" Then
            Msg("환자를 선택하세요.!!")
            Exit Sub
        End If
        ' Showing the sheet loads it through sprHistory_ActiveSheetChanged; an already shown sheet
        ' is loaded again.
        If sprHistory.ActiveSheetIndex = 1 Then SkLoad(ADKey) Else sprHistory.ActiveSheetIndex = 1
    End Sub

    Private Sub btnViewer_Click(sender As Object, e As EventArgs) Handles btnViewer.Click
        If Trim(ADKey.Chart) = "" Then
            Msg("환자를 선택하세요.!!")
            Exit Sub
        End If
        cls열람.EMRViewerLoad(LusrR, ADKey.Chart, "", False)
    End Sub

    ' 서식 and 서식리스트 open the EMR's list of the user's forms; a form item (Tag "n,F<mrf_code>",
    ' FormMenuAdd) opens that form, both for the loaded patient.
    Private Sub btnForm_Click(sender As Object, e As EventArgs) Handles btnForm.Click, btnFormList.Click
        EMRFormOpen("")
    End Sub

    Private Sub btnObj_Click(sender As Object, e As EventArgs)
        Dim tag As String = sender.Tag & ""
        EMRFormOpen(Mid(tag, InStr(tag, ",F") + 2))
    End Sub

    Private Sub EMRFormOpen(mrfCode As String)
        If Trim(ADKey.Chart) = "" Then
            Msg("환자를 선택하세요.!!")
            Exit Sub
        End If
        modCommon.DllReflection("cspEMRNewViewer.dll", "clsEMRNewViewer").EMRFormLoad(LusrR, ADKey.Chart, mrfCode)
    End Sub

End Class
End Namespace
