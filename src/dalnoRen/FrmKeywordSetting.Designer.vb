Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmKeywordSetting
    Inherits DevComponents.DotNetBar.OfficeForm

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
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim CellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmKeywordSetting))
        Me.sprIbList = New FarPoint.Win.Spread.FpSpread()
        Me.sprIbList_입원리스트 = New FarPoint.Win.Spread.SheetView()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.btnSave = New DevComponents.DotNetBar.ButtonX()
        CType(Me.sprIbList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprIbList_입원리스트, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        Me.SuspendLayout()
        '
        'sprIbList
        '
        Me.sprIbList.AccessibleDescription = "sprIbList, Sheet1, Row 0, Column 0"
        Me.sprIbList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprIbList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.sprIbList.Location = New System.Drawing.Point(0, 30)
        Me.sprIbList.Name = "sprIbList"
        Me.sprIbList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprIbList_입원리스트})
        Me.sprIbList.Size = New System.Drawing.Size(401, 420)
        Me.sprIbList.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprIbList.TabIndex = 4
        Me.sprIbList.TabStrip.ButtonPolicy = FarPoint.Win.Spread.TabStripButtonPolicy.ShowAsNeeded
        Me.sprIbList.TabStripInsertTab = False
        '
        'sprIbList_입원리스트
        '
        Me.sprIbList_입원리스트.Reset()
        Me.sprIbList_입원리스트.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.sprIbList_입원리스트.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprIbList_입원리스트.ColumnCount = 3
        Me.sprIbList_입원리스트.RowCount = 1
        Me.sprIbList_입원리스트.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprIbList_입원리스트.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_입원리스트.ColumnFooter.DefaultStyle.Locked = False
        Me.sprIbList_입원리스트.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprIbList_입원리스트.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_입원리스트.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_입원리스트.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprIbList_입원리스트.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprIbList_입원리스트.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_입원리스트.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 0).Value = "Code"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 1).Value = "Title"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 2).Value = "Keyword"
        Me.sprIbList_입원리스트.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.Locked = False
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.Columns.Get(0).CellType = CellType1
        Me.sprIbList_입원리스트.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(0).Label = "Code"
        Me.sprIbList_입원리스트.Columns.Get(0).Locked = True
        Me.sprIbList_입원리스트.Columns.Get(0).Tag = "Code"
        Me.sprIbList_입원리스트.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(0).Width = 43.0!
        Me.sprIbList_입원리스트.Columns.Get(1).CellType = TextCellType1
        Me.sprIbList_입원리스트.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprIbList_입원리스트.Columns.Get(1).Label = "Title"
        Me.sprIbList_입원리스트.Columns.Get(1).Locked = False
        Me.sprIbList_입원리스트.Columns.Get(1).Tag = "Title"
        Me.sprIbList_입원리스트.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(1).Width = 150.0!
        Me.sprIbList_입원리스트.Columns.Get(2).CellType = TextCellType1
        Me.sprIbList_입원리스트.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprIbList_입원리스트.Columns.Get(2).Label = "Keyword"
        Me.sprIbList_입원리스트.Columns.Get(2).Locked = False
        Me.sprIbList_입원리스트.Columns.Get(2).Tag = "Keyword"
        Me.sprIbList_입원리스트.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(2).Width = 150.0!
        Me.sprIbList_입원리스트.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.DefaultStyle.Locked = False
        Me.sprIbList_입원리스트.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprIbList_입원리스트.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_입원리스트.FilterBar.DefaultStyle.Locked = False
        Me.sprIbList_입원리스트.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprIbList_입원리스트.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_입원리스트.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_입원리스트.FilterBarHeaderStyle.Locked = False
        Me.sprIbList_입원리스트.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprIbList_입원리스트.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_입원리스트.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        Me.sprIbList_입원리스트.Protect = True
        Me.sprIbList_입원리스트.RowHeader.Columns.Default.Resizable = False
        Me.sprIbList_입원리스트.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_입원리스트.RowHeader.DefaultStyle.Locked = False
        Me.sprIbList_입원리스트.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprIbList_입원리스트.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_입원리스트.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_입원리스트.SheetCornerStyle.Locked = False
        Me.sprIbList_입원리스트.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprIbList_입원리스트.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_입원리스트.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx1.Controls.Add(Me.btnSave)
        Me.PanelEx1.Controls.Add(Me.btnExit)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(401, 30)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 5
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.btnExit.Location = New System.Drawing.Point(323, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 25)
        Me.btnExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnExit.TabIndex = 9
        Me.btnExit.Text = "종료"
        '
        'btnSave
        '
        Me.btnSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSave.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.btnSave.Location = New System.Drawing.Point(246, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 25)
        Me.btnSave.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnSave.TabIndex = 10
        Me.btnSave.Text = "저장"
        '
        'FrmKeywordSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(401, 450)
        Me.Controls.Add(Me.sprIbList)
        Me.Controls.Add(Me.PanelEx1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmKeywordSetting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "keyword 설정"
        CType(Me.sprIbList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprIbList_입원리스트, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents sprIbList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprIbList_입원리스트 As FarPoint.Win.Spread.SheetView
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents btnSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
End Class
End Namespace
