' Declares the controls and state fields for DrgForm, a partial WinForms form derived from
' DotNetBar's OfficeForm. The controls come from DotNetBar, DevExpress and standard WinForms. Most
' of them are option groups: radio buttons in _0/_1 pairs or numbered sets, placed next to labels,
' combo boxes and text boxes. Every control is a Friend WithEvents field, so any Handles clause on
' it attaches when an instance is assigned, and other code in the same assembly can reach it. The
' last fields hold form-wide state, and each one starts as False or Nothing until it is assigned.
Imports ComPublic.Glossary
Imports ComPublic.AcpEtc
Imports FarPoint.Win
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.KeyBoardProvider
Imports DevComponents.DotNetBar.Validator
Imports System.Media

Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class DrgForm
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Private, so only code inside DrgForm can use it; it holds Nothing until it is assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Where radio buttons share a parent container such as a GroupPanel, WinForms AutoCheck lets
    ''' only one of them be checked at a time, so a pair like opt23_0/opt23_1 acts as a single
    ''' two-way choice.
    ''' </summary>
    Friend WithEvents GroupPanel7 As DevComponents.DotNetBar.Controls.GroupPanel
    ''' <summary>
    ''' Because the field is WithEvents, assigning a new instance moves any Handles-bound handlers
    ''' from the old control to the new one.
    ''' </summary>
    Friend WithEvents opt23_1 As System.Windows.Forms.RadioButton
    Friend WithEvents opt23_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel6 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents opt22_1 As System.Windows.Forms.RadioButton
    Friend WithEvents opt22_0 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The two combo boxes are separate ComboBoxEx fields, so code that reads them has to check
    ''' each one and cannot treat them as one value.
    ''' </summary>
    Friend WithEvents cmb214_2 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents cmb214_1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel5 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents opt214_1 As System.Windows.Forms.RadioButton
    Friend WithEvents opt214_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents opt213_1 As System.Windows.Forms.RadioButton
    Friend WithEvents opt213_0 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents opt212_1 As System.Windows.Forms.RadioButton
    Friend WithEvents opt212_0 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents opt211_1 As System.Windows.Forms.RadioButton
    Friend WithEvents opt211_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    ''' <summary>
    ''' This set is numbered 1 to 3 and has no _0 member, unlike the _0/_1 pairs, so code that loops
    ''' over or indexes these names must start at 1.
    ''' </summary>
    Friend WithEvents opt111_3 As System.Windows.Forms.RadioButton
    Friend WithEvents opt111_2 As System.Windows.Forms.RadioButton
    Friend WithEvents opt111_1 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlB1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents opt11_1 As System.Windows.Forms.RadioButton
    Friend WithEvents opt11_0 As System.Windows.Forms.RadioButton
    Friend WithEvents pnl31 As DevComponents.DotNetBar.Controls.GroupPanel
    ''' <summary>
    ''' This set runs from 1 to 4 with no _0 member, which makes it the largest option set declared
    ''' in the class.
    ''' </summary>
    Friend WithEvents opt311_4 As System.Windows.Forms.RadioButton
    Friend WithEvents opt311_3 As System.Windows.Forms.RadioButton
    Friend WithEvents opt311_2 As System.Windows.Forms.RadioButton
    Friend WithEvents opt311_1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupPanel9 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents opt31_1 As System.Windows.Forms.RadioButton
    Friend WithEvents opt31_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel8 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents opt24_1 As System.Windows.Forms.RadioButton
    Friend WithEvents opt24_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmb23_2 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents cmb23_1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents GroupPanel16 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents opt326_1 As System.Windows.Forms.RadioButton
    Friend WithEvents opt326_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel15 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents opt325_1 As System.Windows.Forms.RadioButton
    Friend WithEvents opt325_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel14 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents opt324_1 As System.Windows.Forms.RadioButton
    Friend WithEvents opt324_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel13 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents opt323_1 As System.Windows.Forms.RadioButton
    Friend WithEvents opt323_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel12 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents opt322_1 As System.Windows.Forms.RadioButton
    Friend WithEvents opt322_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel11 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents opt321_1 As System.Windows.Forms.RadioButton
    Friend WithEvents opt321_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' PictureBox has no namespace here; it resolves through a project-level import, because no
    ''' file-level Imports brings System.Windows.Forms into scope.
    ''' </summary>
    Friend WithEvents picSign As PictureBox
    Friend WithEvents lblSign As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtDRGCode As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX38 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkGasan3 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkGasan2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents chkGasan1 As DevComponents.DotNetBar.Controls.CheckBoxX
    ''' <summary>
    ''' The value arrives as text in a TextBoxX, so any numeric use must parse it first and handle
    ''' empty or non-numeric input.
    ''' </summary>
    Friend WithEvents txtRespiration As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX37 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Like txtRespiration, this is free text, so a weight must be parsed before any comparison or
    ''' arithmetic.
    ''' </summary>
    Friend WithEvents txtWeight As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX36 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' The five AddCodeCombo fields are not declared in order (1 to 3 here, 4 and 5 further down),
    ''' so search for all five names when changing how they are filled or read.
    ''' </summary>
    Friend WithEvents AddCodeCombo3 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents AddCodeCombo2 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents AddCodeCombo1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX34 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblTeYmd As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX39 As DevComponents.DotNetBar.LabelX
    Friend WithEvents AddCodeCombo5 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents AddCodeCombo4 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents lblDRGName As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' The Highlighter type comes from the imported DotNetBar Validator namespace.
    ''' HighLightControl, declared below, is the separate field that holds a control reference.
    ''' </summary>
    Friend WithEvents ValidationHighlighter As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents chkNotSimya As DevComponents.DotNetBar.Controls.CheckBoxX
    ''' <summary>
    ''' btnForm is a ButtonX, while btnFormList is a ButtonItem, the item type DotNetBar uses for
    ''' entries such as a button's SubItems, so the two fields are different kinds of object.
    ''' </summary>
    Friend WithEvents btnForm As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnFormList As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents cmbExceptIndex As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX40 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlForm As Panel
    Friend WithEvents pnlEtc As Panel
    Friend WithEvents PanelFour As Panel
    Friend WithEvents LabelX48 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' GroupLeft and GroupRight come from DevExpress rather than DotNetBar. Each one is declared
    ''' next to its own Reason and Turbid text boxes, which are told apart by the _L_ and _R_ parts
    ''' of their names.
    ''' </summary>
    Friend WithEvents GroupLeft As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txt4_1_L_Reason As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX46 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txt4_1_L_Turbid As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX47 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupRight As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txt4_1_R_Reason As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX45 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txt4_1_R_Turbid As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX44 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX43 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX41 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txt4_2_Reason As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel10 As DevComponents.DotNetBar.Controls.GroupPanel
    ''' <summary>
    ''' The type is written unqualified, like PictureBox above, and resolves to the WinForms
    ''' RadioButton.
    ''' </summary>
    Friend WithEvents opt42_1 As RadioButton
    Friend WithEvents opt42_0 As RadioButton

    ''' <summary>
    ''' Friend makes this field settable by other code in the same assembly, before or after the
    ''' form is shown. Its type is declared in pelnodexVarSetup.clsVarSetup, not in this class.
    ''' </summary>
    Friend DusrR As cspVarSetup.clsVarSetup.userRecord
    ''' <summary>
    ''' Friend, so other code in the assembly can set it; a Boolean field starts as False until it
    ''' is assigned.
    ''' </summary>
    Friend NOSIGN As Boolean
    ''' <summary>
    ''' A field declared with Dim in a class body is Private, so only DrgForm's own code can reach
    ''' this record.
    ''' </summary>
    Dim DrgRecord As DRGReportRecord

    ''' <summary>
    ''' Starts as False; it keeps whatever value DrgForm's code last gave it for the life of the
    ''' instance.
    ''' </summary>
    Dim FormLoadChk As Boolean
    ''' <summary>
    ''' Holds Nothing until it is assigned, so any code that reads its properties needs it to be set
    ''' first, or the read throws a NullReferenceException.
    ''' </summary>
    Dim PrintDocSetting As Drawing.Printing.PrinterSettings
    ''' <summary>
    ''' Holds a single Control reference, or Nothing; assigning a new control replaces the previous
    ''' one rather than adding to it.
    ''' </summary>
    Dim HighLightControl As Control

End Class
End Namespace
