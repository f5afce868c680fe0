' Wraps one FarPoint Spread SheetView so that values can be written into cells found by tag. The
' constructor gives the sheet flat grid lines and hides both headers. SetString and SetImage look
' up a cell by tag and do nothing when no cell carries it. Every image set through one instance
' shares a single ImageCellType, created on first use with tiled rendering.
Namespace dalnoRen
Public Class SpreadEvent
    Private ReadOnly sv As FarPoint.Win.Spread.SheetView
    Private _imageCell As FarPoint.Win.Spread.CellType.ImageCellType

    Private ReadOnly Property ImageCell As FarPoint.Win.Spread.CellType.ImageCellType
        Get
            If _imageCell Is Nothing Then
                _imageCell = New FarPoint.Win.Spread.CellType.ImageCellType With {.Style = FarPoint.Win.RenderStyle.Tile}
            End If

            Return _imageCell
        End Get
    End Property
    Public Sub New(sv As FarPoint.Win.Spread.SheetView)
        Me.sv = sv
        sv.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Flat)
        sv.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.Flat)
        sv.RowHeader.Visible = False
        sv.ColumnHeader.Visible = False
    End Sub
    Public Sub SetString(CellTag As String, CellValue As String)
        Dim C = sv.GetCellFromTag(Nothing, CellTag)
        If C Is Nothing Then Exit Sub
        C.Value = CellValue
    End Sub
    ''' <summary>
    ''' Switches the cell to the shared image type before the image is assigned.
    ''' </summary>
    Public Sub SetImage(CellTag As String, CellValue As System.Drawing.Image)
        Dim C = sv.GetCellFromTag(Nothing, CellTag)
        If C Is Nothing Then Exit Sub
        C.CellType = ImageCell
        C.Value = CellValue
    End Sub

End Class

End Namespace
