' Computes a DRG group code for one inpatient stay by running an external grouper program and
' reading its answer back. drgCodeSeek is the entry point: it loads the stay's saved drgreport row
' through DRGReportReadFromChart and DRGReportReadFromRs, then derives the stay length and the
' holiday and night flags. It then collects sk codes with jsRead and order codes with jyRead into
' a DRGInterfaceRecord. makingDRGFile turns that record into one fixed-width line via
' JoinDRGRecord, hands it to kdrg33.exe through files in DRGappPath\KDRG via getDRGFile, and
' parses the reply with the byte-based HMid. The other functions look up names, existence and row
' keys in the member, sk, sdr and drgreport tables, and makingRecord builds a slash-separated
' summary whose layout depends on the admission date.
Imports cspModCommon.modCommon

Namespace dalnoRen
Module modDRG

    ''' <summary>
    ''' Base folder of the program. makingDRGFile and getDRGFile use its KDRG subfolder for
    ''' kdrg33.exe and its exchange files, so it has to be set before any grouping call.
    ''' </summary>
    Friend DRGappPath As String

    ''' <summary>
    ''' Prepares a value for placement between single quotes in the SQL built throughout this
    ''' module. Nothing becomes an empty string, so callers may pass unset fields; every query here
    ''' goes through it.
    ''' </summary>
    Private Function EscapeLiteral(value As String) As String
        If value Is Nothing Then Return ""
        Return MySqlConnector.MySqlHelper.EscapeString(value)
    End Function

    ''' <summary>
    ''' Loads display fields for the user whose ID is in tUsrR and copies the certificate columns
    ''' into the shared certR record. If no member row matches, tUsrR, tNoSign and certR are left as
    ''' they were. tNoSign is only ever set to True here, never cleared, so callers should pass
    ''' False in.
    ''' </summary>
    Public Sub userCheck(ByRef tUsrR As cspVarSetup.clsVarSetup.userRecord, Optional ByRef tNoSign As Boolean = False, Optional Cert As Boolean = False)
        Dim mySql As String
        Dim dt As DataTable

        mySql = " SELECT user_name, user_bu, user_jinchal, user_part, user_certid, user_certdn, user_certnumber FROM member "
        ' Appending an empty string turns a Nothing ID into an empty string before escaping.
        mySql = mySql & " WHERE user_id = '" & EscapeLiteral(tUsrR.ID & "") & "' "

        dt = cspModCommon.modCommon.My_SELECT(myCon, mySql, WSREC.DBDir)

        If dt.Rows.Count > 0 Then
            tUsrR.Name = Trim(dt.Rows(0).Item("user_name") & "")
            tUsrR.Bu = Trim(dt.Rows(0).Item("user_bu") & "")
            tUsrR.Jinchal = Trim(dt.Rows(0).Item("user_jinchal") & "")
            tUsrR.Part = Trim(dt.Rows(0).Item("user_part") & "")
            ' A part of 9 sets tNoSign unless the bu is 11 or 06. For example, bu 03 with part 9
            ' sets it, while bu 11 with part 9 does not.
            If tUsrR.Bu <> "11" And tUsrR.Bu <> "06" And Trim(tUsrR.Part) = "9" Then
                tNoSign = True
            End If
            With certR
                .certID = Trim(dt.Rows(0).Item("user_certid") & "")
                .certDN = Trim(dt.Rows(0).Item("user_certdn") & "")
                .certNumber = Trim(dt.Rows(0).Item("user_certnumber") & "")
            End With

        End If

        dt = Nothing

    End Sub

    ''' <summary>
    ''' Calls TableExist for the drgreport and sdr tables, with True as its last argument, ahead of
    ''' the lookups that query them.
    ''' </summary>
    Public Sub DRGTableCreate()
        TableExist(myCon, "", WSREC.DBDir, "drgreport", True)
        TableExist(myCon, " ", WSREC.DBDir, "sdr", True)

    End Sub
    ''' <summary>
    ''' Returns the drr_auto key of the first non-cancelled drgreport row for the given business,
    ''' chart, type, admission date and start date. It returns 0 when there is none; the key is
    ''' returned as a Double.
    ''' </summary>
    Public Function drrAutoSeek(Saup As String, Chart As String, Yuhyung As String, Ibymd As String, Startymd As String) As Double
        Dim mySql As String
        Dim dt As DataTable

        mySql = " SELECT drr_auto FROM drgreport"
        mySql = mySql & " WHERE drr_saup = '" & EscapeLiteral(Saup) & "' "
        mySql = mySql & " AND drr_chart = '" & EscapeLiteral(Chart) & "' "
        mySql = mySql & " AND drr_yuhyung = '" & EscapeLiteral(Yuhyung) & "' "
        mySql = mySql & " AND drr_ibymd = '" & EscapeLiteral(Ibymd) & "' "
        mySql = mySql & " AND drr_startymd = '" & EscapeLiteral(Startymd) & "' "
        ' Rows with drr_dc = '1' are treated as cancelled and skipped, the same filter
        ' DRGReportReadFromChart uses.
        mySql = mySql & " AND drr_dc <> '1' "

        dt = My_SELECT(myCon, mySql, WSREC.DBDir)

        If dt.Rows.Count = 0 Then
            drrAutoSeek = 0
        Else
            drrAutoSeek = dt.Rows(0).Item("drr_auto")
        End If

        dt = Nothing

    End Function

    ''' <summary>
    ''' Copies one drgreport row into a new DRGReportRecord. Text columns go through &amp; "" and
    ''' Trim, so null becomes an empty string. The drr_auto and drr_1_1 to drr_3_2_6 columns are
    ''' assigned directly, so they are expected to hold values.
    ''' </summary>
    Friend Function DRGReportReadFromRs(dR As DataRow) As DRGReportRecord
        Dim aRecord As New DRGReportRecord

        With aRecord
            .Auto = dR("drr_auto")
            .Ymd = Trim(dR("drr_ymd") & "")
            .Saup = Trim(dR("drr_saup") & "")
            .Chart = Trim(dR("drr_chart") & "")
            .Yuhyung = Trim(dR("drr_yuhyung") & "")
            .Fibymd = Trim(dR("drr_fibymd") & "")
            .Ibymd = Trim(dR("drr_ibymd") & "")
            .Teymd = Trim(dR("drr_teymd") & "")
            .Startymd = Trim(dR("drr_startymd") & "")
            .Yoyangkiho = Trim(dR("drr_yoyangkiho") & "")
            .Suname = Trim(dR("drr_suname") & "")
            .Sex = Trim(dR("drr_sex") & "")
            .Nai = Trim(dR("drr_nai") & "")
            ' The resident number is not taken from the row; it is looked up by chart number
            ' through wjJuminSeek.
            .Jumin = wjJuminSeek(.Chart, "")
            .Byungsil = Trim(dR("drr_byungsil") & "")
            .Opymd = Trim(dR("drr_opymd") & "")
            .opTime = Trim(dR("drr_optime") & "")
            .skCode = Trim(dR("drr_skcode") & "")
            .skCode1 = Trim(dR("drr_skcode1") & "")
            .skCode2 = Trim(dR("drr_skcode2") & "")
            .skCode3 = Trim(dR("drr_skcode3") & "")
            .dr1_1 = dR("drr_1_1")
            .dr1_1_1 = dR("drr_1_1_1")
            .dr2_1_1 = dR("drr_2_1_1")
            .dr2_1_2 = dR("drr_2_1_2")
            .dr2_1_3 = dR("drr_2_1_3")
            .dr2_1_4 = dR("drr_2_1_4")
            .dr2_1_4_1 = Trim(dR("drr_2_1_4_1") & "")
            .dr2_1_4_2 = dR("drr_2_1_4_2")
            .dr2_2 = dR("drr_2_2")
            .dr2_3 = dR("drr_2_3")
            .dr2_3_1 = dR("drr_2_3_1")
            .dr2_3_2 = dR("drr_2_3_2")
            .dr2_4 = dR("drr_2_4")
            .dr3_1 = dR("drr_3_1")
            .dr3_1_1 = dR("drr_3_1_1")
            .dr3_2_1 = dR("drr_3_2_1")
            .dr3_2_2 = dR("drr_3_2_2")
            .dr3_2_3 = dR("drr_3_2_3")
            .dr3_2_4 = dR("drr_3_2_4")
            .dr3_2_5 = dR("drr_3_2_5")
            .dr3_2_6 = dR("drr_3_2_6")
            .Nurse = Trim(dR("drr_nurse") & "")
            .drgCode = Trim(dR("drr_drgcode") & "")
            .drgName = Trim(dR("drr_drgname") & "")
            .addCode1 = Trim(dR("drr_addcode1") & "")
            .addCode2 = Trim(dR("drr_addcode2") & "")
            .addCode3 = Trim(dR("drr_addcode3") & "")
            .addCode4 = Trim(dR("drr_addcode4") & "")
            .addCode5 = Trim(dR("drr_addcode5") & "")
            .Weight = Trim(dR("drr_weight") & "")
            .Respiration = Trim(dR("drr_respiration") & "")
            .DC = Trim(dR("drr_dc") & "")
            .inDate = Trim(dR("drr_indate") & "")
            .upDate = Trim(dR("drr_update") & "")
            .dcDate = Trim(dR("drr_dcdate") & "")
            .inUser = Trim(dR("drr_inuser") & "")
            .upUser = Trim(dR("drr_upuser") & "")
            .dcUser = Trim(dR("drr_dcuser") & "")
            .inCert = Trim(dR("drr_incert") & "")
            .upCert = Trim(dR("drr_upcert") & "")
            .dcCert = Trim(dR("drr_dccert") & "")
            .MT036 = Trim(dR("drr_mt036") & "")
            ' The generic etc columns carry named meanings: etc1 to etc3 are the three gasan
            ' values drgCodeSeek passes back, and etc4 is the flag that suppresses the holiday
            ' result.
            .drgGasan1 = Trim(dR("drr_etc1") & "")
            .drgGasan2 = Trim(dR("drr_etc2") & "")
            .drgGasan3 = Trim(dR("drr_etc3") & "")
            .notGonghyu = Trim(dR("drr_etc4") & "")
            .Etc5 = Trim(dR("drr_etc5") & "")
            ' notSimya mirrors Etc5; drgCodeSeek forces the night flag to 0 when it is 1.
            .notSimya = .Etc5
            .exceptIndex = Trim(dR("drr_exceptindex") & "")
            .Etc6 = Trim(dR("drr_etc6") & "")
            .Etc7 = Trim(dR("drr_etc7") & "")
            .Etc8 = Trim(dR("drr_etc8") & "")
            .Etc9 = Trim(dR("drr_etc9") & "")
            .Etc10 = Trim(dR("drr_etc10") & "")
            ' The sign image is decoded only when setup 240 is Y and the column is not null;
            ' otherwise oSignImg is left untouched.
            If UCase(WSREC.Setup240) = "Y" AndAlso Not dR.IsNull("drr_insign") Then
                EMRSignRead(CType(dR("drr_insign"), Byte()), .oSignImg, "")
            End If
            .R_Turbid = Trim(dR("drr_r_turbid") & "")
            .R_Reason = Trim(dR("drr_r_reason") & "")
            .L_Turbid = Trim(dR("drr_l_turbid") & "")
            .L_Reason = Trim(dR("drr_l_reason") & "")
            .Life_Effect = Trim(dR("drr_life_effect") & "")
            .Effect_Reason = Trim(dR("drr_effect_reason") & "")
        End With

        Return aRecord

    End Function

    ''' <summary>
    ''' Returns the name of an sk code valid on Ymd. Dots are stripped from the code first, so A01.2
    ''' is looked up as A012. Among the rows dated on or before Ymd, the descending sort makes the
    ''' newest win. sk_engmyung is used when setup 84 is Y and sk_kormyung otherwise; no match gives
    ''' an empty string.
    ''' </summary>
    Friend Function skNameSeek(skCodes As String, Ymd As String) As String
        Dim mySql As String
        Dim dt As DataTable

        mySql = " SELECT sk_kormyung, sk_engmyung FROM sk "
        mySql = mySql & " WHERE sk_code = '" & EscapeLiteral(Replace(skCodes, ".", "")) & "' "
        mySql = mySql & " AND sk_ymd <= '" & EscapeLiteral(Ymd) & "' "
        mySql = mySql & " ORDER BY sk_ymd DESC "

        dt = My_SELECT(myCon, mySql, WSREC.DBDir)

        If dt.Rows.Count = 0 Then
            skNameSeek = ""
        Else
            If UCase(Trim(WSREC.Setup84)) = "Y" Then
                skNameSeek = Trim(dt.Rows(0).Item("sk_engmyung") & "")
            Else
                skNameSeek = Trim(dt.Rows(0).Item("sk_kormyung") & "")
            End If
        End If

        dt = Nothing

    End Function
    ''' <summary>
    ''' With proGubun = 1 it only returns the drgCode already stored on the drgreport row. Otherwise
    ''' it builds the grouper input and returns the group code from makingDRGFile, or an empty
    ''' string on any failure. ibIlsu, drgGonghyu and drgNight are filled in both modes. addCode,
    ''' MT036, opDate, drgWeight, drgError, exeptionIndex and the gasan values are filled only in
    ''' full mode, and only when a saved row with a positive key exists.
    ''' </summary>
    Public Function drgCodeSeek(Yoyangkiho As String, Saup As String, Chart As String, Yuhyung As String, Ibymd As String, Startymd As String, Endymd As String, Jumin As String, Optional ByRef errMessage As String = "", Optional proGubun As Integer = 0, Optional ByRef ibIlsu As Integer = 0,
    Optional ByRef addCode As String = "", Optional ByRef drgGonghyu As String = "", Optional ByRef drgNight As String = "", Optional ByRef drgName As String = "", Optional chungTrue As Boolean = False, Optional ByRef MT036 As String = "", Optional ByRef opDate As String = "", Optional ByRef drgWeight As String = "", Optional ByRef drgGasan1 As String = "", Optional ByRef drgGasan2 As String = "", Optional ByRef drgError As String = "", Optional ByRef drgGasan3 As String = "", Optional ByRef exeptionIndex As String = "") As String

        Dim dirR As DRGInterfaceRecord
        Dim dr As DRGReportRecord
        Dim groupCode As String
        Dim eYmd As String
        Dim ilsu As Integer

        ' Keeps only the add-on codes ADC03, ADC04 and ADC05, upper-cased; any other code
        ' contributes nothing to the addCode output.
        Dim ADC035Check = Function(aCode As String) As String
                              Select Case UCase(aCode)
                                  Case "ADC03", "ADC04", "ADC05"
                                      Return UCase(aCode)
                                  Case Else
                                      Return ""
                              End Select
                          End Function

        ' Returns Y when the gh table has a row for that date with business 00, and N otherwise;
        ' drgCodeSeek applies it to the operation date.
        Dim gonghyuCheck = Function(Ymd As String) As String
                               Dim mySql As String
                               Dim dt As DataTable

                               mySql = " SELECT gh_saup FROM gh "
                               mySql = mySql & " WHERE gh_ymd = '" & EscapeLiteral(Trim(Ymd)) & "' "
                               mySql = mySql & " AND gh_saup = '00' "

                               dt = My_SELECT(myCon, mySql, WSREC.DBDir)
                               If dt.Rows.Count = 0 Then
                                   Return "N"
                               Else
                                   Return "Y"
                               End If
                           End Function

        ' End date normalisation: an end date that is not a valid yyyyMMdd falls back to today,
        ' and one earlier than the start is clamped to the start, so the stay counts at least one
        ' day.
        eYmd = Trim(Endymd)

        If Not IsDate(vbFormat(eYmd, "0000-00-00")) Then
            eYmd = Format(Date.Now, "yyyyMMdd")
        End If

        If Trim(eYmd) < Trim(Startymd) Then
            eYmd = Trim(Startymd)
        End If
        ' Counts days inclusively. Start 20240301 and end 20240305 give 4 + 1 = 5, and an end
        ' equal to the start gives 1.
        ilsu = DateDiff("d", vbFormat(Startymd, "0000-00-00"), vbFormat(eYmd, "0000-00-00")) + 1

        ' The arrays get upper bound 10 or 5 and are used from index 1; index 0 is never read by
        ' JoinDRGRecord or drgIntfCodeSeek.
        With dirR
            ReDim .skCodes(10)
            ReDim .sCodes(10)
            ReDim .lCodes(5)
            ReDim .xCodes(5)
            ReDim .jCodes(5)
            ReDim .mCodes(5)
            ReDim .addCode(5)

        End With


        '환자정보 READ FROM CHART.
        dr = New DRGReportRecord
        ' Loads the saved drgreport row for this stay; when none exists, DRGReportReadFromChart
        ' assigns Nothing to dr.
        DRGReportReadFromChart(Saup, Chart, Yuhyung, Ibymd, Startymd, dr)

        ibIlsu = ilsu
        drgGonghyu = gonghyuCheck(dr.Opymd)
        ' A stored holiday-suppression flag of 1 overrides the gh lookup.
        If Trim(dr.notGonghyu) = "1" Then
            drgGonghyu = 0
        End If
        drgNight = "0"


        ' Operation time is compared as a four-digit HHmm string, and And binds tighter than Or.
        ' 2200-2359 and 0000-0559 give 2; otherwise 1800-2359 and 0000-0859 give 1. So 2300 gives
        ' 2, 2030 and 0730 give 1, and 1400 gives 0. An empty time stays 0 because an empty string
        ' sorts before 0000.
        If Trim(dr.opTime) >= "2200" And Trim(dr.opTime) < "2400" Or Trim(dr.opTime) >= "0000" And Trim(dr.opTime) < "0600" Then
            drgNight = "2"
        ElseIf Trim(dr.opTime) >= "1800" And Trim(dr.opTime) < "2400" Or Trim(dr.opTime) >= "0000" And Trim(dr.opTime) < "0900" Then
            drgNight = "1"
        End If

        ' A stored notSimya of 1 cancels any night result.
        If Trim(dr.notSimya) = "1" Then
            drgNight = "0"
        End If

        Select Case proGubun
            ' Returns before any grouper work, with the day count, holiday and night outputs
            ' already set.
            Case 1
                Return dr.drgCode
            Case Else
                ' Outputs are reset so that a stay without a saved row returns them blank. The
                ' gasan values are string parameters, so 0 arrives as "0".
                addCode = ""
                MT036 = ""
                opDate = ""
                drgGasan1 = 0
                drgGasan2 = 0
                drgGasan3 = 0
                exeptionIndex = ""
                With dr
                    ' Only a saved row with a positive key fills the add-on, summary, opDate,
                    ' weight and gasan outputs.
                    If .Auto > 0 Then

                        ' addCode concatenates the qualifying codes in slot order: addCode1 adc04
                        ' and addCode3 ADC05 give ADC04ADC05. Other codes are dropped from this
                        ' output, though all five still go to the grouper below.
                        If Trim(.addCode1) <> "" Then
                            addCode = Trim(addCode) & ADC035Check(.addCode1)

                        End If

                        If Trim(.addCode2) <> "" Then
                            addCode = Trim(addCode) & ADC035Check(.addCode2)
                        End If
                        If Trim(.addCode3) <> "" Then
                            addCode = Trim(addCode) & ADC035Check(.addCode3)
                        End If
                        If Trim(.addCode4) <> "" Then
                            addCode = Trim(addCode) & ADC035Check(.addCode4)
                        End If
                        If Trim(.addCode5) <> "" Then
                            addCode = Trim(addCode) & ADC035Check(.addCode5)
                        End If


                        drgError = ""
                        ' Error 206 is reported for admissions from 20130701 onward when dr1_1_1
                        ' is 0; dates compare as yyyyMMdd strings.
                        If Trim(.Ibymd) >= "20130701" And .dr1_1_1 = 0 Then
                            drgError = "206"
                        End If

                        MT036 = makingRecord(dr)

                        ' opDate (yyyyMMdd followed by HHmm) is only returned when the operation
                        ' falls on a gh holiday or in either night band.
                        If UCase(drgGonghyu) = "Y" Or Trim(drgNight) = "1" Or Trim(drgNight) = "2" Then
                            opDate = .Opymd & .opTime
                        End If
                        drgWeight = .Weight
                        drgGasan1 = .drgGasan1
                        drgGasan2 = .drgGasan2
                        drgGasan3 = .drgGasan3
                        exeptionIndex = .exceptIndex

                    End If

                    ' The grouper record combines the caller's values with codes from the js and
                    ' jy tables for the start-to-end range; the five stored add-on codes go in
                    ' unfiltered.
                    dirR.Yoyangkiho = Trim(Yoyangkiho)
                    dirR.Jumin = Trim(Jumin)
                    dirR.Startymd = Trim(Startymd)
                    ' RSet right-aligns in three characters, so 5 days become two spaces followed
                    ' by 5.
                    dirR.Ilsu = RSet(ilsu, 3)
                    ' jsRead fills skCodes(1..10) in place. The array is passed ByVal, but that
                    ' copies only the reference, so element writes reach dirR.
                    jsRead(Saup, Chart, Yuhyung, Startymd, eYmd, dirR.skCodes, dirR.Result)
                    jyRead(Saup, Chart, Yuhyung, Startymd, eYmd, dirR, chungTrue)
                    dirR.pCode = ""
                    dirR.addCode(1) = .addCode1
                    dirR.addCode(2) = .addCode2
                    dirR.addCode(3) = .addCode3
                    dirR.addCode(4) = .addCode4
                    dirR.addCode(5) = .addCode5
                    dirR.Weight = RSet(.Weight, 5)

                    dirR.Respiration = RSet(.Respiration, 5)
                    groupCode = makingDRGFile(dirR, errMessage)
                    drgName = ""
                    ' groupCode holds the group code from makingDRGFile, and is blank on any
                    ' failure.
                    If Trim(groupCode) <> "" Then
                        ' The group name is looked up for the start date, so the sdr row current
                        ' on that day is used.
                        drgName = drgNameSeek(groupCode, Startymd)
                    End If

                    Return groupCode
                End With
        End Select

    End Function

    ''' <summary>
    ''' Finds the first non-cancelled drgreport row for the stay, maps it into tdrR through
    ''' DRGReportReadFromRs and returns True. With no row it returns False and sets tdrR to Nothing,
    ''' discarding whatever the caller passed.
    ''' </summary>
    Public Function DRGReportReadFromChart(Saup As String, Chart As String, Yuhyung As String, Ibymd As String, Startymd As String, ByRef tdrR As DRGReportRecord) As Boolean
        Dim mySql As String
        Dim dt As DataTable

        mySql = " SELECT * FROM drgreport "
        mySql = mySql & " WHERE drr_saup = '" & EscapeLiteral(Saup) & "' "
        mySql = mySql & " AND drr_chart = '" & EscapeLiteral(Chart) & "' "
        mySql = mySql & " AND drr_yuhyung = '" & EscapeLiteral(Yuhyung) & "' "
        mySql = mySql & " AND drr_ibymd = '" & EscapeLiteral(Ibymd) & "' "
        mySql = mySql & " AND drr_startymd = '" & EscapeLiteral(Startymd) & "' "
        mySql = mySql & " AND drr_dc <> '1' "

        dt = My_SELECT(myCon, mySql, WSREC.DBDir)

        If dt.Rows.Count = 0 Then
            tdrR = Nothing
            DRGReportReadFromChart = False
        Else

            DRGReportReadFromChart = True
            With dt.Rows(0)
                tdrR = DRGReportReadFromRs(dt.Rows(0))

            End With
        End If

        dt = Nothing

    End Function
    ''' <summary>
    ''' Returns sdr_myung for a DRG code from the newest sdr row dated on or before Ymd, or an empty
    ''' string when the code has no row by that date.
    ''' </summary>
    Public Function drgNameSeek(drgCode As String, Ymd As String) As String
        Dim mySql As String
        Dim dt As DataTable

        mySql = " SELECT sdr_myung FROM sdr "
        mySql = mySql & " WHERE sdr_ycode = '" & EscapeLiteral(drgCode) & "' "
        mySql = mySql & " AND sdr_ymd <= '" & EscapeLiteral(Ymd) & "' "
        mySql = mySql & " ORDER BY sdr_ymd DESC "

        dt = My_SELECT(myCon, mySql, WSREC.DBDir)

        If dt.Rows.Count = 0 Then
            drgNameSeek = ""
        Else
            drgNameSeek = Trim(dt.Rows(0).Item("sdr_myung") & "")
        End If

        dt = Nothing

    End Function
    ''' <summary>
    ''' Chooses the summary layout by admission date, compared as yyyyMMdd strings. 20230301 and
    ''' later use the 25-field layout, 20130701 up to 20230228 the 19-field one, and anything
    ''' earlier, including an empty date, the 20-field one. For example, 20150510 takes the 20130701
    ''' layout.
    ''' </summary>
    Public Function makingRecord(tdrR As DRGReportRecord) As String

        If Trim(tdrR.Ibymd) >= "20230301" Then
            Return makingRecord20230301(tdrR)
        ElseIf Trim(tdrR.Ibymd) >= "20130701" Then
            Return makingRecord20130701(tdrR)
        Else
            Return makingRecord20120701(tdrR)
        End If


    End Function

    ''' <summary>
    ''' Twenty slash-joined fields, starting with the operation date. Flags default to N and become
    ''' Y when the matching dr value is 1, and the detail fields 2, 7, 10 and 13 are filled only
    ''' when their flag is set. Field 12 is inverted: it stays Y unless dr3_1 is 1.
    ''' </summary>
    Public Function makingRecord20120701(tdrR As DRGReportRecord) As String
        Dim aRecord(19) As String
        aRecord(0) = tdrR.Opymd
        aRecord(1) = "N"
        aRecord(2) = ""
        If tdrR.dr1_1 = 1 Then
            aRecord(1) = "Y" : aRecord(2) = tdrR.dr1_1_1
        End If
        aRecord(3) = "N"
        If tdrR.dr2_1_1 = 1 Then
            aRecord(3) = "Y"
        End If
        aRecord(4) = "N"
        If tdrR.dr2_1_2 = 1 Then
            aRecord(4) = "Y"
        End If
        aRecord(5) = "N"
        If tdrR.dr2_1_3 = 1 Then
            aRecord(5) = "Y"
        End If


        aRecord(6) = "N" : aRecord(7) = ""
        If tdrR.dr2_1_4 = 1 Then
            aRecord(6) = "Y"
            aRecord(7) = tdrR.dr2_1_4_1 & tdrR.dr2_1_4_2
        End If
        aRecord(8) = "N"
        If tdrR.dr2_2 = 1 Then
            aRecord(8) = "Y"
        End If
        aRecord(9) = "N" : aRecord(10) = ""
        If tdrR.dr2_3 = 1 Then
            aRecord(9) = "Y" : aRecord(10) = tdrR.dr2_3_1 & tdrR.dr2_3_2
        End If
        aRecord(11) = "N"
        If tdrR.dr2_4 = 1 Then
            aRecord(11) = "Y"
        End If

        aRecord(12) = "Y" : aRecord(13) = ""
        If tdrR.dr3_1 = 1 Then
            aRecord(12) = "N" : aRecord(13) = tdrR.dr3_1_1
        End If
        aRecord(14) = "N"
        If tdrR.dr3_2_1 = 1 Then
            aRecord(14) = "Y"
        End If
        aRecord(15) = "N"
        If tdrR.dr3_2_2 = 1 Then
            aRecord(15) = "Y"
        End If
        aRecord(16) = "N"
        If tdrR.dr3_2_3 = 1 Then
            aRecord(16) = "Y"
        End If
        aRecord(17) = "N"
        If tdrR.dr3_2_4 = 1 Then
            aRecord(17) = "Y"
        End If
        aRecord(18) = "N"
        If tdrR.dr3_2_5 = 1 Then
            aRecord(18) = "Y"
        End If
        aRecord(19) = "N"
        If tdrR.dr3_2_6 = 1 Then
            aRecord(19) = "Y"
        End If
        Return Join(aRecord, "/")

    End Function

    ''' <summary>
    ''' Same as the 20120701 layout, except that dr1_1_1 is always written to field 2 and dr3_2_4 is
    ''' left out. That gives nineteen fields, with fields 17 and 18 holding dr3_2_5 and dr3_2_6.
    ''' </summary>
    Public Function makingRecord20130701(tdrR As DRGReportRecord) As String
        Dim aRecord(18) As String
        aRecord(0) = tdrR.Opymd
        aRecord(1) = "N"
        If tdrR.dr1_1 = 1 Then
            aRecord(1) = "Y"
        End If
        aRecord(2) = tdrR.dr1_1_1
        aRecord(3) = "N"
        If tdrR.dr2_1_1 = 1 Then
            aRecord(3) = "Y"
        End If
        aRecord(4) = "N"
        If tdrR.dr2_1_2 = 1 Then
            aRecord(4) = "Y"
        End If
        aRecord(5) = "N"
        If tdrR.dr2_1_3 = 1 Then
            aRecord(5) = "Y"
        End If


        aRecord(6) = "N" : aRecord(7) = ""
        If tdrR.dr2_1_4 = 1 Then
            aRecord(6) = "Y"
            aRecord(7) = tdrR.dr2_1_4_1 & tdrR.dr2_1_4_2
        End If
        aRecord(8) = "N"
        If tdrR.dr2_2 = 1 Then
            aRecord(8) = "Y"
        End If
        aRecord(9) = "N" : aRecord(10) = ""
        If tdrR.dr2_3 = 1 Then
            aRecord(9) = "Y" : aRecord(10) = tdrR.dr2_3_1 & tdrR.dr2_3_2
        End If
        aRecord(11) = "N"
        If tdrR.dr2_4 = 1 Then
            aRecord(11) = "Y"
        End If

        aRecord(12) = "Y" : aRecord(13) = ""
        If tdrR.dr3_1 = 1 Then
            aRecord(12) = "N" : aRecord(13) = tdrR.dr3_1_1
        End If
        aRecord(14) = "N"
        If tdrR.dr3_2_1 = 1 Then
            aRecord(14) = "Y"
        End If
        aRecord(15) = "N"
        If tdrR.dr3_2_2 = 1 Then
            aRecord(15) = "Y"
        End If
        aRecord(16) = "N"
        If tdrR.dr3_2_3 = 1 Then
            aRecord(16) = "Y"
        End If
        aRecord(17) = "N"
        If tdrR.dr3_2_5 = 1 Then
            aRecord(17) = "Y"
        End If
        aRecord(18) = "N"
        If tdrR.dr3_2_6 = 1 Then
            aRecord(18) = "Y"
        End If

        Return Join(aRecord, "/")

    End Function

    ''' <summary>
    ''' Extends the 20130701 layout with six fields: right and left turbidity, each with its reason,
    ''' then the life effect pair.
    ''' </summary>
    Public Function makingRecord20230301(tdrR As DRGReportRecord) As String
        Dim aRecord(24) As String
        aRecord(0) = tdrR.Opymd
        aRecord(1) = "N"
        If tdrR.dr1_1 = 1 Then
            aRecord(1) = "Y"
        End If
        aRecord(2) = tdrR.dr1_1_1
        aRecord(3) = "N"
        If tdrR.dr2_1_1 = 1 Then
            aRecord(3) = "Y"
        End If
        aRecord(4) = "N"
        If tdrR.dr2_1_2 = 1 Then
            aRecord(4) = "Y"
        End If
        aRecord(5) = "N"
        If tdrR.dr2_1_3 = 1 Then
            aRecord(5) = "Y"
        End If


        aRecord(6) = "N" : aRecord(7) = ""
        If tdrR.dr2_1_4 = 1 Then
            aRecord(6) = "Y"
            aRecord(7) = tdrR.dr2_1_4_1 & tdrR.dr2_1_4_2
        End If
        aRecord(8) = "N"
        If tdrR.dr2_2 = 1 Then
            aRecord(8) = "Y"
        End If
        aRecord(9) = "N" : aRecord(10) = ""
        If tdrR.dr2_3 = 1 Then
            aRecord(9) = "Y" : aRecord(10) = tdrR.dr2_3_1 & tdrR.dr2_3_2
        End If
        aRecord(11) = "N"
        If tdrR.dr2_4 = 1 Then
            aRecord(11) = "Y"
        End If

        aRecord(12) = "Y" : aRecord(13) = ""
        If tdrR.dr3_1 = 1 Then
            aRecord(12) = "N" : aRecord(13) = tdrR.dr3_1_1
        End If
        aRecord(14) = "N"
        If tdrR.dr3_2_1 = 1 Then
            aRecord(14) = "Y"
        End If
        aRecord(15) = "N"
        If tdrR.dr3_2_2 = 1 Then
            aRecord(15) = "Y"
        End If
        aRecord(16) = "N"
        If tdrR.dr3_2_3 = 1 Then
            aRecord(16) = "Y"
        End If
        aRecord(17) = "N"
        If tdrR.dr3_2_5 = 1 Then
            aRecord(17) = "Y"
        End If
        aRecord(18) = "N"
        If tdrR.dr3_2_6 = 1 Then
            aRecord(18) = "Y"
        End If
        aRecord(19) = tdrR.R_Turbid
        aRecord(20) = tdrR.R_Reason

        aRecord(21) = tdrR.L_Turbid
        aRecord(22) = tdrR.L_Reason

        ' Life_Effect 1 yields an empty field 23 and Effect_Reason in field 24; any other value
        ' yields N and an empty field 24.
        aRecord(23) = IIf(Trim(tdrR.Life_Effect) = "1", "", "N")
        aRecord(24) = IIf(Trim(tdrR.Life_Effect) = "1", tdrR.Effect_Reason, "")

        Return Join(aRecord, "/")

    End Function
    ''' <summary>
    ''' Runs one grouper call through files in the current directory, which makingDRGFile has set to
    ''' DRGappPath\KDRG. Returns the path of a timestamped copy of the reply, or an empty string
    ''' when no reply file appears.
    ''' </summary>
    Private Function getDRGFile(LineRec As String) As String
        Dim FileNameOut As String
        Dim SW As System.IO.StreamWriter

        ' Old input and reply files are removed first, so a leftover reply cannot be read as the
        ' answer to this call.
        If System.IO.File.Exists("kdrg33.in") Then
            System.IO.File.Delete("kdrg33.in")
        End If
        If System.IO.File.Exists("kdrg33.out") Then
            System.IO.File.Delete("kdrg33.out")
        End If

        ' The input file holds the single fixed-width line from JoinDRGRecord and replaces any
        ' previous content.
        SW = New System.IO.StreamWriter("kdrg33.in", False)
        SW.WriteLine(LineRec)
        SW.Close()
        SW.Dispose()

        ' Shell waits up to ten seconds for the grouper to finish writing, so the output file is
        ' only read whole; it is then polled below.
        Shell("kdrg33.exe", AppWinStyle.NormalFocus, True, 10000)

        ' Absolute form of the relative kdrg33.out checked below; both name the same file only
        ' while the current directory is the KDRG folder.
        FileNameOut = DRGappPath & "\KDRG\kdrg33.out"

        ' The copy name carries the time to the second; any file already under that name is
        ' removed so the copy does not meet an existing target.
        Dim FileOutCopy = DRGappPath & "\KDRG\kdrg33" & Format(Now(), "yyyyMMddHHmmss") & ".out"
        If System.IO.File.Exists(FileOutCopy) Then
            System.IO.File.Delete(FileOutCopy)
        End If

        Dim copyChk As Boolean = False
        ' Makes up to 101 checks 100 ms apart, about ten more seconds, for the reply to appear.
        For lnX As Integer = 0 To 100

            If System.IO.File.Exists("kdrg33.out") Then
                System.IO.File.Copy(FileNameOut, FileOutCopy)
                copyChk = True
                Exit For
            Else
                System.Threading.Thread.Sleep(100)
            End If
        Next

        If copyChk = False Then
            getDRGFile = ""
            Exit Function
        End If

        getDRGFile = FileOutCopy

    End Function
    ''' <summary>
    ''' Sends dirR to the grouper and checks its answer. Returns the six-character group code, or an
    ''' empty string when the program is missing, no reply arrives, the reply is empty, the code
    ''' starts with 9, or sdr has no row for the code by the start date. dirR is a copy, so padding
    ''' in JoinDRGRecord does not touch the caller's scalar fields.
    ''' </summary>
    Private Function makingDRGFile(dirR As DRGInterfaceRecord, ByRef errMessage As String) As String
        Dim tmpRec As String
        Dim tmpFile As String
        Dim drgCode As String

        ' Sets the process-wide current directory; getDRGFile's relative file names and the
        ' kdrg33.exe check below depend on it.
        FileIO.FileSystem.CurrentDirectory = DRGappPath & "\KDRG\"

        If Not System.IO.File.Exists("kdrg33.exe") Then
            errMessage = "DRG 분류프로그램이 설치되지 않았습니다.!!"
            Return ""
        End If

        tmpRec = JoinDRGRecord(dirR)

        tmpFile = getDRGFile(tmpRec)

        ' When no reply file appeared, errMessage is left as the caller passed it.
        If Trim(tmpFile) = "" Then Return ""

        tmpRec = getFileString(tmpFile)
        If Trim(tmpRec) = "" Then
            errMessage = "DRG 분류번호 없습니다.!!"
            Return ""
        End If

        ' Offsets are in bytes and match the input layout. The 305 bytes from JoinDRGRecord put
        ' drgCode at bytes 292-297 and Version at 298-305, so the code is read from 292 and the
        ' message from 306 to the end of the line.
        drgCode = HMid(tmpRec, 292, 6)
        errMessage = Trim(HMid(tmpRec, 306, HLen(tmpRec) - 305))

        ' A code beginning with 9 is treated as an error number: it is put in front of errMessage
        ' and the code is cleared.
        If Left(drgCode, 1) = "9" Then
            errMessage = "에러번호 : " & drgCode & "   " & errMessage
            drgCode = ""
        End If

        If Trim(drgCode) <> "" Then
            ' A code the sdr table does not know for the start date is discarded, and errMessage
            ' keeps the text read from the reply.
            If Not drgCodeExist(drgCode, Trim(dirR.Startymd)) Then
                drgCode = ""
            End If

        End If

        If Trim(drgCode) = "" Then
            Return ""
        Else
            Return drgCode
        End If

    End Function
    ''' <summary>
    ''' Returns only the first line of the file and then deletes it, so each timestamped copy is
    ''' read once. An empty file gives Nothing, which Trim in makingDRGFile treats as empty.
    ''' </summary>
    Private Function getFileString(filePath As String) As String
        Dim aString As String = ""
        Dim sr As IO.StreamReader
        sr = New IO.StreamReader(filePath)
        aString = sr.ReadLine()
        sr.Close()
        sr.Dispose()
        System.IO.File.Delete(filePath)

        Return aString

    End Function
    ''' <summary>
    ''' Builds the fixed-width grouper line. Code slots are left-aligned and space-padded with LSet
    ''' (skCodes 6 wide, the other lists 5 wide), and scalar fields are right-aligned with RSet.
    ''' Widths add up to 305: 33 for the five leading fields, 60 for skCodes, 50 for sCodes, 25 each
    ''' for the lCodes, xCodes, jCodes, mCodes and addCode lists, then pCode 5, Weight 5,
    ''' Respiration 5, MDC 3, ADRG 4, PCCL 1, drgCode 6 and Version 8.
    ''' </summary>
    Private Function JoinDRGRecord(dirR As DRGInterfaceRecord) As String
        Dim lp As Integer

        For lp = 1 To 10
            ' These writes go to array objects shared with the caller's record, so the caller's
            ' code arrays also end up padded.
            dirR.skCodes(lp) = LSet(dirR.skCodes(lp), 6)

            dirR.sCodes(lp) = LSet(dirR.sCodes(lp), 5)

            If lp < 6 Then
                ' Only slots 1 to 5 of the shorter lists are padded and sent, matching their upper
                ' bound of 5.
                dirR.lCodes(lp) = LSet(dirR.lCodes(lp), 5)
                dirR.xCodes(lp) = LSet(dirR.xCodes(lp), 5)
                dirR.jCodes(lp) = LSet(dirR.jCodes(lp), 5)
                dirR.mCodes(lp) = LSet(dirR.mCodes(lp), 5)
                dirR.addCode(lp) = LSet(dirR.addCode(lp), 5)
            End If
        Next lp
        dirR.Yoyangkiho = RSet(dirR.Yoyangkiho, 8)
        dirR.Jumin = RSet(dirR.Jumin, 13)
        dirR.Startymd = RSet(dirR.Startymd, 8)
        dirR.Ilsu = RSet(dirR.Ilsu, 3)
        dirR.Result = RSet(dirR.Result, 1)
        dirR.pCode = RSet(dirR.pCode, 5)
        dirR.Weight = RSet(dirR.Weight, 5)
        dirR.Respiration = RSet(dirR.Respiration, 5)
        dirR.MDC = RSet(dirR.MDC, 3)
        dirR.ADRG = RSet(dirR.ADRG, 4)
        dirR.PCCL = RSet(dirR.PCCL, 1)
        dirR.drgCode = RSet(dirR.drgCode, 6)
        dirR.Version = RSet(dirR.Version, 8)

        Return dirR.Yoyangkiho & dirR.Jumin & dirR.Startymd & dirR.Ilsu & dirR.Result _
            & dirR.skCodes(1) & dirR.skCodes(2) & dirR.skCodes(3) & dirR.skCodes(4) & dirR.skCodes(5) _
            & dirR.skCodes(6) & dirR.skCodes(7) & dirR.skCodes(8) & dirR.skCodes(9) & dirR.skCodes(10) _
            & dirR.sCodes(1) & dirR.sCodes(2) & dirR.sCodes(3) & dirR.sCodes(4) & dirR.sCodes(5) _
            & dirR.sCodes(6) & dirR.sCodes(7) & dirR.sCodes(8) & dirR.sCodes(9) & dirR.sCodes(10) _
            & dirR.lCodes(1) & dirR.lCodes(2) & dirR.lCodes(3) & dirR.lCodes(4) & dirR.lCodes(5) _
            & dirR.xCodes(1) & dirR.xCodes(2) & dirR.xCodes(3) & dirR.xCodes(4) & dirR.xCodes(5) _
            & dirR.jCodes(1) & dirR.jCodes(2) & dirR.jCodes(3) & dirR.jCodes(4) & dirR.jCodes(5) _
            & dirR.mCodes(1) & dirR.mCodes(2) & dirR.mCodes(3) & dirR.mCodes(4) & dirR.mCodes(5) _
            & dirR.pCode _
            & dirR.addCode(1) & dirR.addCode(2) & dirR.addCode(3) & dirR.addCode(4) & dirR.addCode(5) _
            & dirR.Weight & dirR.Respiration & dirR.MDC & dirR.ADRG & dirR.PCCL _
            & dirR.drgCode & dirR.Version

    End Function
    ''' <summary>
    ''' Runs the same sdr query as drgNameSeek but only reports whether any row for the code is
    ''' dated on or before Ymd.
    ''' </summary>
    Public Function drgCodeExist(drgCode As String, Ymd As String) As Boolean
        Dim mySql As String
        Dim dt As DataTable

        mySql = " SELECT sdr_myung FROM sdr "
        mySql = mySql & " WHERE sdr_ycode = '" & EscapeLiteral(drgCode) & "' "
        mySql = mySql & " AND sdr_ymd <= '" & EscapeLiteral(Ymd) & "' "
        mySql = mySql & " ORDER BY sdr_ymd DESC "

        dt = My_SELECT(myCon, mySql, WSREC.DBDir)

        If dt.Rows.Count = 0 Then
            drgCodeExist = False
        Else
            drgCodeExist = True
        End If

    End Function


    ''' <summary>
    ''' Counts bytes under the system default encoding, the unit HMid and the grouper reply offsets
    ''' use.
    ''' </summary>
    Friend Function HLen(myString As String) As Integer
        Return System.Text.Encoding.Default.GetBytes(myString).Length
    End Function
    ''' <summary>
    ''' Byte-based Mid with a 1-based start. A start below 1 gives an empty string, and a length
    ''' running past the end is cut to what remains. For a 10-byte string, HMid(s, 8, 6) returns
    ''' bytes 8-10 and HMid(s, 11, 1) returns an empty string.
    ''' </summary>
    Public Function HMid(src As String, intStart As Integer, intLen As Integer) As String
        Dim cutString As String = ""

        intStart = intStart - 1

        Dim bytes As Byte() = System.Text.Encoding.Default.GetBytes(src)

        If intStart < 0 Then
            Return cutString
        End If

        If bytes.Length < intLen + intStart Then
            intLen = bytes.Length - intStart
            If intLen <= 0 Then
                Return ""
            End If
        End If

        cutString = System.Text.Encoding.Default.GetString(bytes, intStart, intLen)
        Return cutString
    End Function

    ''' <summary>
    ''' Collects up to ten sk codes and the first non-empty js_result for the stay, reading one
    ''' monthly js table per month from Symd's month to Eymd's month. Months whose table does not
    ''' exist are skipped, and Result defaults to 1 when no row supplies one.
    ''' </summary>
    Private Sub jsRead(Saup As String, Chart As String, Yuhyung As String, Symd As String, Eymd As String, ByVal skCodes() As String, ByRef Result As String)
        Dim mySql As String
        Dim dt As DataTable
        Dim wYear As Integer
        Dim wMonth As Integer
        Dim curYmd As String
        Dim bYmd As String
        Dim lYmd As String
        Dim js_File As String
        Dim rowCnt As Long = 0


        curYmd = Symd
        ' Walks the range month by month. For Symd 20240215 and Eymd 20240410 it queries 20240215
        ' to the end of February, all of March from the 1st, and 20240401 to 20240410. A range
        ' inside one month uses Symd and Eymd directly, and the closing day of a full month comes
        ' from NalsuGaesan2.
        Do Until Left(curYmd, 6) > Left(Eymd, 6)
            wYear = Left(curYmd, 4)
            wMonth = Mid(curYmd, 5, 2)
            If Left(curYmd, 6) = Left(Symd, 6) Then
                bYmd = Trim(Symd)
                If Left(curYmd, 6) = Left(Eymd, 6) Then
                    lYmd = Trim(Eymd)
                Else
                    lYmd = Left(curYmd, 6) & NalsuGaesan2(Left(curYmd, 4), Mid(curYmd, 5, 2))

                End If
            ElseIf Left(curYmd, 6) = Left(Eymd, 6) Then

                bYmd = Left(curYmd, 6) & "01"
                lYmd = Trim(Eymd)
            Else

                bYmd = Left(curYmd, 6) & "01"
                lYmd = Left(curYmd, 6) & NalsuGaesan2(Left(curYmd, 4), Mid(curYmd, 5, 2))

            End If

            ' The table name is the business's jinryo path, then .js, then the month as yyyyMM.
            js_File = WSREC.JinryoDir & Saup & ".js" & Left(curYmd, 6)

            If TableExists(WSREC.JinryoDir & Saup, "js" & Left(curYmd, 6)) Then

                mySql = " SELECT * FROM " & js_File & " "
                mySql = mySql & " WHERE js_saup = '" & EscapeLiteral(Saup) & "' "
                mySql = mySql & " AND js_weibgu = '1' "
                mySql = mySql & " AND js_chart = '" & EscapeLiteral(Chart) & "' "
                mySql = mySql & " AND js_yuhyung = '" & EscapeLiteral(Yuhyung) & "' "
                mySql = mySql & " AND js_ymd >= '" & EscapeLiteral(bYmd) & "' "
                mySql = mySql & " AND js_ymd <= '" & EscapeLiteral(lYmd) & "' "
                mySql = mySql & " AND js_etc1 <> '9' "
                ' Earliest start date first, so that order decides both the result value and which
                ' codes take the first slots.
                mySql = mySql & " ORDER BY js_symd ASC, js_etc1 ASC, js_dup ASC "

                dt = My_SELECT(myCon, mySql, WSREC.DBDir)
                If dt.Rows.Count > 0 Then
                    For Each tmpRow As DataRow In dt.Rows
                        ' Result is taken from the first row that has one and is not overwritten
                        ' later.
                        If Trim(Result) = "" Then
                            Result = Trim(tmpRow("js_result") & "")
                        End If
                        rowCnt = rowCnt + 1
                        ' An eleventh row ends the whole month loop, so no later month is read
                        ' once ten codes are stored.
                        If rowCnt > 10 Then
                            dt = Nothing
                            Exit Do
                        End If

                        ' Dots are removed, the same normalisation skNameSeek applies to its
                        ' lookup code.
                        skCodes(rowCnt) = Replace(Trim(tmpRow("js_skcode") & ""), ".", "")
                    Next tmpRow

                End If
            End If

            dt = Nothing

            wMonth = wMonth + 1
            ' December rolls over to January of the next year, and curYmd always moves to the 1st
            ' of the month.
            If wMonth > 12 Then wYear = wYear + 1 : wMonth = 1
            curYmd = Format(wYear, "0000") & Format(wMonth, "00") & "01"
        Loop

        If Trim(Result) = "" Then Result = "1"

    End Sub

    ''' <summary>
    ''' Fills the order-code lists of tdirR from the monthly jy tables, over the same month-by-month
    ''' ranges as jsRead. Each distinct five-character code is routed by its jy_hcode and jy_mcode.
    ''' </summary>
    Private Sub jyRead(Saup As String, Chart As String, Yuhyung As String, Symd As String, Eymd As String, ByRef tdirR As DRGInterfaceRecord, Optional chungTrue As Boolean = False)
        Dim mySql As String
        Dim dt As DataTable
        Dim jy_File As String
        Dim wYear As Integer
        Dim wMonth As Integer
        Dim curYmd As String
        Dim bYmd As String
        Dim lYmd As String


        curYmd = Symd
        Do Until Left(curYmd, 6) > Left(Eymd, 6)
            wYear = Left(curYmd, 4)
            wMonth = Mid(curYmd, 5, 2)
            If Left(curYmd, 6) = Left(Symd, 6) Then
                bYmd = Trim(Symd)
                If Left(curYmd, 6) = Left(Eymd, 6) Then
                    lYmd = Trim(Eymd)
                Else
                    lYmd = Left(curYmd, 6) & NalsuGaesan2(Left(curYmd, 4), Mid(curYmd, 5, 2))

                End If
            ElseIf Left(curYmd, 6) = Left(Eymd, 6) Then

                bYmd = Left(curYmd, 6) & "01"
                lYmd = Trim(Eymd)
            Else

                bYmd = Left(curYmd, 6) & "01"
                lYmd = Left(curYmd, 6) & NalsuGaesan2(Left(curYmd, 4), Mid(curYmd, 5, 2))

            End If

            ' The cjy table is used only when chungTrue is passed and setup 4 is Y; otherwise the
            ' jy table.
            If chungTrue And UCase(WSREC.Setup4) = "Y" Then
                jy_File = WSREC.JinryoDir & Saup & ".cjy" & Left(curYmd, 6)
            Else
                jy_File = WSREC.JinryoDir & Saup & ".jy" & Left(curYmd, 6)
            End If

            ' DISTINCT applies to the first five characters of jk_ycode together with the hcode,
            ' mcode and yongbup columns. Only rows whose linked yj entry has ys_yakgu 1 and whose
            ' hcode is 04, 05, 08, 09 or 10 come back.
            mySql = " SELECT DISTINCT LEFT(jk_ycode, 5) AS yscode, jy_hcode, jy_mcode, jy_yongbup FROM " & jy_File & ", yj "
            mySql = mySql & " WHERE jy_yscode = ys_code "
            mySql = mySql & " AND jy_saup = '" & EscapeLiteral(Saup) & "' "
            mySql = mySql & " AND jy_weibgu = '1' "
            mySql = mySql & " AND jy_chart = '" & EscapeLiteral(Chart) & "' "
            mySql = mySql & " AND jy_yuhyung = '" & EscapeLiteral(Yuhyung) & "' "
            mySql = mySql & " AND jy_ymd >= '" & EscapeLiteral(bYmd) & "' "
            mySql = mySql & " AND jy_ymd <= '" & EscapeLiteral(lYmd) & "' "
            mySql = mySql & " AND jy_hcode IN ( '04', '05', '08', '09', '10' ) "
            mySql = mySql & " AND ys_yakgu = '1' "
            mySql = mySql & " AND jy_gu < '1' "
            mySql = mySql & " AND jy_dc <> '1' "
            mySql = mySql & " ORDER BY jy_hcode ASC, jy_mcode ASC, jy_dup ASC, jy_yscode ASC "

            dt = My_SELECT(myCon, mySql, WSREC.DBDir)

            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows

                    Dim yCode As String = UCase(Trim(row("yscode") & ""))
                    Dim hCode As String = Trim(row("jy_hcode") & "")
                    Dim mCode As String = Trim(row("jy_mcode") & "")

                    ' 04 goes to jCodes, 05 to mCodes, 09 to lCodes and 10 to xCodes. 08 goes to
                    ' sCodes for mcodes 21-28 and 51, with ten slots and repeats allowed, or to
                    ' jCodes for 31 and 32. Other 08 mcodes are dropped.
                    Select Case Trim(hCode)
                        Case "04"
                            drgIntfCodeSeek(tdirR.jCodes, yCode, 5)
                        Case "05"
                            drgIntfCodeSeek(tdirR.mCodes, yCode, 5)
                        Case "08"
                            Select Case Trim(mCode)
                                Case "21", "22", "23", "24", "25", "26", "27", "28", "51"
                                    drgIntfCodeSeek(tdirR.sCodes, yCode, 10, True)
                                Case "31", "32"
                                    drgIntfCodeSeek(tdirR.jCodes, yCode, 5)
                            End Select
                        Case "09"
                            drgIntfCodeSeek(tdirR.lCodes, yCode, 5)
                        Case "10"
                            drgIntfCodeSeek(tdirR.xCodes, yCode, 5)
                    End Select

                Next
            End If

            dt = Nothing

            wMonth = wMonth + 1
            If wMonth > 12 Then wYear = wYear + 1 : wMonth = 1
            curYmd = Format(wYear, "0000") & Format(wMonth, "00") & "01"
        Loop

    End Sub

    ''' <summary>
    ''' Stores yCode, upper-cased and cut to five characters, in the first blank slot among
    ''' nCodes(1..mCnt). Unless ysDuplicate is True, it returns without storing when the code
    ''' already sits in a slot before the first blank. When all slots are full, the code is dropped.
    ''' With slots A1234 and blank, a1234 is skipped and B5678 goes into slot 2.
    ''' </summary>
    Public Sub drgIntfCodeSeek(ByRef nCodes() As String, yCode As String, mCnt As Integer, Optional ysDuplicate As Boolean = False)
        Dim lp As Integer
        Dim koidx As Integer = 0

        For lp = 1 To mCnt
            If Not ysDuplicate Then
                If UCase(nCodes(lp)) = UCase(yCode) Then Exit Sub
            End If
            If Trim(nCodes(lp)) = "" Then
                koidx = lp
                Exit For
            End If
        Next lp

        If koidx > 0 Then
            nCodes(koidx) = UCase(Left(yCode, 5))
        End If


    End Sub

    ''' <summary>
    ''' Holds the grouper input line. Code arrays are used from index 1, and their slot counts fix
    ''' the line layout in JoinDRGRecord; Chamgo is not part of the line. drgCodeSeek sets none of
    ''' MDC, ADRG, PCCL, drgCode and Version, so those fields carry only padding.
    ''' </summary>
    Structure DRGInterfaceRecord
        Dim Yoyangkiho As String
        Dim Jumin As String
        Dim Startymd As String
        Dim Ilsu As String
        Dim Result As String
        Dim skCodes() As String
        Dim sCodes() As String
        Dim lCodes() As String
        Dim xCodes() As String
        Dim jCodes() As String
        Dim mCodes() As String
        Dim pCode As String
        Dim addCode() As String
        Dim Weight As String
        Dim Respiration As String
        Dim MDC As String
        Dim ADRG As String
        Dim PCCL As String
        Dim drgCode As String
        Dim Version As String
        Dim Chamgo As String
    End Structure

End Module
End Namespace
