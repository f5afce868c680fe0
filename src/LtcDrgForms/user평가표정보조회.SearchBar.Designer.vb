Namespace dalnoRen
Partial Class user평가표정보조회
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Me.sprInfo_Sheet13.Columns.Get(0).Locked = True
        Me.sprInfo_Sheet13.Columns.Get(0).Tag = "삽입일자"
        Me.sprInfo_Sheet13.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprInfo_Sheet13.Columns.Get(0).Width = 96.0!
        Me.sprInfo_Sheet13.Columns.Get(1).CellType = TextCellType11
        Me.sprInfo_Sheet13.Columns.Get(1).ForeColor = System.Drawing.Color.DarkGreen
        Me.sprInfo_Sheet13.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprInfo_Sheet13.Columns.Get(1).Label = "제거일자"
        Me.sprInfo_Sheet13.Columns.Get(1).Tag = "제거일자"
        Me.sprInfo_Sheet13.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprInfo_Sheet13.Columns.Get(1).Width = 96.0!
        Me.sprInfo_Sheet13.Columns.Get(2).CellType = TextCellType12
        Me.sprInfo_Sheet13.Columns.Get(2).ForeColor = System.Drawing.Color.DarkGreen
        Me.sprInfo_Sheet13.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprInfo_Sheet13.Columns.Get(2).Label = "작성자"
        Me.sprInfo_Sheet13.Columns.Get(2).Locked = True
        Me.sprInfo_Sheet13.Columns.Get(2).Tag = "작성자"
        Me.sprInfo_Sheet13.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprInfo_Sheet13.Columns.Get(2).Width = 77.0!
        Me.sprInfo_Sheet13.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_Sheet13.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_Sheet13.DefaultStyle.Locked = False
        Me.sprInfo_Sheet13.DefaultStyle.Parent = "DataAreaDefault"
        Me.sprInfo_Sheet13.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_Sheet13.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_Sheet13.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_Sheet13.FilterBar.DefaultStyle.Locked = False
        Me.sprInfo_Sheet13.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprInfo_Sheet13.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_Sheet13.FilterBar.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprInfo_Sheet13.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_Sheet13.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_Sheet13.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_Sheet13.FilterBarHeaderStyle.Locked = False
        Me.sprInfo_Sheet13.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprInfo_Sheet13.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_Sheet13.FilterBarHeaderStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprInfo_Sheet13.Protect = True
        Me.sprInfo_Sheet13.RowHeader.Columns.Default.Resizable = False
        Me.sprInfo_Sheet13.RowHeader.Columns.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprInfo_Sheet13.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_Sheet13.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_Sheet13.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_Sheet13.RowHeader.DefaultStyle.Locked = False
        Me.sprInfo_Sheet13.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprInfo_Sheet13.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_Sheet13.RowHeader.DefaultStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprInfo_Sheet13.RowHeader.Rows.Default.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprInfo_Sheet13.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprInfo_Sheet13.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprInfo_Sheet13.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprInfo_Sheet13.SheetCornerStyle.Locked = False
        Me.sprInfo_Sheet13.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprInfo_Sheet13.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprInfo_Sheet13.SheetCornerStyle.VisualStyles = FarPoint.Win.VisualStyles.Auto
        Me.sprInfo_Sheet13.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.chkCheck1)
        Me.Panel5.Controls.Add(Me.chkEtcCc)
        Me.Panel5.Controls.Add(Me.btnInfoSearch)
        Me.Panel5.Controls.Add(Me.dtiInfoEymd)
        Me.Panel5.Controls.Add(Me.dtiInfoSymd)
        Me.Panel5.Controls.Add(Me.Label53)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(3, 33)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(472, 35)
        Me.Panel5.TabIndex = 31
        '
        'chkCheck1
        '
        Me.chkCheck1.AutoSize = True
        '
        '
        '
        Me.chkCheck1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkCheck1.Location = New System.Drawing.Point(370, 9)
        Me.chkCheck1.Name = "chkCheck1"
        Me.chkCheck1.Size = New System.Drawing.Size(76, 18)
        Me.chkCheck1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chkCheck1.TabIndex = 24
        Me.chkCheck1.Text = "채혈일자"
        '
        'chkEtcCc
        '
        Me.chkEtcCc.AutoSize = True
        '
        '
        '
        Me.chkEtcCc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkEtcCc.Location = New System.Drawing.Point(282, 9)
        Me.chkEtcCc.Name = "chkEtcCc"
        Me.chkEtcCc.Size = New System.Drawing.Size(88, 18)
        Me.chkEtcCc.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chkEtcCc.TabIndex = 7
        Me.chkEtcCc.Text = "Etc cc포함"
        '
        'btnInfoSearch
        '
        Me.btnInfoSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnInfoSearch.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnInfoSearch.Location = New System.Drawing.Point(235, 6)
        Me.btnInfoSearch.Name = "btnInfoSearch"
        Me.btnInfoSearch.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.btnInfoSearch.Size = New System.Drawing.Size(43, 23)
        Me.btnInfoSearch.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnInfoSearch.SymbolSize = 15.0!
        Me.btnInfoSearch.TabIndex = 8
        Me.btnInfoSearch.Text = "조회"
        '
        'dtiInfoEymd
        '
        Me.dtiInfoEymd.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.dtiInfoEymd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtiInfoEymd.Location = New System.Drawing.Point(138, 6)
        Me.dtiInfoEymd.Name = "dtiInfoEymd"
        Me.dtiInfoEymd.RightToLeftLayout = True
        Me.dtiInfoEymd.Size = New System.Drawing.Size(95, 23)
        Me.dtiInfoEymd.TabIndex = 23
        '
        'dtiInfoSymd
        '
        Me.dtiInfoSymd.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.dtiInfoSymd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtiInfoSymd.Location = New System.Drawing.Point(41, 6)
        Me.dtiInfoSymd.Name = "dtiInfoSymd"
        Me.dtiInfoSymd.RightToLeftLayout = True
        Me.dtiInfoSymd.Size = New System.Drawing.Size(95, 23)
        Me.dtiInfoSymd.TabIndex = 22
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("맑은 고딕", 10.0!)
        Me.Label53.Location = New System.Drawing.Point(3, 6)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(37, 19)
        Me.Label53.TabIndex = 21
        Me.Label53.Text = "기간"
        '
        'pnlInfoTop
        '
        Me.pnlInfoTop.BackColor = System.Drawing.Color.White
        Me.pnlInfoTop.Controls.Add(Me.btnInfoExit)
        Me.pnlInfoTop.Controls.Add(Me.chkPrev6Month)
        Me.pnlInfoTop.Controls.Add(Me.lblinfoTitle)
        Me.pnlInfoTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlInfoTop.ForeColor = System.Drawing.Color.Black
        Me.pnlInfoTop.Location = New System.Drawing.Point(3, 3)
        Me.pnlInfoTop.Name = "pnlInfoTop"
        Me.pnlInfoTop.Size = New System.Drawing.Size(472, 30)
        Me.pnlInfoTop.TabIndex = 30
        '
        'btnInfoExit
        '
        Me.btnInfoExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnInfoExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnInfoExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnInfoExit.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnInfoExit.Location = New System.Drawing.Point(424, 0)
        Me.btnInfoExit.Name = "btnInfoExit"
        Me.btnInfoExit.Size = New System.Drawing.Size(48, 30)
        Me.btnInfoExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnInfoExit.TabIndex = 4
        Me.btnInfoExit.Text = "x"
        Me.btnInfoExit.TextColor = System.Drawing.Color.Black
        '
        'chkPrev6Month
        '
        Me.chkPrev6Month.AutoSize = True
        '
        '
        '
        Me.chkPrev6Month.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkPrev6Month.Location = New System.Drawing.Point(150, 7)
        Me.chkPrev6Month.Name = "chkPrev6Month"
        Me.chkPrev6Month.Size = New System.Drawing.Size(116, 18)
        Me.chkPrev6Month.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.chkPrev6Month.TabIndex = 6
        Me.chkPrev6Month.Text = "6개월 이전 검색"
        '
        'lblinfoTitle
        '
        '
        '
        '
        Me.lblinfoTitle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblinfoTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblinfoTitle.Font = New System.Drawing.Font("맑은 고딕", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblinfoTitle.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblinfoTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblinfoTitle.Name = "lblinfoTitle"
        Me.lblinfoTitle.Size = New System.Drawing.Size(472, 30)
        Me.lblinfoTitle.Symbol = ChrW(&HF002)
        Me.lblinfoTitle.SymbolSize = 15.0!
        Me.lblinfoTitle.TabIndex = 5
        Me.lblinfoTitle.Text = "혈압"
        '
        'user평가표정보조회
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.sprInfo)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.pnlInfoTop)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "user평가표정보조회"
        Me.Size = New System.Drawing.Size(475, 288)
        CType(Me.sprInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_혈압, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_MMSE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_HbA1c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_체중, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_체온, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_BST, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_통증, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_몸무게, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_키, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_산소포화도, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_산소, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_Sheet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_Sheet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_Sheet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_Sheet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_Sheet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_Sheet7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_Sheet8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_Sheet9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_Sheet10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_Sheet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_Sheet12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprInfo_Sheet13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.pnlInfoTop.ResumeLayout(False)
        Me.pnlInfoTop.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
