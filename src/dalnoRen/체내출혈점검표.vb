' Runs a checklist of three yes/no internal-bleeding questions, with an evaluator name, a doctor
' or nurse role and an optional signature image. HemClear resets the controls and clears the
' certification state on LusrR. hemDisplay parses a slash-separated answer string into the radio
' buttons and sets the end flag and date on frmLtcDRG. hemToStructureSetting fills an
' emrLtcDrgListRecord from ADKey and the controls. frmLtcDRG and ADKey must be assigned before
' either of those two is called.
Imports cspModCommon
Imports dalnoRen.Structures
Imports dalnoRen.modLtcDRG

Namespace dalnoRen
Public Class 체내출혈점검표

    Friend frmLtcDRG As FrmLtcDrgMain

    Friend ADKey As ADRGKey

    Private Sub 체내출혈점검표_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The signature box and erase button appear only when Setup240 is "Y", in any letter case.
        If UCase(modCommon.WSREC.Setup240) = "Y" Then
            picSign.Visible = True
            btnErase.Visible = True
        End If
    End Sub


    Friend Sub HemClear(Optional Repeat As Boolean = False)

        optE1_0.Checked = True
        optE2_0.Checked = True
        optE3_0.Checked = True

        ' A Bu of "06" selects the doctor role by default, and any other value selects nurse.
        If Trim(LusrR.Bu) = "06" Then
            optEDoctor.Checked = True
        Else
            optENurse.Checked = True
        End If

        txtETester.Text = ""

        ' When Repeat is True, the signature image and its Tag are kept.
        If Repeat = False Then
            With picSign
                .Image = Nothing
                .Tag = Nothing
                .Refresh()
            End With
        End If

        If Not frmLtcDRG Is Nothing Then
            frmLtcDRG.chkEnd.Checked = False
        End If

        LusrR.certPass = ""
        LusrR.certYes = False
        LusrR.certSave = False

        If modCommon.WSREC.LtcEMRLoginSign = False Then
            EMRSignAuto = Nothing
        End If


    End Sub

    Friend Sub hemDisplay(ByVal lineText As String, ByVal Doctor As String, ByVal Tester As String, ByVal hemEnd As String, ByVal Ymd As String, ByVal signImg As Image, ByVal inSign As String, ByVal nRepeat As Boolean, Optional Compare As Boolean = False)
        Dim answer As String
        Dim arrData() As String

        ' Blank text, or fewer than three fields, leaves every control unchanged. For example,
        ' "Y/N" gives UBound 1 and exits, and fields after the third are ignored.
        If Trim(lineText) = "" Then Exit Sub

        arrData = Split(lineText, "/")
        If UBound(arrData) < 2 Then Exit Sub

        answer = arrData(0)        '1-1
        ' Only an exact "Y" selects yes, so "y" or an empty field selects no.
        If answer = "Y" Then
            optE1_1.Checked = True
        Else
            optE1_0.Checked = True
        End If

        answer = arrData(1)        '1-2
        If answer = "Y" Then
            optE2_1.Checked = True
        Else
            optE2_0.Checked = True
        End If

        answer = arrData(2)        '1-3
        If answer = "Y" Then
            optE3_1.Checked = True
        Else
            optE3_0.Checked = True
        End If

        ' When nRepeat is True, the role, end flag and signature keep their current values, but
        ' the answers and tester are still overwritten.
        If nRepeat = False Then
            ' A Doctor value of "0" or non-numeric text selects nurse, while "1" selects doctor.
            If Val(Doctor) = 0 Then
                optENurse.Checked = True
            Else
                optEDoctor.Checked = True
            End If
        End If

        txtETester.Text = Trim(Tester)

        If Trim(hemEnd) = "1" And nRepeat = False Then
            frmLtcDRG.chkEnd.Checked = True
        End If

        If Compare = False Then
            frmLtcDRG.dtpYmd.Value = Format(Val(Ymd), "0000-00-00")
        End If

        If UCase(modCommon.WSREC.Setup240) = "Y" And signImg IsNot Nothing And nRepeat = False Then
            picSign.Image = signImg
            picSign.Tag = inSign
        End If

    End Sub

    ''' <summary>
    ''' Returns True only after both checks pass. A non-numeric Saup or a blank tester exits early,
    ''' returning the default False with ldlR partly filled.
    ''' </summary>
    Friend Function hemToStructureSetting(ByRef ldlR As emrLtcDrgListRecord) As Boolean
        Dim answers() As String

        ' ReDim gives indexes 0 to 3, and only 1 to 3 are used, one per question.
        ReDim answers(3)

        ldlR = Nothing
        ldlR.init()

        'Saup를 키로 한다.
        'Ykiho                                                          병원
        ldlR.Saup = ADKey.Saup
        If Not IsNumeric(ldlR.Saup) Then
            Msg("환자의 사업자 정보가 잘못되었습니다. 입퇴원등록을 확인해주세요.!!", MessageBoxButtons.OK, 1, "")
            Exit Function
        End If

        ldlR.YoyangKiho = WKSREC(ldlR.Saup).Yoyangno

        '100세환자거나 요양병원인경우 특수키
        If Trim(ADKey.Yuhyung) = "08" Then
            ldlR.YoyangKiho = WKSREC(ldlR.Saup).SYoyangNo & "0"
        End If

        ldlR.Chart = ADKey.Chart

        With ldlR
            .Yuhyung = ADKey.Yuhyung
            .Fibymd = ADKey.Fibymd
            .Ibymd = ADKey.Ibymd
            .Startymd = ADKey.Startymd
            .Jinchal = ADKey.Jinchal

            .Suname = ADKey.Suname
            .Sex = ADKey.Sex
            .Nai = ADKey.Nai
            .Jumin = ADKey.Jumin
            .Byungsil = ADKey.Byungsil

            .Tester = Trim(txtETester.Text)

            If Trim(.Tester) = "" Then
                frmLtcDRG.ErrCheck("체내출혈 점검표의 평가자를 입력하세요.!!", txtETester, -1)
                Exit Function
            End If

            .lineText = ""
            answers(1) = "N"
            If optE1_1.Checked Then answers(1) = "Y"
            answers(2) = "N"
            If optE2_1.Checked Then answers(2) = "Y"
            answers(3) = "N"
            If optE3_1.Checked Then answers(3) = "Y"

            ' Stores 1 for doctor and 0 for nurse, which is the encoding hemDisplay reads back
            ' through Val.
            .Doctor = 0
            If optEDoctor.Checked Then .Doctor = 1

            .inSign = Trim(picSign.Tag)

            ' Answers of yes, no and yes give "Y/N/Y", the format hemDisplay splits.
            .lineText = answers(1) & "/" & answers(2) & "/" & answers(3)

        End With

        Return True

    End Function

    Private Sub btnErase_Click(sender As Object, e As EventArgs) Handles btnErase.Click
        ' Clearing Tag makes the next save store an empty inSign, because Trim of Nothing is "".
        picSign.Tag = Nothing
        If Not picSign.Image Is Nothing Then
            picSign.Image.Dispose()
        End If
        picSign.Image = Nothing
    End Sub
End Class
End Namespace
