Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWardIOSheet
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim FlatFocusIndicatorRenderer11 As FarPoint.Win.Spread.FlatFocusIndicatorRenderer = New FarPoint.Win.Spread.FlatFocusIndicatorRenderer()
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim BevelBorder1 As FarPoint.Win.BevelBorder = New FarPoint.Win.BevelBorder(FarPoint.Win.BevelBorderType.Raised, System.Drawing.SystemColors.ControlLightLight, System.Drawing.Color.Blue, 1, False, False, True, False)
        Dim BevelBorder2 As FarPoint.Win.BevelBorder = New FarPoint.Win.BevelBorder(FarPoint.Win.BevelBorderType.Raised, System.Drawing.SystemColors.ControlLightLight, System.Drawing.Color.Blue, 1, False, False, True, False)
        Dim BevelBorder3 As FarPoint.Win.BevelBorder = New FarPoint.Win.BevelBorder(FarPoint.Win.BevelBorderType.Raised, System.Drawing.SystemColors.ControlLightLight, System.Drawing.Color.Blue, 1, False, False, True, False)
        Dim BevelBorder4 As FarPoint.Win.BevelBorder = New FarPoint.Win.BevelBorder(FarPoint.Win.BevelBorderType.Raised, System.Drawing.SystemColors.ControlLightLight, System.Drawing.Color.Blue, 1, False, False, True, False)
        Dim BevelBorder5 As FarPoint.Win.BevelBorder = New FarPoint.Win.BevelBorder(FarPoint.Win.BevelBorderType.Raised, System.Drawing.SystemColors.ControlLightLight, System.Drawing.Color.Blue, 1, False, False, True, False)
        Dim BevelBorder6 As FarPoint.Win.BevelBorder = New FarPoint.Win.BevelBorder(FarPoint.Win.BevelBorderType.Raised, System.Drawing.SystemColors.ControlLightLight, System.Drawing.Color.Blue, 1, False, False, True, False)
        Dim BevelBorder7 As FarPoint.Win.BevelBorder = New FarPoint.Win.BevelBorder(FarPoint.Win.BevelBorderType.Raised, System.Drawing.SystemColors.ControlLightLight, System.Drawing.Color.Blue, 1, False, False, True, False)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWardIOSheet))
        Me.sprNs = New FarPoint.Win.Spread.FpSpread()
        Me.sprNs_간호기록 = New FarPoint.Win.Spread.SheetView()
        CType(Me.sprNs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprNs_간호기록, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sprNs
        '
        Me.sprNs.AccessibleDescription = "sprNs, I/O Sheet, Row 0, Column 0, "
        Me.sprNs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprNs.FocusRenderer = FlatFocusIndicatorRenderer11
        Me.sprNs.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprNs.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprNs.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprNs.HorizontalScrollBar.TabIndex = 152
        Me.sprNs.Location = New System.Drawing.Point(0, 0)
        Me.sprNs.Name = "sprNs"
        Me.sprNs.RetainSelectionBlock = False
        Me.sprNs.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprNs_간호기록})
        Me.sprNs.Size = New System.Drawing.Size(854, 645)
        Me.sprNs.Skin = FarPoint.Win.Spread.DefaultSpreadSkins.Office2016White
        Me.sprNs.TabIndex = 12
        Me.sprNs.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.Always
        Me.sprNs.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprNs.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sprNs.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        Me.sprNs.VerticalScrollBar.TabIndex = 153
        '
        'sprNs_간호기록
        '
        Me.sprNs_간호기록.Reset()
        Me.sprNs_간호기록.SheetName = "IO Sheet"
        Me.sprNs_간호기록.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprNs_간호기록.ColumnCount = 27
        Me.sprNs_간호기록.ColumnHeader.RowCount = 4
        Me.sprNs_간호기록.RowCount = 0
        Me.sprNs_간호기록.RowHeader.ColumnCount = 0
        Me.sprNs_간호기록.ActiveColumnIndex = -1
        Me.sprNs_간호기록.ActiveRowIndex = -1
        Me.sprNs_간호기록.ColumnFooter.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprNs_간호기록.ColumnFooter.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprNs_간호기록.ColumnFooter.DefaultStyle.Parent = "ColumnFooterFlatOffice2016White"
        Me.sprNs_간호기록.ColumnFooter.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprNs_간호기록.ColumnFooterSheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprNs_간호기록.ColumnFooterSheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprNs_간호기록.ColumnFooterSheetCornerStyle.Parent = "CornerFooterFlatOffice2016White"
        Me.sprNs_간호기록.ColumnFooterSheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 0).RowSpan = 4
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 0).Value = "일자"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 1).RowSpan = 4
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 1).Value = "구" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "분"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 2).RowSpan = 4
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 2).Value = "시간"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 3).Border = BevelBorder1
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 3).RowSpan = 4
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 3).Value = "작성자"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 4).Border = BevelBorder2
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 4).ColumnSpan = 12
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 4).Value = "intake"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 16).Border = BevelBorder3
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 16).ColumnSpan = 6
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 21).Border = BevelBorder4
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 22).RowSpan = 4
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 22).Value = "Username"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 23).RowSpan = 4
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 23).Value = "Auto"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 24).RowSpan = 4
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 24).Value = "입력일시"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 25).RowSpan = 4
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 25).Value = "일괄"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 26).RowSpan = 4
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(0, 26).Value = "일괄입력 시간"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 4).ColumnSpan = 7
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 4).Value = "Oral/ L-tube"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 11).ColumnSpan = 3
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 11).RowSpan = 2
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 11).Value = "Fluid"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 14).Border = BevelBorder5
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 14).ColumnSpan = 2
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 14).RowSpan = 2
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 14).Value = "Total"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 16).ColumnSpan = 2
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 16).RowSpan = 2
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 16).Value = "Urine"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 18).RowSpan = 3
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 18).Value = "Stool"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 19).RowSpan = 3
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 19).Value = "Vomit"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 20).RowSpan = 3
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 20).Value = "Etc."
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 21).Border = BevelBorder6
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 21).RowSpan = 3
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(1, 21).Value = "Total"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(2, 4).RowSpan = 2
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(2, 4).Value = "O/L"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(2, 5).ColumnSpan = 2
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(2, 5).Value = "Diet"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(2, 7).Value = "Water"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(2, 8).ColumnSpan = 3
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(2, 8).Value = "Etc"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(3, 5).Value = "g"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(3, 6).Value = "kcal"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(3, 7).Value = "cc"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(3, 8).Value = "내용"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(3, 9).Value = "cc"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(3, 10).Value = "kcal"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(3, 11).Value = "종류"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(3, 12).Value = "cc"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(3, 13).Value = "kcal"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(3, 14).Value = "cc"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(3, 15).Border = BevelBorder7
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(3, 15).Value = "kcal"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(3, 16).Value = "횟수"
        Me.sprNs_간호기록.ColumnHeader.Cells.Get(3, 17).Value = "cc"
        Me.sprNs_간호기록.ColumnHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprNs_간호기록.ColumnHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprNs_간호기록.ColumnHeader.DefaultStyle.Parent = "ColumnHeaderFlatOffice2016White"
        Me.sprNs_간호기록.ColumnHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprNs_간호기록.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(0).Locked = True
        Me.sprNs_간호기록.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(0).Width = 76.0!
        Me.sprNs_간호기록.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(1).Locked = True
        Me.sprNs_간호기록.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(1).Width = 22.0!
        Me.sprNs_간호기록.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(2).Locked = True
        Me.sprNs_간호기록.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(2).Width = 42.0!
        Me.sprNs_간호기록.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(3).Locked = True
        Me.sprNs_간호기록.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(3).Width = 44.0!
        Me.sprNs_간호기록.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(4).Locked = True
        Me.sprNs_간호기록.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(4).Width = 31.0!
        Me.sprNs_간호기록.Columns.Get(5).BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.sprNs_간호기록.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNs_간호기록.Columns.Get(5).Label = "g"
        Me.sprNs_간호기록.Columns.Get(5).Locked = True
        Me.sprNs_간호기록.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(5).Width = 49.0!
        Me.sprNs_간호기록.Columns.Get(6).BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.sprNs_간호기록.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNs_간호기록.Columns.Get(6).Label = "kcal"
        Me.sprNs_간호기록.Columns.Get(6).Locked = True
        Me.sprNs_간호기록.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(6).Width = 49.0!
        Me.sprNs_간호기록.Columns.Get(7).BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.sprNs_간호기록.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNs_간호기록.Columns.Get(7).Label = "cc"
        Me.sprNs_간호기록.Columns.Get(7).Locked = True
        Me.sprNs_간호기록.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(7).Width = 49.0!
        Me.sprNs_간호기록.Columns.Get(8).BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.sprNs_간호기록.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNs_간호기록.Columns.Get(8).Label = "내용"
        Me.sprNs_간호기록.Columns.Get(8).Locked = True
        Me.sprNs_간호기록.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(8).Width = 64.0!
        Me.sprNs_간호기록.Columns.Get(9).BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.sprNs_간호기록.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNs_간호기록.Columns.Get(9).Label = "cc"
        Me.sprNs_간호기록.Columns.Get(9).Locked = True
        Me.sprNs_간호기록.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(9).Width = 49.0!
        Me.sprNs_간호기록.Columns.Get(10).BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.sprNs_간호기록.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNs_간호기록.Columns.Get(10).Label = "kcal"
        Me.sprNs_간호기록.Columns.Get(10).Locked = True
        Me.sprNs_간호기록.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(10).Width = 49.0!
        Me.sprNs_간호기록.Columns.Get(11).BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.sprNs_간호기록.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNs_간호기록.Columns.Get(11).Label = "종류"
        Me.sprNs_간호기록.Columns.Get(11).Locked = True
        Me.sprNs_간호기록.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(11).Width = 64.0!
        Me.sprNs_간호기록.Columns.Get(12).BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.sprNs_간호기록.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNs_간호기록.Columns.Get(12).Label = "cc"
        Me.sprNs_간호기록.Columns.Get(12).Locked = True
        Me.sprNs_간호기록.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(12).Width = 49.0!
        Me.sprNs_간호기록.Columns.Get(13).BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.sprNs_간호기록.Columns.Get(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNs_간호기록.Columns.Get(13).Label = "kcal"
        Me.sprNs_간호기록.Columns.Get(13).Locked = True
        Me.sprNs_간호기록.Columns.Get(13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(13).Width = 49.0!
        Me.sprNs_간호기록.Columns.Get(14).BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.sprNs_간호기록.Columns.Get(14).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNs_간호기록.Columns.Get(14).Label = "cc"
        Me.sprNs_간호기록.Columns.Get(14).Locked = True
        Me.sprNs_간호기록.Columns.Get(14).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(14).Width = 49.0!
        Me.sprNs_간호기록.Columns.Get(15).BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.sprNs_간호기록.Columns.Get(15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNs_간호기록.Columns.Get(15).Label = "kcal"
        Me.sprNs_간호기록.Columns.Get(15).Locked = True
        Me.sprNs_간호기록.Columns.Get(15).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(15).Width = 49.0!
        Me.sprNs_간호기록.Columns.Get(16).BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.sprNs_간호기록.Columns.Get(16).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNs_간호기록.Columns.Get(16).Label = "횟수"
        Me.sprNs_간호기록.Columns.Get(16).Locked = True
        Me.sprNs_간호기록.Columns.Get(16).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(16).Width = 32.0!
        Me.sprNs_간호기록.Columns.Get(17).BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.sprNs_간호기록.Columns.Get(17).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNs_간호기록.Columns.Get(17).Label = "cc"
        Me.sprNs_간호기록.Columns.Get(17).Locked = True
        Me.sprNs_간호기록.Columns.Get(17).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(17).Width = 49.0!
        Me.sprNs_간호기록.Columns.Get(18).BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.sprNs_간호기록.Columns.Get(18).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNs_간호기록.Columns.Get(18).Locked = True
        Me.sprNs_간호기록.Columns.Get(18).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(18).Width = 49.0!
        Me.sprNs_간호기록.Columns.Get(19).BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.sprNs_간호기록.Columns.Get(19).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNs_간호기록.Columns.Get(19).Locked = True
        Me.sprNs_간호기록.Columns.Get(19).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(19).Width = 49.0!
        Me.sprNs_간호기록.Columns.Get(20).BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.sprNs_간호기록.Columns.Get(20).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNs_간호기록.Columns.Get(20).Locked = True
        Me.sprNs_간호기록.Columns.Get(20).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(20).Width = 49.0!
        Me.sprNs_간호기록.Columns.Get(21).BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.sprNs_간호기록.Columns.Get(21).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.sprNs_간호기록.Columns.Get(21).Locked = True
        Me.sprNs_간호기록.Columns.Get(21).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(21).Width = 49.0!
        Me.sprNs_간호기록.Columns.Get(22).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNs_간호기록.Columns.Get(22).Locked = True
        Me.sprNs_간호기록.Columns.Get(22).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(22).Width = 65.0!
        Me.sprNs_간호기록.Columns.Get(23).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(23).Locked = True
        Me.sprNs_간호기록.Columns.Get(23).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(23).Width = 48.0!
        Me.sprNs_간호기록.Columns.Get(24).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(24).Locked = True
        Me.sprNs_간호기록.Columns.Get(24).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(24).Width = 120.0!
        Me.sprNs_간호기록.Columns.Get(25).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(25).Locked = True
        Me.sprNs_간호기록.Columns.Get(25).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(25).Width = 36.0!
        Me.sprNs_간호기록.Columns.Get(26).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(26).Locked = True
        Me.sprNs_간호기록.Columns.Get(26).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNs_간호기록.Columns.Get(26).Width = 66.0!
        Me.sprNs_간호기록.DisplayZero = False
        Me.sprNs_간호기록.FilterBar.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprNs_간호기록.FilterBar.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprNs_간호기록.FilterBar.DefaultStyle.Parent = "FilterBarFlatOffice2016White"
        Me.sprNs_간호기록.FilterBar.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprNs_간호기록.FilterBarHeaderStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprNs_간호기록.FilterBarHeaderStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprNs_간호기록.FilterBarHeaderStyle.Parent = "FilterBarHeaderFlatOffice2016White"
        Me.sprNs_간호기록.FilterBarHeaderStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprNs_간호기록.RowHeader.Columns.Default.Resizable = False
        Me.sprNs_간호기록.RowHeader.DefaultStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprNs_간호기록.RowHeader.DefaultStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprNs_간호기록.RowHeader.DefaultStyle.Parent = "RowHeaderFlatOffice2016White"
        Me.sprNs_간호기록.RowHeader.DefaultStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprNs_간호기록.Rows.Default.Height = 18.0!
        Me.sprNs_간호기록.SheetCornerStyle.HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprNs_간호기록.SheetCornerStyle.NoteIndicatorColor = System.Drawing.Color.Red
        Me.sprNs_간호기록.SheetCornerStyle.Parent = "CornerHeaderFlatOffice2016White"
        Me.sprNs_간호기록.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.sprNs_간호기록.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'frmWardIOSheet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(854, 645)
        Me.Controls.Add(Me.sprNs)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmWardIOSheet"
        Me.Text = "I/O Sheet"
        CType(Me.sprNs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprNs_간호기록, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sprNs As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprNs_간호기록 As FarPoint.Win.Spread.SheetView
End Class
End Namespace
