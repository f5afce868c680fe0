Namespace dalnoRen
Partial Class FrmLtcDrgMain
    Inherits DevComponents.DotNetBar.OfficeForm

    Friend WithEvents Highlighter As DevComponents.DotNetBar.Validator.Highlighter
    Friend Shadows WithEvents ContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 출력 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlBody As System.Windows.Forms.Panel
    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
    Friend WithEvents lblFIbYmd As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnNS As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnSave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnDelete As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnCancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPrint As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnPrtSet As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnExit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents txtSuname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtChart As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents sprIbList As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprIbList_입원리스트 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprIbList_장기요양점검표 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbDong As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbMm As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbYy As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents sprHistory As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprHistory_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents lblHistory As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents dtpYmd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents chkEnd As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents lblByungSil As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblStartYmd As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblIbymd As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJumin As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNai As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblSex As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblSuname As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblYuhyung As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblChart As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
End Class
End Namespace
