Namespace dalnoRen
Partial Class 환자평가표091
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents F1CheckBoxE As System.Windows.Forms.CheckBox
    Friend WithEvents F1CheckBoxD As System.Windows.Forms.CheckBox
    Friend WithEvents F1CheckBoxC As System.Windows.Forms.CheckBox
    Friend WithEvents F1CheckBoxB As System.Windows.Forms.CheckBox
    Friend WithEvents SectionF1DateInput2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents optF1a2a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optF1a2a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optF1a1a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optF1a1a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents tabiFG As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnlMain_DE As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents E3CheckBoxH As System.Windows.Forms.CheckBox
    Friend WithEvents E3CheckBoxG As System.Windows.Forms.CheckBox
    Friend WithEvents E3CheckBoxF As System.Windows.Forms.CheckBox
    Friend WithEvents E3CheckBoxE As System.Windows.Forms.CheckBox
    Friend WithEvents E3CheckBoxD As System.Windows.Forms.CheckBox
    Friend WithEvents E3CheckBoxC As System.Windows.Forms.CheckBox
    Friend WithEvents E3CheckBoxB As System.Windows.Forms.CheckBox
    Friend WithEvents E3CheckBoxA As System.Windows.Forms.CheckBox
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
    Friend WithEvents DetailSpread As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprD_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX58 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX57 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tabiDE As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnlMain_BC As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents optB2_2 As System.Windows.Forms.RadioButton
End Class
End Namespace
