' Lists long-term-care checklist rows (ltcdrglist) for one business unit and month, and lets a
' doctor tick rows to stamp or clear the doctor sign-off fields, then prints the grid.
' FirstSetting is expected to run after construction, once PJINCHAL is set: it fills the business
' combo, turns on the save and sign-cancel controls only when a doctor code is present, and runs
' the first query. listLoad checks the filters and passes them to ldrgList, which rebuilds the
' sheet and stores each row's record in the Tag of its chart-number cell. ldrgSave and the
' double-click handler read that record back, and column "C" holds the per-row tick that
' CheckEvent sets and ldrgSave reads.
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports MySql.Data.MySqlClient
Imports cspModCommon
Imports cspModComSpread

Namespace dalnoRen
Public Class frmLtcDRGBatchCheck
    ''' <summary>
    ''' When True, ldrgSave skips the electronic sign request even if Setup240 is "Y".
    ''' </summary>
    Friend NOSIGN As Boolean
    ''' <summary>
    ''' Doctor code. When non-blank it enables saving, and it filters the query unless chkAllJinchal
    ''' is ticked.
    ''' </summary>
    Friend PJINCHAL As String
    Friend EMRSIGN As Integer
    ''' <summary>
    ''' Sign record number. Once it is positive, later saves reuse it without asking for a new sign,
    ''' and it is written to ldl_docsign and to the log.
    ''' </summary>
    Friend EMRSignAuto As String
    Friend EMRSignFile As String
    ''' <summary>
    ''' User whose ID and name are written as the signing doctor.
    ''' </summary>
    Friend mUsrR As cspVarSetup.clsVarSetup.userRecord
    Public Sub New()

        ' Windows Form 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        With sprList
            .Sheets(0).RowCount = 0
        End With
        MonthPicker.Value = Format(Now, "yyyy-MM-dd")
    End Sub

    Private Sub frmLtcDRGBatchCheck_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set only on Load, so that chkAllJinchal changes made during setup do not trigger a
        ' query.
        FormLoadChk = True
    End Sub
    Friend Function FirstSetting() As Boolean

        FirstSetting = False

        ' If the combo cannot be filled, returns False before the buttons or the list are touched.
        If saupComboSet(cmbSaup) = False Then Exit Function
        btnSave.Enabled = IIf(Trim(PJINCHAL) <> "", True, False)
        btnSignCancel.Enabled = IIf(Trim(PJINCHAL) <> "", True, False)
        chkAllJinchal.Visible = IIf(Trim(PJINCHAL) <> "", True, False)
        chkCustJinchal.Visible = IIf(Trim(PJINCHAL) <> "", True, False)
        listLoad()

        Return True
    End Function
    Private Sub listLoad()
        Dim mSaup As String
        Dim mYm As String
        Dim mProcess As String

        ' The first two characters of the combo text are the business code. A blank or non-numeric
        ' prefix gives Val 0, which is rejected.
        mSaup = Strings.Left(cmbSaup.Text, 2)
        If Val(mSaup) < 1 Then
            Msg("사업자를 확인하세요.!!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        mYm = Format(MonthPicker.Value, "yyyyMM")
        ' This is a string comparison, which works because yyyyMM is fixed-width digits: "201910"
        ' sorts before "201911" and is refused.
        If Trim(mYm) < "201911" Then
            Msg("2019년 11월부터 가능합니다.!!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If

        ' "2" means all rows and adds no condition on ldl_docuser in ldrgList.
        mProcess = "2"
        If optNot.Checked Then mProcess = "0"
        If optOk.Checked Then mProcess = "1"

        ldrgList(mSaup, mYm, mProcess)
    End Sub

    ''' <summary>
    ''' Escapes a value for use inside single-quoted SQL literals. Nothing becomes an empty string.
    ''' </summary>
    Private Function SqlText(value As String) As String
        Return MySqlHelper.EscapeString(If(value, ""))
    End Function

    Private Sub ldrgList(Saup As String, Ym As String, Process As String)
        Dim SQL As String
        Dim ldrgRec As emrLtcDrgListRecord

        With ldrgRec
            .init()
        End With

        'Bed 콤보 사용을 위해 함수 복사
        Dim bsFuncbscode = Function(bsCode As String) As String
                               Dim bsText As String
                               ' Splits a bed code into 3, 4 and 2 characters, e.g. "101000102"
                               ' becomes "101/0001/02". A blank code stays blank.
                               If bsCode <> "" Then
                                   bsText = Strings.Left(bsCode, 3) & "/" & Mid(bsCode, 4, 4) & "/" & Mid(bsCode, 8, 2)
                               Else
                                   bsText = ""
                               End If
                               Return bsText
                           End Function

        With sprList
            ' The sheet is cleared before querying, so an empty result leaves an empty grid.
            .Sheets(0).RowCount = 0
        End With


        ' mDat is Ym followed by NalsuGaesan2's result for that year and month. It is passed to
        ' usf_bsh_latestdata together with the chart and admission date.
        Dim mDat As String = Ym & NalsuGaesan2(Val(Strings.Left(Ym, 4)), Val(Mid(Ym, 5, 2)))
        ' @bshdata is assigned once per row and then read twice by usf_bsh_conv, so bscode and
        ' jinchal come from one lookup. Only rows with index 0, the chosen business, a start date
        ' in the month, and ldl_dc not '1' are kept.
        SQL = $"
      SELECT *, {Decryptsql("ldl_jumin", "ldljumin")},
      @bshdata:= usf_bsh_latestdata(ldl_chart, '{SqlText(mDat)}', ldl_ibymd),
      usf_bsh_conv('bscode', @bshdata) bscode,
      usf_bsh_conv('jinchal', @bshdata) jinchal
      FROM ltcdrglist 
      WHERE ldl_index = '0' 
      AND ldl_saup = '{SqlText(Saup)}' 
      AND ldl_startymd LIKE '{SqlText(Ym)}%' 
      AND ldl_dc <> '1' "
        ' "0" keeps rows with an empty or NULL ldl_docuser (not yet signed). "1" keeps rows with a
        ' non-empty ldl_docuser, and NULL fails that test too.
        Select Case Trim(Process)
            Case "0"
                SQL = SQL + "
        AND (ldl_docuser = '' OR ldl_docuser is NULL) "
            Case "1"
                SQL = SQL + "
        AND ldl_docuser <> '' "
        End Select
        SQL = SQL + "
    ORDER BY ldl_chart ASC, ldl_ibymd ASC, ldl_startymd ASC "

        ' The query is wrapped in a derived table so that HAVING can use the computed alias
        ' jinchal. With chkCustJinchal ticked, only the looked-up doctor is compared. Otherwise
        ' the stored ldl_jinchal decides when it is non-blank, and the lookup is used only when it
        ' is blank.
        If chkAllJinchal.Checked = False AndAlso PJINCHAL <> "" Then
            SQL = " 
      SELECT * FROM ( " + vbLf + SQL + vbLf + " ) tbl "
            If chkCustJinchal.Checked Then
                SQL = SQL + $"
        HAVING (
          jinchal = '{SqlText(PJINCHAL)}' 
        )"
            Else
                SQL = SQL + $"
        HAVING (
        (ldl_jinchal <> '' AND ldl_jinchal = '{SqlText(PJINCHAL)}')
         OR (ldl_jinchal = '' AND jinchal = '{SqlText(PJINCHAL)}') 
        )"
            End If
        End If
        Dim Rs As DataTable = My_SELECT(myCon, SQL, WSREC.DBDir)

        ' With no rows, the method leaves the already-cleared sheet empty.
        If Rs.Rows.Count = 0 Then
            Rs.Dispose()
            Rs = Nothing
            Exit Sub
        End If

        ' Starts at -1 and is incremented before use, so the first record lands in row 0.
        Dim i As Integer = -1


        With sprList.Sheets(0)
            '데이터의 건수만큼만 행이 보이도록 한다.
            .RowCount = Rs.Rows.Count

            For Each Row As DataRow In Rs.Rows
                ' bscode and jinchal are query aliases, not table columns, so they are copied into
                ' the record separately.
                ldrgRec = ldlReadFromRs(Row)
                ldrgRec.Byungsil = Trim(Row("bscode") & "")
                ldrgRec.Jinchal = Trim(Row("jinchal") & "")

                i = i + 1
                ' The whole record is kept in the Tag, and saving and double-click depend on it.
                .Cells(i, .Columns("차트번호").Index).Tag = ldrgRec

                .Cells(i, .Columns("차트번호").Index).Value = ldrgRec.Chart
                .Cells(i, .Columns("유형").Index).Value = ldrgRec.Yuhyung
                .Cells(i, .Columns("수진자명").Index).Value = ldrgRec.Suname
                .Cells(i, .Columns("성").Index).Value = ldrgRec.Sex
                .Cells(i, .Columns("나이").Index).Value = ldrgRec.Nai
                ' Val followed by the "0000-00-00" mask turns "20191105" into "2019-11-05". A
                ' blank date shows as "0000-00-00".
                .Cells(i, .Columns("입원일자").Index).Value = Format(Val(ldrgRec.Ibymd), "0000-00-00")
                .Cells(i, .Columns("병실").Index).Value = bsFuncbscode(ldrgRec.Byungsil)
                .Cells(i, .Columns("주치의").Index).Value = ldrgRec.Jinchal & " " & doctorNameSeek(ldrgRec.Jinchal, ldrgRec.Startymd)
                .Cells(i, .Columns("시작일자").Index).Value = Format(Val(ldrgRec.Startymd), "0000-00-00")
                .Cells(i, .Columns("작성일자").Index).Value = Format(Val(ldrgRec.Ymd), "0000-00-00")
                .Cells(i, .Columns("의사이름").Index).Value = ldrgRec.doctorName
                .Cells(i, .Columns("작성간호사").Index).Value = ldrgRec.Tester
                .Cells(i, .Columns("ADL").Index).Value = ldrgRec.ADL
                .Cells(i, .Columns("수가코드").Index).Value = ldrgRec.Etc4
                .Cells(i, .Columns("수가명칭").Index).Value = ldrgRec.Etc5
                .Cells(i, .Columns("Auto").Index).Value = ldrgRec.Auto
            Next

        End With

        Rs.Dispose()
        Rs = Nothing

    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        listLoad()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ldrgSave()
    End Sub

    Private Sub btnSignCancel_Click(sender As Object, e As EventArgs) Handles btnSignCancel.Click
        ldrgSave(True)
    End Sub

    Private Sub ldrgSave(Optional SignCancel As Boolean = False)
        Dim SQL As String
        Dim SignTable As String
        Dim mDat As String


        '일단 auto가 0이면 저장을 할수 없다.
        If UCase(WSREC.Setup240) = "Y" And NOSIGN = False Then
            mDat = Format(MonthPicker.Value, "yyyyMM")
            SignTable = "emrsign" & Strings.Left(mDat, 4)
            '1. 만약 서명 table 없으면 만들어준다.
            Call TableExist(myCon, "emrsign", WSREC.DBDir, SignTable, True)
            '2. auto no가 없으면 바로 위에서 insert 한다.
            If Val(EMRSignAuto) <= 0 Then
                If EMRSignRequest("", SignTable, "장기요양점검표일괄확인", mDat, mUsrR, "ltcdrglist", EMRSignAuto) = False Then
                    Msg("사인을 하셔야 저장할 수 있습니다.!!", MessageBoxButtons.OK, 1, "")
                    Exit Sub
                End If
            End If
        End If

        '인증서 로그인 후 저장
        If LusrR.certSave Then
            Select Case LusrR.certIndex
                Case 1, 2
                    LusrR.certYes = clsCert.Login(LusrR, False, False)
                    If Not LusrR.certYes Then
                        Msg("인증서 로그인을 하지 않으면 저장할 수 없습니다.!!", MessageBoxButtons.OK, 1, "")
                        Exit Sub
                    End If
            End Select
        End If

        With sprList.Sheets(0)
            ' The empty check comes after the sign and certificate steps.
            If .RowCount = 0 Then
                Msg("저장할 자료가 없습니다.!!", MessageBoxButtons.OK, 1, "")
                Exit Sub
            End If

            Dim WriterName As String = userNameSeek(mUsrR.ID)

            Dim i As Integer
            For i = 0 To .RowCount - 1
                ' Rows without a record in the Tag, or without a tick in column "C", are skipped.
                If TypeOf .Cells(i, .Columns("차트번호").Index).Tag Is emrLtcDrgListRecord Then
                    Dim ldrec As emrLtcDrgListRecord = CType(.Cells(i, .Columns("차트번호").Index).Tag, emrLtcDrgListRecord)
                    If .Cells(i, .Columns("C").Index).Value = False Then Continue For

                    SQL = " UPDATE ltcdrglist SET "
                    ' Cancelling blanks the name, user and date and sets docsign to NULL.
                    ' ldl_jinchal is left as it is.
                    If SignCancel Then
                        SQL = SQL + " ldl_doctorname = '', "
                        SQL = SQL + " ldl_docuser = '', "
                        SQL = SQL + " ldl_docdate = '', "
                        SQL = SQL + " ldl_docsign = NULL "
                    Else
                        ' Writes the looked-up doctor code into ldl_jinchal, so the stored value
                        ' then matches what the list showed.
                        If chkCustJinchal.Checked Then
                            SQL = SQL + " ldl_jinchal = '" & SqlText(ldrec.Jinchal) & "', "
                        End If
                        SQL = SQL + " ldl_doctorname = '" & SqlText(WriterName) & "', "
                        SQL = SQL + " ldl_docuser = '" & SqlText(mUsrR.ID) & "', "
                        SQL = SQL + " ldl_docdate = DATE_FORMAT(now(),'%Y%m%d%H%i%s') "

                        ' An existing sign number is kept. Only rows whose docSign is 0 or blank
                        ' receive EMRSignAuto.
                        If Val(ldrec.docSign) = 0 Then
                            SQL = SQL + " , ldl_docsign = '" & SqlText(EMRSignAuto) & "' "
                        End If
                    End If
                    ' Each UPDATE targets a single row through its ldl_auto key.
                    SQL = SQL + " WHERE ldl_auto = " & ldrec.Auto & " "

                    My_EXECUTE(myCon, SQL, WSREC.DBDir)

                    ' Both save and cancel are logged as "U" with the current sign number.
                    LogSave_ltcdrglist("U", CInt(ldrec.Auto), mUsrR.ID, EMRSignAuto)
                End If

            Next
        End With

        ' The grid is cleared and reloaded to show the saved state. Under the "not processed"
        ' filter, newly signed rows drop out.
        ldrgClear()

        Call listLoad()
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ldrgClear()
    End Sub

    Private Sub ldrgClear()
        With sprList
            .Sheets(0).RowCount = 0
        End With
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ldrgPrint()
    End Sub

    Private Sub btnPrtSet_Click(sender As Object, e As EventArgs) Handles btnPrtSet.Click
        ldrgPrint(True)
    End Sub

    Private Sub ldrgPrint(Optional Dialog As Boolean = False)
        ' Nothing is printed for an empty sheet.
        If sprList.Sheets(0).RowCount = 0 Then Exit Sub

        Dim pTitle As String = "장기요양점검표 일괄 확인"

        Dim pProcess As String = ""
        ' Select Case True takes the first checked option as the status label in the header.
        Select Case True
            Case optNot.Checked : pProcess = "미처리"
            Case optOk.Checked : pProcess = "처리완료"
            Case optAll.Checked : pProcess = "전체"
        End Select

        With sprList.Sheets(0).PrintInfo
            .Orientation = PrintOrientation.Landscape
            .PrintType = PrintType.All
            .ShowBorder = True
            .ShowGrid = True
            .ShowColor = True
            .ShowShadows = False
            .UseMax = True 'Fit to Printable Page Width:=True
            .Margin.Left = 10
            .Margin.Right = 10
            .Margin.Top = 20
            .Margin.Bottom = 10
            ' Aims for one page. The ScaleRule lets the scale shrink from 1.0 down to 0.3 in steps
            ' of 0.01 to fit.
            .SmartPrintPagesWide = 1
            .SmartPrintPagesTall = 1

            Dim smartPrintRules As New SmartPrintRulesCollection
            smartPrintRules.Add(New ScaleRule(ResetOption.Colors, 1.0F, 0.3F, 0.01F))
            .SmartPrintRules = smartPrintRules
            .UseSmartPrint = True
            ' The print dialog appears only from the print-setup button.
            .ShowPrintDialog = Dialog
            Dim cfTitle As String = "/fn""돋움""/fz""16""/fb1/fi0/fu1/fk0/fs1"
            Dim cfSub1 As String = "/fn""돋움""/fz""10""/fb1/fi0/fu0/fk0/fs2"
            ' Spread header codes: /l /c /r set alignment, /n breaks the line, /p and /pc give the
            ' page number and page count, and /f1 and /f2 name the inline font definitions.
            Dim sc0 As String = "/c/f1" & cfTitle & pTitle & "/n/n"
            Dim sc1 As String = "/l/f2" & cfSub1 &
                                "출력일자 : " & Format(Now(), "yyyy-MM-dd") &
                                "/c" & cfSub1 &
                                "해당월 : " & Format(MonthPicker.Value, "yyyy년 MM월") &
                                "    사업자 : " & cmbSaup.Text &
                                "    처리여부 : " & pProcess &
                                "/r" & cfSub1 & "Page: /p///pc/n"

            .Header = sc0 & sc1
            sprList.PrintSheet(0)
        End With
    End Sub
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub CheckEvent(bool As Boolean, Optional AllSelect As Boolean = False)
        With sprList.Sheets(0)
            ' Does nothing when there are no rows or no active row, even for select-all.
            If .RowCount = 0 Or .ActiveRowIndex < 0 Then
                Exit Sub
            End If

            ' With a block selection, every row whose cell in the active column is selected gets
            ' the tick. Otherwise only the active row does.
            If AllSelect OrElse IsBlockedSpread(sprList, 0) Then
                Dim i As Integer
                For i = 0 To .RowCount - 1
                    If AllSelect Or .IsSelected(i, .ActiveColumnIndex) Then
                        .Cells(i, .Columns("C").Index).Value = bool
                    End If
                Next
            Else
                .Cells(.ActiveRowIndex, .Columns("C").Index).Value = bool
            End If
        End With
    End Sub

    Private Sub 선택ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 선택ToolStripMenuItem.Click
        CheckEvent(True)
    End Sub

    Private Sub 취소ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 취소ToolStripMenuItem.Click
        CheckEvent(False)
    End Sub

    Private Sub 전체선택ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 전체선택ToolStripMenuItem.Click
        CheckEvent(True, True)
    End Sub

    Private Sub 전체취소ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 전체취소ToolStripMenuItem.Click
        CheckEvent(False, True)
    End Sub

    Private Sub sprList_CellClick(sender As Object, e As CellClickEventArgs) Handles sprList.CellClick
        With sprList.Sheets(0)
            If e.ColumnHeader Then
                ' Tag "1" on the "C" header records that the last click ticked every row, so the
                ' next click clears them all.
                If e.Button = MouseButtons.Left And e.Column = .Columns("C").Index Then
                    Dim headerTag As String = Trim(.ColumnHeader.Cells(0, e.Column).Tag)
                    .ColumnHeader.Cells(0, e.Column).Tag = IIf(headerTag = "1", "", "1")
                    CheckEvent(IIf(headerTag = "1", False, True), True)
                ElseIf e.Button = MouseButtons.Left Then
                    ' Other header columns sort on a left click and open a search on a right
                    ' click.
                    SpreadSort(sprList, e)
                ElseIf e.Button = MouseButtons.Right Then
                    SprSearchShow(sprList, 0, e.Column, .ColumnHeader.Cells(0, e.Column).Text)
                End If
            Else
                ' SetActiveCell_RClick runs before the empty check, and the context menu opens
                ' only on a right click.
                SetActiveCell_RClick(sender, e)
                If .RowCount = 0 Then
                    Exit Sub
                End If
                If e.Button = MouseButtons.Right Then
                    CellContextMenu.Show(Cursor.Position)
                End If
            End If
        End With
    End Sub
    Private Sub sprList_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprList.CellDoubleClick
        With sprList.Sheets(0)
            If .RowCount = 0 Or e.ColumnHeader Then Exit Sub

            ' Opens a detail form for the row's record.
            If TypeOf .Cells(e.Row, .Columns("차트번호").Index).Tag Is emrLtcDrgListRecord Then
                Dim ldrec As emrLtcDrgListRecord = CType(.Cells(e.Row, .Columns("차트번호").Index).Tag, emrLtcDrgListRecord)
                Dim lForm As New frmLtcDRGBatchCheckLoad
                lForm.FirstSetting(ldrec)
                lForm.Show()
                e.Cancel = True 'Spread cell edit prevent
            End If
        End With
    End Sub

    Dim FormLoadChk As Boolean = False
    Private Sub chkAllJinchal_CheckedChanged(sender As Object, e As EventArgs) Handles chkAllJinchal.CheckedChanged
        ' Toggling requeries with or without the doctor filter, but only after Load.
        If FormLoadChk Then
            listLoad()
        End If
    End Sub
End Class
End Namespace
