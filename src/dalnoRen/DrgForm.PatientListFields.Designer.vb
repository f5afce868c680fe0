Namespace dalnoRen
Partial Class DrgForm
    Inherits DevComponents.DotNetBar.OfficeForm

    Friend WithEvents UserResizeControl1 As UserResizeControl.UserResizeControl
    Friend WithEvents pnlBody As System.Windows.Forms.Panel
    Friend WithEvents pnlTop As DevComponents.DotNetBar.PanelEx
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
    Friend WithEvents cBar As DevComponents.DotNetBar.Controls.CircularProgress
    Friend WithEvents cmbDong As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbMm As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmbYy As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents sprSK As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprSK_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents lblHistory As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents dtpYmd As DevComponents.Editors.DateTimeAdv.DateTimeInput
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
    Friend WithEvents pnlValue As DevComponents.DotNetBar.PanelEx
    Friend WithEvents dtpOpTime As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtpOpYmd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX68 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkNotGonghyu As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents txtNurse As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX42 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX33 As DevComponents.DotNetBar.LabelX
End Class
End Namespace
