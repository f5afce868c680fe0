Namespace dalnoRen
Partial Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents optJ4_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents optJ3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optJ3_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents optJ2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optJ2_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlJ1 As System.Windows.Forms.Panel
    Friend WithEvents optJ1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optJ1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optJ1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents txtADL As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtysmyung As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtyscode As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents pnlA12b As System.Windows.Forms.Panel
    Friend WithEvents pnlA14 As System.Windows.Forms.Panel
    Friend WithEvents pnlA10 As System.Windows.Forms.Panel
    Friend WithEvents txtA9L As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtA9H As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtC7d_1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtC7b_1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtC6b_1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtG2b_3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtG2b_2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtG2b_1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtG1a_1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtF1a2b_1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtF1a1b_2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtF1a1b_1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtH23b_1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtH21b_1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtK2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtK1e_2 As DevComponents.DotNetBar.Controls.TextBoxX
End Class
End Namespace
