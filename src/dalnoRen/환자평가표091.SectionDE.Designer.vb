Namespace dalnoRen
Partial Public Class 환자평가표091
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim CheckBoxCellType7 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType6 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType5 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType4 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType3 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType2 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        CType(Me.SectionE3DateInput1.MonthCalendar, DevComponents.Editors.DateTimeAdv.CalendarBase).BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionE3DateInput1.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.SectionE3DateInput1.MonthCalendar.ClearButtonVisible = True
        Me.SectionE3DateInput1.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.SectionE3DateInput1.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.SectionE3DateInput1.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.SectionE3DateInput1.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.SectionE3DateInput1.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.SectionE3DateInput1.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.SectionE3DateInput1.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionE3DateInput1.MonthCalendar.DisplayMonth = New Date(2017, 7, 1, 0, 0, 0, 0)
        Me.SectionE3DateInput1.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.SectionE3DateInput1.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.SectionE3DateInput1.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.SectionE3DateInput1.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionE3DateInput1.MonthCalendar.TodayButtonVisible = True
        Me.SectionE3DateInput1.Name = "dtiE3g_1"
        Me.SectionE3DateInput1.Size = New System.Drawing.Size(105, 22)
        Me.SectionE3DateInput1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SectionE3DateInput1.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label14.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label14.Location = New System.Drawing.Point(225, 481)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(206, 14)
        Me.Label14.TabIndex = 191
        Me.Label14.Text = "g-1. 유치도뇨관 삽입/교체일자"
        '
        'pnlD11
        '
        Me.pnlD11.BackColor = System.Drawing.Color.White
        Me.pnlD11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlD11.Controls.Add(Me.optD11_1)
        Me.pnlD11.Controls.Add(Me.optD11_0)
        Me.pnlD11.Location = New System.Drawing.Point(140, 296)
        Me.pnlD11.Name = "pnlD11"
        Me.pnlD11.Size = New System.Drawing.Size(153, 22)
        Me.pnlD11.TabIndex = 2
        '
        'optD11_1
        '
        Me.optD11_1.AutoSize = True
        Me.optD11_1.BackColor = System.Drawing.Color.Transparent
        Me.optD11_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optD11_1.Location = New System.Drawing.Point(89, 1)
        Me.optD11_1.Name = "optD11_1"
        Me.optD11_1.Size = New System.Drawing.Size(57, 18)
        Me.optD11_1.TabIndex = 4
        Me.optD11_1.Text = "1. 예"
        Me.optD11_1.UseVisualStyleBackColor = False
        '
        'optD11_0
        '
        Me.optD11_0.AutoSize = True
        Me.optD11_0.BackColor = System.Drawing.Color.Transparent
        Me.optD11_0.Checked = True
        Me.optD11_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optD11_0.Location = New System.Drawing.Point(3, 1)
        Me.optD11_0.Name = "optD11_0"
        Me.optD11_0.Size = New System.Drawing.Size(85, 18)
        Me.optD11_0.TabIndex = 3
        Me.optD11_0.TabStop = True
        Me.optD11_0.Text = "0. 아니오"
        Me.optD11_0.UseVisualStyleBackColor = False
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.White
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.optE2_3)
        Me.Panel14.Controls.Add(Me.optE2_0)
        Me.Panel14.Controls.Add(Me.optE2_2)
        Me.Panel14.Controls.Add(Me.optE2_1)
        Me.Panel14.Location = New System.Drawing.Point(132, 373)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(496, 22)
        Me.Panel14.TabIndex = 4
        '
        'optE2_3
        '
        Me.optE2_3.AutoSize = True
        Me.optE2_3.BackColor = System.Drawing.Color.Transparent
        Me.optE2_3.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE2_3.Location = New System.Drawing.Point(379, 1)
        Me.optE2_3.Name = "optE2_3"
        Me.optE2_3.Size = New System.Drawing.Size(104, 18)
        Me.optE2_3.TabIndex = 6
        Me.optE2_3.Text = "3. 조절 못함"
        Me.optE2_3.UseVisualStyleBackColor = False
        '
        'optE2_0
        '
        Me.optE2_0.AutoSize = True
        Me.optE2_0.BackColor = System.Drawing.Color.Transparent
        Me.optE2_0.Checked = True
        Me.optE2_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE2_0.Location = New System.Drawing.Point(3, 1)
        Me.optE2_0.Name = "optE2_0"
        Me.optE2_0.Size = New System.Drawing.Size(137, 18)
        Me.optE2_0.TabIndex = 3
        Me.optE2_0.TabStop = True
        Me.optE2_0.Text = "0. 조절할 수 있음"
        Me.optE2_0.UseVisualStyleBackColor = False
        '
        'optE2_2
        '
        Me.optE2_2.AutoSize = True
        Me.optE2_2.BackColor = System.Drawing.Color.Transparent
        Me.optE2_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE2_2.Location = New System.Drawing.Point(260, 1)
        Me.optE2_2.Name = "optE2_2"
        Me.optE2_2.Size = New System.Drawing.Size(118, 18)
        Me.optE2_2.TabIndex = 5
        Me.optE2_2.Text = "2. 자주 실금함"
        Me.optE2_2.UseVisualStyleBackColor = False
        '
        'optE2_1
        '
        Me.optE2_1.AutoSize = True
        Me.optE2_1.BackColor = System.Drawing.Color.Transparent
        Me.optE2_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE2_1.Location = New System.Drawing.Point(141, 1)
        Me.optE2_1.Name = "optE2_1"
        Me.optE2_1.Size = New System.Drawing.Size(118, 18)
        Me.optE2_1.TabIndex = 4
        Me.optE2_1.Text = "1. 가끔 실금함"
        Me.optE2_1.UseVisualStyleBackColor = False
        '
        'LabelX57
        '
        Me.LabelX57.AutoSize = True
        Me.LabelX57.BackColor = System.Drawing.Color.Transparent
        Me.LabelX57.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX57.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX57.ForeColor = System.Drawing.Color.Black
        Me.LabelX57.Location = New System.Drawing.Point(14, 23)
        Me.LabelX57.Name = "LabelX57"
        Me.LabelX57.Size = New System.Drawing.Size(457, 19)
        Me.LabelX57.TabIndex = 45
        Me.LabelX57.Text = "■ 일상생활수행능력(Activities of Daily Living, ADL)( 해당칸에 `√`표시)"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.White
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.optE1_3)
        Me.Panel13.Controls.Add(Me.optE1_0)
        Me.Panel13.Controls.Add(Me.optE1_2)
        Me.Panel13.Controls.Add(Me.optE1_1)
        Me.Panel13.Location = New System.Drawing.Point(132, 347)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(496, 22)
        Me.Panel13.TabIndex = 3
        '
        'optE1_3
        '
        Me.optE1_3.AutoSize = True
        Me.optE1_3.BackColor = System.Drawing.Color.Transparent
        Me.optE1_3.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE1_3.Location = New System.Drawing.Point(379, 1)
        Me.optE1_3.Name = "optE1_3"
        Me.optE1_3.Size = New System.Drawing.Size(104, 18)
        Me.optE1_3.TabIndex = 6
        Me.optE1_3.Text = "3. 조절 못함"
        Me.optE1_3.UseVisualStyleBackColor = False
        '
        'optE1_0
        '
        Me.optE1_0.AutoSize = True
        Me.optE1_0.BackColor = System.Drawing.Color.Transparent
        Me.optE1_0.Checked = True
        Me.optE1_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE1_0.Location = New System.Drawing.Point(3, 1)
        Me.optE1_0.Name = "optE1_0"
        Me.optE1_0.Size = New System.Drawing.Size(137, 18)
        Me.optE1_0.TabIndex = 3
        Me.optE1_0.TabStop = True
        Me.optE1_0.Text = "0. 조절할 수 있음"
        Me.optE1_0.UseVisualStyleBackColor = False
        '
        'optE1_2
        '
        Me.optE1_2.AutoSize = True
        Me.optE1_2.BackColor = System.Drawing.Color.Transparent
        Me.optE1_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE1_2.Location = New System.Drawing.Point(260, 1)
        Me.optE1_2.Name = "optE1_2"
        Me.optE1_2.Size = New System.Drawing.Size(118, 18)
        Me.optE1_2.TabIndex = 5
        Me.optE1_2.Text = "2. 자주 실금함"
        Me.optE1_2.UseVisualStyleBackColor = False
        '
        'optE1_1
        '
        Me.optE1_1.AutoSize = True
        Me.optE1_1.BackColor = System.Drawing.Color.Transparent
        Me.optE1_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE1_1.Location = New System.Drawing.Point(141, 1)
        Me.optE1_1.Name = "optE1_1"
        Me.optE1_1.Size = New System.Drawing.Size(118, 18)
        Me.optE1_1.TabIndex = 4
        Me.optE1_1.Text = "1. 가끔 실금함"
        Me.optE1_1.UseVisualStyleBackColor = False
        '
        'LabelX65
        '
        Me.LabelX65.AutoSize = True
        Me.LabelX65.BackColor = System.Drawing.Color.Transparent
        Me.LabelX65.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX65.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX65.ForeColor = System.Drawing.Color.Black
        Me.LabelX65.Location = New System.Drawing.Point(14, 350)
        Me.LabelX65.Name = "LabelX65"
        Me.LabelX65.Size = New System.Drawing.Size(112, 19)
        Me.LabelX65.TabIndex = 58
        Me.LabelX65.Text = "1. 대변조절 상태"
        '
        'E3CheckBoxH
        '
        Me.E3CheckBoxH.AutoSize = True
        Me.E3CheckBoxH.BackColor = System.Drawing.Color.Transparent
        Me.E3CheckBoxH.Checked = True
        Me.E3CheckBoxH.CheckState = System.Windows.Forms.CheckState.Checked
        Me.E3CheckBoxH.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.E3CheckBoxH.Location = New System.Drawing.Point(37, 503)
        Me.E3CheckBoxH.Name = "ChkE3_h"
        Me.E3CheckBoxH.Size = New System.Drawing.Size(133, 18)
        Me.E3CheckBoxH.TabIndex = 13
        Me.E3CheckBoxH.Text = "h. 해당사항 없음"
        Me.E3CheckBoxH.UseVisualStyleBackColor = False
        '
        'LabelX26
        '
        Me.LabelX26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX26.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.LabelX26.FontBold = True
        Me.LabelX26.ForeColor = System.Drawing.Color.Blue
        Me.LabelX26.Location = New System.Drawing.Point(1, 326)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(813, 16)
        Me.LabelX26.TabIndex = 44
        Me.LabelX26.Text = "  E. 배 설 기 능"
        '
        'LabelX66
        '
        Me.LabelX66.AutoSize = True
        Me.LabelX66.BackColor = System.Drawing.Color.Transparent
        Me.LabelX66.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX66.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX66.ForeColor = System.Drawing.Color.Black
        Me.LabelX66.Location = New System.Drawing.Point(14, 380)
        Me.LabelX66.Name = "LabelX66"
        Me.LabelX66.Size = New System.Drawing.Size(112, 19)
        Me.LabelX66.TabIndex = 59
        Me.LabelX66.Text = "2. 소변조절 상태"
        '
        'LabelX60
        '
        Me.LabelX60.AutoSize = True
        Me.LabelX60.BackColor = System.Drawing.Color.Transparent
        Me.LabelX60.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX60.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX60.ForeColor = System.Drawing.Color.Black
        Me.LabelX60.Location = New System.Drawing.Point(14, 299)
        Me.LabelX60.Name = "LabelX60"
        Me.LabelX60.Size = New System.Drawing.Size(120, 19)
        Me.LabelX60.TabIndex = 49
        Me.LabelX60.Text = "11. 와상상태 여부"
        '
        'E3CheckBoxG
        '
        Me.E3CheckBoxG.AutoSize = True
        Me.E3CheckBoxG.BackColor = System.Drawing.Color.Transparent
        Me.E3CheckBoxG.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.E3CheckBoxG.Location = New System.Drawing.Point(37, 479)
        Me.E3CheckBoxG.Name = "ChkE3_g"
        Me.E3CheckBoxG.Size = New System.Drawing.Size(147, 18)
        Me.E3CheckBoxG.TabIndex = 11
        Me.E3CheckBoxG.Text = "g. 유치도뇨관 삽입"
        Me.E3CheckBoxG.UseVisualStyleBackColor = False
        '
        'DetailSpread
        '
        Me.DetailSpread.AccessibleDescription = "sprD, Sheet1, Row 0, Column 0, 1. 옷벗고 입기"
        Me.DetailSpread.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailSpread.EditModePermanent = True
        Me.DetailSpread.Font = New System.Drawing.Font("돋움", 10.0!)
        Me.DetailSpread.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.DetailSpread.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DetailSpread.HorizontalScrollBar.Renderer = FlatScrollBarRenderer2
        Me.DetailSpread.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.DetailSpread.Location = New System.Drawing.Point(26, 44)
        Me.DetailSpread.Name = "sprD"
        Me.DetailSpread.RetainSelectionBlock = False
        Me.DetailSpread.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprD_Sheet1})
        Me.DetailSpread.Size = New System.Drawing.Size(624, 220)
        Me.DetailSpread.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.DetailSpread.TabIndex = 1
        Me.DetailSpread.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.DetailSpread.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DetailSpread.VerticalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.DetailSpread.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'sprD_Sheet1
        '
        Me.sprD_Sheet1.Reset()
        Me.sprD_Sheet1.SheetName = "Sheet1"
        Me.sprD_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprD_Sheet1.ColumnCount = 7
        Me.sprD_Sheet1.ColumnHeader.RowCount = 2
        Me.sprD_Sheet1.RowCount = 10
        Me.sprD_Sheet1.RowHeader.ColumnCount = 0
        Me.sprD_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        Me.sprD_Sheet1.Cells.Get(0, 0).Value = "1. 옷벗고 입기"
        Me.sprD_Sheet1.Cells.Get(0, 2).Value = False
        Me.sprD_Sheet1.Cells.Get(1, 0).Value = "2. 세수하기"
        Me.sprD_Sheet1.Cells.Get(2, 0).Value = "3. 양치질하기"
        Me.sprD_Sheet1.Cells.Get(3, 0).Value = "4. 목욕하기"
        Me.sprD_Sheet1.Cells.Get(4, 0).Font = Nothing
        Me.sprD_Sheet1.Cells.Get(4, 0).ForeColor = System.Drawing.Color.Red
        Me.sprD_Sheet1.Cells.Get(4, 0).Value = "5. 식사하기"
        Me.sprD_Sheet1.Cells.Get(5, 0).Font = Nothing
        Me.sprD_Sheet1.Cells.Get(5, 0).ForeColor = System.Drawing.Color.Red
        Me.sprD_Sheet1.Cells.Get(5, 0).Value = "6. 체위변경하기"
        Me.sprD_Sheet1.Cells.Get(6, 0).Value = "7. 일어나 앉기"
        Me.sprD_Sheet1.Cells.Get(7, 0).Font = Nothing
        Me.sprD_Sheet1.Cells.Get(7, 0).ForeColor = System.Drawing.Color.Red
        Me.sprD_Sheet1.Cells.Get(7, 0).Value = "8. 옮겨앉기"
        Me.sprD_Sheet1.Cells.Get(8, 0).Value = "9. 방밖으로 나오기"
        Me.sprD_Sheet1.Cells.Get(9, 0).Font = Nothing
        Me.sprD_Sheet1.Cells.Get(9, 0).ForeColor = System.Drawing.Color.Red
        Me.sprD_Sheet1.Cells.Get(9, 0).Value = "10. 화장실 사용하기"
        Me.sprD_Sheet1.ColumnFooter.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprD_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprD_Sheet1.ColumnFooter.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprD_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 0).RowSpan = 2
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "항목"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 1).ColumnSpan = 6
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "기 능 자 립 정 도"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(1, 1).Value = "완전자립"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(1, 2).Value = "감독필요"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(1, 3).Value = "약간의도움"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(1, 4).Value = "상당한도움"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(1, 5).Value = "전적인도움"
        Me.sprD_Sheet1.ColumnHeader.Cells.Get(1, 6).Value = "행위발생안함"
        Me.sprD_Sheet1.ColumnHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprD_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprD_Sheet1.ColumnHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprD_Sheet1.ColumnHeader.Rows.Get(0).Height = 17.0!
        Me.sprD_Sheet1.Columns.Get(0).Locked = True
        Me.sprD_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(0).Width = 137.0!
        CheckBoxCellType7.Caption = "0"
        Me.sprD_Sheet1.Columns.Get(1).CellType = CheckBoxCellType7
        Me.sprD_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(1).Label = "완전자립"
        Me.sprD_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(1).Width = 78.0!
        CheckBoxCellType6.Caption = "1"
        Me.sprD_Sheet1.Columns.Get(2).CellType = CheckBoxCellType6
        Me.sprD_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(2).Label = "감독필요"
        Me.sprD_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(2).Width = 78.0!
        CheckBoxCellType5.Caption = "2"
        Me.sprD_Sheet1.Columns.Get(3).CellType = CheckBoxCellType5
        Me.sprD_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(3).Label = "약간의도움"
        Me.sprD_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(3).Width = 78.0!
        CheckBoxCellType4.Caption = "3"
        Me.sprD_Sheet1.Columns.Get(4).CellType = CheckBoxCellType4
        Me.sprD_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(4).Label = "상당한도움"
        Me.sprD_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(4).Width = 78.0!
        CheckBoxCellType3.Caption = "4"
        Me.sprD_Sheet1.Columns.Get(5).CellType = CheckBoxCellType3
        Me.sprD_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(5).Label = "전적인도움"
        Me.sprD_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(5).Width = 78.0!
        CheckBoxCellType2.Caption = "8"
        Me.sprD_Sheet1.Columns.Get(6).CellType = CheckBoxCellType2
        Me.sprD_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(6).Label = "행위발생안함"
        Me.sprD_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprD_Sheet1.Columns.Get(6).Width = 95.0!
        Me.sprD_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.DefaultStyle.Locked = False
        Me.sprD_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprD_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprD_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprD_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprD_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprD_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprD_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprD_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprD_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprD_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprD_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprD_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.RowMode
        Me.sprD_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprD_Sheet1.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprD_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprD_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprD_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprD_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprD_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprD_Sheet1.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprD_Sheet1.Rows.Default.Height = 16.0!
        Me.sprD_Sheet1.Rows.Get(0).Height = 18.0!
        Me.sprD_Sheet1.Rows.Get(1).Height = 18.0!
        Me.sprD_Sheet1.Rows.Get(2).Height = 18.0!
        Me.sprD_Sheet1.Rows.Get(3).Height = 18.0!
        Me.sprD_Sheet1.Rows.Get(4).Height = 18.0!
        Me.sprD_Sheet1.Rows.Get(5).Height = 18.0!
        Me.sprD_Sheet1.Rows.Get(6).Height = 18.0!
        Me.sprD_Sheet1.Rows.Get(7).Height = 18.0!
        Me.sprD_Sheet1.Rows.Get(8).Height = 18.0!
        Me.sprD_Sheet1.Rows.Get(9).Height = 18.0!
        Me.sprD_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprD_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprD_Sheet1.SheetCornerStyle.Locked = False
        Me.sprD_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprD_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprD_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Off
        Me.sprD_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'LabelX67
        '
        Me.LabelX67.AutoSize = True
        Me.LabelX67.BackColor = System.Drawing.Color.Transparent
        Me.LabelX67.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX67.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX67.ForeColor = System.Drawing.Color.Black
        Me.LabelX67.Location = New System.Drawing.Point(14, 406)
        Me.LabelX67.Name = "LabelX67"
        Me.LabelX67.Size = New System.Drawing.Size(456, 19)
        Me.LabelX67.TabIndex = 60
        Me.LabelX67.Text = "3. 환자에게 실시하는 배변조절 기구 및 프로그램(해당항목에 모두 체크)"
        '
        'E3CheckBoxB
        '
        Me.E3CheckBoxB.AutoSize = True
        Me.E3CheckBoxB.BackColor = System.Drawing.Color.Transparent
        Me.E3CheckBoxB.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.E3CheckBoxB.Location = New System.Drawing.Point(251, 431)
        Me.E3CheckBoxB.Name = "ChkE3_b"
        Me.E3CheckBoxB.Size = New System.Drawing.Size(166, 18)
        Me.E3CheckBoxB.TabIndex = 6
        Me.E3CheckBoxB.Text = "b. 방광 훈련 프로그램"
        Me.E3CheckBoxB.UseVisualStyleBackColor = False
        '
        'E3CheckBoxF
        '
        Me.E3CheckBoxF.AutoSize = True
        Me.E3CheckBoxF.BackColor = System.Drawing.Color.Transparent
        Me.E3CheckBoxF.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.E3CheckBoxF.Location = New System.Drawing.Point(431, 455)
        Me.E3CheckBoxF.Name = "ChkE3_f"
        Me.E3CheckBoxF.Size = New System.Drawing.Size(82, 18)
        Me.E3CheckBoxF.TabIndex = 10
        Me.E3CheckBoxF.Text = "f. 인공루"
        Me.E3CheckBoxF.UseVisualStyleBackColor = False
        '
        'E3CheckBoxC
        '
        Me.E3CheckBoxC.AutoSize = True
        Me.E3CheckBoxC.BackColor = System.Drawing.Color.Transparent
        Me.E3CheckBoxC.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.E3CheckBoxC.Location = New System.Drawing.Point(431, 431)
        Me.E3CheckBoxC.Name = "ChkE3_c"
        Me.E3CheckBoxC.Size = New System.Drawing.Size(119, 18)
        Me.E3CheckBoxC.TabIndex = 7
        Me.E3CheckBoxC.Text = "c. 규칙적 도뇨"
        Me.E3CheckBoxC.UseVisualStyleBackColor = False
        '
        'E3CheckBoxE
        '
        Me.E3CheckBoxE.AutoSize = True
        Me.E3CheckBoxE.BackColor = System.Drawing.Color.Transparent
        Me.E3CheckBoxE.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.E3CheckBoxE.Location = New System.Drawing.Point(251, 455)
        Me.E3CheckBoxE.Name = "ChkE3_e"
        Me.E3CheckBoxE.Size = New System.Drawing.Size(171, 18)
        Me.E3CheckBoxE.TabIndex = 9
        Me.E3CheckBoxE.Text = "e. 패드, 팬티형 기저귀"
        Me.E3CheckBoxE.UseVisualStyleBackColor = False
        '
        'E3CheckBoxA
        '
        Me.E3CheckBoxA.AutoSize = True
        Me.E3CheckBoxA.BackColor = System.Drawing.Color.Transparent
        Me.E3CheckBoxA.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.E3CheckBoxA.Location = New System.Drawing.Point(37, 431)
        Me.E3CheckBoxA.Name = "ChkE3_a"
        Me.E3CheckBoxA.Size = New System.Drawing.Size(208, 18)
        Me.E3CheckBoxA.TabIndex = 5
        Me.E3CheckBoxA.Text = "a. 일정하게 짜여진 배뇨계획"
        Me.E3CheckBoxA.UseVisualStyleBackColor = False
        '
        'E3CheckBoxD
        '
        Me.E3CheckBoxD.AutoSize = True
        Me.E3CheckBoxD.BackColor = System.Drawing.Color.Transparent
        Me.E3CheckBoxD.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.E3CheckBoxD.Location = New System.Drawing.Point(37, 455)
        Me.E3CheckBoxD.Name = "ChkE3_d"
        Me.E3CheckBoxD.Size = New System.Drawing.Size(173, 18)
        Me.E3CheckBoxD.TabIndex = 8
        Me.E3CheckBoxD.Text = "d. 외부(콘돔형) 카테터"
        Me.E3CheckBoxD.UseVisualStyleBackColor = False
        '
        'tabiDE
        '
        Me.tabiDE.AttachedControl = Me.pnlMain_DE
        Me.tabiDE.Name = "tabiDE"
        Me.tabiDE.Text = "D.신체/E.배설"
        '
        'pnlMain_FG
        '
        Me.pnlMain_FG.AutoScroll = True
        Me.pnlMain_FG.Controls.Add(Me.btnG2)
        Me.pnlMain_FG.Controls.Add(Me.ltxtNextYmd_HbA1c)
        Me.pnlMain_FG.Controls.Add(Me.btnG3a)
        Me.pnlMain_FG.Controls.Add(Me.F2OptionG)
        Me.pnlMain_FG.Controls.Add(Me.F2OptionE)
        Me.pnlMain_FG.Controls.Add(Me.Panel19)
        Me.pnlMain_FG.Controls.Add(Me.G1aIntegerInput)
        Me.pnlMain_FG.Controls.Add(Me.G2c2Panel)
        Me.pnlMain_FG.Controls.Add(Me.G2c1Panel)
        Me.pnlMain_FG.Controls.Add(Me.Label69)
        Me.pnlMain_FG.Controls.Add(Me.Label68)
        Me.pnlMain_FG.Controls.Add(Me.Label67)
        Me.pnlMain_FG.Controls.Add(Me.F1OptionT)
        Me.pnlMain_FG.Controls.Add(Me.F1OptionH)
        Me.pnlMain_FG.Controls.Add(Me.F1OptionR)
        Me.pnlMain_FG.Controls.Add(Me.txtF1a2b_1)
        Me.pnlMain_FG.Controls.Add(Me.LabelX28)
        Me.pnlMain_FG.Controls.Add(Me.btnG3b)
        Me.pnlMain_FG.Controls.Add(Me.pnlF1a1a)
        Me.pnlMain_FG.Controls.Add(Me.Panel23)
        Me.pnlMain_FG.Controls.Add(Me.pnlF1a2a)
        Me.pnlMain_FG.Controls.Add(Me.Label36)
        Me.pnlMain_FG.Controls.Add(Me.Label48)
        Me.pnlMain_FG.Controls.Add(Me.btnG1a_1)
        Me.pnlMain_FG.Controls.Add(Me.LabelX68)
        Me.pnlMain_FG.Controls.Add(Me.Label32)
        Me.pnlMain_FG.Controls.Add(Me.btnF1a2a)
        Me.pnlMain_FG.Controls.Add(Me.Label30)
        Me.pnlMain_FG.Controls.Add(Me.F1OptionU)
        Me.pnlMain_FG.Controls.Add(Me.Label26)
        Me.pnlMain_FG.Controls.Add(Me.Label45)
        Me.pnlMain_FG.Controls.Add(Me.Label25)
        Me.pnlMain_FG.Controls.Add(Me.F1OptionV)
        Me.pnlMain_FG.Controls.Add(Me.Label24)
        Me.pnlMain_FG.Controls.Add(Me.Label44)
        Me.pnlMain_FG.Controls.Add(Me.btnG2b)
        Me.pnlMain_FG.Controls.Add(Me.F1OptionW)
        Me.pnlMain_FG.Controls.Add(Me.txtG2b_3)
        Me.pnlMain_FG.Controls.Add(Me.btnF1a1b_2)
        Me.pnlMain_FG.Controls.Add(Me.txtG2b_2)
        Me.pnlMain_FG.Controls.Add(Me.F1OptionS)
        Me.pnlMain_FG.Controls.Add(Me.txtG2b_1)
        Me.pnlMain_FG.Controls.Add(Me.btnF1a1b_1)
        Me.pnlMain_FG.Controls.Add(Me.txtG1a_1)
        Me.pnlMain_FG.Controls.Add(Me.LabelX77)
        Me.pnlMain_FG.Controls.Add(Me.Panel24)
        Me.pnlMain_FG.Controls.Add(Me.Label31)
        Me.pnlMain_FG.Controls.Add(Me.Label29)
        Me.pnlMain_FG.Controls.Add(Me.txtF1a1b_2)
        Me.pnlMain_FG.Controls.Add(Me.Label28)
        Me.pnlMain_FG.Controls.Add(Me.F2OptionA)
        Me.pnlMain_FG.Controls.Add(Me.Label27)
        Me.pnlMain_FG.Controls.Add(Me.txtF1a1b_1)
        Me.pnlMain_FG.Controls.Add(Me.Label23)
        Me.pnlMain_FG.Controls.Add(Me.F1OptionQ)
        Me.pnlMain_FG.Controls.Add(Me.Panel21)
        Me.pnlMain_FG.Controls.Add(Me.chkF1_ab)
        Me.pnlMain_FG.Controls.Add(Me.Label22)
        Me.pnlMain_FG.Controls.Add(Me.F2OptionB)
        Me.pnlMain_FG.Controls.Add(Me.chkG1_f)
        Me.pnlMain_FG.Controls.Add(Me.chkF1_aa)
        Me.pnlMain_FG.Controls.Add(Me.chkG1_e)
        Me.pnlMain_FG.Controls.Add(Me.F1OptionP)
        Me.pnlMain_FG.Controls.Add(Me.pnlG1a_2)
        Me.pnlMain_FG.Controls.Add(Me.chkF1_z)
        Me.pnlMain_FG.Controls.Add(Me.Label21)
        Me.pnlMain_FG.Controls.Add(Me.F2OptionC)
        Me.pnlMain_FG.Controls.Add(Me.LabelX78)
        Me.pnlMain_FG.Controls.Add(Me.CheckG1A)
        Me.pnlMain_FG.Controls.Add(Me.LabelX27)
        Me.pnlMain_FG.Controls.Add(Me.LabelX83)
        Me.pnlMain_FG.Controls.Add(Me.chkF1_y)
        Me.pnlMain_FG.Controls.Add(Me.G1OptionB)
        Me.pnlMain_FG.Controls.Add(Me.F1OptionO)
        Me.pnlMain_FG.Controls.Add(Me.G1OptionC)
        Me.pnlMain_FG.Controls.Add(Me.chkF1_x)
        Me.pnlMain_FG.Controls.Add(Me.G1OptionD)
        Me.pnlMain_FG.Controls.Add(Me.F2OptionD)
        Me.pnlMain_FG.Controls.Add(Me.Label17)
        Me.pnlMain_FG.Controls.Add(Me.LabelX79)
        Me.pnlMain_FG.Controls.Add(Me.F1OptionN)
        Me.pnlMain_FG.Controls.Add(Me.LabelX80)
        Me.pnlMain_FG.Controls.Add(Me.Label19)
        Me.pnlMain_FG.Controls.Add(Me.Label18)
        Me.pnlMain_FG.Controls.Add(Me.F1OptionM)
        Me.pnlMain_FG.Controls.Add(Me.Label16)
        Me.pnlMain_FG.Controls.Add(Me.F2OptionF)
        Me.pnlMain_FG.Controls.Add(Me.Label15)
        Me.pnlMain_FG.Controls.Add(Me.F1OptionL)
        Me.pnlMain_FG.Controls.Add(Me.chkF1_a)
        Me.pnlMain_FG.Controls.Add(Me.F1OptionK)
        Me.pnlMain_FG.Controls.Add(Me.SectionF1DateInput2)
        Me.pnlMain_FG.Controls.Add(Me.F2OptionH)
        Me.pnlMain_FG.Controls.Add(Me.F1CheckBoxB)
        Me.pnlMain_FG.Controls.Add(Me.F1OptionJ)
        Me.pnlMain_FG.Controls.Add(Me.F1CheckBoxC)
        Me.pnlMain_FG.Controls.Add(Me.F1OptionI)
        Me.pnlMain_FG.Controls.Add(Me.F1CheckBoxD)
        Me.pnlMain_FG.Controls.Add(Me.F1CheckBoxE)
        Me.pnlMain_FG.Controls.Add(Me.F1OptionG)
        Me.pnlMain_FG.Controls.Add(Me.F1OptionF)
        Me.pnlMain_FG.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlMain_FG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain_FG.Location = New System.Drawing.Point(0, 26)
        Me.pnlMain_FG.Name = "pnlMain_FG"
        Me.pnlMain_FG.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlMain_FG.Size = New System.Drawing.Size(816, 725)
        Me.pnlMain_FG.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pnlMain_FG.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlMain_FG.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pnlMain_FG.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.pnlMain_FG.Style.GradientAngle = 90
        Me.pnlMain_FG.TabIndex = 13
        Me.pnlMain_FG.TabItem = Me.tabiFG
        '
        'ltxtNextYmd_HbA1c
        '
        Me.ltxtNextYmd_HbA1c.BackColor = System.Drawing.Color.Transparent
        Me.ltxtNextYmd_HbA1c.LabelBackColor = System.Drawing.Color.Transparent
        Me.ltxtNextYmd_HbA1c.LabelFont = New System.Drawing.Font("굴림", 10.0!)
        Me.ltxtNextYmd_HbA1c.LabelForeColor = System.Drawing.SystemColors.ControlText
        Me.ltxtNextYmd_HbA1c.LabelText = "다음검사일"
        Me.ltxtNextYmd_HbA1c.LabelWidth = 75
        Me.ltxtNextYmd_HbA1c.Location = New System.Drawing.Point(587, 124)
        Me.ltxtNextYmd_HbA1c.MaximumSize = New System.Drawing.Size(999, 24)
        Me.ltxtNextYmd_HbA1c.MinimumSize = New System.Drawing.Size(20, 24)
        Me.ltxtNextYmd_HbA1c.Name = "ltxtNextYmd_HbA1c"
        Me.ltxtNextYmd_HbA1c.ReadOnly = True
        Me.ltxtNextYmd_HbA1c.Size = New System.Drawing.Size(169, 24)
        Me.ltxtNextYmd_HbA1c.TabIndex = 257
        Me.ltxtNextYmd_HbA1c.TextBackColor = System.Drawing.SystemColors.Window
        Me.ltxtNextYmd_HbA1c.TextFont = New System.Drawing.Font("굴림", 10.0!)
        Me.ltxtNextYmd_HbA1c.TextForeColor = System.Drawing.Color.Green
        '
        'btnG3a
        '
        Me.btnG3a.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnG3a.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnG3a.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnG3a.Location = New System.Drawing.Point(431, 627)
        Me.btnG3a.Name = "btnG3a"
        Me.btnG3a.Size = New System.Drawing.Size(25, 23)
        Me.btnG3a.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnG3a.Symbol = Global.Microsoft.VisualBasic.ChrW(61442)
        Me.btnG3a.SymbolSize = 13.0!
        Me.btnG3a.TabIndex = 244
        Me.btnG3a.TabStop = False
        Me.btnG3a.Tag = "Select"
        Me.btnG3a.TextColor = System.Drawing.Color.White
        '
        'F2OptionG
        '
        Me.F2OptionG.AutoSize = True
        Me.F2OptionG.BackColor = System.Drawing.Color.Transparent
        Me.F2OptionG.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.F2OptionG.Location = New System.Drawing.Point(348, 358)
        Me.F2OptionG.Name = "chkF2_g"
        Me.F2OptionG.Size = New System.Drawing.Size(284, 17)
        Me.F2OptionG.TabIndex = 41
        Me.F2OptionG.Text = "g. 상세불명의 단백질-에너지 영양실조(E46)"
        Me.F2OptionG.UseVisualStyleBackColor = False
        '
        'F2OptionE
        '
        Me.F2OptionE.AutoSize = True
        Me.F2OptionE.BackColor = System.Drawing.Color.Transparent
        Me.F2OptionE.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.F2OptionE.Location = New System.Drawing.Point(348, 339)
        Me.F2OptionE.Name = "chkF2_e"
        Me.F2OptionE.Size = New System.Drawing.Size(318, 17)
        Me.F2OptionE.TabIndex = 39
        Me.F2OptionE.Text = "e. 중등도 및 경도의 단백질-에너지 영양실조(E44)"
        Me.F2OptionE.UseVisualStyleBackColor = False
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.White
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.optG3a_2)
        Me.Panel19.Controls.Add(Me.optG3a_0)
        Me.Panel19.Controls.Add(Me.optG3a_1)
        Me.Panel19.Location = New System.Drawing.Point(459, 627)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(254, 22)
        Me.Panel19.TabIndex = 57
        '
        'optG3a_2
        '
        Me.optG3a_2.AutoSize = True
        Me.optG3a_2.BackColor = System.Drawing.Color.Transparent
        Me.optG3a_2.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG3a_2.Location = New System.Drawing.Point(148, 1)
        Me.optG3a_2.Name = "optG3a_2"
        Me.optG3a_2.Size = New System.Drawing.Size(99, 18)
        Me.optG3a_2.TabIndex = 5
        Me.optG3a_2.Text = "2. 확인불가"
        Me.optG3a_2.UseVisualStyleBackColor = False
        '
        'optG3a_0
        '
        Me.optG3a_0.AutoSize = True
        Me.optG3a_0.BackColor = System.Drawing.Color.Transparent
        Me.optG3a_0.Checked = True
        Me.optG3a_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG3a_0.Location = New System.Drawing.Point(4, 1)
        Me.optG3a_0.Name = "optG3a_0"
        Me.optG3a_0.Size = New System.Drawing.Size(85, 18)
        Me.optG3a_0.TabIndex = 3
        Me.optG3a_0.TabStop = True
        Me.optG3a_0.Text = "0. 아니오"
        Me.optG3a_0.UseVisualStyleBackColor = False
        '
        'optG3a_1
        '
        Me.optG3a_1.AutoSize = True
        Me.optG3a_1.BackColor = System.Drawing.Color.Transparent
        Me.optG3a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG3a_1.Location = New System.Drawing.Point(90, 1)
        Me.optG3a_1.Name = "optG3a_1"
        Me.optG3a_1.Size = New System.Drawing.Size(57, 18)
        Me.optG3a_1.TabIndex = 4
        Me.optG3a_1.Text = "1. 예"
        Me.optG3a_1.UseVisualStyleBackColor = False
        '
        'G1aIntegerInput
        '
        Me.G1aIntegerInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.G1aIntegerInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.G1aIntegerInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.G1aIntegerInput.Enabled = False
        Me.G1aIntegerInput.Location = New System.Drawing.Point(193, 458)
        Me.G1aIntegerInput.Name = "iiG1a_3"
        Me.G1aIntegerInput.ShowUpDown = True
        Me.G1aIntegerInput.Size = New System.Drawing.Size(41, 21)
        Me.G1aIntegerInput.TabIndex = 46
        '
        'G2c2Panel
        '
        Me.G2c2Panel.BackColor = System.Drawing.Color.White
        Me.G2c2Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G2c2Panel.Controls.Add(Me.optG2c2_1)
        Me.G2c2Panel.Controls.Add(Me.optG2c2_0)
        Me.G2c2Panel.Enabled = False
        Me.G2c2Panel.Location = New System.Drawing.Point(557, 604)
        Me.G2c2Panel.Name = "pnlG2c2"
        Me.G2c2Panel.Size = New System.Drawing.Size(153, 22)
        Me.G2c2Panel.TabIndex = 56
        '
        'optG2c2_1
        '
        Me.optG2c2_1.AutoSize = True
        Me.optG2c2_1.BackColor = System.Drawing.Color.Transparent
        Me.optG2c2_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG2c2_1.Location = New System.Drawing.Point(92, 1)
        Me.optG2c2_1.Name = "optG2c2_1"
        Me.optG2c2_1.Size = New System.Drawing.Size(57, 18)
        Me.optG2c2_1.TabIndex = 4
        Me.optG2c2_1.Text = "1. 예"
        Me.optG2c2_1.UseVisualStyleBackColor = False
        '
        'optG2c2_0
        '
        Me.optG2c2_0.AutoSize = True
        Me.optG2c2_0.BackColor = System.Drawing.Color.Transparent
        Me.optG2c2_0.Checked = True
        Me.optG2c2_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG2c2_0.Location = New System.Drawing.Point(3, 1)
        Me.optG2c2_0.Name = "optG2c2_0"
        Me.optG2c2_0.Size = New System.Drawing.Size(85, 18)
        Me.optG2c2_0.TabIndex = 3
        Me.optG2c2_0.TabStop = True
        Me.optG2c2_0.Text = "0. 아니오"
        Me.optG2c2_0.UseVisualStyleBackColor = False
        '
        'G2c1Panel
        '
        Me.G2c1Panel.BackColor = System.Drawing.Color.White
        Me.G2c1Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G2c1Panel.Controls.Add(Me.optG2c1_1)
        Me.G2c1Panel.Controls.Add(Me.optG2c1_0)
        Me.G2c1Panel.Enabled = False
        Me.G2c1Panel.Location = New System.Drawing.Point(271, 604)
        Me.G2c1Panel.Name = "pnlG2c1"
        Me.G2c1Panel.Size = New System.Drawing.Size(153, 22)
        Me.G2c1Panel.TabIndex = 56
        '
        'optG2c1_1
        '
        Me.optG2c1_1.AutoSize = True
        Me.optG2c1_1.BackColor = System.Drawing.Color.Transparent
        Me.optG2c1_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG2c1_1.Location = New System.Drawing.Point(92, 1)
        Me.optG2c1_1.Name = "optG2c1_1"
        Me.optG2c1_1.Size = New System.Drawing.Size(57, 18)
        Me.optG2c1_1.TabIndex = 4
        Me.optG2c1_1.Text = "1. 예"
        Me.optG2c1_1.UseVisualStyleBackColor = False
        '
        'optG2c1_0
        '
        Me.optG2c1_0.AutoSize = True
        Me.optG2c1_0.BackColor = System.Drawing.Color.Transparent
        Me.optG2c1_0.Checked = True
        Me.optG2c1_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optG2c1_0.Location = New System.Drawing.Point(3, 1)
        Me.optG2c1_0.Name = "optG2c1_0"
        Me.optG2c1_0.Size = New System.Drawing.Size(85, 18)
        Me.optG2c1_0.TabIndex = 3
        Me.optG2c1_0.TabStop = True
        Me.optG2c1_0.Text = "0. 아니오"
        Me.optG2c1_0.UseVisualStyleBackColor = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label69.Location = New System.Drawing.Point(430, 609)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(121, 14)
        Me.Label69.TabIndex = 256
        Me.Label69.Text = "(2) 암성통증 치료"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label68.Location = New System.Drawing.Point(148, 609)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(121, 14)
        Me.Label68.TabIndex = 255
        Me.Label68.Text = "(1) 통증관련 치료"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label67.Location = New System.Drawing.Point(86, 461)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(92, 14)
        Me.Label67.TabIndex = 253
        Me.Label67.Text = "a-3 발열일수"
        '
        'F1OptionT
        '
        Me.F1OptionT.AutoSize = True
        Me.F1OptionT.BackColor = System.Drawing.Color.Transparent
        Me.F1OptionT.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.F1OptionT.Location = New System.Drawing.Point(423, 225)
        Me.F1OptionT.Name = "chkF1_t"
        Me.F1OptionT.Size = New System.Drawing.Size(289, 17)
        Me.F1OptionT.TabIndex = 26
        Me.F1OptionT.Text = "t. 중추 신경계통의 비정형바이러스 감염(A81)"
        Me.F1OptionT.UseVisualStyleBackColor = False
        '
        'F1OptionH
        '
        Me.F1OptionH.AutoSize = True
        Me.F1OptionH.BackColor = System.Drawing.Color.Transparent
        Me.F1OptionH.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
    End Sub

End Class
End Namespace
