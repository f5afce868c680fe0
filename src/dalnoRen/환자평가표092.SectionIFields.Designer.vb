Namespace dalnoRen
Partial Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents tabiJK As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnlMain_HI As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelX106 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX105 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckI5_g As System.Windows.Forms.CheckBox
    Friend WithEvents chkI5_f As System.Windows.Forms.CheckBox
    Friend WithEvents pnlI5e As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents chkI5e_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkI5e_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkI5_e As System.Windows.Forms.CheckBox
    Friend WithEvents pnlI5d As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents chkI5d_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkI5d_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkI5_d As System.Windows.Forms.CheckBox
    Friend WithEvents chkI5_c As System.Windows.Forms.CheckBox
    Friend WithEvents chkI5_b As System.Windows.Forms.CheckBox
    Friend WithEvents chkI5_a As System.Windows.Forms.CheckBox
    Friend WithEvents LabelX104 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckI4_e As System.Windows.Forms.CheckBox
    Friend WithEvents chkI4_d As System.Windows.Forms.CheckBox
    Friend WithEvents chkI4_c As System.Windows.Forms.CheckBox
    Friend WithEvents chkI4_b As System.Windows.Forms.CheckBox
    Friend WithEvents chkI4_a As System.Windows.Forms.CheckBox
    Friend WithEvents LabelX102 As DevComponents.DotNetBar.LabelX
    Friend WithEvents optI3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optI3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optI3_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX101 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtiI2b As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents optI2a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optI2a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX98 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SpreadI1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprI1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX97 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tabiHI As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnlMain_FG As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents chkF1_a As System.Windows.Forms.CheckBox
    Friend WithEvents optG4_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optG4_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX83 As DevComponents.DotNetBar.LabelX
    Friend WithEvents optG3b_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optG3b_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optG3b_0 As System.Windows.Forms.RadioButton
End Class
End Namespace
