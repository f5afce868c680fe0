Namespace dalnoRen
Partial Public Class 환자평가표
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Item5dCheck1 As CheckBox
    Friend WithEvents Item5CheckD As CheckBox
    Friend WithEvents Item5CheckC As CheckBox
    Friend WithEvents Item5CheckB As CheckBox
    Friend WithEvents Item5CheckA As CheckBox
    Friend WithEvents LabelX104 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Item4CheckE As CheckBox
    Friend WithEvents Item4CheckD As CheckBox
    Friend WithEvents Item4CheckC As CheckBox
    Friend WithEvents PanelI4b As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Item4bCheck2 As CheckBox
    Friend WithEvents Item4bCheck1 As CheckBox
    Friend WithEvents LabelX103 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Item4CheckB As CheckBox
    Friend WithEvents Item4CheckA As CheckBox
    Friend WithEvents LabelX102 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel30 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optI3_2 As RadioButton
    Friend WithEvents optI3_1 As RadioButton
    Friend WithEvents optI3_0 As RadioButton
    Friend WithEvents LabelX101 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Item2bDateTime As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX100 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel29 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optI2a_1 As RadioButton
    Friend WithEvents optI2a_0 As RadioButton
    Friend WithEvents LabelX99 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX98 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Item1Spread As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprI1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX97 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelH4b As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optH4b_5 As RadioButton
    Friend WithEvents optH4b_4 As RadioButton
    Friend WithEvents optH4b_3 As RadioButton
    Friend WithEvents optH4b_2 As RadioButton
    Friend WithEvents optH4b_1 As RadioButton
    Friend WithEvents optH4b_0 As RadioButton
    Friend WithEvents LabelX96 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelH4a As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optH4a_4 As RadioButton
    Friend WithEvents optH4a_3 As RadioButton
    Friend WithEvents optH4a_2 As RadioButton
    Friend WithEvents optH4a_1 As RadioButton
    Friend WithEvents optH4a_0 As RadioButton
End Class
End Namespace
