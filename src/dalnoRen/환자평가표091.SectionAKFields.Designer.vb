Namespace dalnoRen
Partial Class 환자평가표091
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents pnlMain_A As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents picNurseSign As System.Windows.Forms.PictureBox
    Friend WithEvents txtNurse As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents lblSign0 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX42 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtChamgo As TextBox
    Friend WithEvents LabelX41 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX38 As DevComponents.DotNetBar.LabelX
    Friend WithEvents optA8_6 As RadioButton
    Friend WithEvents optA8_5 As RadioButton
    Friend WithEvents optA8_4 As RadioButton
    Friend WithEvents optA8_3 As RadioButton
    Friend WithEvents optA8_2 As RadioButton
    Friend WithEvents optA8_1 As RadioButton
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
    Friend WithEvents optA7_7 As RadioButton
    Friend WithEvents optA7_6 As RadioButton
    Friend WithEvents optA7_5 As RadioButton
    Friend WithEvents optA7_4 As RadioButton
    Friend WithEvents optA7_3 As RadioButton
    Friend WithEvents optA7_2 As RadioButton
    Friend WithEvents optA7_1 As RadioButton
    Friend WithEvents LabelX34 As DevComponents.DotNetBar.LabelX
    Friend WithEvents optA5_3 As RadioButton
    Friend WithEvents optA5_2 As RadioButton
    Friend WithEvents optA5_1 As RadioButton
    Friend WithEvents LabelX33 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tabiA As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnlMain_JK As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelX110 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX109 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkK1_k As CheckBox
    Friend WithEvents chkK1_j As CheckBox
    Friend WithEvents chkK1_i As CheckBox
    Friend WithEvents chkK1_h As CheckBox
    Friend WithEvents chkK1_g As CheckBox
    Friend WithEvents chkK1_f As CheckBox
    Friend WithEvents ChecklistK1ItemE As CheckBox
    Friend WithEvents chkK1_d As CheckBox
    Friend WithEvents chkK1_c As CheckBox
    Friend WithEvents chkK1_b As CheckBox
    Friend WithEvents ChecklistK1ItemA As CheckBox
    Friend WithEvents LabelX108 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX107 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
End Class
End Namespace
