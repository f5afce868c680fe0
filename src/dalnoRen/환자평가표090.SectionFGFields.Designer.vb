Namespace dalnoRen
Partial Class 환자평가표090
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents optG3b_0 As RadioButton
    Friend WithEvents optG3a_2 As RadioButton
    Friend WithEvents optG3a_1 As RadioButton
    Friend WithEvents optG3a_0 As RadioButton
    Friend WithEvents LabelX80 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX79 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckG1E As CheckBox
    Friend WithEvents CheckG1D As CheckBox
    Friend WithEvents CheckG1C As CheckBox
    Friend WithEvents CheckG1B As CheckBox
    Friend WithEvents CheckG1A As CheckBox
    Friend WithEvents LabelX78 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckF2H As CheckBox
    Friend WithEvents CheckF2G As CheckBox
    Friend WithEvents CheckF2F As CheckBox
    Friend WithEvents CheckF2E As CheckBox
    Friend WithEvents CheckF2D As CheckBox
    Friend WithEvents CheckF2C As CheckBox
    Friend WithEvents CheckF2B As CheckBox
    Friend WithEvents CheckF2A As CheckBox
    Friend WithEvents LabelX77 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckF1W As CheckBox
    Friend WithEvents CheckF1V As CheckBox
    Friend WithEvents CheckF1U As CheckBox
    Friend WithEvents CheckF1T As CheckBox
    Friend WithEvents CheckF1S As CheckBox
    Friend WithEvents CheckF1R As CheckBox
    Friend WithEvents CheckF1Q As CheckBox
    Friend WithEvents CheckF1P As CheckBox
    Friend WithEvents CheckF1O As CheckBox
    Friend WithEvents CheckF1N As CheckBox
    Friend WithEvents CheckF1M As CheckBox
    Friend WithEvents CheckF1L As CheckBox
    Friend WithEvents CheckF1K As CheckBox
    Friend WithEvents CheckF1J As CheckBox
    Friend WithEvents CheckF1I As CheckBox
    Friend WithEvents CheckF1H As CheckBox
End Class
End Namespace
