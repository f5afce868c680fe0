' Joins the program as its start does (Program.Connect, then the ClsDRG entries the launcher calls),
' against the sample database that ./test loads.
Public Module Hospital
    Private connected As Boolean
    Private WithEvents boxTimer As New Timer With {.Interval = 100}
    ' How the next message boxes are answered (Mono shows them as forms), and the texts they showed.
    Public Answer As DialogResult = DialogResult.Yes
    Public ReadOnly Shown As New List(Of String)

    Public Sub Open()
        If connected Then Return
        Program.Connect()
        boxTimer.Start()
        connected = True
    End Sub

    Private Sub AnswerBoxes() Handles boxTimer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
            Shown.Add(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(f))
            f.DialogResult = Answer
        Next
    End Sub

    Public Sub CloseForms()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Application.DoEvents()
    End Sub

    ' The main window as ClsDRG.LtcDrgLoad opens it, optionally on a patient.
    Public Function MainForm(Optional chart As String = "", Optional yuhyung As String = "", Optional ibymd As String = "", Optional startymd As String = "", Optional index As String = "") As FrmLtcDrgMain
        Open()
        CloseForms()
        Call New ClsDRG().LtcDrgLoad(myCon, WSREC, WKSREC, LusrR, "", chart, yuhyung, ibymd, startymd, index)
        Application.DoEvents()
        Return Application.OpenForms("FrmLtcDrgMain")
    End Function

    Public Function Scalar(sql As String) As String
        Open()
        Dim dt = My_SELECT(myCon, sql, WSREC.DBDir)
        Return If(dt.Rows.Count = 0, "", dt.Rows(0)(0).ToString())
    End Function

    Public Function ThisMonth() As String
        Return Format(Now, "yyyyMM")
    End Function
End Module
