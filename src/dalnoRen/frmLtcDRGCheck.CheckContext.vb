' Lays out a FarPoint spread sheet on a DRG check form and marks graded ranges on it. The Tag
' values in the TagLine column set how far the used area reaches. The last tagged row decides both
' which rows ShowAll hides and where CopyRangeBelowLastRow pastes. CheckContext holds the sheet,
' the record, a range callback and the host form, so its helpers can copy ranges, color and border
' them, and make single cells bold after finding them by tag.
Imports FarPoint.Win.Spread
Imports FarPoint.Win

Namespace dalnoRen
Partial Public Class frmLtcDRGCheck
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Scans the TagLine column from the bottom up and returns the first row whose Tag is not
    ''' blank. If no row is tagged, it returns 2.
    ''' </summary>
    Private Function Get_SelectedBunryuLastRow() As Integer '선택된 분류의 Tag가 있는 마지막 행 번호
        Dim intRowAct As Integer = 0
        With FpSpread1.ActiveSheet '//선택된 분류의 마지막줄 찾기 위해 추가
            Dim CheckColIndex As Integer = .Columns("TagLine").Index
            For i As Integer = .RowCount - 1 To 0 Step -1
                If Trim(CStr(.Cells(i, CheckColIndex).Tag)) <> "" Then
                    Get_SelectedBunryuLastRow = i
                    Exit Function
                End If
            Next
            Get_SelectedBunryuLastRow = 2
        End With
    End Function

    Private Sub ShowAll(ByVal bool As Boolean)
        With FpSpread1.ActiveSheet
            ' Everything is made visible first, so each mode hides only its own part, whatever an
            ' earlier call hid.
            .Rows(0, .RowCount - 1).Visible = True
            .Columns(0, .ColumnCount - 1).Visible = True
            If bool Then
                ' The full view hides the columns left of StartLine and the rows from EndLine
                ' downward.
                .Columns(0, .Columns("StartLine").Index - 1).Visible = False
                .Rows(.Rows("EndLine").Index, .RowCount - 1).Visible = False '//array 헤더
                WindowState = FormWindowState.Maximized
            Else
                Dim CheckColIndex As Integer = .Columns("TagLine").Index
                ' One row below the last tagged row stays visible. If the last tagged row is 5,
                ' rows from 7 on are hidden.
                Dim LastAvailableRow As Integer = Get_SelectedBunryuLastRow() + 2
                .Columns(.Columns("StartLine").Index, .ColumnCount - 1).Visible = False
                ' Hiding is skipped when the start row lies past the end of the sheet, because the
                ' row range would be invalid.
                If LastAvailableRow >= .RowCount Then
                Else
                    .Rows(LastAvailableRow, .RowCount - 1).Visible = False
                End If
                WindowState = FormWindowState.Normal
            End If
        End With
    End Sub


    Private Sub frmLtcDRGCheck_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The compact layout is applied before the flag is set.
        ShowAll(False)
        FormLoadChk = True
    End Sub


    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Friend NotInheritable Class CheckContext
        Public Sheet As SheetView
        Public Record As DrgDataMapper.dataRecrod
        Public RangeMarked As CellRangeAction(Of String, String)
        Public HostForm As frmLtcDRGCheck

        Friend Sub CopyRangeBelowLastRow(sCellTag As String, eCellTag As String)
            With Sheet
                ' The copy is pasted starting two rows below the last tagged row, at column 1.
                Dim TargetRow As Integer = HostForm.Get_SelectedBunryuLastRow() + 2
                Dim TargetCol As Integer = 1
                Dim CheckColIndex As Integer = .Columns("TagLine").Index
                Dim StartCell As Cell = .GetCellFromTag(Nothing, sCellTag)
                Dim EndCell As Cell = .GetCellFromTag(Nothing, eCellTag)
                Dim CopyRows As Integer = EndCell.Row.Index - StartCell.Row.Index + 1
                Dim CopyCols As Integer = EndCell.Column.Index - StartCell.Column.Index + 1
                ' Example: a source spanning rows 3 to 5 gives CopyRows 3. If the last tagged row
                ' is 10, TargetRow is 12 and NeededRow is 15, so a 15-row sheet grows to 16 rows.
                Dim NeededRow As Integer = TargetRow + CopyRows
                If .RowCount <= NeededRow Then
                    .RowCount = NeededRow + 1
                End If
                .CopyRange(StartCell.Row.Index, StartCell.Column.Index, TargetRow, TargetCol, CopyRows, EndCell.Column.Index - StartCell.Column.Index + 1, False)
                ' After the copy, the source cells are repainted with the form's back color.
                .Cells(StartCell.Row.Index, StartCell.Column.Index, EndCell.Row.Index, EndCell.Column.Index).BackColor = HostForm.BackColor
            End With
        End Sub

        Friend Sub ApplyGrade(Grade As String, sCellTag As String, eCellTag As String, BackColor As Color)
            ' Only the first grade applied to a record with a blank grade is kept. Later calls
            ' still color their range but leave the grade unchanged.
            If Trim(Record.Grade) = "" Then
                Record.Grade = Grade
            End If
            With Sheet
                Dim StartCell As Cell = .GetCellFromTag(Nothing, sCellTag)
                Dim EndCell As Cell = .GetCellFromTag(Nothing, eCellTag)
                .Cells(StartCell.Row.Index, StartCell.Column.Index, EndCell.Row.Index, EndCell.Column.Index).BackColor = BackColor
                ' The blue border goes only around the range whose grade matches the record's
                ' grade.
                If Record.Grade = Grade Then
                    cspModComSpread.modComSpread.BorderSet(Sheet, StartCell.Row.Index, StartCell.Column.Index, EndCell.Row.Index, EndCell.Column.Index, New ComplexBorderSide(ComplexBorderSideStyle.MediumDashDotDot, Color.Blue), True, True, True, True)
                End If
                RangeMarked(sCellTag, eCellTag)
                ' The color is set again after the callback, so the range ends in BackColor even
                ' if the callback changed it.
                .Cells(StartCell.Row.Index, StartCell.Column.Index, EndCell.Row.Index, EndCell.Column.Index).BackColor = BackColor
            End With
        End Sub

        Friend Sub ApplyBoldFont(CellTag As String, FontColor As Color)
            Dim TargetCell As Cell = Sheet.GetCellFromTag(Nothing, CellTag)
            ' The bold font is built from the spread control's font, not from the cell's current
            ' font.
            TargetCell.Font = New Font(HostForm.FpSpread1.Font, FontStyle.Bold)
            TargetCell.ForeColor = FontColor
        End Sub
    End Class
End Class
End Namespace
