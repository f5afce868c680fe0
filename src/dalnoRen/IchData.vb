Namespace dalnoRen
Public Class IchData
    ' One stay row of ich; a column left out of the select list stays empty.
    Public Structure Model
        Public ch_saup As String
        Public ch_chart As String
        Public ch_yuhyung As String
        Public ch_ibymd As String
        Public ch_startymd As String
        Public endymd As String
    End Structure

    ' columns is the select list; where holds the conditions, each beginning with AND.
    Public Shared Function GetList(columns As String, where As String) As List(Of Model)
        Dim items As New List(Of Model)
        Dim sql As String = " SELECT " & columns & " FROM ich WHERE ch_dc <> '1' " & where

        Using dt = modCommon.My_SELECT(modCommon.myCon, sql, modCommon.WSREC.DBDir)
            For Each dr As DataRow In dt.Rows
                Dim col = Function(name As String) If(dt.Columns.Contains(name), Trim(dr(name) & ""), "")
                items.Add(New Model With {.ch_saup = col("ch_saup"), .ch_chart = col("ch_chart"), .ch_yuhyung = col("ch_yuhyung"),
                                          .ch_ibymd = col("ch_ibymd"), .ch_startymd = col("ch_startymd"), .endymd = col("ch_endymd")})
            Next
        End Using
        Return items
    End Function

    ' The first matching stay, or an empty one.
    Public Shared Function GetModel(columns As String, where As String) As Model
        Return GetList(columns, where & " LIMIT 1").FirstOrDefault()
    End Function

End Class
End Namespace
