' Fills the sheets of the sprInfo spread with one patient's evaluation data. The sheets cover
' nutrition intake with a derived calorie ratio and water total, medicines taken on every day of a
' period, the days a urination log was written, and indwelling catheter periods. Each loader
' clears its own sheet and reads rows from a repository, a data table or a MySQL query. It writes
' one grid row per record, then inserts summary rows at the top with AddRows(0, …). The summary
' values are also stored in cell Tag properties, where they can be read back as objects rather
' than as text. Every sheet is emptied whenever the control becomes visible.
Imports cspModCommon
Imports cspModCommon.modCommon
Imports cspModComSpread
Imports MySql.Data.MySqlClient

Namespace dalnoRen
Partial Public Class user평가표정보조회
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Builds the nutrition sheet for ADKey.Chart between Symd and Eymd (yyyyMMdd strings) and
    ''' derives two period figures: a calorie ratio and a water total. Both are divided by a fixed 6
    ''' regardless of how many days the range spans. It always returns True.
    ''' </summary>
    Private Function IOSheetList(ltcGubun As String, Symd As String, Eymd As String) As Boolean
        Dim sheetView As FarPoint.Win.Spread.SheetView = sprInfo.Sheets("영양섭취방법")
        ' The hidden header's texts are copied into data row 0 below, so the captions still appear
        ' and scroll with the data.
        sheetView.ColumnHeader.Visible = False

        Dim tubeFeedDays As New List(Of String)
        Dim ioRec As New 영양관리
        sheetView.RowCount = 0
        sheetView.RowCount = 1
        ' Column visibility follows the same two switches that decide, further down, whether
        ' Etc.cc and Diet.cc are added to sum_cc.
        sheetView.Columns("Etc.cc").Visible = Me.chkEtcCc.Checked
        sheetView.Columns("Diet.cc").Visible = BaseListData.병동.Dietcc추가
        Dim rIdx As Integer
        With sheetView
            For c As Integer = 0 To sheetView.ColumnCount - 1
                .Cells(rIdx, c).Value = sheetView.ColumnHeader.Cells(0, c).Value
                .Cells(rIdx, c).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
                .Cells(rIdx, c).Font = New Font(Me.sprInfo.Font, FontStyle.Bold)
            Next
        End With
        ' sum_cc accumulates over the whole range and is never reset; avgSumPercent collects one
        ' ratio per date.
        Dim sum_cc = 0.0 : Dim avgSumPercent = 0.0
        Dim ioSheets = NsIoSheetRepository.GetList영양섭취(ADKey.Chart, Symd, Eymd)
        If ioSheets.Count > 0 Then
            Dim befDay As String = "" : Dim befShift As String = "" : Dim befTime As String = "" : Dim befNurse As String = ""
            Dim avgSumKcal = 0.0 : Dim sum_kcal = 0.0
            sheetView.RowCount = ioSheets.Count + 1
            For i = 0 To ioSheets.Count - 1
                Dim ioRow = ioSheets.Item(i)
                ' FluidExists becomes True if any row in the range has fluid kcal above zero.
                If ioRow.In_fluid > 0 Then
                    ioRec.FluidExists = True
                End If
                ' Rows of index O or N never count as tube-feeding days, even with kcal. Other
                ' rows count when diet or etc kcal is positive. A date may be added several times;
                ' Distinct removes the duplicates later.
                Select Case UCase(ioRow.In_index)
                    Case "O", "N"
                        ' 영양제주입이 null이면 카운트하지않는다
                    Case Else
                        If ioRow.In_dietcal > 0 Or ioRow.In_etccal > 0 Then
                            tubeFeedDays.Add(ioRow.Ymd)
                        End If
                End Select

                ' Data starts at row 1 because row 0 holds the copied captions. A new date clears
                ' the previous shift, time and nurse, so those three are written again on the
                ' first row of each date even if unchanged.
                rIdx += 1
                If befDay <> ioRow.Ymd Then
                    befShift = "" : befTime = "" : befNurse = ""
                    sheetView.Cells(rIdx, sheetView.Columns("일자").Index).Value = Format(Val(ioRow.Ymd), "0000-00-00")
                End If
                If befShift <> ioRow.Shift Then sheetView.Cells(rIdx, sheetView.Columns("구분").Index).Value = ioRow.Shift
                ' Time is expected as HHmm, so a value of 0830 becomes 08:30.
                If befTime <> ioRow.Time Then sheetView.Cells(rIdx, sheetView.Columns("시간").Index).Value = Microsoft.VisualBasic.Left(ioRow.Time, 2) & ":" & Mid(ioRow.Time, 3, 2)
                If befNurse <> ioRow.Nurse Then sheetView.Cells(rIdx, sheetView.Columns("간호사").Index).Value = ioRow.Nurse
                sheetView.Cells(rIdx, sheetView.Columns("종류").Index).Value = ioRow.In_index
                sheetView.Cells(rIdx, sheetView.Columns("Water").Index).Value = ioRow.In_water
                CellX(sheetView, rIdx, "Diet.cc").Value = ioRow.In_dietcc
                sheetView.Cells(rIdx, sheetView.Columns("Diet.kcal").Index).Value = ioRow.In_dietcal
                sheetView.Cells(rIdx, sheetView.Columns("Etc.cc").Index).Value = ioRow.In_etccc
                sheetView.Cells(rIdx, sheetView.Columns("Etc.kcal").Index).Value = ioRow.In_etccal
                sheetView.Cells(rIdx, sheetView.Columns("Fluid.cc").Index).Value = ioRow.In_fluidcc
                sheetView.Cells(rIdx, sheetView.Columns("Fluid.kcal").Index).Value = ioRow.In_fluid
                befDay = ioRow.Ymd : befShift = ioRow.Shift : befTime = ioRow.Time : befNurse = ioRow.Nurse

                ' Water, etc and diet amounts and diet plus etc kcal count toward the totals only
                ' for these five intake kinds. Fluid cc and fluid kcal are added for every row.
                Select Case UCase(ioRow.In_index)
                    Case "L", "G", "P", "F", "J"
                        sum_cc += ioRow.In_water
                        If chkEtcCc.Checked Then sum_cc += ioRow.In_etccc
                        If BaseListData.병동.Dietcc추가 = True Then
                            sum_cc += ioRow.In_dietcc
                        End If
                        sum_kcal += (ioRow.In_dietcal + ioRow.In_etccal)
                End Select

                sum_cc += ioRow.In_fluidcc
                sum_kcal += ioRow.In_fluid

                ' avgSumKcal is the denominator: every kcal of every row, whatever its kind.
                avgSumKcal += ioRow.In_dietcal + ioRow.In_etccal + ioRow.In_fluid

                ' A date ends at the last row or when the next row's Ymd differs, so rows must
                ' arrive grouped by date. Example: one date with an L row (diet 300, fluid 200)
                ' and an O row (diet 500) gives sum_kcal 500 and avgSumKcal 1000, adding 0.5. A
                ' date with zero total kcal adds nothing.
                If i = ioSheets.Count - 1 Then
                    If avgSumKcal <> 0.0 Then
                        avgSumPercent += (sum_kcal / avgSumKcal)
                    End If

                    sum_kcal = 0.0 : avgSumKcal = 0.0
                ElseIf ioRow.Ymd <> ioSheets.Item(i + 1).Ymd Then
                    If avgSumKcal <> 0.0 Then
                        avgSumPercent += (sum_kcal / avgSumKcal)
                    End If

                    sum_kcal = 0.0 : avgSumKcal = 0.0
                End If
            Next
        End If

        ' LTubeDayCount is the number of distinct dates that had tube feeding.
        ioRec.LTubeExists = tubeFeedDays.Count > 0
        ioRec.LTubeDayCount = tubeFeedDays.Distinct.Count
        ' Six dates each at 0.5 give avgSumPercent 3.0, so the result is 3 / 6 * 100 = 50. With no
        ' rows, both figures are 0.
        ioRec.KCal6DayAveragePercent = Math.Round(((avgSumPercent / 6) * 100), 2)
        ioRec.Water6DayAverage = Math.Round((sum_cc / 6), 2)
        Dim redBold As New Font(Me.sprInfo.Font, FontStyle.Bold)
        With sheetView
            ' Inserting two rows pushes the caption row to row 2. Row 0 shows the calorie ratio
            ' and row 1 the water total.
            .AddRows(0, 2)
            .Cells(0, 0).Value = "칼로리비율:"
            .Cells(0, 1).Value = ioRec.KCal6DayAveragePercent & "%"
            .AddSpanCell(0, 1, 1, sheetView.Columns("Diet.kcal").Index - 1)
            .Cells(1, 0).Value = "수분섭취량:"
            .Cells(1, 1).Value = ioRec.Water6DayAverage & "ml"
            .AddSpanCell(1, 1, 1, .ColumnCount - 1)
            .Cells(0, 0, 1, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
            .Cells(0, 1, 1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
            .Cells(0, 1, 1, 1).Font = redBold
            .Cells(0, 1, 1, 1).ForeColor = Color.Blue

            ' The 영양관리 record with all derived values is kept in the Tag of cell (0,0).
            .Cells(0, 0).Tag = ioRec

            ' The right part of row 0, from the Diet.kcal column to the end, shows the queried
            ' period.
            .Cells(0, sheetView.Columns("Diet.kcal").Index).Value = "조회일자: " & Format(Val(Symd), "0000-00-00") & "~" & Format(Val(Eymd), "0000-00-00")
            .AddSpanCell(0, sheetView.Columns("Diet.kcal").Index, 1, .ColumnCount - sheetView.Columns("Diet.kcal").Index)
        End With
        Call BorderSet(sprInfo.Sheets("영양섭취방법"), 1, 0, 1, sheetView.ColumnCount - 1, New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThickLine, Color.Blue), False, False, False, True)
        Return True
    End Function

    ''' <summary>
    ''' Lists, or when AutoCheck is set only counts, the medicines present on every day from sDt to
    ''' eDt. Returns False if the treatment table can't be loaded or an exception occurs.
    ''' </summary>
    Public Function InMedLoad(sDt As Date, eDt As Date, Optional AutoCheck As Boolean = False, Optional adKey As Structures.ADRGKey = Nothing) As Boolean
        ' A default ADRGKey has an empty Chart, so omitting adKey falls back to the control's own
        ' key.
        If adKey.Chart = "" Then adKey = Me.ADKey

        Me.sprInfo.Sheets("복용한의약품").RowCount = 0

        Dim jinryodt = modLtcDRG.Set_JinryoDataTable(adKey.Saup, adKey.Chart, adKey.Yuhyung, sDt, eDt, "")
        If jinryodt Is Nothing Then Return False

        ' Only rows with jy_hcode 03 and jy_mcode 10 or 90 are considered, both for collecting
        ' candidates and for the daily checks.
        Dim sfluid As String = "jy_hcode = '03' AND (jy_mcode = '10' OR jy_mcode = '90') "
        Dim drMed() As DataRow = jinryodt.Select(sfluid, "ycode, jy_myung, jy_ymd")
        Dim myJimok As String = ""
        Dim myName As String = ""

        Try
            If drMed.Count > 0 Then
                Dim ycodeDs As New List(Of String)
                Dim selfMedDs As New List(Of String)

                ' Rows whose jy_gu is 8 (지참약) are identified by name; all others by ycode. Each
                ' list keeps one entry per key.
                For Nr As Integer = 0 To UBound(drMed)
                    myJimok = Trim(drMed(Nr)("ycode") & "")
                    myName = Trim(drMed(Nr)("jy_myung") & "")
                    Dim myGu = Trim(drMed(Nr)("jy_gu") & "")
                    If myGu = "8" Then
                        '' 지참약
                        If Not selfMedDs.Contains(myName) Then selfMedDs.Add(myName)
                    Else
                        If Not ycodeDs.Contains(myJimok) Then ycodeDs.Add(myJimok)
                    End If
                Next

                Dim myDic As New Dictionary(Of String, String)
                If ycodeDs.Count > 0 Then
                    ' A code is kept only if the table has a matching row on each day of the
                    ' range. The first missing day skips to the next code via Continue For. When
                    ' the loop finishes, drtmp holds the last day's rows, which supply the stored
                    ' name. If sDt is after eDt, only sDt is checked.
                    For Each myJimok In ycodeDs
                        Dim curDt = sDt

                        Dim drtmp() As DataRow
                        Do
                            drtmp = jinryodt.Select(sfluid & " AND jy_gu <> '8' AND ycode = '" & Replace(myJimok, "'", "''") & "' AND jy_ymd = '" & Format(curDt, "yyyyMMdd") & "' ")
                            If drtmp.Length = 0 Then Continue For
                            curDt = curDt.AddDays(1)
                        Loop While Format(curDt, "yyyyMMdd") <= Format(eDt, "yyyyMMdd")
                        myDic.Add(myJimok, Trim(drtmp(0)("jy_myung") & ""))
                    Next
                End If

                If selfMedDs.Count > 0 Then
                    For Each myName In selfMedDs
                        Dim curDt = sDt

                        Dim drtmp() As DataRow
                        Do
                            drtmp = jinryodt.Select(sfluid & " AND jy_gu = '8' AND jy_myung = '" & Replace(myName, "'", "''") & "' AND jy_ymd = '" & Format(curDt, "yyyyMMdd") & "' ")
                            If drtmp.Length = 0 Then Continue For
                            curDt = curDt.AddDays(1)
                        Loop While Format(curDt, "yyyyMMdd") <= Format(eDt, "yyyyMMdd")
                        ' Self-brought medicines are keyed with the 지참약 prefix, so they can't
                        ' collide with ycode keys and can be recognised when displayed.
                        myDic.Add("지참약" & myName, myName)
                    Next
                End If

                Dim drCount = myDic.Count
                ' The count maps to one option: 15 or more, 10–14, 5–9, 1–4, or 0. In this mode
                ' the sheet stays empty.
                If AutoCheck Then
                    If drCount >= 15 Then
                        _controls.optJ4_4.Checked = True
                    ElseIf drCount >= 10 AndAlso drCount <= 14 Then
                        _controls.optJ4_3.Checked = True
                    ElseIf drCount >= 5 AndAlso drCount <= 9 Then
                        _controls.optJ4_2.Checked = True
                    ElseIf drCount >= 1 AndAlso drCount <= 4 Then
                        _controls.optJ4_1.Checked = True
                    ElseIf drCount = 0 Then
                        _controls.optJ4_0.Checked = True
                    End If
                    ' BtnJ4 is coloured only when a nonzero band is checked.
                    If _controls.optJ4_0.Checked = False Then
                        _controls.BtnJ4.BackColor = Color.DarkBlue
                    End If
                Else
                    Dim rIdx As Integer = -1
                    If myDic.Count > 0 Then
                        With Me.sprInfo.Sheets("복용한의약품")
                            .RowCount = myDic.Count
                            For Each sJimok In myDic.Keys
                                rIdx += 1
                                .Cells(rIdx, .Columns("A").Index).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
                                .Cells(rIdx, .Columns("A").Index).Value = rIdx + 1
                                ' A key beginning with the three-character 지참약 prefix shows *Self*
                                ' instead of a code.
                                .Cells(rIdx, .Columns("전산코드").Index).Value = IIf(Microsoft.VisualBasic.Left(sJimok, 3) = "지참약", "*Self*", sJimok)
                                .Cells(rIdx, .Columns("명칭").Index).Value = myDic.Item(sJimok)
                            Next
                        End With

                        With Me.sprInfo.Sheets("복용한의약품")
                            ' The inserted summary row moves the numbered list down one row. Cell
                            ' (0,1)'s Tag keeps the count for callers.
                            .AddRows(0, 1)
                            .Cells(0, .Columns("A").Index).Value = "매일복용한 의약품 수:"
                            .AddSpanCell(0, 0, 1, 2)
                            .Cells(0, .Columns("A").Index).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right

                            .Cells(0, .Columns("명칭").Index).Value = myDic.Count
                            .Cells(0, .Columns("명칭").Index).Font = New Font(Me.sprInfo.Font, FontStyle.Bold)

                            Call BorderSet(Me.sprInfo.Sheets("복용한의약품"), 0, 0, 0, .ColumnCount - 1, New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThickLine, Color.Blue), False, False, False, True)

                            .Cells(0, 1).Tag = myDic.Count
                        End With
                    End If
                End If
            End If
            Return True
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' All sheets are cleared each time the control is shown, so data from a previous patient isn't
    ''' left visible.
    ''' </summary>
    Private Sub user평가표정보조회_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then
            For s As Integer = 0 To sprInfo.Sheets.Count - 1
                sprInfo.Sheets(s).RowCount = 0
            Next
        End If
    End Sub

    ''' <summary>
    ''' Lists the forms with the urination log form code written for the chart between sDt and eDt.
    ''' It then counts the distinct dates on which the form was written.
    ''' </summary>
    Public Sub UrinLoad(Chart As String, sDt As Date, eDt As Date)
        Dim sheetView As FarPoint.Win.Spread.SheetView = sprInfo.Sheets("배뇨일지작성일수")
        sheetView.RowCount = 0

        Dim urinMrfCode As String = frmLtcDRGSetting.GetUrinMrfCode()
        ' Without a configured form code the sheet is left empty.
        If urinMrfCode = "" Then Exit Sub

        ' The chart is escaped for MySQL and Nothing becomes an empty string. Dates are formatted
        ' as yyyyMMdd inside the literal. Newest dates come first.
        Dim Sql As String = String.Format(
            vbCrLf & "SELECT ecf_ymd, ecf_mrfname, ecf_username FROM emrchartforms" &
            vbCrLf & "WHERE ecf_chart = '{0}'" &
            vbCrLf & "AND ecf_ymd >= '{1:yyyyMMdd}'" &
            vbCrLf & "AND ecf_ymd <= '{2:yyyyMMdd}'" &
            vbCrLf & "AND ecf_mrfcode = '{3}'" &
            vbCrLf & "ORDER BY ecf_ymd DESC ",
            MySqlHelper.EscapeString(If(Chart, "")), sDt, eDt, urinMrfCode
        )
        Dim myTab = My_SELECT(myCon, Sql, "emr")
        ' With no rows, no summary row is added.
        If myTab.Rows.Count = 0 Then
            myTab.Dispose() : Exit Sub
        End If
        Dim ymds As New List(Of String)
        Dim rIdx As Integer = -1
        sheetView.RowCount = myTab.Rows.Count
        For Each dr As DataRow In myTab.Rows
            Dim da As New EmrChartForms(dr)
            rIdx += 1

            ' A date is shown only on its first row, and the ymds list ends up holding each
            ' distinct date once.
            If ymds.Contains(da.Ymd) = False Then
                sheetView.Cells(rIdx, sheetView.Columns("일자").Index).Value = sFormat(da.Ymd, "0000-00-00")
                ymds.Add(da.Ymd)
            End If
            sheetView.Cells(rIdx, sheetView.Columns("서식이름").Index).Value = da.mrfName
            sheetView.Cells(rIdx, sheetView.Columns("작성자").Index).Value = da.userName
        Next

        ' The summary row shows the count of writing days and also stores it as an integer in the
        ' Tag of (0,0).
        sheetView.AddRows(0, 1)
        sheetView.Cells(0, 0).Tag = ymds.Count
        sheetView.Cells(0, 0).Value = "작성일수:"
        sheetView.Cells(0, 1).Value = ymds.Count & "일"
        sheetView.Cells(0, 0, 0, 1).Font = New Font(sheetView.FpSpread.Font, FontStyle.Bold)
        sheetView.Cells(0, 0, 0, 1).ForeColor = Color.Blue

        myTab.Dispose()
    End Sub
    ''' <summary>
    ''' Shows catheter records that overlap the period between sDt and eDt. It sums insertion days
    ''' only for records counted after the tenth.
    ''' </summary>
    Public Sub catheterList(Chart As String, sDt As Date, eDt As Date)
        Dim sheetView As FarPoint.Win.Spread.SheetView = sprInfo.Sheets("유치도뇨관삽입기간")
        sheetView.RowCount = 0

        Dim Symd = Format(sDt, "yyyyMMdd"), Eymd = Format(eDt, "yyyyMMdd")
        ' Insertion on or before the end and removal blank or on or after the start selects every
        ' non-discontinued record overlapping the period.
        Dim Sql As String = String.Format(
            vbCrLf & "    SELECT ctl_insertymd, ctl_removeymd, ctl_inuser FROM catheterlist" &
            vbCrLf & "    WHERE ctl_chart = '{0}'" &
            vbCrLf & "    AND ctl_insertymd <= '{1}'" &
            vbCrLf & "    AND ( ctl_removeymd = '' OR ctl_removeymd >= '{2}' )" &
            vbCrLf & "    AND ctl_dc <> '1'" &
            vbCrLf & "    ORDER BY ctl_insertymd ASC ",
            MySqlHelper.EscapeString(If(Chart, "")), Eymd, Symd
        )
        Dim myTab = My_SELECT(myCon, Sql, WSREC.DBDir)
        If myTab.Rows.Count > 0 Then
            Dim rIdx As Integer = -1
            Dim sjRec As New catheterListRecord
            Dim jsjCnt = 0 : Dim overTenDays = 0
            Dim firstTenRecs As New List(Of catheterListRecord)


            sheetView.RowCount = myTab.Rows.Count
            For Each dr As DataRow In myTab.Rows
                sjRec.dataReadFromDr(dr)

                ' insYmd and remYmd are the dates clipped to the period. Each is blanked when the
                ' real date falls outside it: insertion before the start, or removal after the
                ' end.
                sjRec.insYmd = sjRec.insertYmd : sjRec.remYmd = sjRec.removeYmd
                If (Trim(sjRec.insertYmd) < Trim(Symd)) Then sjRec.insYmd = ""
                If Trim(sjRec.removeYmd) <> "" Then '' 제거일자가 있는데 /
                    If Trim(sjRec.removeYmd) > Trim(Eymd) Then sjRec.remYmd = ""
                End If

                ' A record with both clipped dates blank is skipped and not counted, but a row for
                ' it was already allocated and stays empty at the bottom.
                If Trim(sjRec.insYmd) = "" And Trim(sjRec.remYmd) = "" Then Continue For

                rIdx += 1
                jsjCnt += 1

                CellX(sheetView, rIdx, "삽입일자").Value = sFormat(sjRec.insertYmd, "0000-00-00")
                ' Red marks a date that lies outside the period.
                If Trim(sjRec.insertYmd) <> Trim(sjRec.insYmd) Then CellX(sheetView, rIdx, "삽입일자").ForeColor = Color.Red '' 기간이전부터 삽입중이면 붉은색

                CellX(sheetView, rIdx, "제거일자").Value = sFormat(sjRec.removeYmd, "0000-00-00")
                If Trim(sjRec.removeYmd) <> Trim(sjRec.remYmd) Then CellX(sheetView, rIdx, "제거일자").ForeColor = Color.Red  '' 기간이후까지 제거하지않았으면 붉은색
                CellX(sheetView, rIdx, "작성자").Value = sjRec.inUser
                ' From the eleventh counted record on, insertion days are summed. A missing
                ' removal date becomes the day before the period end, so an end of E is treated as
                ' E minus one day.
                If jsjCnt > 10 Then
                    If Trim(sjRec.remYmd) = "" Then
                        sjRec.remYmd = Format(DateAdd("d", -1, Format(Val(Eymd), "0000-00-00")), "yyyyMMdd")
                    End If
                    overTenDays += modLtcDRG.insDayCalculate(sjRec.insYmd, sjRec.remYmd, False)
                Else
                    firstTenRecs.Add(sjRec)
                End If
            Next
            ' Cell (0,0) holds the day total as a Tag; cell (0,1) holds the list filled for
            ' counted records up to the tenth.
            sheetView.AddRows(0, 1)
            sheetView.Cells(0, 0).Tag = overTenDays

            sheetView.Cells(0, 0).Value = "10회이후 일수:"
            sheetView.Cells(0, 1).Value = overTenDays & "일"
            sheetView.Cells(0, 1).Tag = firstTenRecs
            sheetView.Cells(0, 0, 0, 1).Font = New Font(sheetView.FpSpread.Font, FontStyle.Bold)
            sheetView.Cells(0, 0, 0, 1).ForeColor = Color.Blue
        End If

        myTab.Dispose()

        ' Numbering runs even when no rows were found.
        spreadRowHeaderSetting("유치도뇨관삽입기간")
    End Sub
    ''' <summary>
    ''' Writes sequential numbers into the row header starting at 0, so the summary row gets 0 and
    ''' data rows get 1, 2 and so on.
    ''' </summary>
    Private Sub spreadRowHeaderSetting(sheetName As String)
        Dim rowNr As Integer = -1
        With sprInfo.Sheets(sheetName)
            For i = 0 To .RowCount - 1
                rowNr += 1
                .RowHeader.Cells(i, 0).Text = rowNr
            Next
        End With

    End Sub
End Class
End Namespace
