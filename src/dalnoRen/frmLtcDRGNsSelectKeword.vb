' Shows a dialog where the user picks an assessment item from a spreadsheet menu and sees the
' nursing notes for one chart that match that item's keywords, with each keyword highlighted. The
' caller sets Gubun, Code, Chart and DataArr, then calls FirstSetting. Gubun chooses the menu
' sheet and decides how DataArr maps onto combo cells. Clicking a menu row loads that item's
' keywords through keyController and reruns ListLoad. btnAdd copies the combo values back into
' DataArr and sets Ok, so the caller can read both after the dialog closes.
Imports FarPoint.Win
Imports MySql.Data.MySqlClient
Imports cspModCommon
Imports cspModComSpread

Namespace dalnoRen
Public Class frmLtcDRGNsSelectKeword
    Friend Gubun As String
    Friend Code As String
    Friend Saup As String
    Friend Chart As String
    ''' <summary>
    ''' Indexed from 1 and index 0 is unused: C5 reads and writes positions 1 to 14, and D1-10 uses
    ''' 1 to 10, so the array must be at least that long.
    ''' </summary>
    Friend DataArr() As Integer
    Private user환자평가표090 As 환자평가표090
    ''' <summary>
    ''' Only btnAdd sets this to True, just before closing, so closing with btnExit leaves it False.
    ''' </summary>
    Friend Ok As Boolean = False
    Private keyController As KeywordSettingController = New KeywordSettingController()

    Sub New(MainObj As Object)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        modComSpread.SpreadSetCursor(Me)
        ' MainObj is typed as Object, so Name is resolved by late binding, and the reference is
        ' kept only when the name matches.
        If MainObj.Name = "환자평가표090" Then
            user환자평가표090 = MainObj
        End If

        sprList.Sheets(0).RowCount = 0
    End Sub

    ''' <summary>
    ''' Call this only after the Friend fields are set. C5 and D1-10 fill the combos from DataArr,
    ''' then reach SetMenu and a simulated click on the cell tagged Code. G2 and EMR exit early and
    ''' hide the menu.
    ''' </summary>
    Friend Sub FirstSetting()
        Dim uCell As Spread.Cell = Nothing

        Select Case Gubun
            Case "C5"
                ' Index 0 is Nothing so that alp(i) lines up with DataArr(i); for example, i = 3
                ' gives the tag "c_cmb".
                Dim alp() As String = New String() {Nothing, "a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "m", "n"}
                With sprMenu
                    .ActiveSheet = .Sheets(Gubun)
                    With .ActiveSheet
                        For i As Integer = 1 To 14 '항목
                            .GetCellFromTag(Nothing, alp(i) + "_cmb").Value = DataArr(i)
                        Next
                        uCell = .GetCellFromTag(Nothing, Code)
                    End With
                End With
            Case "D1-10"
                With sprMenu
                    .ActiveSheet = .Sheets(Gubun)
                    With .ActiveSheet
                        For i As Integer = 1 To 10 '항목
                            .GetCellFromTag(Nothing, i & "_cmb").Value = DataArr(i)
                        Next
                        uCell = .GetCellFromTag(Nothing, Code)
                    End With
                End With
            Case "G2"
                sprMenu.Visible = False
                btnKeywordSetting.Visible = False
                ' G2 has no item menu; it searches only for this fixed keyword.
                txtKeyWord.Text = "통증"
                ListLoad()
                Exit Sub
            Case "EMR"
                EMRNsViewSetting()
                Exit Sub
        End Select

        ' SetMenu must run before the simulated click, because the click handler parses the row
        ' text that SetMenu writes.
        SetMenu()
        ' If no cell carries the Code tag, uCell stays Nothing and no item is preselected.
        If uCell IsNot Nothing Then
            sprMenu.ActiveSheet.SetActiveCell(uCell.Row.Index, uCell.Column.Index)
            ' Calls the handler directly with left-button arguments, so preselection follows the
            ' same path as a real click: fill txtSelect and the keyword box, then ListLoad.
            sprMenu_CellClick(sprMenu, New Spread.CellClickEventArgs(sprMenu.GetRootWorkbook(), uCell.Row.Index, uCell.Column.Index, 0, 0, Windows.Forms.MouseButtons.Left, False, False))
        End If
    End Sub

    Private Sub EMRNsViewSetting()
        sprMenu.Visible = False
        lblSelect.Visible = False
        txtSelect.Visible = False
        btnAdd.Visible = False
        btnKeywordSetting.Visible = False

        ' Appends the chart number and the name looked up for it to the window title.
        Dim name As String = wjSunameSeek(Chart)
        Text = Text + " (" + Chart + " " + name + ")"
        ListLoad()
        txtKeyWord.ImeMode = System.Windows.Forms.ImeMode.Hangul
        txtKeyWord.Select()
    End Sub

    Private Sub sprMenu_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprMenu.CellClick
        With sprMenu.ActiveSheet
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' SetMenu writes the text as "key. title", so the part before the first "." is the
                ' key; for example, "a. title" gives "a".
                Dim key As String = Split(.Cells(e.Row, 0).Value, ".")(0)?.Trim()
                If key <> "" Then
                    txtSelect.Text = .Cells(e.Row, 0).Value
                    ' Replaces the search text with the stored keyword list and records the key in
                    ' Code, so a later double-click scores this item.
                    txtKeyWord.Text = keyController.GetModel(key).keyword
                    Code = key

                    ListLoad()
                End If
            End If
        End With
    End Sub

    Private Sub SetMenu()
        keyController.Init(Gubun)
        With sprMenu.ActiveSheet
            If sprMenu.Visible = True Then
                ' Each dictionary key must equal a cell tag on the active sheet, because the title
                ' is written into the cell found by that tag.
                For Each kvpair As KeyValuePair(Of String, KeywordSettingController.KeywordModel) In keyController.Dict
                    .GetCellFromTag(Nothing, kvpair.Key).Value = $"{kvpair.Key}. {kvpair.Value.title}"
                Next
            End If
        End With
    End Sub

    Private Sub sprList_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprList.CellDoubleClick
        Select Case Gubun
            Case "C5"
                With sprList.Sheets(0)
                    If .RowCount = 0 Or e.ColumnHeader = True Then Exit Sub
                    Dim cbCtl As New Spread.CellType.ComboBoxCellType
                    Dim days As New List(Of String)
                    ' Counts distinct dates from the Tag of the date column, which ListLoad sets
                    ' on every row, while the visible value appears only on a day's first row.
                    For i As Integer = 0 To .RowCount - 1 '날자
                        Dim day As String = Trim(.Cells(i, .Columns("일자").Index).Tag)
                        If days.Contains(day) = False Then
                            days.Add(day)
                        End If
                    Next
                    With sprMenu.Sheets(0)
                        Dim score As Integer = 0
                        ' For example, 1 day gives 1, 4 days give 2 and 9 days give 3. At least
                        ' one row exists here, so the count is never 0.
                        Select Case days.Count
                            Case 1
                                score = 1
                            Case 2, 3, 4, 5, 6
                                score = 2
                            Case Is >= 7
                                score = 3
                        End Select
                        .GetCellFromTag(Nothing, Code + "_cmb").Value = score
                    End With
                End With
            Case "D1-10"
                modCommon.Msg("`일상생활수행능력` 항목은 더블클릭 이벤트를 지원하지 않습니다.", MessageBoxButtons.OK, 1, "")
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Builds the query from the chart, the date range and the keywords. Each keyword is ORed
    ''' across both note columns, and the results are written to the grid newest first.
    ''' </summary>
    Friend Sub ListLoad()
        sprList.Sheets(0).RowCount = 0

        Dim fDate As String = Format(dtiSymd.Value, "yyyyMMdd")
        Dim lDate As String = Format(dtiEymd.Value, "yyyyMMdd")

        ' Keywords are separated by commas; a blank box adds no keyword filter at all.
        Dim keyword() As String = Split(txtKeyWord.Text, ",")
        Dim Keywords As New List(Of String)

        If Trim(txtKeyWord.Text) <> "" Then
            For j As Integer = 0 To UBound(keyword)
                Keywords.Add(Trim(keyword(j)))
            Next
        End If

        ' Keywords are escaped, and for keywords {"x","y"} and field f this yields "(f LIKE '%x%'
        ' OR f LIKE '%y%')".
        Dim orCon = Function(FieldName As String) "(" & FieldName & " LIKE '%" & Join(Keywords.Select(Function(k) MySqlHelper.EscapeString(k)).ToArray(), "%' OR " & FieldName & " LIKE '%") & "%') "
        Dim sql As String = " SELECT * FROM ns "
        sql += " WHERE ns_chart = '" & MySqlHelper.EscapeString(Chart & "") & "' "
        ' Dates in yyyyMMdd form compare correctly as strings, provided ns_ymd uses the same
        ' format.
        sql += " AND ns_ymd >= '" & fDate & "' "
        sql += " AND ns_ymd <= '" & lDate & "' "
        sql += " AND ns_dc <> '1' "

        If Keywords.Count > 0 Then
            sql += " AND (" & orCon("ns_neyong1")
            sql += " OR " & orCon("ns_neyong2") & ") "
        End If
        ' Newest first, so rows of the same day are adjacent, which the day grouping below relies
        ' on.
        sql += " ORDER BY ns_ymd DESC, ns_time DESC "
        Dim dt As DataTable = modCommon.My_SELECT(myCon, sql, WSREC.DBDir)
        If dt.Rows.Count > 0 Then
            Dim Row As Integer = -1
            Dim beforeDay As String = ""
            With sprList.Sheets(0)
                For Each tempRow As DataRow In dt.Rows
                    Dim day As String = Trim(tempRow("ns_ymd") & "")
                    Dim time As String = Trim(tempRow("ns_time") & "")
                    Dim pro As String = Trim(tempRow("ns_neyong1") & "")
                    Dim act As String = Trim(tempRow("ns_neyong2") & "")

                    Row += 1
                    ' Rows grow in blocks of 100; after the loop, RowCount is trimmed back to the
                    ' last row that holds data.
                    If Row >= .RowCount Then
                        .RowCount += 100
                    End If

                    ' Only the first row of each day shows the date, formatted as 0000-00-00 from
                    ' the yyyyMMdd number.
                    If beforeDay <> day Then
                        .Cells(Row, .Columns("일자").Index).Value = Format(Val(day), "0000-00-00")
                    End If
                    .Cells(Row, .Columns("일자").Index).Tag = day
                    ' ns_time is read as HHmm; for example, "0930" becomes "09:30".
                    .Cells(Row, .Columns("시간").Index).Value = Strings.Left(time, 2) & ":" & Mid(time, 3, 2)
                    .Cells(Row, .Columns("간호문제").Index).Value = GetRTF_SelectionTextColor(pro, Keywords.ToArray())
                    .Cells(Row, .Columns("간호활동").Index).Value = GetRTF_SelectionTextColor(act, Keywords.ToArray())
                    .Cells(Row, .Columns("담당").Index).Value = Trim(tempRow("ns_nurse") & "")
                    .Cells(Row, .Columns("User").Index).Value = Trim(tempRow("ns_username") & "")
                    ' Sizes the row to fit its rich text content, plus 5% extra.
                    .Rows(Row).Height = .GetPreferredRowHeight(Row) * 1.05

                    beforeDay = day
                Next
                .RowCount = .GetLastNonEmptyRow(FarPoint.Win.Spread.NonEmptyItemFlag.Data) + 1
            End With
        End If
        dt.Dispose()
        dt = Nothing
    End Sub

    ''' <summary>
    ''' Returns RTF where every case-insensitive occurrence of each search word has an aqua
    ''' background. Empty text returns Nothing.
    ''' </summary>
    Private Function GetRTF_SelectionTextColor(ByVal mainText As String, ByVal ParamArray SearchText() As String) As String
        If mainText = "" Then Return Nothing

        Dim TempTextBoxRTF As New RichTextBox
        TempTextBoxRTF.Text = mainText
        ' Dropping CR keeps the positions found in mainText aligned with the box's character
        ' indexes, which count a line break as one character.
        mainText = Replace(mainText, vbCr, "") '글자수 일치.
        For j As Integer = 0 To UBound(SearchText)
            Dim searchWord As String = SearchText(j)
            Dim mainTextLen As Integer = mainText.Length
            Dim pos As Integer = 1
            Dim i As Integer
            While pos <= mainTextLen
                ' InStr is 1-based, hence i - 1 for SelectionStart. Advancing pos by only one
                ' character also highlights overlapping matches.
                i = InStr(pos, mainText, searchWord, CompareMethod.Text)
                If i <= 0 Then Exit While
                TempTextBoxRTF.SelectionStart = i - 1
                TempTextBoxRTF.SelectionLength = searchWord.Length
                TempTextBoxRTF.SelectionBackColor = Color.Aqua
                pos = i + 1
            End While
        Next
        ' Assigning to the function name sets the return value, which is read before the box is
        ' disposed.
        GetRTF_SelectionTextColor = TempTextBoxRTF.Rtf
        TempTextBoxRTF.Dispose()
        TempTextBoxRTF = Nothing
    End Function

    ''' <summary>
    ''' The custom button and the Enter key both rerun the search with the current keyword text.
    ''' </summary>
    Private Sub txtKeyWord_ButtonCustomClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtKeyWord.ButtonCustomClick
        ListLoad()
    End Sub

    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub txtKeyWord_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtKeyWord.KeyDown
        If e.KeyCode = Keys.Enter Then
            ListLoad()
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdd.Click
        Dim Sht As Spread.SheetView = sprMenu.Sheets(Gubun)
        Select Case Gubun
            Case "C5"
                Dim alp() As String = New String() {Nothing, "a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "m", "n"}
                With Sht
                    For i As Integer = 1 To 14 '항목
                        ' Reads the combo values back into the same 1-based positions that
                        ' FirstSetting filled.
                        DataArr(i) = .GetCellFromTag(Nothing, alp(i) + "_cmb").Value
                    Next
                End With
            Case "D1-10"
                With Sht
                    For i As Integer = 1 To 10 '항목
                        DataArr(i) = .GetCellFromTag(Nothing, i & "_cmb").Value
                    Next
                End With
        End Select
        Ok = True
        Me.Close()
    End Sub

    Private Sub btnKeywordSetting_Click(sender As Object, e As EventArgs) Handles btnKeywordSetting.Click
        KeywordSettingLoad()
    End Sub

    ''' <summary>
    ''' The modal editor shares keyController; afterwards SetMenu re-runs Init and rewrites the menu
    ''' titles.
    ''' </summary>
    Private Sub KeywordSettingLoad()
        Dim result As FrmKeywordSetting = New FrmKeywordSetting(keyController)
        result.ShowDialog()
        result.Dispose()
        SetMenu()
    End Sub
End Class
End Namespace
