Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLtcEvaluation
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel2 As Panel
    Friend WithEvents btnSearch As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lblTitle As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel1 As Panel
    Friend WithEvents YearMonthInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbGubun As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Bar As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents sprList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprList_유치도뇨관 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet2 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet3 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet4 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet5 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet6 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet7 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet8 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet9 As FarPoint.Win.Spread.SheetView
    Friend WithEvents btnIndicator As DevComponents.DotNetBar.ButtonX
    Friend WithEvents sprList_Sheet10 As FarPoint.Win.Spread.SheetView
    Friend WithEvents btnExcel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPrint As DevComponents.DotNetBar.ButtonX
    Friend WithEvents sprList_Sheet11 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet12 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprList_Sheet13 As FarPoint.Win.Spread.SheetView
End Class
End Namespace
