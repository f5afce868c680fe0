' Shows the keyword entries held by a KeywordSettingController in a spreadsheet grid and writes
' the edited grid back through that controller. The constructor empties the grid and then fills it
' from the controller's Dict. Save turns every grid row into one tab-separated line and hands the
' whole set to SettingSave.
Imports dalnoRen.KeywordSettingController
Imports cspModCommon

Namespace dalnoRen
Public Class FrmKeywordSetting
    Private ReadOnly keyController As KeywordSettingController

    Private ReadOnly Property Sv As FarPoint.Win.Spread.SheetView
        Get
            Return sprIbList.Sheets(0)
        End Get
    End Property

    Sub New(keyController As KeywordSettingController)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        Sv.RowCount = 0        ' 초기화 강제
        ' The controller must be stored before ListLoad runs, because ListLoad reads
        ' keyController.Dict.
        Me.keyController = keyController
        ListLoad()
    End Sub

    Private Sub ListLoad()
        ' Rows are sized to the entry count before filling; j starts at -1 so its first increment
        ' targets row 0.
        Sv.RowCount = keyController.Dict.Count
        Dim j As Integer = -1

        For Each key As KeywordModel In keyController.Dict.Values
            j += 1

            Sv.Cells(j, Sv.Columns("Code").Index).Value = key.code
            Sv.Cells(j, Sv.Columns("Title").Index).Value = key.title
            Sv.Cells(j, Sv.Columns("Keyword").Index).Value = key.keyword
        Next
    End Sub

    Private Function Save() As Boolean
        Dim collect As New Specialized.StringCollection
        For I As Integer = 0 To Sv.RowCount - 1
            Dim code As String = Trim(Sv.Cells(I, Sv.Columns("Code").Index).Value)
            Dim title As String = Trim(Sv.Cells(I, Sv.Columns("Title").Index).Value)
            Dim keyword As String = Trim(Sv.Cells(I, Sv.Columns("Keyword").Index).Value)

            ' For example, code "A1", title "T" and keyword "k" become "A1<tab>T<tab>k", the
            ' layout KeywordModel splits apart.
            collect.Add(code & vbTab & title & vbTab & keyword)
        Next

        keyController.SettingSave(collect)
        ' Returns True on every path that gets this far, so the saved message follows each
        ' completed save.
        Return True
    End Function

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If Save() Then
            modCommon.Msg("저장되었습니다.!!", MessageBoxButtons.OK, 1, "")
        End If
    End Sub

End Class
End Namespace
