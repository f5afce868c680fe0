' Provides a six-question pneumonia checklist panel that loads, shows, collects and soft-deletes
' one checklist row in the MySQL table pnelist, keyed by chart, type code, admission date and
' start date. PNELoad and pneDisplay fill the option pairs from a stored row or from a
' slash-joined text line. pneToStructureSetting reads the controls back into a record, using the
' same "Y/N/…" line format that pneDisplay parses. The signature picture, its Tag key and the
' erase button only become visible when WSREC.Setup240 is "Y", and every signature step checks
' that flag again.
Option Strict Off
Option Explicit On

Imports cspModCommon.modCommon
Imports cspModCommon.GstrCommonModule
Imports cspControls
Imports cspVarSetup.clsVarSetup
Imports dalnoRen.modLtcDRG
Imports MySql.Data.MySqlClient

Imports DevComponents.DotNetBar.Controls.TextBoxX

Namespace dalnoRen
Public Class 폐렴점검표
	''' <summary>
	''' Owning main form; pneDisplay, pneToStructureSetting and PNEDelete use its chkEnd, dtpYmd,
	''' ErrCheck and NOSIGN without a null check, so it must be set before they run.
	''' </summary>
	Friend frmLtcDRG As FrmLtcDrgMain
	''' <summary>
	''' Admission key that pneToStructureSetting copies into the outgoing record and PNEDelete uses
	''' to find the row.
	''' </summary>
	Friend ADKey As Structures.ADRGKey

	Private Sub userLtcDRG_Load(sender As Object, e As EventArgs) Handles Me.Load
		If UCase(WSREC.Setup240) = "Y" Then
			lblSign1.Visible = True
			picSign1.Visible = True
			btnErase.Visible = True
		End If
		RadioButtonFocusEvent(Me)
	End Sub

	''' <summary>
	''' Matching of the group key ignores case. Index 1 of each pair is the option that PNELoad and
	''' pneDisplay check for a positive answer. An unknown key returns Nothing.
	''' </summary>
	Friend Function Opt(Gubun As String) As RadioButton()
		Select Case UCase(Gubun)
			Case "CQ1" : Return {optCQ1_0, optCQ1_1}
			Case "CQ2" : Return {optCQ2_0, optCQ2_1}
			Case "CQ3" : Return {optCQ3_0, optCQ3_1}
			Case "CQ4" : Return {optCQ4_0, optCQ4_1}
			Case "CQ5" : Return {optCQ5_0, optCQ5_1}
			Case "CQ6" : Return {optCQ6_0, optCQ6_1}
			Case "CD" : Return {optCDoctor, optCNurse}
		End Select
		Return Nothing
	End Function

	Friend Sub PNEClear(Optional Repeat As Boolean = False)
		optCQ1_0.Checked = True
		optCQ2_0.Checked = True
		optCQ3_0.Checked = True
		optCQ4_0.Checked = True
		optCQ5_0.Checked = True
		optCQ6_0.Checked = True
		' A user whose trimmed Bu code is "06" defaults to the doctor option; every other user
		' defaults to nurse.
		If Trim(LusrR.Bu) = "06" Then
			optCDoctor.Checked = True
		Else
			optCNurse.Checked = True
		End If
		txtCTester.Text = ""
		' When Repeat is True the captured signature survives the reset, so a repeated entry can
		' reuse it.
		If Repeat = False Then
			With picSign1
				.Image = Nothing
				.Tag = Nothing
				.Refresh()
			End With
		End If
		If frmLtcDRG IsNot Nothing Then
			frmLtcDRG.chkEnd.Checked = False
		End If

		LusrR.certPass = ""
		LusrR.certYes = False
		LusrR.certSave = False
		' The automatic signature value is kept only when login-based signing is on.
		If WSREC.LtcEMRLoginSign = False Then
			EMRSignAuto = vbNullString
		End If
	End Sub

	Private Sub optC_KeyDown(sender As Object, e As KeyEventArgs) Handles optCQ1_0.KeyDown, txtCTester.KeyDown, optCQ6_1.KeyDown, optCQ6_0.KeyDown, optCQ5_1.KeyDown, optCQ5_0.KeyDown, optCQ4_1.KeyDown, optCQ4_0.KeyDown, optCQ3_1.KeyDown, optCQ3_0.KeyDown, optCQ2_1.KeyDown, optCQ2_0.KeyDown, optCQ1_1.KeyDown, optCNurse.KeyDown, optCDoctor.KeyDown
		If e.KeyCode = Keys.Enter Then
			SendKeys.Send("{tab}")
		End If
	End Sub

	''' <summary>
	''' Escapes a value for the quoted literals that the SQL strings below build, and turns Nothing
	''' into an empty literal.
	''' </summary>
	Private Shared Function SqlText(value As String) As String
		If value Is Nothing Then Return ""
		Return MySqlHelper.EscapeString(value)
	End Function

	Friend Function PNELoad(ByRef aKEY As Structures.ADRGKey, IbYmd As String, StartYmd As String, Yuhyung As String) As Boolean

		Dim crec As emrPneListRecord = Nothing
		Dim sql As String
		Dim dt As DataTable
		Dim dr As DataRow
		Dim endFlag As String
		Dim signImg As Image = Nothing
		Dim signKey As String = ""

		sql = " SELECT pne_ymd, pne_q1, pne_q2, pne_q3, pne_q4, pne_q5, pne_q6, pne_etc1, pne_doctor, pne_tester, pne_insign FROM pnelist "
		sql = sql & " WHERE pne_chart = '" & SqlText(aKEY.Chart) & "' "
		sql = sql & " AND pne_yuhyung = '" & SqlText(Yuhyung) & "' "
		sql = sql & " AND pne_ibymd = '" & SqlText(IbYmd) & "' "
		sql = sql & " AND pne_startymd = '" & SqlText(StartYmd) & "' "
		' Rows that PNEDelete has marked with pne_dc = '1' are left out, so a deleted checklist
		' reads as absent.
		sql = sql & " AND pne_dc <> '1' "
		dt = My_SELECT(myCon, sql, WSREC.DBDir)

		If dt.Rows.Count = 0 Then
			dt = Nothing
			Return False
		End If

		dr = dt.Rows(0)
		' aKEY is ByRef, so the stored checklist date reaches the caller even when a later check
		' returns False.
		aKEY.Ymd = Trim(dr.Item("pne_ymd") & "")
		crec.Q1 = dr.Item("pne_q1")
		crec.Q2 = dr.Item("pne_q2")
		crec.Q3 = dr.Item("pne_q3")
		crec.Q4 = dr.Item("pne_q4")
		crec.Q5 = dr.Item("pne_q5")
		crec.Q6 = dr.Item("pne_q6")
		endFlag = Trim(dr.Item("pne_etc1") & "")
		crec.Doctor = dr.Item("pne_doctor")
		crec.Tester = Trim(dr.Item("pne_tester") & "")

		' The signature blob is decoded only when signatures are enabled; otherwise signImg stays
		' Nothing and the picture is left alone.
		If Not dr.IsNull("pne_insign") Then
			If UCase(WSREC.Setup240) = "Y" Then
				Dim binayInSign() As Byte = dr.Item("pne_insign")
				Dim inSign As String = ""

				EMRSignRead(binayInSign, signImg, inSign)
				signKey = inSign
			End If
		End If

		dt = Nothing

		' A row whose first answer is not 1 is treated as no checklist, and no control is changed.
		If crec.Q1 <> 1 Then
			Return False
		End If

		'점검표 On
		optCQ1_1.Checked = IIf(crec.Q1 = 1, True, False)
		optCQ2_1.Checked = IIf(crec.Q2 = 1, True, False)
		optCQ3_1.Checked = IIf(crec.Q3 = 1, True, False)
		optCQ4_1.Checked = IIf(crec.Q4 = 1, True, False)
		optCQ5_1.Checked = IIf(crec.Q5 = 1, True, False)
		optCQ6_1.Checked = IIf(crec.Q6 = 1, True, False)

		If Val(crec.Doctor) = 0 Then
			optCDoctor.Checked = True
		Else
			optCNurse.Checked = True
		End If
		txtCTester.Text = Trim(crec.Tester)
		' The return value reports the saved completion flag, not just that a row was found: True
		' only when pne_etc1 trims to "1".
		If Trim(endFlag) = "1" Then
			PNELoad = True
		Else
			PNELoad = False
		End If

		If UCase(WSREC.Setup240) = "Y" And signImg IsNot Nothing Then
			picSign1.Image = signImg
			picSign1.Tag = signKey
		End If
	End Function
	Friend Sub pneDisplay(lineText As String, Doctor As String, Tester As String, pneEnd As String, Ymd As String, signImg As Image, inSign As String, nRepeat As Boolean, Optional Compare As Boolean = False)

		'	Q1/Q2/Q3/Q4/Q5/Q6
		Dim Gubun() As String

		' lineText holds six Y/N answers separated by "/". For example, "Y/N/N/Y/N/N" checks the
		' positive option of Q1 and Q4 only.
		If Trim(lineText) = "" Then Exit Sub

		Gubun = Split(lineText, "/")
		' Fewer than six fields means UBound is below 5, and the line is ignored. Only "Y" checks
		' an option; any other value leaves that pair as it was.
		If UBound(Gubun) < 5 Then Exit Sub

		If Gubun(0) = "Y" Then optCQ1_1.Checked = True
		If Gubun(1) = "Y" Then optCQ2_1.Checked = True
		If Gubun(2) = "Y" Then optCQ3_1.Checked = True
		If Gubun(3) = "Y" Then optCQ4_1.Checked = True
		If Gubun(4) = "Y" Then optCQ5_1.Checked = True
		If Gubun(5) = "Y" Then optCQ6_1.Checked = True
		' On a repeat display the doctor/nurse choice, completion flag and signature are kept, but
		' the tester name is still replaced.
		If nRepeat = False Then
			If Val(Doctor) = 0 Then
				optCNurse.Checked = True
			Else
				optCDoctor.Checked = True
			End If
		End If
		txtCTester.Text = Trim(Tester)
		If Trim(pneEnd) = "1" And nRepeat = False Then
			frmLtcDRG.chkEnd.Checked = True
		End If
		'점검일자
		If Compare = False Then
			' An eight-digit yyyymmdd value is formatted with dashes after the fourth and sixth
			' digits before the date picker takes it.
			frmLtcDRG.dtpYmd.Value = Format(Val(Ymd), "0000-00-00")
		End If

		If UCase(WSREC.Setup240) = "Y" And signImg IsNot Nothing And nRepeat = False Then
			picSign1.Image = signImg
			picSign1.Tag = inSign
		End If

	End Sub
	Friend Function pneToStructureSetting(ByRef ldlR As Structures.emrLtcDrgListRecord) As Boolean
		Dim answers(6) As String

		' The record is reset and initialised before filling, so no values from an earlier call
		' remain.
		ldlR = Nothing
		With ldlR
			.init()

			ldlR.Saup = ADKey.Saup
			If IsNumeric(ldlR.Saup) = False Then
				Msg("환자의 사업자 정보가 잘못되었습니다. 입퇴원등록을 확인해주세요.!!", MessageBoxButtons.OK, 1, "")
				Return False
			Else
				ldlR.YoyangKiho = WKSREC(Val(ldlR.Saup)).Yoyangno
				If Trim(ADKey.Yuhyung) = "08" Then
					' For type code "08" the institution number comes from SYoyangNo with "0"
					' appended, instead of Yoyangno.
					ldlR.YoyangKiho = WKSREC(Val(ldlR.Saup)).SYoyangNo & "0"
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

			ldlR.Tester = Trim(txtCTester.Text)
			' An empty evaluator name stops the build through the main form's ErrCheck.
			If Trim(ldlR.Tester) = "" Then
				frmLtcDRG.ErrCheck("폐렴 점검표의 평가자를 입력하세요.!!", txtCTester, -1)
				Return False
			End If

			.lineText = ""

			' Slots 1 to 6 hold the answers and slot 0 is unused, so the joined line keeps the
			' six-field order that pneDisplay expects.
			answers(1) = "N"
			If optCQ1_1.Checked = True Then answers(1) = "Y"
			answers(2) = "N"
			If optCQ2_1.Checked = True Then answers(2) = "Y"
			answers(3) = "N"
			If optCQ3_1.Checked = True Then answers(3) = "Y"
			answers(4) = "N"
			If optCQ4_1.Checked = True Then answers(4) = "Y"
			answers(5) = "N"
			If optCQ5_1.Checked = True Then answers(5) = "Y"
			answers(6) = "N"
			If optCQ6_1.Checked = True Then answers(6) = "Y"

			ldlR.Doctor = 0
			If optCDoctor.Checked Then ldlR.Doctor = 1

			' Trim turns a Nothing Tag (no signature, or erased) into an empty string.
			.inSign = Trim(picSign1.Tag)

			.lineText = answers(1) & "/" & answers(2) & "/" & answers(3) & "/" & answers(4) & "/" & answers(5) & "/" & answers(6)

			Return True
		End With

	End Function

	Friend Function PNEDelete() As Boolean
		PNEDelete = False

		Dim auto As Double
		Dim sql As String
		Dim chart As String
		Dim yuhyung As String
		Dim ibYmd As String
		Dim ingFDate As String
		Dim signKey As String
		Dim dbName As String
		Dim dispCheckList As String = ""
		Dim ingCheckFDate As String = ""

		chart = ADKey.Chart
		yuhyung = ADKey.Yuhyung
		ibYmd = ADKey.Ibymd
		ingFDate = ADKey.Startymd

		auto = pneAutoSeek(chart, yuhyung, ibYmd, ingFDate, dispCheckList, ingCheckFDate)
		' A zero row id means no active checklist was found, and the function returns False.
		If auto = 0 Then Exit Function

		signKey = ""

		If UCase(WSREC.Setup240) = "Y" And Not frmLtcDRG.NOSIGN And Val(EMRSignAuto) <= 0 Then
			' Signatures go to a per-year table named "emrsign" plus the first four characters of
			' ADKey.Ymd.
			dbName = "emrsign" & Strings.Left(ADKey.Ymd, 4)
			TableExist(myCon, "emrsign", WSREC.DBDir, dbName, True)

			If EMRSignRequest(signKey, dbName, "장기요양점검표", ADKey.Ymd, LusrR, "pne", Nothing) = False Then
				Msg("사인을 하셔야 저장할 수 있습니다.!!", MessageBoxButtons.OK, 1, "")
				Exit Function
			End If
		End If

		' The delete is soft: the row is flagged and stamped with user, signature and a
		' yyyyMMddHHmmss time, so it stays in the table but PNELoad skips it.
		sql = " UPDATE pnelist SET "
		sql = sql & " pne_dc = '1', "
		sql = sql & " pne_dcuser = '" & SqlText(LusrR.ID) & "', "
		sql = sql & " pne_dcsign = '" & SqlText(EMRSignAuto) & "', "
		sql = sql & " pne_dcdate = DATE_FORMAT(now(),'%Y%m%d%H%i%s') "
		sql = sql & " WHERE pne_auto = " & auto & " "
		My_EXECUTE(myCon, sql, WSREC.DBDir)

		PNEDelete = True
		' After a delete the main form's date resets to the current time.
		frmLtcDRG.dtpYmd.Value = Date.Now()
	End Function

	Private Sub btnErase_Click(sender As Object, e As EventArgs) Handles btnErase.Click
		picSign1.Tag = Nothing
		' The old image is disposed before the reference is dropped, which releases its resources.
		' Clearing Tag makes pneToStructureSetting send an empty signature key.
		If picSign1.Image IsNot Nothing Then picSign1.Image.Dispose()
		picSign1.Image = Nothing
	End Sub
End Class
End Namespace
