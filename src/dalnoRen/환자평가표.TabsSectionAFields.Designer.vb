Namespace dalnoRen
Partial Class 환자평가표
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabiA As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabiBC As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel6 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabiJK As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel5 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabiHI As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel4 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabiFG As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel3 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabiDE As DevComponents.DotNetBar.TabItem
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnA9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents picSign0 As System.Windows.Forms.PictureBox
    Friend WithEvents txtTester As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents lblSign0 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX42 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtChamgo As System.Windows.Forms.TextBox
    Friend WithEvents LabelX41 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblYsMyung As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblYsCode As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX38 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtA9L As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtA9H As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents grpA8 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optA8_6 As System.Windows.Forms.RadioButton
    Friend WithEvents optA8_5 As System.Windows.Forms.RadioButton
    Friend WithEvents optA8_4 As System.Windows.Forms.RadioButton
    Friend WithEvents optA8_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optA8_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optA8_1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
    Friend WithEvents grpA7 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optA7_7 As System.Windows.Forms.RadioButton
    Friend WithEvents optA7_6 As System.Windows.Forms.RadioButton
    Friend WithEvents optA7_5 As System.Windows.Forms.RadioButton
    Friend WithEvents optA7_4 As System.Windows.Forms.RadioButton
    Friend WithEvents optA7_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optA7_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optA7_1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX34 As DevComponents.DotNetBar.LabelX
    Friend WithEvents optA5_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optA5_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optA5_1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX33 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnC6b As DevComponents.DotNetBar.ButtonX
    Friend WithEvents dtiC6b_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX56 As DevComponents.DotNetBar.LabelX
End Class
End Namespace
