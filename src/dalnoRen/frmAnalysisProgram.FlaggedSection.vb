Imports FarPoint.Win.Spread.CellType

Namespace dalnoRen
Partial Public Class frmAnalysisProgram
    Inherits System.Windows.Forms.Form

    ' Shows the section of a flagged code (its rows S_code..E_code; the ADL codes also the ADL grid
    ' S_D..E_D) and opens its answer cells (예/아니오, check boxes, this month's I-1 values). The
    ' number cells and the 칼로리/수분량 answers stay locked until spr_ButtonClicked opens them.
    Private Sub ShowFlaggedSection(cell As FarPoint.Win.Spread.Cell)
        If cell Is Nothing Then Exit Sub
        Dim code As String = Trim(cell.Tag & "")
        Dim sections As New List(Of String) From {code}
        If code = "C5_0001" OrElse code = "D11_0001" OrElse code = "B1_0002" OrElse code Like "D1_11_*" Then sections.Add("D")

        With Spread.Sheets(0)
            For Each s As String In sections
                If .Rows("S_" & s) Is Nothing OrElse .Rows("E_" & s) Is Nothing Then Continue For
                For r As Integer = .Rows("S_" & s).Index To .Rows("E_" & s).Index
                    .Rows(r).Visible = True
                    For c As Integer = 1 To .ColumnCount - 1
                        Dim t As String = Trim(.Cells(r, c).Tag & "")
                        If TypeOf .Cells(r, c).CellType Is ComboBoxCellType AndAlso Not t Like "B1_0003_[칼수]*" OrElse TypeOf .Cells(r, c).CellType Is CheckBoxCellType OrElse
                           t Like "M_I1_0001_[ab]#" Then .Cells(r, c).Locked = False
                    Next
                Next
            Next
        End With
    End Sub

End Class
End Namespace
