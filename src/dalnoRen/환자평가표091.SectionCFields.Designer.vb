Namespace dalnoRen
Partial Class 환자평가표091
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents dtiC7d_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents dtiC7b_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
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
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtiC6b_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents sprC5 As FarPoint.Win.Spread.FpSpread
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
