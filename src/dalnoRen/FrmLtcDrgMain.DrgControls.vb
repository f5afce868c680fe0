' Adds to the partial form a lazy sequence of its four user환자평가표 controls and a checkbox field
' whose events can be handled declaratively.
Imports DevComponents.DotNetBar
Imports cspModCommon
Imports System.Windows.Forms.DataVisualization.Charting
Imports cspDrawPrint
Imports DevComponents.DotNetBar.Controls
Imports ComPublic
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType

Namespace dalnoRen
Partial Public Class FrmLtcDrgMain
    Inherits DevComponents.DotNetBar.OfficeForm
    Implements IDRGForm

    ''' <summary>
    ''' Fields are read in this fixed order at enumeration time, so a control not yet assigned comes
    ''' out as Nothing.
    ''' </summary>
    Private Iterator Function GetLTCDRGControls() As IEnumerable(Of Control)
        Yield user환자평가표
        Yield user환자평가표090
        Yield user환자평가표091
        Yield user환자평가표092
    End Function

    Public WithEvents chkChange As CheckBox
End Class
End Namespace
