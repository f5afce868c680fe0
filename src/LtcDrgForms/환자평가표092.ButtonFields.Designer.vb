Namespace dalnoRen
Partial Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents txtK1e_1 As DevComponents.DotNetBar.Controls.TextBoxX
    Public WithEvents tabPatient As DevComponents.DotNetBar.TabControl
    Friend WithEvents btnK1_a As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnJ1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnJ3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnJ4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Flyout1 As DevComponents.DotNetBar.Controls.Flyout
    Friend WithEvents btnE3_g As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnA9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label20 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents btnC7d As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnC7b As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnC6b As DevComponents.DotNetBar.ButtonX
    Friend WithEvents C7bLink As LinkLabel
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label24 As Label
    Friend WithEvents btnG2b As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label30 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents btnG3a As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnG3b As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnG1a_1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label32 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents btnF1a1b_2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnF1a1b_1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label45 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents btnF1a2a As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label49 As Label
    Friend WithEvents btnH21b As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label50 As Label
    Friend WithEvents btnH23b As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnK1e_2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnK1e_1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label52 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents BtnJ2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnH3a As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnC5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnD As DevComponents.DotNetBar.ButtonX
    Friend WithEvents A10dPanel As Panel
    Friend WithEvents optA10d_0 As RadioButton
    Friend WithEvents optA10d_1 As RadioButton
    Friend WithEvents A10cPanel As Panel
End Class
End Namespace
