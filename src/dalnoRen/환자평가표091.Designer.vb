Namespace dalnoRen
Partial Class 환자평가표091
    Inherits UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tabPatient = New DevComponents.DotNetBar.TabControl()
        Me.pnlMain_DE = New DevComponents.DotNetBar.TabControlPanel()
        Me.StackPanel1 = New DevExpress.Utils.Layout.StackPanel()
        Me.LabelX58 = New DevComponents.DotNetBar.LabelX()
        Me.txtADL = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.txtADLSum = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnE41_배뇨일지 = New DevComponents.DotNetBar.ButtonX()
        Me.E4bIntegerInput = New DevComponents.Editors.IntegerInput()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.optE4a_1 = New System.Windows.Forms.RadioButton()
        Me.optE4a_0 = New System.Windows.Forms.RadioButton()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.btnE3_g = New DevComponents.DotNetBar.ButtonX()
        Me.btnD = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.SectionE3DateInput1 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pnlD11 = New System.Windows.Forms.Panel()
        Me.optD11_1 = New System.Windows.Forms.RadioButton()
        Me.optD11_0 = New System.Windows.Forms.RadioButton()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.optE2_3 = New System.Windows.Forms.RadioButton()
        Me.optE2_0 = New System.Windows.Forms.RadioButton()
        Me.optE2_2 = New System.Windows.Forms.RadioButton()
        Me.optE2_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX57 = New DevComponents.DotNetBar.LabelX()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.optE1_3 = New System.Windows.Forms.RadioButton()
        Me.optE1_0 = New System.Windows.Forms.RadioButton()
        Me.optE1_2 = New System.Windows.Forms.RadioButton()
        Me.optE1_1 = New System.Windows.Forms.RadioButton()
        Me.LabelX65 = New DevComponents.DotNetBar.LabelX()
        Me.E3CheckBoxH = New System.Windows.Forms.CheckBox()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX66 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX60 = New DevComponents.DotNetBar.LabelX()
        Me.E3CheckBoxG = New System.Windows.Forms.CheckBox()
        Me.DetailSpread = New FarPoint.Win.Spread.FpSpread()
        Me.sprD_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelX67 = New DevComponents.DotNetBar.LabelX()
        Me.E3CheckBoxB = New System.Windows.Forms.CheckBox()
        Me.E3CheckBoxF = New System.Windows.Forms.CheckBox()
        Me.E3CheckBoxC = New System.Windows.Forms.CheckBox()
        Me.E3CheckBoxE = New System.Windows.Forms.CheckBox()
        Me.E3CheckBoxA = New System.Windows.Forms.CheckBox()
        Me.E3CheckBoxD = New System.Windows.Forms.CheckBox()
        Me.tabiDE = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.pnlMain_FG = New DevComponents.DotNetBar.TabControlPanel()
        Me.ltxtNextYmd_HbA1c = New cspControls.LabeldTextBox()
        Me.btnG3a = New DevComponents.DotNetBar.ButtonX()
        Me.F2OptionG = New System.Windows.Forms.CheckBox()
        Me.F2OptionE = New System.Windows.Forms.CheckBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.optG3a_2 = New System.Windows.Forms.RadioButton()
        Me.optG3a_0 = New System.Windows.Forms.RadioButton()
        Me.optG3a_1 = New System.Windows.Forms.RadioButton()
        Me.G1aIntegerInput = New DevComponents.Editors.IntegerInput()
        Me.G2c2Panel = New System.Windows.Forms.Panel()
        Me.optG2c2_1 = New System.Windows.Forms.RadioButton()
        Me.optG2c2_0 = New System.Windows.Forms.RadioButton()
        Me.G2c1Panel = New System.Windows.Forms.Panel()
        Me.optG2c1_1 = New System.Windows.Forms.RadioButton()
        Me.optG2c1_0 = New System.Windows.Forms.RadioButton()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.F1OptionT = New System.Windows.Forms.CheckBox()
        Me.F1OptionH = New System.Windows.Forms.CheckBox()
        Me.F1OptionR = New System.Windows.Forms.CheckBox()
        Me.txtF1a2b_1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.btnG3b = New DevComponents.DotNetBar.ButtonX()
        Me.pnlF1a1a = New System.Windows.Forms.Panel()
        Me.optF1a1a_1 = New System.Windows.Forms.RadioButton()
        Me.optF1a1a_0 = New System.Windows.Forms.RadioButton()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.optG3b_2 = New System.Windows.Forms.RadioButton()
        Me.optG3b_0 = New System.Windows.Forms.RadioButton()
        Me.optG3b_1 = New System.Windows.Forms.RadioButton()
        Me.pnlF1a2a = New System.Windows.Forms.Panel()
        Me.optF1a2a_1 = New System.Windows.Forms.RadioButton()
        Me.optF1a2a_0 = New System.Windows.Forms.RadioButton()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.btnG1a_1 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX68 = New DevComponents.DotNetBar.LabelX()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.btnF1a2a = New DevComponents.DotNetBar.ButtonX()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.F1OptionU = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.F1OptionV = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.btnG2b = New DevComponents.DotNetBar.ButtonX()
        Me.F1OptionW = New System.Windows.Forms.CheckBox()
        Me.txtG2b_3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnF1a1b_2 = New DevComponents.DotNetBar.ButtonX()
        Me.txtG2b_2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.F1OptionS = New System.Windows.Forms.CheckBox()
        Me.txtG2b_1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnF1a1b_1 = New DevComponents.DotNetBar.ButtonX()
        Me.txtG1a_1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX77 = New DevComponents.DotNetBar.LabelX()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.optG4_1 = New System.Windows.Forms.RadioButton()
        Me.optG4_0 = New System.Windows.Forms.RadioButton()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtF1a1b_2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.F2OptionA = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtF1a1b_1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.F1OptionQ = New System.Windows.Forms.CheckBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.optG2a_2 = New System.Windows.Forms.RadioButton()
        Me.optG2a_0 = New System.Windows.Forms.RadioButton()
        Me.optG2a_1 = New System.Windows.Forms.RadioButton()
        Me.chkF1_ab = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.F2OptionB = New System.Windows.Forms.CheckBox()
        Me.chkG1_f = New System.Windows.Forms.CheckBox()
        Me.chkF1_aa = New System.Windows.Forms.CheckBox()
        Me.chkG1_e = New System.Windows.Forms.CheckBox()
        Me.F1OptionP = New System.Windows.Forms.CheckBox()
        Me.pnlG1a_2 = New System.Windows.Forms.Panel()
        Me.optG1a2_1 = New System.Windows.Forms.RadioButton()
        Me.optG1a2_0 = New System.Windows.Forms.RadioButton()
        Me.chkF1_z = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.F2OptionC = New System.Windows.Forms.CheckBox()
        Me.LabelX78 = New DevComponents.DotNetBar.LabelX()
        Me.CheckG1A = New System.Windows.Forms.CheckBox()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX83 = New DevComponents.DotNetBar.LabelX()
        Me.chkF1_y = New System.Windows.Forms.CheckBox()
        Me.G1OptionB = New System.Windows.Forms.CheckBox()
        Me.F1OptionO = New System.Windows.Forms.CheckBox()
        Me.G1OptionC = New System.Windows.Forms.CheckBox()
        Me.chkF1_x = New System.Windows.Forms.CheckBox()
        Me.G1OptionD = New System.Windows.Forms.CheckBox()
        Me.F2OptionD = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LabelX79 = New DevComponents.DotNetBar.LabelX()
        Me.F1OptionN = New System.Windows.Forms.CheckBox()
        Me.LabelX80 = New DevComponents.DotNetBar.LabelX()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.F1OptionM = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.F2OptionF = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.F1OptionL = New System.Windows.Forms.CheckBox()
        Me.chkF1_a = New System.Windows.Forms.CheckBox()
        Me.F1OptionK = New System.Windows.Forms.CheckBox()
        Me.SectionF1DateInput2 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.F2OptionH = New System.Windows.Forms.CheckBox()
        Me.F1CheckBoxB = New System.Windows.Forms.CheckBox()
        Me.F1OptionJ = New System.Windows.Forms.CheckBox()
        Me.F1CheckBoxC = New System.Windows.Forms.CheckBox()
        Me.F1OptionI = New System.Windows.Forms.CheckBox()
        Me.F1CheckBoxD = New System.Windows.Forms.CheckBox()
        Me.F1CheckBoxE = New System.Windows.Forms.CheckBox()
        Me.F1OptionG = New System.Windows.Forms.CheckBox()
        Me.F1OptionF = New System.Windows.Forms.CheckBox()
        Me.tabiFG = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.pnlMain_A = New DevComponents.DotNetBar.TabControlPanel()
        Me.btnEraseNur = New DevComponents.DotNetBar.ButtonX()
        Me.btnEraseDoc = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.btnA9 = New DevComponents.DotNetBar.ButtonX()
        Me.txtA9L = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtA9H = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.pnlA10 = New System.Windows.Forms.Panel()
        Me.pnlA10d = New System.Windows.Forms.Panel()
        Me.optA10d_0 = New System.Windows.Forms.RadioButton()
        Me.optA10d_1 = New System.Windows.Forms.RadioButton()
        Me.pnlA10c = New System.Windows.Forms.Panel()
        Me.optA10c_0 = New System.Windows.Forms.RadioButton()
        Me.optA10c_1 = New System.Windows.Forms.RadioButton()
        Me.pnlA10b = New System.Windows.Forms.Panel()
        Me.optA10b_0 = New System.Windows.Forms.RadioButton()
        Me.optA10b_1 = New System.Windows.Forms.RadioButton()
        Me.pnlA10a = New System.Windows.Forms.Panel()
        Me.optA10a_0 = New System.Windows.Forms.RadioButton()
        Me.optA10a_1 = New System.Windows.Forms.RadioButton()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.pnlA14 = New System.Windows.Forms.Panel()
        Me.pnlA14g = New System.Windows.Forms.Panel()
        Me.optA14g_0 = New System.Windows.Forms.RadioButton()
        Me.optA14g_1 = New System.Windows.Forms.RadioButton()
        Me.pnlA14f = New System.Windows.Forms.Panel()
        Me.optA14f_0 = New System.Windows.Forms.RadioButton()
        Me.optA14f_1 = New System.Windows.Forms.RadioButton()
        Me.pnlA14e = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.optA14e_0 = New System.Windows.Forms.RadioButton()
        Me.optA14e_1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.pnlA14d = New System.Windows.Forms.Panel()
        Me.optA14d_0 = New System.Windows.Forms.RadioButton()
        Me.optA14d_1 = New System.Windows.Forms.RadioButton()
        Me.pnlA14c = New System.Windows.Forms.Panel()
        Me.optA14c_0 = New System.Windows.Forms.RadioButton()
        Me.optA14c_1 = New System.Windows.Forms.RadioButton()
        Me.pnlA14b = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.optA14b_0 = New System.Windows.Forms.RadioButton()
        Me.optA14b_1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.chkA14_a = New System.Windows.Forms.CheckBox()
        Me.pnlA13 = New System.Windows.Forms.Panel()
        Me.optA13_0 = New System.Windows.Forms.RadioButton()
        Me.optA13_1 = New System.Windows.Forms.RadioButton()
        Me.pnlA12b = New System.Windows.Forms.Panel()
        Me.chkA12b_1 = New System.Windows.Forms.CheckBox()
        Me.chkA12b_2 = New System.Windows.Forms.CheckBox()
        Me.chkA12b_3 = New System.Windows.Forms.CheckBox()
        Me.chkA12b_4 = New System.Windows.Forms.CheckBox()
        Me.chkA12b_5 = New System.Windows.Forms.CheckBox()
        Me.chkA12b_6 = New System.Windows.Forms.CheckBox()
        Me.chkA12b_7 = New System.Windows.Forms.CheckBox()
        Me.chkA12b_8 = New System.Windows.Forms.CheckBox()
        Me.txtysmyung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtyscode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblDoctorSign = New DevComponents.DotNetBar.LabelX()
        Me.picDoctorSign = New System.Windows.Forms.PictureBox()
        Me.txtDoctor = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA11 = New System.Windows.Forms.Panel()
        Me.optA11_1 = New System.Windows.Forms.RadioButton()
        Me.optA11_2 = New System.Windows.Forms.RadioButton()
        Me.optA11_6 = New System.Windows.Forms.RadioButton()
        Me.optA11_3 = New System.Windows.Forms.RadioButton()
        Me.optA11_5 = New System.Windows.Forms.RadioButton()
        Me.optA11_4 = New System.Windows.Forms.RadioButton()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlA12a = New System.Windows.Forms.Panel()
        Me.optA12a_1 = New System.Windows.Forms.RadioButton()
        Me.optA12a_2 = New System.Windows.Forms.RadioButton()
        Me.optA12a_6 = New System.Windows.Forms.RadioButton()
        Me.optA12a_3 = New System.Windows.Forms.RadioButton()
        Me.optA12a_5 = New System.Windows.Forms.RadioButton()
        Me.optA12a_4 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.pnlA8 = New System.Windows.Forms.Panel()
        Me.optA8_1 = New System.Windows.Forms.RadioButton()
        Me.optA8_2 = New System.Windows.Forms.RadioButton()
        Me.optA8_6 = New System.Windows.Forms.RadioButton()
        Me.optA8_3 = New System.Windows.Forms.RadioButton()
        Me.optA8_5 = New System.Windows.Forms.RadioButton()
        Me.optA8_4 = New System.Windows.Forms.RadioButton()
        Me.pnlA7 = New System.Windows.Forms.Panel()
        Me.optA7_1 = New System.Windows.Forms.RadioButton()
        Me.optA7_2 = New System.Windows.Forms.RadioButton()
        Me.optA7_7 = New System.Windows.Forms.RadioButton()
        Me.optA7_3 = New System.Windows.Forms.RadioButton()
        Me.optA7_6 = New System.Windows.Forms.RadioButton()
        Me.optA7_4 = New System.Windows.Forms.RadioButton()
        Me.optA7_5 = New System.Windows.Forms.RadioButton()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.A5Panel = New System.Windows.Forms.Panel()
        Me.optA5_3 = New System.Windows.Forms.RadioButton()
        Me.optA5_1 = New System.Windows.Forms.RadioButton()
        Me.optA5_2 = New System.Windows.Forms.RadioButton()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.picNurseSign = New System.Windows.Forms.PictureBox()
        Me.txtNurse = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.lblSign0 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.txtChamgo = New System.Windows.Forms.TextBox()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.tabiA = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.pnlMain_HI = New DevComponents.DotNetBar.TabControlPanel()
        Me.btnH4 = New DevComponents.DotNetBar.ButtonX()
        Me.pnlI5e = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.chkI5e_2 = New System.Windows.Forms.CheckBox()
        Me.chkI5e_1 = New System.Windows.Forms.CheckBox()
        Me.I5hCheckBox = New System.Windows.Forms.CheckBox()
        Me.H3bInput = New DevComponents.Editors.IntegerInput()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.btnH22 = New DevComponents.DotNetBar.ButtonX()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.optI3_2 = New System.Windows.Forms.RadioButton()
        Me.optI3_0 = New System.Windows.Forms.RadioButton()
        Me.optI3_1 = New System.Windows.Forms.RadioButton()
        Me.btnH3a = New DevComponents.DotNetBar.ButtonX()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.I2aPanel = New System.Windows.Forms.Panel()
        Me.optI2a_1 = New System.Windows.Forms.RadioButton()
        Me.optI2a_0 = New System.Windows.Forms.RadioButton()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.LabelX97 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX106 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.sprI1 = New FarPoint.Win.Spread.FpSpread()
        Me.sprI1_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.btnH23b = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX105 = New DevComponents.DotNetBar.LabelX()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.LabelX98 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX84 = New DevComponents.DotNetBar.LabelX()
        Me.chkI5_g = New System.Windows.Forms.CheckBox()
        Me.btnH21b = New DevComponents.DotNetBar.ButtonX()
        Me.chkI5_f = New System.Windows.Forms.CheckBox()
        Me.LabelX85 = New DevComponents.DotNetBar.LabelX()
        Me.txtH23b_1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.chkI5_e = New System.Windows.Forms.CheckBox()
        Me.H21bDateTimeInput = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.dtiI2b = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.txtH21b_1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.pnlI5d = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.chkI5d_2 = New System.Windows.Forms.CheckBox()
        Me.chkI5d_1 = New System.Windows.Forms.CheckBox()
        Me.LabelX89 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX101 = New DevComponents.DotNetBar.LabelX()
        Me.pnlH4b = New System.Windows.Forms.Panel()
        Me.optH4b_5 = New System.Windows.Forms.RadioButton()
        Me.optH4b_0 = New System.Windows.Forms.RadioButton()
        Me.optH4b_4 = New System.Windows.Forms.RadioButton()
        Me.optH4b_1 = New System.Windows.Forms.RadioButton()
        Me.optH4b_3 = New System.Windows.Forms.RadioButton()
        Me.optH4b_2 = New System.Windows.Forms.RadioButton()
        Me.chkI5_d = New System.Windows.Forms.CheckBox()
        Me.LabelX90 = New DevComponents.DotNetBar.LabelX()
        Me.chkI5_c = New System.Windows.Forms.CheckBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.LabelX102 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX93 = New DevComponents.DotNetBar.LabelX()
        Me.chkI5_b = New System.Windows.Forms.CheckBox()
        Me.pnlH4a = New System.Windows.Forms.Panel()
        Me.optH4a_4 = New System.Windows.Forms.RadioButton()
        Me.optH4a_0 = New System.Windows.Forms.RadioButton()
        Me.optH4a_3 = New System.Windows.Forms.RadioButton()
        Me.optH4a_1 = New System.Windows.Forms.RadioButton()
        Me.optH4a_2 = New System.Windows.Forms.RadioButton()
        Me.chkI4_a = New System.Windows.Forms.CheckBox()
        Me.LabelX94 = New DevComponents.DotNetBar.LabelX()
        Me.chkI5_a = New System.Windows.Forms.CheckBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.chkI4_b = New System.Windows.Forms.CheckBox()
        Me.H1Panel = New System.Windows.Forms.Panel()
        Me.optH1_1 = New System.Windows.Forms.RadioButton()
        Me.optH1_0 = New System.Windows.Forms.RadioButton()
        Me.LabelX104 = New DevComponents.DotNetBar.LabelX()
        Me.H3bPanel = New System.Windows.Forms.Panel()
        Me.optH3b1_1 = New System.Windows.Forms.RadioButton()
        Me.optH3b1_0 = New System.Windows.Forms.RadioButton()
        Me.chkI4_e = New System.Windows.Forms.CheckBox()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.optH21a_1 = New System.Windows.Forms.RadioButton()
        Me.optH21a_0 = New System.Windows.Forms.RadioButton()
        Me.chkI4_d = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.chkI4_c = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.H3aPanel = New System.Windows.Forms.Panel()
        Me.optH3a_1 = New System.Windows.Forms.RadioButton()
        Me.optH3a_0 = New System.Windows.Forms.RadioButton()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.H22Panel = New System.Windows.Forms.Panel()
        Me.optH22_2 = New System.Windows.Forms.RadioButton()
        Me.optH22_0 = New System.Windows.Forms.RadioButton()
        Me.optH22_1 = New System.Windows.Forms.RadioButton()
        Me.H23bDateTimeInput = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.optH23a_1 = New System.Windows.Forms.RadioButton()
        Me.optH23a_0 = New System.Windows.Forms.RadioButton()
        Me.tabiHI = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.pnlMain_JK = New DevComponents.DotNetBar.TabControlPanel()
        Me.K1aIntegerInput = New DevComponents.Editors.IntegerInput()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.btnK2 = New DevComponents.DotNetBar.ButtonX()
        Me.pnlJ1 = New System.Windows.Forms.Panel()
        Me.optJ1_2 = New System.Windows.Forms.RadioButton()
        Me.optJ1_1 = New System.Windows.Forms.RadioButton()
        Me.optJ1_0 = New System.Windows.Forms.RadioButton()
        Me.btnK1_a = New DevComponents.DotNetBar.ButtonX()
        Me.BtnJ2 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.txtK1e_2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BtnJ1 = New DevComponents.DotNetBar.ButtonX()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtK1e_1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BtnJ3 = New DevComponents.DotNetBar.ButtonX()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.BtnJ4 = New DevComponents.DotNetBar.ButtonX()
        Me.btnK1e_2 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX107 = New DevComponents.DotNetBar.LabelX()
        Me.btnK1e_1 = New DevComponents.DotNetBar.ButtonX()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.optJ4_4 = New System.Windows.Forms.RadioButton()
        Me.optJ4_3 = New System.Windows.Forms.RadioButton()
        Me.optJ4_2 = New System.Windows.Forms.RadioButton()
        Me.optJ4_1 = New System.Windows.Forms.RadioButton()
        Me.optJ4_0 = New System.Windows.Forms.RadioButton()
        Me.LabelX108 = New DevComponents.DotNetBar.LabelX()
        Me.K1i2Panel = New System.Windows.Forms.Panel()
        Me.optK1i2_1 = New System.Windows.Forms.RadioButton()
        Me.optK1i2_0 = New System.Windows.Forms.RadioButton()
        Me.ChecklistK1ItemA = New System.Windows.Forms.CheckBox()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.ChecklistK1ItemE = New System.Windows.Forms.CheckBox()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.chkK1_b = New System.Windows.Forms.CheckBox()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.optJ3_1 = New System.Windows.Forms.RadioButton()
        Me.optJ3_0 = New System.Windows.Forms.RadioButton()
        Me.chkK1_i = New System.Windows.Forms.CheckBox()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.optJ2_1 = New System.Windows.Forms.RadioButton()
        Me.optJ2_0 = New System.Windows.Forms.RadioButton()
        Me.K1i1Panel = New System.Windows.Forms.Panel()
        Me.optK1i1_1 = New System.Windows.Forms.RadioButton()
        Me.optK1i1_0 = New System.Windows.Forms.RadioButton()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.chkK1_j = New System.Windows.Forms.CheckBox()
        Me.chkK1_c = New System.Windows.Forms.CheckBox()
        Me.LabelX110 = New DevComponents.DotNetBar.LabelX()
        Me.txtK2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.chkK1_d = New System.Windows.Forms.CheckBox()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.chkK1_h = New System.Windows.Forms.CheckBox()
        Me.chkK1_g = New System.Windows.Forms.CheckBox()
        Me.chkK1_f = New System.Windows.Forms.CheckBox()
        Me.chkK1_k = New System.Windows.Forms.CheckBox()
        Me.LabelX109 = New DevComponents.DotNetBar.LabelX()
        Me.tabiJK = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.pnlMain_BC = New DevComponents.DotNetBar.TabControlPanel()
        Me.ltxtNextYmd_GDS = New cspControls.LabeldTextBox()
        Me.ltxtNextYmd_CDR = New cspControls.LabeldTextBox()
        Me.ltxtNextYmd_MMSE = New cspControls.LabeldTextBox()
        Me.pnlC3 = New System.Windows.Forms.Panel()
        Me.optC3_3 = New System.Windows.Forms.RadioButton()
        Me.optC3_0 = New System.Windows.Forms.RadioButton()
        Me.optC3_2 = New System.Windows.Forms.RadioButton()
        Me.optC3_1 = New System.Windows.Forms.RadioButton()
        Me.pnlC2 = New System.Windows.Forms.Panel()
        Me.optC2_3 = New System.Windows.Forms.RadioButton()
        Me.optC2_0 = New System.Windows.Forms.RadioButton()
        Me.optC2_2 = New System.Windows.Forms.RadioButton()
        Me.optC2_1 = New System.Windows.Forms.RadioButton()
        Me.btnC5 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.pnlB2 = New System.Windows.Forms.Panel()
        Me.optB2_2 = New System.Windows.Forms.RadioButton()
        Me.optB2_0 = New System.Windows.Forms.RadioButton()
        Me.optB2_1 = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.pnlB1 = New System.Windows.Forms.Panel()
        Me.optB1_1 = New System.Windows.Forms.RadioButton()
        Me.optB1_0 = New System.Windows.Forms.RadioButton()
        Me.btnC7d = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX()
        Me.btnC7b = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX46 = New DevComponents.DotNetBar.LabelX()
        Me.btnC6b = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX45 = New DevComponents.DotNetBar.LabelX()
        Me.lnkC7b = New System.Windows.Forms.LinkLabel()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.txtC7d_1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX47 = New DevComponents.DotNetBar.LabelX()
        Me.txtC7b_1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX48 = New DevComponents.DotNetBar.LabelX()
        Me.txtC6b_1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX49 = New DevComponents.DotNetBar.LabelX()
        Me.dtiC7d_2 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX50 = New DevComponents.DotNetBar.LabelX()
        Me.dtiC7b_2 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX51 = New DevComponents.DotNetBar.LabelX()
        Me.dtiC6b_2 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.sprC5 = New FarPoint.Win.Spread.FpSpread()
        Me.sprC5_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LabelX52 = New DevComponents.DotNetBar.LabelX()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.pnlC1 = New System.Windows.Forms.Panel()
        Me.optC1_2 = New System.Windows.Forms.RadioButton()
        Me.optC1_0 = New System.Windows.Forms.RadioButton()
        Me.optC1_1 = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.pnlC7c = New System.Windows.Forms.Panel()
        Me.optC7c_1 = New System.Windows.Forms.RadioButton()
        Me.optC7c_0 = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlC4 = New System.Windows.Forms.Panel()
        Me.optC4_1 = New System.Windows.Forms.RadioButton()
        Me.optC4_0 = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pnlC6 = New System.Windows.Forms.Panel()
        Me.optC6a_1 = New System.Windows.Forms.RadioButton()
        Me.optC6a_0 = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnlC7a = New System.Windows.Forms.Panel()
        Me.optC7a_1 = New System.Windows.Forms.RadioButton()
        Me.optC7a_0 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tabiBC = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.Flyout1 = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.btnG2 = New DevComponents.DotNetBar.ButtonX()
        CType(Me.tabPatient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPatient.SuspendLayout()
        Me.pnlMain_DE.SuspendLayout()
        CType(Me.StackPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StackPanel1.SuspendLayout()
        CType(Me.E4bIntegerInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.SectionE3DateInput1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlD11.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.DetailSpread, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprD_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain_FG.SuspendLayout()
        Me.Panel19.SuspendLayout()
        CType(Me.G1aIntegerInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.G2c2Panel.SuspendLayout()
        Me.G2c1Panel.SuspendLayout()
        Me.pnlF1a1a.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.pnlF1a2a.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.pnlG1a_2.SuspendLayout()
        CType(Me.SectionF1DateInput2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain_A.SuspendLayout()
        Me.pnlA10.SuspendLayout()
        Me.pnlA10d.SuspendLayout()
        Me.pnlA10c.SuspendLayout()
        Me.pnlA10b.SuspendLayout()
        Me.pnlA10a.SuspendLayout()
        Me.pnlA14.SuspendLayout()
        Me.pnlA14g.SuspendLayout()
        Me.pnlA14f.SuspendLayout()
        Me.pnlA14e.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.pnlA14d.SuspendLayout()
        Me.pnlA14c.SuspendLayout()
        Me.pnlA14b.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnlA13.SuspendLayout()
        Me.pnlA12b.SuspendLayout()
        CType(Me.picDoctorSign, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlA11.SuspendLayout()
        Me.pnlA12a.SuspendLayout()
        Me.pnlA8.SuspendLayout()
        Me.pnlA7.SuspendLayout()
        Me.A5Panel.SuspendLayout()
        CType(Me.picNurseSign, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain_HI.SuspendLayout()
        Me.pnlI5e.SuspendLayout()
        CType(Me.H3bInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel34.SuspendLayout()
        Me.I2aPanel.SuspendLayout()
        CType(Me.sprI1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprI1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H21bDateTimeInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtiI2b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlI5d.SuspendLayout()
        Me.pnlH4b.SuspendLayout()
        Me.pnlH4a.SuspendLayout()
        Me.H1Panel.SuspendLayout()
        Me.H3bPanel.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.H3aPanel.SuspendLayout()
        Me.H22Panel.SuspendLayout()
        CType(Me.H23bDateTimeInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel30.SuspendLayout()
        Me.pnlMain_JK.SuspendLayout()
        CType(Me.K1aIntegerInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlJ1.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.K1i2Panel.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.K1i1Panel.SuspendLayout()
        Me.pnlMain_BC.SuspendLayout()
        Me.pnlC3.SuspendLayout()
        Me.pnlC2.SuspendLayout()
        Me.pnlB2.SuspendLayout()
        Me.pnlB1.SuspendLayout()
        CType(Me.dtiC7d_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtiC7b_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtiC6b_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprC5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprC5_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlC1.SuspendLayout()
        Me.pnlC7c.SuspendLayout()
        Me.pnlC4.SuspendLayout()
        Me.pnlC6.SuspendLayout()
        Me.pnlC7a.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabPatient
        '
        Me.tabPatient.BackColor = System.Drawing.Color.White
        Me.tabPatient.CanReorderTabs = False
        Me.tabPatient.Controls.Add(Me.pnlMain_FG)
        Me.tabPatient.Controls.Add(Me.pnlMain_DE)
        Me.tabPatient.Controls.Add(Me.pnlMain_BC)
        Me.tabPatient.Controls.Add(Me.pnlMain_A)
        Me.tabPatient.Controls.Add(Me.pnlMain_HI)
        Me.tabPatient.Controls.Add(Me.pnlMain_JK)
        Me.tabPatient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabPatient.Location = New System.Drawing.Point(0, 0)
        Me.tabPatient.Name = "tabPatient"
        Me.tabPatient.SelectedTabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tabPatient.SelectedTabIndex = 4
        Me.tabPatient.Size = New System.Drawing.Size(816, 751)
        Me.tabPatient.Style = DevComponents.DotNetBar.eTabStripStyle.Office2010BackstageBlue
        Me.tabPatient.TabIndex = 1
        Me.tabPatient.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.tabPatient.Tabs.Add(Me.tabiA)
        Me.tabPatient.Tabs.Add(Me.tabiBC)
        Me.tabPatient.Tabs.Add(Me.tabiDE)
        Me.tabPatient.Tabs.Add(Me.tabiFG)
        Me.tabPatient.Tabs.Add(Me.tabiHI)
        Me.tabPatient.Tabs.Add(Me.tabiJK)
        Me.tabPatient.Text = "TabControl1"
        '
        'pnlMain_DE
        '
        Me.pnlMain_DE.AutoScroll = True
        Me.pnlMain_DE.Controls.Add(Me.StackPanel1)
        Me.pnlMain_DE.Controls.Add(Me.btnE41_배뇨일지)
        Me.pnlMain_DE.Controls.Add(Me.E4bIntegerInput)
        Me.pnlMain_DE.Controls.Add(Me.Label66)
        Me.pnlMain_DE.Controls.Add(Me.Panel1)
        Me.pnlMain_DE.Controls.Add(Me.Label65)
        Me.pnlMain_DE.Controls.Add(Me.Label64)
        Me.pnlMain_DE.Controls.Add(Me.btnE3_g)
        Me.pnlMain_DE.Controls.Add(Me.btnD)
        Me.pnlMain_DE.Controls.Add(Me.LabelX25)
        Me.pnlMain_DE.Controls.Add(Me.LabelX10)
        Me.pnlMain_DE.Controls.Add(Me.SectionE3DateInput1)
        Me.pnlMain_DE.Controls.Add(Me.Label14)
        Me.pnlMain_DE.Controls.Add(Me.pnlD11)
        Me.pnlMain_DE.Controls.Add(Me.Panel14)
        Me.pnlMain_DE.Controls.Add(Me.LabelX57)
        Me.pnlMain_DE.Controls.Add(Me.Panel13)
        Me.pnlMain_DE.Controls.Add(Me.LabelX65)
        Me.pnlMain_DE.Controls.Add(Me.E3CheckBoxH)
        Me.pnlMain_DE.Controls.Add(Me.LabelX26)
        Me.pnlMain_DE.Controls.Add(Me.LabelX66)
        Me.pnlMain_DE.Controls.Add(Me.LabelX60)
        Me.pnlMain_DE.Controls.Add(Me.E3CheckBoxG)
        Me.pnlMain_DE.Controls.Add(Me.DetailSpread)
        Me.pnlMain_DE.Controls.Add(Me.LabelX67)
        Me.pnlMain_DE.Controls.Add(Me.E3CheckBoxB)
        Me.pnlMain_DE.Controls.Add(Me.E3CheckBoxF)
        Me.pnlMain_DE.Controls.Add(Me.E3CheckBoxC)
        Me.pnlMain_DE.Controls.Add(Me.E3CheckBoxE)
        Me.pnlMain_DE.Controls.Add(Me.E3CheckBoxA)
        Me.pnlMain_DE.Controls.Add(Me.E3CheckBoxD)
        Me.pnlMain_DE.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlMain_DE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain_DE.Location = New System.Drawing.Point(0, 26)
        Me.pnlMain_DE.Name = "pnlMain_DE"
        Me.pnlMain_DE.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlMain_DE.Size = New System.Drawing.Size(816, 725)
        Me.pnlMain_DE.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pnlMain_DE.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlMain_DE.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pnlMain_DE.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Bottom Or DevComponents.DotNetBar.eBorderSide.Left) _
            Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.pnlMain_DE.Style.GradientAngle = 90
        Me.pnlMain_DE.TabIndex = 9
        Me.pnlMain_DE.TabItem = Me.tabiDE
        '
        'StackPanel1
        '
        Me.StackPanel1.Controls.Add(Me.LabelX58)
        Me.StackPanel1.Controls.Add(Me.txtADL)
        Me.StackPanel1.Controls.Add(Me.LabelX13)
        Me.StackPanel1.Controls.Add(Me.txtADLSum)
        Me.StackPanel1.Location = New System.Drawing.Point(512, 20)
        Me.StackPanel1.Name = "StackPanel1"
        Me.StackPanel1.Size = New System.Drawing.Size(146, 23)
        Me.StackPanel1.TabIndex = 252
        '
        'LabelX58
        '
        Me.LabelX58.AutoSize = True
        Me.LabelX58.BackColor = System.Drawing.Color.Transparent
        Me.LabelX58.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX58.Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX58.ForeColor = System.Drawing.Color.Blue
        Me.LabelX58.Location = New System.Drawing.Point(1, 3)
        Me.LabelX58.Margin = New System.Windows.Forms.Padding(1, 0, 1, 3)
        Me.LabelX58.Name = "LabelX58"
        Me.LabelX58.Size = New System.Drawing.Size(34, 17)
        Me.LabelX58.TabIndex = 46
        Me.LabelX58.Text = "ADL"
        Me.LabelX58.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtADL
        '
        '
        '
        '
        Me.txtADL.Border.Class = "TextBoxBorder"
        Me.txtADL.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtADL.Location = New System.Drawing.Point(37, 1)
        Me.txtADL.Margin = New System.Windows.Forms.Padding(1, 0, 1, 3)
        Me.txtADL.Name = "txtADL"
        Me.txtADL.PreventEnterBeep = True
        Me.txtADL.ReadOnly = True
        Me.txtADL.Size = New System.Drawing.Size(24, 21)
        Me.txtADL.TabIndex = 178
        Me.txtADL.TabStop = False
        '
        'LabelX13
        '
        Me.LabelX13.AutoSize = True
        Me.LabelX13.BackColor = System.Drawing.Color.Transparent
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX13.ForeColor = System.Drawing.Color.Blue
        Me.LabelX13.Location = New System.Drawing.Point(63, 2)
        Me.LabelX13.Margin = New System.Windows.Forms.Padding(1, 0, 1, 3)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(49, 19)
        Me.LabelX13.TabIndex = 250
        Me.LabelX13.Text = "총점수"
        Me.LabelX13.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'txtADLSum
        '
        '
        '
        '
        Me.txtADLSum.Border.Class = "TextBoxBorder"
        Me.txtADLSum.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtADLSum.Location = New System.Drawing.Point(114, 1)
        Me.txtADLSum.Margin = New System.Windows.Forms.Padding(1, 0, 1, 3)
        Me.txtADLSum.Name = "txtADLSum"
        Me.txtADLSum.PreventEnterBeep = True
        Me.txtADLSum.ReadOnly = True
        Me.txtADLSum.Size = New System.Drawing.Size(24, 21)
        Me.txtADLSum.TabIndex = 251
        Me.txtADLSum.TabStop = False
        '
        'btnE41_배뇨일지
        '
        Me.btnE41_배뇨일지.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnE41_배뇨일지.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnE41_배뇨일지.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnE41_배뇨일지.Location = New System.Drawing.Point(330, 545)
        Me.btnE41_배뇨일지.Name = "btnE41_배뇨일지"
        Me.btnE41_배뇨일지.Size = New System.Drawing.Size(25, 22)
        Me.btnE41_배뇨일지.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnE41_배뇨일지.Symbol = ChrW(&HF002)
        Me.btnE41_배뇨일지.SymbolSize = 13.0!
        Me.btnE41_배뇨일지.TabIndex = 249
        Me.btnE41_배뇨일지.Tag = "Select"
        Me.btnE41_배뇨일지.TextColor = System.Drawing.Color.White
        '
        'E4bIntegerInput
        '
        '
        '
        '
        Me.E4bIntegerInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.E4bIntegerInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.E4bIntegerInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.E4bIntegerInput.Enabled = False
        Me.E4bIntegerInput.Location = New System.Drawing.Point(171, 571)
        Me.E4bIntegerInput.Name = "iiE4_b"
        Me.E4bIntegerInput.ShowUpDown = True
        Me.E4bIntegerInput.Size = New System.Drawing.Size(41, 21)
        Me.E4bIntegerInput.TabIndex = 15
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label66.Location = New System.Drawing.Point(19, 574)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(142, 14)
        Me.Label66.TabIndex = 248
        Me.Label66.Text = "b. 배뇨일지 작성일수"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.optE4a_1)
        Me.Panel1.Controls.Add(Me.optE4a_0)
        Me.Panel1.Location = New System.Drawing.Point(171, 545)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(153, 22)
        Me.Panel1.TabIndex = 14
        '
        'optE4a_1
        '
        Me.optE4a_1.AutoSize = True
        Me.optE4a_1.BackColor = System.Drawing.Color.Transparent
        Me.optE4a_1.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE4a_1.Location = New System.Drawing.Point(89, 1)
        Me.optE4a_1.Name = "optE4a_1"
        Me.optE4a_1.Size = New System.Drawing.Size(57, 18)
        Me.optE4a_1.TabIndex = 4
        Me.optE4a_1.Text = "1. 예"
        Me.optE4a_1.UseVisualStyleBackColor = False
        '
        'optE4a_0
        '
        Me.optE4a_0.AutoSize = True
        Me.optE4a_0.BackColor = System.Drawing.Color.Transparent
        Me.optE4a_0.Checked = True
        Me.optE4a_0.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.optE4a_0.Location = New System.Drawing.Point(3, 1)
        Me.optE4a_0.Name = "optE4a_0"
        Me.optE4a_0.Size = New System.Drawing.Size(85, 18)
        Me.optE4a_0.TabIndex = 3
        Me.optE4a_0.TabStop = True
        Me.optE4a_0.Text = "0. 아니오"
        Me.optE4a_0.UseVisualStyleBackColor = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label65.Location = New System.Drawing.Point(19, 549)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(142, 14)
        Me.Label65.TabIndex = 246
        Me.Label65.Text = "a. 배뇨일지 작성여부"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Blue
        Me.Label64.Location = New System.Drawing.Point(23, 271)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(746, 13)
        Me.Label64.TabIndex = 245
        Me.Label64.Text = "※ ADL 평가기준별 점수:  완전자립 1점, 감독필요 2점, 약간의 도움 3점, 상당한도움 4점, 전적인 도움과 행위발생 안함은 5점임."
        '
        'btnE3_g
        '
        Me.btnE3_g.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnE3_g.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnE3_g.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnE3_g.Location = New System.Drawing.Point(187, 476)
        Me.btnE3_g.Name = "btnE3_g"
        Me.btnE3_g.Size = New System.Drawing.Size(25, 23)
        Me.btnE3_g.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnE3_g.Symbol = ChrW(&HF002)
        Me.btnE3_g.SymbolSize = 13.0!
        Me.btnE3_g.TabIndex = 235
        Me.btnE3_g.Tag = "Select"
        Me.btnE3_g.TextColor = System.Drawing.Color.White
        '
        'btnD
        '
        Me.btnD.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnD.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnD.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnD.Location = New System.Drawing.Point(481, 19)
        Me.btnD.Name = "btnD"
        Me.btnD.Size = New System.Drawing.Size(25, 23)
        Me.btnD.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnD.Symbol = ChrW(&HF002)
        Me.btnD.SymbolSize = 13.0!
        Me.btnD.TabIndex = 244
        Me.btnD.TabStop = False
        Me.btnD.Tag = "Select"
        Me.btnD.TextColor = System.Drawing.Color.White
        '
        'LabelX25
        '
        Me.LabelX25.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX25.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.LabelX25.FontBold = True
        Me.LabelX25.ForeColor = System.Drawing.Color.Blue
        Me.LabelX25.Location = New System.Drawing.Point(1, 1)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(814, 16)
        Me.LabelX25.TabIndex = 74
        Me.LabelX25.Text = "  D. 신 체 기 능"
        '
        'LabelX10
        '
        Me.LabelX10.AutoSize = True
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelX10.ForeColor = System.Drawing.Color.Black
        Me.LabelX10.Location = New System.Drawing.Point(14, 527)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(80, 19)
        Me.LabelX10.TabIndex = 193
        Me.LabelX10.Text = "4. 배뇨일지"
        '
        'SectionE3DateInput1
        '
        '
        '
        '
        Me.SectionE3DateInput1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SectionE3DateInput1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SectionE3DateInput1.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.SectionE3DateInput1.Enabled = False
        Me.SectionE3DateInput1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.SectionE3DateInput1.ForeColor = System.Drawing.Color.Red
        Me.SectionE3DateInput1.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.SectionE3DateInput1.IsPopupCalendarOpen = False
        Me.SectionE3DateInput1.Location = New System.Drawing.Point(432, 477)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub

End Class
End Namespace
