' Fills a business-number combo box, turns ADL scores and classification codes into display
' labels, and finds the date from which a previous-month check should start for a patient's stay.
' prevCheckDateSeek drives the date search. It may first swap in an earlier admission through
' getItIbGubun and getPrevIbwon. It then asks prevMonthLdlCheck for the day after the earliest
' ltcdrglist record in the previous month, and falls back to prevMonthIbwonCheck. Dates are
' yyyyMMdd strings compared as text, and are converted through Val and the "0000-00-00" format
' whenever date arithmetic is needed; is14DayOver relies on insDayCalculate for its spans.
Imports cspModCommon
Imports MySql.Data.MySqlClient

Namespace dalnoRen
Partial Module modLtcDRG

    ''' <summary>
    ''' Adds one item per distinct doctor_saup with a label suffix appended, selects the first item,
    ''' and disables the box when exactly one choice exists so that value cannot be changed. Items
    ''' are appended to whatever the combo already holds, so a second call duplicates entries. The
    ''' function always returns True, even when the query yields no rows.
    ''' </summary>
    Friend Function saupComboSet(ByVal cmb As DevComponents.DotNetBar.Controls.ComboBoxEx) As Boolean
        Dim Dt As DataTable = Nothing
        Dim SQL As String = ""

        SQL = " SELECT DISTINCT doctor_saup FROM doctor "
        SQL += " WHERE doctor_kwamok < '80' "
        SQL += " ORDER BY doctor_saup ASC "

        Dt = modCommon.My_SELECT(myCon, SQL, WSREC.DBDir)

        If (Dt.Rows.Count > 0) Then
            For Each dRow As DataRow In Dt.Rows
                cmb.Items.Add(dRow.Item("doctor_saup") & " 사업자")
            Next
        End If

        If cmb.Items.Count > 0 Then
            cmb.SelectedIndex = 0
        End If

        If cmb.Items.Count = 1 Then
            cmb.Enabled = False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Only codes 0 to 4 and 8 have labels; any other value, including 5 to 7 or negatives, yields
    ''' an empty string.
    ''' </summary>
    Friend Function ADLData_ToString(ByVal Value As Integer) As String

        Select Case Value
            Case 0
                ADLData_ToString = "완전 자립"
            Case 1
                ADLData_ToString = "감독 필요"
            Case 2
                ADLData_ToString = "약간 도움"
            Case 3
                ADLData_ToString = "상당 도움"
            Case 4
                ADLData_ToString = "전적 도움"
            Case 8
                ADLData_ToString = "행위 미발생"
            Case Else
                ADLData_ToString = ""
        End Select

    End Function

    ''' <summary>
    ''' Picks the group name from the first two characters of ysCode, uppercased, so "a2x" and "A2"
    ''' match alike. Because StartYmd is compared as text, it must be an eight-digit yyyyMMdd string
    ''' for the cutoff to work chronologically. From the cutoff on, only GubunName is set and
    ''' sGubunName stays empty; codes A4 and A5 then fall to the error label.
    ''' </summary>
    Friend Sub Get_GubunName(ByVal ADL As Integer, ByVal StartYmd As String, ByVal ysCode As String, ByVal ysMyung As String, ByRef GubunName As String, Optional ByRef sGubunName As String = Nothing)
        GubunName = ""
        ' Cleared first so an unmatched code leaves no stale sub-label from the caller's variable.
        sGubunName = ""

        If Trim(StartYmd) >= "20191101" Then
            Select Case UCase(Left(ysCode, 2))
                Case "A1"
                    GubunName = "의료최고도"
                Case "A2"
                    GubunName = "의료고도"
                Case "A3"
                    GubunName = "의료중도"
                Case "A6"
                    GubunName = "의료경도"
                Case "A7"
                    GubunName = "선택입원군"
                Case Else
                    GubunName = "오류발생"
            End Select
        Else
            Select Case UCase(Left(ysCode, 2))
                Case "A1"
                    GubunName = "의료최고도"
                    ' Any ysMyung without that exact substring, including an empty one, falls to
                    ' the Count 1-2 label.
                    If InStr(1, ysMyung, "count 3-6") > 0 Then
                        sGubunName = "Count 3-6"
                    Else
                        sGubunName = "Count 1-2"
                    End If
                Case "A2"
                    GubunName = "의료고도"

                    ' Example: ADL 12 lands in 9 To 16. Scores below 9, including 0 or negative
                    ' values, all get the 4-8 label.
                    Select Case ADL
                        Case Is >= 17
                            sGubunName = "ADL 17-20점"
                        Case 9 To 16
                            sGubunName = "ADL 9-16점"
                        Case Else
                            sGubunName = "ADL 4-8점"
                    End Select
                Case "A3"
                    GubunName = "의료중도"
                    Select Case ADL
                        Case Is >= 16
                            sGubunName = "ADL 16-20점"
                        Case 9 To 15
                            sGubunName = "ADL 9-15점"
                        Case Else
                            sGubunName = "ADL 4-8점"
                    End Select
                Case "A4"
                    GubunName = "문제행동군"
                    sGubunName = "ADL 4-20점"
                Case "A5"
                    GubunName = "인지장애군"
                    sGubunName = "ADL 4-20점"
                Case "A6"
                    GubunName = "의료경도"
                    ' The 13 boundary belongs to the upper band: ADL 13 gives 13-20 and ADL 12
                    ' gives 4-12.
                    If ADL >= 13 Then
                        sGubunName = "ADL 13-20점"
                    Else
                        sGubunName = "ADL 4-12점"
                    End If
                Case "A7"
                    GubunName = "신체기능저하군"
                    ' Example: ADL 5 fails both earlier cases and gets the 4-5 label, as does any
                    ' lower score.
                    Select Case ADL
                        Case Is >= 13
                            sGubunName = "ADL 13-20점"
                        Case 6 To 12
                            sGubunName = "ADL 6-12점"
                        Case Else
                            sGubunName = "ADL 4-5점"
                    End Select
                Case Else
                    GubunName = "오류발생"
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Appending "" turns Nothing into an empty string before escaping. Every quoted value in the
    ''' queries below passes through here.
    ''' </summary>
    Private Function SqlText(ByVal Value As String) As String
        Return MySqlHelper.EscapeString(Value & "")
    End Function

    ''' <summary>
    ''' 처음 입원일 혹은 필요할 경우 전월 말일로부터 재설정된 첫달의 날짜를 일수만큼 빼준다.
    ''' ex) ldl_ymd = 20191130
    ''' 첫달 확인 = 2019년 12월 1일
    ''' 2020년 1월 최초 반영 사례
    ''' 이 경우 체크할 ldl_ymd + 1 → 20191201
    ''' </summary>
    Private Function prevMonthLdlCheck(ByVal Saup As String, ByVal Chart As String, ByVal Yuhyung As String, ByVal Ibymd As String, ByVal Symd As String, ByVal Eymd As String) As String
        Dim Result As String = ""
        Dim Dt As DataTable = Nothing
        Dim SQL As String = ""

        ' Looks for non-cancelled ldl_index 0 records of the same stay whose start date lies in
        ' the half-open window [Symd, Eymd), with the earliest start first.
        SQL = " SELECT ldl_startymd, ldl_ymd FROM ltcdrglist "
        SQL += vbLf & " WHERE ldl_index = '0' "
        SQL += vbLf & " AND ldl_saup = '" & SqlText(Saup) & "' "
        SQL += vbLf & " AND ldl_chart = '" & SqlText(Chart) & "' "
        SQL += vbLf & " AND ldl_yuhyung = '" & SqlText(Yuhyung) & "' "
        SQL += vbLf & " AND ldl_ibymd = '" & SqlText(Ibymd) & "' "
        SQL += vbLf & " AND ldl_startymd >= '" & SqlText(Symd) & "' "
        SQL += vbLf & " AND ldl_startymd < '" & SqlText(Eymd) & "' "
        SQL += vbLf & " AND ldl_dc <> '1' "
        SQL += vbLf & " ORDER BY ldl_startymd ASC "

        Dt = modCommon.My_SELECT(myCon, SQL, WSREC.DBDir)

        If Dt.Rows.Count < 1 Then
            Result = ""
        Else
            ' Only the earliest-starting row is consulted; later rows in the window are ignored.
            Dim tmpLastYmd As String = Trim(Dt.Rows(0).Item("ldl_ymd") & "")

            ' If that record's ldl_ymd already reaches the requested month's first day, there is
            ' no reset date and an empty result tells the caller to fall back.
            If Trim(tmpLastYmd) >= Trim(Eymd) Then
                Result = ""
            Else
                ' Example: ldl_ymd 20191130 becomes "2019-11-30", plus one day gives 20191201.
                ' DateAdd rolls months and years, so 20191231 gives 20200101.
                Result = Format(DateAdd("d", 1, Format(Val(tmpLastYmd), "0000-00-00")), "yyyyMMdd")
            End If

        End If

        Dt.Dispose()
        Dt = Nothing

        Return Result

    End Function

    ''' <summary>
    ''' 실제 첫 입원일을 찾아 전월 및 신규 재설정 첫달과 체크한다.
    ''' </summary>
    Private Function prevMonthIbwonCheck(ByVal Saup As String, ByVal Chart As String, ByVal Yuhyung As String, ByVal Ibymd As String, ByVal Symd As String, ByVal Eymd As String) As String
        Dim Result As String = ""
        Dim Dt As DataTable = Nothing
        Dim SQL As String = ""

        ' Takes the earliest non-cancelled ich start in the window with ch_jabo below '1'. When
        ' none exists, Ibymd itself is returned, so the result is empty only if Ibymd is.
        SQL = " SELECT ch_startymd FROM ich "
        SQL += vbLf & " WHERE ch_saup = '" & SqlText(Saup) & "' "
        SQL += vbLf & " AND ch_chart = '" & SqlText(Chart) & "' "
        SQL += vbLf & " AND ch_yuhyung = '" & SqlText(Yuhyung) & "' "
        SQL += vbLf & " AND ch_ibymd = '" & SqlText(Ibymd) & "' "
        SQL += vbLf & " AND ch_startymd >= '" & SqlText(Symd) & "' "
        SQL += vbLf & " AND ch_startymd < '" & SqlText(Eymd) & "' "
        SQL += vbLf & " AND ch_jabo < '1' "
        SQL += vbLf & " AND ch_dc <> '1' "
        SQL += vbLf & " ORDER BY ch_startymd ASC "

        Dt = modCommon.My_SELECT(myCon, SQL, WSREC.DBDir)

        If Dt.Rows.Count < 1 Then
            Result = Ibymd
        Else
            Result = Trim(Dt.Rows(0).Item("ch_startymd") & "")
        End If

        Dt.Dispose()
        Dt = Nothing

        Return Result

    End Function

    ''' <summary>
    ''' Returns it_etc10 of the first matching admission row, or an empty string when there is none.
    ''' prevCheckDateSeek treats the value "2" as the transfer case.
    ''' </summary>
    Private Function getItIbGubun(ByVal Chart As String, ByVal Ibymd As String) As String
        Dim Dt As DataTable = Nothing
        Dim SQL As String

        SQL = String.Format("
      SELECT it_etc10 FROM it
      WHERE it_chart = '{0}'
      AND it_ibymd = '{1}' ",
      SqlText(Chart), SqlText(Ibymd))

        Dt = modCommon.My_SELECT(myCon, SQL, "")

        If Dt.Rows.Count < 1 Then
            getItIbGubun = ""
        Else
            getItIbGubun = Trim(Dt.Rows(0).Item("it_etc10") & "")
        End If
    End Function

    Private Function getPrevIbwon(ByVal Chart As String, ByVal FIbymd As String, ByVal OIbymd As String, ByRef Yuhyung As String) As String
        Dim Dt As DataTable = Nothing
        Dim SQL As String

        ' Finds an earlier admission sharing the first-admission date FIbymd, with both the
        ' admission and the ich start before OIbymd. Sorting by ch_startymd descending makes the
        ' closest prior stay win.
        SQL = String.Format("
      SELECT it_ibymd, ch_yuhyung FROM it
      INNER JOIN ich ON ( ch_itauto = it_auto )
      WHERE it_chart = '{0}'
      AND it_fymd = '{1}'
      AND it_ibymd < '{2}'
      AND ch_startymd < '{3}'
      AND ch_jabo < '1' 
      ORDER  BY ch_startymd DESC ",
      SqlText(Chart), SqlText(FIbymd), SqlText(OIbymd), SqlText(OIbymd))

        Dt = modCommon.My_SELECT(myCon, SQL, "")
        ' Cleared before the row check so the caller sees an empty type whenever no earlier
        ' admission is found.
        Yuhyung = ""

        If Dt.Rows.Count < 1 Then
            getPrevIbwon = ""
        Else
            Yuhyung = Trim(Dt.Rows(0).Item("ch_yuhyung") & "")
            getPrevIbwon = Trim(Dt.Rows(0).Item("it_ibymd") & "")
        End If
    End Function

    ''' <summary>
    ''' When the admission month equals the start month, the admission date is returned directly.
    ''' The exception is a transfer with a resolvable earlier admission: the search then continues
    ''' with that admission's date and type instead of the passed ones.
    ''' </summary>
    Public Function prevCheckDateSeek(ByVal Saup As String, ByVal Chart As String, ByVal Yuhyung As String, ByVal Ibymd As String, ByVal Startymd As String, ByVal FIbymd As String) As String
        Dim tmpYuhyung As String = ""
        ' Looked up before the month test, so the query runs on every call, including calls that
        ' return early.
        Dim tmpIbGubun As String = getItIbGubun(Chart, Ibymd)

        If Left(Ibymd, 6) = Left(Startymd, 6) Then
            '입원일입원월이 요구 시작년월일인 경우
            If Trim(Ibymd) = Trim(FIbymd) Then
                '실제 최초 입원이면
                prevCheckDateSeek = Ibymd
            Else
                If Trim(tmpIbGubun) = "2" Then
                    '전실인 경우 실제 최초 입실로 변경

                    Dim tmpIbymd = getPrevIbwon(Chart, FIbymd, Ibymd, tmpYuhyung)

                    ' Both values are needed to search the earlier stay, so a missing admission
                    ' date or a missing type keeps the original admission date.
                    If Trim(tmpIbymd) = "" OrElse Trim(tmpYuhyung) = "" Then
                        '정보를 찾지 못하면 원래 정보로 변경
                        prevCheckDateSeek = Ibymd
                        Exit Function
                    Else
                        Ibymd = tmpIbymd
                        Yuhyung = tmpYuhyung
                    End If

                Else
                    '전실로 발생한 산정이 아닌 경우(공부터 입원하거나 요양병원에서 실입원 후 일반병동 입원 한 경우), 바로 반환
                    prevCheckDateSeek = Ibymd
                    Exit Function
                End If
            End If
        End If

        ' The window runs from the previous month's first day up to, but excluding, the requested
        ' month's first day. Example: Startymd 20200115 gives 20191201 to 20200101.
        Dim tmpCheckStartymd As String = Format(DateAdd("m", -1, Format(Val(Startymd), "0000-00-00")), "yyyyMM") & "01"
        Dim tmpCheckEndymd As String = Left(Startymd, 6) & "01"

        Dim tmpPrevLdl As String = prevMonthLdlCheck(Saup, Chart, Yuhyung, Ibymd, tmpCheckStartymd, tmpCheckEndymd)

        ' An empty result means no usable ltcdrglist row, so the ich start date, or failing that
        ' the admission date, is used instead.
        If Trim(tmpPrevLdl) = "" Then
            tmpPrevLdl = prevMonthIbwonCheck(Saup, Chart, Yuhyung, Ibymd, tmpCheckStartymd, tmpCheckEndymd)
        End If

        prevCheckDateSeek = tmpPrevLdl
    End Function

    ''' <summary>
    ''' Returns the whole-day difference; with isOneDayAdd both ends count. Example: 20191126 to
    ''' 20191127 gives 1, or 2 with the flag. A removal date earlier than the insertion date gives a
    ''' negative count.
    ''' </summary>
    Public Function insDayCalculate(insertYmd As String, removeYmd As String, Optional isOneDayAdd As Boolean = False) As Integer

        ' The formatted text, such as "2019-11-26", is converted implicitly to Date, so each input
        ' must be an eight-digit yyyyMMdd value.
        Dim insYmd As Date = Format(Val(insertYmd), "0000-00-00")
        Dim delYmd As Date = Format(Val(removeYmd), "0000-00-00")

        Return (delYmd - insYmd).Days + If(isOneDayAdd = True, 1, 0)

    End Function

    ''' <summary>
    ''' Reads indexes 1 to 10 only, so each array needs at least 11 elements and index 0 is ignored.
    ''' Blank or all-zero pairs are skipped. A missing insertion date defaults to prevYmd and a
    ''' missing removal date defaults to Ymd. The function returns True as soon as any merged span
    ''' exceeds 14 days, counting both ends.
    ''' </summary>
    Public Function is14DayOver(E3_g_1 As String(), E3_g_2 As String(), Ibymd As String, Ymd As String, prevYmd As String) As Boolean
        Dim sYmd As String = ""
        Dim eYmd As String = ""

        Dim noDates As Boolean = True

        Dim InsymdArray = E3_g_1
        Dim RemovedymdArray = E3_g_2

        For i As Integer = 1 To 10
            Dim Insymd As String = InsymdArray(i)
            Dim Removedymd As String = RemovedymdArray(i)

            If Trim(Insymd) = "00000000" Then Insymd = ""
            If Trim(Removedymd) = "00000000" Then Removedymd = ""

            If Trim(Insymd) = "" And Trim(Removedymd) = "" Then
                'No OP
            Else
                noDates = False

                If Trim(Insymd) = "" Then
                    Insymd = prevYmd
                End If

                If Trim(Removedymd) = "" Then
                    Removedymd = Ymd
                End If

                ' Spans merge when the next insertion is no later than the day after the previous
                ' removal. Example: after 20191126 to 20191127, an insertion on 20191128 equals
                ' secondDay and continues the span from 20191126, while 20191130 starts a new one.
                If Trim(eYmd) <> "" Then
                    Dim secondDay = Format(DateAdd("d", 1, Format(Val(eYmd), "0000-00-00")), "yyyyMMdd")
                    If Trim(Insymd) > Trim(secondDay) Then
                        '날짜가 2019-11-26 ~ 27, 2019-11-30 ~ 12-01 인 경우 날짜 변경 처리
                        sYmd = ""
                        eYmd = ""
                    End If
                End If

                If Trim(sYmd) = "" Then sYmd = Insymd
                ' The end always moves to the latest removal, so merged spans grow from their
                ' first insertion date.
                eYmd = Removedymd

                If insDayCalculate(sYmd, eYmd, True) > 14 Then
                    Return True
                End If

            End If

        Next

        ' With no dates at all, the whole period from prevYmd to Ymd is tested. Example: 20191201
        ' to 20191215 counts 14 + 1 = 15, which exceeds 14, so the result is True.
        If noDates Then

            sYmd = prevYmd
            eYmd = Ymd

            If insDayCalculate(sYmd, eYmd, True) > 14 Then
                Return True
            End If
        End If

        Return False
    End Function

    ''' <summary>
    ''' Plain value record. signFile is an array reference, so copying the structure shares the same
    ''' byte array.
    ''' </summary>
    Public Structure emrSepListRecord
        Dim Auto As Double
        Dim Ymd As String
        Dim Chart As String
        Dim Yuhyung As String
        Dim Ibymd As String
        Dim Startymd As String
        Dim Suname As String
        Dim Sex As String
        Dim Nai As String
        Dim Jumin As String
        Dim Byungsil As String
        Dim Q1 As Integer
        Dim Q21 As Integer
        Dim Q22 As Integer
        Dim Q23 As Integer
        Dim Q24 As Integer
        Dim Doctor As Integer
        Dim Tester As String
        Dim Etc1 As String
        Dim Etc2 As String
        Dim Etc3 As String
        Dim Etc4 As String
        Dim Etc5 As String
        Dim DC As String
        Dim inDate As String
        Dim upDate As String
        Dim dcDate As String
        Dim inUser As String
        Dim upUser As String
        Dim dcUser As String
        Dim inSign As String
        Dim upSign As String
        Dim dcSign As String
        Dim inCert As String
        Dim upCert As String
        Dim dcCert As String
        Dim Etc6 As String
        Dim Etc7 As String
        Dim Etc8 As String
        Dim Etc9 As String
        Dim Etc10 As String
        Dim encType As String
        Dim signFile As Byte()
    End Structure

    ''' <summary>
    ''' Same layout as emrSepListRecord except for the question fields, which here run Q1 to Q6.
    ''' </summary>
    Public Structure emrPneListRecord
        Dim Auto As Double
        Dim Ymd As String
        Dim Chart As String
        Dim Yuhyung As String
        Dim Ibymd As String
        Dim Startymd As String
        Dim Suname As String
        Dim Sex As String
        Dim Nai As String
        Dim Jumin As String
        Dim Byungsil As String
        Dim Q1 As Integer
        Dim Q2 As Integer
        Dim Q3 As Integer
        Dim Q4 As Integer
        Dim Q5 As Integer
        Dim Q6 As Integer
        Dim Doctor As Integer
        Dim Tester As String
        Dim Etc1 As String
        Dim Etc2 As String
        Dim Etc3 As String
        Dim Etc4 As String
        Dim Etc5 As String
        Dim DC As String
        Dim inDate As String
        Dim upDate As String
        Dim dcDate As String
        Dim inUser As String
        Dim upUser As String
        Dim dcUser As String
        Dim inSign As String
        Dim upSign As String
        Dim dcSign As String
        Dim inCert As String
        Dim upCert As String
        Dim dcCert As String
        Dim Etc6 As String
        Dim Etc7 As String
        Dim Etc8 As String
        Dim Etc9 As String
        Dim Etc10 As String
        Dim encType As String
        Dim signFile As Byte()
    End Structure

    Public Structure injukRecord

        Dim Chart As String ' 등록번호
        Dim Suname As String ' 환자이름
        Dim Sex As String ' 환자성별
        Dim Age As String ' 나이
        Dim birthDay As String ' 생년월일
        Dim Ibymd As String ' 입원날자
        Dim bsCode As String ' 입원진단코드
        Dim sjcChamgo As String ' 상지케어참고

    End Structure

End Module
End Namespace
