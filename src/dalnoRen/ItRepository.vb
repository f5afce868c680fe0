' Finds the admission for a chart that comes just before the given ibYmd and shares the same
' it_fymd, and returns its it_ibymd and it_teymd.
Imports cspModCommon
Imports MySql.Data.MySqlClient

Namespace dalnoRen
Public Class ItRepository
    Public Shared Function GetPreIbwonInfo(chart As String, ibYmd As String, fymd As String) As (ibYmd As String, teYmd As String)
        Dim sql As String = String.Format(" 
SELECT it_ibymd, it_teymd FROM it 
WHERE it_chart = '{0}'
AND it_ibymd < '{1}'
AND it_fymd = '{2}'
ORDER BY it_ibymd DESC 
LIMIT 1", MySqlHelper.EscapeString(chart & ""), MySqlHelper.EscapeString(ibYmd & ""), MySqlHelper.EscapeString(fymd & ""))

        Using dt = modCommon.My_SELECT(modCommon.myCon, sql, modCommon.WSREC.DBDir)
            ' When no row is found, both tuple members are Nothing. Otherwise they are trimmed,
            ' and a null column becomes an empty string.
            If dt.Rows.Count > 0 Then
                With dt.Rows(0)
                    Return (Trim(.Item("it_ibymd") & ""), Trim(.Item("it_teymd") & ""))
                End With
            Else
                Return (Nothing, Nothing)
            End If
        End Using
    End Function

End Class
End Namespace
