' Reads the intake records for a chart from nsiosheet over an inclusive date range and returns one
' NsIoSheetModel for each row.
Imports cspModCommon
Imports MySql.Data.MySqlClient

Namespace dalnoRen
Public Class NsIoSheetRepository
    Friend Shared Function GetList영양섭취(chart As String, symd As String, eymd As String) As List(Of NsIoSheetModel)
        ' Rows with io_dc '1' are excluded, and only the listed io_in_index codes are kept. Newest
        ' dates come first, then shift and time, with index descending. Appending "" turns Nothing
        ' arguments into empty strings before they are escaped.
        Dim sql As String = String.Format(" 
SELECT io_ymd, io_shift, io_time, io_nurse, io_in_index, io_in_dietcc, io_in_water, io_in_fluidcc, io_in_dietcal, io_in_etccc, io_in_etccal, io_in_fluid 
FROM nsiosheet 
WHERE io_chart = '{0}' 
AND io_ymd >= '{1}' 
AND io_ymd <= '{2}' 
AND io_dc <> '1' 
AND io_in_index IN ('O', 'L', 'G', 'P', 'F', 'N', 'J') 
ORDER BY io_ymd DESC, io_shift, io_time, io_in_index DESC ", MySqlHelper.EscapeString(chart & ""), MySqlHelper.EscapeString(symd & ""), MySqlHelper.EscapeString(eymd & ""))

        Using dr As MySqlDataReader = modCommon.MyReader(modCommon.myCon, sql, modCommon.WSREC.DBDir)
            ' With no matching rows, the result is an empty list, never Nothing.
            Dim list = New List(Of NsIoSheetModel)
            While dr.Read
                list.Add(New NsIoSheetModel(dr))
            End While

            Return list
        End Using
    End Function

End Class
End Namespace
