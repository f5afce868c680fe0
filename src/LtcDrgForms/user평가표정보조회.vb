' A user control that attaches itself to the control passed in, starts hidden, hides row and
' column headers on five named sheets of sprInfo, and sets LoadChk once loaded.
Imports FarPoint.Win.Spread
Imports cspModComSpread.modComSpread
Imports FarPoint.Win

Namespace dalnoRen
Partial Public Class user평가표정보조회
    Inherits System.Windows.Forms.UserControl

    Private isDragging As Boolean = False

    Public Sub New(ByVal uCtrl As System.Windows.Forms.UserControl)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        Me.Parent = uCtrl
        _controls = uCtrl
        Me.Visible = False

        ' Each name must match an existing sheet in sprInfo, because the loop looks sheets up by
        ' name.
        Dim arrSheetName() As String = {"정맥주사", "인슐린주사", "복용한의약품", "행동심리증상", "치매약제"}
        For Each sheetName As String In arrSheetName
            sprInfo.Sheets(sheetName).ColumnHeader.Visible = False
            sprInfo.Sheets(sheetName).RowHeader.Visible = False
        Next

        SpreadSetCursor(Me)
    End Sub

    Private Sub user평가표정보조회_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadChk = True
    End Sub

End Class
End Namespace
