Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmWardProgress
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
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

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '이 프로시저는 Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim FlatFocusIndicatorRenderer1 As FarPoint.Win.Spread.FlatFocusIndicatorRenderer = New FarPoint.Win.Spread.FlatFocusIndicatorRenderer()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim RichTextCellType1 As FarPoint.Win.Spread.CellType.RichTextCellType = New FarPoint.Win.Spread.CellType.RichTextCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWardProgress))
        Me.sprProgress = New FarPoint.Win.Spread.FpSpread()
        Me.sprProgress_Sheet1 = New FarPoint.Win.Spread.SheetView()
        CType(Me.sprProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprProgress_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sprProgress
        '
        Me.sprProgress.AccessibleDescription = "sprProgress, Sheet1, Row 0, Column 0, "
        Me.sprProgress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprProgress.FocusRenderer = FlatFocusIndicatorRenderer1
        Me.sprProgress.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprProgress.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprProgress.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprProgress.HorizontalScrollBar.TabIndex = 177
        Me.sprProgress.Location = New System.Drawing.Point(0, 0)
        Me.sprProgress.Name = "sprProgress"
        Me.sprProgress.RetainSelectionBlock = False
        Me.sprProgress.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprProgress_Sheet1})
        Me.sprProgress.Size = New System.Drawing.Size(822, 616)
        Me.sprProgress.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprProgress.TabIndex = 12
        Me.sprProgress.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Always
        Me.sprProgress.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprProgress.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprProgress.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        Me.sprProgress.VerticalScrollBar.TabIndex = 178
        '
        'sprProgress_Sheet1
        '
        Me.sprProgress_Sheet1.Reset()
        Me.sprProgress_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.sprProgress_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprProgress_Sheet1.ColumnCount = 6
        Me.sprProgress_Sheet1.RowCount = 1
        Me.sprProgress_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgress_Sheet1.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprProgress_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprProgress_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprProgress_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgress_Sheet1.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprProgress_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprProgress_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprProgress_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "작성일자"
        Me.sprProgress_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "경과기록"
        Me.sprProgress_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "작성자"
        Me.sprProgress_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "일자"
        Me.sprProgress_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "Auto"
        Me.sprProgress_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "dup"
        Me.sprProgress_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgress_Sheet1.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprProgress_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprProgress_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprProgress_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprProgress_Sheet1.Columns.Get(0).Label = "작성일자"
        Me.sprProgress_Sheet1.Columns.Get(0).Locked = False
        Me.sprProgress_Sheet1.Columns.Get(0).Tag = "작성일자"
        Me.sprProgress_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprProgress_Sheet1.Columns.Get(0).Width = 120.0!
        RichTextCellType1.Multiline = True
        RichTextCellType1.WordWrap = True
        Me.sprProgress_Sheet1.Columns.Get(1).CellType = RichTextCellType1
        Me.sprProgress_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprProgress_Sheet1.Columns.Get(1).Label = "경과기록"
        Me.sprProgress_Sheet1.Columns.Get(1).Locked = True
        Me.sprProgress_Sheet1.Columns.Get(1).Tag = "경과기록"
        Me.sprProgress_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprProgress_Sheet1.Columns.Get(1).Width = 550.0!
        Me.sprProgress_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprProgress_Sheet1.Columns.Get(2).Label = "작성자"
        Me.sprProgress_Sheet1.Columns.Get(2).Locked = True
        Me.sprProgress_Sheet1.Columns.Get(2).Tag = "작성자"
        Me.sprProgress_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprProgress_Sheet1.Columns.Get(2).Width = 70.0!
        Me.sprProgress_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprProgress_Sheet1.Columns.Get(3).Label = "일자"
        Me.sprProgress_Sheet1.Columns.Get(3).Locked = True
        Me.sprProgress_Sheet1.Columns.Get(3).Tag = "일자"
        Me.sprProgress_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprProgress_Sheet1.Columns.Get(3).Width = 75.0!
        Me.sprProgress_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprProgress_Sheet1.Columns.Get(4).Label = "Auto"
        Me.sprProgress_Sheet1.Columns.Get(4).Locked = True
        Me.sprProgress_Sheet1.Columns.Get(4).Tag = "Auto"
        Me.sprProgress_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprProgress_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprProgress_Sheet1.Columns.Get(5).Label = "dup"
        Me.sprProgress_Sheet1.Columns.Get(5).Locked = True
        Me.sprProgress_Sheet1.Columns.Get(5).Tag = "dup"
        Me.sprProgress_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Top
        Me.sprProgress_Sheet1.Columns.Get(5).Width = 30.0!
        Me.sprProgress_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgress_Sheet1.FilterBar.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprProgress_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprProgress_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprProgress_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgress_Sheet1.FilterBarHeaderStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprProgress_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprProgress_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprProgress_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprProgress_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgress_Sheet1.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprProgress_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprProgress_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprProgress_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprProgress_Sheet1.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprProgress_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprProgress_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprProgress_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'frmWardProgress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(822, 616)
        Me.Controls.Add(Me.sprProgress)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmWardProgress"
        Me.Text = "경과기록"
        CType(Me.sprProgress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprProgress_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents sprProgress As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprProgress_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
End Namespace
