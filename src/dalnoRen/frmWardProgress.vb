' Loads type 'A' progress notes for one saup and chart between two dates from the progressnote
' table, skipping rows whose prog_dc is '1', and fills the sprProgress grid with one row per note.
' ProgressRead resolves each writer's name through userNameSeek, or doctorNameSeek as a fallback.
' It sets each row's height to fit its text.
Imports cspModComSpread
Imports cspModCommon

Namespace dalnoRen
Public Class frmWardProgress

    Public Sub New()

        ' Windows Form 디자이너에 필요한 호출입니다.
        InitializeComponent()
        SpreadSetCursor(Me)
        Me.sprProgress.Sheets(0).RowCount = 0

    End Sub

    Private Sub frmWardProgress_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Function EscapeSql(ByVal value As String) As String
        ' A Nothing value becomes an empty string first, and the escaped result is placed inside
        ' single-quoted SQL literals.
        Return MySqlConnector.MySqlHelper.EscapeString(If(value, ""))
    End Function

    Public Sub ProgressRead(ByVal Saup As String, ByVal Chart As String, ByVal Symd As String, ByVal Eymd As String)
        Dim myTable As DataTable
        Dim SQL As String
        Dim i As Int32
        Dim predate As String = ""

        Dim ymd As String
        Dim Dept As String
        Dim uSer As String
        Dim writerName As String
        Dim writeTime As String

        With Me.sprProgress.Sheets(0)
            ' Clearing first means a query with no rows leaves the grid empty rather than showing
            ' the previous chart.
            .RowCount = 0

            SQL = " SELECT prog_auto, prog_ymd, prog_dup, prog_time, prog_progress, prog_username, prog_jinchal, prog_indate, prog_rtf "
            SQL = SQL & " FROM progressnote "
            SQL = SQL & " WHERE prog_gubun = 'A' "
            SQL = SQL & " AND prog_saup = '" & EscapeSql(Saup) & "' "
            SQL = SQL & " AND prog_chart = '" & EscapeSql(Chart) & "' "
            SQL = SQL & " AND prog_ymd >= '" & EscapeSql(Symd) & "' "
            SQL = SQL & " AND prog_ymd <= '" & EscapeSql(Eymd) & "' "
            SQL = SQL & " AND prog_dc <> '1' "
            ' Date descending with dup ascending keeps each day's notes together, which the date
            ' grouping in the loop relies on.
            SQL = SQL & " ORDER BY prog_ymd DESC, prog_dup ASC "
            myTable = My_SELECT(myCon, SQL, WSREC.DBDir)

            If myTable.Rows.Count = 0 Then
                myTable = Nothing
                Exit Sub
            End If

            i = 0
            predate = ""

            With Me.sprProgress.Sheets(0)
                .RowCount = myTable.Rows.Count

                For Each myRow As DataRow In myTable.Rows
                    ' Yields to the message loop on each row so the form stays responsive while
                    ' large result sets fill the grid.
                    Application.DoEvents()

                    ymd = Trim$(myRow.Item("prog_ymd") & "")
                    Dept = Trim$(myRow.Item("prog_jinchal") & "")
                    uSer = Trim$(myRow.Item("prog_username") & "")

                    ' Uses the first four characters of prog_time; if blank, it uses characters 9
                    ' to 12 of prog_indate.
                    writeTime = Microsoft.VisualBasic.Left(Trim$(myRow.Item("prog_time") & ""), 4)
                    If Trim(writeTime) = "" Then
                        writeTime = Mid(Trim$(myRow.Item("prog_indate") & ""), 9, 4)
                    End If

                    ' When there is no user name or it resolves to blank, the writer falls back to
                    ' doctorNameSeek using the department and date.
                    If uSer <> "" Then
                        writerName = userNameSeek(uSer)
                        If Trim(writerName) = "" Then
                            writerName = doctorNameSeek(Dept, ymd)
                        End If
                    Else
                        writerName = doctorNameSeek(Dept, ymd)
                    End If

                    ' The date and time cell is filled only on the first row of each day. For
                    ' example, time "930" becomes 930 and is formatted as "09:30".
                    If predate <> ymd Then
                        .Cells(i, .Columns("작성일자").Index).Value = Format(Val(ymd), "0000-00-00") & " " & Format(Val(writeTime), "00:00")
                        predate = ymd
                    End If

                    ' The RTF text is shown when present; otherwise the plain progress text is
                    ' shown.
                    .Cells(i, .Columns("경과기록").Index).Value = IIf(Trim$(myRow.Item("prog_rtf") & "") = "", Trim$(myRow.Item("prog_progress") & ""), Trim$(myRow.Item("prog_rtf") & ""))
                    .Cells(i, .Columns("작성자").Index).Value = writerName
                    .Cells(i, .Columns("일자").Index).Value = Format(Val(ymd), "0000-00-00")
                    .Cells(i, .Columns("Auto").Index).Value = myRow.Item("prog_auto")
                    .Cells(i, .Columns("dup").Index).Value = myRow.Item("prog_dup")
                    i = i + 1
                Next

                ' Runs after all rows are filled so each height reflects the final cell contents.
                For i = 0 To .RowCount - 1
                    .Rows(i).Height = .GetPreferredRowHeight(i)
                Next
            End With

            myTable = Nothing

        End With

    End Sub
End Class
End Namespace
