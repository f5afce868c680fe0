Option Strict Off
Option Explicit On

Imports cspModCommon.modCommon
Imports MySql.Data.MySqlClient

Namespace dalnoRen
Partial Module modLtcDRG

    Public Function LtcDRGMakingString092(ldlR As Structures.emrLtcDrgListRecord) As String
        Dim returnValue As String = ""

        ServerSetupRead("00", "028")

        ' Only type "07" has its version picked here. The yyyyMM prefix compares correctly as a
        ' string because both sides are six digits; "202412" gives "012". Other types keep the
        ' version already on the record.
        Dim gyanghoUpjong As String = Trim(ldlR.Yuhyung)
        If gyanghoUpjong = "07" Then
            If Microsoft.VisualBasic.Left(ldlR.Startymd, 6) < "202501" Then
                ldlR.Version = "012"
            Else
                ldlR.Version = "013"
            End If
        End If


        ' The record is positional: each field sits at a fixed byte offset, so changing any width
        ' or the order shifts every later field.
        returnValue = hLeft(ldlR.Version, 3)
        returnValue += hLeft(ldlR.YoyangKiho, 8)
        returnValue += hLeft(ldlR.Suname, 12)
        returnValue += hLeft(ldlR.Jumin, 13)
        returnValue += hLeft(ldlR.Fibymd, 8)
        returnValue += hLeft(ldlR.Startymd, 8)
        returnValue += hLeft(ldlR.Gubun, 1)
        returnValue += hLeft(ldlR.Ymd, 8)
        ' Stay and career are sent only for Gubun "1"; otherwise the byte is blank.
        returnValue += hLeft(CType(IIf(ldlR.Gubun = "1", ldlR.Stay, ""), String), 1)
        returnValue += hLeft(CType(IIf(ldlR.Gubun = "1", ldlR.Career, ""), String), 1)
        ' Val of an empty value is 0, which gives "000"; a value of 1000 or more formats to four
        ' digits and only the first three are kept.
        returnValue += hLeft(Format(Val(ldlR.BPHigh), "000"), 3)
        returnValue += hLeft(Format(Val(ldlR.BPLow), "000"), 3)

        If ldlR.Gubun = "1" Then
            For index As Integer = 1 To 4
                returnValue += hLeft(ldlR.ConsciousnessScores(index), 1)
            Next
            returnValue += hLeft(ldlR.OrientationCode, 1)
            ' A respiration code of 0 is sent as a blank.
            returnValue += hLeft(CType(IIf(ldlR.RespirationCode = 0, "", ldlR.RespirationCode), String), 1)
        Else
            ' Six blanks stand for the four consciousness scores, orientation and respiration.
            returnValue += Space(6)
        End If

        If ldlR.OrientationCode = 5 Then
            For index As Integer = 1 To 8
                Dim Num As Integer = ldlR.RespirationScores(index).ToString()
                returnValue += hLeft(Num, 1)
            Next
        Else
            returnValue += Space(8)
        End If

        If ldlR.OrientationCode = 2 Or ldlR.OrientationCode = 4 Then
            returnValue += hLeft(ldlR.SwallowingCode, 1)
        Else
            returnValue += Space(1)
        End If

        If ldlR.Gubun = "1" Then
            ' Written without hLeft, so the field holds one byte only when the score is a single
            ' digit.
            returnValue += CStr(ldlR.FeedingScores(1))
            If ldlR.FeedingScores(1) = 1 Then
                ' A first feeding score of 1 blanks the six follow-up items.
                returnValue += Space(6)
            Else
                For index As Integer = 2 To 7
                    returnValue += hLeft(ldlR.FeedingScores(index), 1)
                Next
            End If
        Else
            returnValue += Space(7)
        End If

        ' Every field from here to the excretion aid note depends on diet code "0"; otherwise it
        ' is blank or zero-filled at its full width.
        returnValue += hLeft(ldlR.DietCode, 1)
        returnValue += hLeft(CType(IIf(ldlR.DietCode = "0", ldlR.DietNote, ""), String), 1)
        returnValue += hLeft(CType(IIf(ldlR.DietCode = "0", ldlR.ComplaintCode, ""), String), 1)
        returnValue += hLeft(CType(IIf(ldlR.DietCode = "0", ldlR.ComplaintNote, ""), String), 1)
        returnValue += hLeft(CType(IIf(ldlR.DietCode = "0", ldlR.ComplaintDetail, ""), String), 1)
        returnValue += hLeft(CType(IIf(ldlR.DietCode = "0", ldlR.ComplaintSummary, ""), String), 1)
        For index As Integer = 1 To 14
            returnValue += hLeft(CType(IIf(ldlR.DietCode = "0", ldlR.ComplaintItems(index), ""), String), 1)
        Next
        returnValue += hLeft(CType(IIf(ldlR.DietCode = "0", ldlR.SkinCode, ""), String), 1)
        returnValue += hLeft(CType(IIf(ldlR.DietCode = "0" And ldlR.SkinCode = "1", Format(Val(ldlR.SkinScore), "00"), "00"), String), 2)
        returnValue += hLeft(CType(IIf(ldlR.DietCode = "0" And ldlR.SkinCode = "1", ldlR.SkinNote, "00000000"), String), 8)
        returnValue += hLeft(CType(IIf(ldlR.DietCode = "0", ldlR.ExcretionCode, ""), String), 1)
        ' Drops the decimal point, so a rate of 2.5 becomes "25".
        returnValue += hLeft(CType(IIf(ldlR.DietCode = "0" And ldlR.ExcretionCode = "1", Replace(Format(Val(ldlR.ExcretionRate), "0.0"), ".", ""), "00"), String), 2)
        returnValue += hLeft(CType(IIf(ldlR.DietCode = "0" And ldlR.ExcretionCode = "1", ldlR.ExcretionNote, "00000000"), String), 8)
        returnValue += hLeft(CType(IIf(ldlR.DietCode = "0", ldlR.ExcretionFrequency, ""), String), 1)
        returnValue += hLeft(CType(IIf(ldlR.DietCode = "0" And ldlR.ExcretionFrequency = "1", ldlR.ExcretionAid, "0"), String), 1)
        returnValue += hLeft(CType(IIf(ldlR.DietCode = "0" And ldlR.ExcretionFrequency = "1", ldlR.ExcretionAidNote, "00000000"), String), 8)

        For index As Integer = 1 To 10
            returnValue += hLeft(ldlR.ActivityScores(index), 1)
        Next
        returnValue += hLeft(ldlR.ActivityCode, 1)

        returnValue += hLeft(ldlR.CognitionCode, 1)
        returnValue += hLeft(ldlR.CognitionLevel, 1)
        For index As Integer = 1 To 8
            returnValue += hLeft(ldlR.BehaviorScores(index), 1)
            ' The ten pairs of 8-digit notes and the 2-digit group code go between behaviour
            ' scores 7 and 8, not after the loop.
            If index = 7 Then
                For index2 As Integer = 1 To 10
                    returnValue += hLeft(Format(Val(ldlR.BehaviorGroupNotes1(index2)), "00000000"), 8)
                    returnValue += hLeft(Format(Val(ldlR.BehaviorGroupNotes2(index2)), "00000000"), 8)
                Next
                returnValue += hLeft(Format(ldlR.BehaviorGroupCode, "00"), 2)
            End If
        Next
        returnValue += hLeft(ldlR.MoodScore, 1)
        ' The frequency is sent only when the mood score is 1; otherwise "00".
        returnValue += If(ldlR.MoodScore = 1, hLeft(Format(ldlR.MoodFrequency, "00"), 2), "00")

        For index As Integer = 1 To 28
            returnValue += hLeft(ldlR.MedicationScores(index), 1)
            ' The dose and unit fields for A and B follow the first medication score, before score
            ' 2.
            If index = 1 Then
                returnValue += hLeft(CType(IIf(ldlR.MedicationScores(1) = "1", ldlR.MedicationNameA, ""), String), 1)
                returnValue += hLeft(CType(IIf(ldlR.MedicationScores(1) = "1" And ldlR.MedicationNameA = "1", Format(Val(ldlR.MedicationDoseA), "000"), "000"), String), 3)
                returnValue += hLeft(CType(IIf(ldlR.MedicationScores(1) = "1" And ldlR.MedicationNameA = "1", Format(Val(ldlR.MedicationUnitA), "000"), "000"), String), 3)
                returnValue += hLeft(CType(IIf(ldlR.MedicationScores(1) = "1", ldlR.MedicationNameB, ""), String), 1)
                ' Dose B 1.5 formats as "01.5" and is sent as "015".
                returnValue += hLeft(CType(IIf(ldlR.MedicationScores(1) = "1" And ldlR.MedicationNameB = "1", Replace(Format(Val(ldlR.MedicationDoseB), "00.0"), ".", ""), "000"), String), 3)
                returnValue += hLeft(CType(IIf(ldlR.MedicationScores(1) = "1" And ldlR.MedicationNameB = "1", ldlR.MedicationUnitB, "00000000"), String), 8)
            End If
        Next

        For index As Integer = 1 To 8
            returnValue += hLeft(ldlR.MedicationFrequencies(index), 1)
        Next
        For index As Integer = 1 To 6
            returnValue += hLeft(ldlR.NutritionScores(index), 1)
            If index = 1 Then
                ' The rate is written whatever the first nutrition score is; only the code and
                ' count depend on it.
                returnValue += hLeft(Replace(Format(ldlR.NutritionRate, "00.0"), ".", ""), 3)
                If ldlR.NutritionScores(1) = 1 Then
                    returnValue += hLeft(ldlR.NutritionCode, 1)
                    returnValue += If(ldlR.NutritionCode = 1, hLeft(Format(ldlR.NutritionCount, "00"), 2), "00")
                Else
                    returnValue += Space(1)
                    returnValue += "00"
                End If
            End If
        Next

        returnValue += hLeft(ldlR.PainFrequencyCode, 1)
        returnValue += hLeft(Format(ldlR.VasCode, "00"), 2)
        returnValue += hLeft(Format(ldlR.NrsCode, "00"), 2)
        returnValue += hLeft(ldlR.FpsCode, 1)
        returnValue += hLeft(ldlR.PainReliefScore, 1)
        returnValue += hLeft(ldlR.PainReliefNote, 1)

        returnValue += hLeft(ldlR.SkinRiskScore, 1)
        returnValue += hLeft(ldlR.SkinRiskCode, 1)

        returnValue += hLeft(ldlR.WoundCode, 1)

        returnValue += hLeft(ldlR.FallCode, 1)
        returnValue += hLeft(ldlR.FallHistoryCode, 1)
        ' A rate of 12.5 formats as "012.5" and is sent as "0125".
        returnValue += hLeft(Replace(Format(ldlR.FallHistoryRate, "000.0"), ".", ""), 4)
        returnValue += hLeft(Format(Val(ldlR.FallHistoryNote), "00000000"), 8)
        returnValue += hLeft(ldlR.FallRiskCode, 1)
        returnValue += hLeft(ldlR.FallEnvironmentCode, 1)
        returnValue += hLeft(Replace(Format(ldlR.FallEnvironmentRate, "000.0"), ".", ""), 4)
        returnValue += hLeft(Format(Val(ldlR.FallEnvironmentNote), "00000000"), 8)
        returnValue += hLeft(ldlR.RestraintCode, 1)
        returnValue += hLeft(ldlR.RestraintDetail, 1)
        returnValue += If(ldlR.RestraintDetail = 1, hLeft(Format(ldlR.RestraintNote, "00"), 2), "00")
        ' The two safety notes are sent when any restraint flag is 1; otherwise two blanks keep
        ' the width.
        If ldlR.RestraintCode = 1 OrElse ldlR.RestraintScore = 1 OrElse ldlR.RestraintDetail = 1 Then
            returnValue += hLeft(Val(ldlR.SafetyNoteA), 1)
            returnValue += hLeft(Val(ldlR.SafetyNoteB), 1)
        Else
            returnValue += Space(2)
        End If

        For index As Integer = 1 To 4
            returnValue += hLeft(Format(ldlR.NeedsScores(index), "00"), 2)
        Next

        For index As Integer = 1 To 4
            returnValue += hLeft(Format(ldlR.NeedsDetails(index), "00"), 2)
        Next
        returnValue += hLeft(ldlR.CarerCode, 1)
        returnValue += hLeft(Format(Val(ldlR.CarerNote), "00000000"), 8)
        returnValue += hLeft(ldlR.FamilyCode, 1)
        For index As Integer = 1 To 5
            returnValue += hLeft(ldlR.SupportScores(index), 1)
        Next

        For index As Integer = 1 To 8
            returnValue += hLeft(ldlR.ServiceScores(index), 1)
            ' Day code and note go after service score 4; end code and note go after score 5.
            If index = 4 Then
                returnValue += hLeft(ldlR.ServiceDayCode, 1)
                returnValue += hLeft(ldlR.ServiceDayNote, 1)
            End If
            If index = 5 Then
                returnValue += hLeft(ldlR.ServiceEndCode, 1)
                returnValue += hLeft(ldlR.ServiceEndNote, 1)
            End If
        Next
        returnValue += hLeft(ldlR.DischargePlanCode, 1)
        returnValue += hLeft(ldlR.DischargeReadiness, 1)
        returnValue += hLeft(ldlR.DischargeTarget, 1)
        returnValue += hLeft(ldlR.DischargeNotes, 1)

        For index As Integer = 1 To 11
            returnValue += hLeft(ldlR.ScoreRecords(index), 1)
            ' Extra fields follow scores 1, 5 and 9 inside the loop, so they sit between numbered
            ' scores.
            Select Case index
                Case 1
                    returnValue += If(ldlR.ScoreRecords(index) = 1, hLeft(Format(ldlR.ScoreRecordCode, "00"), 2), "00")
                Case 5
                    returnValue += hLeft(Replace(Format(ldlR.ScoreRecordRate, "000.0"), ".", ""), 4)
                    returnValue += hLeft(Format(ldlR.ScoreRecordNote, "00"), 2)
                Case 9
                    returnValue += hLeft(ldlR.ScoreRecordFlag1, 1)
                    returnValue += hLeft(ldlR.ScoreRecordFlag2, 1)
            End Select
        Next

        returnValue += hLeft(ldlR.SummaryCode, 1)
        ' Twelve bytes hold fewer than twelve double-byte characters.
        returnValue += hLeft(ldlR.doctorName, 12)
        returnValue += hLeft(ldlR.Tester, 12)

        Return returnValue
    End Function
    ''' <summary>
    ''' Pads to byteCount characters, then cuts to byteCount bytes in the system ANSI code page, so
    ''' widths are byte counts. Every character encodes to at least one byte, so the padded text
    ''' always has enough bytes for GetString. A cut that lands inside a double-byte character
    ''' leaves a partial byte for the decoder.
    ''' </summary>
    Private Function hLeft(src As String, byteCount As Integer) As String
        src = LSet(src, byteCount)
        Dim tmp() As Byte = System.Text.Encoding.Default.GetBytes(src)
        Return System.Text.Encoding.Default.GetString(tmp, 0, byteCount)
    End Function

    Public Function EMRSignRead(Sign As Object, ByRef SignImage As Image, Optional ByRef esNumber As String = "") As Boolean
        Dim myTable As DataTable
        Dim mysql As String
        Dim Tbl As String

        Dim esAuto As Double

        ' Cleared first so callers get an empty number when the input is empty.
        esNumber = ""

        If IsDBNull(Sign) Or Sign Is Nothing Then
            Return False
        End If

        If Sign.Length = 0 Then
            Return False
        End If

        ' Numeric text is a reference to a stored row; any other content is treated as the image
        ' bytes themselves.
        esNumber = System.Text.Encoding.Default.GetString(Sign)

        If IsNumeric(esNumber) Then '값이 숫자라면
            ' For "123456789" the table is "emrsign1234" and es_auto is 789; characters 5 and 6
            ' are skipped.
            Tbl = "emrsign" + Microsoft.VisualBasic.Left(esNumber, 4)
            esAuto = Val(Microsoft.VisualBasic.Mid(esNumber, 7))
            ' The handler starts only on this branch, so errors from ImgLoad on the raw-bytes
            ' branch are not caught here.
            On Error GoTo L0

            mysql = " SELECT es_sign FROM " + Tbl + " "
            mysql = mysql + " WHERE es_auto = " & esAuto & " "
            myTable = My_SELECT(myCon, mysql, WSREC.DBDir)

            ' A missing row or null column still returns True and leaves SignImage unchanged.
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

    Public Function ysMyungSeek(ysCode As String, Ymd As String) As String
        Dim mySql As String
        Dim myTable As DataTable


        mySql = " SELECT jk_kormyung FROM jk "
        mySql = mySql & " WHERE jk_code = '" & MySqlHelper.EscapeString(ysCode & "") & "' "
        mySql = mySql & " AND jk_ymd <= '" & MySqlHelper.EscapeString(Ymd & "") & "' "
        ' The row with the latest date on or before Ymd wins, so Ymd must use the same string
        ' format as jk_ymd.
        mySql = mySql & " ORDER BY jk_ymd DESC "

        myTable = My_SELECT(myCon, mySql, WSREC.DBDir)

        If myTable.Rows.Count = 0 Then
            ' Returned when no name is in effect on or before Ymd.
            ysMyungSeek = "미등록"
            myTable = Nothing
            Exit Function
        End If

        ysMyungSeek = Trim(myTable.Rows(0).Item("jk_kormyung") & "")

        myTable = Nothing
    End Function
    Public Function GetAdlSum(dArray As Integer()) As Integer
        ' Element 0 is dropped because the score arrays are read from index 1.
        Dim adlArray As Integer() = dArray.Skip(1).ToArray()
        Return newADLGaesan(adlArray)
    End Function

    ''' <summary>
    ''' Maps 0 to 3 onto 1 to 4 and any other value, negative ones included, onto 5. For {0, 1, 4}
    ''' the sum is 8; no values give 0.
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
        ' Rows with ch_jabo of "1" or above, by string order, are excluded.
        mySql = mySql & " AND ch_jabo < '1' "

        myTable = My_SELECT(myCon, mySql, WSREC.DBDir)

        If myTable.Rows.Count > 0 Then
            EndymdSeek = Trim(myTable.Rows(0).Item("ch_endymd") & "")
        End If

        myTable = Nothing


        If Trim(EndymdSeek) = "" Then
            ' With no stored end date the last day of the start month is used. A February start in
            ' a leap year gives day 29. Day counts are always two digits, so no padding is needed.
            EndymdSeek = Microsoft.VisualBasic.Left(Startymd, 6) & System.DateTime.DaysInMonth(Microsoft.VisualBasic.Left(Startymd, 4), Mid(Startymd, 5, 2))
        End If

    End Function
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

        ' With no saved row, 0 means a new record, and the current user and server time become its
        ' defaults.
        If myTable.Rows.Count = 0 Then
            ldlAutoSeek = 0
            inUser = LusrR.ID
            inDate = ServerTimeSeek()
            Etc1 = 0
            Exit Function
        End If

        ' With several matches the first row returned is used; the query sets no order.
        ldlAutoSeek = myTable.Rows(0).Item("ldl_auto")
        inUser = Trim(myTable.Rows(0).Item("ldl_username") & "")
        inDate = Trim(myTable.Rows(0).Item("ldl_insertdate") & "")
        Etc1 = Trim(myTable.Rows(0).Item("ldl_etc1") & "")
        myTable = Nothing

    End Function

End Module
End Namespace
