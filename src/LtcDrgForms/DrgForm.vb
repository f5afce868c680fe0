' Builds and shows a DRG checklist for one inpatient stay, all through the shared DrgRecord.
' ChartLoad drives the flow: IbwonChart fills DrgRecord from the it/ich admission rows,
' drrAutoSeek finds the key of any stored report, and DataLoad shows the patient labels, the
' diagnosis grid and then the stored report. DataLoad must run after IbwonChart because InjukDisp
' and skLoad read the fields it sets. Reading a stored report replaces the whole DrgRecord before
' DRGDisplay copies it into the controls. Settings come from WSREC and the logged-in user from
' DusrR.
Imports System.Data.OleDb
Imports cspModCommon.modCommon
Imports cspModComSpread.modCspComSpread
Imports dalnoRen.modDRG
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports DevComponents.DotNetBar

Namespace dalnoRen
Partial Public Class DrgForm
    Inherits OfficeForm

    ''' <summary>
    ''' Sets the caption from the user's ID and name and shows the optional controls named by the
    ''' Setup flags. When Bu is "11" and Jinchal is not "00", the ward combo is preset to that code
    ''' and its name, and it stays editable only when Part is "9".
    ''' </summary>
    Private Sub FrmDRG_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "DRG 점검표 등록" & "【" & DusrR.ID & "-" & DusrR.Name & "】"

        ' UCase makes the flag test case-insensitive, so "y" also turns the signature controls on.
        If UCase(WSREC.Setup240) = "Y" Then
            lblSign.Visible = True
            picSign.Visible = True
        End If

        If UCase(WSREC.Setup153) = "Y" Or UCase(WSREC.Setup244) = "Y" Then
            btnForm.Visible = True
            FormMenuAdd()
        Else
            btnForm.Visible = False
        End If

        If Trim(DusrR.Bu) = "11" And Trim(DusrR.Jinchal) <> "00" Then
            With cmbDong
                .Text = DusrR.Jinchal & " " & bsBaseNameSeek("1", DusrR.Jinchal)
                .Enabled = DusrR.Part = "9"
            End With
        End If

        ' The key that LoginLogInsert returns is kept in DusrR.plogAuto.
        DusrR.plogAuto = LoginLogInsert(DusrR, "DRG점검표")

        FormLoadChk = True
    End Sub

    ''' <summary>
    ''' A chart that is blank after trimming skips the lookup and the display, so only ListLoad runs
    ''' and DrgRecord keeps its earlier contents.
    ''' </summary>
    Public Sub ChartLoad(ByVal Saup As String, ByVal Chart As String, ByVal Yuhyung As String, ByVal Ibymd As String, ByVal Startymd As String)
        If Trim(Chart) <> "" Then
            IbwonChart(Chart, Yuhyung, Ibymd, Startymd)

            With DrgRecord
                ' drrAutoSeek reads the fields IbwonChart just set, so the two must run in this
                ' order. DataLoad treats a result of 0 as "no stored report".
                .Auto = drrAutoSeek(.Saup, .Chart, .Yuhyung, .Ibymd, .Startymd)
            End With

            DataLoad()
        End If

        ListLoad()
    End Sub

    ''' <summary>
    ''' Joins it and ich on chart and admission date and adds fixed filters. Because of the
    ''' ch_yuhyung = '04' filter, any other Yuhyung returns no row. With no row the method exits and
    ''' DrgRecord and the date controls stay as they were. Only the first row is used.
    ''' </summary>
    Private Sub IbwonChart(Chart As String, Yuhyung As String, Ibymd As String, Startymd As String)
        Dim SQL As String = " SELECT ch_saup, it_chart, it_ibymd, it_teymd, ch_startymd, ch_yuhyung, " _
                          & Decryptsql("it_jumin", "it_jumin") & ", it_suname, it_bscode, it_enctype FROM it, ich "
        SQL = SQL & " WHERE it_chart = ch_chart "
        SQL = SQL & " AND it_ibymd = ch_ibymd "
        SQL = SQL & " AND it_chart = '" & SqlText(Chart) & "' "
        SQL = SQL & " AND ch_yuhyung = '" & SqlText(Yuhyung) & "' "
        SQL = SQL & " AND it_ibymd ='" & SqlText(Ibymd) & "' "
        SQL = SQL & " AND ch_startymd = '" & SqlText(Startymd) & "' "
        SQL = SQL & " AND ch_yuhyung = '04' "
        SQL = SQL & " AND ch_jabo < '2' "
        SQL = SQL & " AND it_gubun = '2' "
        SQL = SQL & " AND it_np = '4' "
        SQL = SQL & " AND ch_etc4 = '1' " '입원기간중 외출 포함

        Dim ds As DataTable = My_SELECT(myCon, SQL, WSREC.DBDir)
        If ds.Rows.Count = 0 Then
            ds = Nothing
            Exit Sub
        End If

        With DrgRecord
            .Saup = Trim(ds.Rows(0).Item("ch_saup") & "")

            ' Yoyangkiho comes from the WKSREC entry for the business code returned by the query,
            ' not from any parameter.
            .Yoyangkiho = WKSREC(.Saup).Yoyangno
            .Chart = Trim(Chart)
            .Yuhyung = Trim(Yuhyung)
            .Ibymd = Trim(Ibymd)
            .Startymd = Trim(Startymd)
            .Teymd = Trim$(ds.Rows(0).Item("it_teymd") & "")
            .Suname = Trim(ds.Rows(0).Item("it_suname") & "")
            .Jumin = DecryptValue(Trim$(ds.Rows(0).Item("it_jumin") & ""), Trim$(ds.Rows(0).Item("it_enctype") & ""))
            ' Val reads the first three characters of NaiGaesan's result, so a result starting
            ' with "045" gives 45, and a non-numeric start gives 0.
            .Nai = Val(Mid(NaiGaesan(.Startymd, .Jumin), 1, 3))
            ' Uses the seventh character of the decrypted value. The digits 1, 3, 5, 7 and 9 give
            ' "M", and anything else, including a value too short to have a seventh character,
            ' gives "F".
            Select Case Mid(.Jumin, 7, 1)
                Case "1", "3", "5", "7", "9"
                    .Sex = "M"
                Case Else
                    .Sex = "F"
            End Select
            Dim ibwonJinchal As String = ibwonJinchalSeek(.Chart, .Ibymd, .Startymd)
            ' Keeps the lookup result from its third character on, trimmed, so "AB123" becomes
            ' "123".
            .Byungsil = Trim(Mid(ibwonJinchal, 3))
            ' Today's date is only the default, because a stored report read later replaces the
            ' whole record.
            .Ymd = Format(Now, "yyyy-MM-dd")
        End With

        ds = Nothing

        ' Startymd is taken as yyyyMMdd, so "20230315" selects year "2023", month "03" and the
        ' date 2023-03-15.
        YmComboSet(cmbYy, cmbMm, DrgRecord.Startymd)
        cmbYy.Text = Strings.Left(DrgRecord.Startymd, 4)
        cmbMm.Text = Mid(DrgRecord.Startymd, 5, 2)
        dtpYmd.Value = vbFormat(DrgRecord.Startymd, "0000-00-00")
    End Sub

    ''' <summary>
    ''' The report read comes last because it overwrites DrgRecord, which InjukDisp and skLoad have
    ''' already used. When the read finds no row, the ByRef argument sets DrgRecord to Nothing and
    ''' DRGDisplay is skipped.
    ''' </summary>
    Private Sub DataLoad()
        If Trim(DrgRecord.Chart) <> "" Then
            InjukDisp()
            skLoad()

            If DrgRecord.Auto <> 0 Then
                If DRGReportReadFromAuto(DrgRecord.Auto, DrgRecord) = True Then
                    DRGDisplay()
                End If
            End If
        End If
    End Sub

    Private Sub InjukDisp()
        With DrgRecord
            lblChart.Text = Trim(.Chart)
            lblYuhyung.Text = CodeMyungSeek("유형", Trim(.Yuhyung))
            lblSuname.Text = Trim(.Suname)
            lblSex.Text = Trim(.Sex)
            lblNai.Text = Val(.Nai)
            lblJumin.Text = vbFormat(Mid(.Jumin, 1, 7), "000000-0******")
            lblByungSil.Text = vbFormat(.Byungsil, "000/0000/00")
            lblIbymd.Text = vbFormat(.Ibymd, "0000-00-00")
            lblTeYmd.Text = vbFormat(.Teymd, "0000-00-00")
            lblStartYmd.Text = vbFormat(.Startymd, "0000-00-00")

            ' A string comparison works as a date comparison here because the dates are
            ' fixed-width yyyyMMdd. A blank Ibymd sorts lower, so the panel is hidden.
            If Trim(.Ibymd) >= "20230301" Then
                PanelFour.Visible = True
            Else
                PanelFour.Visible = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Looks up drgreport by its numeric key, which is concatenated straight into the SQL. On a hit
    ''' it returns True and fills drR from the first row. On a miss it sets drR to Nothing and
    ''' returns False.
    ''' </summary>
    Public Shared Function DRGReportReadFromAuto(drrAuto As Double, ByRef drR As DRGReportRecord) As Boolean
        Dim SQL As String = " SELECT * FROM drgreport "
        SQL = SQL & " WHERE drr_auto = " & drrAuto & " "
        Dim ds As DataTable = My_SELECT(myCon, SQL, WSREC.DBDir)
        If ds.Rows.Count = 0 Then
            drR = Nothing
            DRGReportReadFromAuto = False
        Else
            DRGReportReadFromAuto = True
            drR = DRGReportReadFromRs(ds.Rows(0))
        End If
        ds = Nothing
    End Function

    ''' <summary>
    ''' Fills the diagnosis grid for the stay. The range starts at Startymd when Setup42 begins with
    ''' "Y", and at Ibymd otherwise. It ends at Teymd, and a blank end becomes today. The code then
    ''' queries one monthly table per calendar month in that range.
    ''' </summary>
    Private Sub skLoad()
        Dim ds As DataTable = Nothing
        Dim dtFrYmd As Date, dtToYmd As Date
        Dim dtFrMm As Date, dtToMm As Date

        ' Turns "20230315" into "2023-03-15" and parses it. A blank or unparsable value falls back
        ' to the current time.
        Dim SetDate = Function(ByVal Ymd As String) As Date
                          Ymd = Mid(Ymd, 1, 4) & "-" & Mid(Ymd, 5, 2) & "-" & Mid(Ymd, 7, 2)
                          If IsDate(Ymd) = True Then
                              Return CDate(Ymd)
                          Else
                              Return Now
                          End If
                      End Function

        If UCase(Mid(Trim(WSREC.Setup42), 1, 1)) = "Y" Then
            If Trim(DrgRecord.Startymd) = "" Then
                dtFrYmd = Now
            Else
                dtFrYmd = SetDate(DrgRecord.Startymd)
            End If
        Else
            If Trim(DrgRecord.Ibymd) = "" Then
                dtFrYmd = Now
            Else
                dtFrYmd = SetDate(DrgRecord.Ibymd)
            End If
        End If

        If Trim(DrgRecord.Teymd) = "" Then
            dtToYmd = Now
        Else
            dtToYmd = SetDate(DrgRecord.Teymd)
        End If

        ' If the end date falls before the start date, the range shrinks to the single start day.
        If dtFrYmd > dtToYmd Then dtToYmd = dtFrYmd

        With sprSK.Sheets(0)
            ' Clears the grid first, so calling this again replaces the rows instead of adding to
            ' them.
            If .RowCount > 0 Then .RemoveRows(0, .RowCount)
            .RowCount = 0
        End With

        ' myRow keeps counting across months because each month's rows are added below the earlier
        ' ones.
        Dim myRow As Integer = -1
        Dim jsTable As String
        Dim SQL As String, dtTemp As Date

        Try
            dtFrMm = dtFrYmd
            ' Compares yyyyMM strings, so the end month is included. From 2023-01-20 to
            ' 2023-03-05, the queries cover Jan 20–31, Feb 1–28 and Mar 1–5.
            Do While Format(dtFrMm, "yyyyMM") <= Format(dtToYmd, "yyyyMM")
                If Format(dtFrMm, "yyyyMM") = Format(dtFrYmd, "yyyyMM") Then
                    dtTemp = dtFrYmd
                Else
                    dtTemp = CDate(Format(dtFrMm, "yyyy-MM-01"))
                End If

                If Format(dtFrMm, "yyyyMM") = Format(dtToYmd, "yyyyMM") Then
                    dtToMm = dtToYmd
                Else
                    ' DaysInMonth gives the last day of the month, for example 29 for February
                    ' 2024.
                    dtToMm = CDate(Format(dtFrMm, "yyyy-MM-" & DateTime.DaysInMonth(dtFrMm.Year, dtFrMm.Month)))
                End If

                ' The table name is JinryoDir, then the business code, then ".js" and the yyyyMM
                ' of the month being read.
                jsTable = WSREC.JinryoDir & DrgRecord.Saup & ".js" & Format(dtFrMm, "yyyyMM")

                SQL = " SELECT js_skcode, js_kwamok, js_symd, js_result, js_etc4 FROM " & jsTable & " "
                SQL = SQL & " WHERE js_saup = '" & SqlText(DrgRecord.Saup) & "' "
                SQL = SQL & " AND js_weibgu = '1' "
                SQL = SQL & " AND js_chart = '" & SqlText(DrgRecord.Chart) & "' "
                SQL = SQL & " AND js_yuhyung = '" & SqlText(DrgRecord.Yuhyung) & "' "
                SQL = SQL & " AND js_ymd >= '" & Format(dtTemp, "yyyyMMdd") & "' "
                SQL = SQL & " AND js_ymd <= '" & Format(dtToMm, "yyyyMMdd") & "' "
                SQL = SQL & " ORDER BY js_symd ASC, js_etc1 ASC, js_dup ASC "

                ' A month with no table yet is skipped, as jsRead in modDRG does.
                ds = If(TableExists(WSREC.JinryoDir & DrgRecord.Saup, "js" & Format(dtFrMm, "yyyyMM")), My_SELECT(myCon, SQL, WSREC.DBDir), New DataTable)
                ' A missing table and an empty result are handled the same way: nothing is added
                ' for that month.
                If ds.Rows.Count = 0 Then
                    ds = Nothing
                Else
                    With sprSK.Sheets(0)
                        ' The sheet is grown by the whole batch before its cells are written by
                        ' index.
                        .RowCount = .RowCount + ds.Rows.Count
                        For Each dr As DataRow In ds.Rows
                            myRow = myRow + 1
                            ' Removes every dot and then puts one back after the third character,
                            ' so "J209" and "J20.9" both show as "J20.9". Codes of three
                            ' characters or fewer stay without a dot.
                            Dim jsSkCode As String = Replace(Trim(dr.Item("js_skcode") & ""), ".", "")
                            If Len(jsSkCode) > 3 Then
                                jsSkCode = Strings.Left(jsSkCode, 3) & "." & Mid(jsSkCode, 4)
                            End If
                            Dim jsEtc4 = Trim(dr.Item("js_etc4") & "")

                            ' The stored name wins, and the lookup by code and js_symd is used
                            ' only when js_etc4 is blank.
                            If Trim(jsEtc4) = "" Then
                                jsEtc4 = skNameSeek(jsSkCode, Trim(dr.Item("js_symd") & ""))
                            End If
                            .Cells(myRow, 0).Value = jsSkCode
                            .Cells(myRow, 1).Value = jsEtc4
                            .Cells(myRow, 2).Value = Trim(dr.Item("js_kwamok") & "")
                            .Cells(myRow, 3).Value = vbFormat(Trim(dr.Item("js_symd") & ""), "0000-00-00")
                            .Cells(myRow, 4).Value = Trim(dr.Item("js_result") & "")
                        Next
                    End With

                    ds = Nothing
                End If

                dtFrMm = dtFrMm.AddMonths(1)
            Loop
        Catch ex As Exception
            ds = Nothing
            Msg(ex.Message, MessageBoxButtons.OK, MsgBoxStyle.OkCancel, "")
        End Try
    End Sub

    ''' <summary>
    ''' Copies DrgRecord into the controls. Each Opt(key)(value) line checks the control chosen by
    ''' the group key and the stored numeric value.
    ''' </summary>
    Private Sub DRGDisplay(Optional nRepeat As Boolean = False)
        Dim seekMsg As String = ""
        With DrgRecord
            dtpYmd.Text = Set_Date(.Ymd)
            txtNurse.Text = .Nurse

            Dim addNameSeek = Function(ByVal addCode As String) As String
                                  Select Case UCase(addCode)
                                      Case "ADC01"
                                          Return "부비동 내시경 수술"
                                      Case "ADC02"
                                          Return "흉강경 수술"
                                      Case "ADC03"
                                          Return "복강경 수술"
                                      Case "ADC04"
                                          Return "양측 수술"
                                      Case "ADC05"
                                          Return "소절개 수술"
                                      Case "ADC06"
                                          Return "자의 퇴원"
                                      Case Else
                                          Return ""
                                  End Select
                              End Function

            dtpOpYmd.Text = Set_Date(.Opymd)
            ' A stored "0930" shows as 09:30. A value that does not form a valid time clears the
            ' control.
            dtpOpTime.Text = IIf(IsDate(vbFormat(.opTime, "00:00")) = True, vbFormat(.opTime, "00:00"), Nothing)

            Opt("11")(.dr1_1).Checked = True

            ' Only the values 1 to 3 are applied, and any other value leaves that group as it was.
            If .dr1_1_1 > 0 And .dr1_1_1 < 4 Then
                Opt("111")(.dr1_1_1).Checked = True
            End If

            Opt("211")(.dr2_1_1).Checked = True
            Opt("212")(.dr2_1_2).Checked = True
            Opt("213")(.dr2_1_3).Checked = True
            Opt("214")(.dr2_1_4).Checked = True

            ' The two detail combos are filled only when the answer for the 2_1_4 group is 1.
            If .dr2_1_4 = 1 Then
                cmb214_1.Text = .dr2_1_4_1 & " " & drNameSeek("2_1_4_1", .dr2_1_4_1)
                cmb214_2.Text = .dr2_1_4_2 & " " & drNameSeek("2_1_4_2", .dr2_1_4_2)
            End If

            Opt("22")(.dr2_2).Checked = True
            Opt("23")(.dr2_3).Checked = True

            If .dr2_3 = 1 Then
                cmb23_1.Text = .dr2_3_1 & " " & drNameSeek("2_3_1", .dr2_3_1)
                ' The second name is looked up with dr2_3_1 and dr2_3_2 joined together, unlike
                ' the first combo.
                cmb23_2.Text = .dr2_3_2 & " " & drNameSeek("2_3_2", .dr2_3_1 & .dr2_3_2)
            End If

            Opt("24")(.dr2_4).Checked = True

            Opt("31")(.dr3_1).Checked = True
            If .dr3_1 = 1 Then Opt("311")(.dr3_1_1).Checked = True

            Opt("321")(.dr3_2_1).Checked = True
            Opt("322")(.dr3_2_2).Checked = True
            Opt("323")(.dr3_2_3).Checked = True
            Opt("324")(.dr3_2_4).Checked = True
            Opt("325")(.dr3_2_5).Checked = True
            Opt("326")(.dr3_2_6).Checked = True

            ' addNameSeek matches ADC01 to ADC06 without regard to case. An unknown code shows as
            ' the code followed by a space.
            If Trim(.addCode1) <> "" Then AddCodeCombo1.Text = .addCode1 & " " & addNameSeek(.addCode1)
            If Trim(.addCode2) <> "" Then AddCodeCombo2.Text = .addCode2 & " " & addNameSeek(.addCode2)
            If Trim(.addCode3) <> "" Then AddCodeCombo3.Text = .addCode3 & " " & addNameSeek(.addCode3)
            If Trim(.addCode4) <> "" Then AddCodeCombo4.Text = .addCode4 & " " & addNameSeek(.addCode4)
            If Trim(.addCode5) <> "" Then AddCodeCombo5.Text = .addCode5 & " " & addNameSeek(.addCode5)

            txtWeight.Text = .Weight
            txtRespiration.Text = .Respiration

            ' Only a stored "1" checks a box, and any other value unchecks it.
            chkGasan1.Checked = IIf(.drgGasan1 = "1", True, False)
            chkGasan2.Checked = IIf(.drgGasan2 = "1", True, False)
            chkGasan3.Checked = IIf(.drgGasan3 = "1", True, False)
            chkNotGonghyu.Checked = IIf(.notGonghyu = "1", True, False)
            chkNotSimya.Checked = IIf(.notSimya = "1", True, False)
            ' A blank exceptIndex still shows text, because exceptNameSeek falls through to its
            ' default name.
            cmbExceptIndex.Text = .exceptIndex & " " & exceptNameSeek(.exceptIndex)

            ' The DRG code is recomputed on every display and overwrites the stored drgCode. A
            ' non-blank seekMsg after the call is shown to the user.
            .drgCode = drgCodeSeek(.Yoyangkiho, .Saup, .Chart, .Yuhyung, .Ibymd, .Startymd, .Teymd, .Jumin, seekMsg)
            If Trim(seekMsg) <> "" Then
                Msg(seekMsg, MessageBoxButtons.OK, MsgBoxStyle.OkCancel, "")
            End If
            If Trim(.drgCode) <> "" Then
                txtDRGCode.Text = .drgCode
                lblDRGName.Text = drgNameSeek(.drgCode, .Startymd)
            End If

            ' The signature is shown only when the setting is on and an image exists; otherwise
            ' the earlier picture stays.
            If UCase(WSREC.Setup240) = "Y" Then
                If .oSignImg IsNot Nothing Then picSign.Image = .oSignImg
            End If

            ' Uses the same 20230301 admission cutoff that InjukDisp uses to show PanelFour.
            If Trim(.Ibymd) >= "20230301" Then
                txt4_1_R_Turbid.Text = .R_Turbid
                txt4_1_R_Reason.Text = .R_Reason
                txt4_1_L_Turbid.Text = .L_Turbid
                txt4_1_L_Reason.Text = .L_Reason

                ' When Life_Effect is not "1", the option and the reason box are left untouched.
                If Trim(.Life_Effect) = "1" Then
                    opt42_1.Checked = True
                    txt4_2_Reason.Text = .Effect_Reason
                End If

            End If
        End With
    End Sub

    ''' <summary>
    ''' The values "1" to "4" map to the four lens descriptions. Any other value, including blank,
    ''' returns the no-exclusion text.
    ''' </summary>
    Private Function exceptNameSeek(ByVal exceptIndex As String) As String
        Select Case UCase(exceptIndex)
            Case "1"
                exceptNameSeek = "연성 인공수정체, 단안제외"
            Case "2"
                exceptNameSeek = "연성 인공수정체, 양안제외"
            Case "3"
                exceptNameSeek = "경성 인공수정체, 단안제외"
            Case "4"
                exceptNameSeek = "경성 인공수정체, 양안제외"
            Case Else
                exceptNameSeek = "해당사항없음"
        End Select
    End Function
End Class
End Namespace
