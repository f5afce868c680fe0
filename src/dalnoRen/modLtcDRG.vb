' Builds query helpers that format date strings and look up a patient's most recent admission
' codes from bsh, passing every caller value through EscapeSql before it goes into the SQL text.
Option Explicit On

Imports cspModCommon

Namespace dalnoRen
Partial Module modLtcDRG
    Public LDRGAppPath As String
    Public EMRSignAuto As String
    Friend DrgCodeValue As String


    Friend Function Set_Date(ByVal Ymd As String) As Object
        ' Val keeps only the leading digits, so 12345678 formats as 1234-56-78; that fails IsDate,
        ' and Nothing is returned.
        If IsDate(Format(Val(Ymd), "0000-00-00")) Then
            Set_Date = Format(Val(Ymd), "0000-00-00")
        Else
            Set_Date = Nothing
        End If
    End Function

    Friend Function ibwonJinchalSeek(ByVal Chart As String, ByVal Ibymd As String, ByVal Ymd As String) As String
        Dim rs As DataTable
        Dim SQL As String

        Dim Code1 As String
        Dim Code2 As String

        Code1 = ""
        Code2 = ""

        SQL = " SELECT bsh_jinchal, bsh_sayu, bsh_bscode FROM bsh "
        SQL = SQL & " WHERE bsh_chart = '" & EscapeSql(Chart) & "' "
        SQL = SQL & " AND bsh_ibymd = '" & EscapeSql(Ibymd) & "' "
        SQL = SQL & " AND bsh_ymd <= '" & EscapeSql(Ymd) & "' "
        ' Descending order puts the latest bsh_ymd on or before Ymd at row 0.
        SQL = SQL & " ORDER BY bsh_ymd DESC "

        rs = My_SELECT(myCon, SQL, WSREC.DBDir)

        If rs.Rows.Count > 0 Then
            Code1 = Trim$(rs.Rows(0)!bsh_jinchal & "")
            Code2 = Trim$(rs.Rows(0)!bsh_bscode & "")
        End If
        rs = Nothing

        ' Empty when no row matches; otherwise both trimmed codes are joined with no separator.
        Return Code1 & Code2
    End Function

    Private Function EscapeSql(ByVal Value As String) As String
        If Value Is Nothing Then Return Value
        ' Backslashes and single quotes are each doubled, so O'x becomes O''x.
        Return Value.Replace("\", "\\").Replace("'", "''")
    End Function

End Module
End Namespace
