Namespace dalnoRen
Partial Class 환자평가표
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents chkF1_m As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_l As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_k As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_j As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_i As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_h As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_g As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_f As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_e As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_d As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_c As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_b As System.Windows.Forms.CheckBox
    Friend WithEvents dtiF1a2b_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX76 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtF1a2b_1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX75 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlF1a2a As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optF1a2a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optF1a2a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents txtF1a1b_2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX71 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtF1a1b_1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents pnlF1a1a As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optF1a1a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optF1a1a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX69 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX68 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnH21b_1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX106 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX105 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkI5_g As System.Windows.Forms.CheckBox
    Friend WithEvents chkI5_f As System.Windows.Forms.CheckBox
    Friend WithEvents pnlI5e As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents chkI5e_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkI5e_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkI5_e As System.Windows.Forms.CheckBox
    Friend WithEvents pnlI5d As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents chkI5d_2 As System.Windows.Forms.CheckBox
End Class
End Namespace
