Namespace dalnoRen
Partial Class DrgForm
    Inherits DevComponents.DotNetBar.OfficeForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Me.lblNai.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.lblNai.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblNai.BackgroundStyle.BorderLeftWidth = 1
        Me.lblNai.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblNai.BackgroundStyle.BorderRightWidth = 1
        Me.lblNai.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblNai.BackgroundStyle.BorderTopWidth = 1
        Me.lblNai.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNai.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblNai.Location = New System.Drawing.Point(434, 4)
        Me.lblNai.Name = "lblNai"
        Me.lblNai.Size = New System.Drawing.Size(29, 21)
        Me.lblNai.TabIndex = 17
        Me.lblNai.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblSex
        '
        Me.lblSex.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.lblSex.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblSex.BackgroundStyle.BorderBottomWidth = 1
        Me.lblSex.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.lblSex.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblSex.BackgroundStyle.BorderLeftWidth = 1
        Me.lblSex.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblSex.BackgroundStyle.BorderRightWidth = 1
        Me.lblSex.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblSex.BackgroundStyle.BorderTopWidth = 1
        Me.lblSex.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSex.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSex.Location = New System.Drawing.Point(416, 4)
        Me.lblSex.Name = "lblSex"
        Me.lblSex.Size = New System.Drawing.Size(17, 21)
        Me.lblSex.TabIndex = 16
        Me.lblSex.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblSuname
        '
        Me.lblSuname.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.lblSuname.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblSuname.BackgroundStyle.BorderBottomWidth = 1
        Me.lblSuname.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.lblSuname.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblSuname.BackgroundStyle.BorderLeftWidth = 1
        Me.lblSuname.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblSuname.BackgroundStyle.BorderRightWidth = 1
        Me.lblSuname.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblSuname.BackgroundStyle.BorderTopWidth = 1
        Me.lblSuname.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblSuname.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblSuname.Location = New System.Drawing.Point(266, 4)
        Me.lblSuname.Name = "lblSuname"
        Me.lblSuname.Size = New System.Drawing.Size(83, 21)
        Me.lblSuname.TabIndex = 15
        '
        'lblYuhyung
        '
        Me.lblYuhyung.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.lblYuhyung.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblYuhyung.BackgroundStyle.BorderBottomWidth = 1
        Me.lblYuhyung.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.lblYuhyung.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblYuhyung.BackgroundStyle.BorderLeftWidth = 1
        Me.lblYuhyung.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblYuhyung.BackgroundStyle.BorderRightWidth = 1
        Me.lblYuhyung.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblYuhyung.BackgroundStyle.BorderTopWidth = 1
        Me.lblYuhyung.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblYuhyung.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblYuhyung.Location = New System.Drawing.Point(129, 4)
        Me.lblYuhyung.Name = "lblYuhyung"
        Me.lblYuhyung.Size = New System.Drawing.Size(70, 21)
        Me.lblYuhyung.TabIndex = 14
        Me.lblYuhyung.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblChart
        '
        Me.lblChart.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.lblChart.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblChart.BackgroundStyle.BorderBottomWidth = 1
        Me.lblChart.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.lblChart.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblChart.BackgroundStyle.BorderLeftWidth = 1
        Me.lblChart.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblChart.BackgroundStyle.BorderRightWidth = 1
        Me.lblChart.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblChart.BackgroundStyle.BorderTopWidth = 1
        Me.lblChart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblChart.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblChart.Location = New System.Drawing.Point(62, 4)
        Me.lblChart.Name = "lblChart"
        Me.lblChart.Size = New System.Drawing.Size(66, 21)
        Me.lblChart.TabIndex = 13
        Me.lblChart.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX12
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX12.Location = New System.Drawing.Point(655, 29)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(33, 21)
        Me.LabelX12.TabIndex = 8
        Me.LabelX12.Text = "병동"
        Me.LabelX12.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX11
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX11.Location = New System.Drawing.Point(362, 29)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(55, 21)
        Me.LabelX11.TabIndex = 7
        Me.LabelX11.Text = "시작일자"
        Me.LabelX11.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX10
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX10.Location = New System.Drawing.Point(212, 29)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(55, 21)
        Me.LabelX10.TabIndex = 6
        Me.LabelX10.Text = "입원일자"
        Me.LabelX10.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX9
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX9.Location = New System.Drawing.Point(8, 29)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(55, 21)
        Me.LabelX9.TabIndex = 5
        Me.LabelX9.Text = "작성일자"
        Me.LabelX9.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX8
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX8.Location = New System.Drawing.Point(512, 4)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(55, 21)
        Me.LabelX8.TabIndex = 4
        Me.LabelX8.Text = "주민번호"
        Me.LabelX8.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX7
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX7.Location = New System.Drawing.Point(362, 4)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(55, 21)
        Me.LabelX7.TabIndex = 3
        Me.LabelX7.Text = "성/나이"
        Me.LabelX7.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX6
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX6.Location = New System.Drawing.Point(212, 4)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(55, 21)
        Me.LabelX6.TabIndex = 2
        Me.LabelX6.Text = "수진자명"
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'LabelX5
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX5.Location = New System.Drawing.Point(8, 3)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(55, 21)
        Me.LabelX5.TabIndex = 1
        Me.LabelX5.Text = "차트번호"
        Me.LabelX5.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(446, 33)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(2, 933)
        Me.Splitter1.TabIndex = 69
        Me.Splitter1.TabStop = False
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.txtSuname)
        Me.PanelEx2.Controls.Add(Me.txtChart)
        Me.PanelEx2.Controls.Add(Me.sprIbList)
        Me.PanelEx2.Controls.Add(Me.Panel2)
        Me.PanelEx2.Controls.Add(Me.Splitter2)
        Me.PanelEx2.Controls.Add(Me.Panel1)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelEx2.Location = New System.Drawing.Point(0, 33)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(446, 933)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 68
        '
        'txtSuname
        '
        '
        '
        '
        Me.txtSuname.Border.Class = "TextBoxBorder"
        Me.txtSuname.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSuname.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.txtSuname.Location = New System.Drawing.Point(160, 35)
        Me.txtSuname.Name = "txtSuname"
        Me.txtSuname.PreventEnterBeep = True
        Me.txtSuname.Size = New System.Drawing.Size(55, 21)
        Me.txtSuname.TabIndex = 5
        Me.txtSuname.Visible = False
        '
        'txtChart
        '
        '
        '
        '
        Me.txtChart.Border.Class = "TextBoxBorder"
        Me.txtChart.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtChart.Location = New System.Drawing.Point(39, 35)
        Me.txtChart.MaxLength = 8
        Me.txtChart.Name = "txtChart"
        Me.txtChart.PreventEnterBeep = True
        Me.txtChart.Size = New System.Drawing.Size(60, 21)
        Me.txtChart.TabIndex = 4
        Me.txtChart.Visible = False
        '
        'sprIbList
        '
        Me.sprIbList.AccessibleDescription = "FpSpread2, 입원리스트, Row 0, Column 0, "
        Me.sprIbList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprIbList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprIbList.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprIbList.HorizontalScrollBar.Renderer = FlatScrollBarRenderer2
        Me.sprIbList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprIbList.Location = New System.Drawing.Point(0, 29)
        Me.sprIbList.Name = "sprIbList"
        Me.sprIbList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprIbList_입원리스트, Me.sprIbList_장기요양점검표})
        Me.sprIbList.Size = New System.Drawing.Size(446, 594)
        Me.sprIbList.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprIbList.TabIndex = 3
        Me.sprIbList.TabStrip.ButtonPolicy = FarPoint.Win.Spread.TabStripButtonPolicy.ShowAsNeeded
        Me.sprIbList.TabStripInsertTab = False
        Me.sprIbList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprIbList.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprIbList.VerticalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprIbList.SetActiveViewport(0, 1, 0)
        Me.sprIbList.SetActiveViewport(1, -1, -1)
        '
        'sprIbList_입원리스트
        '
        Me.sprIbList_입원리스트.Reset()
        Me.sprIbList_입원리스트.SheetName = "입원리스트"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprIbList_입원리스트.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprIbList_입원리스트.ColumnCount = 14
        Me.sprIbList_입원리스트.RowCount = 0
        Me.sprIbList_입원리스트.ActiveColumnIndex = -1
        Me.sprIbList_입원리스트.ActiveRowIndex = -1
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
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 0).Value = "차트번호"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 1).Value = "유형"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 2).Value = "수진자"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 3).Value = "성"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 4).Value = "나이"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 5).Value = "병실"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 6).Value = "입원일자"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 7).Value = "시작일자"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 8).Value = "종료일자"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 9).Value = "주민번호"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 10).Value = "사업"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 11).Value = "요양기호"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 12).Value = "최초입원일"
        Me.sprIbList_입원리스트.ColumnHeader.Cells.Get(0, 13).Value = "Auto"
        Me.sprIbList_입원리스트.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.Locked = False
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_입원리스트.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_입원리스트.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(0).Label = "차트번호"
        Me.sprIbList_입원리스트.Columns.Get(0).Locked = True
        Me.sprIbList_입원리스트.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(0).Width = 65.0!
        Me.sprIbList_입원리스트.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(1).Label = "유형"
        Me.sprIbList_입원리스트.Columns.Get(1).Locked = True
        Me.sprIbList_입원리스트.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(1).Width = 55.0!
        Me.sprIbList_입원리스트.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprIbList_입원리스트.Columns.Get(2).Label = "수진자"
        Me.sprIbList_입원리스트.Columns.Get(2).Locked = True
        Me.sprIbList_입원리스트.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(2).Width = 65.0!
        Me.sprIbList_입원리스트.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(3).Label = "성"
        Me.sprIbList_입원리스트.Columns.Get(3).Locked = True
        Me.sprIbList_입원리스트.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(3).Width = 20.0!
        Me.sprIbList_입원리스트.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(4).Label = "나이"
        Me.sprIbList_입원리스트.Columns.Get(4).Locked = True
        Me.sprIbList_입원리스트.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(4).Width = 30.0!
        Me.sprIbList_입원리스트.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(5).Label = "병실"
        Me.sprIbList_입원리스트.Columns.Get(5).Locked = True
        Me.sprIbList_입원리스트.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(5).Width = 80.0!
        Me.sprIbList_입원리스트.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(6).Label = "입원일자"
        Me.sprIbList_입원리스트.Columns.Get(6).Locked = True
        Me.sprIbList_입원리스트.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(6).Width = 75.0!
        Me.sprIbList_입원리스트.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(7).Label = "시작일자"
        Me.sprIbList_입원리스트.Columns.Get(7).Locked = True
        Me.sprIbList_입원리스트.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(7).Width = 75.0!
        Me.sprIbList_입원리스트.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(8).Label = "종료일자"
        Me.sprIbList_입원리스트.Columns.Get(8).Locked = True
        Me.sprIbList_입원리스트.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(8).Width = 75.0!
        Me.sprIbList_입원리스트.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprIbList_입원리스트.Columns.Get(9).Label = "주민번호"
        Me.sprIbList_입원리스트.Columns.Get(9).Locked = True
        Me.sprIbList_입원리스트.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(9).Width = 95.0!
        Me.sprIbList_입원리스트.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(10).Label = "사업"
        Me.sprIbList_입원리스트.Columns.Get(10).Locked = True
        Me.sprIbList_입원리스트.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(10).Width = 30.0!
        Me.sprIbList_입원리스트.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(11).Label = "요양기호"
        Me.sprIbList_입원리스트.Columns.Get(11).Locked = True
        Me.sprIbList_입원리스트.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(12).Label = "최초입원일"
        Me.sprIbList_입원리스트.Columns.Get(12).Locked = True
        Me.sprIbList_입원리스트.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(12).Width = 75.0!
        Me.sprIbList_입원리스트.Columns.Get(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(13).Label = "Auto"
        Me.sprIbList_입원리스트.Columns.Get(13).Locked = True
        Me.sprIbList_입원리스트.Columns.Get(13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_입원리스트.Columns.Get(13).Width = 35.0!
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
        'sprIbList_장기요양점검표
        '
        Me.sprIbList_장기요양점검표.Reset()
        Me.sprIbList_장기요양점검표.SheetName = "DRG점검표"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprIbList_장기요양점검표.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprIbList_장기요양점검표.ColumnCount = 14
        Me.sprIbList_장기요양점검표.RowCount = 0
        Me.sprIbList_장기요양점검표.ActiveColumnIndex = -1
        Me.sprIbList_장기요양점검표.ActiveRowIndex = -1
        Me.sprIbList_장기요양점검표.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprIbList_장기요양점검표.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_장기요양점검표.ColumnFooter.DefaultStyle.Locked = False
        Me.sprIbList_장기요양점검표.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprIbList_장기요양점검표.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_장기요양점검표.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_장기요양점검표.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprIbList_장기요양점검표.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprIbList_장기요양점검표.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_장기요양점검표.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 0).Value = "차트번호"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 1).Value = "유형"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 2).Value = "수진자"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 3).Value = "성"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 4).Value = "나이"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 5).Value = "병실"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 6).Value = "입원일자"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 7).Value = "시작일자"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 8).Value = "종료일자"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 9).Value = "주민번호"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 10).Value = "사업"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 11).Value = "요양기호"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 12).Value = "최초입원일"
        Me.sprIbList_장기요양점검표.ColumnHeader.Cells.Get(0, 13).Value = "Auto"
        Me.sprIbList_장기요양점검표.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_장기요양점검표.ColumnHeader.DefaultStyle.Locked = False
        Me.sprIbList_장기요양점검표.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprIbList_장기요양점검표.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_장기요양점검표.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(0).Label = "차트번호"
        Me.sprIbList_장기요양점검표.Columns.Get(0).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(0).Width = 65.0!
        Me.sprIbList_장기요양점검표.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(1).Label = "유형"
        Me.sprIbList_장기요양점검표.Columns.Get(1).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(1).Width = 55.0!
        Me.sprIbList_장기요양점검표.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprIbList_장기요양점검표.Columns.Get(2).Label = "수진자"
        Me.sprIbList_장기요양점검표.Columns.Get(2).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(2).Width = 65.0!
        Me.sprIbList_장기요양점검표.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(3).Label = "성"
        Me.sprIbList_장기요양점검표.Columns.Get(3).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(3).Width = 20.0!
        Me.sprIbList_장기요양점검표.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(4).Label = "나이"
        Me.sprIbList_장기요양점검표.Columns.Get(4).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(4).Width = 30.0!
        Me.sprIbList_장기요양점검표.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(5).Label = "병실"
        Me.sprIbList_장기요양점검표.Columns.Get(5).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(5).Width = 80.0!
        Me.sprIbList_장기요양점검표.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(6).Label = "입원일자"
        Me.sprIbList_장기요양점검표.Columns.Get(6).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(6).Width = 75.0!
        Me.sprIbList_장기요양점검표.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(7).Label = "시작일자"
        Me.sprIbList_장기요양점검표.Columns.Get(7).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(7).Width = 75.0!
        Me.sprIbList_장기요양점검표.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(8).Label = "종료일자"
        Me.sprIbList_장기요양점검표.Columns.Get(8).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(8).Width = 75.0!
        Me.sprIbList_장기요양점검표.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprIbList_장기요양점검표.Columns.Get(9).Label = "주민번호"
        Me.sprIbList_장기요양점검표.Columns.Get(9).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(9).Width = 95.0!
        Me.sprIbList_장기요양점검표.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(10).Label = "사업"
        Me.sprIbList_장기요양점검표.Columns.Get(10).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(10).Width = 30.0!
        Me.sprIbList_장기요양점검표.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(11).Label = "요양기호"
        Me.sprIbList_장기요양점검표.Columns.Get(11).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(12).Label = "최초입원일"
        Me.sprIbList_장기요양점검표.Columns.Get(12).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(12).Width = 75.0!
        Me.sprIbList_장기요양점검표.Columns.Get(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(13).Label = "Auto"
        Me.sprIbList_장기요양점검표.Columns.Get(13).Locked = True
        Me.sprIbList_장기요양점검표.Columns.Get(13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprIbList_장기요양점검표.Columns.Get(13).Width = 35.0!
        Me.sprIbList_장기요양점검표.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.DefaultStyle.Locked = False
        Me.sprIbList_장기요양점검표.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprIbList_장기요양점검표.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_장기요양점검표.FilterBar.DefaultStyle.Locked = False
        Me.sprIbList_장기요양점검표.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprIbList_장기요양점검표.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_장기요양점검표.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_장기요양점검표.FilterBarHeaderStyle.Locked = False
        Me.sprIbList_장기요양점검표.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprIbList_장기요양점검표.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_장기요양점검표.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        Me.sprIbList_장기요양점검표.RowHeader.Columns.Default.Resizable = False
        Me.sprIbList_장기요양점검표.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_장기요양점검표.RowHeader.DefaultStyle.Locked = False
        Me.sprIbList_장기요양점검표.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprIbList_장기요양점검표.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_장기요양점검표.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprIbList_장기요양점검표.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprIbList_장기요양점검표.SheetCornerStyle.Locked = False
        Me.sprIbList_장기요양점검표.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprIbList_장기요양점검표.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprIbList_장기요양점검표.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprIbList_장기요양점검표.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LabelX16)
        Me.Panel2.Controls.Add(Me.cBar)
        Me.Panel2.Controls.Add(Me.cmbDong)
        Me.Panel2.Controls.Add(Me.LabelX4)
        Me.Panel2.Controls.Add(Me.cmbMm)
        Me.Panel2.Controls.Add(Me.LabelX3)
        Me.Panel2.Controls.Add(Me.cmbYy)
        Me.Panel2.Controls.Add(Me.LabelX2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(446, 29)
        Me.Panel2.TabIndex = 2
        '
        'LabelX16
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX16.Location = New System.Drawing.Point(302, 4)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(42, 21)
        Me.LabelX16.TabIndex = 7
        Me.LabelX16.Text = "병동"
        Me.LabelX16.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'cBar
        '
        Me.cBar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.cBar.Location = New System.Drawing.Point(238, 2)
        Me.cBar.Name = "cBar"
        Me.cBar.ProgressBarType = DevComponents.DotNetBar.eCircularProgressType.Dot
        Me.cBar.ProgressColor = System.Drawing.Color.DeepPink
        Me.cBar.Size = New System.Drawing.Size(40, 23)
        Me.cBar.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.cBar.TabIndex = 5
        Me.cBar.TabStop = False
        '
        'cmbDong
        '
        Me.cmbDong.DisplayMember = "Text"
        Me.cmbDong.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbDong.FormattingEnabled = True
        Me.cmbDong.ItemHeight = 16
        Me.cmbDong.Location = New System.Drawing.Point(350, 4)
        Me.cmbDong.Name = "cmbDong"
        Me.cmbDong.Size = New System.Drawing.Size(90, 22)
        Me.cmbDong.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbDong.TabIndex = 6
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX4.Location = New System.Drawing.Point(216, 4)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(22, 21)
        Me.LabelX4.TabIndex = 4
        Me.LabelX4.Text = "월"
        Me.LabelX4.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'cmbMm
        '
        Me.cmbMm.DisplayMember = "Text"
        Me.cmbMm.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbMm.FormattingEnabled = True
        Me.cmbMm.ItemHeight = 16
        Me.cmbMm.Location = New System.Drawing.Point(168, 4)
        Me.cmbMm.Name = "cmbMm"
        Me.cmbMm.Size = New System.Drawing.Size(49, 22)
        Me.cmbMm.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbMm.TabIndex = 3
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX3.Location = New System.Drawing.Point(140, 4)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(22, 21)
        Me.LabelX3.TabIndex = 2
        Me.LabelX3.Text = "년"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'cmbYy
        '
        Me.cmbYy.DisplayMember = "Text"
        Me.cmbYy.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbYy.FormattingEnabled = True
        Me.cmbYy.ItemHeight = 16
        Me.cmbYy.Location = New System.Drawing.Point(70, 4)
        Me.cmbYy.Name = "cmbYy"
        Me.cmbYy.Size = New System.Drawing.Size(71, 22)
        Me.cmbYy.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbYy.TabIndex = 1
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(6, 4)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(65, 21)
        Me.LabelX2.TabIndex = 0
        Me.LabelX2.Text = "조회년월"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Splitter2
        '
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Splitter2.Location = New System.Drawing.Point(0, 623)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(446, 2)
        Me.Splitter2.TabIndex = 1
        Me.Splitter2.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.sprSK)
        Me.Panel1.Controls.Add(Me.lblHistory)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 625)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(446, 308)
        Me.Panel1.TabIndex = 0
        '
        'sprSK
        '
        Me.sprSK.AccessibleDescription = ""
        Me.sprSK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprSK.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprSK.HorizontalScrollBar.Name = ""

    End Sub

End Class
End Namespace
