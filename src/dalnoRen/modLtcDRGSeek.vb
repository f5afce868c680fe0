Imports cspModCommon
Imports cspVarSetup

Namespace dalnoRen
''' <summary>
''' Loads, saves and audits rows of the ltcdrglist table, and adds a few form helpers around that
''' work. LtcDrgData looks a row up either by its auto key or by a composite patient key, always
''' skipping rows whose ldl_dc is '1', and maps the first hit through ldlReadFromRs. LtcDRGDataSet
''' builds one REPLACE or UPDATE statement from an emrLtcDrgListRecord and runs it. It then calls
''' LogSave_ltcdrglist, which copies the saved row into ltcdrglistlog. Both save paths read the
''' module field LusrR (Part, Bu, ID), so it must be set before saving, and every query goes through
''' the shared myCon connection and the WSREC.DBDir schema. The other members fill a station combo
''' box, highlight form controls that hold values, wrap a native grouping call and look up a ch_saup
''' value.
''' </summary>
Module modLtcDRGSeek
    ''' <summary>
    ''' Shared user record. LtcDRGDataSet reads its Part, Bu and ID members to choose the signature
    ''' columns and fill the audit columns. Nothing in this module assigns it, so callers must set
    ''' it before LtcDRGDataSet runs.
    ''' </summary>
    Friend LusrR As clsVarSetup.userRecord

    ''' <summary>
    ''' Native entry point in jf_patgrouper.dll. It takes three strings and returns an Integer
    ''' status. LtcDRGDllCall pre-sizes all three arguments with LSet and treats any status above
    ''' zero as success.
    ''' </summary>
    Private Declare Function jf_cf_getcode12 Lib "jf_patgrouper.dll" (ByVal a_str As String, ByVal a_code As String, ByVal a_err As String) As Integer

    ''' <summary>
    ''' Rebuilds the combo list. The fixed "  전체" entry always comes first, followed by one "station
    ''' name" item per bsbase row whose bsb_index is '1', in bsb_station order. For example, station
    ''' "01" with name "Ward" becomes "01 Ward".
    ''' </summary>
    Friend Sub DongComboSet(cmb As DevComponents.DotNetBar.Controls.ComboBoxEx)
        Dim SQL As String = ""
        Dim Dt As DataTable = Nothing
        Dim nowVal As String = ""

        With cmb
            ' The typed text is captured before Items.Clear and written back right after, so the
            ' visible text survives the rebuild even though the list is emptied.
            nowVal = .Text
            .Items.Clear()
            .Items.Add("  전체")
            .Text = nowVal

            SQL = " SELECT bsb_station, bsb_stationname FROM bsbase "
            SQL = SQL & " WHERE bsb_index = '1' "
            SQL = SQL & " ORDER BY bsb_station ASC "
            Dt = My_SELECT(myCon, SQL, WSREC.DBDir)
            ' `& ""` turns a DBNull column into an empty string before Trim, so rows with missing
            ' names still add an item such as "05 ".
            If Dt.Rows.Count > 0 Then
                For Each DROW As DataRow In Dt.Rows
                    cmb.Items.Add(Trim(DROW("bsb_station") & "") & " " & Trim(DROW("bsb_stationname") & ""))
                Next
            End If
            Dt = Nothing
        End With
    End Sub

    ''' <summary>
    ''' Passes one input line to the native grouper and returns True with the code in LDRGCode when
    ''' the status is above zero. Otherwise it returns False and empties LDRGCode. wError receives
    ''' the error buffer in both cases.
    ''' </summary>
    Private Function LtcDRGDllCall(LineR As String, ByRef LDRGCode As String, ByRef wError As String) As Boolean
        ' The working directory is moved to the application folder before the call, so any
        ' relative lookups during the native call start from there.
        ChDir(Application.StartupPath)
        ' LSet pads or truncates to a fixed width. LineR "ABC" becomes "ABC" plus 1021 spaces, and
        ' a line longer than 1024 characters is cut to 1024. The code and error buffers start as 4
        ' and 1024 spaces.
        Dim aStr As String = LSet(LineR, 1024)
        Dim aCode As String = LSet("", 4)
        Dim aErr As String = LSet("", 1024)

        Dim ErrorReturn As Long
        ErrorReturn = jf_cf_getcode12(aStr, aCode, aErr)

        ' The error text is copied out before the status is checked, so callers get it whether or
        ' not the call succeeds.
        wError = aErr

        If ErrorReturn > 0 Then
            LtcDRGDllCall = True
            LDRGCode = aCode
        Else
            LtcDRGDllCall = False
            LDRGCode = ""
        End If

    End Function

    ''' <summary>
    ''' Walks a control tree recursively and paints SkyBlue every control that holds a value. This
    ''' means checked check boxes and radio buttons, text boxes whose Val is non-zero, date inputs
    ''' whose Text parses as a date, and spread cells that are numeric or "TRUE". It only ever sets
    ''' the colour and never resets it, so highlights from an earlier pass stay until something else
    ''' clears them.
    ''' </summary>
    Friend Sub SetColor_CompareData(ByVal Parent As Control)
        Dim oCtl As Control
        For Each oCtl In Parent.Controls
            Select Case True
                Case TypeOf oCtl Is CheckBox
                    With DirectCast(oCtl, CheckBox)
                        If .Checked = True Then .BackColor = Color.SkyBlue
                    End With
                Case TypeOf oCtl Is RadioButton
                    With DirectCast(oCtl, RadioButton)
                        If .Checked = True Then .BackColor = Color.SkyBlue
                    End With
                Case TypeOf oCtl Is DevComponents.DotNetBar.Controls.TextBoxX
                    With DirectCast(oCtl, DevComponents.DotNetBar.Controls.TextBoxX)
                        ' Val reads the leading number. "12abc" gives 12 and is highlighted, while
                        ' "abc", "" and "0" all give 0 and are not.
                        If Val(.Text) <> 0 Then .BackColor = Color.SkyBlue
                    End With
                Case TypeOf oCtl Is DevComponents.Editors.DateTimeAdv.DateTimeInput
                    With DirectCast(oCtl, DevComponents.Editors.DateTimeAdv.DateTimeInput)
                        If IsDate(.Text) = True Then .BackColor = Color.SkyBlue
                    End With
                Case TypeOf oCtl Is FarPoint.Win.Spread.FpSpread
                    With DirectCast(oCtl, FarPoint.Win.Spread.FpSpread)
                        ' Only the active sheet of a spread is scanned. Cells on other sheets keep
                        ' their colours.
                        Dim sheet As FarPoint.Win.Spread.SheetView = .ActiveSheet
                        For row As Integer = 0 To sheet.RowCount - 1
                            For col As Integer = 0 To sheet.ColumnCount - 1
                                Dim cText As String = sheet.Cells(row, col).Text
                                ' Unlike the text-box rule, IsNumeric accepts "0", so a spread
                                ' cell holding zero is highlighted. UCase makes "true" and "True"
                                ' match as well.
                                If IsNumeric(cText) = True Or UCase(cText) = "TRUE" Then
                                    sheet.Cells(row, col).BackColor = Color.SkyBlue
                                End If
                            Next
                        Next
                    End With
            End Select

            ' Recursion runs after the type check, so children of panels, group boxes and any
            ' other container are visited too.
            If oCtl.HasChildren Then SetColor_CompareData(oCtl)
        Next
    End Sub

    ''' <summary>
    ''' Returns one record. When Auto is above zero, only ldl_auto is matched and the other
    ''' arguments are ignored. Otherwise the row is matched on index, ymd, chart, yuhyung, ibymd and
    ''' startymd. If no row matches, the freshly initialised record is returned.
    ''' </summary>
    Friend Function LtcDrgData(Auto As Integer, Index As Integer, Ymd As String, Chart As String, Yuhyung As String, Ibymd As String, Startymd As String, Optional Version As String = "") As Structures.emrLtcDrgListRecord
        Dim SQL As String = ""
        Dim Dt As DataTable = Nothing
        Dim ldlR As New Structures.emrLtcDrgListRecord

        ' init runs first so that a failed lookup still hands back a record with its default
        ' values rather than an unset structure.
        ldlR.init()

        ' Decryptsql adds a decrypted copy of ldl_jumin under the alias ldljumin next to all
        ' stored columns, for ldlReadFromRs to pick up.
        SQL = " SELECT *, " & Decryptsql("ldl_jumin", "ldljumin") & " FROM ltcdrglist "
        If Auto > 0 Then
            SQL = SQL & " WHERE ldl_auto = " & Auto
        Else
            ' Index is compared as a quoted string, while Auto above is concatenated as a bare
            ' number.
            SQL = SQL & " WHERE ldl_index = '" & Index & "' "
            SQL = SQL & " AND ldl_ymd = '" & SqlString(Ymd) & "' "
            SQL = SQL & " AND ldl_chart = '" & SqlString(Chart) & "' "
            SQL = SQL & " AND ldl_yuhyung = '" & SqlString(Yuhyung) & "' "
            SQL = SQL & " AND ldl_ibymd = '" & SqlString(Ibymd) & "' "
            SQL = SQL & " AND ldl_startymd = '" & SqlString(Startymd) & "' "
            ' The version filter applies only to index-0 rows with a version given. Index 0 with
            ' Version "X" adds the filter, while Index 1 with Version "X" ignores it.
            If Index = 0 AndAlso Version <> "" Then
                SQL = SQL & " AND ldl_version = '" & SqlString(Version) & "' "
            End If
        End If

        ' Appended after both branches, so a row whose ldl_dc is '1' is never returned, even when
        ' it is looked up by its own auto key.
        SQL = SQL & " AND ldl_dc <> '1' "
        Dt = My_SELECT(myCon, SQL, WSREC.DBDir)
        ' Only the first returned row is mapped. Any further rows matching the composite key are
        ' ignored.
        If Dt.Rows.Count > 0 Then
            ldlR = ldlReadFromRs(Dt.Rows(0))
        End If
        Dt.Dispose()
        Dt = Nothing

        LtcDrgData = ldlR
    End Function

    ''' <summary>
    ''' Writes the whole record as a single statement. "insert" starts a MySQL REPLACE, which
    ''' deletes any row with the same unique key and inserts a new one. "update" starts an UPDATE
    ''' limited to ldl_auto. The Convert flag decides which signature and user columns are written.
    ''' After execution, the row is logged to ltcdrglistlog.
    ''' </summary>
    Friend Sub LtcDRGDataSet(ldlR As Structures.emrLtcDrgListRecord, Insert_or_Update As String, Optional Convert As Boolean = False)
        Dim sb As New System.Text.StringBuilder
        Dim ResultAuto As Integer

        Select Case Insert_or_Update
            Case "insert"
                sb.AppendLine(" REPLACE ltcdrglist SET ")
            Case "update"
                sb.AppendLine(" UPDATE ltcdrglist SET ")
        End Select

        sb.AppendLine(" ldl_version = '" & SqlString(ldlR.Version) & "', ")
        ' ldl_enctype records the current WSREC.Setup237 setting alongside the jumin value
        ' encrypted on the next line.
        sb.AppendLine(" ldl_enctype = '" & WSREC.Setup237 & "', ")
        ' Encryptsql's result goes in without quotes, so it is an SQL expression evaluated by the
        ' server, mirroring Decryptsql on the read side.
        sb.AppendLine(" ldl_jumin = " & Encryptsql(ldlR.Jumin) & ", ")
        sb.AppendLine(" ldl_ymd = '" & SqlString(ldlR.Ymd) & "', ")
        sb.AppendLine(" ldl_startymd = '" & SqlString(ldlR.Startymd) & "', ")
        sb.AppendLine(" ldl_jinchal = '" & SqlString(ldlR.Jinchal) & "', ")
        sb.AppendLine(" ldl_change = '" & SqlString(ldlR.Change) & "', ")
        sb.AppendLine(" ldl_beginymd = '" & SqlString(ldlR.Beginymd) & "', ")
        sb.AppendLine(" ldl_yoyangkiho = '" & SqlString(ldlR.YoyangKiho) & "', ")
        sb.AppendLine(" ldl_suname = '" & SqlString(ldlR.Suname) & "', ")
        sb.AppendLine(" ldl_sex = '" & SqlString(ldlR.Sex) & "', ")
        sb.AppendLine(" ldl_nai = '" & SqlString(ldlR.Nai) & "', ")
        sb.AppendLine(" ldl_byungsil = '" & SqlString(ldlR.Byungsil) & "', ")
        sb.AppendLine(" ldl_gubun = '" & SqlString(ldlR.Gubun) & "', ")
        sb.AppendLine(" ldl_stay = '" & SqlString(ldlR.Stay) & "', ")
        sb.AppendLine(" ldl_career = '" & SqlString(ldlR.EducationLevelCode) & "', ")
        ' From here, numeric members are concatenated unquoted and string members are quoted
        ' through SqlString. Every array is read starting at index 1, so element 0 of each array
        ' is never written by this method.
        sb.AppendLine(" ldl_bphigh = " & ldlR.BPHigh & ", ")
        sb.AppendLine(" ldl_bplow = " & ldlR.BPLow & ", ")
        ' Columns ldl_a10_a to ldl_a10_d map to HealthHabitFlags(1) to (4). The same
        ' letter-to-index pattern (a=1, b=2, and so on) holds for the other flag arrays below.
        sb.AppendLine(" ldl_a10_a = " & ldlR.HealthHabitFlags(1) & ", ")
        sb.AppendLine(" ldl_a10_b = " & ldlR.HealthHabitFlags(2) & ", ")
        sb.AppendLine(" ldl_a10_c = " & ldlR.HealthHabitFlags(3) & ", ")
        sb.AppendLine(" ldl_a10_d = " & ldlR.HealthHabitFlags(4) & ", ")
        sb.AppendLine(" ldl_a11 = " & ldlR.LtcGradeApplicationCode & ", ")
        sb.AppendLine(" ldl_a12_a = " & ldlR.LtcGradeCode & ", ")
        sb.AppendLine(" ldl_a12_b1 = " & ldlR.LtcServiceFlags(1) & ", ")
        sb.AppendLine(" ldl_a12_b2 = " & ldlR.LtcServiceFlags(2) & ", ")
        sb.AppendLine(" ldl_a12_b3 = " & ldlR.LtcServiceFlags(3) & ", ")
        sb.AppendLine(" ldl_a12_b4 = " & ldlR.LtcServiceFlags(4) & ", ")
        sb.AppendLine(" ldl_a12_b5 = " & ldlR.LtcServiceFlags(5) & ", ")
        sb.AppendLine(" ldl_a12_b6 = " & ldlR.LtcServiceFlags(6) & ", ")
        sb.AppendLine(" ldl_a12_b7 = " & ldlR.LtcServiceFlags(7) & ", ")
        sb.AppendLine(" ldl_a12_b8 = " & ldlR.LtcServiceFlags(8) & ", ")
        sb.AppendLine(" ldl_a13 = " & ldlR.LtcServiceIntentCode & ", ")
        sb.AppendLine(" ldl_a14_a = " & ldlR.SocialScreeningFlags(1) & ", ")
        sb.AppendLine(" ldl_a14_b = " & ldlR.SocialScreeningFlags(2) & ", ")
        sb.AppendLine(" ldl_a14_c = " & ldlR.SocialScreeningFlags(3) & ", ")
        sb.AppendLine(" ldl_a14_d = " & ldlR.SocialScreeningFlags(4) & ", ")
        sb.AppendLine(" ldl_a14_e = " & ldlR.SocialScreeningFlags(5) & ", ")
        sb.AppendLine(" ldl_a14_f = " & ldlR.SocialScreeningFlags(6) & ", ")
        sb.AppendLine(" ldl_a14_g = " & ldlR.SocialScreeningFlags(7) & ", ")
        sb.AppendLine(" ldl_b1 = " & ldlR.ComaCode & ", ")
        sb.AppendLine(" ldl_b2 = '" & SqlString(ldlR.DeliriumCode) & "', ")
        sb.AppendLine(" ldl_c1 = '" & SqlString(ldlR.ShortTermMemoryCode) & "', ")
        sb.AppendLine(" ldl_c2 = '" & SqlString(ldlR.DecisionMakingCode) & "', ")
        sb.AppendLine(" ldl_c3 = '" & SqlString(ldlR.MakeUnderstoodCode) & "', ")
        sb.AppendLine(" ldl_c4 = '" & SqlString(ldlR.VerbalExpressionCode) & "', ")
        ' BehaviorSymptomFrequencies are quoted strings, not numbers, so elements 1 to 14 are
        ' stored as text in ldl_c5_a to ldl_c5_n.
        sb.AppendLine(" ldl_c5_a = '" & SqlString(ldlR.BehaviorSymptomFrequencies(1)) & "', ")
        sb.AppendLine(" ldl_c5_b = '" & SqlString(ldlR.BehaviorSymptomFrequencies(2)) & "', ")
        sb.AppendLine(" ldl_c5_c = '" & SqlString(ldlR.BehaviorSymptomFrequencies(3)) & "', ")
        sb.AppendLine(" ldl_c5_d = '" & SqlString(ldlR.BehaviorSymptomFrequencies(4)) & "', ")
        sb.AppendLine(" ldl_c5_e = '" & SqlString(ldlR.BehaviorSymptomFrequencies(5)) & "', ")
        sb.AppendLine(" ldl_c5_f = '" & SqlString(ldlR.BehaviorSymptomFrequencies(6)) & "', ")
        sb.AppendLine(" ldl_c5_g = '" & SqlString(ldlR.BehaviorSymptomFrequencies(7)) & "', ")
        sb.AppendLine(" ldl_c5_h = '" & SqlString(ldlR.BehaviorSymptomFrequencies(8)) & "', ")
        sb.AppendLine(" ldl_c5_i = '" & SqlString(ldlR.BehaviorSymptomFrequencies(9)) & "', ")
        sb.AppendLine(" ldl_c5_j = '" & SqlString(ldlR.BehaviorSymptomFrequencies(10)) & "', ")
        sb.AppendLine(" ldl_c5_k = '" & SqlString(ldlR.BehaviorSymptomFrequencies(11)) & "', ")
        sb.AppendLine(" ldl_c5_l = '" & SqlString(ldlR.BehaviorSymptomFrequencies(12)) & "', ")
        sb.AppendLine(" ldl_c5_m = '" & SqlString(ldlR.BehaviorSymptomFrequencies(13)) & "', ")
        sb.AppendLine(" ldl_c5_n = '" & SqlString(ldlR.BehaviorSymptomFrequencies(14)) & "', ")
        sb.AppendLine(" ldl_c6_a = '" & SqlString(ldlR.KmmseTestedCode) & "', ")
        sb.AppendLine(" ldl_c6_b1 = " & ldlR.KmmseScore & ", ")
        sb.AppendLine(" ldl_c6_b2 = '" & SqlString(ldlR.KmmseTestDate) & "', ")
        sb.AppendLine(" ldl_c7_a = " & ldlR.CdrTestedCode & ", ")
        sb.AppendLine(" ldl_c7_b1 = '" & SqlString(ldlR.CdrScore) & "', ")
        sb.AppendLine(" ldl_c7_b2 = '" & SqlString(ldlR.CdrTestDate) & "', ")
        sb.AppendLine(" ldl_c7_c = " & ldlR.GdsTestedCode & ", ")
        sb.AppendLine(" ldl_c7_d1 = " & ldlR.GdsScore & ", ")
        sb.AppendLine(" ldl_c7_d2 = '" & SqlString(ldlR.GdsTestDate) & "', ")
        sb.AppendLine(" ldl_d1 = " & ldlR.ActivityScores(1) & ", ")
        sb.AppendLine(" ldl_d2 = " & ldlR.ActivityScores(2) & ", ")
        sb.AppendLine(" ldl_d3 = " & ldlR.ActivityScores(3) & ", ")
        sb.AppendLine(" ldl_d4 = " & ldlR.ActivityScores(4) & ", ")
        sb.AppendLine(" ldl_d5 = " & ldlR.ActivityScores(5) & ", ")
        sb.AppendLine(" ldl_d6 = " & ldlR.ActivityScores(6) & ", ")
        sb.AppendLine(" ldl_d7 = " & ldlR.ActivityScores(7) & ", ")
        sb.AppendLine(" ldl_d8 = " & ldlR.ActivityScores(8) & ",  ")
        sb.AppendLine(" ldl_d9 = " & ldlR.ActivityScores(9) & ", ")
        sb.AppendLine(" ldl_d10 = " & ldlR.ActivityScores(10) & ", ")
        sb.AppendLine(" ldl_d11 = " & ldlR.ActivityCode & ", ")
        sb.AppendLine(" ldl_d12_a = " & ldlR.AdlImprovableCode & ", ")
        sb.AppendLine(" ldl_d12_b = " & ldlR.AdlSlowButAbleCode & ", ")
        sb.AppendLine(" ldl_d12_c = " & ldlR.AdlAmPmVariesCode & ", ")
        sb.AppendLine(" ldl_e1 = " & ldlR.BowelContinenceCode & ", ")
        sb.AppendLine(" ldl_e2 = " & ldlR.BladderContinenceCode & ", ")
        sb.AppendLine(" ldl_e3_a = " & ldlR.ContinenceAidFlags(1) & ", ")
        sb.AppendLine(" ldl_e3_b = " & ldlR.ContinenceAidFlags(2) & ", ")
        sb.AppendLine(" ldl_e3_c = " & ldlR.ContinenceAidFlags(3) & ", ")
        sb.AppendLine(" ldl_e3_d = " & ldlR.ContinenceAidFlags(4) & ", ")
        sb.AppendLine(" ldl_e3_e = " & ldlR.ContinenceAidFlags(5) & ", ")
        sb.AppendLine(" ldl_e3_f = " & ldlR.ContinenceAidFlags(6) & ", ")
        sb.AppendLine(" ldl_e3_g = " & ldlR.ContinenceAidFlags(7) & ", ")
        ' One single catheter date is followed by ten insert/remove date pairs. Pair n goes to
        ' ldl_e3_gn_1 and ldl_e3_gn_2, for n from 1 to 10.
        sb.AppendLine(" ldl_e3_g1 = '" & SqlString(ldlR.CatheterInsertDate) & "', ")
        sb.AppendLine(" ldl_e3_g1_1 = '" & SqlString(ldlR.CatheterInsertDates(1)) & "', ")
        sb.AppendLine(" ldl_e3_g1_2 = '" & SqlString(ldlR.CatheterRemoveDates(1)) & "', ")
        sb.AppendLine(" ldl_e3_g2_1 = '" & SqlString(ldlR.CatheterInsertDates(2)) & "', ")
        sb.AppendLine(" ldl_e3_g2_2 = '" & SqlString(ldlR.CatheterRemoveDates(2)) & "', ")
        sb.AppendLine(" ldl_e3_g3_1 = '" & SqlString(ldlR.CatheterInsertDates(3)) & "', ")
        sb.AppendLine(" ldl_e3_g3_2 = '" & SqlString(ldlR.CatheterRemoveDates(3)) & "', ")
        sb.AppendLine(" ldl_e3_g4_1 = '" & SqlString(ldlR.CatheterInsertDates(4)) & "', ")
        sb.AppendLine(" ldl_e3_g4_2 = '" & SqlString(ldlR.CatheterRemoveDates(4)) & "', ")
        sb.AppendLine(" ldl_e3_g5_1 = '" & SqlString(ldlR.CatheterInsertDates(5)) & "', ")
        sb.AppendLine(" ldl_e3_g5_2 = '" & SqlString(ldlR.CatheterRemoveDates(5)) & "', ")
        sb.AppendLine(" ldl_e3_g6_1 = '" & SqlString(ldlR.CatheterInsertDates(6)) & "', ")
        sb.AppendLine(" ldl_e3_g6_2 = '" & SqlString(ldlR.CatheterRemoveDates(6)) & "', ")
        sb.AppendLine(" ldl_e3_g7_1 = '" & SqlString(ldlR.CatheterInsertDates(7)) & "', ")
        sb.AppendLine(" ldl_e3_g7_2 = '" & SqlString(ldlR.CatheterRemoveDates(7)) & "', ")
        sb.AppendLine(" ldl_e3_g8_1 = '" & SqlString(ldlR.CatheterInsertDates(8)) & "', ")
        sb.AppendLine(" ldl_e3_g8_2 = '" & SqlString(ldlR.CatheterRemoveDates(8)) & "', ")
        sb.AppendLine(" ldl_e3_g9_1 = '" & SqlString(ldlR.CatheterInsertDates(9)) & "', ")
        sb.AppendLine(" ldl_e3_g9_2 = '" & SqlString(ldlR.CatheterRemoveDates(9)) & "', ")
        sb.AppendLine(" ldl_e3_g10_1 = '" & SqlString(ldlR.CatheterInsertDates(10)) & "', ")
        sb.AppendLine(" ldl_e3_g10_2 = '" & SqlString(ldlR.CatheterRemoveDates(10)) & "', ")
        sb.AppendLine(" ldl_e3_g11 = " & ldlR.CatheterOtherDays & ", ")
        ' ContinenceAidFlags(8) is written after the catheter date columns into ldl_e3_h, because
        ' flags 1 to 7 already map to ldl_e3_a to ldl_e3_g.
        sb.AppendLine(" ldl_e3_h = " & ldlR.ContinenceAidFlags(8) & ", ")
        sb.AppendLine(" ldl_e4 = " & ldlR.VoidingDiaryCode090 & ", ")
        sb.AppendLine(" ldl_e4_a = " & ldlR.VoidingDiaryCode & ", ")
        sb.AppendLine(" ldl_e4_b = " & ldlR.VoidingDiaryDays & ", ")
        ' DiseaseFlags(1) is followed by its glucose and HbA1c detail columns before flags 2 to 28
        ' continue at ldl_f1_b.
        sb.AppendLine(" ldl_f1_a = " & ldlR.DiseaseFlags(1) & ", ")
        sb.AppendLine(" ldl_f1_a1_a = '" & SqlString(ldlR.GlucoseTestCode) & "',")
        sb.AppendLine(" ldl_f1_a1_b1 = " & ldlR.FastingGlucose & ", ")
        sb.AppendLine(" ldl_f1_a1_b2 = " & ldlR.PostprandialGlucose & ", ")
        sb.AppendLine(" ldl_f1_a2_a = '" & SqlString(ldlR.HbA1cTestCode) & "', ")
        sb.AppendLine(" ldl_f1_a2_b1 = " & ldlR.HbA1cValue & ", ")
        sb.AppendLine(" ldl_f1_a2_b2 = '" & SqlString(ldlR.HbA1cTestDate) & "', ")
        sb.AppendLine(" ldl_f1_b = " & ldlR.DiseaseFlags(2) & ", ")
        sb.AppendLine(" ldl_f1_c = " & ldlR.DiseaseFlags(3) & ", ")
        sb.AppendLine(" ldl_f1_d = " & ldlR.DiseaseFlags(4) & ", ")
        sb.AppendLine(" ldl_f1_e = " & ldlR.DiseaseFlags(5) & ", ")
        sb.AppendLine(" ldl_f1_f = " & ldlR.DiseaseFlags(6) & ", ")
        sb.AppendLine(" ldl_f1_g = " & ldlR.DiseaseFlags(7) & ", ")
        sb.AppendLine(" ldl_f1_h = " & ldlR.DiseaseFlags(8) & ", ")
        sb.AppendLine(" ldl_f1_i = " & ldlR.DiseaseFlags(9) & ", ")
        sb.AppendLine(" ldl_f1_j = " & ldlR.DiseaseFlags(10) & ", ")
        sb.AppendLine(" ldl_f1_k = " & ldlR.DiseaseFlags(11) & ", ")
        sb.AppendLine(" ldl_f1_l = " & ldlR.DiseaseFlags(12) & ", ")
        sb.AppendLine(" ldl_f1_m = " & ldlR.DiseaseFlags(13) & ", ")
        sb.AppendLine(" ldl_f1_n = " & ldlR.DiseaseFlags(14) & ", ")
        sb.AppendLine(" ldl_f1_o = " & ldlR.DiseaseFlags(15) & ", ")
        sb.AppendLine(" ldl_f1_p = " & ldlR.DiseaseFlags(16) & ", ")
        sb.AppendLine(" ldl_f1_q = " & ldlR.DiseaseFlags(17) & ", ")
        sb.AppendLine(" ldl_f1_r = " & ldlR.DiseaseFlags(18) & ", ")
        sb.AppendLine(" ldl_f1_s = " & ldlR.DiseaseFlags(19) & ", ")
        sb.AppendLine(" ldl_f1_t = " & ldlR.DiseaseFlags(20) & ", ")
        sb.AppendLine(" ldl_f1_u = " & ldlR.DiseaseFlags(21) & ", ")
        sb.AppendLine(" ldl_f1_v = " & ldlR.DiseaseFlags(22) & ", ")
        sb.AppendLine(" ldl_f1_w = " & ldlR.DiseaseFlags(23) & ", ")
        sb.AppendLine(" ldl_f1_x = " & ldlR.DiseaseFlags(24) & ", ")
        sb.AppendLine(" ldl_f1_y = " & ldlR.DiseaseFlags(25) & ", ")
        sb.AppendLine(" ldl_f1_z = " & ldlR.DiseaseFlags(26) & ", ")
        sb.AppendLine(" ldl_f1_aa = " & ldlR.DiseaseFlags(27) & ", ")
        sb.AppendLine(" ldl_f1_ab = " & ldlR.DiseaseFlags(28) & ", ")
        sb.AppendLine(" ldl_f2_a = " & ldlR.NutritionDisorderFlags(1) & ", ")
        sb.AppendLine(" ldl_f2_b = " & ldlR.NutritionDisorderFlags(2) & ", ")
        sb.AppendLine(" ldl_f2_c = " & ldlR.NutritionDisorderFlags(3) & ", ")
        sb.AppendLine(" ldl_f2_d = " & ldlR.NutritionDisorderFlags(4) & ", ")
        sb.AppendLine(" ldl_f2_e = " & ldlR.NutritionDisorderFlags(5) & ", ")
        sb.AppendLine(" ldl_f2_f = " & ldlR.NutritionDisorderFlags(6) & ", ")
        sb.AppendLine(" ldl_f2_g = " & ldlR.NutritionDisorderFlags(7) & ", ")
        sb.AppendLine(" ldl_f2_h = " & ldlR.NutritionDisorderFlags(8) & ", ")
        ' HealthProblemFlags(1) carries the body temperature, fever workup and fever day columns.
        ' Flags 2 to 7 follow without detail columns.
        sb.AppendLine(" ldl_g1_a = " & ldlR.HealthProblemFlags(1) & ", ")
        sb.AppendLine(" ldl_g1_a1 = " & ldlR.BodyTemperature & ", ")
        sb.AppendLine(" ldl_g1_a2 = " & ldlR.FeverWorkupCode & ", ")
        sb.AppendLine(" ldl_g1_a3 = " & ldlR.FeverDays & ", ")
        sb.AppendLine(" ldl_g1_b = " & ldlR.HealthProblemFlags(2) & ", ")
        sb.AppendLine(" ldl_g1_c = " & ldlR.HealthProblemFlags(3) & ", ")
        sb.AppendLine(" ldl_g1_d = " & ldlR.HealthProblemFlags(4) & ", ")
        sb.AppendLine(" ldl_g1_e = " & ldlR.HealthProblemFlags(5) & ", ")
        sb.AppendLine(" ldl_g1_f = " & ldlR.HealthProblemFlags(6) & ", ")
        sb.AppendLine(" ldl_g1_g = " & ldlR.HealthProblemFlags(7) & ", ")
        sb.AppendLine(" ldl_g2_a = " & ldlR.PainFrequencyCode & ", ")
        sb.AppendLine(" ldl_g2_b = " & ldlR.G2_b & ", ")
        sb.AppendLine(" ldl_g2_b1 = " & ldlR.VasCode & ", ")
        sb.AppendLine(" ldl_g2_b2 = " & ldlR.NrsCode & ", ")
        sb.AppendLine(" ldl_g2_b3 = " & ldlR.FpsCode & ", ")
        sb.AppendLine(" ldl_g2_c = " & ldlR.PainReliefCode & ", ")
        sb.AppendLine(" ldl_g2_c1 = " & ldlR.PainTreatmentCode & ", ")
        sb.AppendLine(" ldl_g2_c2 = " & ldlR.CancerPainTreatmentCode & ", ")
        sb.AppendLine(" ldl_g3_a = " & ldlR.FallPast30DaysCode & ", ")
        sb.AppendLine(" ldl_g3_b = " & ldlR.Fall31To180DaysCode & ", ")
        sb.AppendLine(" ldl_g4 = " & ldlR.TerminalIllnessCode & ", ")
        sb.AppendLine(" ldl_h1 = " & ldlR.SwallowingDifficultyCode & ", ")
        sb.AppendLine(" ldl_h21_a = " & ldlR.WeightMeasuredCode & ", ")
        sb.AppendLine(" ldl_h21_b1 = " & ldlR.BodyWeight & ", ")
        sb.AppendLine(" ldl_h21_b2 = '" & SqlString(ldlR.WeightMeasureDate) & "', ")
        sb.AppendLine(" ldl_h22 = " & ldlR.WeightLossCode & ", ")
        sb.AppendLine(" ldl_h23_a = " & ldlR.HeightMeasuredCode & ", ")
        sb.AppendLine(" ldl_h23_b1 = " & ldlR.BodyHeight & ", ")
        sb.AppendLine(" ldl_h23_b2 = '" & SqlString(ldlR.HeightMeasureDate) & "', ")
        sb.AppendLine(" ldl_h3_a = " & ldlR.ParenteralNutritionCode & ", ")
        sb.AppendLine(" ldl_h3_b = " & ldlR.TubeFeedingCode & ", ")
        sb.AppendLine(" ldl_h3_b1 = " & ldlR.TubeFeedingDoneCode & ", ")
        sb.AppendLine(" ldl_h3_b2 = " & ldlR.TubeFeedingDays & ", ")
        sb.AppendLine(" ldl_h4_a = '" & SqlString(ldlR.CalorieIntakeCode) & "', ")
        sb.AppendLine(" ldl_h4_b = '" & SqlString(ldlR.FluidIntakeCode) & "', ")
        ' Ulcer counts are four-element arrays, indexed 1 to 4, for the pressure and vascular
        ' groups.
        sb.AppendLine(" ldl_i1_a1 = " & ldlR.PressureUlcerCounts(1) & ", ")
        sb.AppendLine(" ldl_i1_a2 = " & ldlR.PressureUlcerCounts(2) & ", ")
        sb.AppendLine(" ldl_i1_a3 = " & ldlR.PressureUlcerCounts(3) & ", ")
        sb.AppendLine(" ldl_i1_a4 = " & ldlR.PressureUlcerCounts(4) & ", ")
        sb.AppendLine(" ldl_i1_b1 = " & ldlR.VascularUlcerCounts(1) & ", ")
        sb.AppendLine(" ldl_i1_b2 = " & ldlR.VascularUlcerCounts(2) & ", ")
        sb.AppendLine(" ldl_i1_b3 = " & ldlR.VascularUlcerCounts(3) & ", ")
        sb.AppendLine(" ldl_i1_b4 = " & ldlR.VascularUlcerCounts(4) & ", ")
        sb.AppendLine(" ldl_i2_a = " & ldlR.NewPressureUlcerCode & ", ")
        sb.AppendLine(" ldl_i2_b = '" & SqlString(ldlR.NewPressureUlcerDate) & "', ")
        sb.AppendLine(" ldl_i3 = " & ldlR.PressureUlcerHistoryCode & ", ")
        sb.AppendLine(" ldl_i4_a = " & ldlR.OtherSkinProblemFlags(1) & ", ")
        sb.AppendLine(" ldl_i4_b = " & ldlR.OtherSkinProblemFlags(2) & ", ")
        sb.AppendLine(" ldl_i4_b1 = " & ldlR.OpenLesionFootCode & ", ")
        sb.AppendLine(" ldl_i4_b2 = " & ldlR.OpenLesionNonFootCode & ", ")
        sb.AppendLine(" ldl_i4_c = " & ldlR.OtherSkinProblemFlags(3) & ", ")
        sb.AppendLine(" ldl_i4_d = " & ldlR.OtherSkinProblemFlags(4) & ", ")
        sb.AppendLine(" ldl_i4_e = " & ldlR.OtherSkinProblemFlags(5) & ", ")
        sb.AppendLine(" ldl_i5_a = " & ldlR.SkinTreatmentFlags(1) & ", ")
        sb.AppendLine(" ldl_i5_b = " & ldlR.SkinTreatmentFlags(2) & ", ")
        sb.AppendLine(" ldl_i5_c = " & ldlR.SkinTreatmentFlags(3) & ", ")
        sb.AppendLine(" ldl_i5_d = " & ldlR.SkinTreatmentFlags(4) & ", ")
        sb.AppendLine(" ldl_i5_d1 = " & ldlR.UlcerDressingFootCode & ", ")
        sb.AppendLine(" ldl_i5_d2 = " & ldlR.UlcerDressingNonFootCode & ", ")
        sb.AppendLine(" ldl_i5_e = " & ldlR.SkinTreatmentFlags(5) & ", ")
        sb.AppendLine(" ldl_i5_e1 = " & ldlR.OtherDressingFootCode & ", ")
        sb.AppendLine(" ldl_i5_e2 = " & ldlR.OtherDressingNonFootCode & ", ")
        sb.AppendLine(" ldl_i5_f = " & ldlR.SkinTreatmentFlags(6) & ", ")
        sb.AppendLine(" ldl_i5_g = " & ldlR.SkinTreatmentFlags(7) & ", ")
        ' Element 8 is read through the generic [get] helper rather than by direct indexing,
        ' unlike elements 1 to 7 of the same array.
        sb.AppendLine(" ldl_i5_h = " & [get](Of Integer)(ldlR.SkinTreatmentFlags, 8) & ", ")
        sb.AppendLine(" ldl_j1 = " & ldlR.InjectionFrequencyCode & ", ")
        sb.AppendLine(" ldl_j2 = " & ldlR.BpsdMedicationCode & ", ")
        sb.AppendLine(" ldl_j3 = " & ldlR.DementiaMedicationCode & ", ")
        sb.AppendLine(" ldl_j4 = " & ldlR.MedicationCountCode & ", ")
        sb.AppendLine(" ldl_k1_a = " & ldlR.SpecialTreatmentFlags(1) & ", ")
        sb.AppendLine(" ldl_k1_a1 = " & ldlR.IvMedicationDays & ", ")
        sb.AppendLine(" ldl_k1_b = " & ldlR.SpecialTreatmentFlags(2) & ", ")
        sb.AppendLine(" ldl_k1_c = " & ldlR.SpecialTreatmentFlags(3) & ", ")
        sb.AppendLine(" ldl_k1_d = " & ldlR.SpecialTreatmentFlags(4) & ", ")
        sb.AppendLine(" ldl_k1_e = " & ldlR.SpecialTreatmentFlags(5) & ", ")
        sb.AppendLine(" ldl_k1_e1 = " & ldlR.OxygenSaturation & ", ")
        sb.AppendLine(" ldl_k1_e2 = " & ldlR.OxygenDays & ", ")
        sb.AppendLine(" ldl_k1_f = " & ldlR.SpecialTreatmentFlags(6) & ", ")
        sb.AppendLine(" ldl_k1_g = " & ldlR.SpecialTreatmentFlags(7) & ", ")
        sb.AppendLine(" ldl_k1_h = " & ldlR.SpecialTreatmentFlags(8) & ", ")
        sb.AppendLine(" ldl_k1_i = " & ldlR.SpecialTreatmentFlags(9) & ", ")
        sb.AppendLine(" ldl_k1_i1 = " & ldlR.VentilatorPersonalCode & ", ")
        sb.AppendLine(" ldl_k1_i2 = " & ldlR.VentilatorHospitalCode & ", ")
        sb.AppendLine(" ldl_k1_j = " & ldlR.SpecialTreatmentFlags(10) & ", ")
        sb.AppendLine(" ldl_k1_j1 = " & ldlR.VentilatorPersonalCode090 & ", ")
        sb.AppendLine(" ldl_k1_j2 = " & ldlR.VentilatorHospitalCode090 & ", ")
        sb.AppendLine(" ldl_k1_k = " & ldlR.SpecialTreatmentFlags(11) & ", ")
        sb.AppendLine(" ldl_k1_l = " & ldlR.SpecialTreatmentFlags(12) & ", ")
        sb.AppendLine(" ldl_k2 = " & ldlR.RehabTherapyDays & ", ")
        sb.AppendLine(" ldl_adl = " & ldlR.ADL & ", ")
        sb.AppendLine(" ldl_linetext = '" & SqlString(ldlR.lineText) & "', ")
        sb.AppendLine(" ldl_etc4 = '" & SqlString(ldlR.Etc4) & "', ")
        sb.AppendLine(" ldl_etc5 = '" & SqlString(ldlR.Etc5) & "', ")
        sb.AppendLine(" ldl_etc1 = '" & SqlString(ldlR.Etc1) & "', ")
        sb.AppendLine(" ldl_etc2 = '" & SqlString(ldlR.Etc2) & "', ")
        sb.AppendLine(" ldl_etc3 = '" & SqlString(ldlR.Etc3) & "', ")
        ' ldl_etc6 keeps the record's value only when LusrR.Part is "9". For any other user an
        ' empty string is written, so an update by them clears the stored value.
        sb.AppendLine(" ldl_etc6 = '" & SqlString(IIf(LusrR.Part = "9", ldlR.Etc6, "")) & "', ")
        sb.AppendLine(" ldl_etc8 = '" & SqlString(ldlR.Etc8) & "', ")
        sb.AppendLine(" ldl_etc9  = '" & SqlString(ldlR.Etc9) & "', ")
        sb.AppendLine(" ldl_etc11  = '" & SqlString(ldlR.Etc11) & "', ")
        sb.AppendLine(" ldl_etc12  = '" & SqlString(ldlR.Etc12) & "', ")
        ' With Convert set, all signature, user and tester values are copied from the record as
        ' they stand. Both the doctor and nurse dates are stamped with the server time.
        If Convert = True Then
            sb.AppendLine(" ldl_insign  = '" & SqlString(ldlR.inSign) & "', ")
            sb.AppendLine(" ldl_upsign  = '" & SqlString(ldlR.upSign) & "', ")
            sb.AppendLine(" ldl_docsign  = '" & SqlString(ldlR.docSign) & "', ")
            sb.AppendLine(" ldl_doctor  = '" & SqlString(ldlR.Doctor) & "', ")
            sb.AppendLine(" ldl_doctorname = '" & SqlString(ldlR.doctorName) & "', ")
            sb.AppendLine(" ldl_docuser = '" & SqlString(ldlR.docUser) & "', ")
            ' DATE_FORMAT with '%Y%m%d%H%i%s' stores the server's current time as a 14-digit
            ' year-to-second string.
            sb.AppendLine(" ldl_docdate = DATE_FORMAT(now(),'%Y%m%d%H%i%s'), ")
            sb.AppendLine(" ldl_tester = '" & SqlString(ldlR.Tester) & "', ")
            sb.AppendLine(" ldl_nursign = '" & SqlString(ldlR.nurSign) & "', ")
            sb.AppendLine(" ldl_nuruser = '" & SqlString(ldlR.nurUser) & "', ")
            sb.AppendLine(" ldl_nurdate = DATE_FORMAT(now(),'%Y%m%d%H%i%s'), ")
        Else
            ' Without Convert, doctor, doctor name and tester are always written. Signature
            ' columns are added only in the cases below.
            sb.AppendLine(" ldl_doctor  = '" & SqlString(ldlR.Doctor) & "', ")
            sb.AppendLine(" ldl_doctorname = '" & SqlString(ldlR.doctorName) & "', ")
            sb.AppendLine(" ldl_tester = '" & SqlString(ldlR.Tester) & "', ")

            ' For index-0 rows, the sign columns depend on LusrR.Bu. "06" fills the doctor
            ' signature, user and date. "11" fills the nurse signature, user and date, plus
            ' insign. Any other Bu fills insign only, and non-zero indexes also get insign only.
            ' For example, Bu "11" with nurSign "" and inSign "123" writes nursign but leaves
            ' insign out.
            If ldlR.Index = 0 Then
                If LusrR.Bu = "06" Then
                    ' Val("") is 0, so an empty or non-numeric signature counts as unsigned and
                    ' gets EMRSignAuto. An existing numeric signature leaves the column out of the
                    ' statement. An UPDATE then keeps it, while a REPLACE rebuilds the row and the
                    ' column takes its default.
                    If Val(ldlR.docSign) = 0 Then
                        sb.AppendLine(" ldl_docsign = '" & EMRSignAuto & "', ")
                    End If
                    sb.AppendLine(" ldl_docuser = '" & SqlString(ldlR.docUser) & "', ")
                    sb.AppendLine(" ldl_docdate = DATE_FORMAT(now(),'%Y%m%d%H%i%s'), ")
                ElseIf LusrR.Bu = "11" Then
                    If Val(ldlR.nurSign) = 0 Then
                        sb.AppendLine(" ldl_nursign = '" & EMRSignAuto & "', ")
                    End If
                    sb.AppendLine(" ldl_nuruser = '" & SqlString(ldlR.nurUser) & "', ")
                    sb.AppendLine(" ldl_nurdate = DATE_FORMAT(now(),'%Y%m%d%H%i%s'), ")
                    If Val(ldlR.inSign) = 0 Then
                        sb.AppendLine(" ldl_insign  = '" & EMRSignAuto & "', ")
                    End If
                Else
                    If Val(ldlR.inSign) = 0 Then
                        sb.AppendLine(" ldl_insign  = '" & EMRSignAuto & "', ")
                    End If
                End If
            Else
                If Val(ldlR.inSign) = 0 Then
                    sb.AppendLine(" ldl_insign  = '" & EMRSignAuto & "', ")
                End If
            End If
        End If

        ' Every line above ends with a comma, so each branch here must end with a clause that has
        ' none. Insert ends at ldl_etc20, and update ends at ldl_updatedate before the WHERE. New
        ' columns must go before those last lines.
        Select Case Insert_or_Update
            Case "insert"
                ' Key columns are written only on insert, so an update can never move a row to
                ' another chart, admission or index.
                sb.AppendLine(" ldl_saup  = '" & SqlString(ldlR.Saup) & "', ")
                sb.AppendLine(" ldl_chart  = '" & SqlString(ldlR.Chart) & "', ")
                sb.AppendLine(" ldl_yuhyung  = '" & SqlString(ldlR.Yuhyung) & "', ")
                sb.AppendLine(" ldl_ibymd  = '" & SqlString(ldlR.Ibymd) & "', ")
                sb.AppendLine(" ldl_index  = '" & ldlR.Index & "', ")
                sb.AppendLine(" ldl_username  = '" & LusrR.ID & "', ")
                sb.AppendLine(" ldl_insertdate  = DATE_FORMAT(now(),'%Y%m%d%H%i%s'), ")
                ' A new row starts with empty update, discontinuation and certificate columns, and
                ' ldl_dc '0', so LtcDrgData's dc filter finds it straight away.
                sb.AppendLine(" ldl_updateuser  = '', ")
                sb.AppendLine(" ldl_updatedate  = '', ")
                sb.AppendLine(" ldl_etc7  = '" & SqlString(ldlR.Etc7) & "', ")
                sb.AppendLine(" ldl_etc10  = '" & SqlString(ldlR.Etc10) & "', ")
                sb.AppendLine(" ldl_dc  = '0', ")
                sb.AppendLine(" ldl_dcdate  = '', ")
                sb.AppendLine(" ldl_incert  = '" & SqlString(ldlR.inCert) & "', ")
                sb.AppendLine(" ldl_upcert  = '', ")
                sb.AppendLine(" ldl_dccert  = '', ")
                sb.AppendLine(" ldl_doccert  = '', ")
                sb.AppendLine(" ldl_nurcert  = '', ")
                sb.AppendLine(" ldl_etc13  = '" & SqlString(ldlR.Etc13) & "', ")
                sb.AppendLine(" ldl_etc14  = '" & SqlString(ldlR.Etc14) & "', ")
                sb.AppendLine(" ldl_etc15  = '" & SqlString(ldlR.Etc15) & "', ")
                sb.AppendLine(" ldl_etc16  = '" & SqlString(ldlR.Etc16) & "', ")
                sb.AppendLine(" ldl_etc17  = '" & SqlString(ldlR.Etc17) & "', ")
                sb.AppendLine(" ldl_etc18  = '" & SqlString(ldlR.Etc18) & "', ")
                sb.AppendLine(" ldl_etc19  = '" & SqlString(ldlR.Etc19) & "', ")
                sb.AppendLine(" ldl_etc20  = '" & SqlString(ldlR.Etc20) & "' ")
            Case "update"
                sb.AppendLine(" ldl_updateuser = '" & LusrR.ID & "', ")
                ' Every update re-stamps upsign with EMRSignAuto, whereas insign and the other
                ' signatures are set only when empty.
                sb.AppendLine(" ldl_upsign = '" & EMRSignAuto & "', ")
                sb.AppendLine(" ldl_upcert = '" & SqlString(ldlR.upCert) & "', ")
                sb.AppendLine(" ldl_updatedate = DATE_FORMAT(now(),'%Y%m%d%H%i%s') ")
                ' The update targets a single row by ldlR.Auto, so the record must carry the key
                ' it was loaded with.
                sb.AppendLine(" WHERE ldl_auto = " & ldlR.Auto & " ")
        End Select

        ' ResultAuto is passed as a fourth argument, and its value after the call is used as the
        ' row key when the record had none of its own.
        Call My_EXECUTE(myCon, sb.ToString, WSREC.DBDir, ResultAuto)

        ' A record that already has Auto, such as any update, logs under that key. A new insert
        ' with Auto 0 logs under the value My_EXECUTE left in ResultAuto. The log type is "U" for
        ' updates and "A" for everything else.
        If ldlR.Auto > 0 Then ResultAuto = ldlR.Auto
        LogSave_ltcdrglist(If(Insert_or_Update = "update", "U", "A"), ResultAuto, LusrR.ID, EMRSignAuto)

    End Sub

    ''' <summary>
    ''' Snapshots one ltcdrglist row into ltcdrglistlog. The column list is read at run time from
    ''' information_schema as one comma-separated GROUP_CONCAT string, then reused as both the
    ''' target and the source column list. The log table must therefore contain every ltcdrglist
    ''' column plus the four log columns, and a column added to ltcdrglist must be added to the log
    ''' table too.
    ''' </summary>
    Friend Sub LogSave_ltcdrglist(logGubun As String, ldlAuto As Integer, ID As String, SignAuto As String)
        Dim SQL As String = ""
        Dim fields As String = Nothing
        Dim Dt As DataTable = Nothing

        SQL = " SELECT GROUP_CONCAT(DISTINCT COLUMN_NAME) fields FROM information_schema.COLUMNS "
        ' The schema filter uses WSREC.DBDir, the same database passed to every query here, so
        ' only the live table's columns are listed.
        SQL = SQL & " WHERE `TABLE_SCHEMA` = '" & WSREC.DBDir & "'"
        SQL = SQL & " AND `TABLE_NAME` = 'ltcdrglist'"

        Dt = My_SELECT(myCon, SQL, WSREC.DBDir)
        If Dt.Rows.Count > 0 Then
            fields = Trim(Dt.Rows(0)("fields") & "")
        End If
        Dt.Dispose()
        Dt = Nothing

        SQL = "INSERT INTO ltcdrglistlog(ldl_loggubun, ldl_loguser, ldl_logcomputer, ldl_logsign, " & fields & ") "
        ' Each log row records the type, user ID, this machine's name and the signature value,
        ' followed by a copy of every current column of the saved row.
        SQL = SQL & " SELECT '" & logGubun & "', '" & ID & "', '" _
            & SqlString(My.Computer.Name) & "', '" & SignAuto & "', " & fields & " FROM ltcdrglist WHERE ldl_auto = " & ldlAuto

        Call My_EXECUTE(myCon, SQL, WSREC.DBDir)
    End Sub

    ''' <summary>
    ''' Returns ch_saup for the chart's earliest ich row whose ch_startymd falls in the month given
    ''' by the first six characters of Ym. Rows must also pass the fixed code filters. If nothing
    ''' matches, an empty string is returned.
    ''' </summary>
    Friend Function Get_Saup(Chart As String, Ym As String) As String
        Dim SQL As String = ""
        Dim Dt As DataTable = Nothing
        Dim saup As String = ""
        SQL = " SELECT ch_saup FROM it, ich "
        SQL = SQL & " WHERE it_chart = ch_chart "
        SQL = SQL & " AND it_ibymd = ch_ibymd "
        SQL = SQL & " AND it_chart = '" & SqlString(Chart) & "' "
        ' Only the year-month prefix is compared, so an eight-character Ym is cut to its first six
        ' characters and matched against the first six of ch_startymd.
        SQL = SQL & " AND LEFT(ch_startymd, 6) = '" & SqlString(Left(Ym, 6)) & "'"
        SQL = SQL & " AND ch_jabo < '2' "
        SQL = SQL & " AND it_etc2 = '1' "
        SQL = SQL & " AND ch_etc4 = '3' "
        ' These are string comparisons. ch_kwamok '9' is excluded because '9' sorts after '80',
        ' while '100' is included because it sorts before '80'.
        SQL = SQL & " AND ch_kwamok < '80' "
        ' The ascending ch_startymd order makes the first row, the one returned, the earliest
        ' start within that month.
        SQL = SQL & " ORDER BY it_chart ASC, ch_startymd ASC "

        Dt = My_SELECT(myCon, SQL, WSREC.DBDir)
        If Dt.Rows.Count > 0 Then
            saup = Dt.Rows(0)("ch_saup")
        End If
        Dt.Dispose()
        Dt = Nothing

        Get_Saup = saup
    End Function

End Module
End Namespace
