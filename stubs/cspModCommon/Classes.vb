' Stand-in for the helper classes of cspModCommon.dll that the program calls: admission and ward
' lookups (clsIt), period and price helpers (clsCalcModule), doctor names (DoctorData), base-list
' switches (clsBaseList), keyword colouring (clsSelectionTextColor), and the plain stand-ins for the
' signature pad (clsSign), the certificate login (clsCert) and the EMR viewer (cls열람).
Imports System.IO
Imports cspVarSetup.clsVarSetup

Namespace cspModCommon
    Friend Module SignPad
        ' A small signature image: the signer's name over a pen stroke, as JPEG bytes.
        Friend Function SignImage(name As String) As Byte()
            Using bmp As New Bitmap(240, 80), g = Graphics.FromImage(bmp), ms As New MemoryStream
                g.Clear(Color.White)
                g.DrawString(name, New Font(FontFamily.GenericSerif, 22, FontStyle.Italic), Brushes.Black, 10, 12)
                g.DrawBezier(Pens.Black, 10, 64, 80, 48 + name.Length, 150, 78, 230, 58)
                bmp.Save(ms, Imaging.ImageFormat.Jpeg)
                Return ms.ToArray()
            End Using
        End Function
    End Module

    Public Module clsIt
        Public Function TeymdSeek(chart As String, ibymd As String) As String
            Return Q1("SELECT it_teymd FROM it WHERE it_chart = @p0 AND it_ibymd = @p1", chart, ibymd)
        End Function

        ' The latest ward-history value (column bsh_*) on or before ymd.
        Public Function getBshData(chart As String, ymd As String, column As String, Optional ibymd As String = "") As String
            If Not Text.RegularExpressions.Regex.IsMatch(column, "^bsh_\w+$") Then Return ""
            Return Q1("SELECT " & column & " FROM bsh WHERE bsh_chart = @p0 AND bsh_ymd <= @p1 ORDER BY bsh_ymd DESC LIMIT 1", chart, ymd)
        End Function

        ' Ward code "101020301" → "<station name> 203호".
        Public Function GetBsCodeStr(bscode As String) As String
            If Len(bscode) < 4 Then Return bscode & ""
            Return Trim(bsBaseNameSeek("0", Left(bscode, 3)) & " " & Val(Mid(bscode, 4, 4)) & "호")
        End Function

    End Module

    Public Module clsCalcModule
        ' Start of the evaluation period: the first day of startymd's quarter, not before admission.
        Public Function spStartymdSeek(chart As String, ibymd As String, startymd As String) As String
            Dim q = Left(startymd, 4) & Format((Val(Mid(startymd, 5, 2)) - 1) \ 3 * 3 + 1, "00") & "01"
            Return If(ibymd > q, ibymd, q)
        End Function

        ' The part of symd..eymd that falls in month ym.
        Public Sub monthTermSeek(ym As String, symd As String, eymd As String, ByRef s As String, ByRef e As String)
            Dim ms = ym & "01", me2 = ym & NalsuGaesan2(Val(Left(ym, 4)), Val(Mid(ym, 5, 2)))
            s = If(symd > ms, symd, ms)
            e = If(eymd < me2, eymd, me2)
        End Sub

        ' Won per point for the care kind on ymd (the business unit's own row first, then "00").
        Public Function getJumdanga(saup As String, ymd As String, kind As String) As Double
            Return Val(Q1("SELECT jd_danga FROM jumdanga WHERE jd_saup IN (@p0, '00') AND jd_kind = @p1 AND jd_ymd <= @p2 ORDER BY jd_saup = '00', jd_ymd DESC LIMIT 1", saup, kind, ymd))
        End Function
    End Module

    Public Class DoctorData
        Public Shared ReadOnly Find As New DoctorData
        Private ReadOnly cache As New Dictionary(Of String, Model)
        Public Class Model
            Public jinchal, myung As String
        End Class

        Public Sub SetList(saup As String)
            cache.Clear()
        End Sub

        Public Sub Clear()
            cache.Clear()
        End Sub

        Public Function GetModel(jinchal As String, ymd As String) As Model
            Dim k = jinchal & "|" & ymd
            If Not cache.ContainsKey(k) Then cache(k) = New Model With {.jinchal = jinchal, .myung = doctorNameSeek(jinchal, ymd)}
            Return cache(k)
        End Function
    End Class

    Public Module clsBaseList
        Public Function Exists(gubun As String, code As String) As Boolean
            Return Lookup("SELECT 1 FROM baselist WHERE bl_gubun = @p0 AND bl_code = @p1", gubun, code).Rows.Count > 0
        End Function
    End Module

    Public Module clsSelectionTextColor
        ' RTF of text with every keyword shown in red.
        Public Function GetRTF_FromText(text As String, keywords As String(), Optional color As Object = Nothing) As String
            Using rtb As New RichTextBox With {.Text = text & ""}
                For Each k In If(keywords, {}).Where(Function(x) x <> "")
                    Dim i = rtb.Text.IndexOf(k)
                    While i >= 0
                        rtb.Select(i, k.Length) : rtb.SelectionColor = Drawing.Color.Red
                        i = rtb.Text.IndexOf(k, i + k.Length)
                    End While
                Next
                Return rtb.Rtf
            End Using
        End Function
    End Module

    ' Signature pad: draws the user's signature, stores it in emrsign<yyyy> and hands back its key
    ' (yyyyMM + 10-digit id) as a signed request would.
    Public Module clsSign
        Public Function Request(usr As userRecord, ymd As String, program As String, Optional a As String = "", Optional ByRef signAuto As String = "", Optional b As String = "", Optional c As String = "") As Boolean
            Dim tbl = "emrsign" & Left(ymd, 4)
            If Not TableExist(myCon, "emrsign", WSREC.DBDir, tbl, True) Then Return False
            Dim cmd As New MySqlCommand("INSERT INTO " & tbl & " (es_date, es_program, es_user, es_computer, es_usernmae, es_sign) VALUES (DATE_FORMAT(NOW(), '%Y%m%d%H%i%s'), @p, @u, @c, @n, @s)", myCon)
            cmd.Parameters.AddWithValue("@p", program)
            cmd.Parameters.AddWithValue("@u", usr.ID)
            cmd.Parameters.AddWithValue("@c", COMNAME)
            cmd.Parameters.AddWithValue("@n", usr.Name)
            cmd.Parameters.AddWithValue("@s", SignImage(usr.Name & ""))
            cmd.ExecuteNonQuery()
            signAuto = Left(ymd, 6) & Format(cmd.LastInsertedId, "0000000000")
            Return True
        End Function
    End Module

    ' Certificate login: succeeds when the user has a certificate on record.
    Public Module clsCert
        Public Function Login(ByRef usr As userRecord, Optional b1 As Boolean = False, Optional b2 As Boolean = False) As Boolean
            usr.certPass = Q1("SELECT user_certdn FROM member WHERE user_id = @p0 AND user_certid <> ''", usr.ID)
            Return usr.certPass <> ""
        End Function
    End Module

    ' EMR viewer: a small window naming the patient.
    Public Module cls열람
        Public Sub EMRViewerLoad(usr As userRecord, chart As String, Optional s As String = "", Optional b As Boolean = False)
            Dim f As New Form With {.Text = "EMR 열람", .Size = New Size(360, 140), .StartPosition = FormStartPosition.CenterScreen}
            f.Controls.Add(New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter,
                           .Text = "환자: " & chart & " " & wjSunameSeek(chart) & vbCrLf & "열람자: " & usr.Name})
            f.Show()
        End Sub
    End Module
End Namespace
