' Builds one fixed-width text record from a long-term-care assessment record, adding fields in a
' set order and sizing each to an exact byte width with hLeft. Sections that a gating code marks
' as not applying are filled with blanks or zeros of the same width, so every later field keeps
' its position. The other functions read a sign image, a name valid on a date, an end date and an
' existing ltcdrglist row. They all run queries through My_SELECT on the shared myCon and
' WSREC.DBDir. GetAdlSum and newADLGaesan turn coded activity answers into a single sum.
Option Strict Off
Option Explicit On

Imports cspModCommon.modCommon
Imports MySql.Data.MySqlClient

Namespace dalnoRen
Partial Module modLtcDRG

    ''' <summary>
    ''' Each field's position depends on the widths of all the fields before it, so changing any
    ''' width, or any blank or zero filler, shifts everything after it. The result is the plain
    ''' concatenation of the fields, ending with the two 12-byte names.
    ''' </summary>
    Public Function LtcDRGMakingString092(ldlR As Structures.emrLtcDrgListRecord) As String
        Dim returnValue As String = ""

        ServerSetupRead("00", "028")

        Dim gyanghoUpjong As String = Trim(ldlR.Yuhyung)
        ' Only Yuhyung "07" has its version replaced, based on the start month. The fixed-width
        ' yyyymm text compares correctly as a string: "20241215" gives "202412", which is less
        ' than "202501", so "012"; "20250301" gives "013". Any other Yuhyung keeps ldlR.Version.
        If gyanghoUpjong = "07" Then
            If Microsoft.VisualBasic.Left(ldlR.Startymd, 6) < "202501" Then
                ldlR.Version = "012"
            Else
                ldlR.Version = "013"
            End If
        End If


        ' The header fields take 3+8+12+13+8+8+1+8 = 61 bytes.
        returnValue = hLeft(ldlR.Version, 3)
        returnValue += hLeft(ldlR.YoyangKiho, 8)
        returnValue += hLeft(ldlR.Suname, 12)
        returnValue += hLeft(ldlR.Jumin, 13)
        returnValue += hLeft(ldlR.Fibymd, 8)
        returnValue += hLeft(ldlR.Startymd, 8)
        returnValue += hLeft(ldlR.Gubun, 1)
        returnValue += hLeft(ldlR.Ymd, 8)
        ' Stay and EducationLevelCode are sent only for Gubun "1"; otherwise the byte is blank.
        returnValue += hLeft(CType(IIf(ldlR.Gubun = "1", ldlR.Stay, ""), String), 1)
        returnValue += hLeft(CType(IIf(ldlR.Gubun = "1", ldlR.EducationLevelCode, ""), String), 1)
        ' Val then Format "000" zero-pads a pressure. "125" stays "125", an empty value becomes
        ' "000", and 1000 formats as "1000", which hLeft cuts to "100".
        returnValue += hLeft(Format(Val(ldlR.BPHigh), "000"), 3)
        returnValue += hLeft(Format(Val(ldlR.BPLow), "000"), 3)

        ' For Gubun "1" this block is 4 flags + 1 + 1 = 6 bytes, the same width as the blank
        ' branch.
        If ldlR.Gubun = "1" Then
            For index As Integer = 1 To 4
                returnValue += hLeft(ldlR.HealthHabitFlags(index), 1)
            Next
            returnValue += hLeft(ldlR.LtcGradeApplicationCode, 1)
            ' A care grade of 0 is sent as a blank.
            returnValue += hLeft(CType(IIf(ldlR.LtcGradeCode = 0, "", ldlR.LtcGradeCode), String), 1)
        Else
            ' Six blanks stand for the four health-habit flags, the care-grade application and grade.
            returnValue += Space(6)
        End If

        ' The 8 service flags are sent only when the application code is 5; otherwise 8 blanks
        ' hold the width.
        If ldlR.LtcGradeApplicationCode = 5 Then
            For index As Integer = 1 To 8
                returnValue += hLeft(ldlR.LtcServiceFlags(index), 1)
            Next
        Else
            returnValue += Space(8)
        End If

        ' The intent code applies to application codes 2 and 4 only.
        If ldlR.LtcGradeApplicationCode = 2 Or ldlR.LtcGradeApplicationCode = 4 Then
            returnValue += hLeft(ldlR.LtcServiceIntentCode, 1)
        Else
            returnValue += Space(1)
        End If

        ' The first flag is written with CStr rather than hLeft, so this block stays at 7 bytes
        ' only while that flag is a single character. A first flag of 1 blanks the six flags after
        ' it.
        If ldlR.Gubun = "1" Then
            returnValue += CStr(ldlR.SocialScreeningFlags(1))
            If ldlR.SocialScreeningFlags(1) = 1 Then
                returnValue += Space(6)
            Else
                For index As Integer = 2 To 7
                    returnValue += hLeft(ldlR.SocialScreeningFlags(index), 1)
                Next
            End If
        Else
            returnValue += Space(7)
        End If

        ' Every field from here to the GDS test date depends on ComaCode "0"; otherwise it
        ' is blank or zero-filled at its full width.
        returnValue += hLeft(ldlR.ComaCode, 1)
        returnValue += hLeft(CType(IIf(ldlR.ComaCode = "0", ldlR.DeliriumCode, ""), String), 1)
        returnValue += hLeft(CType(IIf(ldlR.ComaCode = "0", ldlR.ShortTermMemoryCode, ""), String), 1)
        returnValue += hLeft(CType(IIf(ldlR.ComaCode = "0", ldlR.DecisionMakingCode, ""), String), 1)
        returnValue += hLeft(CType(IIf(ldlR.ComaCode = "0", ldlR.MakeUnderstoodCode, ""), String), 1)
        returnValue += hLeft(CType(IIf(ldlR.ComaCode = "0", ldlR.VerbalExpressionCode, ""), String), 1)
        For index As Integer = 1 To 14
            returnValue += hLeft(CType(IIf(ldlR.ComaCode = "0", ldlR.BehaviorSymptomFrequencies(index), ""), String), 1)
        Next
        returnValue += hLeft(CType(IIf(ldlR.ComaCode = "0", ldlR.KmmseTestedCode, ""), String), 1)
        ' The score is zero-padded to two digits, so 7 becomes "07". When ComaCode is not "0" or
        ' the test was not done, "00" and an all-zero date are sent instead.
        returnValue += hLeft(CType(IIf(ldlR.ComaCode = "0" And ldlR.KmmseTestedCode = "1", Format(Val(ldlR.KmmseScore), "00"), "00"), String), 2)
        returnValue += hLeft(CType(IIf(ldlR.ComaCode = "0" And ldlR.KmmseTestedCode = "1", ldlR.KmmseTestDate, "00000000"), String), 8)
        returnValue += hLeft(CType(IIf(ldlR.ComaCode = "0", ldlR.CdrTestedCode, ""), String), 1)
        ' The score is formatted with one decimal and the point is dropped: 0.5 becomes "0.5" and
        ' then "05", and 2 becomes "2.0" and then "20".
        returnValue += hLeft(CType(IIf(ldlR.ComaCode = "0" And ldlR.CdrTestedCode = "1", Replace(Format(Val(ldlR.CdrScore), "0.0"), ".", ""), "00"), String), 2)
        returnValue += hLeft(CType(IIf(ldlR.ComaCode = "0" And ldlR.CdrTestedCode = "1", ldlR.CdrTestDate, "00000000"), String), 8)
        returnValue += hLeft(CType(IIf(ldlR.ComaCode = "0", ldlR.GdsTestedCode, ""), String), 1)
        ' The score takes one byte and is "0" when the test was not done.
        returnValue += hLeft(CType(IIf(ldlR.ComaCode = "0" And ldlR.GdsTestedCode = "1", ldlR.GdsScore, "0"), String), 1)
        returnValue += hLeft(CType(IIf(ldlR.ComaCode = "0" And ldlR.GdsTestedCode = "1", ldlR.GdsTestDate, "00000000"), String), 8)

        ' The ten activity scores and ActivityCode are written whatever ComaCode is.
        For index As Integer = 1 To 10
            returnValue += hLeft(ldlR.ActivityScores(index), 1)
        Next
        returnValue += hLeft(ldlR.ActivityCode, 1)

        returnValue += hLeft(ldlR.BowelContinenceCode, 1)
        returnValue += hLeft(ldlR.BladderContinenceCode, 1)
        ' Right after flag 7, whatever its value, come 10 insert/remove date pairs (160 bytes) and
        ' a 2-digit day count. The loop therefore yields 8 flag bytes + 162. Val turns an empty
        ' date into "00000000".
        For index As Integer = 1 To 8
            returnValue += hLeft(ldlR.ContinenceAidFlags(index), 1)
            If index = 7 Then
                For index2 As Integer = 1 To 10
                    returnValue += hLeft(Format(Val(ldlR.CatheterInsertDates(index2)), "00000000"), 8)
                    returnValue += hLeft(Format(Val(ldlR.CatheterRemoveDates(index2)), "00000000"), 8)
                Next
                ' The day count is zero-padded, so 3 becomes "03".
                returnValue += hLeft(Format(ldlR.CatheterOtherDays, "00"), 2)
            End If
        Next
        returnValue += hLeft(ldlR.VoidingDiaryCode, 1)
        ' The day count is sent only when VoidingDiaryCode is 1; otherwise "00".
        returnValue += If(ldlR.VoidingDiaryCode = 1, hLeft(Format(ldlR.VoidingDiaryDays, "00"), 2), "00")

        ' Right after disease flag 1 comes a glucose block of 1+3+3+1+3+8 = 19 bytes. It is zero-
        ' or blank-filled unless flag 1 is "1" and the matching test code is "1".
        For index As Integer = 1 To 28
            returnValue += hLeft(ldlR.DiseaseFlags(index), 1)
            If index = 1 Then
                returnValue += hLeft(CType(IIf(ldlR.DiseaseFlags(1) = "1", ldlR.GlucoseTestCode, ""), String), 1)
                returnValue += hLeft(CType(IIf(ldlR.DiseaseFlags(1) = "1" And ldlR.GlucoseTestCode = "1", Format(Val(ldlR.FastingGlucose), "000"), "000"), String), 3)
                returnValue += hLeft(CType(IIf(ldlR.DiseaseFlags(1) = "1" And ldlR.GlucoseTestCode = "1", Format(Val(ldlR.PostprandialGlucose), "000"), "000"), String), 3)
                returnValue += hLeft(CType(IIf(ldlR.DiseaseFlags(1) = "1", ldlR.HbA1cTestCode, ""), String), 1)
                ' HbA1c is formatted as "00.0" and the point is dropped: 6.5 becomes "06.5" and
                ' then "065", and 12.3 becomes "123".
                returnValue += hLeft(CType(IIf(ldlR.DiseaseFlags(1) = "1" And ldlR.HbA1cTestCode = "1", Replace(Format(Val(ldlR.HbA1cValue), "00.0"), ".", ""), "000"), String), 3)
                returnValue += hLeft(CType(IIf(ldlR.DiseaseFlags(1) = "1" And ldlR.HbA1cTestCode = "1", ldlR.HbA1cTestDate, "00000000"), String), 8)
            End If
        Next

        For index As Integer = 1 To 8
            returnValue += hLeft(ldlR.NutritionDisorderFlags(index), 1)
        Next
        ' After health problem flag 1, body temperature is always sent in 3 bytes, so 36.5 becomes
        ' "365". The fever fields are filled only when flag 1 is 1; otherwise one blank and "00"
        ' keep the 3-byte width.
        For index As Integer = 1 To 6
            returnValue += hLeft(ldlR.HealthProblemFlags(index), 1)
            If index = 1 Then
                returnValue += hLeft(Replace(Format(ldlR.BodyTemperature, "00.0"), ".", ""), 3)
                If ldlR.HealthProblemFlags(1) = 1 Then
                    returnValue += hLeft(ldlR.FeverWorkupCode, 1)
                    returnValue += If(ldlR.FeverWorkupCode = 1, hLeft(Format(ldlR.FeverDays, "00"), 2), "00")
                Else
                    returnValue += Space(1)
                    returnValue += "00"
                End If
            End If
        Next

        returnValue += hLeft(ldlR.PainFrequencyCode, 1)
        ' VAS and NRS are two-digit zero-padded codes, so 7 becomes "07".
        returnValue += hLeft(Format(ldlR.VasCode, "00"), 2)
        returnValue += hLeft(Format(ldlR.NrsCode, "00"), 2)
        returnValue += hLeft(ldlR.FpsCode, 1)
        returnValue += hLeft(ldlR.PainTreatmentCode, 1)
        returnValue += hLeft(ldlR.CancerPainTreatmentCode, 1)

        returnValue += hLeft(ldlR.FallPast30DaysCode, 1)
        returnValue += hLeft(ldlR.Fall31To180DaysCode, 1)

        returnValue += hLeft(ldlR.TerminalIllnessCode, 1)

        returnValue += hLeft(ldlR.SwallowingDifficultyCode, 1)
        returnValue += hLeft(ldlR.WeightMeasuredCode, 1)
        ' Weight and height use "000.0" with the point dropped: 62.5 becomes "0625" and 165.2
        ' becomes "1652".
        returnValue += hLeft(Replace(Format(ldlR.BodyWeight, "000.0"), ".", ""), 4)
        returnValue += hLeft(Format(Val(ldlR.WeightMeasureDate), "00000000"), 8)
        returnValue += hLeft(ldlR.WeightLossCode, 1)
        returnValue += hLeft(ldlR.HeightMeasuredCode, 1)
        returnValue += hLeft(Replace(Format(ldlR.BodyHeight, "000.0"), ".", ""), 4)
        returnValue += hLeft(Format(Val(ldlR.HeightMeasureDate), "00000000"), 8)
        returnValue += hLeft(ldlR.ParenteralNutritionCode, 1)
        returnValue += hLeft(ldlR.TubeFeedingDoneCode, 1)
        returnValue += If(ldlR.TubeFeedingDoneCode = 1, hLeft(Format(ldlR.TubeFeedingDays, "00"), 2), "00")
        ' The calorie and fluid intake codes are sent when any feeding flag is 1; otherwise two blanks keep
        ' the width.
        If ldlR.ParenteralNutritionCode = 1 OrElse ldlR.TubeFeedingCode = 1 OrElse ldlR.TubeFeedingDoneCode = 1 Then
            ' Val returns a number that Option Strict Off turns back into text, so an empty code
            ' is sent as "0".
            returnValue += hLeft(Val(ldlR.CalorieIntakeCode), 1)
            returnValue += hLeft(Val(ldlR.FluidIntakeCode), 1)
        Else
            returnValue += Space(2)
        End If

        ' The four pressure-ulcer counts are two digits each, 8 bytes in all; the vascular counts
        ' below follow the same layout.
        For index As Integer = 1 To 4
            returnValue += hLeft(Format(ldlR.PressureUlcerCounts(index), "00"), 2)
        Next

        For index As Integer = 1 To 4
            returnValue += hLeft(Format(ldlR.VascularUlcerCounts(index), "00"), 2)
        Next
        returnValue += hLeft(ldlR.NewPressureUlcerCode, 1)
        returnValue += hLeft(Format(Val(ldlR.NewPressureUlcerDate), "00000000"), 8)
        returnValue += hLeft(ldlR.PressureUlcerHistoryCode, 1)
        For index As Integer = 1 To 5
            returnValue += hLeft(ldlR.OtherSkinProblemFlags(index), 1)
        Next

        For index As Integer = 1 To 8
            returnValue += hLeft(ldlR.SkinTreatmentFlags(index), 1)
            ' Foot and other-site codes go after treatment 4, and after treatment 5.
            If index = 4 Then
                returnValue += hLeft(ldlR.UlcerDressingFootCode, 1)
                returnValue += hLeft(ldlR.UlcerDressingNonFootCode, 1)
            End If
            If index = 5 Then
                returnValue += hLeft(ldlR.OtherDressingFootCode, 1)
                returnValue += hLeft(ldlR.OtherDressingNonFootCode, 1)
            End If
        Next
        returnValue += hLeft(ldlR.InjectionFrequencyCode, 1)
        returnValue += hLeft(ldlR.BpsdMedicationCode, 1)
        returnValue += hLeft(ldlR.DementiaMedicationCode, 1)
        returnValue += hLeft(ldlR.MedicationCountCode, 1)

        ' Extra fields follow flag 1 (IV days, 2 bytes), flag 5 (oxygen saturation and days, 4+2
        ' bytes) and flag 9 (two ventilator codes). That adds 10 bytes to the 11 flags. A
        ' saturation of 95 becomes "095.0" and then "0950".
        For index As Integer = 1 To 11
            returnValue += hLeft(ldlR.SpecialTreatmentFlags(index), 1)
            Select Case index
                Case 1
                    returnValue += If(ldlR.SpecialTreatmentFlags(index) = 1, hLeft(Format(ldlR.IvMedicationDays, "00"), 2), "00")
                Case 5
                    returnValue += hLeft(Replace(Format(ldlR.OxygenSaturation, "000.0"), ".", ""), 4)
                    returnValue += hLeft(Format(ldlR.OxygenDays, "00"), 2)
                Case 9
                    returnValue += hLeft(ldlR.VentilatorPersonalCode, 1)
                    returnValue += hLeft(ldlR.VentilatorHospitalCode, 1)
            End Select
        Next

        ' Only one byte is kept, so a two-digit count such as 12 is sent as "1".
        returnValue += hLeft(ldlR.RehabTherapyDays, 1)
        ' The widths are counted in bytes of the default encoding, so a name in a multi-byte
        ' script holds fewer than 12 characters.
        returnValue += hLeft(ldlR.doctorName, 12)
        returnValue += hLeft(ldlR.Tester, 12)

        Return returnValue
    End Function
    ''' <summary>
    ''' LSet pads with spaces or cuts the text to byteCount characters. The text is then encoded
    ''' with the default encoding and exactly byteCount bytes are decoded. The width is therefore
    ''' measured in bytes, and for multi-byte text the later characters are dropped, not padded.
    ''' </summary>
    Private Function hLeft(src As String, byteCount As Integer) As String
        src = LSet(src, byteCount)
        Dim tmp() As Byte = System.Text.Encoding.Default.GetBytes(src)
        Return System.Text.Encoding.Default.GetString(tmp, 0, byteCount)
    End Function

    ''' <summary>
    ''' Sign holds bytes whose default-encoding text is returned through esNumber. Numeric text is a
    ''' reference: its first 4 characters complete the table name and the text from the 7th
    ''' character on is the row key. For example, "202400000123" reads es_auto 123 from emrsign2024.
    ''' Other text is loaded directly as the image. True is returned even when no row or image is
    ''' found, with SignImage left as it was.
    ''' </summary>
    Public Function EMRSignRead(Sign As Object, ByRef SignImage As Image, Optional ByRef esNumber As String = "") As Boolean
        Dim myTable As DataTable
        Dim mysql As String
        Dim Tbl As String

        Dim esAuto As Double

        esNumber = ""

        ' On Nothing, DBNull or zero length, esNumber is left empty and False is returned.
        If IsDBNull(Sign) Or Sign Is Nothing Then
            Return False
        End If

        If Sign.Length = 0 Then
            Return False
        End If

        esNumber = System.Text.Encoding.Default.GetString(Sign)

        If IsNumeric(esNumber) Then '값이 숫자라면
            Tbl = "emrsign" + Microsoft.VisualBasic.Left(esNumber, 4)
            esAuto = Val(Microsoft.VisualBasic.Mid(esNumber, 7))
            ' The error handler is active only in this numeric branch. A failing query or image
            ' load jumps to L0 and returns False, while ImgLoad in the other branch runs without
            ' it.
            On Error GoTo L0

            mysql = " SELECT es_sign FROM " + Tbl + " "
            mysql = mysql + " WHERE es_auto = " & esAuto & " "
            myTable = My_SELECT(myCon, mysql, WSREC.DBDir)

            If myTable.Rows.Count > 0 Then
                If IsDBNull(myTable.Rows(0).Item("es_sign")) = False Then
                    SignImage = ImgLoad(myTable.Rows(0).Item("es_sign"))
                End If
            End If

            myTable = Nothing
        Else
            SignImage = ImgLoad(Sign)
        End If

        On Error GoTo 0

        Return True
L0:
        On Error GoTo 0

        Return False
    End Function

    ''' <summary>
    ''' Returns the name from the newest jk row whose date is on or before Ymd, so a date between
    ''' two changes gets the earlier name. The comparison is a string comparison, correct for
    ''' fixed-width yyyymmdd. When no row matches, a fixed placeholder text is returned. Appending
    ''' "" turns Nothing arguments into empty strings before escaping.
    ''' </summary>
    Public Function ysMyungSeek(ysCode As String, Ymd As String) As String
        Dim mySql As String
        Dim myTable As DataTable


        mySql = " SELECT jk_kormyung FROM jk "
        mySql = mySql & " WHERE jk_code = '" & MySqlHelper.EscapeString(ysCode & "") & "' "
        mySql = mySql & " AND jk_ymd <= '" & MySqlHelper.EscapeString(Ymd & "") & "' "
        mySql = mySql & " ORDER BY jk_ymd DESC "

        myTable = My_SELECT(myCon, mySql, WSREC.DBDir)

        If myTable.Rows.Count = 0 Then
            ysMyungSeek = "미등록"
            myTable = Nothing
            Exit Function
        End If

        ysMyungSeek = Trim(myTable.Rows(0).Item("jk_kormyung") & "")

        myTable = Nothing
    End Function
    ''' <summary>
    ''' Element 0 is dropped because these arrays are used from index 1. For example, {0,0,1,4,9}
    ''' sums {0,1,4,9} as 1+2+5+5 = 13.
    ''' </summary>
    Public Function GetAdlSum(dArray As Integer()) As Integer
        Dim adlArray As Integer() = dArray.Skip(1).ToArray()
        Return newADLGaesan(adlArray)
    End Function

    ''' <summary>
    ''' Codes 0 to 3 count as 1 to 4, and any other value, including negatives, counts as 5. An
    ''' empty list sums to 0, and n values sum to between n and 5n.
    ''' </summary>
    Public Function newADLGaesan(ParamArray D5_6_8_10() As Integer) As Integer
        Dim dSum As Integer = 0

        For Each value As Integer In D5_6_8_10
            Select Case value
                Case 0
                    dSum += 1
                Case 1
                    dSum += 2
                Case 2
                    dSum += 3
                Case 3
                    dSum += 4
                Case Else
                    dSum += 5
            End Select
        Next

        Return dSum
    End Function

    ''' <summary>
    ''' Takes ch_endymd from the first matching ich row whose ch_jabo sorts below "1" as text. If
    ''' nothing is found, the last day of the start month is used: "20240215" gives "202402" &amp;
    ''' 29, that is "20240229". The day is always two digits because a month has 28 to 31 days.
    ''' </summary>
    Public Function EndymdSeek(Saup As String, Chart As String, Ibymd As String, Yuhyung As String, Startymd As String) As String
        Dim myTable As DataTable
        Dim mySql As String
        EndymdSeek = ""

        mySql = " SELECT ch_endymd FROM ich "
        mySql = mySql & " WHERE ch_chart = '" & MySqlHelper.EscapeString(Chart & "") & "' "
        mySql = mySql & " AND ch_ibymd = '" & MySqlHelper.EscapeString(Ibymd & "") & "' "
        mySql = mySql & " AND ch_yuhyung = '" & MySqlHelper.EscapeString(Yuhyung & "") & "' "
        mySql = mySql & " AND ch_startymd = '" & MySqlHelper.EscapeString(Startymd & "") & "' "
        mySql = mySql & " AND ch_saup = '" & MySqlHelper.EscapeString(Saup & "") & "' "
        mySql = mySql & " AND ch_jabo < '1' "

        myTable = My_SELECT(myCon, mySql, WSREC.DBDir)

        If myTable.Rows.Count > 0 Then
            EndymdSeek = Trim(myTable.Rows(0).Item("ch_endymd") & "")
        End If

        myTable = Nothing


        If Trim(EndymdSeek) = "" Then
            EndymdSeek = Microsoft.VisualBasic.Left(Startymd, 6) & System.DateTime.DaysInMonth(Microsoft.VisualBasic.Left(Startymd, 4), Mid(Startymd, 5, 2))
        End If

    End Function
    ''' <summary>
    ''' Returns ldl_auto of the first matching row not marked ldl_dc "1" for this Index, with its
    ''' stored user, insert date and ldl_etc1 in the ByRef arguments. When no row exists it returns
    ''' 0 and fills them with the current user ID, the server time and 0 instead.
    ''' </summary>
    Public Function ldlAutoSeek(Saup As String, Chart As String, Yuhyung As String, Ibymd As String, Startymd As String, Index As Int32, Optional ByRef inUser As String = "", Optional ByRef inDate As String = "", Optional ByRef Etc1 As String = "") As Double
        Dim mySql As String
        Dim myTable As DataTable

        mySql = " SELECT ldl_auto, ldl_username, ldl_insertdate, ldl_etc1, ldl_insign FROM ltcdrglist"
        mySql = mySql & " WHERE ldl_saup = '" & MySqlHelper.EscapeString(Saup & "") & "' "
        mySql = mySql & " AND ldl_chart = '" & MySqlHelper.EscapeString(Chart & "") & "' "
        mySql = mySql & " AND ldl_yuhyung = '" & MySqlHelper.EscapeString(Yuhyung & "") & "' "
        mySql = mySql & " AND ldl_ibymd = '" & MySqlHelper.EscapeString(Ibymd & "") & "' "
        mySql = mySql & " AND ldl_startymd = '" & MySqlHelper.EscapeString(Startymd & "") & "' "
        mySql = mySql & " AND ldl_dc <> '1' "
        mySql = mySql & " AND ldl_index = '" & Index & "' "

        myTable = My_SELECT(myCon, mySql, WSREC.DBDir)

        If myTable.Rows.Count = 0 Then
            ldlAutoSeek = 0
            inUser = LusrR.ID
            inDate = ServerTimeSeek()
            Etc1 = 0
            Exit Function
        End If

        ' The key is converted implicitly to Double under Option Strict Off.
        ldlAutoSeek = myTable.Rows(0).Item("ldl_auto")
        inUser = Trim(myTable.Rows(0).Item("ldl_username") & "")
        inDate = Trim(myTable.Rows(0).Item("ldl_insertdate") & "")
        Etc1 = Trim(myTable.Rows(0).Item("ldl_etc1") & "")
        myTable = Nothing

    End Function

End Module
End Namespace
