Namespace dalnoRen
Partial Class 환자평가표091
    Inherits System.Windows.Forms.UserControl


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim CheckBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType2 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType3 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType4 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Me.sprC5_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprC5_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprC5_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprC5_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprC5_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprC5_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprC5_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprC5_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprC5_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprC5_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprC5_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprC5_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "항목"
        Me.sprC5_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "없음"
        Me.sprC5_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "가끔"
        Me.sprC5_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "자주"
        Me.sprC5_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "매우자주"
        Me.sprC5_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprC5_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprC5_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprC5_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprC5_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprC5_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprC5_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprC5_Sheet1.ColumnHeader.Rows.Get(0).Height = 17.0!
        Me.sprC5_Sheet1.Columns.Get(0).Label = "항목"
        Me.sprC5_Sheet1.Columns.Get(0).Locked = True
        Me.sprC5_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprC5_Sheet1.Columns.Get(0).Width = 227.0!
        CheckBoxCellType1.Caption = "0"
        Me.sprC5_Sheet1.Columns.Get(1).CellType = CheckBoxCellType1
        Me.sprC5_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprC5_Sheet1.Columns.Get(1).Label = "없음"
        Me.sprC5_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprC5_Sheet1.Columns.Get(1).Width = 87.0!
        CheckBoxCellType2.Caption = "1"
        Me.sprC5_Sheet1.Columns.Get(2).CellType = CheckBoxCellType2
        Me.sprC5_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprC5_Sheet1.Columns.Get(2).Label = "가끔"
        Me.sprC5_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprC5_Sheet1.Columns.Get(2).Width = 87.0!
        CheckBoxCellType3.Caption = "2"
        Me.sprC5_Sheet1.Columns.Get(3).CellType = CheckBoxCellType3
        Me.sprC5_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprC5_Sheet1.Columns.Get(3).Label = "자주"
        Me.sprC5_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprC5_Sheet1.Columns.Get(3).Width = 87.0!
        CheckBoxCellType4.Caption = "3"
        Me.sprC5_Sheet1.Columns.Get(4).CellType = CheckBoxCellType4
        Me.sprC5_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprC5_Sheet1.Columns.Get(4).Label = "매우자주"
        Me.sprC5_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprC5_Sheet1.Columns.Get(4).Width = 87.0!
        Me.sprC5_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.DefaultStyle.Locked = False
        Me.sprC5_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprC5_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprC5_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprC5_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprC5_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprC5_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprC5_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprC5_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprC5_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprC5_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprC5_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprC5_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        Me.sprC5_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprC5_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprC5_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprC5_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprC5_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprC5_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprC5_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprC5_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprC5_Sheet1.Rows.Default.Height = 13.0!
        Me.sprC5_Sheet1.Rows.Get(0).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(1).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(2).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(3).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(4).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(5).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(6).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(7).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(8).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(9).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(10).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(11).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(12).Height = 17.0!
        Me.sprC5_Sheet1.Rows.Get(13).Height = 17.0!
        Me.sprC5_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprC5_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprC5_Sheet1.SheetCornerStyle.Locked = False
        Me.sprC5_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprC5_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprC5_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprC5_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(383, 694)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 14)
        Me.Label10.TabIndex = 207
        Me.Label10.Text = "d-2. 검사일"
        '
        'LabelX52
        '
        Me.LabelX52.AutoSize = True
        Me.LabelX52.BackColor = System.Drawing.Color.Transparent
        Me.LabelX52.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX52.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX52.ForeColor = System.Drawing.Color.Black
        Me.LabelX52.Location = New System.Drawing.Point(14, 550)
        Me.LabelX52.Name = "LabelX52"
        Me.LabelX52.Size = New System.Drawing.Size(210, 19)
        Me.LabelX52.TabIndex = 180
        Me.LabelX52.Text = "6. K-MMSE(또는 MMSE-K) 검사"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label11.Location = New System.Drawing.Point(246, 694)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(95, 14)
        Me.Label11.TabIndex = 206
        Me.Label11.Text = "d-1. 점수(점)"
        '
        'pnlC1
        '
        Me.pnlC1.BackColor = System.Drawing.Color.White
        Me.pnlC1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlC1.Controls.Add(Me.optC1_2)
        Me.pnlC1.Controls.Add(Me.optC1_0)
        Me.pnlC1.Controls.Add(Me.optC1_1)
        Me.pnlC1.Location = New System.Drawing.Point(111, 110)
        Me.pnlC1.Name = "pnlC1"
        Me.pnlC1.Size = New System.Drawing.Size(286, 22)
        Me.pnlC1.TabIndex = 3
        '
        'optC1_2
        '
        Me.optC1_2.AutoSize = True
        Me.optC1_2.BackColor = System.Drawing.Color.Transparent
        Me.optC1_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC1_2.Location = New System.Drawing.Point(180, 1)
        Me.optC1_2.Name = "optC1_2"
        Me.optC1_2.Size = New System.Drawing.Size(104, 18)
        Me.optC1_2.TabIndex = 5
        Me.optC1_2.Text = "2. 확인 불가"
        Me.optC1_2.UseVisualStyleBackColor = False
        '
        'optC1_0
        '
        Me.optC1_0.AutoSize = True
        Me.optC1_0.BackColor = System.Drawing.Color.Transparent
        Me.optC1_0.Checked = True
        Me.optC1_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC1_0.Location = New System.Drawing.Point(3, 1)
        Me.optC1_0.Name = "optC1_0"
        Me.optC1_0.Size = New System.Drawing.Size(71, 18)
        Me.optC1_0.TabIndex = 3
        Me.optC1_0.TabStop = True
        Me.optC1_0.Text = "0. 정상"
        Me.optC1_0.UseVisualStyleBackColor = False
        '
        'optC1_1
        '
        Me.optC1_1.AutoSize = True
        Me.optC1_1.BackColor = System.Drawing.Color.Transparent
        Me.optC1_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC1_1.Location = New System.Drawing.Point(75, 1)
        Me.optC1_1.Name = "optC1_1"
        Me.optC1_1.Size = New System.Drawing.Size(104, 18)
        Me.optC1_1.TabIndex = 4
        Me.optC1_1.Text = "1. 이상 있음"
        Me.optC1_1.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label12.Location = New System.Drawing.Point(28, 673)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(333, 14)
        Me.Label12.TabIndex = 205
        Me.Label12.Text = "c. GDS(Global Deterioration Scale) 검사실시 여부"
        '
        'pnlC7c
        '
        Me.pnlC7c.BackColor = System.Drawing.Color.White
        Me.pnlC7c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlC7c.Controls.Add(Me.optC7c_1)
        Me.pnlC7c.Controls.Add(Me.optC7c_0)
        Me.pnlC7c.Location = New System.Drawing.Point(389, 668)
        Me.pnlC7c.Name = "pnlC7c"
        Me.pnlC7c.Size = New System.Drawing.Size(153, 22)
        Me.pnlC7c.TabIndex = 14
        '
        'optC7c_1
        '
        Me.optC7c_1.AutoSize = True
        Me.optC7c_1.BackColor = System.Drawing.Color.Transparent
        Me.optC7c_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC7c_1.Location = New System.Drawing.Point(94, 1)
        Me.optC7c_1.Name = "optC7c_1"
        Me.optC7c_1.Size = New System.Drawing.Size(57, 18)
        Me.optC7c_1.TabIndex = 4
        Me.optC7c_1.Text = "1. 예"
        Me.optC7c_1.UseVisualStyleBackColor = False
        '
        'optC7c_0
        '
        Me.optC7c_0.AutoSize = True
        Me.optC7c_0.BackColor = System.Drawing.Color.Transparent
        Me.optC7c_0.Checked = True
        Me.optC7c_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC7c_0.Location = New System.Drawing.Point(3, 1)
        Me.optC7c_0.Name = "optC7c_0"
        Me.optC7c_0.Size = New System.Drawing.Size(85, 18)
        Me.optC7c_0.TabIndex = 3
        Me.optC7c_0.TabStop = True
        Me.optC7c_0.Text = "0. 아니오"
        Me.optC7c_0.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(383, 648)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 14)
        Me.Label6.TabIndex = 200
        Me.Label6.Text = "b-2. 검사일"
        '
        'pnlC4
        '
        Me.pnlC4.BackColor = System.Drawing.Color.White
        Me.pnlC4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlC4.Controls.Add(Me.optC4_1)
        Me.pnlC4.Controls.Add(Me.optC4_0)
        Me.pnlC4.Location = New System.Drawing.Point(207, 243)
        Me.pnlC4.Name = "pnlC4"
        Me.pnlC4.Size = New System.Drawing.Size(153, 22)
        Me.pnlC4.TabIndex = 6
        '
        'optC4_1
        '
        Me.optC4_1.AutoSize = True
        Me.optC4_1.BackColor = System.Drawing.Color.Transparent
        Me.optC4_1.Location = New System.Drawing.Point(92, 1)
        Me.optC4_1.Name = "optC4_1"
        Me.optC4_1.Size = New System.Drawing.Size(49, 16)
        Me.optC4_1.TabIndex = 4
        Me.optC4_1.Text = "1. 예"
        Me.optC4_1.UseVisualStyleBackColor = False
        '
        'optC4_0
        '
        Me.optC4_0.AutoSize = True
        Me.optC4_0.BackColor = System.Drawing.Color.Transparent
        Me.optC4_0.Checked = True
        Me.optC4_0.Location = New System.Drawing.Point(3, 1)
        Me.optC4_0.Name = "optC4_0"
        Me.optC4_0.Size = New System.Drawing.Size(73, 16)
        Me.optC4_0.TabIndex = 3
        Me.optC4_0.TabStop = True
        Me.optC4_0.Text = "0. 아니오"
        Me.optC4_0.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label7.Location = New System.Drawing.Point(246, 648)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 14)
        Me.Label7.TabIndex = 199
        Me.Label7.Text = "b-1. 점수(점)"
        '
        'pnlC6
        '
        Me.pnlC6.BackColor = System.Drawing.Color.White
        Me.pnlC6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlC6.Controls.Add(Me.optC6a_1)
        Me.pnlC6.Controls.Add(Me.optC6a_0)
        Me.pnlC6.Location = New System.Drawing.Point(559, 565)
        Me.pnlC6.Name = "pnlC6"
        Me.pnlC6.Size = New System.Drawing.Size(153, 22)
        Me.pnlC6.TabIndex = 8
        '
        'optC6a_1
        '
        Me.optC6a_1.AutoSize = True
        Me.optC6a_1.BackColor = System.Drawing.Color.Transparent
        Me.optC6a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC6a_1.Location = New System.Drawing.Point(94, 1)
        Me.optC6a_1.Name = "optC6a_1"
        Me.optC6a_1.Size = New System.Drawing.Size(57, 18)
        Me.optC6a_1.TabIndex = 4
        Me.optC6a_1.Text = "1. 예"
        Me.optC6a_1.UseVisualStyleBackColor = False
        '
        'optC6a_0
        '
        Me.optC6a_0.AutoSize = True
        Me.optC6a_0.BackColor = System.Drawing.Color.Transparent
        Me.optC6a_0.Checked = True
        Me.optC6a_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC6a_0.Location = New System.Drawing.Point(3, 1)
        Me.optC6a_0.Name = "optC6a_0"
        Me.optC6a_0.Size = New System.Drawing.Size(85, 18)
        Me.optC6a_0.TabIndex = 3
        Me.optC6a_0.TabStop = True
        Me.optC6a_0.Text = "0. 아니오"
        Me.optC6a_0.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(28, 627)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(318, 14)
        Me.Label8.TabIndex = 198
        Me.Label8.Text = "a. CDR(Clinical Dementia Rating) 검사실시 여부"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(28, 570)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(525, 14)
        Me.Label3.TabIndex = 190
        Me.Label3.Text = "a. 평가표 작성일로부터 지난 6개월 이내 K-MMSE(또는 MMSE-K) 검사실시 여부"
        '
        'pnlC7a
        '
        Me.pnlC7a.BackColor = System.Drawing.Color.White
        Me.pnlC7a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlC7a.Controls.Add(Me.optC7a_1)
        Me.pnlC7a.Controls.Add(Me.optC7a_0)
        Me.pnlC7a.Location = New System.Drawing.Point(389, 622)
        Me.pnlC7a.Name = "pnlC7a"
        Me.pnlC7a.Size = New System.Drawing.Size(153, 22)
        Me.pnlC7a.TabIndex = 11
        '
        'optC7a_1
        '
        Me.optC7a_1.AutoSize = True
        Me.optC7a_1.BackColor = System.Drawing.Color.Transparent
        Me.optC7a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC7a_1.Location = New System.Drawing.Point(94, 1)
        Me.optC7a_1.Name = "optC7a_1"
        Me.optC7a_1.Size = New System.Drawing.Size(57, 18)
        Me.optC7a_1.TabIndex = 4
        Me.optC7a_1.Text = "1. 예"
        Me.optC7a_1.UseVisualStyleBackColor = False
        '
        'optC7a_0
        '
        Me.optC7a_0.AutoSize = True
        Me.optC7a_0.BackColor = System.Drawing.Color.Transparent
        Me.optC7a_0.Checked = True
        Me.optC7a_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optC7a_0.Location = New System.Drawing.Point(3, 1)
        Me.optC7a_0.Name = "optC7a_0"
        Me.optC7a_0.Size = New System.Drawing.Size(85, 18)
        Me.optC7a_0.TabIndex = 3
        Me.optC7a_0.TabStop = True
        Me.optC7a_0.Text = "0. 아니오"
        Me.optC7a_0.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(246, 591)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 14)
        Me.Label4.TabIndex = 191
        Me.Label4.Text = "b-1. 점수(점)"
        '
        'LabelX9
        '
        Me.LabelX9.AutoSize = True
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX9.ForeColor = System.Drawing.Color.Black
        Me.LabelX9.Location = New System.Drawing.Point(14, 609)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(109, 19)
        Me.LabelX9.TabIndex = 193
        Me.LabelX9.Text = "7. 치매척도 검사"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(383, 591)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 14)
        Me.Label5.TabIndex = 192
        Me.Label5.Text = "b-2. 검사일"
        '
        'tabiBC
        '
        Me.tabiBC.AttachedControl = Me.pnlMain_BC
        Me.tabiBC.Name = "tabiBC"
        Me.tabiBC.Text = "B.의식/C.인지"
        '
        'Flyout1
        '
        Me.Flyout1.DropShadow = False
        Me.Flyout1.Parent = Me
        '
        'btnG2
        '
        Me.btnG2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnG2.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnG2.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btnG2.Location = New System.Drawing.Point(72, 497)
        Me.btnG2.Name = "btnG2"
        Me.btnG2.Size = New System.Drawing.Size(25, 20)
        Me.btnG2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnG2.Symbol = ChrW(&HF002)
        Me.btnG2.SymbolSize = 13.0!
        Me.btnG2.TabIndex = 259
        Me.btnG2.TabStop = False
        Me.btnG2.Tag = "Select"
        Me.btnG2.TextColor = System.Drawing.Color.White
        '
        '환자평가표091
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabPatient)
        Me.Name = "환자평가표091"
        Me.Size = New System.Drawing.Size(816, 751)
        CType(Me.tabPatient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPatient.ResumeLayout(False)
        Me.pnlMain_DE.ResumeLayout(False)
        Me.pnlMain_DE.PerformLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StackPanel1.ResumeLayout(False)
        Me.StackPanel1.PerformLayout()
        CType(Me.E4bIntegerInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.SectionE3DateInput1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlD11.ResumeLayout(False)
        Me.pnlD11.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.DetailSpread, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprD_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain_FG.ResumeLayout(False)
        Me.pnlMain_FG.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.G1aIntegerInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.G2c2Panel.ResumeLayout(False)
        Me.G2c2Panel.PerformLayout()
        Me.G2c1Panel.ResumeLayout(False)
        Me.G2c1Panel.PerformLayout()
        Me.pnlF1a1a.ResumeLayout(False)
        Me.pnlF1a1a.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.pnlF1a2a.ResumeLayout(False)
        Me.pnlF1a2a.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.pnlG1a_2.ResumeLayout(False)
        Me.pnlG1a_2.PerformLayout()
        CType(Me.SectionF1DateInput2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain_A.ResumeLayout(False)
        Me.pnlMain_A.PerformLayout()
        Me.pnlA10.ResumeLayout(False)
        Me.pnlA10.PerformLayout()
        Me.pnlA10d.ResumeLayout(False)
        Me.pnlA10d.PerformLayout()
        Me.pnlA10c.ResumeLayout(False)
        Me.pnlA10c.PerformLayout()
        Me.pnlA10b.ResumeLayout(False)
        Me.pnlA10b.PerformLayout()
        Me.pnlA10a.ResumeLayout(False)
        Me.pnlA10a.PerformLayout()
        Me.pnlA14.ResumeLayout(False)
        Me.pnlA14.PerformLayout()
        Me.pnlA14g.ResumeLayout(False)
        Me.pnlA14g.PerformLayout()
        Me.pnlA14f.ResumeLayout(False)
        Me.pnlA14f.PerformLayout()
        Me.pnlA14e.ResumeLayout(False)
        Me.pnlA14e.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.pnlA14d.ResumeLayout(False)
        Me.pnlA14d.PerformLayout()
        Me.pnlA14c.ResumeLayout(False)
        Me.pnlA14c.PerformLayout()
        Me.pnlA14b.ResumeLayout(False)
        Me.pnlA14b.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.pnlA13.ResumeLayout(False)
        Me.pnlA13.PerformLayout()
        Me.pnlA12b.ResumeLayout(False)
        Me.pnlA12b.PerformLayout()
        CType(Me.picDoctorSign, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlA11.ResumeLayout(False)
        Me.pnlA11.PerformLayout()
        Me.pnlA12a.ResumeLayout(False)
        Me.pnlA12a.PerformLayout()
        Me.pnlA8.ResumeLayout(False)
        Me.pnlA8.PerformLayout()
        Me.pnlA7.ResumeLayout(False)
        Me.pnlA7.PerformLayout()
        Me.A5Panel.ResumeLayout(False)
        Me.A5Panel.PerformLayout()
        CType(Me.picNurseSign, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain_HI.ResumeLayout(False)
        Me.pnlMain_HI.PerformLayout()
        Me.pnlI5e.ResumeLayout(False)
        Me.pnlI5e.PerformLayout()
        CType(Me.H3bInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.I2aPanel.ResumeLayout(False)
        Me.I2aPanel.PerformLayout()
        CType(Me.sprI1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprI1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H21bDateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtiI2b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlI5d.ResumeLayout(False)
        Me.pnlI5d.PerformLayout()
        Me.pnlH4b.ResumeLayout(False)
        Me.pnlH4b.PerformLayout()
        Me.pnlH4a.ResumeLayout(False)
        Me.pnlH4a.PerformLayout()
        Me.H1Panel.ResumeLayout(False)
        Me.H1Panel.PerformLayout()
        Me.H3bPanel.ResumeLayout(False)
        Me.H3bPanel.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.H3aPanel.ResumeLayout(False)
        Me.H3aPanel.PerformLayout()
        Me.H22Panel.ResumeLayout(False)
        Me.H22Panel.PerformLayout()
        CType(Me.H23bDateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.pnlMain_JK.ResumeLayout(False)
        Me.pnlMain_JK.PerformLayout()
        CType(Me.K1aIntegerInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlJ1.ResumeLayout(False)
        Me.pnlJ1.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.K1i2Panel.ResumeLayout(False)
        Me.K1i2Panel.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.K1i1Panel.ResumeLayout(False)
        Me.K1i1Panel.PerformLayout()
        Me.pnlMain_BC.ResumeLayout(False)
        Me.pnlMain_BC.PerformLayout()
        Me.pnlC3.ResumeLayout(False)
        Me.pnlC3.PerformLayout()
        Me.pnlC2.ResumeLayout(False)
        Me.pnlC2.PerformLayout()
        Me.pnlB2.ResumeLayout(False)
        Me.pnlB2.PerformLayout()
        Me.pnlB1.ResumeLayout(False)
        Me.pnlB1.PerformLayout()
        CType(Me.dtiC7d_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtiC7b_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtiC6b_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprC5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprC5_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlC1.ResumeLayout(False)
        Me.pnlC1.PerformLayout()
        Me.pnlC7c.ResumeLayout(False)
        Me.pnlC7c.PerformLayout()
        Me.pnlC4.ResumeLayout(False)
        Me.pnlC4.PerformLayout()
        Me.pnlC6.ResumeLayout(False)
        Me.pnlC6.PerformLayout()
        Me.pnlC7a.ResumeLayout(False)
        Me.pnlC7a.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
