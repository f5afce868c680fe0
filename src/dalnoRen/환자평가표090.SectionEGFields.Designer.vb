Namespace dalnoRen
Partial Class 환자평가표090
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents SectionD11Panel As Panel
    Friend WithEvents SectionE4Panel As Panel
    Friend WithEvents optE4_1 As RadioButton
    Friend WithEvents optE4_0 As RadioButton
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionE3DateInput1 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label14 As Label
    Friend WithEvents Panel14 As Panel
    Friend WithEvents Panel13 As Panel
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Section1CheckAb As CheckBox
    Friend WithEvents Section1CheckAa As CheckBox
    Friend WithEvents Section1CheckZ As CheckBox
    Friend WithEvents Section1CheckY As CheckBox
    Friend WithEvents Section1CheckX As CheckBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Section1a2aPanel As Panel
    Friend WithEvents Label18 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Section1a1aPanel As Panel
    Friend WithEvents LabelX68 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label23 As Label
    Friend WithEvents Panel21 As Panel
    Friend WithEvents optG2a_2 As RadioButton
    Friend WithEvents optG2a_0 As RadioButton
    Friend WithEvents optG2a_1 As RadioButton
    Friend WithEvents Label22 As Label
    Friend WithEvents Group1CheckG As CheckBox
    Friend WithEvents Group1CheckF As CheckBox
    Friend WithEvents Group1aPanel2 As Panel
    Friend WithEvents optG1a2_1 As RadioButton
    Friend WithEvents optG1a2_0 As RadioButton
    Friend WithEvents Label21 As Label
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Panel23 As Panel
    Friend WithEvents Label31 As Label
    Friend WithEvents Group2cPanel As Panel
    Friend WithEvents optG2c_1 As RadioButton
    Friend WithEvents optG2c_0 As RadioButton
    Friend WithEvents Label29 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Panel24 As Panel
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Group4bPanel As Panel
    Friend WithEvents optH4b_5 As RadioButton
    Friend WithEvents optH4b_0 As RadioButton
    Friend WithEvents optH4b_4 As RadioButton
    Friend WithEvents optH4b_1 As RadioButton
    Friend WithEvents optH4b_3 As RadioButton
    Friend WithEvents optH4b_2 As RadioButton
End Class
End Namespace
