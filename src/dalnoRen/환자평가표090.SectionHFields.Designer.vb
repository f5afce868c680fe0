Namespace dalnoRen
Partial Class 환자평가표090
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Label41 As Label
    Friend WithEvents pnlH4a As Panel
    Friend WithEvents optH4a_4 As RadioButton
    Friend WithEvents optH4a_0 As RadioButton
    Friend WithEvents optH4a_3 As RadioButton
    Friend WithEvents optH4a_1 As RadioButton
    Friend WithEvents optH4a_2 As RadioButton
    Friend WithEvents Label40 As Label
    Friend WithEvents pnlH3b As Panel
    Friend WithEvents optH3b_1 As RadioButton
    Friend WithEvents optH3b_0 As RadioButton
    Friend WithEvents Label39 As Label
    Friend WithEvents pnlH3a As Panel
    Friend WithEvents optH3a_1 As RadioButton
    Friend WithEvents optH3a_0 As RadioButton
    Friend WithEvents Label38 As Label
    Friend WithEvents H23bDateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label37 As Label
    Friend WithEvents Panel30 As Panel
    Friend WithEvents optH23a_1 As RadioButton
    Friend WithEvents optH23a_0 As RadioButton
    Friend WithEvents Label35 As Label
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlH22 As Panel
    Friend WithEvents optH22_2 As RadioButton
    Friend WithEvents optH22_0 As RadioButton
    Friend WithEvents optH22_1 As RadioButton
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Panel28 As Panel
    Friend WithEvents optH21a_1 As RadioButton
    Friend WithEvents optH21a_0 As RadioButton
    Friend WithEvents pnlH1 As Panel
    Friend WithEvents optH1_1 As RadioButton
    Friend WithEvents optH1_0 As RadioButton
    Friend WithEvents LabelX94 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX93 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX90 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX89 As DevComponents.DotNetBar.LabelX
    Friend WithEvents H21bDateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX85 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX84 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel34 As Panel
    Friend WithEvents Label43 As Label
    Friend WithEvents pnlI2a As Panel
    Friend WithEvents Label42 As Label
    Friend WithEvents pnlK1j_2 As Panel
    Friend WithEvents optK1j2_1 As RadioButton
    Friend WithEvents optK1j2_0 As RadioButton
    Friend WithEvents Label47 As Label
    Friend WithEvents pnlK1j_1 As Panel
    Friend WithEvents optK1j1_1 As RadioButton
End Class
End Namespace
