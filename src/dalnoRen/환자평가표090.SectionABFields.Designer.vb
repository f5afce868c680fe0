Namespace dalnoRen
Partial Class 환자평가표090
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents pnlMain_BC As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents optB2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optB2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optB2_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX46 As DevComponents.DotNetBar.LabelX
    Friend WithEvents optB1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optB1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX45 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX44 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tabiBC As DevComponents.DotNetBar.TabItem
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents sectionA8Panel As System.Windows.Forms.Panel
    Friend WithEvents sectionA7Panel As System.Windows.Forms.Panel
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents checkA12bItem8 As System.Windows.Forms.CheckBox
    Friend WithEvents checkA12bItem7 As System.Windows.Forms.CheckBox
    Friend WithEvents checkA12bItem6 As System.Windows.Forms.CheckBox
    Friend WithEvents checkA12bItem5 As System.Windows.Forms.CheckBox
    Friend WithEvents checkA12bItem4 As System.Windows.Forms.CheckBox
    Friend WithEvents checkA12bItem3 As System.Windows.Forms.CheckBox
    Friend WithEvents checkA12bItem2 As System.Windows.Forms.CheckBox
    Friend WithEvents checkA12bItem1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sectionA12aPanel As System.Windows.Forms.Panel
    Friend WithEvents optA12a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optA12a_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optA12a_6 As System.Windows.Forms.RadioButton
    Friend WithEvents optA12a_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optA12a_5 As System.Windows.Forms.RadioButton
    Friend WithEvents optA12a_4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents checkA14a As System.Windows.Forms.CheckBox
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents sectionA13Panel As System.Windows.Forms.Panel
    Friend WithEvents optA13_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optA13_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents sectionA11Panel As System.Windows.Forms.Panel
    Friend WithEvents optA11_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optA11_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optA11_6 As System.Windows.Forms.RadioButton
    Friend WithEvents optA11_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optA11_5 As System.Windows.Forms.RadioButton
    Friend WithEvents optA11_4 As System.Windows.Forms.RadioButton
    Friend WithEvents lblDoctorSign As DevComponents.DotNetBar.LabelX
    Friend WithEvents picDoctorSign As System.Windows.Forms.PictureBox
    Friend WithEvents txtDoctor As DevComponents.DotNetBar.Controls.TextBoxX
End Class
End Namespace
