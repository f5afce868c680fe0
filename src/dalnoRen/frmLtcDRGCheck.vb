' Form that takes a list record when it is built, keeps it in _listRecord and shows the FpSpread1
' sheet chosen by the record's Version, without row or column headers.
Namespace dalnoRen
Partial Public Class frmLtcDRGCheck
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents FpSpread2 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpread2_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FpSpread1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents FpSpread1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents chkAll As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents FpSpread1_Sheet2 As FarPoint.Win.Spread.SheetView
    Friend WithEvents FpSpread1_Sheet3 As FarPoint.Win.Spread.SheetView

    Dim FormLoadChk As Boolean = False
    Dim _listRecord As Structures.emrLtcDrgListRecord

    ''' <summary>
    ''' The designer controls must exist before the sheet can be chosen, so InitializeComponent runs
    ''' first.
    ''' </summary>
    Public Sub New(ByVal ldlR As Structures.emrLtcDrgListRecord)

        ' Visual Studio 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤 초기화 코드를 추가하세요.
        Me._listRecord = ldlR

        ' Version is used as a sheet index, so it must be a valid position in FpSpread1.Sheets.
        FpSpread1.ActiveSheet = FpSpread1.Sheets(ldlR.Version)
        FpSpread1.Sheets(ldlR.Version).ColumnHeader.Visible = False
        FpSpread1.Sheets(ldlR.Version).RowHeader.Visible = False

    End Sub

End Class
End Namespace
