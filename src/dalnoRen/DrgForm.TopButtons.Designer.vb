Namespace dalnoRen
Partial Class DrgForm
    Inherits DevComponents.DotNetBar.OfficeForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DrgForm))
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.sprSK.HorizontalScrollBar, FarPoint.Win.Spread.FpScrollBar).Renderer = FlatScrollBarRenderer1
        Me.sprSK.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.sprSK.Location = New System.Drawing.Point(0, 23)
        Me.sprSK.Name = "sprSK"
        Me.sprSK.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprSK_Sheet1})
        Me.sprSK.Size = New System.Drawing.Size(446, 285)
        Me.sprSK.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprSK.TabIndex = 1
        CType(Me.sprSK.VerticalScrollBar, FarPoint.Win.Spread.FpScrollBar).Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprSK.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.sprSK.VerticalScrollBar, FarPoint.Win.Spread.FpScrollBar).Renderer = FlatScrollBarRenderer2
        Me.sprSK_Sheet1.Reset()
        Me.sprSK_Sheet1.SheetName = "Sheet1"
        Me.sprSK_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprSK_Sheet1.ColumnCount = 5
        Me.sprSK_Sheet1.RowCount = 0
        Me.sprSK_Sheet1.RowHeader.ColumnCount = 0
        Me.sprSK_Sheet1.ActiveColumnIndex = -1
        Me.sprSK_Sheet1.ActiveRowIndex = -1
        Me.sprSK_Sheet1.ActiveSkin = FarPoint.Win.Spread.DefaultSkins.Default
        CType(Me.sprSK_Sheet1.ColumnFooter.Columns.Default, FarPoint.Win.Spread.Column).VisualStyles = FarPoint.Win.VisualStyles.[False]
        Me.sprSK_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSK_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSK_Sheet1.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSK_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        Me.sprSK_Sheet1.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprSK_Sheet1.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSK_Sheet1.ColumnFooter.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[False]
        CType(Me.sprSK_Sheet1.ColumnFooter.Rows.Default, FarPoint.Win.Spread.Row).VisualStyles = FarPoint.Win.VisualStyles.[False]
        Me.sprSK_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSK_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSK_Sheet1.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSK_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        Me.sprSK_Sheet1.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprSK_Sheet1.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSK_Sheet1.ColumnFooterSheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[False]
        Me.sprSK_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "상병코드"
        Me.sprSK_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "상병명칭"
        Me.sprSK_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "과목"
        Me.sprSK_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "개시일자"
        Me.sprSK_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "결과"
        CType(Me.sprSK_Sheet1.ColumnHeader.Columns.Default, FarPoint.Win.Spread.Column).VisualStyles = FarPoint.Win.VisualStyles.[False]
        Me.sprSK_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSK_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSK_Sheet1.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSK_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprSK_Sheet1.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprSK_Sheet1.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSK_Sheet1.ColumnHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[False]
        CType(Me.sprSK_Sheet1.ColumnHeader.Rows.Default, FarPoint.Win.Spread.Row).VisualStyles = FarPoint.Win.VisualStyles.[False]
        Me.sprSK_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSK_Sheet1.Columns.Get(0).Label = "상병코드"
        Me.sprSK_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSK_Sheet1.Columns.Get(0).Width = 75.0!
        Me.sprSK_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSK_Sheet1.Columns.Get(1).Label = "상병명칭"
        Me.sprSK_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSK_Sheet1.Columns.Get(1).Width = 220.0!
        Me.sprSK_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSK_Sheet1.Columns.Get(2).Label = "과목"
        Me.sprSK_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSK_Sheet1.Columns.Get(2).Width = 39.0!
        Me.sprSK_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSK_Sheet1.Columns.Get(3).Label = "개시일자"
        Me.sprSK_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSK_Sheet1.Columns.Get(3).Width = 75.0!
        Me.sprSK_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSK_Sheet1.Columns.Get(4).Label = "결과"
        Me.sprSK_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSK_Sheet1.Columns.Get(4).Width = 35.0!
        Me.sprSK_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSK_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSK_Sheet1.DefaultStyle.Locked = False
        Me.sprSK_Sheet1.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprSK_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSK_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSK_Sheet1.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSK_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprSK_Sheet1.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprSK_Sheet1.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSK_Sheet1.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[False]
        Me.sprSK_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSK_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSK_Sheet1.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSK_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprSK_Sheet1.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprSK_Sheet1.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSK_Sheet1.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.[False]
        Me.sprSK_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        CType(Me.sprSK_Sheet1.RowHeader.Columns.Default, FarPoint.Win.Spread.Column).Resizable = False
        CType(Me.sprSK_Sheet1.RowHeader.Columns.Default, FarPoint.Win.Spread.Column).VisualStyles = FarPoint.Win.VisualStyles.[False]
        Me.sprSK_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSK_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSK_Sheet1.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSK_Sheet1.RowHeader.DefaultStyle.Locked = False
        Me.sprSK_Sheet1.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprSK_Sheet1.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSK_Sheet1.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.[False]
        CType(Me.sprSK_Sheet1.RowHeader.Rows.Default, FarPoint.Win.Spread.Row).VisualStyles = FarPoint.Win.VisualStyles.[False]
        Me.sprSK_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprSK_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprSK_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSK_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSK_Sheet1.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSK_Sheet1.SheetCornerStyle.Locked = False
        Me.sprSK_Sheet1.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprSK_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprSK_Sheet1.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.[False]
        Me.sprSK_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        Me.lblHistory.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblHistory.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.lblHistory.BackgroundStyle.BackColorGradientAngle = 90
        Me.lblHistory.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblHistory.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHistory.Font = New System.Drawing.Font("돋움", 12.25!, System.Drawing.FontStyle.Bold)
        Me.lblHistory.Location = New System.Drawing.Point(0, 0)
        Me.lblHistory.Name = "lblHistory"
        Me.lblHistory.Size = New System.Drawing.Size(446, 23)
        Me.lblHistory.TabIndex = 0
        Me.lblHistory.Text = "상병"
        Me.lblHistory.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.pnlTop.Controls.Add(Me.btnForm)
        Me.pnlTop.Controls.Add(Me.btnNS)
        Me.pnlTop.Controls.Add(Me.btnSave)
        Me.pnlTop.Controls.Add(Me.btnDelete)
        Me.pnlTop.Controls.Add(Me.btnCancel)
        Me.pnlTop.Controls.Add(Me.btnPrint)
        Me.pnlTop.Controls.Add(Me.btnPrtSet)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1264, 33)
        Me.pnlTop.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTop.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.pnlTop.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 64
        Me.pnlTop.Tag = "-a"
        '
        'btnForm
        '
        Me.btnForm.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnForm.ColorTable = CType(0, DevComponents.DotNetBar.eButtonColor)
        Me.btnForm.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnForm.Location = New System.Drawing.Point(0, 0)
        Me.btnForm.Name = "btnForm"
        Me.btnForm.Size = New System.Drawing.Size(71, 33)
        Me.btnForm.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnForm.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnFormList})
        Me.btnForm.SubItemsExpandWidth = 25
        Me.btnForm.TabIndex = 28
        Me.btnForm.Text = "서식"
        '
        'btnFormList
        '
        Me.btnFormList.GlobalItem = False
        Me.btnFormList.Name = "btnFormList"
        Me.btnFormList.Text = "서식리스트"
        '
        'btnNS
        '
        Me.btnNS.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnNS.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnNS.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnNS.Location = New System.Drawing.Point(774, 0)
        Me.btnNS.Name = "btnNS"
        Me.btnNS.Size = New System.Drawing.Size(70, 33)
        Me.btnNS.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnNS.Symbol = ChrW(&HF0FE)
        Me.btnNS.SymbolSize = 15.0!
        Me.btnNS.TabIndex = 9
        Me.btnNS.Text = "간호&N"
        '
        'btnSave
        '
        Me.btnSave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSave.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSave.Location = New System.Drawing.Point(844, 0)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(70, 33)
        Me.btnSave.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnSave.Symbol = ChrW(&HF0C7)
        Me.btnSave.SymbolSize = 15.0!
        Me.btnSave.TabIndex = 8
        Me.btnSave.Text = "저장&S"
        '
        'btnDelete
        '
        Me.btnDelete.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnDelete.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnDelete.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnDelete.Location = New System.Drawing.Point(914, 0)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(70, 33)
        Me.btnDelete.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnDelete.Symbol = ChrW(&HF014)
        Me.btnDelete.SymbolSize = 15.0!
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "삭제&D"
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCancel.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.Location = New System.Drawing.Point(984, 0)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(70, 33)
        Me.btnCancel.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnCancel.Symbol = ChrW(&HF01E)
        Me.btnCancel.SymbolSize = 15.0!
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "취소&C"
        '
        'btnPrint
        '
        Me.btnPrint.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPrint.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnPrint.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPrint.Location = New System.Drawing.Point(1054, 0)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(70, 33)
        Me.btnPrint.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnPrint.Symbol = "58709"
        Me.btnPrint.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.btnPrint.SymbolSize = 15.0!
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "출력&P"
        '
        'btnPrtSet
        '
        Me.btnPrtSet.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPrtSet.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnPrtSet.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnPrtSet.Location = New System.Drawing.Point(1124, 0)
        Me.btnPrtSet.Name = "btnPrtSet"
        Me.btnPrtSet.Size = New System.Drawing.Size(70, 33)
        Me.btnPrtSet.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnPrtSet.Symbol = ChrW(&HF013)
        Me.btnPrtSet.SymbolSize = 15.0!
        Me.btnPrtSet.TabIndex = 1
        Me.btnPrtSet.Text = "설정&T"
        '
        'btnExit
        '
        Me.btnExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExit.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnExit.Location = New System.Drawing.Point(1194, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(70, 33)
        Me.btnExit.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnExit.Symbol = ChrW(&HF011)
        Me.btnExit.SymbolColor = System.Drawing.Color.Red
        Me.btnExit.SymbolSize = 15.0!
        Me.btnExit.TabIndex = 0
        Me.btnExit.Text = "종료&X"
        '
        'ValidationHighlighter
        '
        Me.ValidationHighlighter.ContainerControl = Me
        Me.ValidationHighlighter.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        Me.ValidationHighlighter.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'DrgForm
        '
        Me.ClientSize = New System.Drawing.Size(1264, 966)
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.UserResizeControl1)
        Me.EnableGlass = False
        Me.Font = New System.Drawing.Font("돋움", 9.0!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(2500, 1500)
        Me.Name = "FrmDRG"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "DRG점검표"
        Me.pnlBody.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        Me.pnlValue.ResumeLayout(False)
        Me.pnlEtc.ResumeLayout(False)
        Me.pnlEtc.PerformLayout()
        Me.PanelFour.ResumeLayout(False)
        Me.GroupPanel10.ResumeLayout(False)
        Me.GroupPanel10.PerformLayout()
        CType(Me.GroupLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupLeft.ResumeLayout(False)
        CType(Me.GroupRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupRight.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        CType(Me.dtpOpYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpOpTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlB1.ResumeLayout(False)
        Me.pnlB1.PerformLayout()
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel3.PerformLayout()
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel4.PerformLayout()
        Me.GroupPanel5.ResumeLayout(False)
        Me.GroupPanel5.PerformLayout()
        CType(Me.picSign, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel16.ResumeLayout(False)
        Me.GroupPanel16.PerformLayout()
        Me.GroupPanel6.ResumeLayout(False)
        Me.GroupPanel6.PerformLayout()
        Me.GroupPanel15.ResumeLayout(False)
        Me.GroupPanel15.PerformLayout()
        Me.GroupPanel7.ResumeLayout(False)
        Me.GroupPanel7.PerformLayout()
        Me.GroupPanel14.ResumeLayout(False)
        Me.GroupPanel14.PerformLayout()
        Me.GroupPanel13.ResumeLayout(False)
        Me.GroupPanel13.PerformLayout()
        Me.GroupPanel8.ResumeLayout(False)
        Me.GroupPanel8.PerformLayout()
        Me.GroupPanel12.ResumeLayout(False)
        Me.GroupPanel12.PerformLayout()
        Me.GroupPanel11.ResumeLayout(False)
        Me.GroupPanel11.PerformLayout()
        Me.GroupPanel9.ResumeLayout(False)
        Me.GroupPanel9.PerformLayout()
        Me.pnl31.ResumeLayout(False)
        Me.pnl31.PerformLayout()
        CType(Me.dtpYmd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx2.ResumeLayout(False)
        CType(Me.sprIbList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprIbList_입원리스트, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprIbList_장기요양점검표, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.sprSK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprSK_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
