Namespace dalnoRen
Partial Class 환자평가표090
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlB2 As System.Windows.Forms.Panel
    Friend WithEvents pnlB1 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents pnlC7c As System.Windows.Forms.Panel
    Friend WithEvents optC7c_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optC7c_0 As System.Windows.Forms.RadioButton
    Friend WithEvents dtiC7d_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents pnlC7a As System.Windows.Forms.Panel
    Friend WithEvents optC7a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optC7a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents dtiC7b_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pnlC6 As System.Windows.Forms.Panel
    Friend WithEvents optC6a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optC6a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlC4 As System.Windows.Forms.Panel
    Friend WithEvents optC4_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optC4_0 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlC3 As System.Windows.Forms.Panel
    Friend WithEvents optC3_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optC3_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optC3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optC3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlC2 As System.Windows.Forms.Panel
    Friend WithEvents optC2_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optC2_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optC2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optC2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlC1 As System.Windows.Forms.Panel
    Friend WithEvents optC1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optC1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optC1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtiC6b_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX52 As DevComponents.DotNetBar.LabelX
    Friend WithEvents sprC5 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprC5_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX51 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX50 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX49 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX48 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX47 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
End Class
End Namespace
