Namespace dalnoRen
Partial Class 환자평가표
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents txtC6b_1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX55 As DevComponents.DotNetBar.LabelX
    Friend WithEvents groupC6 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optC6a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optC6a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX53 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX52 As DevComponents.DotNetBar.LabelX
    Friend WithEvents spreadC5 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprC5_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX51 As DevComponents.DotNetBar.LabelX
    Friend WithEvents groupC4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optC4_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optC4_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX50 As DevComponents.DotNetBar.LabelX
    Friend WithEvents groupC3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optC3_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optC3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optC3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optC3_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX49 As DevComponents.DotNetBar.LabelX
    Friend WithEvents groupC2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optC2_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optC2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optC2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optC2_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX48 As DevComponents.DotNetBar.LabelX
    Friend WithEvents groupC1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optC1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optC1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optC1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX47 As DevComponents.DotNetBar.LabelX
    Friend WithEvents groupB2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optB2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optB2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optB2_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX46 As DevComponents.DotNetBar.LabelX
    Friend WithEvents groupB1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optB1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optB1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX45 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX44 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents checkE3h As System.Windows.Forms.CheckBox
    Friend WithEvents checkE3g As System.Windows.Forms.CheckBox
    Friend WithEvents checkE3f As System.Windows.Forms.CheckBox
    Friend WithEvents checkE3e As System.Windows.Forms.CheckBox
End Class
End Namespace
