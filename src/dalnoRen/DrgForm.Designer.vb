Namespace dalnoRen
Partial Class DrgForm
    Inherits DevComponents.DotNetBar.OfficeForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.UserResizeControl1 = New UserResizeControl.UserResizeControl()
        Me.pnlBody = New System.Windows.Forms.Panel()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.lblTeYmd = New DevComponents.DotNetBar.LabelX()
        Me.LabelX39 = New DevComponents.DotNetBar.LabelX()
        Me.pnlValue = New DevComponents.DotNetBar.PanelEx()
        Me.pnlEtc = New System.Windows.Forms.Panel()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX()
        Me.AddCodeCombo1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.cmbExceptIndex = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.AddCodeCombo2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX40 = New DevComponents.DotNetBar.LabelX()
        Me.AddCodeCombo3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.lblDRGName = New DevComponents.DotNetBar.LabelX()
        Me.LabelX36 = New DevComponents.DotNetBar.LabelX()
        Me.AddCodeCombo5 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.txtWeight = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AddCodeCombo4 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX()
        Me.txtDRGCode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtRespiration = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX()
        Me.chkGasan1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkGasan3 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.chkGasan2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.PanelFour = New System.Windows.Forms.Panel()
        Me.txt4_2_Reason = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel10 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.opt42_1 = New System.Windows.Forms.RadioButton()
        Me.opt42_0 = New System.Windows.Forms.RadioButton()
        Me.LabelX48 = New DevComponents.DotNetBar.LabelX()
        Me.GroupLeft = New DevExpress.XtraEditors.GroupControl()
        Me.txt4_1_L_Reason = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX46 = New DevComponents.DotNetBar.LabelX()
        Me.txt4_1_L_Turbid = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX47 = New DevComponents.DotNetBar.LabelX()
        Me.GroupRight = New DevExpress.XtraEditors.GroupControl()
        Me.txt4_1_R_Reason = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX45 = New DevComponents.DotNetBar.LabelX()
        Me.txt4_1_R_Turbid = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.pnlForm = New System.Windows.Forms.Panel()
        Me.LabelX68 = New DevComponents.DotNetBar.LabelX()
        Me.dtpOpYmd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.chkNotSimya = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.dtpOpTime = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.chkNotGonghyu = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.txtNurse = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.pnlB1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.opt11_1 = New System.Windows.Forms.RadioButton()
        Me.opt11_0 = New System.Windows.Forms.RadioButton()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.opt111_3 = New System.Windows.Forms.RadioButton()
        Me.opt111_2 = New System.Windows.Forms.RadioButton()
        Me.opt111_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.opt211_1 = New System.Windows.Forms.RadioButton()
        Me.opt211_0 = New System.Windows.Forms.RadioButton()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.opt212_1 = New System.Windows.Forms.RadioButton()
        Me.opt212_0 = New System.Windows.Forms.RadioButton()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.opt213_1 = New System.Windows.Forms.RadioButton()
        Me.opt213_0 = New System.Windows.Forms.RadioButton()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.opt214_1 = New System.Windows.Forms.RadioButton()
        Me.opt214_0 = New System.Windows.Forms.RadioButton()
        Me.picSign = New System.Windows.Forms.PictureBox()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.lblSign = New DevComponents.DotNetBar.LabelX()
        Me.cmb214_1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.GroupPanel16 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.opt326_1 = New System.Windows.Forms.RadioButton()
        Me.opt326_0 = New System.Windows.Forms.RadioButton()
        Me.cmb214_2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel6 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.opt22_1 = New System.Windows.Forms.RadioButton()
        Me.opt22_0 = New System.Windows.Forms.RadioButton()
        Me.GroupPanel15 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.opt325_1 = New System.Windows.Forms.RadioButton()
        Me.opt325_0 = New System.Windows.Forms.RadioButton()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel7 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.opt23_1 = New System.Windows.Forms.RadioButton()
        Me.opt23_0 = New System.Windows.Forms.RadioButton()
        Me.GroupPanel14 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.opt324_1 = New System.Windows.Forms.RadioButton()
        Me.opt324_0 = New System.Windows.Forms.RadioButton()
        Me.cmb23_1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.cmb23_2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.GroupPanel13 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.opt323_1 = New System.Windows.Forms.RadioButton()
        Me.opt323_0 = New System.Windows.Forms.RadioButton()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel8 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.opt24_1 = New System.Windows.Forms.RadioButton()
        Me.opt24_0 = New System.Windows.Forms.RadioButton()
        Me.GroupPanel12 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.opt322_1 = New System.Windows.Forms.RadioButton()
        Me.opt322_0 = New System.Windows.Forms.RadioButton()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel11 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.opt321_1 = New System.Windows.Forms.RadioButton()
        Me.opt321_0 = New System.Windows.Forms.RadioButton()
        Me.GroupPanel9 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.opt31_1 = New System.Windows.Forms.RadioButton()
        Me.opt31_0 = New System.Windows.Forms.RadioButton()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.pnl31 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.opt311_4 = New System.Windows.Forms.RadioButton()
        Me.opt311_3 = New System.Windows.Forms.RadioButton()
        Me.opt311_2 = New System.Windows.Forms.RadioButton()
        Me.opt311_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.dtpYmd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.lblByungSil = New DevComponents.DotNetBar.LabelX()
        Me.lblStartYmd = New DevComponents.DotNetBar.LabelX()
        Me.lblIbymd = New DevComponents.DotNetBar.LabelX()
        Me.lblJumin = New DevComponents.DotNetBar.LabelX()
        Me.lblNai = New DevComponents.DotNetBar.LabelX()
        Me.lblSex = New DevComponents.DotNetBar.LabelX()
        Me.lblSuname = New DevComponents.DotNetBar.LabelX()
        Me.lblYuhyung = New DevComponents.DotNetBar.LabelX()
        Me.lblChart = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.txtSuname = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtChart = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.sprIbList = New FarPoint.Win.Spread.FpSpread()
        Me.sprIbList_입원리스트 = New FarPoint.Win.Spread.SheetView()
        Me.sprIbList_장기요양점검표 = New FarPoint.Win.Spread.SheetView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.cBar = New DevComponents.DotNetBar.Controls.CircularProgress()
        Me.cmbDong = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.cmbMm = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.cmbYy = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.Splitter2 = New System.Windows.Forms.Splitter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.sprSK = New FarPoint.Win.Spread.FpSpread()
        Me.sprSK_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.lblHistory = New DevComponents.DotNetBar.LabelX()
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnForm = New DevComponents.DotNetBar.ButtonX()
        Me.btnFormList = New DevComponents.DotNetBar.ButtonItem()
        Me.btnNS = New DevComponents.DotNetBar.ButtonX()
        Me.btnSave = New DevComponents.DotNetBar.ButtonX()
        Me.btnDelete = New DevComponents.DotNetBar.ButtonX()
        Me.btnCancel = New DevComponents.DotNetBar.ButtonX()
        Me.btnPrint = New DevComponents.DotNetBar.ButtonX()
        Me.btnPrtSet = New DevComponents.DotNetBar.ButtonX()
        Me.btnExit = New DevComponents.DotNetBar.ButtonX()
        Me.ValidationHighlighter = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.pnlBody.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        Me.pnlValue.SuspendLayout()
        Me.pnlEtc.SuspendLayout()
        Me.PanelFour.SuspendLayout()
        Me.GroupPanel10.SuspendLayout()
        CType(Me.GroupLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupLeft.SuspendLayout()
        CType(Me.GroupRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupRight.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        CType(Me.dtpOpYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpOpTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlB1.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        CType(Me.picSign, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel16.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        Me.GroupPanel15.SuspendLayout()
        Me.GroupPanel7.SuspendLayout()
        Me.GroupPanel14.SuspendLayout()
        Me.GroupPanel13.SuspendLayout()
        Me.GroupPanel8.SuspendLayout()
        Me.GroupPanel12.SuspendLayout()
        Me.GroupPanel11.SuspendLayout()
        Me.GroupPanel9.SuspendLayout()
        Me.pnl31.SuspendLayout()
        CType(Me.dtpYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx2.SuspendLayout()
        CType(Me.sprIbList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprIbList_입원리스트, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprIbList_장기요양점검표, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.sprSK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprSK_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'UserResizeControl1
        '
        Me.UserResizeControl1._Combobox_DropDownWidth = True
        Me.UserResizeControl1._MaxLength_Replace_ToByte = False
        Me.UserResizeControl1._SelectAllOption = True
        Me.UserResizeControl1._Spread_DropDownWidth = False
        Me.UserResizeControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserResizeControl1.Enabled = False
        Me.UserResizeControl1.Location = New System.Drawing.Point(0, 0)
        Me.UserResizeControl1.Name = "UserResizeControl1"
        Me.UserResizeControl1.Parent_Form = Me
        Me.UserResizeControl1.Size = New System.Drawing.Size(1264, 966)
        Me.UserResizeControl1.TabIndex = 0
        Me.UserResizeControl1.TabStop = false
        Me.UserResizeControl1.TopLevelSize = New System.Drawing.Size(1264, 966)
        Me.UserResizeControl1.UseCtrlResize = true
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.PanelEx3)
        Me.pnlBody.Controls.Add(Me.Splitter1)
        Me.pnlBody.Controls.Add(Me.PanelEx2)
        Me.pnlBody.Controls.Add(Me.pnlTop)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.Location = New System.Drawing.Point(0, 0)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(1264, 966)
        Me.pnlBody.TabIndex = 64
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.Controls.Add(Me.lblTeYmd)
        Me.PanelEx3.Controls.Add(Me.LabelX39)
        Me.PanelEx3.Controls.Add(Me.pnlValue)
        Me.PanelEx3.Controls.Add(Me.dtpYmd)
        Me.PanelEx3.Controls.Add(Me.lblByungSil)
        Me.PanelEx3.Controls.Add(Me.lblStartYmd)
        Me.PanelEx3.Controls.Add(Me.lblIbymd)
        Me.PanelEx3.Controls.Add(Me.lblJumin)
        Me.PanelEx3.Controls.Add(Me.lblNai)
        Me.PanelEx3.Controls.Add(Me.lblSex)
        Me.PanelEx3.Controls.Add(Me.lblSuname)
        Me.PanelEx3.Controls.Add(Me.lblYuhyung)
        Me.PanelEx3.Controls.Add(Me.lblChart)
        Me.PanelEx3.Controls.Add(Me.LabelX12)
        Me.PanelEx3.Controls.Add(Me.LabelX11)
        Me.PanelEx3.Controls.Add(Me.LabelX10)
        Me.PanelEx3.Controls.Add(Me.LabelX9)
        Me.PanelEx3.Controls.Add(Me.LabelX8)
        Me.PanelEx3.Controls.Add(Me.LabelX7)
        Me.PanelEx3.Controls.Add(Me.LabelX6)
        Me.PanelEx3.Controls.Add(Me.LabelX5)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx3.Location = New System.Drawing.Point(448, 33)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(816, 933)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 73
        Me.PanelEx3.Tag = "-c"
        '
        'lblTeYmd
        '
        Me.lblTeYmd.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.lblTeYmd.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblTeYmd.BackgroundStyle.BorderBottomWidth = 1
        Me.lblTeYmd.BackgroundStyle.BorderColor = System.Drawing.Color.Black
        Me.lblTeYmd.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblTeYmd.BackgroundStyle.BorderLeftWidth = 1
        Me.lblTeYmd.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblTeYmd.BackgroundStyle.BorderRightWidth = 1
        Me.lblTeYmd.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.lblTeYmd.BackgroundStyle.BorderTopWidth = 1
        Me.lblTeYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblTeYmd.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblTeYmd.Location = New System.Drawing.Point(566, 29)
        Me.lblTeYmd.Name = "lblTeYmd"
        Me.lblTeYmd.Size = New System.Drawing.Size(83, 21)
        Me.lblTeYmd.TabIndex = 31
        Me.lblTeYmd.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX39
        '
        Me.LabelX39.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX39.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX39.Location = New System.Drawing.Point(512, 29)
        Me.LabelX39.Name = "LabelX39"
        Me.LabelX39.Size = New System.Drawing.Size(55, 21)
        Me.LabelX39.TabIndex = 30
        Me.LabelX39.Text = "퇴원일자"
        Me.LabelX39.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'pnlValue
        '
        Me.pnlValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlValue.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlValue.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlValue.Controls.Add(Me.pnlEtc)
        Me.pnlValue.Controls.Add(Me.PanelFour)
        Me.pnlValue.Controls.Add(Me.pnlForm)
        Me.pnlValue.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlValue.Location = New System.Drawing.Point(0, 56)
        Me.pnlValue.Name = "pnlValue"
        Me.pnlValue.Size = New System.Drawing.Size(816, 877)
        Me.pnlValue.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlValue.Style.BackColor1.Color = System.Drawing.Color.White
        Me.pnlValue.Style.BackColor2.Color = System.Drawing.Color.White
        Me.pnlValue.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlValue.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.pnlValue.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.pnlValue.Style.GradientAngle = 90
        Me.pnlValue.TabIndex = 26
        '
        'pnlEtc
        '
        Me.pnlEtc.Controls.Add(Me.LabelX34)
        Me.pnlEtc.Controls.Add(Me.LabelX35)
        Me.pnlEtc.Controls.Add(Me.AddCodeCombo1)
        Me.pnlEtc.Controls.Add(Me.cmbExceptIndex)
        Me.pnlEtc.Controls.Add(Me.AddCodeCombo2)
        Me.pnlEtc.Controls.Add(Me.LabelX40)
        Me.pnlEtc.Controls.Add(Me.AddCodeCombo3)
        Me.pnlEtc.Controls.Add(Me.lblDRGName)
        Me.pnlEtc.Controls.Add(Me.LabelX36)
        Me.pnlEtc.Controls.Add(Me.AddCodeCombo5)
        Me.pnlEtc.Controls.Add(Me.txtWeight)
        Me.pnlEtc.Controls.Add(Me.AddCodeCombo4)
        Me.pnlEtc.Controls.Add(Me.LabelX37)
        Me.pnlEtc.Controls.Add(Me.txtDRGCode)
        Me.pnlEtc.Controls.Add(Me.txtRespiration)
        Me.pnlEtc.Controls.Add(Me.LabelX38)
        Me.pnlEtc.Controls.Add(Me.chkGasan1)
        Me.pnlEtc.Controls.Add(Me.chkGasan3)
        Me.pnlEtc.Controls.Add(Me.chkGasan2)
        Me.pnlEtc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlEtc.Location = New System.Drawing.Point(0, 688)
        Me.pnlEtc.Name = "pnlEtc"
        Me.pnlEtc.Size = New System.Drawing.Size(816, 189)
        Me.pnlEtc.TabIndex = 122
        '
        'LabelX34
        '
        Me.LabelX34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX34.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.LabelX34.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX34.FontBold = true
        Me.LabelX34.ForeColor = System.Drawing.Color.Blue
        Me.LabelX34.Location = New System.Drawing.Point(8, 6)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(813, 16)
        Me.LabelX34.TabIndex = 100
        Me.LabelX34.Text = "  ♣. 기타 DRG관련 등록사항"
        '
        'LabelX35
        '
        Me.LabelX35.BackColor = System.Drawing.Color.Transparent
        Me.LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX35.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX35.Location = New System.Drawing.Point(27, 28)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(116, 21)
        Me.LabelX35.TabIndex = 101
        Me.LabelX35.Text = "1) 부가코드(1~5)"
        '
        'cmbAddCode_1
        '
        Me.AddCodeCombo1.DisplayMember = "Text"
        Me.AddCodeCombo1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.AddCodeCombo1.FormattingEnabled = true
        Me.AddCodeCombo1.ItemHeight = 16
        Me.AddCodeCombo1.Location = New System.Drawing.Point(210, 28)
        Me.AddCodeCombo1.Name = "cmbAddCode_1"
        Me.AddCodeCombo1.Size = New System.Drawing.Size(120, 22)
        Me.AddCodeCombo1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AddCodeCombo1.TabIndex = 102
        '
        'cmbExceptIndex
        '
        Me.cmbExceptIndex.DisplayMember = "Text"
        Me.cmbExceptIndex.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbExceptIndex.FormattingEnabled = true
        Me.cmbExceptIndex.ItemHeight = 16
        Me.cmbExceptIndex.Location = New System.Drawing.Point(210, 135)
        Me.cmbExceptIndex.Name = "cmbExceptIndex"
        Me.cmbExceptIndex.Size = New System.Drawing.Size(246, 22)
        Me.cmbExceptIndex.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbExceptIndex.TabIndex = 119
        '
        'cmbAddCode_2
        '
        Me.AddCodeCombo2.DisplayMember = "Text"
        Me.AddCodeCombo2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.AddCodeCombo2.FormattingEnabled = true
        Me.AddCodeCombo2.ItemHeight = 16
        Me.AddCodeCombo2.Location = New System.Drawing.Point(331, 28)
        Me.AddCodeCombo2.Name = "cmbAddCode_2"
        Me.AddCodeCombo2.Size = New System.Drawing.Size(120, 22)
        Me.AddCodeCombo2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AddCodeCombo2.TabIndex = 103
        '
        'LabelX40
        '
        Me.LabelX40.AutoSize = true
        Me.LabelX40.BackColor = System.Drawing.Color.Transparent
        Me.LabelX40.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX40.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX40.Location = New System.Drawing.Point(27, 138)
        Me.LabelX40.Name = "LabelX40"
        Me.LabelX40.Size = New System.Drawing.Size(152, 18)
        Me.LabelX40.TabIndex = 118
        Me.LabelX40.Text = "인공수정체 제외금액 유형"
        '
        'cmbAddCode_3
        '
        Me.AddCodeCombo3.DisplayMember = "Text"
        Me.AddCodeCombo3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.AddCodeCombo3.FormattingEnabled = true
        Me.AddCodeCombo3.ItemHeight = 16
        Me.AddCodeCombo3.Location = New System.Drawing.Point(462, 28)
        Me.AddCodeCombo3.Name = "cmbAddCode_3"
        Me.AddCodeCombo3.Size = New System.Drawing.Size(120, 22)
        Me.AddCodeCombo3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AddCodeCombo3.TabIndex = 104
        '
        'lblDRGName
        '
        Me.lblDRGName.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblDRGName.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblDRGName.ForeColor = System.Drawing.Color.Blue
        Me.lblDRGName.Location = New System.Drawing.Point(158, 161)
        Me.lblDRGName.Name = "lblDRGName"
        Me.lblDRGName.Size = New System.Drawing.Size(651, 19)
        Me.lblDRGName.TabIndex = 116
        '
        'LabelX36
        '
        Me.LabelX36.BackColor = System.Drawing.Color.Transparent
        Me.LabelX36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX36.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX36.Location = New System.Drawing.Point(27, 54)
        Me.LabelX36.Name = "LabelX36"
        Me.LabelX36.Size = New System.Drawing.Size(177, 21)
        Me.LabelX36.TabIndex = 105
        Me.LabelX36.Text = "2) 입원시체중(g)-만1세미만"
        '
        'cmbAddCode_5
        '
        Me.AddCodeCombo5.DisplayMember = "Text"
        Me.AddCodeCombo5.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.AddCodeCombo5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AddCodeCombo5.FormattingEnabled = true
        Me.AddCodeCombo5.ItemHeight = 16
        Me.AddCodeCombo5.Location = New System.Drawing.Point(635, 53)
        Me.AddCodeCombo5.Name = "cmbAddCode_5"
        Me.AddCodeCombo5.Size = New System.Drawing.Size(145, 22)
        Me.AddCodeCombo5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AddCodeCombo5.TabIndex = 115
        Me.AddCodeCombo5.Visible = false
        '
        'txtWeight
        '
        Me.txtWeight.Border.Class = "TextBoxBorder"
        Me.txtWeight.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtWeight.Location = New System.Drawing.Point(210, 54)
        Me.txtWeight.Name = "txtWeight"
        Me.txtWeight.PreventEnterBeep = true
        Me.txtWeight.Size = New System.Drawing.Size(50, 21)
        Me.txtWeight.TabIndex = 106
        Me.txtWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbAddCode_4
        '
        Me.AddCodeCombo4.DisplayMember = "Text"
        Me.AddCodeCombo4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.AddCodeCombo4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AddCodeCombo4.FormattingEnabled = true
        Me.AddCodeCombo4.ItemHeight = 16
        Me.AddCodeCombo4.Location = New System.Drawing.Point(635, 28)
        Me.AddCodeCombo4.Name = "cmbAddCode_4"
        Me.AddCodeCombo4.Size = New System.Drawing.Size(145, 22)
        Me.AddCodeCombo4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AddCodeCombo4.TabIndex = 114
        Me.AddCodeCombo4.Visible = false
        '
        'LabelX37
        '
        Me.LabelX37.BackColor = System.Drawing.Color.Transparent
        Me.LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX37.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX37.Location = New System.Drawing.Point(309, 54)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(200, 20)
        Me.LabelX37.TabIndex = 107
        Me.LabelX37.Text = "3) 인공호흡시간(hour)-만1세미만"
        '
        'txtDRGCode
        '
        Me.txtDRGCode.Border.Class = "TextBoxBorder"
        Me.txtDRGCode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDRGCode.Location = New System.Drawing.Point(88, 161)
        Me.txtDRGCode.Name = "txtDRGCode"
        Me.txtDRGCode.PreventEnterBeep = true
        Me.txtDRGCode.Size = New System.Drawing.Size(64, 21)
        Me.txtDRGCode.TabIndex = 113
        '
        'txtRespiration
        '
        Me.txtRespiration.Border.Class = "TextBoxBorder"
        Me.txtRespiration.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtRespiration.Location = New System.Drawing.Point(514, 54)
        Me.txtRespiration.Name = "txtRespiration"
        Me.txtRespiration.PreventEnterBeep = true
        Me.txtRespiration.Size = New System.Drawing.Size(50, 21)
        Me.txtRespiration.TabIndex = 108
        Me.txtRespiration.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelX38
        '
        Me.LabelX38.BackColor = System.Drawing.Color.Transparent
        Me.LabelX38.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX38.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX38.ForeColor = System.Drawing.Color.Blue
        Me.LabelX38.Location = New System.Drawing.Point(27, 161)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(57, 21)
        Me.LabelX38.TabIndex = 112
        Me.LabelX38.Text = "DRG코드"
        '
        'chkGasan1
        '
        Me.chkGasan1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkGasan1.Location = New System.Drawing.Point(27, 78)
        Me.chkGasan1.Name = "chkGasan1"
        Me.chkGasan1.Size = New System.Drawing.Size(623, 32)
        Me.chkGasan1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkGasan1.TabIndex = 109
        Me.chkGasan1.Text = "산부인과 가산점수( `복강경을 이용한 기타 자궁수술(악성종양제외)`,`기타 자궁 수술(악성종양제외)`,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                           `복강경을 이용한 자궁 부속기 수술(악성종양제외)`,`자궁부속기 수술(악성종양제외)` )"
        Me.chkGasan1.TextColor = System.Drawing.Color.Blue
        '
        'chkGasan3
        '
        Me.chkGasan3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkGasan3.Location = New System.Drawing.Point(223, 111)
        Me.chkGasan3.Name = "chkGasan3"
        Me.chkGasan3.Size = New System.Drawing.Size(237, 21)
        Me.chkGasan3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkGasan3.TabIndex = 111
        Me.chkGasan3.Text = "(산부인과)다빈치 로봇을 이용한 수술"
        Me.chkGasan3.TextColor = System.Drawing.Color.Blue
        '
        'chkGasan2
        '
        Me.chkGasan2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkGasan2.Location = New System.Drawing.Point(27, 111)
        Me.chkGasan2.Name = "chkGasan2"
        Me.chkGasan2.Size = New System.Drawing.Size(187, 21)
        Me.chkGasan2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkGasan2.TabIndex = 110
        Me.chkGasan2.Text = "복강경 수술중 개복하여 수술"
        Me.chkGasan2.TextColor = System.Drawing.Color.Blue
        '
        'pnl4
        '
        Me.PanelFour.Controls.Add(Me.txt4_2_Reason)
        Me.PanelFour.Controls.Add(Me.GroupPanel10)
        Me.PanelFour.Controls.Add(Me.LabelX48)
        Me.PanelFour.Controls.Add(Me.GroupLeft)
        Me.PanelFour.Controls.Add(Me.GroupRight)
        Me.PanelFour.Controls.Add(Me.LabelX43)
        Me.PanelFour.Controls.Add(Me.LabelX41)
        Me.PanelFour.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelFour.Location = New System.Drawing.Point(0, 522)
        Me.PanelFour.Name = "pnl4"
        Me.PanelFour.Size = New System.Drawing.Size(816, 166)
        Me.PanelFour.TabIndex = 121
        '
        'txt4_2_Reason
        '
        Me.txt4_2_Reason.Border.Class = "TextBoxBorder"
        Me.txt4_2_Reason.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txt4_2_Reason.Enabled = false
        Me.txt4_2_Reason.Location = New System.Drawing.Point(432, 138)
        Me.txt4_2_Reason.Name = "txt4_2_Reason"
        Me.txt4_2_Reason.PreventEnterBeep = true
        Me.txt4_2_Reason.Size = New System.Drawing.Size(376, 21)
        Me.txt4_2_Reason.TabIndex = 115
        '
        'GroupPanel10
        '
        Me.GroupPanel10.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel10.Controls.Add(Me.opt42_1)
        Me.GroupPanel10.Controls.Add(Me.opt42_0)
        Me.GroupPanel10.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel10.Location = New System.Drawing.Point(300, 138)
        Me.GroupPanel10.Name = "GroupPanel10"
        Me.GroupPanel10.Size = New System.Drawing.Size(123, 21)
        '
        '
        '
        Me.GroupPanel10.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel10.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel10.Style.BackColorGradientAngle = 90
        Me.GroupPanel10.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderBottomWidth = 1
        Me.GroupPanel10.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.GroupPanel10.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderLeftWidth = 1
        Me.GroupPanel10.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderRightWidth = 1
        Me.GroupPanel10.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderTopWidth = 1
        Me.GroupPanel10.Style.CornerDiameter = 4
        Me.GroupPanel10.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel10.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel10.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.GroupPanel10.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel10.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel10.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel10.TabIndex = 92
        '
        'opt42_1
        '
        Me.opt42_1.AutoSize = true
        Me.opt42_1.BackColor = System.Drawing.Color.Transparent
        Me.opt42_1.Location = New System.Drawing.Point(66, 0)
        Me.opt42_1.Name = "opt42_1"
        Me.opt42_1.Size = New System.Drawing.Size(47, 16)
        Me.opt42_1.TabIndex = 4
        Me.opt42_1.Text = "있음"
        Me.opt42_1.UseVisualStyleBackColor = false
        '
        'opt42_0
        '
        Me.opt42_0.AutoSize = true
        Me.opt42_0.BackColor = System.Drawing.Color.Transparent
        Me.opt42_0.Checked = true
        Me.opt42_0.Location = New System.Drawing.Point(3, 0)
        Me.opt42_0.Name = "opt42_0"
        Me.opt42_0.Size = New System.Drawing.Size(47, 16)
        Me.opt42_0.TabIndex = 3
        Me.opt42_0.TabStop = true
        Me.opt42_0.Text = "없음"
        Me.opt42_0.UseVisualStyleBackColor = false
        '
        'LabelX48
        '
        Me.LabelX48.BackColor = System.Drawing.Color.Transparent
        Me.LabelX48.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX48.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX48.Location = New System.Drawing.Point(28, 139)
        Me.LabelX48.Name = "LabelX48"
        Me.LabelX48.Size = New System.Drawing.Size(258, 21)
        Me.LabelX48.TabIndex = 86
        Me.LabelX48.Text = "2. 주 증상의 일상생활수행능력에 대한 영향"
        '
        'grpL
        '
        Me.GroupLeft.Controls.Add(Me.txt4_1_L_Reason)
        Me.GroupLeft.Controls.Add(Me.LabelX46)
        Me.GroupLeft.Controls.Add(Me.txt4_1_L_Turbid)
        Me.GroupLeft.Controls.Add(Me.LabelX47)
        Me.GroupLeft.Location = New System.Drawing.Point(432, 50)
        Me.GroupLeft.Name = "grpL"
        Me.GroupLeft.Size = New System.Drawing.Size(377, 83)
        Me.GroupLeft.TabIndex = 85
        Me.GroupLeft.Text = "좌안"
        '
        'txt4_1_L_Reason
        '
        Me.txt4_1_L_Reason.Border.Class = "TextBoxBorder"
        Me.txt4_1_L_Reason.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txt4_1_L_Reason.Location = New System.Drawing.Point(66, 53)
        Me.txt4_1_L_Reason.Name = "txt4_1_L_Reason"
        Me.txt4_1_L_Reason.PreventEnterBeep = true
        Me.txt4_1_L_Reason.Size = New System.Drawing.Size(307, 22)
        Me.txt4_1_L_Reason.TabIndex = 116
        '
        'LabelX46
        '
        Me.LabelX46.BackColor = System.Drawing.Color.Transparent
        Me.LabelX46.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX46.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX46.Location = New System.Drawing.Point(6, 52)
        Me.LabelX46.Name = "LabelX46"
        Me.LabelX46.Size = New System.Drawing.Size(59, 21)
        Me.LabelX46.TabIndex = 115
        Me.LabelX46.Text = "없는 경우"
        '
        'txt4_1_L_Turbid
        '
        Me.txt4_1_L_Turbid.Border.Class = "TextBoxBorder"
        Me.txt4_1_L_Turbid.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txt4_1_L_Turbid.Location = New System.Drawing.Point(66, 27)
        Me.txt4_1_L_Turbid.Name = "txt4_1_L_Turbid"
        Me.txt4_1_L_Turbid.PreventEnterBeep = true
        Me.txt4_1_L_Turbid.Size = New System.Drawing.Size(307, 22)
        Me.txt4_1_L_Turbid.TabIndex = 114
        '
        'LabelX47
        '
        Me.LabelX47.BackColor = System.Drawing.Color.Transparent
        Me.LabelX47.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX47.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX47.Location = New System.Drawing.Point(6, 26)
        Me.LabelX47.Name = "LabelX47"
        Me.LabelX47.Size = New System.Drawing.Size(59, 21)
        Me.LabelX47.TabIndex = 83
        Me.LabelX47.Text = "있는 경우"
        '
        'grpR
        '
        Me.GroupRight.Controls.Add(Me.txt4_1_R_Reason)
        Me.GroupRight.Controls.Add(Me.LabelX45)
        Me.GroupRight.Controls.Add(Me.txt4_1_R_Turbid)
        Me.GroupRight.Controls.Add(Me.LabelX44)
        Me.GroupRight.Location = New System.Drawing.Point(50, 50)
        Me.GroupRight.Name = "grpR"
        Me.GroupRight.Size = New System.Drawing.Size(377, 83)
        Me.GroupRight.TabIndex = 84
        Me.GroupRight.Text = "우안"
        '
        'txt4_1_R_Reason
        '
        Me.txt4_1_R_Reason.Border.Class = "TextBoxBorder"
        Me.txt4_1_R_Reason.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txt4_1_R_Reason.Location = New System.Drawing.Point(66, 53)
        Me.txt4_1_R_Reason.Name = "txt4_1_R_Reason"
        Me.txt4_1_R_Reason.PreventEnterBeep = true
        Me.txt4_1_R_Reason.Size = New System.Drawing.Size(307, 22)
        Me.txt4_1_R_Reason.TabIndex = 116
        '
        'LabelX45
        '
        Me.LabelX45.BackColor = System.Drawing.Color.Transparent
        Me.LabelX45.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX45.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX45.Location = New System.Drawing.Point(6, 52)
        Me.LabelX45.Name = "LabelX45"
        Me.LabelX45.Size = New System.Drawing.Size(59, 21)
        Me.LabelX45.TabIndex = 115
        Me.LabelX45.Text = "없는 경우"
        '
        'txt4_1_R_Turbid
        '
        Me.txt4_1_R_Turbid.Border.Class = "TextBoxBorder"
        Me.txt4_1_R_Turbid.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txt4_1_R_Turbid.Location = New System.Drawing.Point(66, 27)
        Me.txt4_1_R_Turbid.Name = "txt4_1_R_Turbid"
        Me.txt4_1_R_Turbid.PreventEnterBeep = true
        Me.txt4_1_R_Turbid.Size = New System.Drawing.Size(307, 22)
        Me.txt4_1_R_Turbid.TabIndex = 114
        '
        'LabelX44
        '
        Me.LabelX44.BackColor = System.Drawing.Color.Transparent
        Me.LabelX44.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX44.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX44.Location = New System.Drawing.Point(6, 26)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(59, 21)
        Me.LabelX44.TabIndex = 83
        Me.LabelX44.Text = "있는 경우"
        '
        'LabelX43
        '
        Me.LabelX43.BackColor = System.Drawing.Color.Transparent
        Me.LabelX43.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX43.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX43.Location = New System.Drawing.Point(28, 28)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(258, 21)
        Me.LabelX43.TabIndex = 83
        Me.LabelX43.Text = "1. 수정체 혼탁의 정도(수술한 눈만 기재)"
        '
        'LabelX41
        '
        Me.LabelX41.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX41.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.LabelX41.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX41.FontBold = true
        Me.LabelX41.ForeColor = System.Drawing.Color.Blue
        Me.LabelX41.Location = New System.Drawing.Point(9, 6)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(820, 16)
        Me.LabelX41.TabIndex = 82
        Me.LabelX41.Text = "  4. 안과계 질병군(비급여렌즈 사용 수정체 수술) 수술 전 진료의 점검 사항"
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.LabelX68)
        Me.pnlForm.Controls.Add(Me.dtpOpYmd)
        Me.pnlForm.Controls.Add(Me.LabelX1)
        Me.pnlForm.Controls.Add(Me.chkNotSimya)
        Me.pnlForm.Controls.Add(Me.dtpOpTime)
        Me.pnlForm.Controls.Add(Me.chkNotGonghyu)
        Me.pnlForm.Controls.Add(Me.LabelX42)
        Me.pnlForm.Controls.Add(Me.txtNurse)
        Me.pnlForm.Controls.Add(Me.LabelX22)
        Me.pnlForm.Controls.Add(Me.LabelX33)
        Me.pnlForm.Controls.Add(Me.pnlB1)
        Me.pnlForm.Controls.Add(Me.GroupPanel1)
        Me.pnlForm.Controls.Add(Me.LabelX13)
        Me.pnlForm.Controls.Add(Me.LabelX14)
        Me.pnlForm.Controls.Add(Me.LabelX15)
        Me.pnlForm.Controls.Add(Me.LabelX17)
        Me.pnlForm.Controls.Add(Me.LabelX18)
        Me.pnlForm.Controls.Add(Me.GroupPanel2)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
End Namespace
