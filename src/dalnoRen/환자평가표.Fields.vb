' Declares the fields of the partial UserControl 환자평가표: the group panels, check boxes, radio
' buttons, labels, date input and spreadsheet sheet view that make up its layout, plus fields for
' an owning form, a load flag and a key. The control fields are declared WithEvents, so any
' Handles clauses in the class bind to whichever instance each field holds at the time. The class
' inherits UserControl and must implement every member of ILtcDrgFuns to compile.
Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 환자평가표
    Inherits System.Windows.Forms.UserControl
    Implements ILtcDrgFuns

    ''' <summary>
    ''' Holds an IContainer. Nothing on this line creates one, so it stays Nothing until code in the
    ''' class assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Each control field from here on is Friend, so code anywhere in the same assembly can read or
    ''' replace it. Assigning a new control to a WithEvents field detaches its Handles-bound
    ''' handlers from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents pnlC6 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents pnlC4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents pnlC3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents pnlC2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents pnlC1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents pnlB2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents pnlB1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ChkE3_h As System.Windows.Forms.CheckBox
    Friend WithEvents ChkE3_g As System.Windows.Forms.CheckBox
    Friend WithEvents ChkE3_f As System.Windows.Forms.CheckBox
    Friend WithEvents ChkE3_e As System.Windows.Forms.CheckBox
    Friend WithEvents Item5dCheck1 As System.Windows.Forms.CheckBox
    Friend WithEvents Item5CheckD As System.Windows.Forms.CheckBox
    Friend WithEvents Item5CheckC As System.Windows.Forms.CheckBox
    Friend WithEvents Item5CheckB As System.Windows.Forms.CheckBox
    Friend WithEvents Item5CheckA As System.Windows.Forms.CheckBox
    Friend WithEvents LabelX104 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Item4CheckE As System.Windows.Forms.CheckBox
    Friend WithEvents Item4CheckD As System.Windows.Forms.CheckBox
    Friend WithEvents Item4CheckC As System.Windows.Forms.CheckBox
    Friend WithEvents PanelI4b As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Item4bCheck2 As System.Windows.Forms.CheckBox
    Friend WithEvents Item4bCheck1 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelX103 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Item4CheckB As System.Windows.Forms.CheckBox
    Friend WithEvents Item4CheckA As System.Windows.Forms.CheckBox
    Friend WithEvents LabelX102 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel30 As DevComponents.DotNetBar.Controls.GroupPanel
    ''' <summary>
    ''' The option buttons in each set are numbered from 0: optI3_ runs 0 to 2, optH4a_ runs 0 to 4
    ''' and optH4b_ runs 0 to 5.
    ''' </summary>
    Friend WithEvents optI3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optI3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optI3_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX101 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' A DevComponents date editor rather than a standard Windows Forms DateTimePicker, so its
    ''' value and event members follow that library.
    ''' </summary>
    Friend WithEvents Item2bDateTime As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX100 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel29 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optI2a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX99 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX98 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' A FarPoint sheet view is not a control itself and sits inside a spread control. Declaring it
    ''' WithEvents lets sheet-level events be handled apart from that spread control.
    ''' </summary>
    Friend WithEvents sprI1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX97 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelH4b As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optH4b_5 As System.Windows.Forms.RadioButton
    Friend WithEvents optH4b_4 As System.Windows.Forms.RadioButton
    Friend WithEvents optH4b_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optH4b_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optH4b_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optH4b_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX96 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelH4a As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optH4a_4 As System.Windows.Forms.RadioButton
    Friend WithEvents optH4a_3 As System.Windows.Forms.RadioButton
    Friend WithEvents optH4a_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optH4a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optH4a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents chkK1_a As System.Windows.Forms.CheckBox
    Friend WithEvents LabelX108 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel34 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents optJ1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optJ1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX107 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX

    ''' <summary>
    ''' Public and not set here, so it starts as Nothing and any outside code can set or replace it.
    ''' </summary>
    Public frmLtcDRG As FrmLtcDrgMain
    ''' <summary>
    ''' Starts as False. Because it is Public, outside code can set it as well as the control
    ''' itself.
    ''' </summary>
    Public FormLoadChk As Boolean

    ''' <summary>
    ''' Private, so unlike the two fields above, only code inside 환자평가표 can reach it.
    ''' </summary>
    Private _ADKey As Structures.ADRGKey

End Class
End Namespace
