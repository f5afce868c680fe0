Namespace dalnoRen
Partial Class 환자평가표091
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents optG3a_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optG3a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optG3a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX80 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX79 As DevComponents.DotNetBar.LabelX
    Friend WithEvents G1OptionD As System.Windows.Forms.CheckBox
    Friend WithEvents G1OptionC As System.Windows.Forms.CheckBox
    Friend WithEvents G1OptionB As System.Windows.Forms.CheckBox
    Friend WithEvents CheckG1A As System.Windows.Forms.CheckBox
    Friend WithEvents LabelX78 As DevComponents.DotNetBar.LabelX
    Friend WithEvents F2OptionH As System.Windows.Forms.CheckBox
    Friend WithEvents F2OptionG As System.Windows.Forms.CheckBox
    Friend WithEvents F2OptionF As System.Windows.Forms.CheckBox
    Friend WithEvents F2OptionE As System.Windows.Forms.CheckBox
    Friend WithEvents F2OptionD As System.Windows.Forms.CheckBox
    Friend WithEvents F2OptionC As System.Windows.Forms.CheckBox
    Friend WithEvents F2OptionB As System.Windows.Forms.CheckBox
    Friend WithEvents F2OptionA As System.Windows.Forms.CheckBox
    Friend WithEvents LabelX77 As DevComponents.DotNetBar.LabelX
    Friend WithEvents F1OptionW As System.Windows.Forms.CheckBox
    Friend WithEvents F1OptionV As System.Windows.Forms.CheckBox
    Friend WithEvents F1OptionU As System.Windows.Forms.CheckBox
    Friend WithEvents F1OptionT As System.Windows.Forms.CheckBox
    Friend WithEvents F1OptionS As System.Windows.Forms.CheckBox
    Friend WithEvents F1OptionR As System.Windows.Forms.CheckBox
    Friend WithEvents F1OptionQ As System.Windows.Forms.CheckBox
    Friend WithEvents F1OptionP As System.Windows.Forms.CheckBox
    Friend WithEvents F1OptionO As System.Windows.Forms.CheckBox
    Friend WithEvents F1OptionN As System.Windows.Forms.CheckBox
    Friend WithEvents F1OptionM As System.Windows.Forms.CheckBox
    Friend WithEvents F1OptionL As System.Windows.Forms.CheckBox
    Friend WithEvents F1OptionK As System.Windows.Forms.CheckBox
    Friend WithEvents F1OptionJ As System.Windows.Forms.CheckBox
    Friend WithEvents F1OptionI As System.Windows.Forms.CheckBox
    Friend WithEvents F1OptionH As System.Windows.Forms.CheckBox
    Friend WithEvents F1OptionG As System.Windows.Forms.CheckBox
    Friend WithEvents F1OptionF As System.Windows.Forms.CheckBox
End Class
End Namespace
