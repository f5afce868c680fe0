Namespace dalnoRen
Partial Class 환자평가표090
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tabPatient = New DevComponents.DotNetBar.TabControl()
        Me.pnlMain_JK = New DevComponents.DotNetBar.TabControlPanel()
        Me.btnK2 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelJ1 = New System.Windows.Forms.Panel()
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
        Me.pnlK1j_2 = New System.Windows.Forms.Panel()
        Me.optK1j2_1 = New System.Windows.Forms.RadioButton()
        Me.optK1j2_0 = New System.Windows.Forms.RadioButton()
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
        Me.chkK1_j = New System.Windows.Forms.CheckBox()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.optJ2_1 = New System.Windows.Forms.RadioButton()
        Me.optJ2_0 = New System.Windows.Forms.RadioButton()
        Me.pnlK1j_1 = New System.Windows.Forms.Panel()
        Me.optK1j1_1 = New System.Windows.Forms.RadioButton()
        Me.optK1j1_0 = New System.Windows.Forms.RadioButton()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.chkK1_k = New System.Windows.Forms.CheckBox()
        Me.chkK1_c = New System.Windows.Forms.CheckBox()
        Me.LabelX110 = New DevComponents.DotNetBar.LabelX()
        Me.chkK1_i = New System.Windows.Forms.CheckBox()
        Me.txtK2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.chkK1_d = New System.Windows.Forms.CheckBox()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.chkK1_h = New System.Windows.Forms.CheckBox()
        Me.chkK1_g = New System.Windows.Forms.CheckBox()
        Me.chkK1_f = New System.Windows.Forms.CheckBox()
        Me.chkK1_l = New System.Windows.Forms.CheckBox()
        Me.LabelX109 = New DevComponents.DotNetBar.LabelX()
        Me.tabiJK = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.pnlMain_A = New DevComponents.DotNetBar.TabControlPanel()
        Me.btnEraseNur = New DevComponents.DotNetBar.ButtonX()
        Me.btnEraseDoc = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.btnA9 = New DevComponents.DotNetBar.ButtonX()
        Me.txtA9L = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtA9H = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PanelA10 = New System.Windows.Forms.Panel()
        Me.A10dPanel = New System.Windows.Forms.Panel()
        Me.optA10d_0 = New System.Windows.Forms.RadioButton()
        Me.optA10d_1 = New System.Windows.Forms.RadioButton()
        Me.A10cPanel = New System.Windows.Forms.Panel()
        Me.optA10c_0 = New System.Windows.Forms.RadioButton()
        Me.optA10c_1 = New System.Windows.Forms.RadioButton()
        Me.A10bPanel = New System.Windows.Forms.Panel()
        Me.optA10b_0 = New System.Windows.Forms.RadioButton()
        Me.optA10b_1 = New System.Windows.Forms.RadioButton()
        Me.A10aPanel = New System.Windows.Forms.Panel()
        Me.optA10a_0 = New System.Windows.Forms.RadioButton()
        Me.optA10a_1 = New System.Windows.Forms.RadioButton()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.PanelA14 = New System.Windows.Forms.Panel()
        Me.A14gPanel = New System.Windows.Forms.Panel()
        Me.optA14g_0 = New System.Windows.Forms.RadioButton()
        Me.optA14g_1 = New System.Windows.Forms.RadioButton()
        Me.A14fPanel = New System.Windows.Forms.Panel()
        Me.optA14f_0 = New System.Windows.Forms.RadioButton()
        Me.optA14f_1 = New System.Windows.Forms.RadioButton()
        Me.A14ePanel = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.optA14e_0 = New System.Windows.Forms.RadioButton()
        Me.optA14e_1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.A14dPanel = New System.Windows.Forms.Panel()
        Me.optA14d_0 = New System.Windows.Forms.RadioButton()
        Me.optA14d_1 = New System.Windows.Forms.RadioButton()
        Me.A14cPanel = New System.Windows.Forms.Panel()
        Me.optA14c_0 = New System.Windows.Forms.RadioButton()
        Me.optA14c_1 = New System.Windows.Forms.RadioButton()
        Me.A14bPanel = New System.Windows.Forms.Panel()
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
        Me.PanelA12b = New System.Windows.Forms.Panel()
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
        Me.pnlA5 = New System.Windows.Forms.Panel()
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
        Me.pnlMain_BC = New DevComponents.DotNetBar.TabControlPanel()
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
        Me.pnlMain_DE = New DevComponents.DotNetBar.TabControlPanel()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.btnE3_g = New DevComponents.DotNetBar.ButtonX()
        Me.btnD = New DevComponents.DotNetBar.ButtonX()
        Me.SectionE4Panel = New System.Windows.Forms.Panel()
        Me.optE4_1 = New System.Windows.Forms.RadioButton()
        Me.optE4_0 = New System.Windows.Forms.RadioButton()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.txtADL = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SectionE3DateInput1 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SectionD11Panel = New System.Windows.Forms.Panel()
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
        Me.LabelX58 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX65 = New DevComponents.DotNetBar.LabelX()
        Me.SectionE3CheckH = New System.Windows.Forms.CheckBox()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX66 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX60 = New DevComponents.DotNetBar.LabelX()
        Me.E3gCheckBoxControl = New System.Windows.Forms.CheckBox()
        Me.AssessmentSpread = New FarPoint.Win.Spread.FpSpread()
        Me.sprD_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.LabelX67 = New DevComponents.DotNetBar.LabelX()
        Me.SectionE3CheckB = New System.Windows.Forms.CheckBox()
        Me.SectionE3CheckF = New System.Windows.Forms.CheckBox()
        Me.SectionE3CheckC = New System.Windows.Forms.CheckBox()
        Me.SectionE3CheckE = New System.Windows.Forms.CheckBox()
        Me.SectionE3CheckA = New System.Windows.Forms.CheckBox()
        Me.SectionE3CheckD = New System.Windows.Forms.CheckBox()
        Me.tabiDE = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.pnlMain_FG = New DevComponents.DotNetBar.TabControlPanel()
        Me.CheckF1T = New System.Windows.Forms.CheckBox()
        Me.CheckF1H = New System.Windows.Forms.CheckBox()
        Me.CheckF1R = New System.Windows.Forms.CheckBox()
        Me.Group2cPanel = New System.Windows.Forms.Panel()
        Me.optG2c_1 = New System.Windows.Forms.RadioButton()
        Me.optG2c_0 = New System.Windows.Forms.RadioButton()
        Me.txtF1a2b_1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnG3a = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.btnG3b = New DevComponents.DotNetBar.ButtonX()
        Me.Section1a1aPanel = New System.Windows.Forms.Panel()
        Me.optF1a1a_1 = New System.Windows.Forms.RadioButton()
        Me.optF1a1a_0 = New System.Windows.Forms.RadioButton()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.optG3b_2 = New System.Windows.Forms.RadioButton()
        Me.optG3b_0 = New System.Windows.Forms.RadioButton()
        Me.optG3b_1 = New System.Windows.Forms.RadioButton()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.optG3a_2 = New System.Windows.Forms.RadioButton()
        Me.optG3a_0 = New System.Windows.Forms.RadioButton()
        Me.optG3a_1 = New System.Windows.Forms.RadioButton()
        Me.Section1a2aPanel = New System.Windows.Forms.Panel()
        Me.optF1a2a_1 = New System.Windows.Forms.RadioButton()
        Me.optF1a2a_0 = New System.Windows.Forms.RadioButton()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.btnG1a_1 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX68 = New DevComponents.DotNetBar.LabelX()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.btnF1a2a = New DevComponents.DotNetBar.ButtonX()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.CheckF1U = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CheckF1V = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.btnG2b = New DevComponents.DotNetBar.ButtonX()
        Me.CheckF1W = New System.Windows.Forms.CheckBox()
        Me.txtG2b_3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnF1a1b_2 = New DevComponents.DotNetBar.ButtonX()
        Me.txtG2b_2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CheckF1S = New System.Windows.Forms.CheckBox()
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
        Me.CheckF2A = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtF1a1b_1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CheckF1Q = New System.Windows.Forms.CheckBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.optG2a_2 = New System.Windows.Forms.RadioButton()
        Me.optG2a_0 = New System.Windows.Forms.RadioButton()
        Me.optG2a_1 = New System.Windows.Forms.RadioButton()
        Me.Section1CheckAb = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CheckF2B = New System.Windows.Forms.CheckBox()
        Me.Group1CheckG = New System.Windows.Forms.CheckBox()
        Me.Section1CheckAa = New System.Windows.Forms.CheckBox()
        Me.Group1CheckF = New System.Windows.Forms.CheckBox()
        Me.CheckF1P = New System.Windows.Forms.CheckBox()
        Me.Group1aPanel2 = New System.Windows.Forms.Panel()
        Me.optG1a2_1 = New System.Windows.Forms.RadioButton()
        Me.optG1a2_0 = New System.Windows.Forms.RadioButton()
        Me.Section1CheckZ = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CheckF2C = New System.Windows.Forms.CheckBox()
        Me.LabelX78 = New DevComponents.DotNetBar.LabelX()
        Me.CheckG1A = New System.Windows.Forms.CheckBox()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX83 = New DevComponents.DotNetBar.LabelX()
        Me.Section1CheckY = New System.Windows.Forms.CheckBox()
        Me.CheckG1B = New System.Windows.Forms.CheckBox()
        Me.CheckF1O = New System.Windows.Forms.CheckBox()
        Me.CheckG1C = New System.Windows.Forms.CheckBox()
        Me.Section1CheckX = New System.Windows.Forms.CheckBox()
        Me.CheckG1D = New System.Windows.Forms.CheckBox()
        Me.CheckF2D = New System.Windows.Forms.CheckBox()
        Me.CheckG1E = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LabelX79 = New DevComponents.DotNetBar.LabelX()
        Me.CheckF1N = New System.Windows.Forms.CheckBox()
        Me.LabelX80 = New DevComponents.DotNetBar.LabelX()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CheckF2E = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CheckF1M = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CheckF2F = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CheckF1L = New System.Windows.Forms.CheckBox()
        Me.CheckF2G = New System.Windows.Forms.CheckBox()
        Me.chkF1_a = New System.Windows.Forms.CheckBox()
        Me.CheckF1K = New System.Windows.Forms.CheckBox()
        Me.SectionF1DateInput2 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.CheckF2H = New System.Windows.Forms.CheckBox()
        Me.SectionF1CheckB = New System.Windows.Forms.CheckBox()
        Me.CheckF1J = New System.Windows.Forms.CheckBox()
        Me.SectionF1CheckC = New System.Windows.Forms.CheckBox()
        Me.CheckF1I = New System.Windows.Forms.CheckBox()
        Me.SectionF1CheckD = New System.Windows.Forms.CheckBox()
        Me.SectionF1CheckE = New System.Windows.Forms.CheckBox()
        Me.SectionF1CheckG = New System.Windows.Forms.CheckBox()
        Me.SectionF1CheckF = New System.Windows.Forms.CheckBox()
        Me.tabiFG = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.pnlMain_HI = New DevComponents.DotNetBar.TabControlPanel()
        Me.btnH22 = New DevComponents.DotNetBar.ButtonX()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.optI3_2 = New System.Windows.Forms.RadioButton()
        Me.optI3_0 = New System.Windows.Forms.RadioButton()
        Me.optI3_1 = New System.Windows.Forms.RadioButton()
        Me.btnH3a = New DevComponents.DotNetBar.ButtonX()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.pnlI2a = New System.Windows.Forms.Panel()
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
        Me.pnlI5e = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.chkI5e_2 = New System.Windows.Forms.CheckBox()
        Me.chkI5e_1 = New System.Windows.Forms.CheckBox()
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
        Me.Group4bPanel = New System.Windows.Forms.Panel()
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
        Me.pnlH1 = New System.Windows.Forms.Panel()
        Me.optH1_1 = New System.Windows.Forms.RadioButton()
        Me.optH1_0 = New System.Windows.Forms.RadioButton()
        Me.LabelX104 = New DevComponents.DotNetBar.LabelX()
        Me.pnlH3b = New System.Windows.Forms.Panel()
        Me.optH3b_1 = New System.Windows.Forms.RadioButton()
        Me.optH3b_0 = New System.Windows.Forms.RadioButton()
        Me.chkI4_e = New System.Windows.Forms.CheckBox()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.optH21a_1 = New System.Windows.Forms.RadioButton()
        Me.optH21a_0 = New System.Windows.Forms.RadioButton()
        Me.chkI4_d = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.chkI4_c = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.pnlH3a = New System.Windows.Forms.Panel()
        Me.optH3a_1 = New System.Windows.Forms.RadioButton()
        Me.optH3a_0 = New System.Windows.Forms.RadioButton()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.pnlH22 = New System.Windows.Forms.Panel()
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
        Me.Flyout1 = New DevComponents.DotNetBar.Controls.Flyout(Me.components)
        Me.btnH4 = New DevComponents.DotNetBar.ButtonX()
        CType(Me.tabPatient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPatient.SuspendLayout()
        Me.pnlMain_JK.SuspendLayout()
        Me.PanelJ1.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.pnlK1j_2.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.pnlK1j_1.SuspendLayout()
        Me.pnlMain_A.SuspendLayout()
        Me.PanelA10.SuspendLayout()
        Me.A10dPanel.SuspendLayout()
        Me.A10cPanel.SuspendLayout()
        Me.A10bPanel.SuspendLayout()
        Me.A10aPanel.SuspendLayout()
        Me.PanelA14.SuspendLayout()
        Me.A14gPanel.SuspendLayout()
        Me.A14fPanel.SuspendLayout()
        Me.A14ePanel.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.A14dPanel.SuspendLayout()
        Me.A14cPanel.SuspendLayout()
        Me.A14bPanel.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnlA13.SuspendLayout()
        Me.PanelA12b.SuspendLayout()
        CType(Me.picDoctorSign, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlA11.SuspendLayout()
        Me.pnlA12a.SuspendLayout()
        Me.pnlA8.SuspendLayout()
        Me.pnlA7.SuspendLayout()
        Me.pnlA5.SuspendLayout()
        CType(Me.picNurseSign, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.pnlMain_DE.SuspendLayout()
        Me.SectionE4Panel.SuspendLayout()
        CType(Me.SectionE3DateInput1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SectionD11Panel.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.AssessmentSpread, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprD_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain_FG.SuspendLayout()
        Me.Group2cPanel.SuspendLayout()
        Me.Section1a1aPanel.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Section1a2aPanel.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Group1aPanel2.SuspendLayout()
        CType(Me.SectionF1DateInput2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain_HI.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.pnlI2a.SuspendLayout()
        CType(Me.sprI1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprI1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlI5e.SuspendLayout()
        CType(Me.H21bDateTimeInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtiI2b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlI5d.SuspendLayout()
        Me.Group4bPanel.SuspendLayout()
        Me.pnlH4a.SuspendLayout()
        Me.pnlH1.SuspendLayout()
        Me.pnlH3b.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.pnlH3a.SuspendLayout()
        Me.pnlH22.SuspendLayout()
        CType(Me.H23bDateTimeInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel30.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabPatient
        '
        Me.tabPatient.BackColor = System.Drawing.Color.White
        Me.tabPatient.CanReorderTabs = False
        Me.tabPatient.Controls.Add(Me.pnlMain_HI)
        Me.tabPatient.Controls.Add(Me.pnlMain_JK)
        Me.tabPatient.Controls.Add(Me.pnlMain_A)
        Me.tabPatient.Controls.Add(Me.pnlMain_BC)
        Me.tabPatient.Controls.Add(Me.pnlMain_DE)
        Me.tabPatient.Controls.Add(Me.pnlMain_FG)
        Me.tabPatient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabPatient.Location = New System.Drawing.Point(0, 0)
        Me.tabPatient.Name = "tabPatient"
        Me.tabPatient.SelectedTabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tabPatient.SelectedTabIndex = 4
        Me.tabPatient.Size = New System.Drawing.Size(816, 751)
        Me.tabPatient.Style = DevComponents.DotNetBar.eTabStripStyle.VS2010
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
        'pnlMain_JK
        '
        Me.pnlMain_JK.AutoScroll = True
        Me.pnlMain_JK.Controls.Add(Me.btnK2)
        Me.pnlMain_JK.Controls.Add(Me.PanelJ1)
        Me.pnlMain_JK.Controls.Add(Me.btnK1_a)
        Me.pnlMain_JK.Controls.Add(Me.BtnJ2)
        Me.pnlMain_JK.Controls.Add(Me.LabelX32)
        Me.pnlMain_JK.Controls.Add(Me.txtK1e_2)
        Me.pnlMain_JK.Controls.Add(Me.BtnJ1)
        Me.pnlMain_JK.Controls.Add(Me.Label52)
        Me.pnlMain_JK.Controls.Add(Me.txtK1e_1)
        Me.pnlMain_JK.Controls.Add(Me.BtnJ3)
        Me.pnlMain_JK.Controls.Add(Me.Label51)
        Me.pnlMain_JK.Controls.Add(Me.BtnJ4)
        Me.pnlMain_JK.Controls.Add(Me.btnK1e_2)
        Me.pnlMain_JK.Controls.Add(Me.LabelX107)
        Me.pnlMain_JK.Controls.Add(Me.btnK1e_1)
        Me.pnlMain_JK.Controls.Add(Me.Panel40)
        Me.pnlMain_JK.Controls.Add(Me.LabelX108)
        Me.pnlMain_JK.Controls.Add(Me.pnlK1j_2)
        Me.pnlMain_JK.Controls.Add(Me.ChecklistK1ItemA)
        Me.pnlMain_JK.Controls.Add(Me.LabelX16)
        Me.pnlMain_JK.Controls.Add(Me.Label47)
        Me.pnlMain_JK.Controls.Add(Me.LabelX31)
        Me.pnlMain_JK.Controls.Add(Me.ChecklistK1ItemE)
        Me.pnlMain_JK.Controls.Add(Me.LabelX12)
        Me.pnlMain_JK.Controls.Add(Me.chkK1_b)
        Me.pnlMain_JK.Controls.Add(Me.Panel39)
        Me.pnlMain_JK.Controls.Add(Me.chkK1_j)
        Me.pnlMain_JK.Controls.Add(Me.Panel38)
        Me.pnlMain_JK.Controls.Add(Me.pnlK1j_1)
        Me.pnlMain_JK.Controls.Add(Me.LabelX15)
        Me.pnlMain_JK.Controls.Add(Me.chkK1_k)
        Me.pnlMain_JK.Controls.Add(Me.chkK1_c)
        Me.pnlMain_JK.Controls.Add(Me.LabelX110)
        Me.pnlMain_JK.Controls.Add(Me.chkK1_i)
        Me.pnlMain_JK.Controls.Add(Me.txtK2)
        Me.pnlMain_JK.Controls.Add(Me.Label46)
        Me.pnlMain_JK.Controls.Add(Me.chkK1_d)
        Me.pnlMain_JK.Controls.Add(Me.LabelX17)
        Me.pnlMain_JK.Controls.Add(Me.chkK1_h)
        Me.pnlMain_JK.Controls.Add(Me.chkK1_g)
        Me.pnlMain_JK.Controls.Add(Me.chkK1_f)
        Me.pnlMain_JK.Controls.Add(Me.chkK1_l)
        Me.pnlMain_JK.Controls.Add(Me.LabelX109)
        Me.pnlMain_JK.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlMain_JK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain_JK.Location = New System.Drawing.Point(0, 26)
        Me.pnlMain_JK.Name = "pnlMain_JK"
        Me.pnlMain_JK.Padding = New System.Windows.Forms.Padding(1)
        Me.pnlMain_JK.Size = New System.Drawing.Size(816, 725)
        Me.pnlMain_JK.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.pnlMain_JK.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.pnlMain_JK.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.pnlMain_JK.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.pnlMain_JK.Style.GradientAngle = 90
        Me.pnlMain_JK.TabIndex = 21
        Me.pnlMain_JK.TabItem = Me.tabiJK
        '
        'btnK2
        '
        Me.btnK2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnK2.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnK2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnK2.Location = New System.Drawing.Point(581, 397)
        Me.btnK2.Name = "btnK2"
        Me.btnK2.Size = New System.Drawing.Size(25, 22)
        Me.btnK2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnK2.Symbol = ChrW(&HF002)
        Me.btnK2.SymbolSize = 13.0!
        Me.btnK2.TabIndex = 254
        Me.btnK2.TabStop = False
        Me.btnK2.Tag = "Select"
        Me.btnK2.TextColor = System.Drawing.Color.White
        '
        'pnlJ1
        '
        Me.PanelJ1.BackColor = System.Drawing.Color.White
        Me.PanelJ1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelJ1.Controls.Add(Me.optJ1_2)
        Me.PanelJ1.Controls.Add(Me.optJ1_1)
        Me.PanelJ1.Controls.Add(Me.optJ1_0)
        Me.PanelJ1.Location = New System.Drawing.Point(37, 41)
        Me.PanelJ1.Name = "pnlJ1"
        Me.PanelJ1.Size = New System.Drawing.Size(448, 22)
        Me.PanelJ1.TabIndex = 1
        '
        'optJ1_2
        '
        Me.optJ1_2.AutoSize = True
        Me.optJ1_2.BackColor = System.Drawing.Color.Transparent
        Me.optJ1_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ1_2.Location = New System.Drawing.Point(328, 1)
        Me.optJ1_2.Name = "optJ1_2"
        Me.optJ1_2.Size = New System.Drawing.Size(109, 17)
        Me.optJ1_2.TabIndex = 8
        Me.optJ1_2.Text = "2. 매일 투여됨"
        Me.optJ1_2.UseVisualStyleBackColor = False
        '
        'optJ1_1
        '
        Me.optJ1_1.AutoSize = True
        Me.optJ1_1.BackColor = System.Drawing.Color.Transparent
        Me.optJ1_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ1_1.Location = New System.Drawing.Point(131, 1)
        Me.optJ1_1.Name = "optJ1_1"
        Me.optJ1_1.Size = New System.Drawing.Size(191, 17)
        Me.optJ1_1.TabIndex = 7
        Me.optJ1_1.Text = "1. 투여되었으나 매일은 아님"
        Me.optJ1_1.UseVisualStyleBackColor = False
        '
        'optJ1_0
        '
        Me.optJ1_0.AutoSize = True
        Me.optJ1_0.BackColor = System.Drawing.Color.Transparent
        Me.optJ1_0.Checked = True
        Me.optJ1_0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.optJ1_0.Location = New System.Drawing.Point(3, 1)
        Me.optJ1_0.Name = "optJ1_0"
        Me.optJ1_0.Size = New System.Drawing.Size(122, 17)
        Me.optJ1_0.TabIndex = 6
        Me.optJ1_0.TabStop = True
        Me.optJ1_0.Text = "0. 투여되지 않음"
        Me.optJ1_0.UseVisualStyleBackColor = False
        '
        'btnK1_a
        '
        Me.btnK1_a.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnK1_a.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnK1_a.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnK1_a.Location = New System.Drawing.Point(205, 254)
        Me.btnK1_a.Name = "btnK1_a"
        Me.btnK1_a.Size = New System.Drawing.Size(25, 23)
        Me.btnK1_a.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnK1_a.Symbol = ChrW(&HF002)
        Me.btnK1_a.SymbolSize = 13.0!
        Me.btnK1_a.TabIndex = 233
        Me.btnK1_a.TabStop = False
        Me.btnK1_a.Tag = "Select"
        Me.btnK1_a.TextColor = System.Drawing.Color.White
        '
        'btnJ2
        '
        Me.BtnJ2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnJ2.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.BtnJ2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BtnJ2.Location = New System.Drawing.Point(196, 89)
        Me.BtnJ2.Name = "btnJ2"
        Me.BtnJ2.Size = New System.Drawing.Size(25, 22)
        Me.BtnJ2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnJ2.Symbol = ChrW(&HF002)
        Me.BtnJ2.SymbolSize = 13.0!
        Me.BtnJ2.TabIndex = 237
        Me.BtnJ2.TabStop = False
        Me.BtnJ2.Tag = "Select"
        Me.BtnJ2.TextColor = System.Drawing.Color.White
        '
        'LabelX32
        '
        Me.LabelX32.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.LabelX32.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX32.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX32.FontBold = True
        Me.LabelX32.ForeColor = System.Drawing.Color.Blue
        Me.LabelX32.Location = New System.Drawing.Point(1, 1)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(814, 16)
        Me.LabelX32.TabIndex = 133
        Me.LabelX32.Text = "  J. 투 약"
        '
        'txtK1e_2
        '
        Me.txtK1e_2.Border.Class = "TextBoxBorder"
        Me.txtK1e_2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtK1e_2.Enabled = False
        Me.txtK1e_2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtK1e_2.ForeColor = System.Drawing.Color.Red
        Me.txtK1e_2.Location = New System.Drawing.Point(548, 297)
        Me.txtK1e_2.MaxLength = 3
        Me.txtK1e_2.Name = "txtK1e_2"
        Me.txtK1e_2.PreventEnterBeep = True
        Me.txtK1e_2.Size = New System.Drawing.Size(41, 22)
        Me.txtK1e_2.TabIndex = 11
        Me.txtK1e_2.Tag = ""
        Me.txtK1e_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtK1e_2.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'btnJ1
        '
        Me.BtnJ1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnJ1.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.BtnJ1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BtnJ1.Location = New System.Drawing.Point(491, 41)
        Me.BtnJ1.Name = "btnJ1"
        Me.BtnJ1.Size = New System.Drawing.Size(25, 22)
        Me.BtnJ1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnJ1.Symbol = ChrW(&HF002)
        Me.BtnJ1.SymbolSize = 13.0!
        Me.BtnJ1.TabIndex = 236
        Me.BtnJ1.TabStop = False
        Me.BtnJ1.Tag = "Select"
        Me.BtnJ1.TextColor = System.Drawing.Color.White
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label52.Location = New System.Drawing.Point(416, 301)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(130, 14)
        Me.Label52.TabIndex = 252
        Me.Label52.Text = "e-2 산소 투여 일수"
        '
        'txtK1e_1
        '
        Me.txtK1e_1.Border.Class = "TextBoxBorder"
        Me.txtK1e_1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtK1e_1.Enabled = False
        Me.txtK1e_1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtK1e_1.ForeColor = System.Drawing.Color.Red
        Me.txtK1e_1.Location = New System.Drawing.Point(338, 297)
        Me.txtK1e_1.MaxLength = 3
        Me.txtK1e_1.Name = "txtK1e_1"
        Me.txtK1e_1.PreventEnterBeep = True
        Me.txtK1e_1.Size = New System.Drawing.Size(45, 22)
        Me.txtK1e_1.TabIndex = 10
        Me.txtK1e_1.Tag = ""
        Me.txtK1e_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtK1e_1.WatermarkFont = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        '
        'btnJ3
        '
        Me.BtnJ3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnJ3.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.BtnJ3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BtnJ3.Location = New System.Drawing.Point(196, 137)
        Me.BtnJ3.Name = "btnJ3"
        Me.BtnJ3.Size = New System.Drawing.Size(25, 22)
        Me.BtnJ3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnJ3.Symbol = ChrW(&HF002)
        Me.BtnJ3.SymbolSize = 13.0!
        Me.BtnJ3.TabIndex = 235
        Me.BtnJ3.TabStop = False
        Me.BtnJ3.Tag = "Select"
        Me.BtnJ3.TextColor = System.Drawing.Color.White
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.Label51.Location = New System.Drawing.Point(139, 302)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(198, 14)
        Me.Label51.TabIndex = 251
        Me.Label51.Text = "e-1 (산소투여 전) 산소포화도"
        '
        'btnJ4
        '
        Me.BtnJ4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BtnJ4.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.BtnJ4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BtnJ4.Location = New System.Drawing.Point(555, 185)
        Me.BtnJ4.Name = "btnJ4"
        Me.BtnJ4.Size = New System.Drawing.Size(25, 22)
        Me.BtnJ4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BtnJ4.Symbol = ChrW(&HF002)
        Me.BtnJ4.SymbolSize = 13.0!
        Me.BtnJ4.TabIndex = 234
        Me.BtnJ4.TabStop = False
        Me.BtnJ4.Tag = "Select"
        Me.BtnJ4.TextColor = System.Drawing.Color.White
        '
        'btnK1e_2
        '
        Me.btnK1e_2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnK1e_2.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnK1e_2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnK1e_2.Location = New System.Drawing.Point(613, 297)
        Me.btnK1e_2.Name = "btnK1e_2"
        Me.btnK1e_2.Size = New System.Drawing.Size(25, 22)
        Me.btnK1e_2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnK1e_2.Symbol = ChrW(&HF002)
        Me.btnK1e_2.SymbolSize = 13.0!
        Me.btnK1e_2.TabIndex = 250
        Me.btnK1e_2.TabStop = False
        Me.btnK1e_2.Tag = "Select"
        Me.btnK1e_2.TextColor = System.Drawing.Color.White
        '
        'LabelX107
        '
        Me.LabelX107.AutoSize = True
        Me.LabelX107.BackColor = System.Drawing.Color.Transparent
        Me.LabelX107.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX107.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelX107.ForeColor = System.Drawing.Color.Black
        Me.LabelX107.Location = New System.Drawing.Point(13, 23)
        Me.LabelX107.Name = "LabelX107"
        Me.LabelX107.Size = New System.Drawing.Size(168, 19)
        Me.LabelX107.TabIndex = 113
        Me.LabelX107.Text = "1.인슐린 주사제 투여 일수"
        '
        'btnK1e_1
        '
        Me.btnK1e_1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnK1e_1.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnK1e_1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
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
