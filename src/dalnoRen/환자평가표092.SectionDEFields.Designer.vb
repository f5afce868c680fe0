Namespace dalnoRen
Partial Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents chkF1_e As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_d As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_c As System.Windows.Forms.CheckBox
    Friend WithEvents chkF1_b As System.Windows.Forms.CheckBox
    Friend WithEvents SectionF1DateInput2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents optF1a2a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optF1a2a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optF1a1a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optF1a1a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents tabiFG As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnlMain_DE As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents CheckE3_h As System.Windows.Forms.CheckBox
    Friend WithEvents ChkE3_g As System.Windows.Forms.CheckBox
    Friend WithEvents ChkE3_f As System.Windows.Forms.CheckBox
    Friend WithEvents ChkE3_e As System.Windows.Forms.CheckBox
    Friend WithEvents ChkE3_d As System.Windows.Forms.CheckBox
    Friend WithEvents ChkE3_c As System.Windows.Forms.CheckBox
    Friend WithEvents ChkE3_b As System.Windows.Forms.CheckBox
    Friend WithEvents ChkE3_a As System.Windows.Forms.CheckBox
    Friend WithEvents optE2_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optE2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optE2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optE2_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optE1_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optE1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optE1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optE1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX67 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX66 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX65 As DevComponents.DotNetBar.LabelX
    Friend WithEvents optD11_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optD11_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX60 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SpreadD As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprD_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX58 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX57 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tabiDE As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnlMain_BC As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents optB2_2 As System.Windows.Forms.RadioButton

End Class
End Namespace
