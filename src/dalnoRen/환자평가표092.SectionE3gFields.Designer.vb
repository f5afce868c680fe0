Namespace dalnoRen
Partial Class 환자평가표092
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents optE4a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents K1aIntegerInput As DevComponents.Editors.IntegerInput
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents CheckI5_h As System.Windows.Forms.CheckBox
    Friend WithEvents H3bInput As DevComponents.Editors.IntegerInput
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents G2c2Panel As System.Windows.Forms.Panel
    Friend WithEvents optG2c2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optG2c2_0 As System.Windows.Forms.RadioButton
    Friend WithEvents G2c1Panel As System.Windows.Forms.Panel
    Friend WithEvents optG2c1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optG2c1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents E4bIntegerInput As DevComponents.Editors.IntegerInput
    Friend WithEvents G1aIntegerInput As DevComponents.Editors.IntegerInput
    Public WithEvents A5Panel As System.Windows.Forms.Panel
    Friend WithEvents btnE41_배뇨일지 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ltxtNextYmd_GDS As cspControls.LabeldTextBox
    Friend WithEvents ltxtNextYmd_CDR As cspControls.LabeldTextBox
    Friend WithEvents ltxtNextYmd_MMSE As cspControls.LabeldTextBox
    Friend WithEvents ltxtNextYmd_HbA1c As cspControls.LabeldTextBox
    Friend WithEvents btnH4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtADLSum As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents E3gPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents E3g22DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents E3g21DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents E3g12DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents E3g102DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents E3g101DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents E3g92DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents E3g91DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents E3g82DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents E3g81DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents E3g72DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents E3g71DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents E3g62DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents E3g61DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents E3g52DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents E3g51DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label82 As System.Windows.Forms.Label
End Class
End Namespace
