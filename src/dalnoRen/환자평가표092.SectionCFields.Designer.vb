Namespace dalnoRen
Partial Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents pnlC7c As Panel
    Friend WithEvents optC7c_1 As RadioButton
    Friend WithEvents optC7c_0 As RadioButton
    Friend WithEvents dtiC7d_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents pnlC7a As Panel
    Friend WithEvents optC7a_1 As RadioButton
    Friend WithEvents optC7a_0 As RadioButton
    Friend WithEvents dtiC7b_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents pnlC6 As Panel
    Friend WithEvents optC6a_1 As RadioButton
    Friend WithEvents optC6a_0 As RadioButton
    Friend WithEvents pnlC4 As Panel
    Friend WithEvents optC4_1 As RadioButton
    Friend WithEvents optC4_0 As RadioButton
    Friend WithEvents pnlC3 As Panel
    Friend WithEvents optC3_3 As RadioButton
    Friend WithEvents optC3_0 As RadioButton
    Friend WithEvents optC3_2 As RadioButton
    Friend WithEvents optC3_1 As RadioButton
    Friend WithEvents pnlC2 As Panel
    Friend WithEvents optC2_3 As RadioButton
    Friend WithEvents optC2_0 As RadioButton
    Friend WithEvents optC2_2 As RadioButton
    Friend WithEvents optC2_1 As RadioButton
    Friend WithEvents pnlC1 As Panel
    Friend WithEvents optC1_2 As RadioButton
    Friend WithEvents optC1_0 As RadioButton
    Friend WithEvents optC1_1 As RadioButton
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtiC6b_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX52 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SpreadC5 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprC5_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX51 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX50 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX49 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX48 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX47 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlD11 As Panel
End Class
End Namespace
