' Stand-in for cspModCommon.dll modCommon (alias pelnodexModCommon): the maker's shared module — the
' globals the launcher fills, data access over the open MySQL connection, lookups in the hospital
' tables and small helpers. Resident numbers are stored in plain text here (enctype empty).
Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports cspVarSetup.clsVarSetup

Namespace cspModCommon
    Public Class clsBaseListR
        Public 공통항목 As New C공통항목, 점검표작성기준 As New C점검표작성기준, 기간 As New C기간
        Public 전송간호기록 As Boolean
        Public Class C공통항목 : Public 프로그램권한체크 As Boolean : End Class
        Public Class C점검표작성기준 : Public 사용 As Boolean : End Class
        Public Class C기간 : Public 치매검사결과_개월 As Integer = 12 : End Class
    End Class

    Public Class clsBaseListData
        Public 장기요양점검표 As New C장기요양점검표, 병동 As New C병동
        Public Class C장기요양점검표 : Public HbA1c처방일자, HbA1c채혈일자 As Boolean : End Class
        Public Class C병동 : Public Dietcc추가 As Boolean : End Class
    End Class

    Public Module modCommon
        Public Delegate Function IntPairFunc(Of T1, T2, TR)(a As T1, b As T2) As TR
        Public Delegate Sub CellValueSetter(Of T1, T2)(a As T1, b As T2)

        Public myCon As MySqlConnection
        Public WSREC As SuRec
        Public WKSREC() As KwaSuRec
        Public certR As certRecord
        Public BaseListR As New clsBaseListR
        Public BaseListData As New clsBaseListData
        Public BasePath As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c)
        Public COMNAME As String = Environment.MachineName

        ' ---- data access ----
        Private Sub UseDb(con As MySqlConnection, db As String)
            If con.State <> ConnectionState.Open Then con.Open()
            If Trim(db) <> "" AndAlso con.Database <> db Then con.ChangeDatabase(db)
        End Sub

        Private Function Cmd(con As MySqlConnection, sql As String, db As String, p() As Object) As MySqlCommand
            UseDb(con, db)
            Dim c As New MySqlCommand(sql, con)
            For i = 0 To p.Length - 1 : c.Parameters.AddWithValue("@p" & i, p(i)) : Next
            Return c
        End Function

        Private Function Fill(c As MySqlCommand) As DataTable
            Dim dt As New DataTable
            Using da As New MySqlDataAdapter(c) : da.Fill(dt) : End Using
            Return dt
        End Function

        ' Parameterised lookups in the main database: the rows, or the first cell ("" when no row).
        Friend Function Lookup(sql As String, ParamArray p() As Object) As DataTable
            Return Fill(Cmd(myCon, sql, WSREC.DBDir, p))
        End Function

        Friend Function Q1(sql As String, ParamArray p() As Object) As String
            Dim dt = Lookup(sql, p)
            Return If(dt.Rows.Count = 0, "", Trim(dt.Rows(0)(0) & ""))
        End Function

        Public Function My_SELECT(con As MySqlConnection, sql As String, Optional db As String = "") As DataTable
            Return Fill(Cmd(con, sql, db, {}))
        End Function

        Public Function My_EXECUTE(con As MySqlConnection, sql As String, Optional db As String = "", Optional ByRef newAuto As Long = 0) As Integer
            Dim c = Cmd(con, sql, db, {})
            My_EXECUTE = c.ExecuteNonQuery()
            newAuto = c.LastInsertedId
        End Function

        Public Function MyReader(con As MySqlConnection, sql As String, Optional db As String = "") As MySqlDataReader
            Return Cmd(con, sql, db, {}).ExecuteReader()
        End Function

        Public Function TableExists(db As String, table As String) As Boolean
            Return Fill(Cmd(myCon, "SELECT 1 FROM information_schema.TABLES WHERE TABLE_SCHEMA = @p0 AND TABLE_NAME = @p1", "", {db, table})).Rows.Count > 0
        End Function

        Public Function TableExist(con As MySqlConnection, host As String, db As String, table As String, Optional create As Boolean = False) As Boolean
            If TableExists(db, table) Then Return True
            If Not create Then Return False
            TableCreate(con, host, db, table)
            Return TableExists(db, table)
        End Function

        ' Creates the table from its CREATE TABLE in db/schema.sql beside the program; a per-period
        ' table (emrsign2024, jy202401, ...) takes the definition of its name without the digits.
        Public Sub TableCreate(con As MySqlConnection, host As String, db As String, table As String)
            Dim f = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db", "schema.sql")
            If Not File.Exists(f) Then ErrLog2("schema not found: " & f, True) : Exit Sub
            Dim stmts = File.ReadAllText(f).Split(";"c)
            For Each name In {table, table.TrimEnd("0123456789".ToCharArray())}
                For Each s In stmts
                    Dim m = Regex.Match(s, "CREATE\s+TABLE\s+(IF\s+NOT\s+EXISTS\s+)?`?(\w+`?\.`?)?" & Regex.Escape(name) & "`?\s*\(", RegexOptions.IgnoreCase)
                    If m.Success Then
                        My_EXECUTE(con, "CREATE TABLE IF NOT EXISTS `" & table & "` (" & s.Substring(m.Index + m.Length), db)
                        Exit Sub
                    End If
                Next
            Next
        End Sub

        Public Sub ErrLog2(text As String, Optional withTime As Boolean = True)
            File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ErrLog2.log"),
                               If(withTime, Format(Now, "yyyy-MM-dd HH:mm:ss") & " ", "") & text & vbCrLf)
        End Sub

        Public Function SqlString(s As String) As String
            Return MySqlHelper.EscapeString(s & "")
        End Function

        Public Function Decryptsql(col As String, aliasName As String) As String
            Return col & " AS " & aliasName
        End Function

        Public Function Encryptsql(value As String) As String
            Return "'" & SqlString(value) & "'"
        End Function

        Public Function DecryptValue(value As String, Optional encType As String = "") As String
            Return value
        End Function

        Public Function Blob_To_Str(b As Byte()) As String
            Return If(b Is Nothing OrElse b.Length = 0, "NULL", "0x" & BitConverter.ToString(b).Replace("-", ""))
        End Function

        Public Function ImgLoad(b As Object) As Image
            Return Image.FromStream(New MemoryStream(CType(b, Byte())))
        End Function

        Public Function ServerTimeSeek() As String
            Return Q1("SELECT DATE_FORMAT(NOW(), '%Y%m%d%H%i%s')")
        End Function

        Public Function ServerSetupRead(section As String, key As String) As String
            Return Q1("SELECT ss_value FROM serversetup WHERE ss_section = @p0 AND ss_key = @p1", section, key)
        End Function

        ' ---- lookups ----
        Public Function CodeMyungSeek(kind As String, code As String, Optional b1 As Boolean = False, Optional s As String = "", Optional b2 As Boolean = False) As String
            Return Q1("SELECT bl_myung FROM baselist WHERE bl_gubun = @p0 AND bl_code = @p1", kind, code)
        End Function

        Public Function bsBaseNameSeek(index As String, code As String) As String
            Return Q1("SELECT bsb_stationname FROM bsbase WHERE bsb_index = @p0 AND bsb_station = @p1", index, code)
        End Function

        Public Function doctorNameSeek(jinchal As String, ymd As String) As String
            Return Q1("SELECT doctor_name FROM doctor WHERE doctor_jinchal = @p0 AND doctor_symd <= @p1 AND doctor_eymd >= @p1 ORDER BY doctor_symd DESC LIMIT 1", jinchal, ymd)
        End Function

        Public Function userNameSeek(id As String) As String
            Return Q1("SELECT user_name FROM member WHERE user_id = @p0", id)
        End Function

        Public Function wjJuminSeek(chart As String, Optional encType As String = "") As String
            Return Q1("SELECT it_jumin FROM it WHERE it_chart = @p0 ORDER BY it_ibymd DESC LIMIT 1", chart)
        End Function

        Public Function wjSunameSeek(chart As String) As String
            Return Q1("SELECT it_suname FROM it WHERE it_chart = @p0 ORDER BY it_ibymd DESC LIMIT 1", chart)
        End Function

        Public Function bshJinchalSeek(con As MySqlConnection, chart As String, ibymd As String, ymd As String, Optional ByRef byungsil As String = "") As String
            Dim dt = Fill(Cmd(con, "SELECT bsh_jinchal, bsh_bscode FROM bsh WHERE bsh_chart = @p0 AND bsh_ibymd = @p1 AND bsh_ymd <= @p2 ORDER BY bsh_ymd DESC LIMIT 1", WSREC.DBDir, {chart, ibymd, ymd}))
            If dt.Rows.Count = 0 Then Return ""
            byungsil = Trim(dt.Rows(0)(1) & "")
            Return Trim(dt.Rows(0)(0) & "")
        End Function

        ' Diagnosis history (dd_*) is kept per 1000 charts: d<next multiple of 1000, 8 digits> (h… for oriental medicine).
        Public Function HistoryTableNameSeek(chart As String, hanbang As Boolean) As String
            Return If(hanbang, "h", "") & "d" & Format((CLng(Val(chart)) \ 1000 + 1) * 1000, "00000000")
        End Function

        Public Function authReadFromID(usr As userRecord, code As String, Optional showMsg As Boolean = False) As Boolean
            authReadFromID = Q1("SELECT COUNT(*) FROM userauth WHERE ua_id = @p0 AND ua_program = @p1", usr.ID, code) <> "0"
            If Not authReadFromID AndAlso showMsg Then Msg(code & " 사용 권한이 없습니다.", MessageBoxButtons.OK, 1)
        End Function

        Public Function LoginLogInsert(usr As userRecord, program As String) As Long
            Dim c = Cmd(myCon, "INSERT INTO loginlog (ll_user, ll_program, ll_computer, ll_indate) VALUES (@p0, @p1, @p2, DATE_FORMAT(NOW(), '%Y%m%d%H%i%s'))", WSREC.DBDir, {usr.ID, program, COMNAME})
            c.ExecuteNonQuery()
            Return c.LastInsertedId
        End Function

        Public Sub LoginLogInsert_Out(auto As Long)
            Cmd(myCon, "UPDATE loginlog SET ll_outdate = DATE_FORMAT(NOW(), '%Y%m%d%H%i%s') WHERE ll_auto = @p0", WSREC.DBDir, {auto}).ExecuteNonQuery()
        End Sub

        Public Sub ComNameSeek()
            COMNAME = Environment.MachineName
        End Sub

        ' Age in full years on ymd from a resident number (7th digit gives the century).
        Public Function NaiGaesan(ymd As String, jumin As String) As String
            Dim j = Replace(jumin & "", "-", "")
            If j.Length < 7 Then Return ""
            Dim k = InStr("9012345678", Mid(j, 7, 1))
            Dim birth = If(k = 0, Nothing, getDate(Mid("18181919202019192020", k * 2 - 1, 2) & Left(j, 6), Nothing))
            Dim d = getDate(ymd, Date.Today)
            If birth = Nothing Then Return ""
            Return CStr(d.Year - birth.Year - If(d < birth.AddYears(d.Year - birth.Year), 1, 0))
        End Function

        Public Function NalsuGaesan2(year As Integer, month As Integer) As String
            Return Format(Date.DaysInMonth(year, month), "00")
        End Function

        ' ---- helpers ----
        Public Function Msg(text As String, Optional buttons As MessageBoxButtons = MessageBoxButtons.OK, Optional icon As Integer = 0, Optional title As String = "") As DialogResult
            Dim icons = {MessageBoxIcon.None, MessageBoxIcon.Information, MessageBoxIcon.Question, MessageBoxIcon.Warning, MessageBoxIcon.Error}
            Return MessageBox.Show(text, title, buttons, icons(If(icon >= 0 AndAlso icon < icons.Length, icon, 0)))
        End Function

        Public Sub MsgBoxEx_Alert(text As String)
            MessageBox.Show(text, "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Sub

        Public Function IniFile_Read(file As String, section As String, key As String) As String
            If Not IO.File.Exists(file) Then file = file.Replace("\", "/")
            If Not IO.File.Exists(file) Then Return ""
            Dim inSec = False
            For Each l In IO.File.ReadAllLines(file)
                l = Trim(l)
                If l.StartsWith("[") Then
                    inSec = String.Equals(l.Trim("["c, "]"c), section, StringComparison.OrdinalIgnoreCase)
                ElseIf inSec AndAlso l.Contains("=") AndAlso String.Equals(Trim(Split(l, "=")(0)), key, StringComparison.OrdinalIgnoreCase) Then
                    Return Trim(l.Substring(l.IndexOf("=") + 1))
                End If
            Next
            Return ""
        End Function

        ' Fills the mask's 0 placeholders with the value's characters: ("20240105", "0000-00-00").
        Public Function sFormat(value As Object, mask As String) As String
            Dim v = Replace(Trim(value & ""), "-", ""), i = 0, sb As New System.Text.StringBuilder
            If v = "" Then Return ""
            For Each ch In mask
                If ch = "0"c Then
                    If i >= v.Length Then Exit For
                    sb.Append(v(i)) : i += 1
                Else
                    sb.Append(ch)
                End If
            Next
            Return sb.ToString
        End Function

        Public Function getDate(ymd As String, [default] As Date) As Date
            Dim d As Date
            Dim s = Regex.Replace(ymd & "", "[^0-9]", "")
            Return If(s.Length >= 8 AndAlso Date.TryParseExact(Left(s, 8), "yyyyMMdd", Nothing, Globalization.DateTimeStyles.None, d), d, [default])
        End Function

        Public Function RoundD(value As Double, digits As Integer, Optional truncate As Boolean = False, Optional fmt As String = "") As Double
            If truncate Then Return Math.Truncate(value * 10 ^ digits) / 10 ^ digits
            Return Math.Round(value, digits, MidpointRounding.AwayFromZero)
        End Function

        Public Function myVal(s As Object) As Double
            Return Val(Replace(s & "", ",", ""))
        End Function

        Public Function [Get](Of T)(arr As IList, index As Integer) As T
            If arr Is Nothing OrElse index < 0 OrElse index >= arr.Count Then Return Nothing
            Return CType(arr(index), T)
        End Function

        ' yyyyMMdd → yyyy-MM-dd (for date inputs).
        <Runtime.CompilerServices.Extension>
        Public Function Dtrim(ymd As String) As String
            Return sFormat(ymd, "0000-00-00")
        End Function

        ' Text kept as typed; a positive length cuts it to that many characters.
        Public Function GetStr(s As String, Optional length As Integer = 0) As String
            Return If(length > 0, Left(s, length), s)
        End Function

        Public Sub CheckNum(e As KeyPressEventArgs)
            e.Handled = Not (Char.IsDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar))
        End Sub

        ' Lets through digits (and one point when decimals > 0) while the value stays within min..max.
        Public Sub TxtNumeric_Keypress(sender As Object, e As KeyPressEventArgs, decimals As Integer, min As Double, max As Double)
            If Char.IsControl(e.KeyChar) Then Exit Sub
            Dim tb = TryCast(sender, TextBoxBase)
            Dim t = If(tb Is Nothing, "", tb.Text.Remove(tb.SelectionStart, tb.SelectionLength).Insert(tb.SelectionStart, e.KeyChar))
            Dim ok = Regex.IsMatch(t, "^\d*" & If(decimals > 0, "(\.\d{0," & decimals & "})?", "") & "$")
            e.Handled = Not ok OrElse Val(t) > max
        End Sub

        ' Lets the window repaint every n-th call inside a long loop.
        Public Sub DoEvents(Optional n As Integer = 1)
            Static count As Integer
            count += 1
            If count Mod Math.Max(n, 1) = 0 Then Application.DoEvents()
        End Sub

        ' ---- form layout kept per user ----
        Private Function LayoutFile(key As String) As String
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "LtcDrg", key & ".txt")
        End Function

        Public Sub LoadLayout(frm As Form, key As String)
            If Not File.Exists(LayoutFile(key)) Then Exit Sub
            Dim v = File.ReadAllText(LayoutFile(key)).Split(","c).Select(Function(x) CInt(x)).ToArray()
            frm.StartPosition = FormStartPosition.Manual
            frm.Bounds = New Rectangle(v(0), v(1), v(2), v(3))
            frm.WindowState = CType(v(4), FormWindowState)
        End Sub

        Public Sub SaveLayout(frm As Form, key As String)
            Dim b = If(frm.WindowState = FormWindowState.Normal, frm.Bounds, frm.RestoreBounds)
            Directory.CreateDirectory(Path.GetDirectoryName(LayoutFile(key)))
            File.WriteAllText(LayoutFile(key), String.Join(",", b.X, b.Y, b.Width, b.Height, CInt(frm.WindowState)))
        End Sub

        Public Sub ClearLayout(frm As Form, key As String)
            File.Delete(LayoutFile(key))
        End Sub

        ' Code loaded by name: the class from that file beside the program, else the first loaded type of that name.
        Public Function DllReflection(dll As String, cls As String) As Object
            Dim f = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, dll)
            Dim asms = If(File.Exists(f), {Assembly.LoadFrom(f)}, AppDomain.CurrentDomain.GetAssemblies().Where(Function(a) Not a.IsDynamic).ToArray())
            Return Activator.CreateInstance(asms.SelectMany(Function(a) a.GetExportedTypes()).First(Function(t) t.Name = cls))
        End Function

        Public Function DllRef(dll As String, cls As String) As Object
            Return DllReflection(dll, cls)
        End Function
    End Module
End Namespace
