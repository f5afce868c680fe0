' Designer half of a form holding a panel and a one-sheet spreadsheet grid, with three public
' string fields, that releases its component container on disposal.
Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmWardNtpr
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlWardNtpr As DevComponents.DotNetBar.PanelEx
    Friend WithEvents sprWardNtpr As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprWardNtpr_Sheet1 As FarPoint.Win.Spread.SheetView

    Public Symd As String
    Public EndDate As String
    Public Chart As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call, and only if the container
            ' exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because it sits in Finally, base disposal still runs when releasing components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
End Namespace
