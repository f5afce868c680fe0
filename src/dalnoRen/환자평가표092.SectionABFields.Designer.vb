Namespace dalnoRen
Partial Public Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents optB2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optB2_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX46 As DevComponents.DotNetBar.LabelX
    Friend WithEvents optB1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optB1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX45 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX44 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tabiBC As DevComponents.DotNetBar.TabItem
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionA8Panel As Panel
    Friend WithEvents SectionA7Panel As Panel
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionA12bCheck8 As CheckBox
    Friend WithEvents SectionA12bCheck7 As CheckBox
    Friend WithEvents SectionA12bCheck6 As CheckBox
    Friend WithEvents SectionA12bCheck5 As CheckBox
    Friend WithEvents SectionA12bCheck4 As CheckBox
    Friend WithEvents SectionA12bCheck3 As CheckBox
    Friend WithEvents SectionA12bCheck2 As CheckBox
    Friend WithEvents SectionA12bCheck1 As CheckBox
    Friend WithEvents Label2 As Label
    Friend WithEvents SectionA12aPanel As Panel
    Friend WithEvents optA12a_1 As RadioButton
    Friend WithEvents optA12a_2 As RadioButton
    Friend WithEvents optA12a_6 As RadioButton
    Friend WithEvents optA12a_3 As RadioButton
    Friend WithEvents optA12a_5 As RadioButton
    Friend WithEvents optA12a_4 As RadioButton
    Friend WithEvents Label1 As Label
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionA14Check As CheckBox
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionA13Panel As Panel
    Friend WithEvents optA13_1 As RadioButton
    Friend WithEvents optA13_0 As RadioButton
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionA11Panel As Panel
    Friend WithEvents optA11_1 As RadioButton
    Friend WithEvents optA11_2 As RadioButton
    Friend WithEvents optA11_6 As RadioButton
    Friend WithEvents optA11_3 As RadioButton
    Friend WithEvents optA11_5 As RadioButton
    Friend WithEvents optA11_4 As RadioButton
    Friend WithEvents lblDoctorSign As DevComponents.DotNetBar.LabelX
    Friend WithEvents picDoctorSign As PictureBox
    Friend WithEvents txtDoctor As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionB2Panel As Panel
    Friend WithEvents SectionB1Panel As Panel
End Class
End Namespace
