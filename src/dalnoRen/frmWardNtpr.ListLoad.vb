' Shows the nursing records for one chart and date range in the sprWardNtpr grid. ntprList stores
' the chart and dates in form fields, then ntprLoad clears the grid, queries nstpr and hands up to
' 15 rows to ntprDisplay.
Imports cspModCommon
Imports MySql.Data.MySqlClient

Namespace dalnoRen
Partial Public Class frmWardNtpr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 이니셜값 지정
    ''' </summary>
    Public Sub firstSetting()
        Call ComNameSeek()

    End Sub


    ''' <summary>
    ''' 전송된 환자에 대한 간호관련 리스트
    ''' </summary>
    Public Sub ntprList(ByVal sChart As String, ByVal sSymd As String, ByVal sEymd As String)

        ' ntprLoad reads these fields, not parameters, so they must be set before it runs.
        Chart = sChart
        Symd = sSymd
        EndDate = sEymd

        Call ntprLoad()

    End Sub

    ''' <summary>
    ''' 간호사정 리스트
    ''' </summary>
    Private Sub ntprLoad()
        Dim i As Integer = 0
        Dim sql As String

        With sprWardNtpr.ActiveSheet
            ' Only these bands of cells are cleared, so rows between them keep their content.
            .ClearRange(0, 0, 12, .ColumnCount - 1, True)
            .ClearRange(14, 0, 16, .ColumnCount - 1, True)
            .ClearRange(18, 0, 28, .ColumnCount - 1, True)
            .ClearRange(30, 0, 32, .ColumnCount - 1, True)
            .ClearRange(34, 0, 34, .ColumnCount - 1, True)
            .ClearRange(36, 0, 37, .ColumnCount - 1, True)
            .ClearRange(39, 0, 39, .ColumnCount - 1, True)
        End With

        sql = " SELECT * FROM nstpr "
        ' Each value is escaped before it goes inside the quoted literal.
        sql += " WHERE ntpr_chart = '" & SqlText(Chart) & "' "
        sql += " AND ntpr_ymd >= '" & SqlText(Symd) & "' "
        sql += " AND ntpr_ymd <= '" & SqlText(EndDate) & "' "
        ' The sort order decides which 15 records are shown when more match.
        sql += " ORDER BY ntpr_ymd " & If(WSREC.listAscending, "ASC", "DESC") & " "

        Dim dt As DataTable = My_SELECT(myCon, sql, "")
        ' With no match, the grid stays cleared.
        If dt.Rows.Count = 0 Then
            dt = Nothing
            Exit Sub
        End If

        For Each Ro As DataRow In dt.Rows
            ' i is the zero-based slot; with 20 matches, only slots 0 to 14 are filled.
            Call ntprDisplay(Ro, i)
            i += 1
            If i >= 15 Then Exit For
        Next

        dt = Nothing

    End Sub

    Private Shared Function SqlText(ByVal value As String) As String
        ' Nothing becomes an empty string before escaping.
        Return MySqlHelper.EscapeString(If(value, ""))
    End Function

End Class
End Namespace
