Namespace dalnoRen
Partial Class 환자평가표090
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents btnH3a As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnC5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnD As DevComponents.DotNetBar.ButtonX
    Friend WithEvents A10dPanel As System.Windows.Forms.Panel
    Friend WithEvents optA10d_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optA10d_1 As System.Windows.Forms.RadioButton
    Friend WithEvents A10cPanel As System.Windows.Forms.Panel
    Friend WithEvents optA10c_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optA10c_1 As System.Windows.Forms.RadioButton
    Friend WithEvents A10bPanel As System.Windows.Forms.Panel
    Friend WithEvents optA10b_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optA10b_1 As System.Windows.Forms.RadioButton
    Friend WithEvents A10aPanel As System.Windows.Forms.Panel
    Friend WithEvents optA10a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optA10a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents A14gPanel As System.Windows.Forms.Panel
    Friend WithEvents optA14g_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optA14g_1 As System.Windows.Forms.RadioButton
    Friend WithEvents A14fPanel As System.Windows.Forms.Panel
    Friend WithEvents optA14f_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optA14f_1 As System.Windows.Forms.RadioButton
    Friend WithEvents A14ePanel As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents optA14e_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optA14e_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents A14dPanel As System.Windows.Forms.Panel
    Friend WithEvents optA14d_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optA14d_1 As System.Windows.Forms.RadioButton
    Friend WithEvents A14cPanel As System.Windows.Forms.Panel
    Friend WithEvents optA14c_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optA14c_1 As System.Windows.Forms.RadioButton
    Friend WithEvents A14bPanel As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents optA14b_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optA14b_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnK2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnEraseNur As DevComponents.DotNetBar.ButtonX
End Class
End Namespace
