Namespace dalnoRen
Partial Class 환자평가표
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents ChkE3_d As System.Windows.Forms.CheckBox
    Friend WithEvents ChkE3_c As System.Windows.Forms.CheckBox
    Friend WithEvents ChkE3_b As System.Windows.Forms.CheckBox
    Friend WithEvents ChkE3_a As System.Windows.Forms.CheckBox
    Friend WithEvents GroupPanel16 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optE2_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optE2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optE2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optE2_0 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupPanel15 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optE1_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optE1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optE1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optE1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX67 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX66 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX65 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel14 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optD12c_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optD12c_0 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupPanel13 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optD12b_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optD12b_0 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupPanel12 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optD12a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optD12a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX64 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX63 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX62 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX61 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel11 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optD11_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optD11_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX60 As DevComponents.DotNetBar.LabelX
    Friend WithEvents sprD As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprD_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents lblADL As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX58 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX57 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkF1_a As System.Windows.Forms.CheckBox
    Friend WithEvents btnF1a2a As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnF1a1b_2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnF1a1b_1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel21 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optG4_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optG4_0 As System.Windows.Forms.RadioButton
End Class
End Namespace
