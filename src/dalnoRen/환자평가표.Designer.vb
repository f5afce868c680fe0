Namespace dalnoRen
Partial Class 환자평가표
    Inherits System.Windows.Forms.UserControl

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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CheckBoxCellType1 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType2 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType3 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType4 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType5 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType6 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType7 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType8 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType9 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType10 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType11 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType12 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Dim CheckBoxCellType13 As FarPoint.Win.Spread.CellType.CheckBoxCellType = New FarPoint.Win.Spread.CellType.CheckBoxCellType()
        Me.tabPatient = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.tabiA = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.tabiBC = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel()
        Me.tabiDE = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel4 = New DevComponents.DotNetBar.TabControlPanel()
        Me.tabiFG = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel5 = New DevComponents.DotNetBar.TabControlPanel()
        Me.tabiHI = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel6 = New DevComponents.DotNetBar.TabControlPanel()
        Me.tabiJK = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA5 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optA5_1 = New System.Windows.Forms.RadioButton()
        Me.optA5_2 = New System.Windows.Forms.RadioButton()
        Me.optA5_3 = New System.Windows.Forms.RadioButton()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.grpA7 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optA7_1 = New System.Windows.Forms.RadioButton()
        Me.optA7_2 = New System.Windows.Forms.RadioButton()
        Me.optA7_3 = New System.Windows.Forms.RadioButton()
        Me.optA7_4 = New System.Windows.Forms.RadioButton()
        Me.optA7_5 = New System.Windows.Forms.RadioButton()
        Me.optA7_6 = New System.Windows.Forms.RadioButton()
        Me.optA7_7 = New System.Windows.Forms.RadioButton()
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX()
        Me.grpA8 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optA8_1 = New System.Windows.Forms.RadioButton()
        Me.optA8_2 = New System.Windows.Forms.RadioButton()
        Me.optA8_3 = New System.Windows.Forms.RadioButton()
        Me.optA8_4 = New System.Windows.Forms.RadioButton()
        Me.optA8_5 = New System.Windows.Forms.RadioButton()
        Me.optA8_6 = New System.Windows.Forms.RadioButton()
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX()
        Me.txtA9H = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.txtA9L = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.btnA9 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.lblYsCode = New DevComponents.DotNetBar.LabelX()
        Me.lblYsMyung = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.txtTester = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblSign0 = New DevComponents.DotNetBar.LabelX()
        Me.picSign0 = New System.Windows.Forms.PictureBox()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.txtChamgo = New System.Windows.Forms.TextBox()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX45 = New DevComponents.DotNetBar.LabelX()
        Me.pnlB1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.groupB1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optB1_0 = New System.Windows.Forms.RadioButton()
        Me.optB1_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX46 = New DevComponents.DotNetBar.LabelX()
        Me.pnlB2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.groupB2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optB2_0 = New System.Windows.Forms.RadioButton()
        Me.optB2_1 = New System.Windows.Forms.RadioButton()
        Me.optB2_2 = New System.Windows.Forms.RadioButton()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX47 = New DevComponents.DotNetBar.LabelX()
        Me.pnlC1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.groupC1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optC1_0 = New System.Windows.Forms.RadioButton()
        Me.optC1_1 = New System.Windows.Forms.RadioButton()
        Me.optC1_2 = New System.Windows.Forms.RadioButton()
        Me.LabelX48 = New DevComponents.DotNetBar.LabelX()
        Me.pnlC2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.groupC2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optC2_0 = New System.Windows.Forms.RadioButton()
        Me.optC2_1 = New System.Windows.Forms.RadioButton()
        Me.optC2_2 = New System.Windows.Forms.RadioButton()
        Me.optC2_3 = New System.Windows.Forms.RadioButton()
        Me.LabelX49 = New DevComponents.DotNetBar.LabelX()
        Me.pnlC3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.groupC3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optC3_0 = New System.Windows.Forms.RadioButton()
        Me.optC3_1 = New System.Windows.Forms.RadioButton()
        Me.optC3_2 = New System.Windows.Forms.RadioButton()
        Me.optC3_3 = New System.Windows.Forms.RadioButton()
        Me.LabelX50 = New DevComponents.DotNetBar.LabelX()
        Me.pnlC4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.groupC4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optC4_0 = New System.Windows.Forms.RadioButton()
        Me.optC4_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX51 = New DevComponents.DotNetBar.LabelX()
        Me.sprC5 = New FarPoint.Win.Spread.FpSpread()
        Me.sprC5_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.spreadC5 = New FarPoint.Win.Spread.FpSpread()
        Me.LabelX52 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX53 = New DevComponents.DotNetBar.LabelX()
        Me.pnlC6 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.groupC6 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optC6a_0 = New System.Windows.Forms.RadioButton()
        Me.optC6a_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX55 = New DevComponents.DotNetBar.LabelX()
        Me.txtC6b_1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX56 = New DevComponents.DotNetBar.LabelX()
        Me.dtiC6b_2 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.btnC6b = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX57 = New DevComponents.DotNetBar.LabelX()
        Me.sprD = New FarPoint.Win.Spread.FpSpread()
        Me.sprD_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelX58 = New DevComponents.DotNetBar.LabelX()
        Me.lblADL = New DevComponents.DotNetBar.LabelX()
        Me.LabelX60 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel11 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optD11_0 = New System.Windows.Forms.RadioButton()
        Me.optD11_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX61 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX62 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel12 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optD12a_0 = New System.Windows.Forms.RadioButton()
        Me.optD12a_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX63 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel13 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optD12b_0 = New System.Windows.Forms.RadioButton()
        Me.optD12b_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX64 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel14 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optD12c_0 = New System.Windows.Forms.RadioButton()
        Me.optD12c_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX65 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel15 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optE1_0 = New System.Windows.Forms.RadioButton()
        Me.optE1_1 = New System.Windows.Forms.RadioButton()
        Me.optE1_2 = New System.Windows.Forms.RadioButton()
        Me.optE1_3 = New System.Windows.Forms.RadioButton()
        Me.LabelX66 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel16 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optE2_0 = New System.Windows.Forms.RadioButton()
        Me.optE2_1 = New System.Windows.Forms.RadioButton()
        Me.optE2_2 = New System.Windows.Forms.RadioButton()
        Me.optE2_3 = New System.Windows.Forms.RadioButton()
        Me.LabelX67 = New DevComponents.DotNetBar.LabelX()
        Me.ChkE3_a = New System.Windows.Forms.CheckBox()
        Me.ChkE3_b = New System.Windows.Forms.CheckBox()
        Me.ChkE3_c = New System.Windows.Forms.CheckBox()
        Me.ChkE3_d = New System.Windows.Forms.CheckBox()
        Me.ChkE3_e = New System.Windows.Forms.CheckBox()
        Me.ChkE3_f = New System.Windows.Forms.CheckBox()
        Me.ChkE3_g = New System.Windows.Forms.CheckBox()
        Me.ChkE3_h = New System.Windows.Forms.CheckBox()
        Me.checkE3e = New System.Windows.Forms.CheckBox()
        Me.checkE3f = New System.Windows.Forms.CheckBox()
        Me.checkE3g = New System.Windows.Forms.CheckBox()
        Me.checkE3h = New System.Windows.Forms.CheckBox()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX68 = New DevComponents.DotNetBar.LabelX()
        Me.chkF1_a = New System.Windows.Forms.CheckBox()
        Me.chkF1_b = New System.Windows.Forms.CheckBox()
        Me.chkF1_c = New System.Windows.Forms.CheckBox()
        Me.chkF1_d = New System.Windows.Forms.CheckBox()
        Me.chkF1_e = New System.Windows.Forms.CheckBox()
        Me.chkF1_f = New System.Windows.Forms.CheckBox()
        Me.chkF1_g = New System.Windows.Forms.CheckBox()
        Me.chkF1_h = New System.Windows.Forms.CheckBox()
        Me.chkF1_i = New System.Windows.Forms.CheckBox()
        Me.chkF1_j = New System.Windows.Forms.CheckBox()
        Me.chkF1_k = New System.Windows.Forms.CheckBox()
        Me.chkF1_l = New System.Windows.Forms.CheckBox()
        Me.chkF1_m = New System.Windows.Forms.CheckBox()
        Me.chkF1_n = New System.Windows.Forms.CheckBox()
        Me.chkF1_o = New System.Windows.Forms.CheckBox()
        Me.chkF1_p = New System.Windows.Forms.CheckBox()
        Me.chkF1_q = New System.Windows.Forms.CheckBox()
        Me.chkF1_r = New System.Windows.Forms.CheckBox()
        Me.chkF1_s = New System.Windows.Forms.CheckBox()
        Me.chkF1_t = New System.Windows.Forms.CheckBox()
        Me.chkF1_u = New System.Windows.Forms.CheckBox()
        Me.chkF1_v = New System.Windows.Forms.CheckBox()
        Me.chkF1_w = New System.Windows.Forms.CheckBox()
        Me.LabelX69 = New DevComponents.DotNetBar.LabelX()
        Me.pnlF1a1a = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optF1a1a_0 = New System.Windows.Forms.RadioButton()
        Me.optF1a1a_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.txtF1a1b_1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnF1a1b_1 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX71 = New DevComponents.DotNetBar.LabelX()
        Me.txtF1a1b_2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnF1a1b_2 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX75 = New DevComponents.DotNetBar.LabelX()
        Me.pnlF1a2a = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optF1a2a_0 = New System.Windows.Forms.RadioButton()
        Me.optF1a2a_1 = New System.Windows.Forms.RadioButton()
        Me.txtF1a2b_1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX76 = New DevComponents.DotNetBar.LabelX()
        Me.dtiF1a2b_2 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.btnF1a2a = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX77 = New DevComponents.DotNetBar.LabelX()
        Me.chkF2_a = New System.Windows.Forms.CheckBox()
        Me.chkF2_b = New System.Windows.Forms.CheckBox()
        Me.chkF2_c = New System.Windows.Forms.CheckBox()
        Me.chkF2_d = New System.Windows.Forms.CheckBox()
        Me.chkF2_e = New System.Windows.Forms.CheckBox()
        Me.chkF2_f = New System.Windows.Forms.CheckBox()
        Me.chkF2_g = New System.Windows.Forms.CheckBox()
        Me.chkF2_h = New System.Windows.Forms.CheckBox()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX78 = New DevComponents.DotNetBar.LabelX()
        Me.chkG1_a = New System.Windows.Forms.CheckBox()
        Me.chkG1_b = New System.Windows.Forms.CheckBox()
        Me.chkG1_c = New System.Windows.Forms.CheckBox()
        Me.chkG1_d = New System.Windows.Forms.CheckBox()
        Me.chkG1_e = New System.Windows.Forms.CheckBox()
        Me.LabelX79 = New DevComponents.DotNetBar.LabelX()
        Me.sprG2 = New FarPoint.Win.Spread.FpSpread()
        Me.sprG2_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelX80 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX81 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel19 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optG3a_0 = New System.Windows.Forms.RadioButton()
        Me.optG3a_1 = New System.Windows.Forms.RadioButton()
        Me.optG3a_2 = New System.Windows.Forms.RadioButton()
        Me.LabelX82 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel20 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optG3b_0 = New System.Windows.Forms.RadioButton()
        Me.optG3b_1 = New System.Windows.Forms.RadioButton()
        Me.optG3b_2 = New System.Windows.Forms.RadioButton()
        Me.LabelX83 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel21 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optG4_0 = New System.Windows.Forms.RadioButton()
        Me.optG4_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX84 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel22 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optH1_0 = New System.Windows.Forms.RadioButton()
        Me.optH1_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX85 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX86 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel23 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optH21a_0 = New System.Windows.Forms.RadioButton()
        Me.optH21a_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX88 = New DevComponents.DotNetBar.LabelX()
        Me.txtH21b_1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX89 = New DevComponents.DotNetBar.LabelX()
        Me.dtiH21b_2 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.btnH21b_1 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX90 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel24 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optH22_0 = New System.Windows.Forms.RadioButton()
        Me.optH22_1 = New System.Windows.Forms.RadioButton()
        Me.optH22_2 = New System.Windows.Forms.RadioButton()
        Me.LabelX91 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX92 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel25 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optH3a_0 = New System.Windows.Forms.RadioButton()
        Me.optH3a_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX93 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel26 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optH3b_0 = New System.Windows.Forms.RadioButton()
        Me.optH3b_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX94 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX95 = New DevComponents.DotNetBar.LabelX()
        Me.PanelH4a = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optH4a_0 = New System.Windows.Forms.RadioButton()
        Me.optH4a_1 = New System.Windows.Forms.RadioButton()
        Me.optH4a_2 = New System.Windows.Forms.RadioButton()
        Me.optH4a_3 = New System.Windows.Forms.RadioButton()
        Me.optH4a_4 = New System.Windows.Forms.RadioButton()
        Me.LabelX96 = New DevComponents.DotNetBar.LabelX()
        Me.PanelH4b = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optH4b_0 = New System.Windows.Forms.RadioButton()
        Me.optH4b_1 = New System.Windows.Forms.RadioButton()
        Me.optH4b_2 = New System.Windows.Forms.RadioButton()
        Me.optH4b_3 = New System.Windows.Forms.RadioButton()
        Me.optH4b_4 = New System.Windows.Forms.RadioButton()
        Me.optH4b_5 = New System.Windows.Forms.RadioButton()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX97 = New DevComponents.DotNetBar.LabelX()
        Me.Item1Spread = New FarPoint.Win.Spread.FpSpread()
        Me.sprI1_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelX98 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX99 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel29 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optI2a_0 = New System.Windows.Forms.RadioButton()
        Me.optI2a_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX100 = New DevComponents.DotNetBar.LabelX()
        Me.Item2bDateTime = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX101 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel30 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optI3_0 = New System.Windows.Forms.RadioButton()
        Me.optI3_1 = New System.Windows.Forms.RadioButton()
        Me.optI3_2 = New System.Windows.Forms.RadioButton()
        Me.LabelX102 = New DevComponents.DotNetBar.LabelX()
        Me.Item4CheckA = New System.Windows.Forms.CheckBox()
        Me.Item4CheckB = New System.Windows.Forms.CheckBox()
        Me.Item4CheckC = New System.Windows.Forms.CheckBox()
        Me.Item4CheckD = New System.Windows.Forms.CheckBox()
        Me.Item4CheckE = New System.Windows.Forms.CheckBox()
        Me.LabelX103 = New DevComponents.DotNetBar.LabelX()
        Me.PanelI4b = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.Item4bCheck1 = New System.Windows.Forms.CheckBox()
        Me.Item4bCheck2 = New System.Windows.Forms.CheckBox()
        Me.LabelX104 = New DevComponents.DotNetBar.LabelX()
        Me.Item5CheckA = New System.Windows.Forms.CheckBox()
        Me.Item5CheckB = New System.Windows.Forms.CheckBox()
        Me.Item5CheckC = New System.Windows.Forms.CheckBox()
        Me.Item5CheckD = New System.Windows.Forms.CheckBox()
        Me.chkI5_e = New System.Windows.Forms.CheckBox()
        Me.chkI5_f = New System.Windows.Forms.CheckBox()
        Me.chkI5_g = New System.Windows.Forms.CheckBox()
        Me.LabelX105 = New DevComponents.DotNetBar.LabelX()
        Me.pnlI5d = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.Item5dCheck1 = New System.Windows.Forms.CheckBox()
        Me.chkI5d_2 = New System.Windows.Forms.CheckBox()
        Me.LabelX106 = New DevComponents.DotNetBar.LabelX()
        Me.pnlI5e = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.chkI5e_1 = New System.Windows.Forms.CheckBox()
        Me.chkI5e_2 = New System.Windows.Forms.CheckBox()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX107 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel34 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.optJ1_0 = New System.Windows.Forms.RadioButton()
        Me.optJ1_1 = New System.Windows.Forms.RadioButton()
        Me.optJ1_2 = New System.Windows.Forms.RadioButton()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX108 = New DevComponents.DotNetBar.LabelX()
        Me.chkK1_a = New System.Windows.Forms.CheckBox()
        Me.chkK1_b = New System.Windows.Forms.CheckBox()
        Me.chkK1_c = New System.Windows.Forms.CheckBox()
        Me.chkK1_d = New System.Windows.Forms.CheckBox()
        Me.chkK1_e = New System.Windows.Forms.CheckBox()
        Me.chkK1_f = New System.Windows.Forms.CheckBox()
        Me.chkK1_g = New System.Windows.Forms.CheckBox()
        Me.chkK1_h = New System.Windows.Forms.CheckBox()
        Me.chkK1_i = New System.Windows.Forms.CheckBox()
        Me.chkK1_j = New System.Windows.Forms.CheckBox()
        Me.chkK1_k = New System.Windows.Forms.CheckBox()
        Me.chkK1_l = New System.Windows.Forms.CheckBox()
        Me.LabelX109 = New DevComponents.DotNetBar.LabelX()
        Me.txtK2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX110 = New DevComponents.DotNetBar.LabelX()
        Me.SuspendLayout()
        Me.tabPatient.Location = New System.Drawing.Point(0, 0)
        Me.tabPatient.Name = "tabPatient"
        Me.tabPatient.Size = New System.Drawing.Size(816, 751)
        Me.tabPatient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabPatient.Controls.Add(Me.TabControlPanel1)
        Me.tabPatient.Controls.Add(Me.TabControlPanel2)
        Me.tabPatient.Controls.Add(Me.TabControlPanel3)
        Me.tabPatient.Controls.Add(Me.TabControlPanel4)
        Me.tabPatient.Controls.Add(Me.TabControlPanel5)
        Me.tabPatient.Controls.Add(Me.TabControlPanel6)
        Me.tabPatient.Tabs.Add(Me.tabiA)
        Me.tabPatient.Tabs.Add(Me.tabiBC)
        Me.tabPatient.Tabs.Add(Me.tabiDE)
        Me.tabPatient.Tabs.Add(Me.tabiFG)
        Me.tabPatient.Tabs.Add(Me.tabiHI)
        Me.tabPatient.Tabs.Add(Me.tabiJK)
        Me.tabPatient.SelectedTabIndex = 0
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Size = New System.Drawing.Size(816, 725)
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.TabItem = Me.tabiA
        Me.tabiA.AttachedControl = Me.TabControlPanel1
        Me.tabiA.Name = "tabiA"
        Me.tabiA.Text = "A"
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Size = New System.Drawing.Size(816, 725)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.TabItem = Me.tabiBC
        Me.tabiBC.AttachedControl = Me.TabControlPanel2
        Me.tabiBC.Name = "tabiBC"
        Me.tabiBC.Text = "B,C"
        Me.TabControlPanel3.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel3.Name = "TabControlPanel3"
        Me.TabControlPanel3.Size = New System.Drawing.Size(816, 725)
        Me.TabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel3.TabItem = Me.tabiDE
        Me.tabiDE.AttachedControl = Me.TabControlPanel3
        Me.tabiDE.Name = "tabiDE"
        Me.tabiDE.Text = "D,E"
        Me.TabControlPanel4.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel4.Name = "TabControlPanel4"
        Me.TabControlPanel4.Size = New System.Drawing.Size(816, 725)
        Me.TabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel4.TabItem = Me.tabiFG
        Me.tabiFG.AttachedControl = Me.TabControlPanel4
        Me.tabiFG.Name = "tabiFG"
        Me.tabiFG.Text = "F,G"
        Me.TabControlPanel5.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel5.Name = "TabControlPanel5"
        Me.TabControlPanel5.Size = New System.Drawing.Size(816, 725)
        Me.TabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel5.TabItem = Me.tabiHI
        Me.tabiHI.AttachedControl = Me.TabControlPanel5
        Me.tabiHI.Name = "tabiHI"
        Me.tabiHI.Text = "H,I"
        Me.TabControlPanel6.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel6.Name = "TabControlPanel6"
        Me.TabControlPanel6.Size = New System.Drawing.Size(816, 725)
        Me.TabControlPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel6.TabItem = Me.tabiJK
        Me.tabiJK.AttachedControl = Me.TabControlPanel6
        Me.tabiJK.Name = "tabiJK"
        Me.tabiJK.Text = "J,K"
        Me.LabelX22.Location = New System.Drawing.Point(4, 8)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(600, 22)
        Me.LabelX22.Text = "A. 일반사항"
        Me.TabControlPanel1.Controls.Add(Me.LabelX22)
        Me.LabelX33.Location = New System.Drawing.Point(8, 34)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(150, 22)
        Me.LabelX33.Text = "A5. 평가구분"
        Me.TabControlPanel1.Controls.Add(Me.LabelX33)
        Me.pnlA5.Location = New System.Drawing.Point(158, 34)
        Me.pnlA5.Name = "pnlA5"
        Me.pnlA5.Size = New System.Drawing.Size(152, 24)
        Me.TabControlPanel1.Controls.Add(Me.pnlA5)
        Me.optA5_1.Location = New System.Drawing.Point(4, 2)
        Me.optA5_1.Name = "optA5_1"
        Me.optA5_1.Size = New System.Drawing.Size(44, 20)
        Me.optA5_1.Text = "1"
        Me.pnlA5.Controls.Add(Me.optA5_1)
        Me.optA5_2.Location = New System.Drawing.Point(52, 2)
        Me.optA5_2.Name = "optA5_2"
        Me.optA5_2.Size = New System.Drawing.Size(44, 20)
        Me.optA5_2.Text = "2"
        Me.pnlA5.Controls.Add(Me.optA5_2)
        Me.optA5_3.Location = New System.Drawing.Point(100, 2)
        Me.optA5_3.Name = "optA5_3"
        Me.optA5_3.Size = New System.Drawing.Size(44, 20)
        Me.optA5_3.Text = "3"
        Me.pnlA5.Controls.Add(Me.optA5_3)
        Me.LabelX34.Location = New System.Drawing.Point(8, 62)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(150, 22)
        Me.LabelX34.Text = "A7. 입원경로"
        Me.TabControlPanel1.Controls.Add(Me.LabelX34)
        Me.grpA7.Location = New System.Drawing.Point(158, 62)
        Me.grpA7.Name = "grpA7"
        Me.grpA7.Size = New System.Drawing.Size(344, 24)
        Me.TabControlPanel1.Controls.Add(Me.grpA7)
        Me.optA7_1.Location = New System.Drawing.Point(4, 2)
        Me.optA7_1.Name = "optA7_1"
        Me.optA7_1.Size = New System.Drawing.Size(44, 20)
        Me.optA7_1.Text = "1"
        Me.grpA7.Controls.Add(Me.optA7_1)
        Me.optA7_2.Location = New System.Drawing.Point(52, 2)
        Me.optA7_2.Name = "optA7_2"
        Me.optA7_2.Size = New System.Drawing.Size(44, 20)
        Me.optA7_2.Text = "2"
        Me.grpA7.Controls.Add(Me.optA7_2)
        Me.optA7_3.Location = New System.Drawing.Point(100, 2)
        Me.optA7_3.Name = "optA7_3"
        Me.optA7_3.Size = New System.Drawing.Size(44, 20)
        Me.optA7_3.Text = "3"
        Me.grpA7.Controls.Add(Me.optA7_3)
        Me.optA7_4.Location = New System.Drawing.Point(148, 2)
        Me.optA7_4.Name = "optA7_4"
        Me.optA7_4.Size = New System.Drawing.Size(44, 20)
        Me.optA7_4.Text = "4"
        Me.grpA7.Controls.Add(Me.optA7_4)
        Me.optA7_5.Location = New System.Drawing.Point(196, 2)
        Me.optA7_5.Name = "optA7_5"
        Me.optA7_5.Size = New System.Drawing.Size(44, 20)
        Me.optA7_5.Text = "5"
        Me.grpA7.Controls.Add(Me.optA7_5)
        Me.optA7_6.Location = New System.Drawing.Point(244, 2)
        Me.optA7_6.Name = "optA7_6"
        Me.optA7_6.Size = New System.Drawing.Size(44, 20)
        Me.optA7_6.Text = "6"
        Me.grpA7.Controls.Add(Me.optA7_6)
        Me.optA7_7.Location = New System.Drawing.Point(292, 2)
        Me.optA7_7.Name = "optA7_7"
        Me.optA7_7.Size = New System.Drawing.Size(44, 20)
        Me.optA7_7.Text = "7"
        Me.grpA7.Controls.Add(Me.optA7_7)
        Me.LabelX35.Location = New System.Drawing.Point(8, 90)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(150, 22)
        Me.LabelX35.Text = "A8. 근무경로"
        Me.TabControlPanel1.Controls.Add(Me.LabelX35)
        Me.grpA8.Location = New System.Drawing.Point(158, 90)
        Me.grpA8.Name = "grpA8"
        Me.grpA8.Size = New System.Drawing.Size(296, 24)
        Me.TabControlPanel1.Controls.Add(Me.grpA8)
        Me.optA8_1.Location = New System.Drawing.Point(4, 2)
        Me.optA8_1.Name = "optA8_1"
        Me.optA8_1.Size = New System.Drawing.Size(44, 20)
        Me.optA8_1.Text = "1"
        Me.grpA8.Controls.Add(Me.optA8_1)
        Me.optA8_2.Location = New System.Drawing.Point(52, 2)
        Me.optA8_2.Name = "optA8_2"
        Me.optA8_2.Size = New System.Drawing.Size(44, 20)
        Me.optA8_2.Text = "2"
        Me.grpA8.Controls.Add(Me.optA8_2)
        Me.optA8_3.Location = New System.Drawing.Point(100, 2)
        Me.optA8_3.Name = "optA8_3"
        Me.optA8_3.Size = New System.Drawing.Size(44, 20)
        Me.optA8_3.Text = "3"
        Me.grpA8.Controls.Add(Me.optA8_3)
        Me.optA8_4.Location = New System.Drawing.Point(148, 2)
        Me.optA8_4.Name = "optA8_4"
        Me.optA8_4.Size = New System.Drawing.Size(44, 20)
        Me.optA8_4.Text = "4"
        Me.grpA8.Controls.Add(Me.optA8_4)
        Me.optA8_5.Location = New System.Drawing.Point(196, 2)
        Me.optA8_5.Name = "optA8_5"
        Me.optA8_5.Size = New System.Drawing.Size(44, 20)
        Me.optA8_5.Text = "5"
        Me.grpA8.Controls.Add(Me.optA8_5)
        Me.optA8_6.Location = New System.Drawing.Point(244, 2)
        Me.optA8_6.Name = "optA8_6"
        Me.optA8_6.Size = New System.Drawing.Size(44, 20)
        Me.optA8_6.Text = "6"
        Me.grpA8.Controls.Add(Me.optA8_6)
        Me.LabelX38.Location = New System.Drawing.Point(8, 118)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(150, 22)
        Me.LabelX38.Text = "A9. 혈압"
        Me.TabControlPanel1.Controls.Add(Me.LabelX38)
        Me.txtA9H.Location = New System.Drawing.Point(158, 118)
        Me.txtA9H.Name = "txtA9H"
        Me.txtA9H.Size = New System.Drawing.Size(50, 22)
        Me.TabControlPanel1.Controls.Add(Me.txtA9H)
        Me.LabelX1.Location = New System.Drawing.Point(214, 118)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(12, 22)
        Me.LabelX1.Text = "/"
        Me.TabControlPanel1.Controls.Add(Me.LabelX1)
        Me.txtA9L.Location = New System.Drawing.Point(232, 118)
        Me.txtA9L.Name = "txtA9L"
        Me.txtA9L.Size = New System.Drawing.Size(50, 22)
        Me.TabControlPanel1.Controls.Add(Me.txtA9L)
        Me.LabelX13.Location = New System.Drawing.Point(288, 118)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(50, 22)
        Me.LabelX13.Text = "mmHg"
        Me.TabControlPanel1.Controls.Add(Me.LabelX13)
        Me.btnA9.Location = New System.Drawing.Point(344, 118)
        Me.btnA9.Name = "btnA9"
        Me.btnA9.Size = New System.Drawing.Size(50, 22)
        Me.btnA9.Text = "조회"
        Me.TabControlPanel1.Controls.Add(Me.btnA9)
        Me.LabelX41.Location = New System.Drawing.Point(8, 146)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(150, 22)
        Me.LabelX41.Text = "환자분류군"
        Me.TabControlPanel1.Controls.Add(Me.LabelX41)
        Me.lblYsCode.Location = New System.Drawing.Point(158, 146)
        Me.lblYsCode.Name = "lblYsCode"
        Me.lblYsCode.Size = New System.Drawing.Size(80, 22)
        Me.lblYsCode.Text = ""
        Me.TabControlPanel1.Controls.Add(Me.lblYsCode)
        Me.lblYsMyung.Location = New System.Drawing.Point(244, 146)
        Me.lblYsMyung.Name = "lblYsMyung"
        Me.lblYsMyung.Size = New System.Drawing.Size(400, 22)
        Me.lblYsMyung.Text = ""
        Me.TabControlPanel1.Controls.Add(Me.lblYsMyung)
        Me.LabelX14.Location = New System.Drawing.Point(8, 174)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(150, 22)
        Me.LabelX14.Text = "평가자"
        Me.TabControlPanel1.Controls.Add(Me.LabelX14)
        Me.txtTester.Location = New System.Drawing.Point(158, 174)
        Me.txtTester.Name = "txtTester"
        Me.txtTester.Size = New System.Drawing.Size(120, 22)
        Me.TabControlPanel1.Controls.Add(Me.txtTester)
        Me.lblSign0.Location = New System.Drawing.Point(304, 174)
        Me.lblSign0.Name = "lblSign0"
        Me.lblSign0.Size = New System.Drawing.Size(40, 22)
        Me.lblSign0.Text = "서명"
        Me.lblSign0.Visible = False
        Me.TabControlPanel1.Controls.Add(Me.lblSign0)
        Me.picSign0.Location = New System.Drawing.Point(350, 174)
        Me.picSign0.Name = "picSign0"
        Me.picSign0.Size = New System.Drawing.Size(70, 70)
        Me.picSign0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picSign0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSign0.Visible = False
        Me.TabControlPanel1.Controls.Add(Me.picSign0)
        Me.LabelX42.Location = New System.Drawing.Point(8, 258)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(150, 22)
        Me.LabelX42.Text = "참고사항"
        Me.TabControlPanel1.Controls.Add(Me.LabelX42)
        Me.txtChamgo.Location = New System.Drawing.Point(158, 258)
        Me.txtChamgo.Name = "txtChamgo"
        Me.txtChamgo.Size = New System.Drawing.Size(600, 80)
        Me.txtChamgo.Multiline = True
        Me.TabControlPanel1.Controls.Add(Me.txtChamgo)
        Me.LabelX23.Location = New System.Drawing.Point(4, 8)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(600, 22)
        Me.LabelX23.Text = "B."
        Me.TabControlPanel2.Controls.Add(Me.LabelX23)
        Me.LabelX44.Location = New System.Drawing.Point(158, 34)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(400, 22)
        Me.LabelX44.Text = "B1 = 1 이면 B2~C6 입력 안 함"
        Me.TabControlPanel2.Controls.Add(Me.LabelX44)
        Me.LabelX45.Location = New System.Drawing.Point(8, 60)
        Me.LabelX45.Name = "LabelX45"
        Me.LabelX45.Size = New System.Drawing.Size(150, 22)
        Me.LabelX45.Text = "B1. 의식명료여부"
        Me.TabControlPanel2.Controls.Add(Me.LabelX45)
        Me.pnlB1.Location = New System.Drawing.Point(158, 60)
        Me.pnlB1.Name = "pnlB1"
        Me.pnlB1.Size = New System.Drawing.Size(110, 26)
        Me.TabControlPanel2.Controls.Add(Me.pnlB1)
        Me.groupB1.Location = New System.Drawing.Point(2, 1)
        Me.groupB1.Name = "groupB1"
        Me.groupB1.Size = New System.Drawing.Size(104, 24)
        Me.pnlB1.Controls.Add(Me.groupB1)
        Me.optB1_0.Location = New System.Drawing.Point(4, 2)
        Me.optB1_0.Name = "optB1_0"
        Me.optB1_0.Size = New System.Drawing.Size(44, 20)
        Me.optB1_0.Text = "0"
        Me.groupB1.Controls.Add(Me.optB1_0)
        Me.optB1_1.Location = New System.Drawing.Point(52, 2)
        Me.optB1_1.Name = "optB1_1"
        Me.optB1_1.Size = New System.Drawing.Size(44, 20)
        Me.optB1_1.Text = "1"
        Me.groupB1.Controls.Add(Me.optB1_1)
        Me.LabelX46.Location = New System.Drawing.Point(8, 88)
        Me.LabelX46.Name = "LabelX46"
        Me.LabelX46.Size = New System.Drawing.Size(150, 22)
        Me.LabelX46.Text = "B2"
        Me.TabControlPanel2.Controls.Add(Me.LabelX46)
        Me.pnlB2.Location = New System.Drawing.Point(158, 88)
        Me.pnlB2.Name = "pnlB2"
        Me.pnlB2.Size = New System.Drawing.Size(158, 26)
        Me.TabControlPanel2.Controls.Add(Me.pnlB2)
        Me.groupB2.Location = New System.Drawing.Point(2, 1)
        Me.groupB2.Name = "groupB2"
        Me.groupB2.Size = New System.Drawing.Size(152, 24)
        Me.pnlB2.Controls.Add(Me.groupB2)
        Me.optB2_0.Location = New System.Drawing.Point(4, 2)
        Me.optB2_0.Name = "optB2_0"
        Me.optB2_0.Size = New System.Drawing.Size(44, 20)
        Me.optB2_0.Text = "0"
        Me.groupB2.Controls.Add(Me.optB2_0)
        Me.optB2_1.Location = New System.Drawing.Point(52, 2)
        Me.optB2_1.Name = "optB2_1"
        Me.optB2_1.Size = New System.Drawing.Size(44, 20)
        Me.optB2_1.Text = "1"
        Me.groupB2.Controls.Add(Me.optB2_1)
        Me.optB2_2.Location = New System.Drawing.Point(100, 2)
        Me.optB2_2.Name = "optB2_2"
        Me.optB2_2.Size = New System.Drawing.Size(44, 20)
        Me.optB2_2.Text = "2"
        Me.groupB2.Controls.Add(Me.optB2_2)
        Me.LabelX24.Location = New System.Drawing.Point(4, 116)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(600, 22)
        Me.LabelX24.Text = "C. 인지능력"
        Me.TabControlPanel2.Controls.Add(Me.LabelX24)
        Me.LabelX47.Location = New System.Drawing.Point(8, 142)
        Me.LabelX47.Name = "LabelX47"
        Me.LabelX47.Size = New System.Drawing.Size(150, 22)
        Me.LabelX47.Text = "C1"
        Me.TabControlPanel2.Controls.Add(Me.LabelX47)
        Me.pnlC1.Location = New System.Drawing.Point(158, 142)
        Me.pnlC1.Name = "pnlC1"
        Me.pnlC1.Size = New System.Drawing.Size(158, 26)
        Me.TabControlPanel2.Controls.Add(Me.pnlC1)
        Me.groupC1.Location = New System.Drawing.Point(2, 1)
        Me.groupC1.Name = "groupC1"
        Me.groupC1.Size = New System.Drawing.Size(152, 24)
        Me.pnlC1.Controls.Add(Me.groupC1)
        Me.optC1_0.Location = New System.Drawing.Point(4, 2)
        Me.optC1_0.Name = "optC1_0"
        Me.optC1_0.Size = New System.Drawing.Size(44, 20)
        Me.optC1_0.Text = "0"
        Me.groupC1.Controls.Add(Me.optC1_0)
        Me.optC1_1.Location = New System.Drawing.Point(52, 2)
        Me.optC1_1.Name = "optC1_1"
        Me.optC1_1.Size = New System.Drawing.Size(44, 20)
        Me.optC1_1.Text = "1"
        Me.groupC1.Controls.Add(Me.optC1_1)
        Me.optC1_2.Location = New System.Drawing.Point(100, 2)
        Me.optC1_2.Name = "optC1_2"
        Me.optC1_2.Size = New System.Drawing.Size(44, 20)
        Me.optC1_2.Text = "2"
        Me.groupC1.Controls.Add(Me.optC1_2)
        Me.LabelX48.Location = New System.Drawing.Point(8, 170)
        Me.LabelX48.Name = "LabelX48"
        Me.LabelX48.Size = New System.Drawing.Size(150, 22)
        Me.LabelX48.Text = "C2"
        Me.TabControlPanel2.Controls.Add(Me.LabelX48)
        Me.pnlC2.Location = New System.Drawing.Point(158, 170)
        Me.pnlC2.Name = "pnlC2"
        Me.pnlC2.Size = New System.Drawing.Size(206, 26)
        Me.TabControlPanel2.Controls.Add(Me.pnlC2)
        Me.groupC2.Location = New System.Drawing.Point(2, 1)
        Me.groupC2.Name = "groupC2"
        Me.groupC2.Size = New System.Drawing.Size(200, 24)
        Me.pnlC2.Controls.Add(Me.groupC2)
        Me.optC2_0.Location = New System.Drawing.Point(4, 2)
        Me.optC2_0.Name = "optC2_0"
        Me.optC2_0.Size = New System.Drawing.Size(44, 20)
        Me.optC2_0.Text = "0"
        Me.groupC2.Controls.Add(Me.optC2_0)
        Me.optC2_1.Location = New System.Drawing.Point(52, 2)
        Me.optC2_1.Name = "optC2_1"
        Me.optC2_1.Size = New System.Drawing.Size(44, 20)
        Me.optC2_1.Text = "1"
        Me.groupC2.Controls.Add(Me.optC2_1)
        Me.optC2_2.Location = New System.Drawing.Point(100, 2)
        Me.optC2_2.Name = "optC2_2"
        Me.optC2_2.Size = New System.Drawing.Size(44, 20)
        Me.optC2_2.Text = "2"
        Me.groupC2.Controls.Add(Me.optC2_2)
        Me.optC2_3.Location = New System.Drawing.Point(148, 2)
        Me.optC2_3.Name = "optC2_3"
        Me.optC2_3.Size = New System.Drawing.Size(44, 20)
        Me.optC2_3.Text = "3"
        Me.groupC2.Controls.Add(Me.optC2_3)
        Me.LabelX49.Location = New System.Drawing.Point(8, 198)
        Me.LabelX49.Name = "LabelX49"
        Me.LabelX49.Size = New System.Drawing.Size(150, 22)
        Me.LabelX49.Text = "C3"
        Me.TabControlPanel2.Controls.Add(Me.LabelX49)
        Me.pnlC3.Location = New System.Drawing.Point(158, 198)
        Me.pnlC3.Name = "pnlC3"
        Me.pnlC3.Size = New System.Drawing.Size(206, 26)
        Me.TabControlPanel2.Controls.Add(Me.pnlC3)
        Me.groupC3.Location = New System.Drawing.Point(2, 1)
        Me.groupC3.Name = "groupC3"
        Me.groupC3.Size = New System.Drawing.Size(200, 24)
        Me.pnlC3.Controls.Add(Me.groupC3)
        Me.optC3_0.Location = New System.Drawing.Point(4, 2)
        Me.optC3_0.Name = "optC3_0"
        Me.optC3_0.Size = New System.Drawing.Size(44, 20)
        Me.optC3_0.Text = "0"
        Me.groupC3.Controls.Add(Me.optC3_0)
        Me.optC3_1.Location = New System.Drawing.Point(52, 2)
        Me.optC3_1.Name = "optC3_1"
        Me.optC3_1.Size = New System.Drawing.Size(44, 20)
        Me.optC3_1.Text = "1"
        Me.groupC3.Controls.Add(Me.optC3_1)
        Me.optC3_2.Location = New System.Drawing.Point(100, 2)
        Me.optC3_2.Name = "optC3_2"
        Me.optC3_2.Size = New System.Drawing.Size(44, 20)
        Me.optC3_2.Text = "2"
        Me.groupC3.Controls.Add(Me.optC3_2)
        Me.optC3_3.Location = New System.Drawing.Point(148, 2)
        Me.optC3_3.Name = "optC3_3"
        Me.optC3_3.Size = New System.Drawing.Size(44, 20)
        Me.optC3_3.Text = "3"
        Me.groupC3.Controls.Add(Me.optC3_3)
        Me.LabelX50.Location = New System.Drawing.Point(8, 226)
        Me.LabelX50.Name = "LabelX50"
        Me.LabelX50.Size = New System.Drawing.Size(150, 22)
        Me.LabelX50.Text = "C4"
        Me.TabControlPanel2.Controls.Add(Me.LabelX50)
        Me.pnlC4.Location = New System.Drawing.Point(158, 226)
        Me.pnlC4.Name = "pnlC4"
        Me.pnlC4.Size = New System.Drawing.Size(110, 26)
        Me.TabControlPanel2.Controls.Add(Me.pnlC4)
        Me.groupC4.Location = New System.Drawing.Point(2, 1)
        Me.groupC4.Name = "groupC4"
        Me.groupC4.Size = New System.Drawing.Size(104, 24)
        Me.pnlC4.Controls.Add(Me.groupC4)
        Me.optC4_0.Location = New System.Drawing.Point(4, 2)
        Me.optC4_0.Name = "optC4_0"
        Me.optC4_0.Size = New System.Drawing.Size(44, 20)
        Me.optC4_0.Text = "0"
        Me.groupC4.Controls.Add(Me.optC4_0)
        Me.optC4_1.Location = New System.Drawing.Point(52, 2)
        Me.optC4_1.Name = "optC4_1"
        Me.optC4_1.Size = New System.Drawing.Size(44, 20)
        Me.optC4_1.Text = "1"
        Me.groupC4.Controls.Add(Me.optC4_1)
        Me.LabelX51.Location = New System.Drawing.Point(8, 254)
        Me.LabelX51.Name = "LabelX51"
        Me.LabelX51.Size = New System.Drawing.Size(150, 22)
        Me.LabelX51.Text = "C5"
        Me.TabControlPanel2.Controls.Add(Me.LabelX51)
        Me.sprC5.Location = New System.Drawing.Point(158, 254)
        Me.sprC5.Name = "sprC5"
        Me.sprC5.Size = New System.Drawing.Size(560, 302)
        Me.sprC5.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprC5_Sheet1})
        Me.TabControlPanel2.Controls.Add(Me.sprC5)
        Me.sprC5_Sheet1.Reset()
        Me.sprC5_Sheet1.SheetName = "Sheet1"
        Me.sprC5_Sheet1.ColumnCount = 5
        Me.sprC5_Sheet1.RowCount = 14
        Me.sprC5_Sheet1.RowHeader.ColumnCount = 0
        Me.sprC5_Sheet1.Cells.Get(0, 0).Value = "a. 망상"
        Me.sprC5_Sheet1.Cells.Get(1, 0).Value = "b. 환각"
        Me.sprC5_Sheet1.Cells.Get(2, 0).Value = "c. 초조/공격성"
        Me.sprC5_Sheet1.Cells.Get(3, 0).Value = "d. 우울/낙담"
        Me.sprC5_Sheet1.Cells.Get(4, 0).Value = "e. 불안"
        Me.sprC5_Sheet1.Cells.Get(5, 0).Value = "f. 들뜬 기분/다행감"
        Me.sprC5_Sheet1.Cells.Get(6, 0).Value = "g. 무감동/무관심"
        Me.sprC5_Sheet1.Cells.Get(7, 0).Value = "h. 탈억제"
        Me.sprC5_Sheet1.Cells.Get(8, 0).Value = "i. 과민/불안정"
        Me.sprC5_Sheet1.Cells.Get(9, 0).Value = "j. 이상 운동증상 또는 반복적 행동"
        Me.sprC5_Sheet1.Cells.Get(10, 0).Value = "k. 수면/야간행동"
        Me.sprC5_Sheet1.Cells.Get(11, 0).Value = "l. 식욕/식습관의 변화"
        Me.sprC5_Sheet1.Cells.Get(12, 0).Value = "m. 케어에 대한 저항"
        Me.sprC5_Sheet1.Cells.Get(13, 0).Value = "n. 배회"
        Me.sprC5_Sheet1.Columns.Get(0).Label = "항목"
        Me.sprC5_Sheet1.Columns.Get(0).Locked = True
        Me.sprC5_Sheet1.Columns.Get(0).Width = 220.0!
        CheckBoxCellType1.Caption = "0"
        Me.sprC5_Sheet1.Columns.Get(1).CellType = CheckBoxCellType1
        Me.sprC5_Sheet1.Columns.Get(1).Label = "없음"
        Me.sprC5_Sheet1.Columns.Get(1).Width = 84.0!
        CheckBoxCellType2.Caption = "1"
        Me.sprC5_Sheet1.Columns.Get(2).CellType = CheckBoxCellType2
        Me.sprC5_Sheet1.Columns.Get(2).Label = "가끔"
        Me.sprC5_Sheet1.Columns.Get(2).Width = 84.0!
        CheckBoxCellType3.Caption = "2"
        Me.sprC5_Sheet1.Columns.Get(3).CellType = CheckBoxCellType3
        Me.sprC5_Sheet1.Columns.Get(3).Label = "자주"
        Me.sprC5_Sheet1.Columns.Get(3).Width = 84.0!
        CheckBoxCellType4.Caption = "3"
        Me.sprC5_Sheet1.Columns.Get(4).CellType = CheckBoxCellType4
        Me.sprC5_Sheet1.Columns.Get(4).Label = "매우자주"
        Me.sprC5_Sheet1.Columns.Get(4).Width = 84.0!
        Me.spreadC5.Location = New System.Drawing.Point(158, 254)
        Me.spreadC5.Name = "spreadC5"
        Me.spreadC5.Size = New System.Drawing.Size(560, 302)
        Me.spreadC5.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {New FarPoint.Win.Spread.SheetView()})
        Me.spreadC5.Visible = False
        Me.TabControlPanel2.Controls.Add(Me.spreadC5)
        Me.LabelX52.Location = New System.Drawing.Point(8, 562)
        Me.LabelX52.Name = "LabelX52"
        Me.LabelX52.Size = New System.Drawing.Size(150, 22)
        Me.LabelX52.Text = "C6"
        Me.TabControlPanel2.Controls.Add(Me.LabelX52)
        Me.LabelX53.Location = New System.Drawing.Point(60, 562)
        Me.LabelX53.Name = "LabelX53"
        Me.LabelX53.Size = New System.Drawing.Size(40, 22)
        Me.LabelX53.Text = "C6a"
        Me.TabControlPanel2.Controls.Add(Me.LabelX53)
        Me.pnlC6.Location = New System.Drawing.Point(158, 562)
        Me.pnlC6.Name = "pnlC6"
        Me.pnlC6.Size = New System.Drawing.Size(110, 26)
        Me.TabControlPanel2.Controls.Add(Me.pnlC6)
        Me.groupC6.Location = New System.Drawing.Point(2, 1)
        Me.groupC6.Name = "groupC6"
        Me.groupC6.Size = New System.Drawing.Size(104, 24)
        Me.pnlC6.Controls.Add(Me.groupC6)
        Me.optC6a_0.Location = New System.Drawing.Point(4, 2)
        Me.optC6a_0.Name = "optC6a_0"
        Me.optC6a_0.Size = New System.Drawing.Size(44, 20)
        Me.optC6a_0.Text = "0"
        Me.groupC6.Controls.Add(Me.optC6a_0)
        Me.optC6a_1.Location = New System.Drawing.Point(52, 2)
        Me.optC6a_1.Name = "optC6a_1"
        Me.optC6a_1.Size = New System.Drawing.Size(44, 20)
        Me.optC6a_1.Text = "1"
        Me.groupC6.Controls.Add(Me.optC6a_1)
        Me.LabelX55.Location = New System.Drawing.Point(8, 590)
        Me.LabelX55.Name = "LabelX55"
        Me.LabelX55.Size = New System.Drawing.Size(150, 22)
        Me.LabelX55.Text = "C6b. K-MMSE 점수"
        Me.TabControlPanel2.Controls.Add(Me.LabelX55)
        Me.txtC6b_1.Location = New System.Drawing.Point(158, 590)
        Me.txtC6b_1.Name = "txtC6b_1"
        Me.txtC6b_1.Size = New System.Drawing.Size(50, 22)
        Me.TabControlPanel2.Controls.Add(Me.txtC6b_1)
        Me.LabelX56.Location = New System.Drawing.Point(214, 590)
        Me.LabelX56.Name = "LabelX56"
        Me.LabelX56.Size = New System.Drawing.Size(60, 22)
        Me.LabelX56.Text = "검사일자"
        Me.TabControlPanel2.Controls.Add(Me.LabelX56)
        Me.dtiC6b_2.Location = New System.Drawing.Point(280, 590)
        Me.dtiC6b_2.Name = "dtiC6b_2"
        Me.dtiC6b_2.Size = New System.Drawing.Size(110, 22)
        Me.TabControlPanel2.Controls.Add(Me.dtiC6b_2)
        Me.btnC6b.Location = New System.Drawing.Point(396, 590)
        Me.btnC6b.Name = "btnC6b"
        Me.btnC6b.Size = New System.Drawing.Size(50, 22)
        Me.btnC6b.Text = "조회"
        Me.TabControlPanel2.Controls.Add(Me.btnC6b)
        Me.LabelX25.Location = New System.Drawing.Point(4, 8)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(600, 22)
        Me.LabelX25.Text = "D."
        Me.TabControlPanel3.Controls.Add(Me.LabelX25)
        Me.LabelX57.Location = New System.Drawing.Point(8, 34)
        Me.LabelX57.Name = "LabelX57"
        Me.LabelX57.Size = New System.Drawing.Size(150, 22)
        Me.LabelX57.Text = "D1~D10"
        Me.TabControlPanel3.Controls.Add(Me.LabelX57)
        Me.sprD.Location = New System.Drawing.Point(158, 34)
        Me.sprD.Name = "sprD"
        Me.sprD.Size = New System.Drawing.Size(640, 222)
        Me.sprD.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprD_Sheet1})
        Me.TabControlPanel3.Controls.Add(Me.sprD)
        Me.sprD_Sheet1.Reset()
        Me.sprD_Sheet1.SheetName = "Sheet1"
        Me.sprD_Sheet1.ColumnCount = 7
        Me.sprD_Sheet1.RowCount = 10
        Me.sprD_Sheet1.RowHeader.ColumnCount = 0
        Me.sprD_Sheet1.Cells.Get(0, 0).Value = "D1"
        Me.sprD_Sheet1.Cells.Get(1, 0).Value = "D2"
        Me.sprD_Sheet1.Cells.Get(2, 0).Value = "D3"
        Me.sprD_Sheet1.Cells.Get(3, 0).Value = "D4"
        Me.sprD_Sheet1.Cells.Get(4, 0).Value = "D5. 옷입기"
        Me.sprD_Sheet1.Cells.Get(5, 0).Value = "D6. 세수하기"
        Me.sprD_Sheet1.Cells.Get(6, 0).Value = "D7"
        Me.sprD_Sheet1.Cells.Get(7, 0).Value = "D8. 식사하기"
        Me.sprD_Sheet1.Cells.Get(8, 0).Value = "D9"
        Me.sprD_Sheet1.Cells.Get(9, 0).Value = "D10. 체위변경"
        Me.sprD_Sheet1.Columns.Get(0).Label = "항목"
        Me.sprD_Sheet1.Columns.Get(0).Locked = True
        Me.sprD_Sheet1.Columns.Get(0).Width = 130.0!
        CheckBoxCellType5.Caption = "0"
        Me.sprD_Sheet1.Columns.Get(1).CellType = CheckBoxCellType5
        Me.sprD_Sheet1.Columns.Get(1).Label = "완전자립"
        Me.sprD_Sheet1.Columns.Get(1).Width = 84.0!
        CheckBoxCellType6.Caption = "1"
        Me.sprD_Sheet1.Columns.Get(2).CellType = CheckBoxCellType6
        Me.sprD_Sheet1.Columns.Get(2).Label = "감독필요"
        Me.sprD_Sheet1.Columns.Get(2).Width = 84.0!
        CheckBoxCellType7.Caption = "2"
        Me.sprD_Sheet1.Columns.Get(3).CellType = CheckBoxCellType7
        Me.sprD_Sheet1.Columns.Get(3).Label = "약간의도움"
        Me.sprD_Sheet1.Columns.Get(3).Width = 84.0!
        CheckBoxCellType8.Caption = "3"
        Me.sprD_Sheet1.Columns.Get(4).CellType = CheckBoxCellType8
        Me.sprD_Sheet1.Columns.Get(4).Label = "상당한도움"
        Me.sprD_Sheet1.Columns.Get(4).Width = 84.0!
        CheckBoxCellType9.Caption = "4"
        Me.sprD_Sheet1.Columns.Get(5).CellType = CheckBoxCellType9
        Me.sprD_Sheet1.Columns.Get(5).Label = "전적인도움"
        Me.sprD_Sheet1.Columns.Get(5).Width = 84.0!
        CheckBoxCellType10.Caption = "8"
        Me.sprD_Sheet1.Columns.Get(6).CellType = CheckBoxCellType10
        Me.sprD_Sheet1.Columns.Get(6).Label = "행위발생안함"
        Me.sprD_Sheet1.Columns.Get(6).Width = 84.0!
        Me.LabelX58.Location = New System.Drawing.Point(8, 262)
        Me.LabelX58.Name = "LabelX58"
        Me.LabelX58.Size = New System.Drawing.Size(150, 22)
        Me.LabelX58.Text = "ADL 점수"
        Me.TabControlPanel3.Controls.Add(Me.LabelX58)
        Me.lblADL.Location = New System.Drawing.Point(158, 262)
        Me.lblADL.Name = "lblADL"
        Me.lblADL.Size = New System.Drawing.Size(80, 22)
        Me.lblADL.Text = ""
        Me.TabControlPanel3.Controls.Add(Me.lblADL)
        Me.LabelX60.Location = New System.Drawing.Point(8, 290)
        Me.LabelX60.Name = "LabelX60"
        Me.LabelX60.Size = New System.Drawing.Size(150, 22)
        Me.LabelX60.Text = "D11"
        Me.TabControlPanel3.Controls.Add(Me.LabelX60)
        Me.GroupPanel11.Location = New System.Drawing.Point(158, 290)
        Me.GroupPanel11.Name = "GroupPanel11"
        Me.GroupPanel11.Size = New System.Drawing.Size(104, 24)
        Me.TabControlPanel3.Controls.Add(Me.GroupPanel11)
        Me.optD11_0.Location = New System.Drawing.Point(4, 2)
        Me.optD11_0.Name = "optD11_0"
        Me.optD11_0.Size = New System.Drawing.Size(44, 20)
        Me.optD11_0.Text = "0"
        Me.GroupPanel11.Controls.Add(Me.optD11_0)
        Me.optD11_1.Location = New System.Drawing.Point(52, 2)
        Me.optD11_1.Name = "optD11_1"
        Me.optD11_1.Size = New System.Drawing.Size(44, 20)
        Me.optD11_1.Text = "1"
        Me.GroupPanel11.Controls.Add(Me.optD11_1)
        Me.LabelX61.Location = New System.Drawing.Point(8, 318)
        Me.LabelX61.Name = "LabelX61"
        Me.LabelX61.Size = New System.Drawing.Size(40, 22)
        Me.LabelX61.Text = "D12"
        Me.TabControlPanel3.Controls.Add(Me.LabelX61)
        Me.LabelX62.Location = New System.Drawing.Point(60, 318)
        Me.LabelX62.Name = "LabelX62"
        Me.LabelX62.Size = New System.Drawing.Size(60, 22)
        Me.LabelX62.Text = "D12a"
        Me.TabControlPanel3.Controls.Add(Me.LabelX62)
        Me.GroupPanel12.Location = New System.Drawing.Point(158, 318)
        Me.GroupPanel12.Name = "GroupPanel12"
        Me.GroupPanel12.Size = New System.Drawing.Size(104, 24)
        Me.TabControlPanel3.Controls.Add(Me.GroupPanel12)
        Me.optD12a_0.Location = New System.Drawing.Point(4, 2)
        Me.optD12a_0.Name = "optD12a_0"
        Me.optD12a_0.Size = New System.Drawing.Size(44, 20)
        Me.optD12a_0.Text = "0"
        Me.GroupPanel12.Controls.Add(Me.optD12a_0)
        Me.optD12a_1.Location = New System.Drawing.Point(52, 2)
        Me.optD12a_1.Name = "optD12a_1"
        Me.optD12a_1.Size = New System.Drawing.Size(44, 20)
        Me.optD12a_1.Text = "1"
        Me.GroupPanel12.Controls.Add(Me.optD12a_1)
        Me.LabelX63.Location = New System.Drawing.Point(60, 346)
        Me.LabelX63.Name = "LabelX63"
        Me.LabelX63.Size = New System.Drawing.Size(60, 22)
        Me.LabelX63.Text = "D12b"
        Me.TabControlPanel3.Controls.Add(Me.LabelX63)
        Me.GroupPanel13.Location = New System.Drawing.Point(158, 346)
        Me.GroupPanel13.Name = "GroupPanel13"
        Me.GroupPanel13.Size = New System.Drawing.Size(104, 24)
        Me.TabControlPanel3.Controls.Add(Me.GroupPanel13)
        Me.optD12b_0.Location = New System.Drawing.Point(4, 2)
        Me.optD12b_0.Name = "optD12b_0"
        Me.optD12b_0.Size = New System.Drawing.Size(44, 20)
        Me.optD12b_0.Text = "0"
        Me.GroupPanel13.Controls.Add(Me.optD12b_0)
        Me.optD12b_1.Location = New System.Drawing.Point(52, 2)
        Me.optD12b_1.Name = "optD12b_1"
        Me.optD12b_1.Size = New System.Drawing.Size(44, 20)
        Me.optD12b_1.Text = "1"
        Me.GroupPanel13.Controls.Add(Me.optD12b_1)
        Me.LabelX64.Location = New System.Drawing.Point(60, 374)
        Me.LabelX64.Name = "LabelX64"
        Me.LabelX64.Size = New System.Drawing.Size(60, 22)
        Me.LabelX64.Text = "D12c"
        Me.TabControlPanel3.Controls.Add(Me.LabelX64)
        Me.GroupPanel14.Location = New System.Drawing.Point(158, 374)
        Me.GroupPanel14.Name = "GroupPanel14"
        Me.GroupPanel14.Size = New System.Drawing.Size(104, 24)
        Me.TabControlPanel3.Controls.Add(Me.GroupPanel14)
        Me.optD12c_0.Location = New System.Drawing.Point(4, 2)
        Me.optD12c_0.Name = "optD12c_0"
        Me.optD12c_0.Size = New System.Drawing.Size(44, 20)
        Me.optD12c_0.Text = "0"
        Me.GroupPanel14.Controls.Add(Me.optD12c_0)
        Me.optD12c_1.Location = New System.Drawing.Point(52, 2)
        Me.optD12c_1.Name = "optD12c_1"
        Me.optD12c_1.Size = New System.Drawing.Size(44, 20)
        Me.optD12c_1.Text = "1"
        Me.GroupPanel14.Controls.Add(Me.optD12c_1)
        Me.LabelX26.Location = New System.Drawing.Point(4, 402)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(600, 22)
        Me.LabelX26.Text = "E."
        Me.TabControlPanel3.Controls.Add(Me.LabelX26)
        Me.LabelX65.Location = New System.Drawing.Point(8, 428)
        Me.LabelX65.Name = "LabelX65"
        Me.LabelX65.Size = New System.Drawing.Size(150, 22)
        Me.LabelX65.Text = "E1. 인지 능력"
        Me.TabControlPanel3.Controls.Add(Me.LabelX65)
        Me.GroupPanel15.Location = New System.Drawing.Point(158, 428)
        Me.GroupPanel15.Name = "GroupPanel15"
        Me.GroupPanel15.Size = New System.Drawing.Size(200, 24)
        Me.TabControlPanel3.Controls.Add(Me.GroupPanel15)
        Me.optE1_0.Location = New System.Drawing.Point(4, 2)
        Me.optE1_0.Name = "optE1_0"
        Me.optE1_0.Size = New System.Drawing.Size(44, 20)
        Me.optE1_0.Text = "0"
        Me.GroupPanel15.Controls.Add(Me.optE1_0)
        Me.optE1_1.Location = New System.Drawing.Point(52, 2)
        Me.optE1_1.Name = "optE1_1"
        Me.optE1_1.Size = New System.Drawing.Size(44, 20)
        Me.optE1_1.Text = "1"
        Me.GroupPanel15.Controls.Add(Me.optE1_1)
        Me.optE1_2.Location = New System.Drawing.Point(100, 2)
        Me.optE1_2.Name = "optE1_2"
        Me.optE1_2.Size = New System.Drawing.Size(44, 20)
        Me.optE1_2.Text = "2"
        Me.GroupPanel15.Controls.Add(Me.optE1_2)
        Me.optE1_3.Location = New System.Drawing.Point(148, 2)
        Me.optE1_3.Name = "optE1_3"
        Me.optE1_3.Size = New System.Drawing.Size(44, 20)
        Me.optE1_3.Text = "3"
        Me.GroupPanel15.Controls.Add(Me.optE1_3)
        Me.LabelX66.Location = New System.Drawing.Point(8, 456)
        Me.LabelX66.Name = "LabelX66"
        Me.LabelX66.Size = New System.Drawing.Size(150, 22)
        Me.LabelX66.Text = "E2. 말하기"
        Me.TabControlPanel3.Controls.Add(Me.LabelX66)
        Me.GroupPanel16.Location = New System.Drawing.Point(158, 456)
        Me.GroupPanel16.Name = "GroupPanel16"
        Me.GroupPanel16.Size = New System.Drawing.Size(200, 24)
        Me.TabControlPanel3.Controls.Add(Me.GroupPanel16)
        Me.optE2_0.Location = New System.Drawing.Point(4, 2)
        Me.optE2_0.Name = "optE2_0"
        Me.optE2_0.Size = New System.Drawing.Size(44, 20)
        Me.optE2_0.Text = "0"
        Me.GroupPanel16.Controls.Add(Me.optE2_0)
        Me.optE2_1.Location = New System.Drawing.Point(52, 2)
        Me.optE2_1.Name = "optE2_1"
        Me.optE2_1.Size = New System.Drawing.Size(44, 20)
        Me.optE2_1.Text = "1"
        Me.GroupPanel16.Controls.Add(Me.optE2_1)
        Me.optE2_2.Location = New System.Drawing.Point(100, 2)
        Me.optE2_2.Name = "optE2_2"
        Me.optE2_2.Size = New System.Drawing.Size(44, 20)
        Me.optE2_2.Text = "2"
        Me.GroupPanel16.Controls.Add(Me.optE2_2)
        Me.optE2_3.Location = New System.Drawing.Point(148, 2)
        Me.optE2_3.Name = "optE2_3"
        Me.optE2_3.Size = New System.Drawing.Size(44, 20)
        Me.optE2_3.Text = "3"
        Me.GroupPanel16.Controls.Add(Me.optE2_3)
        Me.LabelX67.Location = New System.Drawing.Point(8, 484)
        Me.LabelX67.Name = "LabelX67"
        Me.LabelX67.Size = New System.Drawing.Size(150, 22)
        Me.LabelX67.Text = "E3"
        Me.TabControlPanel3.Controls.Add(Me.LabelX67)
        Me.ChkE3_a.Location = New System.Drawing.Point(158, 484)
        Me.ChkE3_a.Name = "ChkE3_a"
        Me.ChkE3_a.Size = New System.Drawing.Size(44, 22)
        Me.ChkE3_a.Text = "a"
        Me.TabControlPanel3.Controls.Add(Me.ChkE3_a)
        Me.ChkE3_b.Location = New System.Drawing.Point(206, 484)
        Me.ChkE3_b.Name = "ChkE3_b"
        Me.ChkE3_b.Size = New System.Drawing.Size(44, 22)
        Me.ChkE3_b.Text = "b"
        Me.TabControlPanel3.Controls.Add(Me.ChkE3_b)
        Me.ChkE3_c.Location = New System.Drawing.Point(254, 484)
        Me.ChkE3_c.Name = "ChkE3_c"
        Me.ChkE3_c.Size = New System.Drawing.Size(44, 22)
        Me.ChkE3_c.Text = "c"
        Me.TabControlPanel3.Controls.Add(Me.ChkE3_c)
        Me.ChkE3_d.Location = New System.Drawing.Point(302, 484)
        Me.ChkE3_d.Name = "ChkE3_d"
        Me.ChkE3_d.Size = New System.Drawing.Size(44, 22)
        Me.ChkE3_d.Text = "d"
        Me.TabControlPanel3.Controls.Add(Me.ChkE3_d)
        Me.ChkE3_e.Location = New System.Drawing.Point(350, 484)
        Me.ChkE3_e.Name = "ChkE3_e"
        Me.ChkE3_e.Size = New System.Drawing.Size(44, 22)
        Me.ChkE3_e.Text = "e"
        Me.TabControlPanel3.Controls.Add(Me.ChkE3_e)
        Me.ChkE3_f.Location = New System.Drawing.Point(398, 484)
        Me.ChkE3_f.Name = "ChkE3_f"
        Me.ChkE3_f.Size = New System.Drawing.Size(44, 22)
        Me.ChkE3_f.Text = "f"
        Me.TabControlPanel3.Controls.Add(Me.ChkE3_f)
        Me.ChkE3_g.Location = New System.Drawing.Point(446, 484)
        Me.ChkE3_g.Name = "ChkE3_g"
        Me.ChkE3_g.Size = New System.Drawing.Size(44, 22)
        Me.ChkE3_g.Text = "g"
        Me.TabControlPanel3.Controls.Add(Me.ChkE3_g)
        Me.ChkE3_h.Location = New System.Drawing.Point(494, 484)
        Me.ChkE3_h.Name = "ChkE3_h"
        Me.ChkE3_h.Size = New System.Drawing.Size(44, 22)
        Me.ChkE3_h.Text = "h"
        Me.TabControlPanel3.Controls.Add(Me.ChkE3_h)
        Me.checkE3e.Location = New System.Drawing.Point(158, 512)
        Me.checkE3e.Name = "checkE3e"
        Me.checkE3e.Size = New System.Drawing.Size(44, 22)
        Me.checkE3e.Text = "e"
        Me.TabControlPanel3.Controls.Add(Me.checkE3e)
        Me.checkE3f.Location = New System.Drawing.Point(206, 512)
        Me.checkE3f.Name = "checkE3f"
        Me.checkE3f.Size = New System.Drawing.Size(44, 22)
        Me.checkE3f.Text = "f"
        Me.TabControlPanel3.Controls.Add(Me.checkE3f)
        Me.checkE3g.Location = New System.Drawing.Point(254, 512)
        Me.checkE3g.Name = "checkE3g"
        Me.checkE3g.Size = New System.Drawing.Size(44, 22)
        Me.checkE3g.Text = "g"
        Me.TabControlPanel3.Controls.Add(Me.checkE3g)
        Me.checkE3h.Location = New System.Drawing.Point(302, 512)
        Me.checkE3h.Name = "checkE3h"
        Me.checkE3h.Size = New System.Drawing.Size(44, 22)
        Me.checkE3h.Text = "h"
        Me.TabControlPanel3.Controls.Add(Me.checkE3h)
        Me.checkE3e.Visible = False
        Me.checkE3f.Visible = False
        Me.checkE3g.Visible = False
        Me.checkE3h.Visible = False
        Me.LabelX27.Location = New System.Drawing.Point(4, 8)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(600, 22)
        Me.LabelX27.Text = "F."
        Me.TabControlPanel4.Controls.Add(Me.LabelX27)
        Me.LabelX68.Location = New System.Drawing.Point(8, 34)
        Me.LabelX68.Name = "LabelX68"
        Me.LabelX68.Size = New System.Drawing.Size(150, 22)
        Me.LabelX68.Text = "F1"
        Me.TabControlPanel4.Controls.Add(Me.LabelX68)
        Me.chkF1_a.Location = New System.Drawing.Point(158, 34)
        Me.chkF1_a.Name = "chkF1_a"
        Me.chkF1_a.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_a.Text = "a"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_a)
        Me.chkF1_b.Location = New System.Drawing.Point(206, 34)
        Me.chkF1_b.Name = "chkF1_b"
        Me.chkF1_b.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_b.Text = "b"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_b)
        Me.chkF1_c.Location = New System.Drawing.Point(254, 34)
        Me.chkF1_c.Name = "chkF1_c"
        Me.chkF1_c.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_c.Text = "c"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_c)
        Me.chkF1_d.Location = New System.Drawing.Point(302, 34)
        Me.chkF1_d.Name = "chkF1_d"
        Me.chkF1_d.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_d.Text = "d"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_d)
        Me.chkF1_e.Location = New System.Drawing.Point(350, 34)
        Me.chkF1_e.Name = "chkF1_e"
        Me.chkF1_e.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_e.Text = "e"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_e)
        Me.chkF1_f.Location = New System.Drawing.Point(398, 34)
        Me.chkF1_f.Name = "chkF1_f"
        Me.chkF1_f.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_f.Text = "f"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_f)
        Me.chkF1_g.Location = New System.Drawing.Point(446, 34)
        Me.chkF1_g.Name = "chkF1_g"
        Me.chkF1_g.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_g.Text = "g"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_g)
        Me.chkF1_h.Location = New System.Drawing.Point(494, 34)
        Me.chkF1_h.Name = "chkF1_h"
        Me.chkF1_h.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_h.Text = "h"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_h)
        Me.chkF1_i.Location = New System.Drawing.Point(542, 34)
        Me.chkF1_i.Name = "chkF1_i"
        Me.chkF1_i.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_i.Text = "i"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_i)
        Me.chkF1_j.Location = New System.Drawing.Point(590, 34)
        Me.chkF1_j.Name = "chkF1_j"
        Me.chkF1_j.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_j.Text = "j"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_j)
        Me.chkF1_k.Location = New System.Drawing.Point(638, 34)
        Me.chkF1_k.Name = "chkF1_k"
        Me.chkF1_k.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_k.Text = "k"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_k)
        Me.chkF1_l.Location = New System.Drawing.Point(686, 34)
        Me.chkF1_l.Name = "chkF1_l"
        Me.chkF1_l.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_l.Text = "l"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_l)
        Me.chkF1_m.Location = New System.Drawing.Point(158, 58)
        Me.chkF1_m.Name = "chkF1_m"
        Me.chkF1_m.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_m.Text = "m"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_m)
        Me.chkF1_n.Location = New System.Drawing.Point(206, 58)
        Me.chkF1_n.Name = "chkF1_n"
        Me.chkF1_n.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_n.Text = "n"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_n)
        Me.chkF1_o.Location = New System.Drawing.Point(254, 58)
        Me.chkF1_o.Name = "chkF1_o"
        Me.chkF1_o.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_o.Text = "o"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_o)
        Me.chkF1_p.Location = New System.Drawing.Point(302, 58)
        Me.chkF1_p.Name = "chkF1_p"
        Me.chkF1_p.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_p.Text = "p"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_p)
        Me.chkF1_q.Location = New System.Drawing.Point(350, 58)
        Me.chkF1_q.Name = "chkF1_q"
        Me.chkF1_q.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_q.Text = "q"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_q)
        Me.chkF1_r.Location = New System.Drawing.Point(398, 58)
        Me.chkF1_r.Name = "chkF1_r"
        Me.chkF1_r.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_r.Text = "r"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_r)
        Me.chkF1_s.Location = New System.Drawing.Point(446, 58)
        Me.chkF1_s.Name = "chkF1_s"
        Me.chkF1_s.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_s.Text = "s"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_s)
        Me.chkF1_t.Location = New System.Drawing.Point(494, 58)
        Me.chkF1_t.Name = "chkF1_t"
        Me.chkF1_t.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_t.Text = "t"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_t)
        Me.chkF1_u.Location = New System.Drawing.Point(542, 58)
        Me.chkF1_u.Name = "chkF1_u"
        Me.chkF1_u.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_u.Text = "u"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_u)
        Me.chkF1_v.Location = New System.Drawing.Point(590, 58)
        Me.chkF1_v.Name = "chkF1_v"
        Me.chkF1_v.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_v.Text = "v"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_v)
        Me.chkF1_w.Location = New System.Drawing.Point(638, 58)
        Me.chkF1_w.Name = "chkF1_w"
        Me.chkF1_w.Size = New System.Drawing.Size(44, 22)
        Me.chkF1_w.Text = "w"
        Me.TabControlPanel4.Controls.Add(Me.chkF1_w)
        Me.LabelX69.Location = New System.Drawing.Point(8, 90)
        Me.LabelX69.Name = "LabelX69"
        Me.LabelX69.Size = New System.Drawing.Size(150, 22)
        Me.LabelX69.Text = "F1a1. 당뇨 혈당"
        Me.TabControlPanel4.Controls.Add(Me.LabelX69)
        Me.pnlF1a1a.Location = New System.Drawing.Point(158, 90)
        Me.pnlF1a1a.Name = "pnlF1a1a"
        Me.pnlF1a1a.Size = New System.Drawing.Size(104, 24)
        Me.TabControlPanel4.Controls.Add(Me.pnlF1a1a)
        Me.optF1a1a_0.Location = New System.Drawing.Point(4, 2)
        Me.optF1a1a_0.Name = "optF1a1a_0"
        Me.optF1a1a_0.Size = New System.Drawing.Size(44, 20)
        Me.optF1a1a_0.Text = "0"
        Me.pnlF1a1a.Controls.Add(Me.optF1a1a_0)
        Me.optF1a1a_1.Location = New System.Drawing.Point(52, 2)
        Me.optF1a1a_1.Name = "optF1a1a_1"
        Me.optF1a1a_1.Size = New System.Drawing.Size(44, 20)
        Me.optF1a1a_1.Text = "1"
        Me.pnlF1a1a.Controls.Add(Me.optF1a1a_1)
        Me.pnlF1a1a.Enabled = False
        Me.LabelX15.Location = New System.Drawing.Point(272, 90)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(50, 22)
        Me.LabelX15.Text = "공복시"
        Me.TabControlPanel4.Controls.Add(Me.LabelX15)
        Me.txtF1a1b_1.Location = New System.Drawing.Point(328, 90)
        Me.txtF1a1b_1.Name = "txtF1a1b_1"
        Me.txtF1a1b_1.Size = New System.Drawing.Size(50, 22)
        Me.TabControlPanel4.Controls.Add(Me.txtF1a1b_1)
        Me.btnF1a1b_1.Location = New System.Drawing.Point(384, 90)
        Me.btnF1a1b_1.Name = "btnF1a1b_1"
        Me.btnF1a1b_1.Size = New System.Drawing.Size(40, 22)
        Me.btnF1a1b_1.Text = "조회"
        Me.TabControlPanel4.Controls.Add(Me.btnF1a1b_1)
        Me.LabelX71.Location = New System.Drawing.Point(430, 90)
        Me.LabelX71.Name = "LabelX71"
        Me.LabelX71.Size = New System.Drawing.Size(70, 22)
        Me.LabelX71.Text = "식후2시간"
        Me.TabControlPanel4.Controls.Add(Me.LabelX71)
        Me.txtF1a1b_2.Location = New System.Drawing.Point(506, 90)
        Me.txtF1a1b_2.Name = "txtF1a1b_2"
        Me.txtF1a1b_2.Size = New System.Drawing.Size(50, 22)
        Me.TabControlPanel4.Controls.Add(Me.txtF1a1b_2)
        Me.btnF1a1b_2.Location = New System.Drawing.Point(562, 90)
        Me.btnF1a1b_2.Name = "btnF1a1b_2"
        Me.btnF1a1b_2.Size = New System.Drawing.Size(40, 22)
        Me.btnF1a1b_2.Text = "조회"
        Me.TabControlPanel4.Controls.Add(Me.btnF1a1b_2)
        Me.LabelX75.Location = New System.Drawing.Point(8, 118)
        Me.LabelX75.Name = "LabelX75"
        Me.LabelX75.Size = New System.Drawing.Size(150, 22)
        Me.LabelX75.Text = "F1a2. 당화혈색소"
        Me.TabControlPanel4.Controls.Add(Me.LabelX75)
        Me.pnlF1a2a.Location = New System.Drawing.Point(158, 118)
        Me.pnlF1a2a.Name = "pnlF1a2a"
        Me.pnlF1a2a.Size = New System.Drawing.Size(104, 24)
        Me.TabControlPanel4.Controls.Add(Me.pnlF1a2a)
        Me.optF1a2a_0.Location = New System.Drawing.Point(4, 2)
        Me.optF1a2a_0.Name = "optF1a2a_0"
        Me.optF1a2a_0.Size = New System.Drawing.Size(44, 20)
        Me.optF1a2a_0.Text = "0"
        Me.pnlF1a2a.Controls.Add(Me.optF1a2a_0)
        Me.optF1a2a_1.Location = New System.Drawing.Point(52, 2)
        Me.optF1a2a_1.Name = "optF1a2a_1"
        Me.optF1a2a_1.Size = New System.Drawing.Size(44, 20)
        Me.optF1a2a_1.Text = "1"
        Me.pnlF1a2a.Controls.Add(Me.optF1a2a_1)
        Me.pnlF1a2a.Enabled = False
        Me.txtF1a2b_1.Location = New System.Drawing.Point(272, 118)
        Me.txtF1a2b_1.Name = "txtF1a2b_1"
        Me.txtF1a2b_1.Size = New System.Drawing.Size(50, 22)
        Me.TabControlPanel4.Controls.Add(Me.txtF1a2b_1)
        Me.LabelX76.Location = New System.Drawing.Point(328, 118)
        Me.LabelX76.Name = "LabelX76"
        Me.LabelX76.Size = New System.Drawing.Size(60, 22)
        Me.LabelX76.Text = "검사일자"
        Me.TabControlPanel4.Controls.Add(Me.LabelX76)
        Me.dtiF1a2b_2.Location = New System.Drawing.Point(394, 118)
        Me.dtiF1a2b_2.Name = "dtiF1a2b_2"
        Me.dtiF1a2b_2.Size = New System.Drawing.Size(110, 22)
        Me.TabControlPanel4.Controls.Add(Me.dtiF1a2b_2)
        Me.btnF1a2a.Location = New System.Drawing.Point(510, 118)
        Me.btnF1a2a.Name = "btnF1a2a"
        Me.btnF1a2a.Size = New System.Drawing.Size(40, 22)
        Me.btnF1a2a.Text = "조회"
        Me.TabControlPanel4.Controls.Add(Me.btnF1a2a)
        Me.LabelX77.Location = New System.Drawing.Point(8, 146)
        Me.LabelX77.Name = "LabelX77"
        Me.LabelX77.Size = New System.Drawing.Size(150, 22)
        Me.LabelX77.Text = "F2"
        Me.TabControlPanel4.Controls.Add(Me.LabelX77)
        Me.chkF2_a.Location = New System.Drawing.Point(158, 146)
        Me.chkF2_a.Name = "chkF2_a"
        Me.chkF2_a.Size = New System.Drawing.Size(44, 22)
        Me.chkF2_a.Text = "a"
        Me.TabControlPanel4.Controls.Add(Me.chkF2_a)
        Me.chkF2_b.Location = New System.Drawing.Point(206, 146)
        Me.chkF2_b.Name = "chkF2_b"
        Me.chkF2_b.Size = New System.Drawing.Size(44, 22)
        Me.chkF2_b.Text = "b"
        Me.TabControlPanel4.Controls.Add(Me.chkF2_b)
        Me.chkF2_c.Location = New System.Drawing.Point(254, 146)
        Me.chkF2_c.Name = "chkF2_c"
        Me.chkF2_c.Size = New System.Drawing.Size(44, 22)
        Me.chkF2_c.Text = "c"
        Me.TabControlPanel4.Controls.Add(Me.chkF2_c)
        Me.chkF2_d.Location = New System.Drawing.Point(302, 146)
        Me.chkF2_d.Name = "chkF2_d"
        Me.chkF2_d.Size = New System.Drawing.Size(44, 22)
        Me.chkF2_d.Text = "d"
        Me.TabControlPanel4.Controls.Add(Me.chkF2_d)
        Me.chkF2_e.Location = New System.Drawing.Point(350, 146)
        Me.chkF2_e.Name = "chkF2_e"
        Me.chkF2_e.Size = New System.Drawing.Size(44, 22)
        Me.chkF2_e.Text = "e"
        Me.TabControlPanel4.Controls.Add(Me.chkF2_e)
        Me.chkF2_f.Location = New System.Drawing.Point(398, 146)
        Me.chkF2_f.Name = "chkF2_f"
        Me.chkF2_f.Size = New System.Drawing.Size(44, 22)
        Me.chkF2_f.Text = "f"
        Me.TabControlPanel4.Controls.Add(Me.chkF2_f)
        Me.chkF2_g.Location = New System.Drawing.Point(446, 146)
        Me.chkF2_g.Name = "chkF2_g"
        Me.chkF2_g.Size = New System.Drawing.Size(44, 22)
        Me.chkF2_g.Text = "g"
        Me.TabControlPanel4.Controls.Add(Me.chkF2_g)
        Me.chkF2_h.Location = New System.Drawing.Point(494, 146)
        Me.chkF2_h.Name = "chkF2_h"
        Me.chkF2_h.Size = New System.Drawing.Size(44, 22)
        Me.chkF2_h.Text = "h"
        Me.TabControlPanel4.Controls.Add(Me.chkF2_h)
        Me.LabelX28.Location = New System.Drawing.Point(4, 174)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(600, 22)
        Me.LabelX28.Text = "G."
        Me.TabControlPanel4.Controls.Add(Me.LabelX28)
        Me.LabelX78.Location = New System.Drawing.Point(8, 200)
        Me.LabelX78.Name = "LabelX78"
        Me.LabelX78.Size = New System.Drawing.Size(150, 22)
        Me.LabelX78.Text = "G1"
        Me.TabControlPanel4.Controls.Add(Me.LabelX78)
        Me.chkG1_a.Location = New System.Drawing.Point(158, 200)
        Me.chkG1_a.Name = "chkG1_a"
        Me.chkG1_a.Size = New System.Drawing.Size(44, 22)
        Me.chkG1_a.Text = "a"
        Me.TabControlPanel4.Controls.Add(Me.chkG1_a)
        Me.chkG1_b.Location = New System.Drawing.Point(206, 200)
        Me.chkG1_b.Name = "chkG1_b"
        Me.chkG1_b.Size = New System.Drawing.Size(44, 22)
        Me.chkG1_b.Text = "b"
        Me.TabControlPanel4.Controls.Add(Me.chkG1_b)
        Me.chkG1_c.Location = New System.Drawing.Point(254, 200)
        Me.chkG1_c.Name = "chkG1_c"
        Me.chkG1_c.Size = New System.Drawing.Size(44, 22)
        Me.chkG1_c.Text = "c"
        Me.TabControlPanel4.Controls.Add(Me.chkG1_c)
        Me.chkG1_d.Location = New System.Drawing.Point(302, 200)
        Me.chkG1_d.Name = "chkG1_d"
        Me.chkG1_d.Size = New System.Drawing.Size(44, 22)
        Me.chkG1_d.Text = "d"
        Me.TabControlPanel4.Controls.Add(Me.chkG1_d)
        Me.chkG1_e.Location = New System.Drawing.Point(350, 200)
        Me.chkG1_e.Name = "chkG1_e"
        Me.chkG1_e.Size = New System.Drawing.Size(44, 22)
        Me.chkG1_e.Text = "e"
        Me.TabControlPanel4.Controls.Add(Me.chkG1_e)
        Me.LabelX79.Location = New System.Drawing.Point(8, 228)
        Me.LabelX79.Name = "LabelX79"
        Me.LabelX79.Size = New System.Drawing.Size(150, 22)
        Me.LabelX79.Text = "G2"
        Me.TabControlPanel4.Controls.Add(Me.LabelX79)
        Me.sprG2.Location = New System.Drawing.Point(158, 228)
        Me.sprG2.Name = "sprG2"
        Me.sprG2.Size = New System.Drawing.Size(400, 82)
        Me.sprG2.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprG2_Sheet1})
        Me.TabControlPanel4.Controls.Add(Me.sprG2)
        Me.sprG2_Sheet1.Reset()
        Me.sprG2_Sheet1.SheetName = "Sheet1"
        Me.sprG2_Sheet1.ColumnCount = 4
        Me.sprG2_Sheet1.RowCount = 3
        Me.sprG2_Sheet1.RowHeader.ColumnCount = 0
        Me.sprG2_Sheet1.Cells.Get(0, 0).Value = "G2a"
        Me.sprG2_Sheet1.Cells.Get(1, 0).Value = "G2b"
        Me.sprG2_Sheet1.Cells.Get(2, 0).Value = "G2c"
        Me.sprG2_Sheet1.Columns.Get(0).Label = "항목"
        Me.sprG2_Sheet1.Columns.Get(0).Locked = True
        Me.sprG2_Sheet1.Columns.Get(0).Width = 100.0!
        CheckBoxCellType11.Caption = "0"
        Me.sprG2_Sheet1.Columns.Get(1).CellType = CheckBoxCellType11
        Me.sprG2_Sheet1.Columns.Get(1).Label = "0"
        Me.sprG2_Sheet1.Columns.Get(1).Width = 98.0!
        CheckBoxCellType12.Caption = "1"
        Me.sprG2_Sheet1.Columns.Get(2).CellType = CheckBoxCellType12
        Me.sprG2_Sheet1.Columns.Get(2).Label = "1"
        Me.sprG2_Sheet1.Columns.Get(2).Width = 98.0!
        CheckBoxCellType13.Caption = "2"
        Me.sprG2_Sheet1.Columns.Get(3).CellType = CheckBoxCellType13
        Me.sprG2_Sheet1.Columns.Get(3).Label = "2"
        Me.sprG2_Sheet1.Columns.Get(3).Width = 98.0!
        Me.LabelX80.Location = New System.Drawing.Point(8, 316)
        Me.LabelX80.Name = "LabelX80"
        Me.LabelX80.Size = New System.Drawing.Size(40, 22)
        Me.LabelX80.Text = "G3"
        Me.TabControlPanel4.Controls.Add(Me.LabelX80)
        Me.LabelX81.Location = New System.Drawing.Point(60, 316)
        Me.LabelX81.Name = "LabelX81"
        Me.LabelX81.Size = New System.Drawing.Size(60, 22)
        Me.LabelX81.Text = "G3a"
        Me.TabControlPanel4.Controls.Add(Me.LabelX81)
        Me.GroupPanel19.Location = New System.Drawing.Point(158, 316)
        Me.GroupPanel19.Name = "GroupPanel19"
        Me.GroupPanel19.Size = New System.Drawing.Size(152, 24)
        Me.TabControlPanel4.Controls.Add(Me.GroupPanel19)
        Me.optG3a_0.Location = New System.Drawing.Point(4, 2)
        Me.optG3a_0.Name = "optG3a_0"
        Me.optG3a_0.Size = New System.Drawing.Size(44, 20)
        Me.optG3a_0.Text = "0"
        Me.GroupPanel19.Controls.Add(Me.optG3a_0)
        Me.optG3a_1.Location = New System.Drawing.Point(52, 2)
        Me.optG3a_1.Name = "optG3a_1"
        Me.optG3a_1.Size = New System.Drawing.Size(44, 20)
        Me.optG3a_1.Text = "1"
        Me.GroupPanel19.Controls.Add(Me.optG3a_1)
        Me.optG3a_2.Location = New System.Drawing.Point(100, 2)
        Me.optG3a_2.Name = "optG3a_2"
        Me.optG3a_2.Size = New System.Drawing.Size(44, 20)
        Me.optG3a_2.Text = "2"
        Me.GroupPanel19.Controls.Add(Me.optG3a_2)
        Me.LabelX82.Location = New System.Drawing.Point(60, 344)
        Me.LabelX82.Name = "LabelX82"
        Me.LabelX82.Size = New System.Drawing.Size(60, 22)
        Me.LabelX82.Text = "G3b"
        Me.TabControlPanel4.Controls.Add(Me.LabelX82)
        Me.GroupPanel20.Location = New System.Drawing.Point(158, 344)
        Me.GroupPanel20.Name = "GroupPanel20"
        Me.GroupPanel20.Size = New System.Drawing.Size(152, 24)
        Me.TabControlPanel4.Controls.Add(Me.GroupPanel20)
        Me.optG3b_0.Location = New System.Drawing.Point(4, 2)
        Me.optG3b_0.Name = "optG3b_0"
        Me.optG3b_0.Size = New System.Drawing.Size(44, 20)
        Me.optG3b_0.Text = "0"
        Me.GroupPanel20.Controls.Add(Me.optG3b_0)
        Me.optG3b_1.Location = New System.Drawing.Point(52, 2)
        Me.optG3b_1.Name = "optG3b_1"
        Me.optG3b_1.Size = New System.Drawing.Size(44, 20)
        Me.optG3b_1.Text = "1"
        Me.GroupPanel20.Controls.Add(Me.optG3b_1)
        Me.optG3b_2.Location = New System.Drawing.Point(100, 2)
        Me.optG3b_2.Name = "optG3b_2"
        Me.optG3b_2.Size = New System.Drawing.Size(44, 20)
        Me.optG3b_2.Text = "2"
        Me.GroupPanel20.Controls.Add(Me.optG3b_2)
        Me.LabelX83.Location = New System.Drawing.Point(8, 372)
        Me.LabelX83.Name = "LabelX83"
        Me.LabelX83.Size = New System.Drawing.Size(150, 22)
        Me.LabelX83.Text = "G4"
        Me.TabControlPanel4.Controls.Add(Me.LabelX83)
        Me.GroupPanel21.Location = New System.Drawing.Point(158, 372)
        Me.GroupPanel21.Name = "GroupPanel21"
        Me.GroupPanel21.Size = New System.Drawing.Size(104, 24)
        Me.TabControlPanel4.Controls.Add(Me.GroupPanel21)
        Me.optG4_0.Location = New System.Drawing.Point(4, 2)
        Me.optG4_0.Name = "optG4_0"
        Me.optG4_0.Size = New System.Drawing.Size(44, 20)
        Me.optG4_0.Text = "0"
        Me.GroupPanel21.Controls.Add(Me.optG4_0)
        Me.optG4_1.Location = New System.Drawing.Point(52, 2)
        Me.optG4_1.Name = "optG4_1"
        Me.optG4_1.Size = New System.Drawing.Size(44, 20)
        Me.optG4_1.Text = "1"
        Me.GroupPanel21.Controls.Add(Me.optG4_1)
        Me.LabelX29.Location = New System.Drawing.Point(4, 8)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(600, 22)
        Me.LabelX29.Text = "H."
        Me.TabControlPanel5.Controls.Add(Me.LabelX29)
        Me.LabelX84.Location = New System.Drawing.Point(8, 34)
        Me.LabelX84.Name = "LabelX84"
        Me.LabelX84.Size = New System.Drawing.Size(150, 22)
        Me.LabelX84.Text = "H1"
        Me.TabControlPanel5.Controls.Add(Me.LabelX84)
        Me.GroupPanel22.Location = New System.Drawing.Point(158, 34)
        Me.GroupPanel22.Name = "GroupPanel22"
        Me.GroupPanel22.Size = New System.Drawing.Size(104, 24)
        Me.TabControlPanel5.Controls.Add(Me.GroupPanel22)
        Me.optH1_0.Location = New System.Drawing.Point(4, 2)
        Me.optH1_0.Name = "optH1_0"
        Me.optH1_0.Size = New System.Drawing.Size(44, 20)
        Me.optH1_0.Text = "0"
        Me.GroupPanel22.Controls.Add(Me.optH1_0)
        Me.optH1_1.Location = New System.Drawing.Point(52, 2)
        Me.optH1_1.Name = "optH1_1"
        Me.optH1_1.Size = New System.Drawing.Size(44, 20)
        Me.optH1_1.Text = "1"
        Me.GroupPanel22.Controls.Add(Me.optH1_1)
        Me.LabelX85.Location = New System.Drawing.Point(8, 62)
        Me.LabelX85.Name = "LabelX85"
        Me.LabelX85.Size = New System.Drawing.Size(40, 22)
        Me.LabelX85.Text = "H2"
        Me.TabControlPanel5.Controls.Add(Me.LabelX85)
        Me.LabelX86.Location = New System.Drawing.Point(60, 62)
        Me.LabelX86.Name = "LabelX86"
        Me.LabelX86.Size = New System.Drawing.Size(60, 22)
        Me.LabelX86.Text = "H2-1a"
        Me.TabControlPanel5.Controls.Add(Me.LabelX86)
        Me.GroupPanel23.Location = New System.Drawing.Point(158, 62)
        Me.GroupPanel23.Name = "GroupPanel23"
        Me.GroupPanel23.Size = New System.Drawing.Size(104, 24)
        Me.TabControlPanel5.Controls.Add(Me.GroupPanel23)
        Me.optH21a_0.Location = New System.Drawing.Point(4, 2)
        Me.optH21a_0.Name = "optH21a_0"
        Me.optH21a_0.Size = New System.Drawing.Size(44, 20)
        Me.optH21a_0.Text = "0"
        Me.GroupPanel23.Controls.Add(Me.optH21a_0)
        Me.optH21a_1.Location = New System.Drawing.Point(52, 2)
        Me.optH21a_1.Name = "optH21a_1"
        Me.optH21a_1.Size = New System.Drawing.Size(44, 20)
        Me.optH21a_1.Text = "1"
        Me.GroupPanel23.Controls.Add(Me.optH21a_1)
        Me.LabelX88.Location = New System.Drawing.Point(272, 62)
        Me.LabelX88.Name = "LabelX88"
        Me.LabelX88.Size = New System.Drawing.Size(40, 22)
        Me.LabelX88.Text = "체중"
        Me.TabControlPanel5.Controls.Add(Me.LabelX88)
        Me.txtH21b_1.Location = New System.Drawing.Point(318, 62)
        Me.txtH21b_1.Name = "txtH21b_1"
        Me.txtH21b_1.Size = New System.Drawing.Size(50, 22)
        Me.TabControlPanel5.Controls.Add(Me.txtH21b_1)
        Me.LabelX89.Location = New System.Drawing.Point(374, 62)
        Me.LabelX89.Name = "LabelX89"
        Me.LabelX89.Size = New System.Drawing.Size(60, 22)
        Me.LabelX89.Text = "측정일자"
        Me.TabControlPanel5.Controls.Add(Me.LabelX89)
        Me.dtiH21b_2.Location = New System.Drawing.Point(440, 62)
        Me.dtiH21b_2.Name = "dtiH21b_2"
        Me.dtiH21b_2.Size = New System.Drawing.Size(110, 22)
        Me.TabControlPanel5.Controls.Add(Me.dtiH21b_2)
        Me.btnH21b_1.Location = New System.Drawing.Point(556, 62)
        Me.btnH21b_1.Name = "btnH21b_1"
        Me.btnH21b_1.Size = New System.Drawing.Size(40, 22)
        Me.btnH21b_1.Text = "조회"
        Me.TabControlPanel5.Controls.Add(Me.btnH21b_1)
        Me.LabelX90.Location = New System.Drawing.Point(60, 90)
        Me.LabelX90.Name = "LabelX90"
        Me.LabelX90.Size = New System.Drawing.Size(60, 22)
        Me.LabelX90.Text = "H2-2"
        Me.TabControlPanel5.Controls.Add(Me.LabelX90)
        Me.GroupPanel24.Location = New System.Drawing.Point(158, 90)
        Me.GroupPanel24.Name = "GroupPanel24"
        Me.GroupPanel24.Size = New System.Drawing.Size(152, 24)
        Me.TabControlPanel5.Controls.Add(Me.GroupPanel24)
        Me.optH22_0.Location = New System.Drawing.Point(4, 2)
        Me.optH22_0.Name = "optH22_0"
        Me.optH22_0.Size = New System.Drawing.Size(44, 20)
        Me.optH22_0.Text = "0"
        Me.GroupPanel24.Controls.Add(Me.optH22_0)
        Me.optH22_1.Location = New System.Drawing.Point(52, 2)
        Me.optH22_1.Name = "optH22_1"
        Me.optH22_1.Size = New System.Drawing.Size(44, 20)
        Me.optH22_1.Text = "1"
        Me.GroupPanel24.Controls.Add(Me.optH22_1)
        Me.optH22_2.Location = New System.Drawing.Point(100, 2)
        Me.optH22_2.Name = "optH22_2"
        Me.optH22_2.Size = New System.Drawing.Size(44, 20)
        Me.optH22_2.Text = "2"
        Me.GroupPanel24.Controls.Add(Me.optH22_2)
        Me.LabelX91.Location = New System.Drawing.Point(8, 118)
        Me.LabelX91.Name = "LabelX91"
        Me.LabelX91.Size = New System.Drawing.Size(40, 22)
        Me.LabelX91.Text = "H3"
        Me.TabControlPanel5.Controls.Add(Me.LabelX91)
        Me.LabelX92.Location = New System.Drawing.Point(60, 118)
        Me.LabelX92.Name = "LabelX92"
        Me.LabelX92.Size = New System.Drawing.Size(60, 22)
        Me.LabelX92.Text = "H3a"
        Me.TabControlPanel5.Controls.Add(Me.LabelX92)
        Me.GroupPanel25.Location = New System.Drawing.Point(158, 118)
        Me.GroupPanel25.Name = "GroupPanel25"
        Me.GroupPanel25.Size = New System.Drawing.Size(104, 24)
        Me.TabControlPanel5.Controls.Add(Me.GroupPanel25)
        Me.optH3a_0.Location = New System.Drawing.Point(4, 2)
        Me.optH3a_0.Name = "optH3a_0"
        Me.optH3a_0.Size = New System.Drawing.Size(44, 20)
        Me.optH3a_0.Text = "0"
        Me.GroupPanel25.Controls.Add(Me.optH3a_0)
        Me.optH3a_1.Location = New System.Drawing.Point(52, 2)
        Me.optH3a_1.Name = "optH3a_1"
        Me.optH3a_1.Size = New System.Drawing.Size(44, 20)
        Me.optH3a_1.Text = "1"
        Me.GroupPanel25.Controls.Add(Me.optH3a_1)
        Me.LabelX93.Location = New System.Drawing.Point(60, 146)
        Me.LabelX93.Name = "LabelX93"
        Me.LabelX93.Size = New System.Drawing.Size(60, 22)
        Me.LabelX93.Text = "H3b"
        Me.TabControlPanel5.Controls.Add(Me.LabelX93)
        Me.GroupPanel26.Location = New System.Drawing.Point(158, 146)
        Me.GroupPanel26.Name = "GroupPanel26"
        Me.GroupPanel26.Size = New System.Drawing.Size(104, 24)
        Me.TabControlPanel5.Controls.Add(Me.GroupPanel26)
        Me.optH3b_0.Location = New System.Drawing.Point(4, 2)
        Me.optH3b_0.Name = "optH3b_0"
        Me.optH3b_0.Size = New System.Drawing.Size(44, 20)
        Me.optH3b_0.Text = "0"
        Me.GroupPanel26.Controls.Add(Me.optH3b_0)
        Me.optH3b_1.Location = New System.Drawing.Point(52, 2)
        Me.optH3b_1.Name = "optH3b_1"
        Me.optH3b_1.Size = New System.Drawing.Size(44, 20)
        Me.optH3b_1.Text = "1"
        Me.GroupPanel26.Controls.Add(Me.optH3b_1)
        Me.LabelX94.Location = New System.Drawing.Point(8, 174)
        Me.LabelX94.Name = "LabelX94"
        Me.LabelX94.Size = New System.Drawing.Size(40, 22)
        Me.LabelX94.Text = "H4"
        Me.TabControlPanel5.Controls.Add(Me.LabelX94)
        Me.LabelX95.Location = New System.Drawing.Point(60, 174)
        Me.LabelX95.Name = "LabelX95"
        Me.LabelX95.Size = New System.Drawing.Size(60, 22)
        Me.LabelX95.Text = "H4a"
        Me.TabControlPanel5.Controls.Add(Me.LabelX95)
        Me.PanelH4a.Location = New System.Drawing.Point(158, 174)
        Me.PanelH4a.Name = "PanelH4a"
        Me.PanelH4a.Size = New System.Drawing.Size(248, 24)
        Me.TabControlPanel5.Controls.Add(Me.PanelH4a)
        Me.optH4a_0.Location = New System.Drawing.Point(4, 2)
        Me.optH4a_0.Name = "optH4a_0"
        Me.optH4a_0.Size = New System.Drawing.Size(44, 20)
        Me.optH4a_0.Text = "0"
        Me.PanelH4a.Controls.Add(Me.optH4a_0)
        Me.optH4a_1.Location = New System.Drawing.Point(52, 2)
        Me.optH4a_1.Name = "optH4a_1"
        Me.optH4a_1.Size = New System.Drawing.Size(44, 20)
        Me.optH4a_1.Text = "1"
        Me.PanelH4a.Controls.Add(Me.optH4a_1)
        Me.optH4a_2.Location = New System.Drawing.Point(100, 2)
        Me.optH4a_2.Name = "optH4a_2"
        Me.optH4a_2.Size = New System.Drawing.Size(44, 20)
        Me.optH4a_2.Text = "2"
        Me.PanelH4a.Controls.Add(Me.optH4a_2)
        Me.optH4a_3.Location = New System.Drawing.Point(148, 2)
        Me.optH4a_3.Name = "optH4a_3"
        Me.optH4a_3.Size = New System.Drawing.Size(44, 20)
        Me.optH4a_3.Text = "3"
        Me.PanelH4a.Controls.Add(Me.optH4a_3)
        Me.optH4a_4.Location = New System.Drawing.Point(196, 2)
        Me.optH4a_4.Name = "optH4a_4"
        Me.optH4a_4.Size = New System.Drawing.Size(44, 20)
        Me.optH4a_4.Text = "4"
        Me.PanelH4a.Controls.Add(Me.optH4a_4)
        Me.LabelX96.Location = New System.Drawing.Point(60, 202)
        Me.LabelX96.Name = "LabelX96"
        Me.LabelX96.Size = New System.Drawing.Size(60, 22)
        Me.LabelX96.Text = "H4b"
        Me.TabControlPanel5.Controls.Add(Me.LabelX96)
        Me.PanelH4b.Location = New System.Drawing.Point(158, 202)
        Me.PanelH4b.Name = "PanelH4b"
        Me.PanelH4b.Size = New System.Drawing.Size(296, 24)
        Me.TabControlPanel5.Controls.Add(Me.PanelH4b)
        Me.optH4b_0.Location = New System.Drawing.Point(4, 2)
        Me.optH4b_0.Name = "optH4b_0"
        Me.optH4b_0.Size = New System.Drawing.Size(44, 20)
        Me.optH4b_0.Text = "0"
        Me.PanelH4b.Controls.Add(Me.optH4b_0)
        Me.optH4b_1.Location = New System.Drawing.Point(52, 2)
        Me.optH4b_1.Name = "optH4b_1"
        Me.optH4b_1.Size = New System.Drawing.Size(44, 20)
        Me.optH4b_1.Text = "1"
        Me.PanelH4b.Controls.Add(Me.optH4b_1)
        Me.optH4b_2.Location = New System.Drawing.Point(100, 2)
        Me.optH4b_2.Name = "optH4b_2"
        Me.optH4b_2.Size = New System.Drawing.Size(44, 20)
        Me.optH4b_2.Text = "2"
        Me.PanelH4b.Controls.Add(Me.optH4b_2)
        Me.optH4b_3.Location = New System.Drawing.Point(148, 2)
        Me.optH4b_3.Name = "optH4b_3"
        Me.optH4b_3.Size = New System.Drawing.Size(44, 20)
        Me.optH4b_3.Text = "3"
        Me.PanelH4b.Controls.Add(Me.optH4b_3)
        Me.optH4b_4.Location = New System.Drawing.Point(196, 2)
        Me.optH4b_4.Name = "optH4b_4"
        Me.optH4b_4.Size = New System.Drawing.Size(44, 20)
        Me.optH4b_4.Text = "4"
        Me.PanelH4b.Controls.Add(Me.optH4b_4)
        Me.optH4b_5.Location = New System.Drawing.Point(244, 2)
        Me.optH4b_5.Name = "optH4b_5"
        Me.optH4b_5.Size = New System.Drawing.Size(44, 20)
        Me.optH4b_5.Text = "5"
        Me.PanelH4b.Controls.Add(Me.optH4b_5)
        Me.LabelX30.Location = New System.Drawing.Point(4, 230)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(600, 22)
        Me.LabelX30.Text = "I."
        Me.TabControlPanel5.Controls.Add(Me.LabelX30)
        Me.LabelX97.Location = New System.Drawing.Point(8, 256)
        Me.LabelX97.Name = "LabelX97"
        Me.LabelX97.Size = New System.Drawing.Size(150, 22)
        Me.LabelX97.Text = "I1"
        Me.TabControlPanel5.Controls.Add(Me.LabelX97)
        Me.Item1Spread.Location = New System.Drawing.Point(158, 256)
        Me.Item1Spread.Name = "Item1Spread"
        Me.Item1Spread.Size = New System.Drawing.Size(520, 62)
        Me.Item1Spread.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprI1_Sheet1})
        Me.TabControlPanel5.Controls.Add(Me.Item1Spread)
        Me.sprI1_Sheet1.Reset()
        Me.sprI1_Sheet1.SheetName = "Sheet1"
        Me.sprI1_Sheet1.ColumnCount = 5
        Me.sprI1_Sheet1.RowCount = 2
        Me.sprI1_Sheet1.RowHeader.ColumnCount = 0
        Me.sprI1_Sheet1.Cells.Get(0, 0).Value = "욕창(압박성 궤양)"
        Me.sprI1_Sheet1.Cells.Get(1, 0).Value = "울혈성 또는 허혈성 궤양 등"
        Me.sprI1_Sheet1.Columns.Get(0).Label = "항목"
        Me.sprI1_Sheet1.Columns.Get(0).Locked = True
        Me.sprI1_Sheet1.Columns.Get(0).Width = 200.0!
        Me.sprI1_Sheet1.Columns.Get(1).Label = "1단계"
        Me.sprI1_Sheet1.Columns.Get(1).Width = 79.0!
        Me.sprI1_Sheet1.Columns.Get(2).Label = "2단계"
        Me.sprI1_Sheet1.Columns.Get(2).Width = 79.0!
        Me.sprI1_Sheet1.Columns.Get(3).Label = "3단계"
        Me.sprI1_Sheet1.Columns.Get(3).Width = 79.0!
        Me.sprI1_Sheet1.Columns.Get(4).Label = "4단계"
        Me.sprI1_Sheet1.Columns.Get(4).Width = 79.0!
        Me.LabelX98.Location = New System.Drawing.Point(8, 324)
        Me.LabelX98.Name = "LabelX98"
        Me.LabelX98.Size = New System.Drawing.Size(40, 22)
        Me.LabelX98.Text = "I2"
        Me.TabControlPanel5.Controls.Add(Me.LabelX98)
        Me.LabelX99.Location = New System.Drawing.Point(60, 324)
        Me.LabelX99.Name = "LabelX99"
        Me.LabelX99.Size = New System.Drawing.Size(60, 22)
        Me.LabelX99.Text = "I2a"
        Me.TabControlPanel5.Controls.Add(Me.LabelX99)
        Me.GroupPanel29.Location = New System.Drawing.Point(158, 324)
        Me.GroupPanel29.Name = "GroupPanel29"
        Me.GroupPanel29.Size = New System.Drawing.Size(104, 24)
        Me.TabControlPanel5.Controls.Add(Me.GroupPanel29)
        Me.optI2a_0.Location = New System.Drawing.Point(4, 2)
        Me.optI2a_0.Name = "optI2a_0"
        Me.optI2a_0.Size = New System.Drawing.Size(44, 20)
        Me.optI2a_0.Text = "0"
        Me.GroupPanel29.Controls.Add(Me.optI2a_0)
        Me.optI2a_1.Location = New System.Drawing.Point(52, 2)
        Me.optI2a_1.Name = "optI2a_1"
        Me.optI2a_1.Size = New System.Drawing.Size(44, 20)
        Me.optI2a_1.Text = "1"
        Me.GroupPanel29.Controls.Add(Me.optI2a_1)
        Me.LabelX100.Location = New System.Drawing.Point(272, 324)
        Me.LabelX100.Name = "LabelX100"
        Me.LabelX100.Size = New System.Drawing.Size(60, 22)
        Me.LabelX100.Text = "발생일자"
        Me.TabControlPanel5.Controls.Add(Me.LabelX100)
        Me.Item2bDateTime.Location = New System.Drawing.Point(338, 324)
        Me.Item2bDateTime.Name = "Item2bDateTime"
        Me.Item2bDateTime.Size = New System.Drawing.Size(110, 22)
        Me.TabControlPanel5.Controls.Add(Me.Item2bDateTime)
        Me.LabelX101.Location = New System.Drawing.Point(8, 352)
        Me.LabelX101.Name = "LabelX101"
        Me.LabelX101.Size = New System.Drawing.Size(150, 22)
        Me.LabelX101.Text = "I3"
        Me.TabControlPanel5.Controls.Add(Me.LabelX101)
        Me.GroupPanel30.Location = New System.Drawing.Point(158, 352)
        Me.GroupPanel30.Name = "GroupPanel30"
        Me.GroupPanel30.Size = New System.Drawing.Size(152, 24)
        Me.TabControlPanel5.Controls.Add(Me.GroupPanel30)
        Me.optI3_0.Location = New System.Drawing.Point(4, 2)
        Me.optI3_0.Name = "optI3_0"
        Me.optI3_0.Size = New System.Drawing.Size(44, 20)
        Me.optI3_0.Text = "0"
        Me.GroupPanel30.Controls.Add(Me.optI3_0)
        Me.optI3_1.Location = New System.Drawing.Point(52, 2)
        Me.optI3_1.Name = "optI3_1"
        Me.optI3_1.Size = New System.Drawing.Size(44, 20)
        Me.optI3_1.Text = "1"
        Me.GroupPanel30.Controls.Add(Me.optI3_1)
        Me.optI3_2.Location = New System.Drawing.Point(100, 2)
        Me.optI3_2.Name = "optI3_2"
        Me.optI3_2.Size = New System.Drawing.Size(44, 20)
        Me.optI3_2.Text = "2"
        Me.GroupPanel30.Controls.Add(Me.optI3_2)
        Me.LabelX102.Location = New System.Drawing.Point(8, 380)
        Me.LabelX102.Name = "LabelX102"
        Me.LabelX102.Size = New System.Drawing.Size(150, 22)
        Me.LabelX102.Text = "I4"
        Me.TabControlPanel5.Controls.Add(Me.LabelX102)
        Me.Item4CheckA.Location = New System.Drawing.Point(158, 380)
        Me.Item4CheckA.Name = "Item4CheckA"
        Me.Item4CheckA.Size = New System.Drawing.Size(44, 22)
        Me.Item4CheckA.Text = "a"
        Me.TabControlPanel5.Controls.Add(Me.Item4CheckA)
        Me.Item4CheckB.Location = New System.Drawing.Point(206, 380)
        Me.Item4CheckB.Name = "Item4CheckB"
        Me.Item4CheckB.Size = New System.Drawing.Size(44, 22)
        Me.Item4CheckB.Text = "b"
        Me.TabControlPanel5.Controls.Add(Me.Item4CheckB)
        Me.Item4CheckC.Location = New System.Drawing.Point(254, 380)
        Me.Item4CheckC.Name = "Item4CheckC"
        Me.Item4CheckC.Size = New System.Drawing.Size(44, 22)
        Me.Item4CheckC.Text = "c"
        Me.TabControlPanel5.Controls.Add(Me.Item4CheckC)
        Me.Item4CheckD.Location = New System.Drawing.Point(302, 380)
        Me.Item4CheckD.Name = "Item4CheckD"
        Me.Item4CheckD.Size = New System.Drawing.Size(44, 22)
        Me.Item4CheckD.Text = "d"
        Me.TabControlPanel5.Controls.Add(Me.Item4CheckD)
        Me.Item4CheckE.Location = New System.Drawing.Point(350, 380)
        Me.Item4CheckE.Name = "Item4CheckE"
        Me.Item4CheckE.Size = New System.Drawing.Size(44, 22)
        Me.Item4CheckE.Text = "e"
        Me.TabControlPanel5.Controls.Add(Me.Item4CheckE)
        Me.LabelX103.Location = New System.Drawing.Point(60, 408)
        Me.LabelX103.Name = "LabelX103"
        Me.LabelX103.Size = New System.Drawing.Size(60, 22)
        Me.LabelX103.Text = "I4b"
        Me.TabControlPanel5.Controls.Add(Me.LabelX103)
        Me.PanelI4b.Location = New System.Drawing.Point(158, 408)
        Me.PanelI4b.Name = "PanelI4b"
        Me.PanelI4b.Size = New System.Drawing.Size(200, 24)
        Me.PanelI4b.Enabled = False
        Me.TabControlPanel5.Controls.Add(Me.PanelI4b)
        Me.Item4bCheck1.Location = New System.Drawing.Point(4, 1)
        Me.Item4bCheck1.Name = "Item4bCheck1"
        Me.Item4bCheck1.Size = New System.Drawing.Size(86, 22)
        Me.Item4bCheck1.Text = "1. 발"
        Me.PanelI4b.Controls.Add(Me.Item4bCheck1)
        Me.Item4bCheck2.Location = New System.Drawing.Point(94, 1)
        Me.Item4bCheck2.Name = "Item4bCheck2"
        Me.Item4bCheck2.Size = New System.Drawing.Size(86, 22)
        Me.Item4bCheck2.Text = "2. 발이외"
        Me.PanelI4b.Controls.Add(Me.Item4bCheck2)
        Me.LabelX104.Location = New System.Drawing.Point(8, 436)
        Me.LabelX104.Name = "LabelX104"
        Me.LabelX104.Size = New System.Drawing.Size(150, 22)
        Me.LabelX104.Text = "I5"
        Me.TabControlPanel5.Controls.Add(Me.LabelX104)
        Me.Item5CheckA.Location = New System.Drawing.Point(158, 436)
        Me.Item5CheckA.Name = "Item5CheckA"
        Me.Item5CheckA.Size = New System.Drawing.Size(44, 22)
        Me.Item5CheckA.Text = "a"
        Me.TabControlPanel5.Controls.Add(Me.Item5CheckA)
        Me.Item5CheckB.Location = New System.Drawing.Point(206, 436)
        Me.Item5CheckB.Name = "Item5CheckB"
        Me.Item5CheckB.Size = New System.Drawing.Size(44, 22)
        Me.Item5CheckB.Text = "b"
        Me.TabControlPanel5.Controls.Add(Me.Item5CheckB)
        Me.Item5CheckC.Location = New System.Drawing.Point(254, 436)
        Me.Item5CheckC.Name = "Item5CheckC"
        Me.Item5CheckC.Size = New System.Drawing.Size(44, 22)
        Me.Item5CheckC.Text = "c"
        Me.TabControlPanel5.Controls.Add(Me.Item5CheckC)
        Me.Item5CheckD.Location = New System.Drawing.Point(302, 436)
        Me.Item5CheckD.Name = "Item5CheckD"
        Me.Item5CheckD.Size = New System.Drawing.Size(44, 22)
        Me.Item5CheckD.Text = "d"
        Me.TabControlPanel5.Controls.Add(Me.Item5CheckD)
        Me.chkI5_e.Location = New System.Drawing.Point(350, 436)
        Me.chkI5_e.Name = "chkI5_e"
        Me.chkI5_e.Size = New System.Drawing.Size(44, 22)
        Me.chkI5_e.Text = "e"
        Me.TabControlPanel5.Controls.Add(Me.chkI5_e)
        Me.chkI5_f.Location = New System.Drawing.Point(398, 436)
        Me.chkI5_f.Name = "chkI5_f"
        Me.chkI5_f.Size = New System.Drawing.Size(44, 22)
        Me.chkI5_f.Text = "f"
        Me.TabControlPanel5.Controls.Add(Me.chkI5_f)
        Me.chkI5_g.Location = New System.Drawing.Point(446, 436)
        Me.chkI5_g.Name = "chkI5_g"
        Me.chkI5_g.Size = New System.Drawing.Size(44, 22)
        Me.chkI5_g.Text = "g"
        Me.TabControlPanel5.Controls.Add(Me.chkI5_g)
        Me.LabelX105.Location = New System.Drawing.Point(60, 464)
        Me.LabelX105.Name = "LabelX105"
        Me.LabelX105.Size = New System.Drawing.Size(60, 22)
        Me.LabelX105.Text = "I5d"
        Me.TabControlPanel5.Controls.Add(Me.LabelX105)
        Me.pnlI5d.Location = New System.Drawing.Point(158, 464)
        Me.pnlI5d.Name = "pnlI5d"
        Me.pnlI5d.Size = New System.Drawing.Size(200, 24)
        Me.pnlI5d.Enabled = False
        Me.TabControlPanel5.Controls.Add(Me.pnlI5d)
        Me.Item5dCheck1.Location = New System.Drawing.Point(4, 1)
        Me.Item5dCheck1.Name = "Item5dCheck1"
        Me.Item5dCheck1.Size = New System.Drawing.Size(86, 22)
        Me.Item5dCheck1.Text = "1. 발"
        Me.pnlI5d.Controls.Add(Me.Item5dCheck1)
        Me.chkI5d_2.Location = New System.Drawing.Point(94, 1)
        Me.chkI5d_2.Name = "chkI5d_2"
        Me.chkI5d_2.Size = New System.Drawing.Size(86, 22)
        Me.chkI5d_2.Text = "2. 발이외"
        Me.pnlI5d.Controls.Add(Me.chkI5d_2)
        Me.LabelX106.Location = New System.Drawing.Point(60, 492)
        Me.LabelX106.Name = "LabelX106"
        Me.LabelX106.Size = New System.Drawing.Size(60, 22)
        Me.LabelX106.Text = "I5e"
        Me.TabControlPanel5.Controls.Add(Me.LabelX106)
        Me.pnlI5e.Location = New System.Drawing.Point(158, 492)
        Me.pnlI5e.Name = "pnlI5e"
        Me.pnlI5e.Size = New System.Drawing.Size(200, 24)
        Me.pnlI5e.Enabled = False
        Me.TabControlPanel5.Controls.Add(Me.pnlI5e)
        Me.chkI5e_1.Location = New System.Drawing.Point(4, 1)
        Me.chkI5e_1.Name = "chkI5e_1"
        Me.chkI5e_1.Size = New System.Drawing.Size(86, 22)
        Me.chkI5e_1.Text = "1. 발"
        Me.pnlI5e.Controls.Add(Me.chkI5e_1)
        Me.chkI5e_2.Location = New System.Drawing.Point(94, 1)
        Me.chkI5e_2.Name = "chkI5e_2"
        Me.chkI5e_2.Size = New System.Drawing.Size(86, 22)
        Me.chkI5e_2.Text = "2. 발이외"
        Me.pnlI5e.Controls.Add(Me.chkI5e_2)
        Me.LabelX31.Location = New System.Drawing.Point(4, 8)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(600, 22)
        Me.LabelX31.Text = "J."
        Me.TabControlPanel6.Controls.Add(Me.LabelX31)
        Me.LabelX107.Location = New System.Drawing.Point(8, 34)
        Me.LabelX107.Name = "LabelX107"
        Me.LabelX107.Size = New System.Drawing.Size(150, 22)
        Me.LabelX107.Text = "J1"
        Me.TabControlPanel6.Controls.Add(Me.LabelX107)
        Me.GroupPanel34.Location = New System.Drawing.Point(158, 34)
        Me.GroupPanel34.Name = "GroupPanel34"
        Me.GroupPanel34.Size = New System.Drawing.Size(152, 24)
        Me.TabControlPanel6.Controls.Add(Me.GroupPanel34)
        Me.optJ1_0.Location = New System.Drawing.Point(4, 2)
        Me.optJ1_0.Name = "optJ1_0"
        Me.optJ1_0.Size = New System.Drawing.Size(44, 20)
        Me.optJ1_0.Text = "0"
        Me.GroupPanel34.Controls.Add(Me.optJ1_0)
        Me.optJ1_1.Location = New System.Drawing.Point(52, 2)
        Me.optJ1_1.Name = "optJ1_1"
        Me.optJ1_1.Size = New System.Drawing.Size(44, 20)
        Me.optJ1_1.Text = "1"
        Me.GroupPanel34.Controls.Add(Me.optJ1_1)
        Me.optJ1_2.Location = New System.Drawing.Point(100, 2)
        Me.optJ1_2.Name = "optJ1_2"
        Me.optJ1_2.Size = New System.Drawing.Size(44, 20)
        Me.optJ1_2.Text = "2"
        Me.GroupPanel34.Controls.Add(Me.optJ1_2)
        Me.LabelX32.Location = New System.Drawing.Point(4, 62)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(600, 22)
        Me.LabelX32.Text = "K."
        Me.TabControlPanel6.Controls.Add(Me.LabelX32)
        Me.LabelX108.Location = New System.Drawing.Point(8, 88)
        Me.LabelX108.Name = "LabelX108"
        Me.LabelX108.Size = New System.Drawing.Size(150, 22)
        Me.LabelX108.Text = "K1"
        Me.TabControlPanel6.Controls.Add(Me.LabelX108)
        Me.chkK1_a.Location = New System.Drawing.Point(158, 88)
        Me.chkK1_a.Name = "chkK1_a"
        Me.chkK1_a.Size = New System.Drawing.Size(44, 22)
        Me.chkK1_a.Text = "a"
        Me.TabControlPanel6.Controls.Add(Me.chkK1_a)
        Me.chkK1_b.Location = New System.Drawing.Point(206, 88)
        Me.chkK1_b.Name = "chkK1_b"
        Me.chkK1_b.Size = New System.Drawing.Size(44, 22)
        Me.chkK1_b.Text = "b"
        Me.TabControlPanel6.Controls.Add(Me.chkK1_b)
        Me.chkK1_c.Location = New System.Drawing.Point(254, 88)
        Me.chkK1_c.Name = "chkK1_c"
        Me.chkK1_c.Size = New System.Drawing.Size(44, 22)
        Me.chkK1_c.Text = "c"
        Me.TabControlPanel6.Controls.Add(Me.chkK1_c)
        Me.chkK1_d.Location = New System.Drawing.Point(302, 88)
        Me.chkK1_d.Name = "chkK1_d"
        Me.chkK1_d.Size = New System.Drawing.Size(44, 22)
        Me.chkK1_d.Text = "d"
        Me.TabControlPanel6.Controls.Add(Me.chkK1_d)
        Me.chkK1_e.Location = New System.Drawing.Point(350, 88)
        Me.chkK1_e.Name = "chkK1_e"
        Me.chkK1_e.Size = New System.Drawing.Size(44, 22)
        Me.chkK1_e.Text = "e"
        Me.TabControlPanel6.Controls.Add(Me.chkK1_e)
        Me.chkK1_f.Location = New System.Drawing.Point(398, 88)
        Me.chkK1_f.Name = "chkK1_f"
        Me.chkK1_f.Size = New System.Drawing.Size(44, 22)
        Me.chkK1_f.Text = "f"
        Me.TabControlPanel6.Controls.Add(Me.chkK1_f)
        Me.chkK1_g.Location = New System.Drawing.Point(446, 88)
        Me.chkK1_g.Name = "chkK1_g"
        Me.chkK1_g.Size = New System.Drawing.Size(44, 22)
        Me.chkK1_g.Text = "g"
        Me.TabControlPanel6.Controls.Add(Me.chkK1_g)
        Me.chkK1_h.Location = New System.Drawing.Point(494, 88)
        Me.chkK1_h.Name = "chkK1_h"
        Me.chkK1_h.Size = New System.Drawing.Size(44, 22)
        Me.chkK1_h.Text = "h"
        Me.TabControlPanel6.Controls.Add(Me.chkK1_h)
        Me.chkK1_i.Location = New System.Drawing.Point(542, 88)
        Me.chkK1_i.Name = "chkK1_i"
        Me.chkK1_i.Size = New System.Drawing.Size(44, 22)
        Me.chkK1_i.Text = "i"
        Me.TabControlPanel6.Controls.Add(Me.chkK1_i)
        Me.chkK1_j.Location = New System.Drawing.Point(590, 88)
        Me.chkK1_j.Name = "chkK1_j"
        Me.chkK1_j.Size = New System.Drawing.Size(44, 22)
        Me.chkK1_j.Text = "j"
        Me.TabControlPanel6.Controls.Add(Me.chkK1_j)
        Me.chkK1_k.Location = New System.Drawing.Point(638, 88)
        Me.chkK1_k.Name = "chkK1_k"
        Me.chkK1_k.Size = New System.Drawing.Size(44, 22)
        Me.chkK1_k.Text = "k"
        Me.TabControlPanel6.Controls.Add(Me.chkK1_k)
        Me.chkK1_l.Location = New System.Drawing.Point(686, 88)
        Me.chkK1_l.Name = "chkK1_l"
        Me.chkK1_l.Size = New System.Drawing.Size(44, 22)
        Me.chkK1_l.Text = "l"
        Me.TabControlPanel6.Controls.Add(Me.chkK1_l)
        Me.LabelX109.Location = New System.Drawing.Point(8, 116)
        Me.LabelX109.Name = "LabelX109"
        Me.LabelX109.Size = New System.Drawing.Size(150, 22)
        Me.LabelX109.Text = "K2. 전문재활치료 실시일수"
        Me.TabControlPanel6.Controls.Add(Me.LabelX109)
        Me.txtK2.Location = New System.Drawing.Point(158, 116)
        Me.txtK2.Name = "txtK2"
        Me.txtK2.Size = New System.Drawing.Size(50, 22)
        Me.TabControlPanel6.Controls.Add(Me.txtK2)
        Me.LabelX110.Location = New System.Drawing.Point(214, 116)
        Me.LabelX110.Name = "LabelX110"
        Me.LabelX110.Size = New System.Drawing.Size(60, 22)
        Me.LabelX110.Text = "일/주"
        Me.TabControlPanel6.Controls.Add(Me.LabelX110)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabPatient)
        Me.Name = "환자평가표"
        Me.Size = New System.Drawing.Size(816, 751)
        Me.ResumeLayout(False)
    End Sub

End Class
End Namespace
