' Module-level helpers that mostly look up single values in MySQL tables through My_SELECT and
' My_EXECUTE on the shared connection myCon, against the database named by WSREC.DBDir. Each
' lookup builds its SQL by concatenation, escaping each value with MySqlHelper.EscapeString, reads
' the first returned row, and falls back to 0, False or an empty string when no row comes back.
' EMRSignRequest stores a captured signature image and then calls esAutoSeek, which reads
' LAST_INSERT_ID on that same connection, so the two must run back to back. The remaining members
' are form helpers: year and month combo filling, focus highlighting and radio-group reading, plus
' a query that unions monthly treatment tables across a date range.
Imports FarPoint.Win
Imports System.Text
Imports DevComponents.DotNetBar.Controls
Imports System.IO
Imports cspModCommon
Imports cspVarSetup
Imports MySql.Data.MySqlClient

Namespace dalnoRen
Partial Module modLtcDRG


    ''' <summary>
    ''' Returns pne_auto for the first pnelist row matching the four key values whose pne_dc is not
    ''' '1', or 0 when there is none. Through the ByRef parameters it also hands back who entered
    ''' the row and when. When there is no row, or a stored value is blank, those fall back to the
    ''' current user's ID and the server time, so the caller always gets values it can write.
    ''' </summary>
    Friend Function pneAutoSeek(ByVal Chart As String, ByVal Yuhyung As String, ByVal Ibymd As String, _
                         ByVal Startymd As String, Optional ByRef inUser As String = "", Optional ByRef inDate As String = "") As Double

        Dim SQL As String
        Dim DT As DataTable

        Dim ReturnValue As Double

        SQL = " SELECT pne_auto, pne_inuser, pne_indate, pne_insign FROM pnelist"
        SQL = SQL & " WHERE pne_chart = '" & MySqlHelper.EscapeString(Chart & "") & "' "
        SQL = SQL & " AND pne_yuhyung = '" & MySqlHelper.EscapeString(Yuhyung & "") & "' "
        SQL = SQL & " AND pne_ibymd = '" & MySqlHelper.EscapeString(Ibymd & "") & "' "
        SQL = SQL & " AND pne_startymd = '" & MySqlHelper.EscapeString(Startymd & "") & "' "
        SQL = SQL & " AND pne_dc <> '1' "
        DT = My_SELECT(myCon, SQL, WSREC.DBDir)

        ' A result of 0 is how callers can tell that no live row exists for this key.
        If DT.Rows.Count = 0 Then
            ReturnValue = 0
            inUser = modLtcDRGSeek.LusrR.ID
            inDate = ServerTimeSeek()
        Else
            ReturnValue = DT.Rows(0)("pne_auto")
            inUser = Trim(DT.Rows(0)("pne_inuser") & "")
            If Trim(inUser) = "" Then inUser = modLtcDRGSeek.LusrR.ID
            inDate = Trim(DT.Rows(0)("pne_indate") & "")
            If Trim(inDate) = "" Then inDate = ServerTimeSeek()
        End If

        DT = Nothing

        Return ReturnValue

    End Function

    ''' <summary>
    ''' Does the same lookup as pneAutoSeek against seplist and returns sep_auto, or 0 when no live
    ''' row exists.
    ''' </summary>
    Public Function sepAutoSeek(ByVal Chart As String, ByVal Yuhyung As String, ByVal Ibymd As String, _
                         ByVal Startymd As String, Optional ByVal inUser As String = "", Optional ByVal inDate As String = "") As Double

        Dim SQL As String
        Dim DT As DataTable

        Dim ReturnValue As Double

        SQL = " SELECT sep_auto, sep_inuser, sep_indate, sep_insign FROM seplist"
        SQL = SQL & " WHERE sep_chart = '" & MySqlHelper.EscapeString(Chart & "") & "' "
        SQL = SQL & " AND sep_yuhyung = '" & MySqlHelper.EscapeString(Yuhyung & "") & "' "
        SQL = SQL & " AND sep_ibymd = '" & MySqlHelper.EscapeString(Ibymd & "") & "' "
        SQL = SQL & " AND sep_startymd = '" & MySqlHelper.EscapeString(Startymd & "") & "' "
        SQL = SQL & " AND sep_dc <> '1' "
        DT = My_SELECT(myCon, SQL, WSREC.DBDir)

        If DT.Rows.Count = 0 Then
            ReturnValue = 0
            inUser = modLtcDRGSeek.LusrR.ID
            inDate = ServerTimeSeek()
        Else
            ReturnValue = DT.Rows(0)("sep_auto")
            inUser = Trim(DT.Rows(0)("sep_inuser") & "")
            If Trim(inUser) = "" Then inUser = modLtcDRGSeek.LusrR.ID
            inDate = Trim(DT.Rows(0)("sep_indate") & "")
            If Trim(inDate) = "" Then inDate = ServerTimeSeek()
        End If

        DT = Nothing

        Return ReturnValue

    End Function
    ''' <summary>
    ''' Opens the external signature capture from cspEMRAuth.dll and returns its result. If an image
    ''' file is produced, the file is stored as a new row in the esTbl table. A composite signature
    ''' id is then built into EMRSignAuto and copied to rtEMRSignAuto.
    ''' </summary>
    Public Function EMRSignRequest(signFile As String, esTbl As String, Program As String,
                          Ymd As String, usrR As clsVarSetup.userRecord, Optional inMessage As String = "",
                          Optional ByRef rtEMRSignAuto As String = Nothing) As Boolean

        Dim SQL As String = ""
        ' The image path is always rebuilt under BasePath\tmp from inMessage, so the signFile
        ' value passed in is not used.
        signFile = BasePath & "\tmp\" & "emr" & inMessage & "newsign.jpg"

        ' Deleting a leftover file first matters because File.Exists below is the only test of
        ' whether a new signature was captured; an old image would otherwise be stored again.
        If Dir(signFile) <> "" Then Call Kill(signFile)

        EMRSignRequest = DllReflection("cspEMRAuth.dll", "clsEMRAuth").EMRSignRequest(signFile, BasePath)

        ' EMRSignAuto stays 0 when no image file exists after the capture call.
        EMRSignAuto = 0
        If File.Exists(signFile) Then

            Dim barray As Byte() = File.ReadAllBytes(signFile)
            Try
                ' es_auto is given as NULL so the table assigns a new auto id, which
                ' LAST_INSERT_ID can then return. The image bytes are embedded as a literal by
                ' Blob_To_Str.
                SQL = " REPLACE INTO " & esTbl & " "
                SQL = SQL & " ( es_auto, es_date, es_program, es_user, es_computer, es_usernmae, es_sign, es_cert, es_etc1, es_etc2, es_etc3, es_etc4, es_etc5 ) "
                SQL = SQL & " VALUES ( "
                SQL = SQL & " NULL, DATE_FORMAT(now(),'%Y%m%d%H%i%s'), '" & MySqlHelper.EscapeString(Program & "") & "', '" & MySqlHelper.EscapeString(usrR.ID & "") & "', '" & MySqlHelper.EscapeString(COMNAME & "") & "', '" & MySqlHelper.EscapeString(usrR.Name & "") & "', " & Blob_To_Str(barray) & ", '', '', '', '', '', '' ) "
                Call My_EXECUTE(myCon, SQL, WSREC.DBDir)

            Catch ex As Exception

                ' A failed REPLACE is logged and the request fails with EMRSignAuto at 0, as the id
                ' lookup below would return an earlier insert's id.
                ErrLog2(SQL, True)
                Return False

            End Try

            Dim esAuto As Double
            ' This must run right after the REPLACE on the same connection, since LAST_INSERT_ID
            ' is tracked per connection.
            esAuto = esAutoSeek(esTbl)

            ' The id is the first six characters of Ymd followed by the auto id padded to ten
            ' digits; an auto id of 42 gives those six characters plus 0000000042.
            EMRSignAuto = Left(Ymd, 6) & Format(Val(esAuto), "0000000000")
            rtEMRSignAuto = EMRSignAuto

        End If

    End Function
    ''' <summary>
    ''' Returns the last auto id generated on myCon, or 0 when the query yields no row. The FROM
    ''' clause with LIMIT 1 only produces a row while esTbl holds at least one row.
    ''' </summary>
    Friend Function esAutoSeek(ByVal esTbl As String) As Double

        Dim DT As DataTable = Nothing
        Dim SQL As String = ""

        Try
            SQL = " SELECT LAST_INSERT_ID() AS esauto FROM " & esTbl & " "
            SQL = SQL & " LIMIT 1 "
            DT = My_SELECT(myCon, SQL, WSREC.DBDir)

        Catch ex As Exception

            ErrLog2(SQL, True)

        End Try

        ' The query names the column esauto and the read uses esAuto; the DataTable column lookup
        ' still finds it.
        If DT.Rows.Count = 0 Then
            esAutoSeek = 0
        Else
            esAutoSeek = DT.Rows(0)("esAuto")
        End If

        DT = Nothing

    End Function

    ''' <summary>
    ''' 입원종료일자-입원일자 + 1
    ''' </summary>
    Public Function IbwonTermSeek(ByVal Saup As String, ByVal Chart As String, ByVal Yuhyung As String, ByVal Ibymd As String, ByVal Startymd As String) As Long
        '입원종료일자-입원일자 + 1

        Dim SQL As String

        ' Reads the end date of the matching ich row. The count is then taken from Startymd, not
        ' Ibymd, and both ends are included.
        SQL = " SELECT ch_endymd FROM ich "
        SQL = SQL & " WHERE ch_saup = '" & MySqlHelper.EscapeString(Saup & "") & "' "
        SQL = SQL & " AND ch_chart = '" & MySqlHelper.EscapeString(Chart & "") & "' "
        SQL = SQL & " AND ch_yuhyung = '" & MySqlHelper.EscapeString(Yuhyung & "") & "' "
        SQL = SQL & " AND ch_ibymd = '" & MySqlHelper.EscapeString(Ibymd & "") & "' "
        SQL = SQL & " AND ch_startymd = '" & MySqlHelper.EscapeString(Startymd & "") & "' "

        Dim DT As DataTable

        DT = My_SELECT(myCon, SQL, WSREC.DBDir)

        ' No ich row gives 0. An end date that does not form a valid date gives 7.
        If DT.Rows.Count = 0 Then
            IbwonTermSeek = 0
        Else
            Dim Ymd As String
            Ymd = Trim(DT.Rows(0)("ch_endymd") & "")

            If Not IsDate(Format(Val(Ymd), "0000-00-00")) Then
                IbwonTermSeek = 7
            Else
                ' Format(Val(x), "0000-00-00") turns an eight-digit yyyymmdd value into a dashed
                ' date string. Adding 1 counts both end days, so a start and end on the same day
                ' give 1 and two days apart give 3.
                IbwonTermSeek = DateDiff("d", Format(Val(Startymd), "0000-00-00"), Format(Val(Ymd), "0000-00-00")) + 1
            End If
        End If

        DT = Nothing

        Return IbwonTermSeek

    End Function

    ''' <summary>
    ''' 이미 등록된 인증서인지 체크
    ''' </summary>
    ''' <param name="ecTable">테이블</param>
    ''' <param name="decryptionData">인증서 내용</param>
    Public Function certAddedCheck(ByVal ecTable As String, ByVal Saup As String, ByVal Chart As String,
                                   ByVal Ymd As String, ByVal eAuto As Double, ByVal ecIndex As String,
                                   ByVal ecCode As String, ByVal decryptionData As String, Optional ByVal certUser As String = "") As Boolean

        Dim SQL As String

        ' The optional filters are left out to widen the match. When eAuto is 0, rows are matched
        ' for any ec_eauto; when certUser is blank, rows are matched for any user.
        SQL = " SELECT * FROM " & ecTable & " "
        SQL = SQL & " WHERE ec_saup = '" & MySqlHelper.EscapeString(Saup & "") & "' "
        SQL = SQL & " AND ec_chart = '" & MySqlHelper.EscapeString(Chart & "") & "' "
        SQL = SQL & " AND ec_ymd = '" & MySqlHelper.EscapeString(Ymd & "") & "' "
        If eAuto <> 0 Then SQL = SQL & " AND ec_eauto = " & eAuto & " "
        SQL = SQL & " AND ec_index = '" & MySqlHelper.EscapeString(ecIndex & "") & "' "
        SQL = SQL & " AND ec_code = '" & MySqlHelper.EscapeString(ecCode & "") & "' "
        SQL = SQL & " AND ec_decryption = '" & MySqlHelper.EscapeString(decryptionData & "") & "' "
        If Trim(certUser) <> "" Then
            SQL = SQL & " AND ec_user = '" & MySqlHelper.EscapeString(certUser & "") & "' "
        End If
        SQL = SQL & " AND ec_dc <> '1' "
        Dim DT As DataTable
        DT = My_SELECT(myCon, SQL, WSREC.DBDir)

        ' Only existence is tested; True means a live row (ec_dc not '1') with the same decrypted
        ' content is already stored.
        If DT.Rows.Count = 0 Then
            certAddedCheck = False

        Else
            certAddedCheck = True

        End If

    End Function

    ''' <param name="Str">변환 문자열</param>
    ''' <param name="Style">스타일</param>
    Friend Function vbFormat(ByVal Str As String, ByVal Style As String)

        ' A value that evaluates to zero is returned formatted only when the result still reads as
        ' a number; otherwise an empty string comes back.
        If Val(Str) = 0 Then
            Return IIf(IsNumeric(Format(Val(Str), Style)), Format(Val(Str), Style), "")
        Else
            ' Text without a period that parses as a date is formatted as a date; anything else is
            ' formatted as a number. For example, 1 with style "00" is not a date and becomes
            ' "01".
            If InStr(Str, ".") = 0 AndAlso IsDate(Str) Then
                Return Format(CDate(Str), Style)
            Else
                Return Format(Val(Str), Style)
            End If
        End If

    End Function

    ''' <summary>
    ''' 콤보 년월 셋
    ''' </summary>
    ''' <param name="cmbYy">콤보박스</param>
    ''' <param name="cmbMm">콤보박스</param>
    ''' <param name="Ymd">날짜</param>
    Public Sub YmComboSet(ByVal cmbYy As ComboBoxEx, ByVal cmbMm As ComboBoxEx, ByVal Ymd As String)

        Dim MaxY As Integer
        Dim Y As String

        ' Ymd must start with a four-digit year or CInt fails. The year list runs from 2008 to
        ' five years past that year.
        Y = Left(Ymd, 4)
        MaxY = CInt(Y) + 5

        cmbYy.Items.Clear()

        For i As Integer = 2008 To MaxY
            cmbYy.Items.Add(i)
        Next

        ' Months are appended as "01" through "12" via vbFormat. Then the year and the month
        ' characters five and six of Ymd are selected.
        For ii As Integer = 1 To 12
            cmbMm.Items.Add(vbFormat(ii, "00"))
        Next

        cmbYy.Text = Y
        cmbMm.Text = Mid(Ymd, 5, 2)

    End Sub

    ''' <summary>
    ''' Returns the unit price for code ysCode in effect on Ymd. When ys_etc4 is "1", the raw
    ''' jk_bodanga is returned. Otherwise it is converted through getJumdanga and the external
    ''' JumsuDangGaesan calculation.
    ''' </summary>
    Public Function ysDangaSeek(ByVal Saup As String, ByVal ysCode As String, ByVal Ymd As String) As Double
        Dim SQL As String
        Dim DT As DataTable
        Dim rtnValue As Double
        Dim Bodanga As Double = 0, Jumdanga As Double
        Dim ekgFlag As String = 0
        SQL = " SELECT ys_etc4 FROM ys "
        SQL = SQL & " WHERE ys_code = '" & MySqlHelper.EscapeString(ysCode & "") & "' "

        DT = My_SELECT(myCon, SQL, WSREC.DBDir)

        If DT.Rows.Count > 0 Then
            ekgFlag = Trim(DT.Rows(0)("ys_etc4") & "")
            ' Any ys_etc4 value other than "1", including a missing ys row, is treated as 0.
            If Trim(ekgFlag) <> "1" Then ekgFlag = 0
        End If

        DT = Nothing

        SQL = " SELECT jk_bodanga FROM jk "
        SQL = SQL & " WHERE jk_code = '" & MySqlHelper.EscapeString(ysCode & "") & "' "
        SQL = SQL & " AND jk_ymd <= '" & MySqlHelper.EscapeString(Ymd & "") & "' "
        ' Sorting by jk_ymd descending makes the first row the latest price dated on or before
        ' Ymd.
        SQL = SQL & " ORDER BY jk_ymd DESC "

        DT = My_SELECT(myCon, SQL, WSREC.DBDir)

        If DT.Rows.Count > 0 Then
            If IsNumeric(Trim(DT.Rows(0)("jk_bodanga") & "")) Then
                Bodanga = CDec(Trim(DT.Rows(0)("jk_bodanga") & ""))
            End If
        End If

        DT = Nothing

        ' A missing or non-numeric price stays 0 and is returned without calling the external
        ' calculation.
        If Bodanga = 0 Then
            rtnValue = Bodanga
        Else
            If ekgFlag = "1" Then
                rtnValue = Bodanga
            Else
                '20160102 변경 jumsuDangga 구하기
                Jumdanga = clsCalcModule.getJumdanga(Saup, Ymd, "04")

                rtnValue = DllReflection("cspCalculate.dll", "clsCalculate").JumsuDangGaesan(Ymd,
                                                                                       Bodanga, Jumdanga)
            End If
        End If

        Return rtnValue

    End Function

    ''' <summary>
    ''' Collects the bsb_ward values of a station as a comma-separated list of single-quoted values,
    ''' for example 'A', 'B', shaped like an SQL IN list. Returns an empty string when the station
    ''' has no wards.
    ''' </summary>
    Public Function stationSeek(ByVal Station As String) As String
        Dim DT As DataTable

        Dim SQL As String

        Dim stNm As String = ""

        SQL = " SELECT bsb_ward FROM bsbase "
        SQL = SQL & " WHERE bsb_index = '2' "
        SQL = SQL & " AND bsb_station = '" & MySqlHelper.EscapeString(Station & "") & "' "
        SQL = SQL & " ORDER BY bsb_ward ASC "

        DT = My_SELECT(myCon, SQL, WSREC.DBDir)

        If DT.Rows.Count = 0 Then
            DT = Nothing
            Return stNm
        Else

            For Each DR As DataRow In DT.Rows

                If Trim(stNm) = "" Then
                    stNm = "'" & Trim(DR("bsb_ward") & "") & "'"
                Else
                    stNm = stNm & ", " & "'" & Trim(DR("bsb_ward") & "") & "'"
                End If

            Next

            DT = Nothing
        End If

        Return stNm


    End Function
    ''' <summary>
    ''' Returns an SQL expression, not a value. The first three characters of the field name a
    ''' station, looked up in bsbase only when Dong is True. Characters four to seven are cast to a
    ''' number, so a part "0105" becomes 105, followed by '호'. IFNULL turns a null result of Concat
    ''' into an empty string.
    ''' </summary>
    Friend Function sQuery_BsCodeConv(ByVal BsCodeField As String, ByVal Dong As Boolean, ByVal AliasStr As String)
        Dim SQL As String = ""
        SQL = " IFNULL(Concat("
        SQL = SQL & IIf(Dong, "(SELECT bsb_stationname FROM bsbase WHERE bsb_index = '0' AND bsb_station = LEFT(" & BsCodeField & ", 3) LIMIT 1), ", "'',")
        SQL = SQL & " ' ', "
        SQL = SQL & " CAST(MID(" & BsCodeField & ", 4, 4) AS INT), '호'), '') AS " & AliasStr & " "
        Return SQL
    End Function
    ''' <summary>
    ''' Maps each bsb_station to its bsb_stationname for bsb_index 0. Dictionary.Add throws if two
    ''' rows share a station code.
    ''' </summary>
    Friend Function SetWardStation_Dictionary() As Dictionary(Of String, String)
        Dim SQL As String
        Dim DT As DataTable
        Dim Value As New Dictionary(Of String, String)

        SQL = " SELECT bsb_station, bsb_stationname FROM bsbase "
        SQL = SQL & " WHERE bsb_index = 0 "

        DT = My_SELECT(myCon, SQL, WSREC.DBDir)

        If DT.Rows.Count > 0 Then
            For Each DR As DataRow In DT.Rows
                Value.Add(Trim(DR(0)), Trim(DR(1)))
            Next
        End If

        DT = Nothing
        Return Value
    End Function

    ''' <summary>
    ''' Formats a code with the dictionary from SetWardStation_Dictionary: station name, characters
    ''' four to seven kept as typed (leading zeros not stripped), '호', then characters eight and
    ''' nine. An unknown station gives an empty string.
    ''' </summary>
    Friend Function WardStationSeek(ByVal BsCode As String, ByVal DicWard As Dictionary(Of String, String)) As String
        Dim strWard As String

        If DicWard.Keys.Contains(Mid(BsCode, 1, 3)) Then
            strWard = DicWard(Mid(BsCode, 1, 3)) + " " + Mid(BsCode, 4, 4) & "호 " + Mid(BsCode, 8, 2)
        Else
            strWard = ""
        End If

        Return strWard
    End Function

    ''' <summary>
    ''' Starts the program and returns at once; it does not wait for the process to exit.
    ''' </summary>
    Friend Sub ProcStart(ByVal FileName As String, Optional ByVal Arguments As String = "")
        Dim Pro As New Process
        Pro.StartInfo.FileName = FileName
        Pro.StartInfo.Arguments = Arguments
        Pro.StartInfo.WindowStyle = ProcessWindowStyle.Normal
        Pro.Start()
    End Sub

    ''' <summary>
    ''' Walks the control tree recursively, attaching the highlight handlers to radio buttons, check
    ''' boxes and TextBoxX controls and taking link labels out of the tab order. Handlers are added
    ''' on each call, so calling it twice on the same form attaches them twice.
    ''' </summary>
    Friend Sub RadioButtonFocusEvent(ByVal Parent As Control)

        For Each ctl As Control In Parent.Controls
            If TypeOf ctl Is RadioButton Or TypeOf ctl Is CheckBox Or TypeOf ctl Is TextBoxX Then
                AddHandler ctl.Enter, AddressOf EnterEvent
                AddHandler ctl.Leave, AddressOf LeaveEvent
            ElseIf TypeOf ctl Is LinkLabel Then
                DirectCast(ctl, LinkLabel).TabStop = False
            End If

            If ctl.HasChildren Then
                RadioButtonFocusEvent(ctl)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Paints the focused control with the highlight colour.
    ''' </summary>
    Private Sub EnterEvent(ByVal sender As Object, ByVal e As System.EventArgs)
        If TypeOf sender Is RadioButton Then
            TryCast(sender, RadioButton).BackColor = Color.FromArgb(255, 224, 192)
        ElseIf TypeOf sender Is CheckBox Then
            TryCast(sender, CheckBox).BackColor = Color.FromArgb(255, 224, 192)
        ElseIf TypeOf sender Is TextBoxX Then
            TryCast(sender, TextBoxX).BackColor = Color.FromArgb(255, 224, 192)
        End If
    End Sub

    Private Sub LeaveEvent(ByVal sender As Object, ByVal e As System.EventArgs)
        If TypeOf sender Is RadioButton Then
            TryCast(sender, RadioButton).BackColor = Color.Transparent
        ElseIf TypeOf sender Is CheckBox Then
            TryCast(sender, CheckBox).BackColor = Color.Transparent
        ElseIf TypeOf sender Is TextBoxX Then
            ' A TextBoxX is reset to Nothing (an empty colour) so it returns to its default
            ' background. Radio buttons and check boxes become transparent instead.
            TryCast(sender, TextBoxX).BackColor = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Returns the index of the first checked button, skipping Nothing entries, or Nothing when
    ''' none is checked. The result is an Object, so callers should test for Nothing rather than
    ''' compare with a number.
    ''' </summary>
    Friend Function RValue(ByVal Radio As RadioButton()) As Object
        For i As Integer = 0 To UBound(Radio)
            If Radio(i) IsNot Nothing AndAlso Radio(i).Checked Then
                Return i
            End If
        Next
        Return Nothing
    End Function
    Friend Function SagoymdSeek(ByVal ADKey As Structures.ADRGKey) As String
        Dim SQL As String
        Dim DT As DataTable
        Dim Ymd As String

        ' Rows are not ordered, so the accident date comes from whichever matching row the
        ' database returns first.
        SQL = " SELECT bh_sagoymd FROM bh "
        SQL = SQL & " WHERE bh_chart = '" & MySqlHelper.EscapeString(ADKey.Chart & "") & "' "
        SQL = SQL & " AND bh_yuhyung = '" & MySqlHelper.EscapeString(ADKey.Yuhyung & "") & "' "
        SQL = SQL & " AND bh_chymd <= '" & MySqlHelper.EscapeString(ADKey.Ibymd & "") & "' "

        DT = My_SELECT(myCon, SQL, WSREC.DBDir)

        ' Both failures show a message box and return an empty string, so callers only need to
        ' test for "".
        If DT.Rows.Count = 0 Then
            Msg("산재로 등록된 인적내역이 없습니다.!!", MessageBoxButtons.OK, 1)
            Return ""
        Else
            Ymd = Trim(DT.Rows(0)("bh_sagoymd") & "")
            If Not IsDate(vbFormat(Ymd, "0000-00-00")) Then
                Msg("재해발생 일자가 없거나 잘못 입력되었습니다.!!", MessageBoxButtons.OK, 1)
                Return ""
            End If

        End If

        DT = Nothing

        Return Ymd

    End Function
    '건강보험 입원일자
    Friend Function itFIbymdSeek(ByVal Chart As String, ByVal Ibymd As String) As String
        Dim Ymd As String = ""
        Dim SQL As String = " SELECT it_fymd FROM it "
        SQL = SQL & " WHERE it_chart = '" & MySqlHelper.EscapeString(Chart & "") & "' "
        SQL = SQL & " AND it_ibymd = '" & MySqlHelper.EscapeString(Ibymd & "") & "' "
        Dim DT As DataTable
        DT = My_SELECT(myCon, SQL, WSREC.DBDir)
        If DT.Rows.Count > 0 Then
            Ymd = Trim(DT.Rows(0)("it_fymd") & "")
        End If
        DT.Dispose()
        DT = Nothing
        Return Ymd
    End Function
    Friend Function Set_JinryoDataTable(ByVal Saup As String, ByVal Chart As String,
                                        ByVal Yuhyung As String, ByVal sDt As Date, ByVal eDt As Date, Optional ByVal Gubun As String = "") As DataTable
        ' Treatment rows are kept in one table per month named jyyyyyMM, inside the database
        ' WSREC.JinryoDir & Saup. Each existing month table adds one SELECT to a UNION ALL.
        Dim JRdir As String = WSREC.JinryoDir & Saup
        Dim DT As DataTable
        Dim sbSQL As New StringBuilder
        Dim TableNm As String
        Dim ymd As Date = sDt
        Dim SQL As String

        ' The Do...Loop While checks at least the month of sDt. Months are compared as yyyyMM
        ' strings, so the end month is included and the day of the month doesn't matter. For
        ' example, a range spanning three calendar months checks three tables.
        Do
            TableNm = "jy" & Format(ymd, "yyyyMM")
            If TableExists(JRdir, TableNm) Then
                If Not sbSQL.ToString = "" Then
                    sbSQL.AppendLine("UNION ALL")
                End If
                ' Apostrophes in jy_myung are swapped for backticks. Each row also gets the latest
                ' jk_ycode dated on or before its own jy_ymd.
                sbSQL.AppendLine(" SELECT jy_ymd, jy_yscode, REPLACE(jy_myung, '\'', '`') jy_myung, jy_gu, jy_hcode, jy_mcode, jy_username, jy_gschk, ys_hmcode, LEFT(ys_sungbun, 4) sungbun, ys_etc12, ys_etc13 ")
                sbSQL.AppendLine(" ,(SELECT jk_ycode FROM " & WSREC.DBDir & ".jk WHERE jk_code = jy_yscode AND jk_ymd <= jy_ymd ORDER BY jk_ymd DESC LIMIT 1) ycode ")
                sbSQL.AppendLine(" FROM " & TableNm)
                sbSQL.AppendLine(" INNER JOIN " & WSREC.DBDir & ".ys")
                sbSQL.AppendLine(" ON ys_code = jy_yscode ")
                sbSQL.AppendLine(" WHERE jy_saup = '" & MySqlHelper.EscapeString(Saup & "") & "' ")
                sbSQL.AppendLine(" AND jy_chart = '" & MySqlHelper.EscapeString(Chart & "") & "' ")
                sbSQL.AppendLine(" AND jy_yuhyung = '" & MySqlHelper.EscapeString(Yuhyung & "") & "' ")
                sbSQL.AppendLine(" AND jy_ymd >= '" & Format(sDt, "yyyyMMdd") & "' ")
                sbSQL.AppendLine(" AND jy_ymd <= '" & Format(eDt, "yyyyMMdd") & "' ")
                sbSQL.AppendLine(" AND jy_weibgu = '1' ") '급여
                sbSQL.AppendLine(" AND jy_dc <> '1' ")
            End If
            ymd = ymd.AddMonths(1)
        Loop While (Format(ymd, "yyyyMM") <= Format(eDt, "yyyyMM"))

        ' When none of the month tables exist, Nothing is returned instead of an empty table.
        If sbSQL.ToString = "" Then
            Return Nothing
        Else
            SQL = " SELECT * FROM (" & sbSQL.ToString & ") tbl "
            SQL = SQL & " ORDER BY jy_ymd DESC "
            DT = My_SELECT(myCon, SQL, JRdir)
        End If

        Return DT

    End Function

    ''' <summary>
    ''' Checks elements 1 to 10 of D, so the array needs at least eleven elements. With Equal False,
    ''' it is True only when all ten equal checkValue. With Equal True, it is True only when none of
    ''' them does.
    ''' </summary>
    Friend Function adlCheck(ByVal D() As Integer, ByVal checkValue As Integer, Optional ByVal Equal As Boolean = False) As Boolean
        Dim result As Boolean = True
        For i As Integer = 1 To 10
            If Equal Then

                If D(i) = checkValue Then
                    result = False
                End If

            Else

                If D(i) <> checkValue Then
                    result = False
                End If
            End If
        Next
        Return result
    End Function
End Module
End Namespace
