Namespace dalnoRen
Partial Class 환자평가표
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents LabelX83 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel20 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optG3b_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optG3b_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optG3b_0 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupPanel19 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optG3a_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optG3a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optG3a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX82 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX81 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX80 As DevComponents.DotNetBar.LabelX
    Friend WithEvents sprG2 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprG2_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX79 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkG1_e As System.Windows.Forms.CheckBox
    Friend WithEvents chkG1_d As System.Windows.Forms.CheckBox
    Friend WithEvents chkG1_c As System.Windows.Forms.CheckBox
    Friend WithEvents chkG1_b As System.Windows.Forms.CheckBox
    Friend WithEvents chkG1_a As System.Windows.Forms.CheckBox
    Friend WithEvents LabelX78 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkF2_h As System.Windows.Forms.CheckBox
    Friend WithEvents chkF2_g As System.Windows.Forms.CheckBox
    Friend WithEvents chkF2_f As System.Windows.Forms.CheckBox
    Friend WithEvents chkF2_e As System.Windows.Forms.CheckBox
    Friend WithEvents chkF2_d As System.Windows.Forms.CheckBox
    Friend WithEvents chkF2_c As System.Windows.Forms.CheckBox
    Friend WithEvents chkF2_b As System.Windows.Forms.CheckBox
    Friend WithEvents chkF2_a As System.Windows.Forms.CheckBox
    Friend WithEvents LabelX77 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkF1_w As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_v As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_u As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_t As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_s As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_r As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_q As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_p As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_o As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_n As System.Windows.Forms.CheckBox
End Class
End Namespace
