Namespace dalnoRen
Partial Module modLtcDRGSeek

    ' Parameterised statements on the open connection, in the main database: the values go in as
    ' @p0, @p1, ... in the order given.
    Friend Function ParamCommand(sql As String, ParamArray p() As Object) As MySqlCommand
        If myCon.State <> ConnectionState.Open Then myCon.Open()
        If Trim(WSREC.DBDir) <> "" AndAlso myCon.Database <> WSREC.DBDir Then myCon.ChangeDatabase(WSREC.DBDir)
        Dim cmd As New MySqlCommand(sql, myCon)
        For i As Integer = 0 To p.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, p(i))
        Next
        Return cmd
    End Function

    Friend Function ParamSelect(sql As String, ParamArray p() As Object) As DataTable
        Dim dt As New DataTable
        Using da As New MySqlDataAdapter(ParamCommand(sql, p))
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Friend Function ParamExecute(sql As String, ParamArray p() As Object) As Integer
        Return ParamCommand(sql, p).ExecuteNonQuery()
    End Function

    ' Patient group of a stay: its saved evaluation (ldl_index 0) is read back and graded.
    ' Returns "" when the stay has no evaluation or the grouper refuses the record.
    Friend Function LtcDRGCodeSeek(aKey As Structures.ADRGKey, Startymd As String, Optional ByRef Insertymd As String = "",
                                   Optional ByRef LDRGLine As String = "", Optional ByRef Beginymd As String = "",
                                   Optional nonMessage As Boolean = False) As String
        Dim dt As DataTable = ParamSelect(" SELECT *, " & Decryptsql("ldl_jumin", "ldljumin") & " FROM ltcdrglist " &
                                          " WHERE ldl_saup = @p0 AND ldl_chart = @p1 AND ldl_yuhyung = @p2 " &
                                          " AND ldl_ibymd = @p3 AND ldl_startymd = @p4 " &
                                          " AND ldl_index = '0' AND ldl_dc <> '1' ",
                                          aKey.Saup & "", aKey.Chart & "", aKey.Yuhyung & "", aKey.Ibymd & "", Startymd & "")
        If dt.Rows.Count = 0 Then Return ""
        Dim ldlR As Structures.emrLtcDrgListRecord = ldlReadFromRs(dt.Rows(0))
        dt.Dispose()
        Insertymd = Left(ldlR.inDate, 8)
        Beginymd = ldlR.Beginymd
        Return LtcDRGGroupCode(ldlR, LDRGLine, nonMessage)
    End Function

    ' The record line of the form version (LtcDRGMakingString picks 090/092 by start date) handed to
    ' the grouper; its answer is the group code.
    Friend Function LtcDRGGroupCode(ldlR As Structures.emrLtcDrgListRecord, ByRef LDRGLine As String, nonMessage As Boolean) As String
        Dim code As String = ""
        Dim wError As String = ""
        LDRGLine = LtcDRGMakingString(ldlR, ldlR.YoyangKiho, "")
        Try
            If LtcDRGDllCall(LDRGLine, code, wError) Then Return Trim(Replace(code, vbNullChar, ""))
        Catch ex As Exception
            wError = ex.Message
        End Try
        If Not nonMessage Then Msg("환자군 분류를 할 수 없습니다.!!" & vbCrLf & Trim(Replace(wError, vbNullChar, "")))
        Return ""
    End Function

    ' The pre-090 checklist table (prefix "pne" pnelist, "sep" seplist) that PNELoad/SEPLoad read:
    ' one row per stay, auto 0 adds it. There doctor is 0 and nurse 1 (as PNELoad/SEPLoad read it); etc1
    ' is the end flag, and etc3 '1' marks the row as already in ltcdrglist, where specifySave put it.
    Friend Sub OldListSave(prefix As String, qColumns() As String, auto As Double, ldlR As Structures.emrLtcDrgListRecord, Ymd As String, endFlag As String)
        Dim yn() As String = Split(ldlR.lineText, "/")
        Dim cols As New List(Of String) From {"ymd", "doctor", "tester", "etc1"}
        Dim vals As New List(Of Object) From {Ymd, If(Val(ldlR.Doctor) = 1, 0, 1), ldlR.Tester & "", endFlag}
        For i As Integer = 0 To qColumns.Length - 1
            cols.Add(qColumns(i))
            vals.Add(If(i <= UBound(yn) AndAlso yn(i) = "Y", 1, 0))
        Next
        Dim sign As Object = If(Val(EMRSignAuto) > 0, CObj(EMRSignAuto), DBNull.Value)
        Dim sql As String
        If auto = 0 Then
            cols.AddRange({"chart", "yuhyung", "ibymd", "startymd", "suname", "sex", "nai", "byungsil", "enctype", "inuser", "insign"})
            vals.AddRange({ldlR.Chart & "", ldlR.Yuhyung & "", ldlR.Ibymd & "", ldlR.Startymd & "", ldlR.Suname & "", ldlR.Sex & "",
                           ldlR.Nai & "", ldlR.Byungsil & "", WSREC.Setup237 & "", LusrR.ID & "", sign})
            sql = " INSERT INTO " & prefix & "list (" & String.Join(", ", cols.Select(Function(c) prefix & "_" & c)) &
                  ", " & prefix & "_jumin, " & prefix & "_indate, " & prefix & "_dc, " & prefix & "_etc3) VALUES (" &
                  String.Join(", ", cols.Select(Function(c, i) "@p" & i)) & ", " & Encryptsql(ldlR.Jumin) &
                  ", DATE_FORMAT(now(),'%Y%m%d%H%i%s'), '0', '1') "
        Else
            cols.AddRange({"upuser", "upsign"})
            vals.AddRange({LusrR.ID & "", sign})
            sql = " UPDATE " & prefix & "list SET " & String.Join(", ", cols.Select(Function(c, i) prefix & "_" & c & " = @p" & i)) &
                  ", " & prefix & "_update = DATE_FORMAT(now(),'%Y%m%d%H%i%s') WHERE " & prefix & "_auto = @p" & cols.Count
            vals.Add(auto)
        End If
        ParamExecute(sql, vals.ToArray())
    End Sub

End Module
End Namespace
