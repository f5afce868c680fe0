Namespace dalnoRen
Partial Public Class 환자평가표091
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()

        Dim FlatScrollBarRenderer4 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer5 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.LabelX97.BackColor = System.Drawing.Color.Transparent
        Me.LabelX97.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX97.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX97.ForeColor = System.Drawing.Color.Black
        Me.LabelX97.Location = New System.Drawing.Point(15, 355)
        Me.LabelX97.Name = "LabelX97"
        Me.LabelX97.Size = New System.Drawing.Size(435, 19)
        Me.LabelX97.TabIndex = 159
        Me.LabelX97.Text = "1. 피부궤양(욕창 또는 울혈성 궤양 등)수 기재(없는 경우 '0'으로 기재)"
        '
        'LabelX106
        '
        Me.LabelX106.AutoSize = True
        Me.LabelX106.BackColor = System.Drawing.Color.Transparent
        Me.LabelX106.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX106.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX106.ForeColor = System.Drawing.Color.Blue
        Me.LabelX106.Location = New System.Drawing.Point(373, 664)
        Me.LabelX106.Name = "LabelX106"
        Me.LabelX106.Size = New System.Drawing.Size(100, 19)
        Me.LabelX106.TabIndex = 187
        Me.LabelX106.Text = "☞ 드레싱 부위"
        '
        'LabelX29
        '
        Me.LabelX29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX29.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX29.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX29.FontBold = True
        Me.LabelX29.ForeColor = System.Drawing.Color.Blue
        Me.LabelX29.Location = New System.Drawing.Point(1, 333)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(815, 16)
        Me.LabelX29.TabIndex = 138
        Me.LabelX29.Text = "  I.  피 부 상 태"
        '
        'sprI1
        '
        Me.sprI1.AccessibleDescription = "FpSpread6, Sheet1, Row 0, Column 0, 욕창(압박성 궤양)"
        Me.sprI1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprI1.EditModePermanent = True
        Me.sprI1.EditModeReplace = True
        Me.sprI1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sprI1.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprI1.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprI1.HorizontalScrollBar.Renderer = FlatScrollBarRenderer4
        Me.sprI1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprI1.Location = New System.Drawing.Point(28, 374)
        Me.sprI1.Name = "sprI1"
        Me.sprI1.RetainSelectionBlock = False
        Me.sprI1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprI1_Sheet1})
        Me.sprI1.Size = New System.Drawing.Size(588, 56)
        Me.sprI1.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprI1.TabIndex = 13
        Me.sprI1.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprI1.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprI1.VerticalScrollBar.Renderer = FlatScrollBarRenderer5
        Me.sprI1.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'sprI1_Sheet1
        '
        Me.sprI1_Sheet1.Reset()
        Me.sprI1_Sheet1.SheetName = "Sheet1"
        Me.sprI1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprI1_Sheet1.ColumnCount = 5
        Me.sprI1_Sheet1.RowCount = 2
        Me.sprI1_Sheet1.RowHeader.ColumnCount = 0
        Me.sprI1_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprI1_Sheet1.Cells.Get(0, 0).Value = "욕창(압박성 궤양)"
        Me.sprI1_Sheet1.Cells.Get(0, 2).Value = False
        Me.sprI1_Sheet1.Cells.Get(1, 0).Value = "울혈성 또는 허혈성 궤양 등"
        Me.sprI1_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "항목"
        Me.sprI1_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "1단계"
        Me.sprI1_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "2단계"
        Me.sprI1_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "3단계"
        Me.sprI1_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "4단계"
        Me.sprI1_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.ColumnHeader.Rows.Get(0).Height = 17.0!
        Me.sprI1_Sheet1.Columns.Get(0).Label = "항목"
        Me.sprI1_Sheet1.Columns.Get(0).Locked = True
        Me.sprI1_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(0).Width = 189.0!
        TextCellType1.CharacterSet = FarPoint.Win.Spread.CellType.CharacterSet.Numeric
        TextCellType1.MaxLength = 2
        Me.sprI1_Sheet1.Columns.Get(1).CellType = TextCellType1
        Me.sprI1_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(1).Label = "1단계"
        Me.sprI1_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(1).Width = 99.0!
        TextCellType2.CharacterSet = FarPoint.Win.Spread.CellType.CharacterSet.Numeric
        TextCellType2.MaxLength = 2
        Me.sprI1_Sheet1.Columns.Get(2).CellType = TextCellType2
        Me.sprI1_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(2).Label = "2단계"
        Me.sprI1_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(2).Width = 99.0!
        TextCellType3.CharacterSet = FarPoint.Win.Spread.CellType.CharacterSet.Numeric
        TextCellType3.MaxLength = 2
        Me.sprI1_Sheet1.Columns.Get(3).CellType = TextCellType3
        Me.sprI1_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(3).Label = "3단계"
        Me.sprI1_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(3).Width = 99.0!
        TextCellType4.CharacterSet = FarPoint.Win.Spread.CellType.CharacterSet.Numeric
        TextCellType4.MaxLength = 2
        Me.sprI1_Sheet1.Columns.Get(4).CellType = TextCellType4
        Me.sprI1_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(4).Label = "4단계"
        Me.sprI1_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprI1_Sheet1.Columns.Get(4).Width = 99.0!
        Me.sprI1_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.DefaultStyle.Locked = False
        Me.sprI1_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprI1_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprI1_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprI1_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprI1_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprI1_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprI1_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.Rows.Default.Height = 16.0!
        Me.sprI1_Sheet1.Rows.Get(0).Height = 18.0!
        Me.sprI1_Sheet1.Rows.Get(1).Height = 18.0!
        Me.sprI1_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprI1_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprI1_Sheet1.SheetCornerStyle.Locked = False
        Me.sprI1_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprI1_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprI1_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprI1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'btnH23b
        '
        Me.btnH23b.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnH23b.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnH23b.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnH23b.Location = New System.Drawing.Point(569, 145)
        Me.btnH23b.Name = "btnH23b"
        Me.btnH23b.Size = New System.Drawing.Size(25, 22)
        Me.btnH23b.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnH23b.Symbol = ChrW(&HF002)
        Me.btnH23b.SymbolSize = 13.0!
        Me.btnH23b.TabIndex = 250
        Me.btnH23b.TabStop = False
        Me.btnH23b.Tag = "Select"
        Me.btnH23b.TextColor = System.Drawing.Color.White
        '
        'LabelX105
        '
        Me.LabelX105.AutoSize = True
        Me.LabelX105.BackColor = System.Drawing.Color.Transparent
        Me.LabelX105.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX105.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX105.ForeColor = System.Drawing.Color.Blue
        Me.LabelX105.Location = New System.Drawing.Point(373, 643)
        Me.LabelX105.Name = "LabelX105"
        Me.LabelX105.Size = New System.Drawing.Size(100, 19)
        Me.LabelX105.TabIndex = 186
        Me.LabelX105.Text = "☞ 드레싱 부위"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label49.Location = New System.Drawing.Point(126, 74)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(172, 14)
        Me.Label49.TabIndex = 249
        Me.Label49.Text = "b. 측정한 경우 기재  b-1."
        '
        'LabelX98
        '
        Me.LabelX98.AutoSize = True
        Me.LabelX98.BackColor = System.Drawing.Color.Transparent
        Me.LabelX98.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX98.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX98.ForeColor = System.Drawing.Color.Black
        Me.LabelX98.Location = New System.Drawing.Point(15, 437)
        Me.LabelX98.Name = "LabelX98"
        Me.LabelX98.Size = New System.Drawing.Size(210, 19)
        Me.LabelX98.TabIndex = 161
        Me.LabelX98.Text = "2. 새로 발생한 욕창(압박성 궤양)"
        '
        'LabelX84
        '
        Me.LabelX84.AutoSize = True
        Me.LabelX84.BackColor = System.Drawing.Color.Transparent
        Me.LabelX84.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX84.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX84.ForeColor = System.Drawing.Color.Black
        Me.LabelX84.Location = New System.Drawing.Point(15, 23)
        Me.LabelX84.Name = "LabelX84"
        Me.LabelX84.Size = New System.Drawing.Size(248, 19)
        Me.LabelX84.TabIndex = 189
        Me.LabelX84.Text = "1. 물이나 음식을 삼키기가 어렵습니까?"
        '
        'chkI5_g
        '
        Me.chkI5_g.AutoSize = True
        Me.chkI5_g.BackColor = System.Drawing.Color.Transparent
        Me.chkI5_g.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5_g.Location = New System.Drawing.Point(231, 685)
        Me.chkI5_g.Name = "chkI5_g"
        Me.chkI5_g.Size = New System.Drawing.Size(124, 17)
        Me.chkI5_g.TabIndex = 30
        Me.chkI5_g.Text = "g. 화상관련 처치"
        Me.chkI5_g.UseVisualStyleBackColor = False
        '
        'btnH21b
        '
        Me.btnH21b.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnH21b.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnH21b.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btnH21b.Location = New System.Drawing.Point(569, 70)
        Me.btnH21b.Name = "btnH21b"
        Me.btnH21b.Size = New System.Drawing.Size(25, 22)
        Me.btnH21b.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnH21b.Symbol = ChrW(&HF002)
        Me.btnH21b.SymbolSize = 13.0!
        Me.btnH21b.TabIndex = 248
        Me.btnH21b.TabStop = False
        Me.btnH21b.Tag = "Select"
        Me.btnH21b.TextColor = System.Drawing.Color.White
        '
        'chkI5_f
        '
        Me.chkI5_f.AutoSize = True
        Me.chkI5_f.BackColor = System.Drawing.Color.Transparent
        Me.chkI5_f.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5_f.Location = New System.Drawing.Point(37, 685)
        Me.chkI5_f.Name = "chkI5_f"
        Me.chkI5_f.Size = New System.Drawing.Size(119, 17)
        Me.chkI5_f.TabIndex = 29
        Me.chkI5_f.Text = "f. 수술창상 치료"
        Me.chkI5_f.UseVisualStyleBackColor = False
        '
        'LabelX85
        '
        Me.LabelX85.AutoSize = True
        Me.LabelX85.BackColor = System.Drawing.Color.Transparent
        Me.LabelX85.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX85.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX85.ForeColor = System.Drawing.Color.Black
        Me.LabelX85.Location = New System.Drawing.Point(15, 49)
        Me.LabelX85.Name = "LabelX85"
        Me.LabelX85.Size = New System.Drawing.Size(67, 19)
        Me.LabelX85.TabIndex = 191
        Me.LabelX85.Text = "2-1. 체중"
        '
        'txtH23b_1
        '
        '
        '
        '
        Me.txtH23b_1.Border.Class = "TextBoxBorder"
        Me.txtH23b_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtH23b_1.Enabled = False
        Me.txtH23b_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtH23b_1.ForeColor = System.Drawing.Color.Red
        Me.txtH23b_1.Location = New System.Drawing.Point(302, 145)
        Me.txtH23b_1.MaxLength = 3
        Me.txtH23b_1.Name = "txtH23b_1"
        Me.txtH23b_1.PreventEnterBeep = True
        Me.txtH23b_1.Size = New System.Drawing.Size(44, 22)
        Me.txtH23b_1.TabIndex = 7
        Me.txtH23b_1.Tag = ""
        Me.txtH23b_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtH23b_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'chkI5_e
        '
        Me.chkI5_e.AutoSize = True
        Me.chkI5_e.BackColor = System.Drawing.Color.Transparent
        Me.chkI5_e.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5_e.Location = New System.Drawing.Point(37, 664)
        Me.chkI5_e.Name = "chkI5_e"
        Me.chkI5_e.Size = New System.Drawing.Size(319, 17)
        Me.chkI5_e.TabIndex = 27
        Me.chkI5_e.Text = "e. 피부궤양(욕창 및 울혈성궤양 등) 이외의 드레싱"
        Me.chkI5_e.UseVisualStyleBackColor = False
        '
        'H21bDateTimeInput
        '
        '
        '
        '
        Me.H21bDateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.H21bDateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H21bDateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.H21bDateTimeInput.Enabled = False
        Me.H21bDateTimeInput.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.H21bDateTimeInput.ForeColor = System.Drawing.Color.Red
        Me.H21bDateTimeInput.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.H21bDateTimeInput.IsPopupCalendarOpen = False
        Me.H21bDateTimeInput.Location = New System.Drawing.Point(459, 70)
        '
        '
        '
        Me.H21bDateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H21bDateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.H21bDateTimeInput.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.H21bDateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H21bDateTimeInput.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.H21bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.H21bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.H21bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.H21bDateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.H21bDateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.H21bDateTimeInput.Name = "dtiH21b_2"
        Me.H21bDateTimeInput.Size = New System.Drawing.Size(108, 22)
        Me.H21bDateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.H21bDateTimeInput.TabIndex = 4
        '
        'dtiI2b
        '
        '
        '
        '
        Me.dtiI2b.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiI2b.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiI2b.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.dtiI2b.Enabled = False
        Me.dtiI2b.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.dtiI2b.ForeColor = System.Drawing.Color.Red
        Me.dtiI2b.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.dtiI2b.IsPopupCalendarOpen = False
        Me.dtiI2b.Location = New System.Drawing.Point(233, 477)
        '
        '
        '
        Me.dtiI2b.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiI2b.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiI2b.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiI2b.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiI2b.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.dtiI2b.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiI2b.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiI2b.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiI2b.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiI2b.MonthCalendar.TodayButtonVisible = True
        Me.dtiI2b.Name = "dtiI2b"
        Me.dtiI2b.Size = New System.Drawing.Size(102, 22)
        Me.dtiI2b.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtiI2b.TabIndex = 15
        '
        'txtH21b_1
        '
        '
        '
        '
        Me.txtH21b_1.Border.Class = "TextBoxBorder"
        Me.txtH21b_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtH21b_1.Enabled = False
        Me.txtH21b_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtH21b_1.ForeColor = System.Drawing.Color.Red
        Me.txtH21b_1.Location = New System.Drawing.Point(302, 70)
        Me.txtH21b_1.MaxLength = 3
        Me.txtH21b_1.Name = "txtH21b_1"
        Me.txtH21b_1.PreventEnterBeep = True
        Me.txtH21b_1.Size = New System.Drawing.Size(44, 22)
        Me.txtH21b_1.TabIndex = 3
        Me.txtH21b_1.Tag = ""
        Me.txtH21b_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtH21b_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'pnlI5d
        '
        Me.pnlI5d.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlI5d.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.pnlI5d.Controls.Add(Me.chkI5d_2)
        Me.pnlI5d.Controls.Add(Me.chkI5d_1)
        Me.pnlI5d.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlI5d.Enabled = False
        Me.pnlI5d.Location = New System.Drawing.Point(491, 639)
        Me.pnlI5d.Name = "pnlI5d"
        Me.pnlI5d.Size = New System.Drawing.Size(134, 23)
        Me.pnlI5d.Style.BackColor = System.Drawing.Color.White
        Me.pnlI5d.Style.BackColor2 = System.Drawing.Color.White
        Me.pnlI5d.Style.BackColorGradientAngle = 90
        Me.pnlI5d.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlI5d.Style.BorderBottomWidth = 1
        Me.pnlI5d.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlI5d.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlI5d.Style.BorderLeftWidth = 1
        Me.pnlI5d.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlI5d.Style.BorderRightWidth = 1
        Me.pnlI5d.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.pnlI5d.Style.BorderTopWidth = 1
        Me.pnlI5d.Style.CornerDiameter = 4
        Me.pnlI5d.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pnlI5d.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.pnlI5d.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlI5d.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.pnlI5d.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pnlI5d.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pnlI5d.TabIndex = 26
        '
        'chkI5d_2
        '
        Me.chkI5d_2.AutoSize = True
        Me.chkI5d_2.BackColor = System.Drawing.Color.Transparent
        Me.chkI5d_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5d_2.Location = New System.Drawing.Point(55, 2)
        Me.chkI5d_2.Name = "chkI5d_2"
        Me.chkI5d_2.Size = New System.Drawing.Size(80, 17)
        Me.chkI5d_2.TabIndex = 118
        Me.chkI5d_2.Text = "2.발 이외"
        Me.chkI5d_2.UseVisualStyleBackColor = False
        '
        'chkI5d_1
        '
        Me.chkI5d_1.AutoSize = True
        Me.chkI5d_1.BackColor = System.Drawing.Color.Transparent
        Me.chkI5d_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5d_1.Location = New System.Drawing.Point(3, 2)
        Me.chkI5d_1.Name = "chkI5d_1"
        Me.chkI5d_1.Size = New System.Drawing.Size(50, 17)
        Me.chkI5d_1.TabIndex = 117
        Me.chkI5d_1.Text = "1.발"
        Me.chkI5d_1.UseVisualStyleBackColor = False
        '
        'LabelX89
        '
        Me.LabelX89.AutoSize = True
        Me.LabelX89.BackColor = System.Drawing.Color.Transparent
        Me.LabelX89.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX89.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX89.ForeColor = System.Drawing.Color.Black
        Me.LabelX89.Location = New System.Drawing.Point(15, 99)
        Me.LabelX89.Name = "LabelX89"
        Me.LabelX89.Size = New System.Drawing.Size(174, 19)
        Me.LabelX89.TabIndex = 197
        Me.LabelX89.Text = "2-2. 체중감소가 있습니까?"
        '
        'LabelX101
        '
        Me.LabelX101.AutoSize = True
        Me.LabelX101.BackColor = System.Drawing.Color.Transparent
        Me.LabelX101.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX101.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX101.ForeColor = System.Drawing.Color.Black
        Me.LabelX101.Location = New System.Drawing.Point(15, 508)
        Me.LabelX101.Name = "LabelX101"
        Me.LabelX101.Size = New System.Drawing.Size(386, 19)
        Me.LabelX101.TabIndex = 166
        Me.LabelX101.Text = "3. 지난1년사이의 욕창(압박성궤양) 과거력(현재의욕창은제외)"
        '
        'pnlH4b
        '
        Me.pnlH4b.BackColor = System.Drawing.Color.White
        Me.pnlH4b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlH4b.Controls.Add(Me.optH4b_5)
        Me.pnlH4b.Controls.Add(Me.optH4b_0)
        Me.pnlH4b.Controls.Add(Me.optH4b_4)
        Me.pnlH4b.Controls.Add(Me.optH4b_1)
        Me.pnlH4b.Controls.Add(Me.optH4b_3)
        Me.pnlH4b.Controls.Add(Me.optH4b_2)
        Me.pnlH4b.Enabled = False
        Me.pnlH4b.Location = New System.Drawing.Point(37, 305)
        Me.pnlH4b.Name = "pnlH4b"
        Me.pnlH4b.Size = New System.Drawing.Size(656, 22)
        Me.pnlH4b.TabIndex = 12
        '
        'optH4b_5
        '
        Me.optH4b_5.AutoSize = True
        Me.optH4b_5.BackColor = System.Drawing.Color.Transparent
        Me.optH4b_5.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4b_5.Location = New System.Drawing.Point(541, 1)
        Me.optH4b_5.Name = "optH4b_5"
        Me.optH4b_5.Size = New System.Drawing.Size(108, 17)
        Me.optH4b_5.TabIndex = 9
        Me.optH4b_5.Text = "5. 2001ml이상"
        Me.optH4b_5.UseVisualStyleBackColor = False
        '
        'optH4b_0
        '
        Me.optH4b_0.AutoSize = True
        Me.optH4b_0.BackColor = System.Drawing.Color.Transparent
        Me.optH4b_0.Checked = True
        Me.optH4b_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4b_0.Location = New System.Drawing.Point(2, 1)
        Me.optH4b_0.Name = "optH4b_0"
        Me.optH4b_0.Size = New System.Drawing.Size(66, 17)
        Me.optH4b_0.TabIndex = 3
        Me.optH4b_0.TabStop = True
        Me.optH4b_0.Text = "0. 없음"
        Me.optH4b_0.UseVisualStyleBackColor = False
        '
        'optH4b_4
        '
        Me.optH4b_4.AutoSize = True
        Me.optH4b_4.BackColor = System.Drawing.Color.Transparent
        Me.optH4b_4.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4b_4.Location = New System.Drawing.Point(415, 1)
        Me.optH4b_4.Name = "optH4b_4"
        Me.optH4b_4.Size = New System.Drawing.Size(120, 17)
        Me.optH4b_4.TabIndex = 8
        Me.optH4b_4.Text = "4. 1501~2000ml"
        Me.optH4b_4.UseVisualStyleBackColor = False
        '
        'optH4b_1
        '
        Me.optH4b_1.AutoSize = True
        Me.optH4b_1.BackColor = System.Drawing.Color.Transparent
        Me.optH4b_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4b_1.Location = New System.Drawing.Point(74, 1)
        Me.optH4b_1.Name = "optH4b_1"
        Me.optH4b_1.Size = New System.Drawing.Size(92, 17)
        Me.optH4b_1.TabIndex = 4
        Me.optH4b_1.Text = "1. 1~500ml"
        Me.optH4b_1.UseVisualStyleBackColor = False
        '
        'optH4b_3
        '
        Me.optH4b_3.AutoSize = True
        Me.optH4b_3.BackColor = System.Drawing.Color.Transparent
        Me.optH4b_3.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4b_3.Location = New System.Drawing.Point(289, 1)
        Me.optH4b_3.Name = "optH4b_3"
        Me.optH4b_3.Size = New System.Drawing.Size(120, 17)
        Me.optH4b_3.TabIndex = 7
        Me.optH4b_3.Text = "3. 1001~1500ml"
        Me.optH4b_3.UseVisualStyleBackColor = False
        '
        'optH4b_2
        '
        Me.optH4b_2.AutoSize = True
        Me.optH4b_2.BackColor = System.Drawing.Color.Transparent
        Me.optH4b_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4b_2.Location = New System.Drawing.Point(170, 1)
        Me.optH4b_2.Name = "optH4b_2"
        Me.optH4b_2.Size = New System.Drawing.Size(113, 17)
        Me.optH4b_2.TabIndex = 6
        Me.optH4b_2.Text = "2. 501~1000ml"
        Me.optH4b_2.UseVisualStyleBackColor = False
        '
        'chkI5_d
        '
        Me.chkI5_d.AutoSize = True
        Me.chkI5_d.BackColor = System.Drawing.Color.Transparent
        Me.chkI5_d.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5_d.Location = New System.Drawing.Point(37, 643)
        Me.chkI5_d.Name = "chkI5_d"
        Me.chkI5_d.Size = New System.Drawing.Size(276, 17)
        Me.chkI5_d.TabIndex = 25
        Me.chkI5_d.Text = "d. 피부궤양(욕창 및 울혈성궤양 등) 드레싱"
        Me.chkI5_d.UseVisualStyleBackColor = False
        '
        'LabelX90
        '
        Me.LabelX90.AutoSize = True
        Me.LabelX90.BackColor = System.Drawing.Color.Transparent
        Me.LabelX90.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX90.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX90.ForeColor = System.Drawing.Color.Black
        Me.LabelX90.Location = New System.Drawing.Point(15, 175)
        Me.LabelX90.Name = "LabelX90"
        Me.LabelX90.Size = New System.Drawing.Size(109, 19)
        Me.LabelX90.TabIndex = 199
        Me.LabelX90.Text = "3. 영양섭취 방법"
        '
        'chkI5_c
        '
        Me.chkI5_c.AutoSize = True
        Me.chkI5_c.BackColor = System.Drawing.Color.Transparent
        Me.chkI5_c.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5_c.Location = New System.Drawing.Point(373, 622)
        Me.chkI5_c.Name = "chkI5_c"
        Me.chkI5_c.Size = New System.Drawing.Size(249, 17)
        Me.chkI5_c.TabIndex = 24
        Me.chkI5_c.Text = "c. 피부문제를 해결하기 위한 영양공급"
        Me.chkI5_c.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label41.Location = New System.Drawing.Point(20, 287)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(415, 14)
        Me.Label41.TabIndex = 235
        Me.Label41.Text = "b.지난 6일 동안에 정맥 또는 경관으로 섭취한 수분량 (1일 평균)"
        '
        'LabelX102
        '
        Me.LabelX102.AutoSize = True
        Me.LabelX102.BackColor = System.Drawing.Color.Transparent
        Me.LabelX102.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX102.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX102.ForeColor = System.Drawing.Color.Black
        Me.LabelX102.Location = New System.Drawing.Point(15, 533)
        Me.LabelX102.Name = "LabelX102"
        Me.LabelX102.Size = New System.Drawing.Size(269, 19)
        Me.LabelX102.TabIndex = 168
        Me.LabelX102.Text = "4. 피부의 기타문제(해당 항목에 모두 체크)"
        '
        'LabelX93
        '
        Me.LabelX93.AutoSize = True
        Me.LabelX93.BackColor = System.Drawing.Color.Transparent
        Me.LabelX93.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX93.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX93.ForeColor = System.Drawing.Color.Black
        Me.LabelX93.Location = New System.Drawing.Point(15, 219)
        Me.LabelX93.Name = "LabelX93"
        Me.LabelX93.Size = New System.Drawing.Size(191, 19)
        Me.LabelX93.TabIndex = 204
        Me.LabelX93.Text = "4. 정맥 또는 경관을 통한 섭취"
        '
        'chkI5_b
        '
        Me.chkI5_b.AutoSize = True
        Me.chkI5_b.BackColor = System.Drawing.Color.Transparent
        Me.chkI5_b.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5_b.Location = New System.Drawing.Point(231, 622)
        Me.chkI5_b.Name = "chkI5_b"
        Me.chkI5_b.Size = New System.Drawing.Size(94, 17)
        Me.chkI5_b.TabIndex = 23
        Me.chkI5_b.Text = "b. 체위변경"
        Me.chkI5_b.UseVisualStyleBackColor = False
        '
        'pnlH4a
        '
        Me.pnlH4a.BackColor = System.Drawing.Color.White
        Me.pnlH4a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlH4a.Controls.Add(Me.optH4a_4)
        Me.pnlH4a.Controls.Add(Me.optH4a_0)
        Me.pnlH4a.Controls.Add(Me.optH4a_3)
        Me.pnlH4a.Controls.Add(Me.optH4a_1)
        Me.pnlH4a.Controls.Add(Me.optH4a_2)
        Me.pnlH4a.Enabled = False
        Me.pnlH4a.Location = New System.Drawing.Point(37, 261)
        Me.pnlH4a.Name = "pnlH4a"
        Me.pnlH4a.Size = New System.Drawing.Size(481, 22)
        Me.pnlH4a.TabIndex = 11
        '
        'optH4a_4
        '
        Me.optH4a_4.AutoSize = True
        Me.optH4a_4.BackColor = System.Drawing.Color.Transparent
        Me.optH4a_4.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4a_4.Location = New System.Drawing.Point(365, 1)
        Me.optH4a_4.Name = "optH4a_4"
        Me.optH4a_4.Size = New System.Drawing.Size(97, 17)
        Me.optH4a_4.TabIndex = 7
        Me.optH4a_4.Text = "4. 76~100%"
        Me.optH4a_4.UseVisualStyleBackColor = False
        '
        'optH4a_0
        '
        Me.optH4a_0.AutoSize = True
        Me.optH4a_0.BackColor = System.Drawing.Color.Transparent
        Me.optH4a_0.Checked = True
        Me.optH4a_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4a_0.Location = New System.Drawing.Point(3, 1)
        Me.optH4a_0.Name = "optH4a_0"
        Me.optH4a_0.Size = New System.Drawing.Size(66, 17)
        Me.optH4a_0.TabIndex = 3
        Me.optH4a_0.TabStop = True
        Me.optH4a_0.Text = "0. 없음"
        Me.optH4a_0.UseVisualStyleBackColor = False
        '
        'optH4a_3
        '
        Me.optH4a_3.AutoSize = True
        Me.optH4a_3.BackColor = System.Drawing.Color.Transparent
        Me.optH4a_3.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4a_3.Location = New System.Drawing.Point(268, 1)
        Me.optH4a_3.Name = "optH4a_3"
        Me.optH4a_3.Size = New System.Drawing.Size(90, 17)
        Me.optH4a_3.TabIndex = 6
        Me.optH4a_3.Text = "3. 51~75%"
        Me.optH4a_3.UseVisualStyleBackColor = False
        '
        'optH4a_1
        '
        Me.optH4a_1.AutoSize = True
        Me.optH4a_1.BackColor = System.Drawing.Color.Transparent
        Me.optH4a_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4a_1.Location = New System.Drawing.Point(80, 1)
        Me.optH4a_1.Name = "optH4a_1"
        Me.optH4a_1.Size = New System.Drawing.Size(83, 17)
        Me.optH4a_1.TabIndex = 4
        Me.optH4a_1.Text = "1. 1~25%"
        Me.optH4a_1.UseVisualStyleBackColor = False
        '
        'optH4a_2
        '
        Me.optH4a_2.AutoSize = True
        Me.optH4a_2.BackColor = System.Drawing.Color.Transparent
        Me.optH4a_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH4a_2.Location = New System.Drawing.Point(171, 1)
        Me.optH4a_2.Name = "optH4a_2"
        Me.optH4a_2.Size = New System.Drawing.Size(90, 17)
        Me.optH4a_2.TabIndex = 5
        Me.optH4a_2.Text = "2. 26~50%"
        Me.optH4a_2.UseVisualStyleBackColor = False
        '
        'chkI4_a
        '
        Me.chkI4_a.AutoSize = True
        Me.chkI4_a.BackColor = System.Drawing.Color.Transparent
        Me.chkI4_a.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI4_a.Location = New System.Drawing.Point(37, 555)
        Me.chkI4_a.Name = "chkI4_a"
        Me.chkI4_a.Size = New System.Drawing.Size(135, 17)
        Me.chkI4_a.TabIndex = 17
        Me.chkI4_a.Text = "a. 2도 이상의 화상"
        Me.chkI4_a.UseVisualStyleBackColor = False
        '
        'LabelX94
        '
        Me.LabelX94.AutoSize = True
        Me.LabelX94.BackColor = System.Drawing.Color.Transparent
        Me.LabelX94.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX94.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX94.ForeColor = System.Drawing.Color.Blue
        Me.LabelX94.Location = New System.Drawing.Point(208, 220)
        Me.LabelX94.Name = "LabelX94"
        Me.LabelX94.Size = New System.Drawing.Size(354, 19)
        Me.LabelX94.TabIndex = 205
        Me.LabelX94.Text = "(☞ `3. 영양섭취 방법`중 하나라도 `1. 예`인 경우만 응답)"
        '
        'chkI5_a
        '
        Me.chkI5_a.AutoSize = True
        Me.chkI5_a.BackColor = System.Drawing.Color.Transparent
        Me.chkI5_a.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI5_a.Location = New System.Drawing.Point(37, 622)
        Me.chkI5_a.Name = "chkI5_a"
        Me.chkI5_a.Size = New System.Drawing.Size(197, 17)
        Me.chkI5_a.TabIndex = 22
        Me.chkI5_a.Text = "a. 압력을 줄여주는 도구 사용"
        Me.chkI5_a.UseVisualStyleBackColor = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label40.Location = New System.Drawing.Point(20, 241)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(462, 14)
        Me.Label40.TabIndex = 233
        Me.Label40.Text = "a. 지난 6일 동안에 정맥 또는 경관으로 섭취한 칼로리의 비율 (1일평균)"
        '
        'chkI4_b
        '
        Me.chkI4_b.AutoSize = True
        Me.chkI4_b.BackColor = System.Drawing.Color.Transparent
        Me.chkI4_b.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI4_b.Location = New System.Drawing.Point(231, 555)
        Me.chkI4_b.Name = "chkI4_b"
        Me.chkI4_b.Size = New System.Drawing.Size(141, 17)
        Me.chkI4_b.TabIndex = 18
        Me.chkI4_b.Text = "b. 개방성 피부병변 "
        Me.chkI4_b.UseVisualStyleBackColor = False
        '
        'H1Panel
        '
        Me.H1Panel.BackColor = System.Drawing.Color.White
        Me.H1Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.H1Panel.Controls.Add(Me.optH1_1)
        Me.H1Panel.Controls.Add(Me.optH1_0)
        Me.H1Panel.Location = New System.Drawing.Point(269, 20)
        Me.H1Panel.Name = "pnlH1"
        Me.H1Panel.Size = New System.Drawing.Size(153, 22)
        Me.H1Panel.TabIndex = 1
        '
        'optH1_1
        '
        Me.optH1_1.AutoSize = True
        Me.optH1_1.BackColor = System.Drawing.Color.Transparent
        Me.optH1_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH1_1.Location = New System.Drawing.Point(92, 1)
        Me.optH1_1.Name = "optH1_1"
        Me.optH1_1.Size = New System.Drawing.Size(53, 17)
        Me.optH1_1.TabIndex = 4
        Me.optH1_1.Text = "1. 예"
        Me.optH1_1.UseVisualStyleBackColor = False
        '
        'optH1_0
        '
        Me.optH1_0.AutoSize = True
        Me.optH1_0.BackColor = System.Drawing.Color.Transparent
        Me.optH1_0.Checked = True
        Me.optH1_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH1_0.Location = New System.Drawing.Point(3, 1)
        Me.optH1_0.Name = "optH1_0"
        Me.optH1_0.Size = New System.Drawing.Size(79, 17)
        Me.optH1_0.TabIndex = 3
        Me.optH1_0.TabStop = True
        Me.optH1_0.Text = "0. 아니오"
        Me.optH1_0.UseVisualStyleBackColor = False
        '
        'LabelX104
        '
        Me.LabelX104.AutoSize = True
        Me.LabelX104.BackColor = System.Drawing.Color.Transparent
        Me.LabelX104.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX104.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelX104.ForeColor = System.Drawing.Color.Black
        Me.LabelX104.Location = New System.Drawing.Point(15, 599)
        Me.LabelX104.Name = "LabelX104"
        Me.LabelX104.Size = New System.Drawing.Size(300, 19)
        Me.LabelX104.TabIndex = 176
        Me.LabelX104.Text = "5. 피부문제에 대한 처치(해당 항목에 모두 체크)"
        '
        'H3bPanel
        '
        Me.H3bPanel.BackColor = System.Drawing.Color.White
        Me.H3bPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.H3bPanel.Controls.Add(Me.optH3b1_1)
        Me.H3bPanel.Controls.Add(Me.optH3b1_0)
        Me.H3bPanel.Location = New System.Drawing.Point(329, 196)
        Me.H3bPanel.Name = "pnlH3b"
        Me.H3bPanel.Size = New System.Drawing.Size(153, 22)
        Me.H3bPanel.TabIndex = 10
        '
        'optH3b1_1
        '
        Me.optH3b1_1.AutoSize = True
        Me.optH3b1_1.BackColor = System.Drawing.Color.Transparent
        Me.optH3b1_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH3b1_1.Location = New System.Drawing.Point(92, 1)
        Me.optH3b1_1.Name = "optH3b1_1"
        Me.optH3b1_1.Size = New System.Drawing.Size(53, 17)
        Me.optH3b1_1.TabIndex = 4
        Me.optH3b1_1.Text = "1. 예"
        Me.optH3b1_1.UseVisualStyleBackColor = False
        '
        'optH3b1_0
        '
        Me.optH3b1_0.AutoSize = True
        Me.optH3b1_0.BackColor = System.Drawing.Color.Transparent
        Me.optH3b1_0.Checked = True
        Me.optH3b1_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optH3b1_0.Location = New System.Drawing.Point(3, 1)
        Me.optH3b1_0.Name = "optH3b1_0"
        Me.optH3b1_0.Size = New System.Drawing.Size(79, 17)
        Me.optH3b1_0.TabIndex = 3
        Me.optH3b1_0.TabStop = True
        Me.optH3b1_0.Text = "0. 아니오"
        Me.optH3b1_0.UseVisualStyleBackColor = False
        '
        'chkI4_e
        '
        Me.chkI4_e.AutoSize = True
        Me.chkI4_e.BackColor = System.Drawing.Color.Transparent
        Me.chkI4_e.Checked = True
        Me.chkI4_e.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkI4_e.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkI4_e.Location = New System.Drawing.Point(373, 576)
        Me.chkI4_e.Name = "chkI4_e"
        Me.chkI4_e.Size = New System.Drawing.Size(124, 17)
        Me.chkI4_e.TabIndex = 21
        Me.chkI4_e.Text = "e. 해당사항 없음"
        Me.chkI4_e.UseVisualStyleBackColor = False
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.White
    End Sub

End Class
End Namespace
