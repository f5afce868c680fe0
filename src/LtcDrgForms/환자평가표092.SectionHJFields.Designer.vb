Namespace dalnoRen
Partial Public Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents optH3b1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optH3b1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Group3aPanel As System.Windows.Forms.Panel
    Friend WithEvents optH3a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optH3a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents H23bDateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents optH23a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optH23a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Group22Panel As System.Windows.Forms.Panel
    Friend WithEvents optH22_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optH22_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optH22_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents optH21a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optH21a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents Group1Panel As System.Windows.Forms.Panel
    Friend WithEvents optH1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optH1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX94 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX93 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX90 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX89 As DevComponents.DotNetBar.LabelX
    Friend WithEvents H21bDateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX85 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX84 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Group2aPanel As System.Windows.Forms.Panel
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents K1iSub2Panel As System.Windows.Forms.Panel
    Friend WithEvents optK1i2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optK1i2_0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents K1iSub1Panel As System.Windows.Forms.Panel
    Friend WithEvents optK1i1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optK1i1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents optJ4_4 As System.Windows.Forms.RadioButton
    Friend WithEvents optJ4_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optJ4_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optJ4_1 As System.Windows.Forms.RadioButton
End Class
End Namespace
