Namespace dalnoRen
Partial Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckF1_ab As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_aa As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_z As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_y As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_x As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents pnlF1a2a As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents pnlF1a1a As System.Windows.Forms.Panel
    Friend WithEvents LabelX68 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents optG2a_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optG2a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optG2a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CheckG1_f As System.Windows.Forms.CheckBox
    Friend WithEvents chkG1_e As System.Windows.Forms.CheckBox
    Friend WithEvents pnlG1a_2 As System.Windows.Forms.Panel
    Friend WithEvents optG1a2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optG1a2_0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlH4b As System.Windows.Forms.Panel
    Friend WithEvents optH4b_5 As System.Windows.Forms.RadioButton
    Friend WithEvents optH4b_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optH4b_4 As System.Windows.Forms.RadioButton
    Friend WithEvents optH4b_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optH4b_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optH4b_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents pnlH4a As System.Windows.Forms.Panel
    Friend WithEvents optH4a_4 As System.Windows.Forms.RadioButton
    Friend WithEvents optH4a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optH4a_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optH4a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optH4a_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents pnlH3b As System.Windows.Forms.Panel
End Class
End Namespace
