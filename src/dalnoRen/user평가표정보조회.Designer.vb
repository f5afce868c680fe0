Namespace dalnoRen
Partial Class user평가표정보조회
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim TextCellType28 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType29 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType30 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType31 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType32 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType33 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType34 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType35 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType36 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType37 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType38 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType39 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.sprInfo = New FarPoint.Win.Spread.FpSpread()
        Me.sprInfo_혈압 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_MMSE = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_HbA1c = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_체중 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_체온 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_BST = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_통증 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_몸무게 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_키 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_산소포화도 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_산소 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_Sheet2 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_Sheet3 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_Sheet4 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_Sheet5 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_Sheet6 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_Sheet7 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_Sheet8 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_Sheet9 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_Sheet10 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_Sheet11 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_Sheet12 = New FarPoint.Win.Spread.SheetView()
        Me.sprInfo_Sheet13 = New FarPoint.Win.Spread.SheetView()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.chkCheck1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkEtcCc = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.btnInfoSearch = New DevComponents.DotNetBar.ButtonX()
        Me.dtiInfoEymd = New System.Windows.Forms.DateTimePicker()
        Me.dtiInfoSymd = New System.Windows.Forms.DateTimePicker()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.pnlInfoTop = New System.Windows.Forms.Panel()
        Me.btnInfoExit = New DevComponents.DotNetBar.ButtonX()
        Me.chkPrev6Month = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.lblinfoTitle = New DevComponents.DotNetBar.LabelX()
        CType(Me.sprInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_혈압, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_MMSE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_HbA1c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_체중, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_체온, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_BST, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_통증, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_몸무게, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_키, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_산소포화도, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_산소, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_Sheet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_Sheet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_Sheet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_Sheet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_Sheet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_Sheet7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_Sheet8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_Sheet9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_Sheet10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_Sheet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_Sheet12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprInfo_Sheet13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.pnlInfoTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(475, 3)
        Me.Panel1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 285)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(475, 3)
        Me.Panel2.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Location = New System.Drawing.Point(475, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(0, 282)
        Me.Panel3.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(0, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(3, 282)
        Me.Panel4.TabIndex = 3
        '
        'sprInfo
        '
        Me.sprInfo.AccessibleDescription = "sprInfo, 유치도뇨관삽입기간, Row 0, Column 0"
        Me.sprInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.sprInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprInfo.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprInfo.Location = New System.Drawing.Point(3, 68)
        Me.sprInfo.Name = "sprInfo"
        Me.sprInfo.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprInfo_혈압, Me.sprInfo_MMSE, Me.sprInfo_HbA1c, Me.sprInfo_체중, Me.sprInfo_체온, Me.sprInfo_BST, Me.sprInfo_통증, Me.sprInfo_몸무게, Me.sprInfo_키, Me.sprInfo_산소포화도, Me.sprInfo_산소, Me.sprInfo_Sheet1, Me.sprInfo_Sheet2, Me.sprInfo_Sheet3, Me.sprInfo_Sheet4, Me.sprInfo_Sheet5, Me.sprInfo_Sheet6, Me.sprInfo_Sheet7, Me.sprInfo_Sheet8, Me.sprInfo_Sheet9, Me.sprInfo_Sheet10, Me.sprInfo_Sheet11, Me.sprInfo_Sheet12, Me.sprInfo_Sheet13})
        Me.sprInfo.Size = New System.Drawing.Size(472, 217)
        Me.sprInfo.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprInfo.TabIndex = 32
        Me.sprInfo.TabStripInsertTab = False
        Me.sprInfo.TabStripRatio = 1.0R
        '
        'sprInfo_혈압
        '
        Me.sprInfo_혈압.Reset()
        Me.sprInfo_혈압.SheetName = "정맥주사"
        Me.sprInfo_혈압.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprInfo_혈압.ColumnCount = 3
        Me.sprInfo_혈압.RowCount = 1
        Me.sprInfo_혈압.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprInfo_혈압.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_혈압.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_혈압.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_혈압.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_혈압.ColumnFooter.DefaultStyle.Locked = False
        Me.sprInfo_혈압.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprInfo_혈압.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_혈압.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_혈압.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_혈압.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_혈압.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_혈압.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_혈압.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprInfo_혈압.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprInfo_혈압.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_혈압.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_혈압.ColumnHeader.Cells.Get(0, 0).Value = "일자"
        Me.sprInfo_혈압.ColumnHeader.Cells.Get(0, 1).Value = "전산코드"
        Me.sprInfo_혈압.ColumnHeader.Cells.Get(0, 2).Value = "명칭"
        Me.sprInfo_혈압.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_혈압.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_혈압.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_혈압.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_혈압.ColumnHeader.DefaultStyle.Locked = False
        Me.sprInfo_혈압.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprInfo_혈압.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_혈압.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_혈압.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_혈압.Columns.Get(0).CellType = TextCellType28
        Me.sprInfo_혈압.Columns.Get(0).ForeColor = System.Drawing.Color.DarkGreen
        Me.sprInfo_혈압.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprInfo_혈압.Columns.Get(0).Label = "일자"
        Me.sprInfo_혈압.Columns.Get(0).Locked = True
        Me.sprInfo_혈압.Columns.Get(0).Tag = "일자"
        Me.sprInfo_혈압.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprInfo_혈압.Columns.Get(0).Width = 87.0!
        Me.sprInfo_혈압.Columns.Get(1).CellType = TextCellType29
        Me.sprInfo_혈압.Columns.Get(1).ForeColor = System.Drawing.Color.DarkGreen
        Me.sprInfo_혈압.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprInfo_혈압.Columns.Get(1).Label = "전산코드"
        Me.sprInfo_혈압.Columns.Get(1).Locked = True
        Me.sprInfo_혈압.Columns.Get(1).Tag = "전산코드"
        Me.sprInfo_혈압.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprInfo_혈압.Columns.Get(1).Width = 85.0!
        Me.sprInfo_혈압.Columns.Get(2).CellType = TextCellType30
        Me.sprInfo_혈압.Columns.Get(2).ForeColor = System.Drawing.Color.DarkGreen
        Me.sprInfo_혈압.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprInfo_혈압.Columns.Get(2).Label = "명칭"
        Me.sprInfo_혈압.Columns.Get(2).Locked = True
        Me.sprInfo_혈압.Columns.Get(2).Tag = "명칭"
        Me.sprInfo_혈압.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprInfo_혈압.Columns.Get(2).Width = 300.0!
        Me.sprInfo_혈압.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_혈압.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_혈압.DefaultStyle.Locked = False
        Me.sprInfo_혈압.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprInfo_혈압.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_혈압.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_혈압.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_혈압.FilterBar.DefaultStyle.Locked = False
        Me.sprInfo_혈압.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprInfo_혈압.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_혈압.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_혈압.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_혈압.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_혈압.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_혈압.FilterBarHeaderStyle.Locked = False
        Me.sprInfo_혈압.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprInfo_혈압.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_혈압.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_혈압.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
        Me.sprInfo_혈압.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.sprInfo_혈압.Protect = True
        Me.sprInfo_혈압.RowHeader.Columns.Default.Resizable = False
        Me.sprInfo_혈압.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_혈압.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_혈압.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_혈압.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_혈압.RowHeader.DefaultStyle.Locked = False
        Me.sprInfo_혈압.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprInfo_혈압.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_혈압.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_혈압.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_혈압.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprInfo_혈압.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprInfo_혈압.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_혈압.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_혈압.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_혈압.SheetCornerStyle.Locked = False
        Me.sprInfo_혈압.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprInfo_혈압.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_혈압.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_혈압.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
        Me.sprInfo_혈압.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprInfo_MMSE
        '
        Me.sprInfo_MMSE.Reset()
        Me.sprInfo_MMSE.SheetName = "인슐린주사"
        Me.sprInfo_MMSE.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprInfo_MMSE.ColumnCount = 3
        Me.sprInfo_MMSE.RowCount = 1
        Me.sprInfo_MMSE.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprInfo_MMSE.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_MMSE.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_MMSE.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_MMSE.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_MMSE.ColumnFooter.DefaultStyle.Locked = False
        Me.sprInfo_MMSE.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprInfo_MMSE.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_MMSE.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_MMSE.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_MMSE.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_MMSE.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_MMSE.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_MMSE.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprInfo_MMSE.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprInfo_MMSE.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_MMSE.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_MMSE.ColumnHeader.Cells.Get(0, 0).Value = "일자"
        Me.sprInfo_MMSE.ColumnHeader.Cells.Get(0, 1).Value = "전산코드"
        Me.sprInfo_MMSE.ColumnHeader.Cells.Get(0, 2).Value = "명칭"
        Me.sprInfo_MMSE.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_MMSE.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_MMSE.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_MMSE.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_MMSE.ColumnHeader.DefaultStyle.Locked = False
        Me.sprInfo_MMSE.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprInfo_MMSE.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_MMSE.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_MMSE.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_MMSE.Columns.Get(0).CellType = TextCellType31
        Me.sprInfo_MMSE.Columns.Get(0).ForeColor = System.Drawing.Color.DarkGreen
        Me.sprInfo_MMSE.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprInfo_MMSE.Columns.Get(0).Label = "일자"
        Me.sprInfo_MMSE.Columns.Get(0).Locked = True
        Me.sprInfo_MMSE.Columns.Get(0).Tag = "일자"
        Me.sprInfo_MMSE.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprInfo_MMSE.Columns.Get(0).Width = 87.0!
        Me.sprInfo_MMSE.Columns.Get(1).CellType = TextCellType32
        Me.sprInfo_MMSE.Columns.Get(1).ForeColor = System.Drawing.Color.DarkGreen
        Me.sprInfo_MMSE.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprInfo_MMSE.Columns.Get(1).Label = "전산코드"
        Me.sprInfo_MMSE.Columns.Get(1).Locked = True
        Me.sprInfo_MMSE.Columns.Get(1).Tag = "전산코드"
        Me.sprInfo_MMSE.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprInfo_MMSE.Columns.Get(1).Width = 85.0!
        Me.sprInfo_MMSE.Columns.Get(2).CellType = TextCellType33
        Me.sprInfo_MMSE.Columns.Get(2).ForeColor = System.Drawing.Color.DarkGreen
        Me.sprInfo_MMSE.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprInfo_MMSE.Columns.Get(2).Label = "명칭"
        Me.sprInfo_MMSE.Columns.Get(2).Locked = True
        Me.sprInfo_MMSE.Columns.Get(2).Tag = "명칭"
        Me.sprInfo_MMSE.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprInfo_MMSE.Columns.Get(2).Width = 300.0!
        Me.sprInfo_MMSE.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_MMSE.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_MMSE.DefaultStyle.Locked = False
        Me.sprInfo_MMSE.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprInfo_MMSE.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_MMSE.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_MMSE.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_MMSE.FilterBar.DefaultStyle.Locked = False
        Me.sprInfo_MMSE.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprInfo_MMSE.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_MMSE.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_MMSE.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_MMSE.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_MMSE.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_MMSE.FilterBarHeaderStyle.Locked = False
        Me.sprInfo_MMSE.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprInfo_MMSE.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_MMSE.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_MMSE.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
        Me.sprInfo_MMSE.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.sprInfo_MMSE.Protect = True
        Me.sprInfo_MMSE.RowHeader.Columns.Default.Resizable = False
        Me.sprInfo_MMSE.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_MMSE.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_MMSE.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_MMSE.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_MMSE.RowHeader.DefaultStyle.Locked = False
        Me.sprInfo_MMSE.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprInfo_MMSE.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_MMSE.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_MMSE.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_MMSE.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprInfo_MMSE.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprInfo_MMSE.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_MMSE.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_MMSE.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_MMSE.SheetCornerStyle.Locked = False
        Me.sprInfo_MMSE.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprInfo_MMSE.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_MMSE.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_MMSE.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
        Me.sprInfo_MMSE.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprInfo_HbA1c
        '
        Me.sprInfo_HbA1c.Reset()
        Me.sprInfo_HbA1c.SheetName = "복용한의약품"
        Me.sprInfo_HbA1c.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprInfo_HbA1c.ColumnCount = 3
        Me.sprInfo_HbA1c.RowCount = 1
        Me.sprInfo_HbA1c.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprInfo_HbA1c.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_HbA1c.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_HbA1c.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_HbA1c.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_HbA1c.ColumnFooter.DefaultStyle.Locked = False
        Me.sprInfo_HbA1c.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprInfo_HbA1c.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_HbA1c.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_HbA1c.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_HbA1c.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_HbA1c.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_HbA1c.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_HbA1c.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprInfo_HbA1c.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprInfo_HbA1c.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_HbA1c.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_HbA1c.ColumnHeader.Cells.Get(0, 1).Value = "전산코드"
        Me.sprInfo_HbA1c.ColumnHeader.Cells.Get(0, 2).Value = "명칭"
        Me.sprInfo_HbA1c.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_HbA1c.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_HbA1c.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_HbA1c.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_HbA1c.ColumnHeader.DefaultStyle.Locked = False
        Me.sprInfo_HbA1c.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprInfo_HbA1c.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_HbA1c.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_HbA1c.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_HbA1c.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprInfo_HbA1c.Columns.Get(0).Tag = "A"
        Me.sprInfo_HbA1c.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprInfo_HbA1c.Columns.Get(0).Width = 53.0!
        Me.sprInfo_HbA1c.Columns.Get(1).CellType = TextCellType34
        Me.sprInfo_HbA1c.Columns.Get(1).ForeColor = System.Drawing.Color.DarkGreen
        Me.sprInfo_HbA1c.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprInfo_HbA1c.Columns.Get(1).Label = "전산코드"
        Me.sprInfo_HbA1c.Columns.Get(1).Tag = "전산코드"
        Me.sprInfo_HbA1c.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprInfo_HbA1c.Columns.Get(1).Width = 85.0!
        Me.sprInfo_HbA1c.Columns.Get(2).CellType = TextCellType35
        Me.sprInfo_HbA1c.Columns.Get(2).ForeColor = System.Drawing.Color.DarkGreen
        Me.sprInfo_HbA1c.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprInfo_HbA1c.Columns.Get(2).Label = "명칭"
        Me.sprInfo_HbA1c.Columns.Get(2).Locked = True
        Me.sprInfo_HbA1c.Columns.Get(2).Tag = "명칭"
        Me.sprInfo_HbA1c.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprInfo_HbA1c.Columns.Get(2).Width = 300.0!
        Me.sprInfo_HbA1c.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_HbA1c.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_HbA1c.DefaultStyle.Locked = False
        Me.sprInfo_HbA1c.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprInfo_HbA1c.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_HbA1c.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_HbA1c.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_HbA1c.FilterBar.DefaultStyle.Locked = False
        Me.sprInfo_HbA1c.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprInfo_HbA1c.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_HbA1c.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_HbA1c.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_HbA1c.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_HbA1c.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_HbA1c.FilterBarHeaderStyle.Locked = False
        Me.sprInfo_HbA1c.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprInfo_HbA1c.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_HbA1c.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_HbA1c.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
        Me.sprInfo_HbA1c.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.sprInfo_HbA1c.Protect = True
        Me.sprInfo_HbA1c.RowHeader.Columns.Default.Resizable = False
        Me.sprInfo_HbA1c.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_HbA1c.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_HbA1c.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_HbA1c.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_HbA1c.RowHeader.DefaultStyle.Locked = False
        Me.sprInfo_HbA1c.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprInfo_HbA1c.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_HbA1c.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_HbA1c.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_HbA1c.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprInfo_HbA1c.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprInfo_HbA1c.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_HbA1c.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_HbA1c.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_HbA1c.SheetCornerStyle.Locked = False
        Me.sprInfo_HbA1c.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprInfo_HbA1c.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_HbA1c.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_HbA1c.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
        Me.sprInfo_HbA1c.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprInfo_체중
        '
        Me.sprInfo_체중.Reset()
        Me.sprInfo_체중.SheetName = "행동심리증상"
        Me.sprInfo_체중.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprInfo_체중.ColumnCount = 3
        Me.sprInfo_체중.RowCount = 1
        Me.sprInfo_체중.ActiveColumnIndex = 2
        Me.sprInfo_체중.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprInfo_체중.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체중.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_체중.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_체중.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_체중.ColumnFooter.DefaultStyle.Locked = False
        Me.sprInfo_체중.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprInfo_체중.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_체중.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체중.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체중.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_체중.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_체중.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_체중.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprInfo_체중.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprInfo_체중.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_체중.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체중.ColumnHeader.Cells.Get(0, 0).Value = "일자"
        Me.sprInfo_체중.ColumnHeader.Cells.Get(0, 1).Value = "전산코드"
        Me.sprInfo_체중.ColumnHeader.Cells.Get(0, 2).Value = "명칭"
        Me.sprInfo_체중.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체중.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_체중.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_체중.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_체중.ColumnHeader.DefaultStyle.Locked = False
        Me.sprInfo_체중.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprInfo_체중.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_체중.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체중.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체중.Columns.Get(0).CellType = TextCellType36
        Me.sprInfo_체중.Columns.Get(0).ForeColor = System.Drawing.Color.DarkGreen
        Me.sprInfo_체중.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprInfo_체중.Columns.Get(0).Label = "일자"
        Me.sprInfo_체중.Columns.Get(0).Tag = "일자"
        Me.sprInfo_체중.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprInfo_체중.Columns.Get(0).Width = 87.0!
        Me.sprInfo_체중.Columns.Get(1).CellType = TextCellType37
        Me.sprInfo_체중.Columns.Get(1).ForeColor = System.Drawing.Color.DarkGreen
        Me.sprInfo_체중.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprInfo_체중.Columns.Get(1).Label = "전산코드"
        Me.sprInfo_체중.Columns.Get(1).Tag = "전산코드"
        Me.sprInfo_체중.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprInfo_체중.Columns.Get(1).Width = 85.0!
        Me.sprInfo_체중.Columns.Get(2).CellType = TextCellType38
        Me.sprInfo_체중.Columns.Get(2).ForeColor = System.Drawing.Color.DarkGreen
        Me.sprInfo_체중.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprInfo_체중.Columns.Get(2).Label = "명칭"
        Me.sprInfo_체중.Columns.Get(2).Locked = True
        Me.sprInfo_체중.Columns.Get(2).Tag = "명칭"
        Me.sprInfo_체중.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprInfo_체중.Columns.Get(2).Width = 300.0!
        Me.sprInfo_체중.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_체중.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_체중.DefaultStyle.Locked = False
        Me.sprInfo_체중.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprInfo_체중.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_체중.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_체중.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_체중.FilterBar.DefaultStyle.Locked = False
        Me.sprInfo_체중.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprInfo_체중.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_체중.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체중.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_체중.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_체중.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_체중.FilterBarHeaderStyle.Locked = False
        Me.sprInfo_체중.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprInfo_체중.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_체중.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체중.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
        Me.sprInfo_체중.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.sprInfo_체중.Protect = True
        Me.sprInfo_체중.RowHeader.Columns.Default.Resizable = False
        Me.sprInfo_체중.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체중.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_체중.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_체중.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_체중.RowHeader.DefaultStyle.Locked = False
        Me.sprInfo_체중.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprInfo_체중.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_체중.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체중.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체중.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprInfo_체중.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprInfo_체중.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_체중.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_체중.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_체중.SheetCornerStyle.Locked = False
        Me.sprInfo_체중.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprInfo_체중.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_체중.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체중.VerticalGridLine = New FarPoint.Win.Spread.GridLine(FarPoint.Win.Spread.GridLineType.None)
        Me.sprInfo_체중.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprInfo_체온
        '
        Me.sprInfo_체온.Reset()
        Me.sprInfo_체온.SheetName = "치매약제"
        Me.sprInfo_체온.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprInfo_체온.ColumnCount = 3
        Me.sprInfo_체온.RowCount = 1
        Me.sprInfo_체온.ActiveColumnIndex = 2
        Me.sprInfo_체온.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprInfo_체온.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체온.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_체온.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_체온.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_체온.ColumnFooter.DefaultStyle.Locked = False
        Me.sprInfo_체온.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprInfo_체온.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_체온.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체온.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체온.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_체온.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_체온.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_체온.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprInfo_체온.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprInfo_체온.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_체온.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체온.ColumnHeader.Cells.Get(0, 0).Value = "일자"
        Me.sprInfo_체온.ColumnHeader.Cells.Get(0, 1).Value = "전산코드"
        Me.sprInfo_체온.ColumnHeader.Cells.Get(0, 2).Value = "명칭"
        Me.sprInfo_체온.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체온.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_체온.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_체온.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_체온.ColumnHeader.DefaultStyle.Locked = False
        Me.sprInfo_체온.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprInfo_체온.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_체온.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체온.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.[Auto]
        Me.sprInfo_체온.Columns.Get(0).CellType = TextCellType39
        Me.sprInfo_체온.Columns.Get(0).ForeColor = System.Drawing.Color.DarkGreen
        Me.sprInfo_체온.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprInfo_체온.Columns.Get(0).Label = "일자"
        Me.sprInfo_체온.Columns.Get(0).Locked = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
End Namespace
