Namespace dalnoRen
Partial Public Class 환자평가표091
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents optB2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optB2_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX46 As DevComponents.DotNetBar.LabelX
    Friend WithEvents optB1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optB1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX45 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX44 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA8 As System.Windows.Forms.Panel
    Friend WithEvents pnlA7 As System.Windows.Forms.Panel
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkA12b_8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkA12b_7 As System.Windows.Forms.CheckBox
    Friend WithEvents chkA12b_6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkA12b_5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkA12b_4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkA12b_3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkA12b_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkA12b_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnlA12a As System.Windows.Forms.Panel
    Friend WithEvents optA12a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optA12a_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optA12a_6 As System.Windows.Forms.RadioButton
    Friend WithEvents optA12a_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optA12a_5 As System.Windows.Forms.RadioButton
    Friend WithEvents optA12a_4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkA14_a As System.Windows.Forms.CheckBox
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA13 As System.Windows.Forms.Panel
    Friend WithEvents optA13_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optA13_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA11 As System.Windows.Forms.Panel
    Friend WithEvents optA11_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optA11_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optA11_6 As System.Windows.Forms.RadioButton
    Friend WithEvents optA11_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optA11_5 As System.Windows.Forms.RadioButton
    Friend WithEvents optA11_4 As System.Windows.Forms.RadioButton
    Friend WithEvents lblDoctorSign As DevComponents.DotNetBar.LabelX
    Friend WithEvents picDoctorSign As System.Windows.Forms.PictureBox
    Friend WithEvents txtDoctor As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlB2 As System.Windows.Forms.Panel
    Friend WithEvents pnlB1 As System.Windows.Forms.Panel
End Class
End Namespace
