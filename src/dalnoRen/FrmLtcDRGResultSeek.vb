' Lists earlier measurement results for one Chart over a date range and lets the user pick one,
' which is handed back through Value1 and Value2. The caller sets lGubun, Saup, Chart, Yuhyung and
' Ibymd and then calls firstSetting. firstSetting fills the date pickers, shapes the grid for the
' chosen lGubun and loads it through ListLoad. ListLoad sends each lGubun to vsList, mmseList or
' HbA1cList. HbA1cList looks up each dd row's result in monthly ch tables, and also in la tables
' when WSREC.Setup75 is "Y". Every lGubun check goes through UCase, so the codes match regardless
' of case.
Imports FarPoint.Win
Imports FarPoint.Win.Spread
Imports cspModCommon
Imports cspModComSpread

Namespace dalnoRen
Public Class FrmLtcDRGResultSeek
    ''' <summary>
    ''' Holds the key columns of one dd row so that chReadFromCode can match the same row in the ch
    ''' table.
    ''' </summary>
    Private Structure ddRecord
        Dim Saup As String
        Dim Weibgu As String
        Dim Chart As String
        Dim Yuhyung As String
        Dim Jinchal As String
        Dim Ymd As String
        Dim ysCode As String
        Dim Values As String
        Dim Jungsang As String
    End Structure

    ''' <summary>
    ''' Outputs for the caller, set by a double-click just before the form closes. Both stay
    ''' unchanged if the user closes the form another way.
    ''' </summary>
    Friend Value1 As String
    Friend Value2 As String

    ''' <summary>
    ''' Inputs that must be set before firstSetting is called. lGubun picks the grid layout and the
    ''' query, and any value outside the five handled codes makes firstSetting return False.
    ''' </summary>
    Friend lGubun As String
    Friend Saup As String
    Friend Chart As String
    Friend Yuhyung As String
    Friend Ibymd As String

    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        SpreadSetCursor(Me)
    End Sub

    ''' <summary>
    ''' Mnemonics fire only while Alt alone is held. A plain letter key therefore never triggers a
    ''' button by its underlined character.
    ''' </summary>
    Protected Overrides Function ProcessMnemonic(ByVal charCode As Char) As Boolean
        If ModifierKeys = Keys.Alt Then
            Return MyBase.ProcessMnemonic(charCode)
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Gets the end date from EndymdSeek, then moves the start back by PrevMonth months. AddMonths
    ''' clamps the day, so the 31st minus one month lands on the 30th in a 30-day month.
    ''' </summary>
    Public Function firstSetting(ByVal Startymd As String, ByVal PrevMonth As Integer) As Boolean
        Dim Endymd As String = EndymdSeek(Saup, Chart, Ibymd, Yuhyung, Startymd)

        If PrevMonth > 0 Then
            ' Startymd must be an 8-digit yyyyMMdd string for this Date conversion to succeed.
            Dim dtmYmd As Date = CType(Mid(Startymd, 1, 4) & "-" & Mid(Startymd, 5, 2) & "-" & Mid(Startymd, 7, 2), Date)
            Startymd = Format(dtmYmd.AddMonths(-PrevMonth), "yyyyMMdd")
        End If

        dtiSymd.Text = CStr(Set_Date(Startymd))
        dtiEymd.Text = CStr(Set_Date(Endymd))

        ' Each case passes parallel arrays of header text, width and alignment, one entry per
        ' column, and the later readers depend on these column positions.
        Select Case UCase(lGubun)
            Case "A9"
                TabItem.Text = "혈압기록"
                SprSet({"측정일자", "시간", "혈압고", "혈압저"}, {80, 70, 60, 60}, {2, 2, 2, 2})
            Case "C6_B"
                TabItem.Text = "MMSE결과"
                SprSet({"측정일자", "결과", "종료일자"}, {80, 70, 80}, {2, 2, 2})
            Case "F1_2A"
                TabItem.Text = "HbA1c결과"
                SprSet({"측정일자", "코드", "결과", "정상범위"}, {80, 70, 70, 80}, {2, 1, 2, 1})
            Case "H2_1_B"
                TabItem.Text = "체중기록"
                SprSet({"측정일자", "시간", "체중"}, {80, 70, 80}, {2, 2, 2})
            Case "F1A1B"
                TabItem.Text = "BST결과기록"
                SprSet({"측정일자", "시간", "BST"}, {80, 70, 80}, {2, 2, 2})
            Case Else
                Return False
        End Select

        ' Passes True so that an empty first load does not raise the no-data message while the
        ' form is opening.
        ListLoad(True)

        Return True
    End Function

    ''' <summary>
    ''' The three arrays must be the same length, because the loop indexes all of them by the
    ''' position in ColName. A shorter width or alignment array throws.
    ''' </summary>
    Private Sub SprSet(ByVal ColName() As String, ByVal ColWidth() As Integer, ByVal HorizontalAlign() As Integer)
        Dim spr As SheetView = sprResult.Sheets(0)

        spr.ColumnCount = ColName.Length

        For i As Integer = 0 To UBound(ColName)
            spr.ColumnHeader.Cells(0, i).Text = ColName(i)
            spr.Columns(i).Width = ColWidth(i)
            spr.Columns(i).VerticalAlignment = CellVerticalAlignment.Center
            spr.Columns(i).HorizontalAlignment = HorizontalAlign(i)
        Next i

        spr = Nothing
    End Sub

    ''' <summary>
    ''' Returns False only when the range is reversed. An empty result still returns True, with the
    ''' message shown only when NotMsg is False.
    ''' </summary>
    Public Function ListLoad(Optional ByVal NotMsg As Boolean = False) As Boolean
        Dim Symd As String = Format(dtiSymd.Value, "yyyyMMdd")
        Dim Eymd As String = Format(dtiEymd.Value, "yyyyMMdd")

        ' Plain string comparison is enough here because both dates are yyyyMMdd, which sorts the
        ' same way as the dates themselves.
        If Trim(Symd) > Trim(Eymd) Then
            Msg("시작일자가 종료일자보다 큽니다.!!", MessageBoxButtons.OK, 1, "")
            Return False
        End If

        Bar.Visible = True
        Bar.Value = 0

        ' Clearing the grid first means a list method that returns early on no rows leaves the
        ' grid empty instead of showing the previous search.
        sprResult.Sheets(0).RowCount = 0

        Select Case UCase(lGubun)
            Case "A9", "H2_1_B", "F1A1B"
                vsList(Symd, Eymd)
            Case "C6_B"
                mmseList(Symd, Eymd)
            Case "F1_2A"
                HbA1cList(Symd, Eymd)
        End Select

        Bar.Visible = False
        Bar.Value = 0

        If NotMsg = False Then
            If sprResult.Sheets(0).RowCount = 0 Then Msg("데이터가 없습니다.!!", MessageBoxButtons.OK, 1, "")
        End If

        Return True
    End Function

    ''' <summary>
    ''' A9, F1A1B and H2_1_B all read the vs table and differ only in the value columns and the
    ''' non-blank filter. Only A9 fills column 3.
    ''' </summary>
    Private Sub vsList(ByVal Symd As String, ByVal Eymd As String)
        Dim sSql As String = ""
        Dim dt As DataTable
        Dim ymd As String
        Dim lastYmd As String = ""
        Dim chTime As String
        Dim R As Integer
        Dim spr As SheetView

        Select Case UCase(lGubun)
            Case "A9"
                sSql = " SELECT vs_ymd, vs_time, vs_hulap2 AS value1, vs_hulap1 AS value2 FROM vs "
            Case "F1A1B"
                sSql = " SELECT vs_ymd, vs_time, vs_glucose AS value1 FROM vs "
            Case "H2_1_B"
                sSql = " SELECT vs_ymd, vs_time, vs_weight AS value1 FROM vs "
        End Select

        sSql = sSql & " WHERE vs_chart = '" & SqlEsc(Chart) & "' "
        sSql = sSql & " AND vs_ymd >= '" & Symd & "' "
        sSql = sSql & " AND vs_ymd <= '" & Eymd & "' "

        Select Case UCase(lGubun)
            Case "A9"
                sSql = sSql & " AND vs_hulap1 <> '' "
            Case "F1A1B"
                sSql = sSql & " AND vs_glucose <> '' "
            Case "H2_1_B"
                sSql = sSql & " AND vs_weight <> '' "
        End Select

        sSql = sSql & " AND vs_dc <> '1' "

        ' Newest date first and times ascending within a date. The grouping loop below relies on
        ' rows of the same date arriving together.
        sSql = sSql & " ORDER BY vs_ymd DESC, vs_time ASC "

        dt = My_SELECT(myCon, sSql, WSREC.DBDir)

        If dt.Rows.Count = 0 Then
            dt = Nothing
            Return
        End If

        spr = sprResult.Sheets(0)

        spr.RowCount = dt.Rows.Count

        For Each dr As DataRow In dt.Rows
            System.Windows.Forms.Application.DoEvents()

            ymd = Trim(dr.Item("vs_ymd") & "")
            chTime = Trim(dr.Item("vs_time") & "")
            ' The date is written only on the first row of each date group. When a new group
            ' starts, the last row of the previous group gets a blue bottom border to separate the
            ' days.
            If Trim(lastYmd) <> Trim(ymd) Then
                If R > 0 Then
                    spr.Rows(R - 1).Border = New ComplexBorder(Nothing, Nothing, Nothing, New ComplexBorderSide(CType(6, ComplexBorderSideStyle), Color.Blue))
                End If

                spr.Cells(R, 0).Value = vbFormat(ymd, "0000-00-00")
                lastYmd = Trim(ymd)
            End If
            ' The raw date is tagged on every row, including rows with a blank date cell, so a
            ' double-click on any row can still return its date.
            spr.Cells(R, 0).Tag = ymd

            ' Val drops leading zeros and the format inserts the colon, so "0930" becomes 930 and
            ' then "09:30".
            spr.Cells(R, 1).Value = Format(Val(chTime), "00:00")
            spr.Cells(R, 2).Value = Trim(dr.Item("Value1") & "")
            If UCase(lGubun) = "A9" Then spr.Cells(R, 3).Value = Trim(dr.Item("Value2") & "")

            R += 1

            ' Progress is the share of rows written. For example, 3 of 12 rows gives Int(0.25 *
            ' 100) = 25.
            Bar.Value = Int((R / dt.Rows.Count) * 100)
        Next

        spr = Nothing
        dt = Nothing
    End Sub

    ''' <summary>
    ''' The query keeps every record whose start-to-end span overlaps the search range. A span that
    ''' starts before Symd but ends inside the range is therefore still listed.
    ''' </summary>
    Private Sub mmseList(ByVal Symd As String, ByVal Eymd As String)
        Dim sSql As String
        Dim dt As DataTable
        Dim R As Integer
        Dim spr As SheetView

        sSql = " SELECT drl_mmse, drl_symd, drl_eymd FROM dementiaresultlist "
        sSql = sSql & " WHERE drl_chart = '" & SqlEsc(Chart) & "' "
        sSql = sSql & " AND drl_symd <= '" & Eymd & "' "
        sSql = sSql & " AND drl_eymd >= '" & Symd & "' "
        sSql = sSql & " AND drl_mmse <> '' "
        sSql = sSql & " AND drl_dc <> '1' "
        sSql = sSql & " ORDER BY drl_symd ASC "

        dt = My_SELECT(myCon, sSql, WSREC.DBDir)

        If dt.Rows.Count = 0 Then
            dt = Nothing
            Return
        End If

        spr = sprResult.Sheets(0)

        spr.RowCount = dt.Rows.Count

        For Each dr As DataRow In dt.Rows
            System.Windows.Forms.Application.DoEvents()

            spr.Cells(R, 0).Value = Set_Date(Trim(dr.Item("drl_symd") & ""))
            spr.Cells(R, 1).Value = Trim(dr.Item("drl_mmse") & "")
            spr.Cells(R, 2).Value = Set_Date(Trim(dr.Item("drl_eymd") & ""))

            R += 1
        Next

        spr = Nothing
        dt = Nothing
    End Sub

    ''' <summary>
    ''' Candidate rows come from the chart's dd table joined to yj. Each row becomes a grid line
    ''' only when chReadFromCode finds a non-blank value for it.
    ''' </summary>
    Private Sub HbA1cList(ByVal Symd As String, ByVal Eymd As String)
        Dim ddTable As String = ""
        Dim laTable As String = ""
        Dim chTable As String = ""
        Dim dt As DataTable
        Dim sSql As String
        Dim ddR As ddRecord
        Dim spr As SheetView
        Dim R As Long
        Dim Value As String
        Dim JungSang As String
        Dim lastYm As String = ""
        Dim lastYmd As String = ""

        ' Passes False, so the table name gets the "d" prefix.
        ddTable = ddTableSeek(Chart, False)

        sSql = " SELECT DISTINCT dd_saup, dd_weibgu, dd_chart, dd_yuhyung, dd_jinchal, dd_ymd, dd_code FROM " & ddTable & ", yj "
        sSql = sSql & " WHERE dd_code = ys_code "
        sSql = sSql & " AND dd_saup = '" & SqlEsc(Saup) & "' "
        sSql = sSql & " AND dd_weibgu = '1' "
        sSql = sSql & " AND dd_chart = '" & SqlEsc(Chart) & "' "
        sSql = sSql & " AND dd_ymd >= '" & Symd & "' "
        sSql = sSql & " AND dd_ymd <= '" & Eymd & "' "
        sSql = sSql & " AND dd_gubun = 'B' "
        sSql = sSql & " AND jk_ycode IN ( 'C3825', 'D3061', 'D3062', 'D3063', 'D3064010', 'D3064020', 'D3065' ) "
        sSql = sSql & " ORDER BY dd_ymd ASC, dd_code ASC "

        dt = My_SELECT(myCon, sSql, WSREC.DBDir)

        If dt.Rows.Count = 0 Then
            dt = Nothing
            Return
        End If

        spr = sprResult.Sheets(0)

        For Each dr As DataRow In dt.Rows
            System.Windows.Forms.Application.DoEvents()

            ddR = Nothing
            ddR.Saup = Trim(dr.Item("dd_saup") & "")
            ddR.Weibgu = Trim(dr.Item("dd_weibgu") & "")
            ddR.Chart = Trim(dr.Item("dd_chart") & "")
            ddR.Yuhyung = Trim(dr.Item("dd_yuhyung") & "")
            ddR.Jinchal = Trim(dr.Item("dd_jinchal") & "")
            ddR.Ymd = Trim(dr.Item("dd_ymd") & "")
            ddR.ysCode = Trim(dr.Item("dd_code") & "")

            ' Rows are ordered by dd_ymd, so the month table names are rebuilt and checked once
            ' per month change rather than once per row. laTable stays empty unless Setup75 is
            ' "Y", which is the only case in which chReadFromCode uses it.
            If Trim(lastYm) <> Strings.Left(ddR.Ymd, 6) Then
                chTable = "ch" & Strings.Left(ddR.Ymd, 6)
                TableExist(myCon, "support", WSREC.DBDir, chTable, True)

                If UCase(WSREC.Setup75) = "Y" Then
                    laTable = "la" & Strings.Left(ddR.Ymd, 6)
                    TableExist(myCon, "support", WSREC.DBDir, laTable, True)
                End If

                lastYm = Strings.Left(ddR.Ymd, 6)
            End If

            Value = ""
            JungSang = ""

            If chReadFromCode(ddR, chTable, laTable, Value, JungSang) = True Then
                ' The row count is unknown in advance because some dd rows are skipped, so the
                ' grid grows in blocks of 100 and is trimmed after the loop.
                If spr.RowCount <= R Then
                    spr.RowCount += 100
                End If

                ' As in vsList, the date shows only on the first row of a date, and the raw date
                ' sits in the Tag of every row.
                If Trim(lastYmd) <> Trim(ddR.Ymd) Then
                    spr.Cells(R, 0).Value = Set_Date(ddR.Ymd)

                    lastYmd = Trim(ddR.Ymd)
                End If

                spr.Cells(R, 0).Tag = ddR.Ymd
                spr.Cells(R, 1).Value = ddR.ysCode
                spr.Cells(R, 2).Value = Value
                spr.Cells(R, 3).Value = JungSang

                R += 1
            End If
        Next

        ' Cuts off the unused part of the last 100-row block, leaving one row past the last row
        ' that holds data.
        spr.RowCount = spr.GetLastNonEmptyRow(NonEmptyItemFlag.Data) + 1

        spr = Nothing
        dt = Nothing
    End Sub

    ''' <summary>
    ''' Matches the ch row on all seven dd keys, plus gubun '03' and the code. When Setup75 is "Y",
    ''' the ch_values filter is dropped and the value comes from the la row linked by the three auto
    ''' numbers of the first ch match. Returns False when no ch row matches or when the value it
    ''' ends with is blank.
    ''' </summary>
    Private Function chReadFromCode(ByVal ddR As ddRecord, ByVal chTbl As String, ByVal laTbl As String, ByRef Values As String, ByRef Jungsang As String) As Boolean
        Dim sSql As String
        Dim dt As DataTable

        sSql = " SELECT ch_auto, ch_gdauto, ch_jyauto, ch_values, ch_jungsang FROM " & chTbl & " "
        sSql = sSql & " WHERE ch_saup = '" & SqlEsc(ddR.Saup) & "' "
        sSql = sSql & " AND ch_weibgu = '" & SqlEsc(ddR.Weibgu) & "' "
        sSql = sSql & " AND ch_chart = '" & SqlEsc(ddR.Chart) & "' "
        sSql = sSql & " AND ch_yuhyung = '" & SqlEsc(ddR.Yuhyung) & "' "
        sSql = sSql & " AND ch_jinchal = '" & SqlEsc(ddR.Jinchal) & "' "
        sSql = sSql & " AND ch_ymd = '" & SqlEsc(ddR.Ymd) & "' "
        sSql = sSql & " AND ch_gubun = '03' "
        sSql = sSql & " AND ch_yscode = '" & SqlEsc(ddR.ysCode) & "' "

        If UCase(WSREC.Setup75) <> "Y" Then
            sSql = sSql & " AND ch_values <> '' "
        End If

        sSql = sSql & " AND ch_dc <> '1' "

        dt = My_SELECT(myCon, sSql, WSREC.DBDir)

        If dt.Rows.Count = 0 Then
            dt = Nothing

            Return False
        End If

        If UCase(WSREC.Setup75) = "Y" Then
            Dim chAuto As Double = dt.Rows(0).Item("ch_auto")
            Dim gdAuto As Double = dt.Rows(0).Item("ch_gdauto")
            Dim jyAuto As Double = dt.Rows(0).Item("ch_jyauto")

            ' The return value is ignored. A missing la row leaves Values empty, and the blank
            ' check below then rejects the row.
            laReadFromCode(laTbl, chAuto, gdAuto, jyAuto, ddR.ysCode, Values, Jungsang)
        Else
            Values = Trim(dt.Rows(0).Item("ch_values") & "")
            Jungsang = Trim(dt.Rows(0).Item("ch_jungsang") & "")
        End If

        dt = Nothing

        If Trim(Values) = "" Then Return False

        Return True
    End Function

    ''' <summary>
    ''' Fills Values and Jungsang from the first la row matching the three auto numbers and the
    ''' code. The ByRef outputs are left untouched when nothing matches.
    ''' </summary>
    Private Function laReadFromCode(ByVal laTbl As String, ByVal chAuto As Double, ByVal gdAuto As Double, ByVal jyAuto As Double,
                                ByVal ysCode As String, ByRef Values As String, ByRef Jungsang As String) As Boolean
        Dim sSql As String
        Dim dt As DataTable

        sSql = " SELECT la_values, la_jungsang FROM " & laTbl & " "
        sSql = sSql & " WHERE la_chauto = " & chAuto & " "
        sSql = sSql & " AND la_gdauto = " & gdAuto & " "
        sSql = sSql & " AND la_jyauto = " & jyAuto & " "
        sSql = sSql & " AND la_yscode = '" & SqlEsc(ysCode) & "' "
        sSql = sSql & " AND la_values <> '' "
        sSql = sSql & " AND la_dc <> '1' "

        dt = My_SELECT(myCon, sSql, WSREC.DBDir)

        If dt.Rows.Count = 0 Then Return False

        Values = Trim(dt.Rows(0).Item("la_values") & "")
        Jungsang = Trim(dt.Rows(0).Item("la_jungsang") & "")

        Return True
    End Function

    ''' <summary>
    ''' Numeric charts are rounded up to the next thousand and zero-padded to eight digits. For
    ''' example, "12345" gives 12 + 1 = 13, then 13000, then "d00013000", and "12000" maps to the
    ''' same table. Non-numeric charts are used as they are.
    ''' </summary>
    Private Function ddTableSeek(ByVal Chart As String, Optional ByVal Hanbang As Boolean = False) As String
        Dim chMod As String = ""
        Dim Table As String = ""

        If IsNumeric(Chart) = True Then
            chMod = Format(((CInt(Chart) \ 1000) + 1) * 1000, "00000000")
        Else
            chMod = Chart
        End If

        If Hanbang = True Then
            Table = "hd" & chMod
        Else
            Table = "d" & chMod
        End If

        Return Table
    End Function

    ''' <summary>
    ''' Returns an empty string for Nothing, so the quoted filters never receive a null.
    ''' </summary>
    Private Function SqlEsc(ByVal Value As String) As String
        If Value Is Nothing Then Return ""

        Return MySqlConnector.MySqlHelper.EscapeString(Value)
    End Function

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ListLoad()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Which cells are copied depends on lGubun. A9 returns both readings, C6_B returns the result
    ''' and its start date with dashes removed, and the other codes return the value and the tagged
    ''' raw date.
    ''' </summary>
    Private Sub sprResult_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprResult.CellDoubleClick
        Dim spr As SheetView = sprResult.Sheets(0)

        If spr.RowCount = 0 Then Exit Sub

        Select Case UCase(lGubun)
            Case "A9"
                Value1 = Trim(CStr(spr.Cells(e.Row, 2).Value))
                Value2 = Trim(CStr(spr.Cells(e.Row, 3).Value))
            Case "H2_1_B"
                Value1 = Trim(CStr(spr.Cells(e.Row, 2).Value))
                Value2 = Trim(CStr(spr.Cells(e.Row, 0).Tag))
            Case "C6_B"
                Value1 = Trim(CStr(spr.Cells(e.Row, 1).Value))
                Value2 = Replace(CStr(spr.Cells(e.Row, 0).Value), "-", "")
            Case "F1_2A"
                Value1 = Trim(CStr(spr.Cells(e.Row, 2).Value))
                Value2 = Trim(CStr(spr.Cells(e.Row, 0).Tag))
            Case "F1A1B"
                Value1 = Trim(CStr(spr.Cells(e.Row, 2).Value))
                Value2 = Trim(CStr(spr.Cells(e.Row, 0).Tag))
        End Select

        spr = Nothing

        ' The form closes only when both outputs are non-blank. Otherwise it stays open so the
        ' user can pick another row.
        If Trim(Value1) = "" Or Trim(Value2) = "" Then
        Else
            Me.Close()
        End If
    End Sub
End Class
End Namespace
