' Reports a cell error through Msg, then scrolls the form's spread so that cell's row sits at the
' top of viewport 0, and makes that cell active.
Imports FarPoint.Win.Spread
Imports cspModCommon.modCommon
Namespace dalnoRen
Partial Public Class frmAnalysisProgram
    Inherits Form

    Partial Friend NotInheritable Class ButtonClickContext
        Public Sheet As SheetView
        Public AnalysisForm As frmAnalysisProgram

        ''' <summary>
        ''' Sheet and AnalysisForm must both be set first, and Sheet should hold Cell, because only
        ''' its row and column indexes are passed on.
        ''' </summary>
        Friend Sub ShowCellError(Cell As FarPoint.Win.Spread.Cell, ErrMsg As String)
            Msg(ErrMsg, MessageBoxButtons.OK, 1, "")
            AnalysisForm.Spread.SetViewportTopRow(0, Cell.Row.Index)
            Sheet.SetActiveCell(Cell.Row.Index, Cell.Column.Index)
        End Sub
    End Class
End Class
End Namespace
