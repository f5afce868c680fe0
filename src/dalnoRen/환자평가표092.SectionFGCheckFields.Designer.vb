Namespace dalnoRen
Partial Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents optG3a_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optG3a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optG3a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX80 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX79 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupOneCheckD As System.Windows.Forms.CheckBox
    Friend WithEvents GroupOneCheckC As System.Windows.Forms.CheckBox
    Friend WithEvents GroupOneCheckB As System.Windows.Forms.CheckBox
    Friend WithEvents CheckG1A As System.Windows.Forms.CheckBox
    Friend WithEvents LabelX78 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckF2_h As System.Windows.Forms.CheckBox
    Friend WithEvents FormTwoCheckG As System.Windows.Forms.CheckBox
    Friend WithEvents FormTwoCheckF As System.Windows.Forms.CheckBox
    Friend WithEvents FormTwoCheckE As System.Windows.Forms.CheckBox
    Friend WithEvents FormTwoCheckD As System.Windows.Forms.CheckBox
    Friend WithEvents FormTwoCheckC As System.Windows.Forms.CheckBox
    Friend WithEvents FormTwoCheckB As System.Windows.Forms.CheckBox
    Friend WithEvents FormTwoCheckA As System.Windows.Forms.CheckBox
    Friend WithEvents LabelX77 As DevComponents.DotNetBar.LabelX
    Friend WithEvents FormOneCheckW As System.Windows.Forms.CheckBox
    Friend WithEvents FormOneCheckV As System.Windows.Forms.CheckBox
    Friend WithEvents FormOneCheckU As System.Windows.Forms.CheckBox
    Friend WithEvents FormOneCheckT As System.Windows.Forms.CheckBox
    Friend WithEvents FormOneCheckS As System.Windows.Forms.CheckBox
    Friend WithEvents FormOneCheckR As System.Windows.Forms.CheckBox
    Friend WithEvents FormOneCheckQ As System.Windows.Forms.CheckBox
    Friend WithEvents FormOneCheckP As System.Windows.Forms.CheckBox
    Friend WithEvents FormOneCheckO As System.Windows.Forms.CheckBox
    Friend WithEvents FormOneCheckN As System.Windows.Forms.CheckBox
    Friend WithEvents FormOneCheckM As System.Windows.Forms.CheckBox
    Friend WithEvents FormOneCheckL As System.Windows.Forms.CheckBox
    Friend WithEvents FormOneCheckK As System.Windows.Forms.CheckBox
    Friend WithEvents FormOneCheckJ As System.Windows.Forms.CheckBox
    Friend WithEvents FormOneCheckI As System.Windows.Forms.CheckBox
    Friend WithEvents FormOneCheckH As System.Windows.Forms.CheckBox
    Friend WithEvents FormOneCheckG As System.Windows.Forms.CheckBox
    Friend WithEvents FormOneCheckF As System.Windows.Forms.CheckBox
End Class
End Namespace
