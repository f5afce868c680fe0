' Declares the controls and cleanup for a DotNetBar Office-style form, shared by the form's
' partial class parts, with a read-only year field.
Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmLtcEvaluationIndicators
    Inherits DevComponents.DotNetBar.OfficeForm

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the component container throws.
        Try
            ' Components are released only on an explicit Dispose (disposing True), not from the
            ' finalizer path, where other managed objects may already be gone; components is
            ' Nothing when the form registered no container-owned components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs last so the base form tears down its handle and child controls after the owned
            ' components are released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As Panel
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbGubun As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Panel2 As Panel
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lblTitle As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' sprIndi is the form's single FarPoint spread control; the SheetView fields below are
    ''' separate sheet objects declared next to it.
    ''' </summary>
    Friend WithEvents sprIndi As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprIndi_지표5 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_지표6 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_지표7 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_지표8 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_지표9 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_지표10 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_지표11 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_지표12 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_지표15 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_Sheet2 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_Sheet3 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_Sheet4 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_Sheet5 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_Sheet6 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_Sheet7 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_Sheet8 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_Sheet9 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_Sheet10 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_Sheet11 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_Sheet12 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_Sheet13 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_Sheet14 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIndi_Sheet15 As FarPoint.Win.Spread.SheetView

    ''' <summary>
    ''' Being ReadOnly with no initializer, year stays 0 unless a constructor of this class assigns
    ''' it, and it cannot change afterwards.
    ''' </summary>
    ReadOnly year As Int32 '지표조회 년도

End Class
End Namespace
