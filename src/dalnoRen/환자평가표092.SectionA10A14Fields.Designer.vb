Namespace dalnoRen
Partial Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents optA10c_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optA10c_1 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlA10b As System.Windows.Forms.Panel
    Friend WithEvents optA10b_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optA10b_1 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlA10a As System.Windows.Forms.Panel
    Friend WithEvents optA10a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optA10a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents pnlA14g As System.Windows.Forms.Panel
    Friend WithEvents optA14g_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optA14g_1 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlA14f As System.Windows.Forms.Panel
    Friend WithEvents optA14f_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optA14f_1 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlA14e As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents optA14e_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optA14e_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlA14d As System.Windows.Forms.Panel
    Friend WithEvents optA14d_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optA14d_1 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlA14c As System.Windows.Forms.Panel
    Friend WithEvents optA14c_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optA14c_1 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlA14b As System.Windows.Forms.Panel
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
    Friend WithEvents btnEraseDoc As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents btnH22 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents optE4a_1 As System.Windows.Forms.RadioButton
End Class
End Namespace
