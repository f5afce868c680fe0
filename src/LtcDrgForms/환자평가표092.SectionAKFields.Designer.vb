Namespace dalnoRen
Partial Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents pnlMain_A As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents picNurseSign As System.Windows.Forms.PictureBox
    Friend WithEvents txtNurse As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents lblSign0 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX42 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtChamgo As System.Windows.Forms.TextBox
    Friend WithEvents LabelX41 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX38 As DevComponents.DotNetBar.LabelX
    Friend WithEvents optA8_6 As System.Windows.Forms.RadioButton
    Friend WithEvents optA8_5 As System.Windows.Forms.RadioButton
    Friend WithEvents optA8_4 As System.Windows.Forms.RadioButton
    Friend WithEvents optA8_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optA8_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optA8_1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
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
    Friend WithEvents tabiA As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnlMain_JK As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelX110 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX109 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckK1_k As System.Windows.Forms.CheckBox
    Friend WithEvents ChecklistK1ItemJ As System.Windows.Forms.CheckBox
    Friend WithEvents ChecklistK1ItemI As System.Windows.Forms.CheckBox
    Friend WithEvents ChecklistK1ItemH As System.Windows.Forms.CheckBox
    Friend WithEvents ChecklistK1ItemG As System.Windows.Forms.CheckBox
    Friend WithEvents ChecklistK1ItemF As System.Windows.Forms.CheckBox
    Friend WithEvents ChecklistK1ItemE As System.Windows.Forms.CheckBox
    Friend WithEvents ChecklistK1ItemD As System.Windows.Forms.CheckBox
    Friend WithEvents ChecklistK1ItemC As System.Windows.Forms.CheckBox
    Friend WithEvents ChecklistK1ItemB As System.Windows.Forms.CheckBox
    Friend WithEvents ChecklistK1ItemA As System.Windows.Forms.CheckBox
    Friend WithEvents LabelX108 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX107 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
End Class
End Namespace
