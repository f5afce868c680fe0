' Declares the child controls and the shared state of the 환자평가표092 UserControl, which implements
' ILtcDRGControls and ILtcDrgFuns. The controls sit alongside tabPatient and two tab panels,
' pnlMain_A and pnlMain_JK. They are labels, radio-button choices, check boxes, text boxes, date
' inputs and buttons, named by item codes such as A8, H22, J4 and K1. Every control field is
' WithEvents, so Handles clauses can bind to it, and assigning a new control to the field moves
' those handlers to the new instance. The last four fields hold non-control state: an
' FrmLtcDrgMain reference, a load flag, a key and a user lookup object.
Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 환자평가표092
    Inherits System.Windows.Forms.UserControl
    Implements ILtcDRGControls, ILtcDrgFuns

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' In DotNetBar a TabControlPanel is shown by the TabItem whose AttachedControl property points
    ''' to it, so pairing this panel with tabiA or any other item depends on that property and not
    ''' on the order of these declarations.
    ''' </summary>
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
    ''' <summary>
    ''' WinForms radio buttons clear each other only when they share the same parent container, so
    ''' the A8 choices behave as one exclusive group only while they sit in the same parent, and
    ''' moving one of them to another panel lets two be checked at once.
    ''' </summary>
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
    ''' <summary>
    ''' CheckK1_k and the ChecklistK1Item A to J boxes are independent CheckBoxes, and unlike radio
    ''' buttons nothing in WinForms makes checking one clear another, so any combination of them,
    ''' including all or none, can be checked at the same time.
    ''' </summary>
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
    Friend WithEvents optH3b1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optH3b1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Group3aPanel As System.Windows.Forms.Panel
    Friend WithEvents optH3a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optH3a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents H23bDateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents optH23a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optH23a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' The optH22 choices are declared with suffixes 2, 0 and 1 out of order, but declaration order
    ''' has no effect on what the user sees, because tab order and layout come from each control's
    ''' TabIndex and Location.
    ''' </summary>
    Friend WithEvents Group22Panel As System.Windows.Forms.Panel
    Friend WithEvents optH22_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optH22_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optH22_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents optH21a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optH21a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents Group1Panel As System.Windows.Forms.Panel
    Friend WithEvents optH1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optH1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX94 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX93 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX90 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX89 As DevComponents.DotNetBar.LabelX
    Friend WithEvents H21bDateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX85 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX84 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Group2aPanel As System.Windows.Forms.Panel
    Friend WithEvents Label42 As System.Windows.Forms.Label
    ''' <summary>
    ''' Putting the optK1i1 pair and the optK1i2 pair under two separate panels gives each pair its
    ''' own parent, which is what allows one option from each pair to be checked together instead of
    ''' one across all four.
    ''' </summary>
    Friend WithEvents K1iSub2Panel As System.Windows.Forms.Panel
    Friend WithEvents optK1i2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optK1i2_0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents K1iSub1Panel As System.Windows.Forms.Panel
    Friend WithEvents optK1i1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optK1i1_0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents optJ4_4 As System.Windows.Forms.RadioButton
    Friend WithEvents optJ4_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optJ4_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optJ4_1 As System.Windows.Forms.RadioButton
    Friend WithEvents txtK1e_1 As DevComponents.DotNetBar.Controls.TextBoxX
    ''' <summary>
    ''' tabPatient is the only control field declared Public, so code outside this assembly can
    ''' reach it, whereas every other control field here is Friend and visible only within the
    ''' assembly.
    ''' </summary>
    Public WithEvents tabPatient As DevComponents.DotNetBar.TabControl
    Friend WithEvents btnK1_a As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnJ1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnJ3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnJ4 As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' Flyout1 is a DotNetBar popup container, and which control it shows and where it appears
    ''' depend on its own property settings rather than on this declaration.
    ''' </summary>
    Friend WithEvents Flyout1 As DevComponents.DotNetBar.Controls.Flyout
    Friend WithEvents btnE3_g As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnA9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnC7d As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnC7b As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnC6b As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' C7bLink is a LinkLabel, so a click on its link area is reported through the LinkClicked
    ''' event, which is the event a handler has to use to react to the link itself.
    ''' </summary>
    Friend WithEvents C7bLink As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents btnG2b As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents btnG3a As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnG3b As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnG1a_1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents btnF1a1b_2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnF1a1b_1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents btnF1a2a As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents btnH21b As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents btnH23b As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnK1e_2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnK1e_1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents BtnJ2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnH3a As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnC5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnD As DevComponents.DotNetBar.ButtonX
    Friend WithEvents A10dPanel As System.Windows.Forms.Panel
    Friend WithEvents optA10d_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optA10d_1 As System.Windows.Forms.RadioButton
    Friend WithEvents A10cPanel As System.Windows.Forms.Panel
    Friend WithEvents ExpiryDateInput4_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    ''' <summary>
    ''' Label is written here without a namespace while earlier fields spell out
    ''' System.Windows.Forms.Label, and both refer to the same type only as long as an import brings
    ''' System.Windows.Forms into scope.
    ''' </summary>
    Friend WithEvents Label75 As Label
    Friend WithEvents ExpiryDateInput4_1 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label76 As Label
    Friend WithEvents StartDateInput3_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label77 As Label
    Friend WithEvents StartDateInput3_1 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label78 As Label
    Friend WithEvents txtE3g_11 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label91 As Label
    Friend WithEvents E3gTitleLabel As Label
    Friend WithEvents DateInput1_1 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents btnG2 As DevComponents.DotNetBar.ButtonX

    ''' <summary>
    ''' _mainForm is a public field rather than a property, so any code that holds this control can
    ''' replace the FrmLtcDrgMain reference at any time, and it stays Nothing until assigned, so any
    ''' dereference before that throws a NullReferenceException.
    ''' </summary>
    Public _mainForm As FrmLtcDrgMain
    ''' <summary>
    ''' FormLoadChk starts as False, as every Boolean field does in .NET, and because it is Public,
    ''' code outside the class can read or change it between calls.
    ''' </summary>
    Public FormLoadChk As Boolean

    ''' <summary>
    ''' If Structures.ADRGKey is a Structure, this field holds its own copy of the value, so a later
    ''' change to another variable of that type does not alter _ADKey.
    ''' </summary>
    Private _ADKey As Structures.ADRGKey
    ''' <summary>
    ''' userInfo starts as Nothing, and because it is Private, only members of 환자평가표092 can assign
    ''' it, so anything that reads it depends on one of those members having set it first.
    ''' </summary>
    Private userInfo As user평가표정보조회
End Class
End Namespace
