Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class user평가표정보조회
    Inherits System.Windows.Forms.UserControl

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents sprInfo As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprInfo_혈압 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_MMSE As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_HbA1c As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_체중 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_체온 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_BST As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_통증 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_몸무게 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_키 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_산소포화도 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_산소 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_Sheet2 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_Sheet3 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_Sheet4 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_Sheet5 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_Sheet6 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_Sheet7 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_Sheet8 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_Sheet9 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_Sheet10 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Panel5 As Panel
    Friend WithEvents btnInfoSearch As DevComponents.DotNetBar.ButtonX
    Friend WithEvents dtiInfoEymd As DateTimePicker
    Friend WithEvents dtiInfoSymd As DateTimePicker
    Friend WithEvents Label53 As Label
    Friend WithEvents pnlInfoTop As Panel
    Friend WithEvents btnInfoExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents chkPrev6Month As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents lblinfoTitle As DevComponents.DotNetBar.LabelX
    Friend WithEvents sprInfo_Sheet11 As FarPoint.Win.Spread.SheetView
    Friend WithEvents chkEtcCc As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents sprInfo_Sheet12 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprInfo_Sheet13 As FarPoint.Win.Spread.SheetView
    Friend WithEvents chkCheck1 As DevComponents.DotNetBar.Controls.CheckBoxX

    Friend drgForm As IDRGForm
    Dim ADKey As Structures.ADRGKey
    Dim _controls As ILtcDRGControls

    Dim LoadChk As Boolean

    Dim dragStartPoint As Point        ' 드래그 시작 위치

End Class
End Namespace
