' Declares the fields behind the UserControl 환자평가표090, which implements ILtcDRGControls and
' ILtcDrgFuns. Most fields are input controls: check boxes, radio buttons, DevComponents date and
' text inputs, FarPoint spreadsheets, and DotNetBar tabs, buttons, labels and a flyout. A few
' plain fields hold a main form reference, a load flag, a user info object and three integer
' inputs. Nearly every control field is declared WithEvents, so methods of the class can handle
' its events with Handles clauses. No field has an initializer, so each one stays Nothing, or
' False for the flag, until code assigns it.
Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 환자평가표090
    Inherits System.Windows.Forms.UserControl
    Implements ILtcDRGControls
    Implements ILtcDrgFuns

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because this field is WithEvents, assigning a different CheckBox to it moves every
    ''' Handles-bound handler from the old instance to the new one. Setting it to Nothing detaches
    ''' those handlers. The same holds for every WithEvents field below.
    ''' </summary>
    Friend WithEvents SectionF1CheckG As CheckBox
    Friend WithEvents SectionF1CheckF As CheckBox
    Friend WithEvents SectionF1CheckE As CheckBox
    Friend WithEvents SectionF1CheckD As CheckBox
    Friend WithEvents SectionF1CheckC As CheckBox
    Friend WithEvents SectionF1CheckB As CheckBox
    ''' <summary>
    ''' DateTimeInput is the DevComponents date editor. Its Value is read and written through this
    ''' field, like the other dti date fields.
    ''' </summary>
    Friend WithEvents SectionF1DateInput2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents optF1a2a_1 As RadioButton
    Friend WithEvents optF1a2a_0 As RadioButton
    Friend WithEvents optF1a1a_1 As RadioButton
    Friend WithEvents optF1a1a_0 As RadioButton
    ''' <summary>
    ''' The TabItem fields are tabs of a DotNetBar TabControl. The TabControlPanel fields are panels
    ''' of the kind such a control shows for a tab.
    ''' </summary>
    Friend WithEvents tabiFG As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnlMain_DE As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents SectionE3CheckH As CheckBox
    Friend WithEvents E3gCheckBoxControl As CheckBox
    Friend WithEvents SectionE3CheckF As CheckBox
    Friend WithEvents SectionE3CheckE As CheckBox
    Friend WithEvents SectionE3CheckD As CheckBox
    Friend WithEvents SectionE3CheckC As CheckBox
    Friend WithEvents SectionE3CheckB As CheckBox
    Friend WithEvents SectionE3CheckA As CheckBox
    Friend WithEvents optE2_3 As RadioButton
    Friend WithEvents optE2_2 As RadioButton
    Friend WithEvents optE2_1 As RadioButton
    Friend WithEvents optE2_0 As RadioButton
    Friend WithEvents optE1_3 As RadioButton
    Friend WithEvents optE1_2 As RadioButton
    Friend WithEvents optE1_1 As RadioButton
    Friend WithEvents optE1_0 As RadioButton
    Friend WithEvents LabelX67 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX66 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX65 As DevComponents.DotNetBar.LabelX
    Friend WithEvents optD11_1 As RadioButton
    Friend WithEvents optD11_0 As RadioButton
    Friend WithEvents LabelX60 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' An FpSpread is a FarPoint spreadsheet control that holds one or more SheetView sheets. Cell
    ''' data is read and written through a SheetView rather than through the control itself.
    ''' </summary>
    Friend WithEvents AssessmentSpread As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprD_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX58 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX57 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tabiDE As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnlA8 As Panel
    Friend WithEvents pnlA7 As Panel
    Friend WithEvents chkA12b_8 As CheckBox
    Friend WithEvents chkA12b_7 As CheckBox
    Friend WithEvents chkA12b_6 As CheckBox
    Friend WithEvents chkA12b_5 As CheckBox
    Friend WithEvents chkA12b_4 As CheckBox
    Friend WithEvents chkA12b_3 As CheckBox
    Friend WithEvents chkA12b_2 As CheckBox
    Friend WithEvents chkA12b_1 As CheckBox
    Friend WithEvents pnlA12a As Panel
    Friend WithEvents chkA14_a As CheckBox
    Friend WithEvents pnlA13 As Panel
    Friend WithEvents pnlA11 As Panel
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlB2 As Panel
    Friend WithEvents pnlB1 As Panel
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents pnlC7c As Panel
    Friend WithEvents optC7c_1 As RadioButton
    Friend WithEvents optC7c_0 As RadioButton
    ''' <summary>
    ''' This is declared like dtiC7b_2 and dtiC6b_2, so code that reads one of these dates can be
    ''' mirrored for the others.
    ''' </summary>
    Friend WithEvents dtiC7d_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents pnlC7a As Panel
    Friend WithEvents optC7a_1 As RadioButton
    Friend WithEvents optC7a_0 As RadioButton
    Friend WithEvents dtiC7b_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents pnlC6 As Panel
    Friend WithEvents optC6a_1 As RadioButton
    Friend WithEvents optC6a_0 As RadioButton
    Friend WithEvents pnlC4 As Panel
    Friend WithEvents optC4_1 As RadioButton
    Friend WithEvents optC4_0 As RadioButton
    Friend WithEvents pnlC3 As Panel
    Friend WithEvents optC3_3 As RadioButton
    Friend WithEvents optC3_0 As RadioButton
    Friend WithEvents optC3_2 As RadioButton
    Friend WithEvents optC3_1 As RadioButton
    Friend WithEvents pnlC2 As Panel
    Friend WithEvents optC2_3 As RadioButton
    Friend WithEvents optC2_0 As RadioButton
    Friend WithEvents optC2_2 As RadioButton
    Friend WithEvents optC2_1 As RadioButton
    Friend WithEvents pnlC1 As Panel
    Friend WithEvents optC1_2 As RadioButton
    Friend WithEvents optC1_0 As RadioButton
    Friend WithEvents optC1_1 As RadioButton
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents dtiC6b_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX52 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' sprC5 and sprC5_Sheet1 pair a spreadsheet control with a sheet field in the same way as
    ''' AssessmentSpread and sprD_Sheet1.
    ''' </summary>
    Friend WithEvents sprC5 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprC5_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX51 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX50 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX49 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX48 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX47 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' TextBoxX is the DotNetBar text box. Its Text is a String, so any numeric use of these fields
    ''' needs a parse that copes with an empty box.
    ''' </summary>
    Friend WithEvents txtH23b_1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtH21b_1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtK2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtK1e_2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtK1e_1 As DevComponents.DotNetBar.Controls.TextBoxX
    ''' <summary>
    ''' This is the only Public field among the WithEvents controls; every other one is Friend. Code
    ''' outside this assembly can therefore reach tabPatient but none of the others.
    ''' </summary>
    Public WithEvents tabPatient As DevComponents.DotNetBar.TabControl
    Friend WithEvents btnK1_a As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnJ1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnJ3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnJ4 As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' A DotNetBar Flyout is a popup panel shown next to a target control. This field only holds
    ''' it; which content or target it gets is set wherever it is configured.
    ''' </summary>
    Friend WithEvents Flyout1 As DevComponents.DotNetBar.Controls.Flyout
    Friend WithEvents btnE3_g As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnA9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label20 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents btnC7d As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnC7b As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnC6b As DevComponents.DotNetBar.ButtonX
    Friend WithEvents lnkC7b As LinkLabel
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
    Friend WithEvents btnEraseDoc As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label64 As Label
    Friend WithEvents btnH22 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnH4 As DevComponents.DotNetBar.ButtonX

    ''' <summary>
    ''' This is a public reference to a FrmLtcDrgMain. Any caller can set it, and it is Nothing
    ''' until one does, so code using it must run after it is assigned.
    ''' </summary>
    Public frmLtcDRG As FrmLtcDrgMain
    ''' <summary>
    ''' This is False when the control is created and changes only when code sets it. Any test of it
    ''' sees False until then.
    ''' </summary>
    Public FormLoadChk As Boolean

    ''' <summary>
    ''' This is private and starts as Nothing, so members that read it need it to be assigned first.
    ''' </summary>
    Private userInfo As user평가표정보조회
    ''' <summary>
    ''' These three IntegerInput fields are Private and not WithEvents. No Handles clause can name
    ''' them, so any event of theirs has to be wired with AddHandler. They stay Nothing until code
    ''' creates or assigns them.
    ''' </summary>
    Private _h3bIntegerInput As DevComponents.Editors.IntegerInput
    Private _k1aIntegerInput As DevComponents.Editors.IntegerInput
    Private _e4bIntegerInput As DevComponents.Editors.IntegerInput

End Class
End Namespace
