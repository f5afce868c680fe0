' A checklist form with five yes/no radio pairs, a doctor/nurse choice, an evaluator text box and
' a signature picture. SEPLoad fills the controls from the first non-deleted seplist row for a
' chart and admission. sepDisplay fills them from a slash-separated answer line, and
' sepToStructureSetting turns them back into that same line inside a record. SEPDelete marks the
' row deleted and then calls SEPClear. Every sign-related step is gated by WSREC.Setup240 being
' "Y". _mainForm and ADKey must be assigned before calling sepDisplay, sepToStructureSetting or
' SEPDelete.
Imports cspModCommon

Namespace dalnoRen
Public Class 패혈증점검표
    ''' <summary>
    ''' Owning main form, whose chkEnd, dtpYmd, ErrCheck and NOSIGN are used here. SEPClear checks
    ''' it for Nothing; the other methods use it unchecked.
    ''' </summary>
    Friend _mainForm As FrmLtcDrgMain
    ''' <summary>
    ''' Patient and admission key that sepToStructureSetting copies into the record and SEPDelete
    ''' uses to find the row.
    ''' </summary>
    Friend ADKey As Structures.ADRGKey

    Private Sub userLtcDRG_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '로그인 서명 체크
        If UCase(WSREC.Setup240) = "Y" Then
            lblSign2.Visible = True
            picSign2.Visible = True
            btnErase.Visible = True
        End If
        Call RadioButtonFocusEvent(Me)
    End Sub
    ''' <summary>
    ''' Returns the radio pair for a key in any case: index 0 is the No option (or doctor for "DD")
    ''' and index 1 is Yes (or nurse). An unknown key returns Nothing.
    ''' </summary>
    Friend Function Opt(ByVal Gubun As String) As RadioButton()

        Opt = Nothing
        Select Case UCase(Gubun)
            Case "DQ1"
                Opt = {_q1NoOption2, _q1YesOption2}
            Case "DQ21"
                Opt = {_q21NoOption2, _q21YesOption2}
            Case "DQ22"
                Opt = {_q22NoOption2, _q22YesOption2}
            Case "DQ23"
                Opt = {_q23NoOption2, _q23YesOption2}
            Case "DQ24"
                Opt = {_q24NoOption2, _q24YesOption2}
            Case "DD"
                Opt = {optDDoctor, optDNurse}
        End Select
    End Function

    ''' <summary>
    ''' Resets every question to No and picks the doctor option only for department "06".
    ''' Repeat=True keeps the current signature image and tag.
    ''' </summary>
    Friend Sub SEPClear(Optional ByVal Repeat As Boolean = False)
        _q1NoOption2.Checked = True
        _q21NoOption2.Checked = True
        _q22NoOption2.Checked = True
        _q23NoOption2.Checked = True
        _q24NoOption2.Checked = True
        If Trim(LusrR.Bu) = "06" Then
            optDDoctor.Checked = True
        Else
            optDNurse.Checked = True
        End If
        txtDTester.Text = ""
        If Not Repeat Then
            With picSign2
                .Image = Nothing
                .Tag = Nothing
                .Refresh()
            End With
        End If
        If Not _mainForm Is Nothing Then
            _mainForm.chkEnd.Checked = False
        End If

        ' Certificate state on the shared user record is cleared, and the automatic sign is
        ' dropped unless EMR login signing is on.
        LusrR.certPass = ""
        LusrR.certYes = False
        LusrR.certSave = False
        If WSREC.LtcEMRLoginSign = False Then
            EMRSignAuto = Nothing
        End If
    End Sub

    Private Sub optD_KeyDown(sender As Object, e As KeyEventArgs) Handles optDNurse.KeyDown, optDDoctor.KeyDown, _q21NoOption2.KeyDown, _q21YesOption2.KeyDown, _q22NoOption2.KeyDown, _q22YesOption2.KeyDown, _q23NoOption2.KeyDown, _q23YesOption2.KeyDown, _q24NoOption2.KeyDown, _q24YesOption2.KeyDown, _q1NoOption2.KeyDown, _q1YesOption2.KeyDown
        ' Enter sends a Tab so focus moves to the next control.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Escapes a value for use inside a single-quoted SQL literal, turning Nothing into an empty
    ''' string first.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        Return MySqlConnector.MySqlHelper.EscapeString(If(value, ""))
    End Function

    ''' <summary>
    ''' aKEY is ByRef so its Ymd is overwritten with the stored sep_ymd. Returns True only if a row
    ''' exists and its sep_etc1 is "1". A missing row and an unfinished row both return False.
    ''' </summary>
    Friend Function SEPLoad(ByRef aKEY As Structures.ADRGKey, ByVal IbYmd As String, ByVal StartYmd As String, ByVal Yuhyung As String) As Boolean
        Dim sepR As emrSepListRecord = Nothing
        Dim dt As DataTable
        Dim strSql As String
        Dim endFlag As String
        Dim signImg As Image = Nothing
        Dim signKey As String = ""

        strSql = " SELECT sep_ymd, sep_q1, sep_q21, sep_q22, sep_q23, sep_q24, sep_etc1, sep_doctor, sep_tester, sep_insign FROM seplist "
        strSql = strSql & " WHERE sep_chart = '" & SqlText(aKEY.Chart) & "' "
        strSql = strSql & " AND sep_yuhyung = '" & SqlText(Yuhyung) & "' "
        strSql = strSql & " AND sep_ibymd = '" & SqlText(IbYmd) & "' "
        strSql = strSql & " AND sep_startymd = '" & SqlText(StartYmd) & "' "
        ' Rows soft-deleted by SEPDelete (sep_dc = '1') are skipped, and only the first matching
        ' row is used.
        strSql = strSql & " AND sep_dc <> '1' "

        dt = My_SELECT(myCon, strSql, WSREC.DBDir)
        If dt.Rows.Count = 0 Then
            dt = Nothing
            SEPLoad = False
            Exit Function
        End If

        With dt.Rows(0)
            '시작일(sep_ymd)
            aKEY.Ymd = Trim(.Item("sep_ymd") & "")
            '패혈증 점검표 - QUESTION_1'
            sepR.Q1 = .Item("sep_q1")
            '패혈증 점검표 - QUESTION_21'
            sepR.Q21 = .Item("sep_q21")
            '패혈증 점검표 - QUESTION_22'
            sepR.Q22 = .Item("sep_q22")
            '패혈증 점검표 - QUESTION_23'
            sepR.Q23 = .Item("sep_q23")
            '패혈증 점검표 - QUESTION_24'
            sepR.Q24 = .Item("sep_q24")
            '등록유무(sep_etc1)
            endFlag = Trim(.Item("sep_etc1") & "")
            '담당자(sep_doctor)
            sepR.Doctor = .Item("sep_doctor")
            '평가자(sep_tester)
            sepR.Tester = Trim(.Item("sep_tester") & "")
            ' The stored signature is decoded only when the column is not null and signing is
            ' enabled. Otherwise signImg stays Nothing and the picture is left unchanged below.
            If Not .IsNull("sep_insign") AndAlso UCase(WSREC.Setup240) = "Y" Then
                Dim fileData = CType(.Item("sep_insign"), Byte())
                EMRSignRead(fileData, signImg, signKey)
            End If
        End With
        dt = Nothing
        '패혈증 점검표 - QUESTION_1'
        If sepR.Q1 = 1 Then
            _q1YesOption2.Checked = True
        Else
            _q1NoOption2.Checked = True
        End If
        '패혈증 점검표 - QUESTION_21'
        If sepR.Q21 = 1 Then
            _q21YesOption2.Checked = True
        Else
            _q21NoOption2.Checked = True
        End If
        '패혈증 점검표 - QUESTION_22'
        If sepR.Q22 = 1 Then
            _q22YesOption2.Checked = True
        Else
            _q22NoOption2.Checked = True
        End If
        '패혈증 점검표 - QUESTION_23'
        If sepR.Q23 = 1 Then
            _q23YesOption2.Checked = True
        Else
            _q23NoOption2.Checked = True
        End If
        '패혈증 점검표 - QUESTION_24'
        If sepR.Q24 = 1 Then
            _q24YesOption2.Checked = True
        Else
            _q24NoOption2.Checked = True
        End If

        If Val(sepR.Doctor) = 0 Then
            optDDoctor.Checked = True
        Else
            optDNurse.Checked = True
        End If
        txtDTester.Text = Trim(sepR.Tester)
        '등록유무(sep_etc1)
        If Trim(endFlag) = "1" Then
            SEPLoad = True
        Else
            SEPLoad = False
        End If

        If UCase(WSREC.Setup240) = "Y" And signImg IsNot Nothing Then picSign2.Image = signImg : picSign2.Tag = signKey

    End Function

    ''' <summary>
    ''' Reads the answer format that sepToStructureSetting writes.
    ''' </summary>
    Friend Sub sepDisplay(ByVal lineText As String, ByVal Doctor As String, ByVal Tester As String, ByVal sepEnd As String, ByVal Ymd As String, ByVal signimg As Image, ByVal inSign As String, ByVal nRepeat As Boolean, Optional ByVal Compare As Boolean = False)
        Dim answers As String()

        If Trim(lineText) = "" Then Exit Sub

        answers = Split(lineText, "/")

        ' Needs at least five fields. For example, "Y/N/N/Y/N" sets Yes for q1 and q23 and No for
        ' the rest. Only an exact uppercase "Y" counts as Yes, and a shorter line changes nothing.
        If UBound(answers) >= 4 Then
            '패혈증 점검표 - QUESTION_1'
            If answers(0) = "Y" Then
                _q1YesOption2.Checked = True
            Else
                _q1NoOption2.Checked = True
            End If
            '패혈증 점검표 - QUESTION_21'
            If answers(1) = "Y" Then
                _q21YesOption2.Checked = True
            Else
                _q21NoOption2.Checked = True
            End If
            '패혈증 점검표 - QUESTION_22'
            If answers(2) = "Y" Then
                _q22YesOption2.Checked = True
            Else
                _q22NoOption2.Checked = True
            End If
            '패혈증 점검표 - QUESTION_23'
            If answers(3) = "Y" Then
                _q23YesOption2.Checked = True
            Else
                _q23NoOption2.Checked = True
            End If
            '패혈증 점검표 - QUESTION_24'
            If answers(4) = "Y" Then
                _q24YesOption2.Checked = True
            Else
                _q24NoOption2.Checked = True
            End If

            ' When nRepeat is set, the doctor choice, end checkbox and signature are left as they
            ' are, while the answers and evaluator are still overwritten.
            If Not nRepeat Then
                ' Doctor "0" or any non-numeric value selects the nurse option, and any other
                ' value selects the doctor option.
                If Val(Doctor) = 0 Then
                    optDNurse.Checked = True
                Else
                    optDDoctor.Checked = True
                End If
            End If
            txtDTester.Text = Trim(Tester)
            If Trim(sepEnd) = "1" And Not nRepeat Then
                _mainForm.chkEnd.Checked = True
            End If
            ' Ymd is read as eight digits and formatted with hyphens so CDate can parse it.
            ' Compare=True leaves the main form's date alone.
            If Compare = False Then _mainForm.dtpYmd.Value = CDate(Format(Val(Ymd), "0000-00-00"))
            If UCase(WSREC.Setup240) = "Y" And signimg IsNot Nothing And Not nRepeat Then
                picSign2.Image = signimg
                picSign2.Tag = inSign
            End If
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds ldlR from scratch. Returns False without a complete record when the business id is
    ''' not numeric or the evaluator is blank.
    ''' </summary>
    Friend Function sepToStructureSetting(ByRef ldlR As Structures.emrLtcDrgListRecord) As Boolean
        Dim answers(5) As String

        ldlR = Nothing
        ldlR.init()
        ldlR.Saup = ADKey.Saup
        If Not IsNumeric(ldlR.Saup) Then
            Msg("환자의 사업자 정보가 잘못되었습니다. 입퇴원등록을 확인해주세요.!!", MessageBoxButtons.OK, 1, "")
            sepToStructureSetting = False
            Exit Function
        Else
            ' Saup is used as an index into WKSREC, which is why it must be numeric. Type "08"
            ' uses SYoyangNo with "0" appended instead of Yoyangno.
            ldlR.YoyangKiho = WKSREC(CInt(ldlR.Saup)).Yoyangno
            If Trim(ADKey.Yuhyung) = "08" Then
                ldlR.YoyangKiho = WKSREC(CInt(ldlR.Saup)).SYoyangNo & "0"
            End If
        End If
        ldlR.Chart = ADKey.Chart
        ldlR.Yuhyung = ADKey.Yuhyung
        ldlR.Fibymd = ADKey.Fibymd
        ldlR.Ibymd = ADKey.Ibymd
        ldlR.Startymd = ADKey.Startymd
        ldlR.Jinchal = ADKey.Jinchal
        ldlR.Suname = ADKey.Suname
        ldlR.Sex = ADKey.Sex
        ldlR.Nai = ADKey.Nai
        ldlR.Jumin = ADKey.Jumin
        ldlR.Byungsil = ADKey.Byungsil
        ldlR.Tester = Trim(txtDTester.Text)

        If Trim(ldlR.Tester) = "" Then
            ' ErrCheck is given the evaluator box so the main form can point the user to it.
            _mainForm.ErrCheck("패혈증 점검표의 평가자를 입력하세요.!!", txtDTester, -1)
            sepToStructureSetting = False
            Exit Function
        End If

        ldlR.lineText = ""
        '패혈증 점검표 - QUESTION_1'
        answers(1) = "N"
        If _q1YesOption2.Checked = True Then answers(1) = "Y"
        '패혈증 점검표 - QUESTION_21'
        answers(2) = "N"
        If _q21YesOption2.Checked = True Then answers(2) = "Y"
        '패혈증 점검표 - QUESTION_22'
        answers(3) = "N"
        If _q22YesOption2.Checked = True Then answers(3) = "Y"
        '패혈증 점검표 - QUESTION_23'
        answers(4) = "N"
        If _q23YesOption2.Checked = True Then answers(4) = "Y"
        '패혈증 점검표 - QUESTION_24'
        answers(5) = "N"
        If _q24YesOption2.Checked = True Then answers(5) = "Y"
        '담당자(sep_doctor)
        ldlR.Doctor = CStr(0)
        If optDDoctor.Checked = True Then ldlR.Doctor = CStr(1)

        ' A cleared tag gives an empty string here.
        ldlR.inSign = Trim(CStr(picSign2.Tag))

        ' For example, only q1 answered Yes gives "Y/N/N/N/N".
        ldlR.lineText = answers(1) & "/" & answers(2) & "/" & answers(3) & "/" & answers(4) & "/" & answers(5)
        sepToStructureSetting = True
    End Function

    Friend Function SEPDelete() As Boolean
        Dim strSql As String
        Dim auto As Double

        SEPDelete = False
        ' A result of 0 means no matching row, and the function then returns False without
        ' changing anything.
        auto = sepAutoSeek(ADKey.Chart, ADKey.Yuhyung, ADKey.Ibymd, ADKey.Startymd, "", "")

        If auto <> 0 Then
            Dim inSign = ""
            ' A signature is requested only when signing is enabled, the main form allows it, and
            ' no automatic sign id is held.
            If UCase(WSREC.Setup240) = "Y" And Not _mainForm.NOSIGN And Val(EMRSignAuto) <= 0 Then
                ' Signatures go into a per-year table named from the first four characters of Ymd,
                ' created if it does not yet exist.
                Dim tableName As String = "emrsign" & Strings.Left(ADKey.Ymd, 4)
                TableExist(myCon, "emrsign", WSREC.DBDir, tableName, True)

                ' If the signature is refused, the function returns False and the row is not
                ' updated.
                If Not EMRSignRequest(inSign, tableName, "장기요양점검표", ADKey.Ymd, LusrR, "sep", Nothing) Then
                    Msg("사인을 하셔야 저장할 수 있습니다.!!", MessageBoxButtons.OK, 1, "")
                    Exit Function
                End If
            End If

            ' A soft delete: the row stays in the table with a deleted flag, user, sign id and a
            ' timestamp, and SEPLoad then ignores it.
            strSql = " UPDATE seplist SET "
            strSql = strSql & " sep_dc = '1', "
            strSql = strSql & " sep_dcuser = '" & SqlText(LusrR.ID) & "', "
            strSql = strSql & " sep_dcsign = '" & SqlText(EMRSignAuto) & "', "
            strSql = strSql & " sep_dcdate = DATE_FORMAT(now(),'%Y%m%d%H%i%s') "
            strSql = strSql & " WHERE sep_auto = " & auto & " "
            My_EXECUTE(myCon, strSql, WSREC.DBDir)
            SEPDelete = True

            ' Passing False also clears the signature picture, and the main form's date is reset
            ' to now.
            Call SEPClear(False)
            _mainForm.dtpYmd.Value = Date.Now
        End If
    End Function

    Private Sub btnErase_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnErase.Click
        picSign2.Tag = Nothing
        ' The image is disposed before its reference is dropped, which releases its resources.
        If picSign2.Image IsNot Nothing Then picSign2.Image.Dispose()
        picSign2.Image = Nothing
    End Sub

End Class
End Namespace
