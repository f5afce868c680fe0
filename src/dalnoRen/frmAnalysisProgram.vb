' Designer half of a Windows Forms form that declares its buttons, spreadsheet grid and label, and
' holds record and code-dictionary fields for the rest of the class.
Imports cspControls
Imports DrawPrint

Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAnalysisProgram
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form's Dispose run even when disposing the component
        ' container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As Panel
    Friend WithEvents btnUpdate As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Spread As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spr_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX

    Friend DrgListRecord As Structures.emrLtcDrgListRecord

    ''' <summary>
    ''' Declared with Dim at class level, so it is private to this form.
    ''' </summary>
    Dim DicCode As Dictionary(Of String, String)
    Private PrevMonthRecord As Structures.emrLtcDrgListRecord
    Private SixMonthsAgoRecord As Structures.emrLtcDrgListRecord
End Class
End Namespace
