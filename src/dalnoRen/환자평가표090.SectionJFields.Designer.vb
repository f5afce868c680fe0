Namespace dalnoRen
Partial Class 환자평가표090
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents optK1j1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents optJ4_4 As System.Windows.Forms.RadioButton
    Friend WithEvents optJ4_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optJ4_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optJ4_1 As System.Windows.Forms.RadioButton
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
    Friend WithEvents PanelJ1 As System.Windows.Forms.Panel
    Friend WithEvents optJ1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optJ1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optJ1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents txtADL As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtysmyung As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtyscode As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PanelA12b As System.Windows.Forms.Panel
    Friend WithEvents PanelA14 As System.Windows.Forms.Panel
    Friend WithEvents PanelA10 As System.Windows.Forms.Panel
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
End Class
End Namespace
