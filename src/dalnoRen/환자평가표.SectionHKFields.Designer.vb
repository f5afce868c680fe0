Namespace dalnoRen
Partial Public Class 환자평가표
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents LabelX95 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX94 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX93 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel26 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optH3b_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optH3b_0 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupPanel25 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optH3a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optH3a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX92 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX91 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX90 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel24 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optH22_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optH22_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optH22_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX89 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtiH21b_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX88 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtH21b_1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel23 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optH21a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optH21a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX86 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX85 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel22 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optH1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optH1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX84 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX110 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtK2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX109 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkK1_l As System.Windows.Forms.CheckBox
    Friend WithEvents chkK1_k As System.Windows.Forms.CheckBox
    Friend WithEvents chkK1_j As System.Windows.Forms.CheckBox
    Friend WithEvents chkK1_i As System.Windows.Forms.CheckBox
    Friend WithEvents chkK1_h As System.Windows.Forms.CheckBox
    Friend WithEvents chkK1_g As System.Windows.Forms.CheckBox
    Friend WithEvents chkK1_f As System.Windows.Forms.CheckBox
    Friend WithEvents chkK1_e As System.Windows.Forms.CheckBox
    Friend WithEvents chkK1_d As System.Windows.Forms.CheckBox
    Friend WithEvents chkK1_c As System.Windows.Forms.CheckBox
    Friend WithEvents chkK1_b As System.Windows.Forms.CheckBox
End Class
End Namespace
