Namespace dalnoRen
' The start. In a hospital the EMR launcher logs the user in, fills the shared globals and calls ClsDRG;
' with no launcher here, this does that part from the program's settings and the database.
' Arguments: none (the evaluation program), "DRG [chart yuhyung ibymd startymd]" (the acute-care DRG
' checklist), "BATCH" (the doctors' batch confirmation), and the EMR's own calls: "DRGCODE chart yuhyung
' ibymd startymd endymd" (the stay's DRG code, its name, the days and any error text on standard output,
' tab-separated) and "DRGPRINT drr_auto" (prints that saved DRG checklist).
Public Module Program
    Sub Main(args As String())
        Application.EnableVisualStyles()
        Connect()
        Dim drg As New ClsDRG
        Dim arg = Function(i As Integer) If(args.Length > i, args(i), "")
        Select Case arg(0).ToUpper()
            Case "DRG"
                drg.DRGReportLoad(myCon, WSREC, WKSREC, "", LusrR, "1", arg(1), arg(2), arg(3), arg(4))
            Case "DRGCODE"
                Dim days As Integer, drgName As String = "", errMessage As String = ""
                Dim code = drg.DRGCodeFromInterface(myCon, WSREC, WKSREC(1).Yoyangno, "1", arg(1), arg(2), arg(3), arg(4), arg(5), wjJuminSeek(arg(1), ""),
                                                    days, errMessage:=errMessage, drgName:=drgName)
                Console.WriteLine(code & vbTab & drgName & vbTab & days & vbTab & errMessage)
            Case "DRGPRINT"
                drg.DRGPrint(CLng(Val(arg(1))))
            Case "BATCH"
                drg.batchLDRGChecking(LusrR.Jinchal, LusrR, 0, "", "")
            Case Else
                drg.LtcDrgLoad(myCon, WSREC, WKSREC, LusrR)
        End Select
        If Application.OpenForms.Count > 0 Then Application.Run(Application.OpenForms(0))
        myCon.Close()
    End Sub

    ' Opens the connection and fills WSREC, WKSREC and the login user's record as the launcher would.
    Public Sub Connect()
        Dim s = My.Settings
        myCon = New MySqlConnection($"server={s.DbServer};port={s.DbPort};database={s.DbName};uid={s.DbUser};pwd={s.DbPassword};charset=utf8mb4;SslMode=None;AllowUserVariables=true")
        myCon.Open()
        WSREC.DBDir = s.DbName
        WSREC.JinryoDir = s.DbName
        ' Boxed once: SetValue changes this box (an Object variable would hand SetValue a copy).
        Dim ws As ValueType = WSREC
        For Each r As DataRow In My_SELECT(myCon, "SELECT ws_field, ws_value FROM wssetup", s.DbName).Rows
            Dim f = GetType(cspVarSetup.clsVarSetup.SuRec).GetField(r("ws_field").ToString())
            If f IsNot Nothing Then f.SetValue(ws, Convert.ChangeType(r("ws_value"), f.FieldType))
        Next
        WSREC = ws
        ReDim WKSREC(10)
        For Each r As DataRow In My_SELECT(myCon, "SELECT ws_saup, ws_yoyangno, ws_syoyangno, ws_ksetup11 FROM wksetup", s.DbName).Rows
            With WKSREC(CInt(r("ws_saup")))
                .Yoyangno = r("ws_yoyangno").ToString()
                .SYoyangNo = r("ws_syoyangno").ToString()
                .kSetup11 = r("ws_ksetup11").ToString()
            End With
        Next
        LusrR.ID = s.LoginUser
        userCheck(LusrR)
    End Sub
End Module
End Namespace
