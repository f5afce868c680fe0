' Loads one chart's nursing records from the MySQL ns table into the sprWardNs grid, either for a
' stored date range or as the result of a keyword search. nsList saves the chart and range in the
' public fields before nsLoad reads them. Ctrl+F instead passes nsLoad as a delegate to an
' external keyword-search object, which calls it back with its own dates and keywords. Keyword
' results show matched text as rich text in the two content columns.
Imports cspModCommon
Imports MySql.Data.MySqlClient

Namespace dalnoRen
Public Class frmWardNs
    Public Symd As String
    Public Eymd As String
    Public Chart As String

    Public Sub firstSetting()
        ComNameSeek()
    End Sub

    Public Sub nsList(sChart As String, sSymd As String, sEymd As String)
        Chart = sChart
        Symd = sSymd
        Eymd = sEymd

        nsLoad()
    End Sub

    Private Delegate Sub nsDelegate(sDt As Date, eDt As Date, ListKeyWord As List(Of String))
    Private Sub nsLoad(Optional sDt As Date = Nothing, Optional eDt As Date = Nothing, Optional ListKeyWord As List(Of String) = Nothing)
        Dim SQL As String
        Dim nsDt As DataTable
        Dim i As Integer
        Dim sDate As String, sTime As String, sNeyong1 As String, sNeyong2 As String
        Dim sNurse As String
        Dim OldDate As String = ""

        ' Builds one LIKE term per keyword, joined with OR. For example, keywords "a" and "b" on
        ' ns_neyong1 give (ns_neyong1 LIKE '%a%' OR ns_neyong1 LIKE '%b%'). It reads ListKeyWord,
        ' so it is only called inside the non-Nothing branch.
        Dim WhereStr = Function(FieldName As String) "(" & FieldName & " LIKE '%" & Join(ListKeyWord.Select(Function(k) MySqlHelper.EscapeString(k & "")).ToArray, "%' OR " & FieldName & " LIKE '%") & "%') "

        ' The grid is cleared first, so an empty result leaves it blank.
        sprWardNs.ActiveSheet.RowCount = 0
        SQL = String.Format("SELECT ns_ymd, ns_time, ns_neyong1, ns_neyong2, ns_nurse, ns_etc4 FROM ns 
                WHERE ns_chart = '{0}' 
                AND ns_dc <> '1' ", MySqlHelper.EscapeString(Chart & ""))


        ' A keyword list means the delegate path. The range then comes from sDt and eDt as
        ' yyyyMMdd rather than from Symd and Eymd.
        If Not ListKeyWord Is Nothing Then
            SQL &= String.Format(" AND ns_ymd >= '{0:yyyyMMdd}' 
                      AND ns_ymd <= '{1:yyyyMMdd}'
                      AND ({2} OR 
                           {3}
                          ) ",
            sDt, eDt, WhereStr("ns_neyong1"), WhereStr("ns_neyong2"))
        Else
            SQL &= String.Format(" AND ns_ymd >= '{0}'
                      AND ns_ymd <= '{1}' ", MySqlHelper.EscapeString(Symd & ""), MySqlHelper.EscapeString(Eymd & ""))
        End If

        ' Rows with ns_etc2 filled and ns_etc3 = '0' are excluded unless Setup153 is "Y" and
        ' BaseListR.전송간호기록 is True.
        If UCase(WSREC.Setup153) = "Y" Then
            If BaseListR.전송간호기록 = False Then
                SQL = SQL & " AND NOT ( ns_etc2 <> '' AND ns_etc3 = '0' ) "
            End If
        Else
            SQL = SQL & " AND NOT ( ns_etc2 <> '' AND ns_etc3 = '0' ) "
        End If
        SQL = SQL & " ORDER BY ns_ymd " & If(WSREC.listAscending, "ASC", "DESC") & ", ns_time DESC, ns_dup ASC "

        nsDt = My_SELECT(myCon, SQL, "")
        If nsDt.Rows.Count = 0 Then
            nsDt = Nothing : Exit Sub
        End If

        i = -1
        With sprWardNs.ActiveSheet
            sprWardNs.SuspendLayout()
            For Each DR As DataRow In nsDt.Rows
                sDate = Trim(DR("ns_ymd") & "")
                sTime = Trim(DR("ns_time") & "")
                sNeyong1 = Trim(DR("ns_neyong1") & "")
                sNeyong2 = Trim(DR("ns_neyong2") & "")
                sNurse = Trim(DR("ns_nurse") & "")
                Dim Etc4 = Trim(DR("ns_etc4") & "")

                i = i + 1

                If .RowCount <= i Then .RowCount += 100

                ' The date is written only on the first row of each date run, so later records
                ' from the same day leave column 0 blank. An eight-digit value is shown with
                ' dashes after the fourth and sixth digits.
                If Trim(OldDate) <> Trim(sDate) Then
                    .Cells(i, 0).Value = Format(myVal(sDate), "0000-00-00")
                    OldDate = Trim(sDate)
                End If

                .Cells(i, 1).Value = Format(myVal(sTime), "00:00")
                If Trim(Etc4) = "1" Then .Cells(i, 1).BackColor = Color.FromArgb(255, 128, 128)
                If Not ListKeyWord Is Nothing Then
                    ' Static, so one rich-text cell type is created once and shared by every
                    ' highlighted cell on every later call.
                    Static richCellType As FarPoint.Win.Spread.CellType.RichTextCellType = New FarPoint.Win.Spread.CellType.RichTextCellType With {.Multiline = True, .WordWrap = True}

                    .Cells(i, .Columns("간호문제").Index).CellType = richCellType
                    .Cells(i, .Columns("간호문제").Index).Value = clsSelectionTextColor.GetRTF_FromText(sNeyong1, ListKeyWord.ToArray, Nothing)
                    .Cells(i, .Columns("간호활동").Index).CellType = richCellType
                    .Cells(i, .Columns("간호활동").Index).Value = clsSelectionTextColor.GetRTF_FromText(sNeyong2, ListKeyWord.ToArray, Nothing)
                Else
                    .Cells(i, .Columns("간호문제").Index).Value = Trim(sNeyong1)
                    .Cells(i, .Columns("간호활동").Index).Value = Trim(sNeyong2)
                End If

                .Cells(i, 4).Value = Trim(sNurse)
            Next

            .RowCount = .GetLastNonEmptyRow() + 1
            sprWardNs.ResumeLayout()
            ' Row heights are measured after ResumeLayout so the wrapped content is sized.
            ' DoEvents keeps the form responsive during long lists.
            For i = 0 To .RowCount - 1
                .Rows(i).Height = .GetPreferredRowHeight(i, True)
                DoEvents(50)
            Next
        End With

        nsDt.Dispose() : nsDt = Nothing
    End Sub

    Private Sub sprWardNs_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles sprWardNs.KeyDown
        If e.Control AndAlso e.KeyCode = Keys.F Then
            Dim keyWordSearch = DllReflection("ComPublic.dll", "clsKeyWord")
            ' Static keeps a single delegate to nsLoad for reuse by later Ctrl+F searches.
            Static nsLoadDelegate As nsDelegate = New nsDelegate(AddressOf nsLoad)
            keyWordSearch.Search(Ymd:=Format(Date.Now, "yyyyMMdd"), PopUpCtrl:=sprWardNs, myDelegate:=nsLoadDelegate)
        End If
    End Sub
End Class
End Namespace
