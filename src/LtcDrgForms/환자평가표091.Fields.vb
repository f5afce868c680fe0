Imports System.Data.SqlClient
Imports DevComponents.DotNetBar
Imports DbCon = ComPublic.clsMySql
Namespace dalnoRen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 환자평가표091
    Inherits UserControl
    Implements ILtcDRGControls, ILtcDrgFuns

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field lets handlers attach through a Handles clause. Assigning another
    ''' control to the field moves those handlers to it, and assigning Nothing detaches them. Friend
    ''' makes the controls reachable from anywhere in the assembly, so a rename can break references
    ''' outside this class too.
    ''' </summary>
    Friend WithEvents pnlMain_A As DevComponents.DotNetBar.TabControlPanel
    ''' <summary>
    ''' Each LabelX is declared WithEvents like the input controls, so a Handles clause can react to
    ''' a click on a caption as well as on an answer.
    ''' </summary>
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Setting PictureBox.Image does not dispose the picture it replaces. The code that assigns an
    ''' Image keeps ownership of it, and of any file or stream it was loaded from, until it disposes
    ''' it.
    ''' </summary>
    Friend WithEvents picNurseSign As PictureBox
    Friend WithEvents txtNurse As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents lblSign0 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX42 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' A standard TextBox returns an empty string, never Nothing, when blank. By default it holds
    ''' one line of up to 32767 characters, so a shorter stored limit holds only if MaxLength is set
    ''' lower.
    ''' </summary>
    Friend WithEvents txtChamgo As TextBox
    Friend WithEvents LabelX41 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX38 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Windows Forms makes radio buttons exclusive only among siblings in one parent container.
    ''' With AutoCheck on, moving one of these options into a different panel would let it stay
    ''' checked alongside another option of the same question.
    ''' </summary>
    Friend WithEvents optA8_6 As RadioButton
    ''' <summary>
    ''' Clicking an option raises CheckedChanged twice in its group: once on the option that becomes
    ''' checked and once on the option that loses its check. A handler therefore has to read Checked
    ''' rather than treat the event as a selection.
    ''' </summary>
    Friend WithEvents optA8_5 As RadioButton
    Friend WithEvents optA8_4 As RadioButton
    Friend WithEvents optA8_3 As RadioButton
    Friend WithEvents optA8_2 As RadioButton
    Friend WithEvents optA8_1 As RadioButton
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Setting Checked to True from code clears the sibling options in the same parent, just as a
    ''' click does, and raises their CheckedChanged events. Setting it to False leaves the group
    ''' with nothing checked.
    ''' </summary>
    Friend WithEvents optA7_7 As RadioButton
    Friend WithEvents optA7_6 As RadioButton
    Friend WithEvents optA7_5 As RadioButton
    Friend WithEvents optA7_4 As RadioButton
    Friend WithEvents optA7_3 As RadioButton
    Friend WithEvents optA7_2 As RadioButton
    Friend WithEvents optA7_1 As RadioButton
    Friend WithEvents LabelX34 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Setting one option True clears its siblings, but nothing clears a group when a loaded value
    ''' matches none of its options. That option keeps whatever was checked before, unless every
    ''' option is cleared first.
    ''' </summary>
    Friend WithEvents optA5_3 As RadioButton
    Friend WithEvents optA5_2 As RadioButton
    Friend WithEvents optA5_1 As RadioButton
    Friend WithEvents LabelX33 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' The TabItem is only the tab header. The page's controls sit in a separate TabControlPanel
    ''' field, so moving a question to another page means changing its parent panel, not the
    ''' TabItem.
    ''' </summary>
    Friend WithEvents tabiA As DevComponents.DotNetBar.TabItem
    ''' <summary>
    ''' Controls on a page that is not selected keep their values, so answers on hidden pages can
    ''' still be read. Their Visible property reads False while any parent is hidden, even when
    ''' their own setting is True, so Visible cannot tell whether a question is meant to appear.
    ''' </summary>
    Friend WithEvents pnlMain_JK As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelX110 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX109 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Unlike the radio groups, these check boxes let any number of items be checked at once,
    ''' including none. Code reading them must accept every combination.
    ''' </summary>
    Friend WithEvents chkK1_k As CheckBox
    ''' <summary>
    ''' Checked reads True for both the Checked and the Indeterminate CheckState. Code that sets
    ''' Indeterminate therefore sees the box as checked when it reads Checked.
    ''' </summary>
    Friend WithEvents chkK1_j As CheckBox
    Friend WithEvents chkK1_i As CheckBox
    Friend WithEvents chkK1_h As CheckBox
    Friend WithEvents chkK1_g As CheckBox
    Friend WithEvents chkK1_f As CheckBox
    ''' <summary>
    ''' ChecklistK1ItemE and ChecklistK1ItemA sit among the chkK1_ fields under different names.
    ''' Code that builds a name as "chkK1_" plus a letter will not reach these two.
    ''' </summary>
    Friend WithEvents ChecklistK1ItemE As CheckBox
    Friend WithEvents chkK1_d As CheckBox
    Friend WithEvents chkK1_c As CheckBox
    Friend WithEvents chkK1_b As CheckBox
    Friend WithEvents ChecklistK1ItemA As CheckBox
    Friend WithEvents LabelX108 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX107 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tabiJK As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnlMain_HI As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelX106 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX105 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkI5_g As System.Windows.Forms.CheckBox
    Friend WithEvents chkI5_f As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Disabling a container disables every control inside it, but their Checked values stay as
    ''' they were. A sub-answer in a disabled panel can still read True.
    ''' </summary>
    Friend WithEvents pnlI5e As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents chkI5e_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkI5e_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkI5_e As System.Windows.Forms.CheckBox
    Friend WithEvents pnlI5d As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents chkI5d_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkI5d_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkI5_d As System.Windows.Forms.CheckBox
    Friend WithEvents chkI5_c As System.Windows.Forms.CheckBox
    Friend WithEvents chkI5_b As System.Windows.Forms.CheckBox
    Friend WithEvents chkI5_a As System.Windows.Forms.CheckBox
    Friend WithEvents LabelX104 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkI4_e As System.Windows.Forms.CheckBox
    Friend WithEvents chkI4_d As System.Windows.Forms.CheckBox
    Friend WithEvents chkI4_c As System.Windows.Forms.CheckBox
    Friend WithEvents chkI4_b As System.Windows.Forms.CheckBox
    Friend WithEvents chkI4_a As System.Windows.Forms.CheckBox
    Friend WithEvents LabelX102 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' A radio group starts with no option checked unless Checked is set on one, so an unanswered
    ''' question is a possible state besides each option.
    ''' </summary>
    Friend WithEvents optI3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents optI3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optI3_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX101 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Dates elsewhere in the program are eight-character yyyyMMdd strings, which IbwonList builds
    ''' from a date picker with Format. A value from this input needs the same formatting before it
    ''' is compared with stored dates.
    ''' </summary>
    Friend WithEvents dtiI2b As DevComponents.Editors.DateTimeAdv.DateTimeInput
    ''' <summary>
    ''' No declaration links a date input to an option. Unchecking an option leaves the related date
    ''' with its last value, and clearing the date leaves the option checked.
    ''' </summary>
    Friend WithEvents optI2a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optI2a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelX98 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' The SheetView is one sheet of the FpSpread, and cell values are read and written through it.
    ''' If the spread's Sheets collection is replaced without reassigning this field, the field
    ''' keeps pointing at a sheet that is no longer shown.
    ''' </summary>
    Friend WithEvents sprI1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprI1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX97 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tabiHI As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnlMain_FG As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents chkF1_a As CheckBox
    Friend WithEvents optG4_1 As RadioButton
    Friend WithEvents optG4_0 As RadioButton
    Friend WithEvents LabelX83 As DevComponents.DotNetBar.LabelX
    Friend WithEvents optG3b_2 As RadioButton
    Friend WithEvents optG3b_1 As RadioButton
    Friend WithEvents optG3b_0 As RadioButton
    Friend WithEvents F1CheckBoxE As CheckBox
    Friend WithEvents F1CheckBoxD As CheckBox
    Friend WithEvents F1CheckBoxC As CheckBox
    Friend WithEvents F1CheckBoxB As CheckBox
    Friend WithEvents SectionF1DateInput2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    ''' <summary>
    ''' A two-option group has three states, because neither option may be checked. Saving the
    ''' answer as a single Boolean loses the unanswered case.
    ''' </summary>
    Friend WithEvents optF1a2a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optF1a2a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents optF1a1a_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optF1a1a_0 As System.Windows.Forms.RadioButton
    Friend WithEvents tabiFG As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnlMain_DE As DevComponents.DotNetBar.TabControlPanel
    ''' <summary>
    ''' Eight E3 check boxes are declared, A to H, and each keeps its own Checked value
    ''' independently of the rest.
    ''' </summary>
    Friend WithEvents E3CheckBoxH As CheckBox
    Friend WithEvents E3CheckBoxG As CheckBox
    Friend WithEvents E3CheckBoxF As CheckBox
    Friend WithEvents E3CheckBoxE As CheckBox
    Friend WithEvents E3CheckBoxD As CheckBox
    Friend WithEvents E3CheckBoxC As CheckBox
    Friend WithEvents E3CheckBoxB As CheckBox
    Friend WithEvents E3CheckBoxA As CheckBox
    Friend WithEvents optE2_3 As RadioButton
    Friend WithEvents optE2_2 As RadioButton
    Friend WithEvents optE2_1 As RadioButton
    Friend WithEvents optE2_0 As RadioButton
    ''' <summary>
    ''' RadioButton has no value property. The 0 to 3 at the end of optE1 and optE2 exists only in
    ''' the field name, so mapping an option to a stored code has to use its Name, its Tag or a
    ''' table kept in code.
    ''' </summary>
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
    ''' DetailSpread and sprD_Sheet1 do not share a prefix, unlike sprI1 and sprC5 with their
    ''' sheets. A search for a spread by prefix will miss this pair.
    ''' </summary>
    Friend WithEvents DetailSpread As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprD_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX58 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX57 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tabiDE As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnlMain_BC As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents optB2_2 As RadioButton
    Friend WithEvents optB2_1 As RadioButton
    Friend WithEvents optB2_0 As RadioButton
    Friend WithEvents LabelX46 As DevComponents.DotNetBar.LabelX
    Friend WithEvents optB1_1 As RadioButton
    Friend WithEvents optB1_0 As RadioButton
    Friend WithEvents LabelX45 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX44 As DevComponents.DotNetBar.LabelX
    Friend WithEvents tabiBC As DevComponents.DotNetBar.TabItem
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA8 As Panel
    Friend WithEvents pnlA7 As Panel
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkA12b_8 As CheckBox
    Friend WithEvents chkA12b_7 As CheckBox
    Friend WithEvents chkA12b_6 As CheckBox
    Friend WithEvents chkA12b_5 As CheckBox
    Friend WithEvents chkA12b_4 As CheckBox
    Friend WithEvents chkA12b_3 As CheckBox
    Friend WithEvents chkA12b_2 As CheckBox
    Friend WithEvents chkA12b_1 As CheckBox
    ''' <summary>
    ''' Label is the standard Windows Forms label, not the DotNetBar LabelX used nearby. The two
    ''' types expose different properties, so a change meant for every caption must handle both.
    ''' </summary>
    Friend WithEvents Label2 As Label
    Friend WithEvents pnlA12a As Panel
    ''' <summary>
    ''' Field declaration order sets neither tab order nor layout. Those come from TabIndex and from
    ''' the order controls are added to their parents, so the shuffled numbering here has no effect
    ''' on screen.
    ''' </summary>
    Friend WithEvents optA12a_1 As RadioButton
    Friend WithEvents optA12a_2 As RadioButton
    Friend WithEvents optA12a_6 As RadioButton
    Friend WithEvents optA12a_3 As RadioButton
    Friend WithEvents optA12a_5 As RadioButton
    Friend WithEvents optA12a_4 As RadioButton
    Friend WithEvents Label1 As Label
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents chkA14_a As CheckBox
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA13 As Panel
    Friend WithEvents optA13_1 As RadioButton
    Friend WithEvents optA13_0 As RadioButton
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlA11 As Panel
    Friend WithEvents optA11_1 As RadioButton
    Friend WithEvents optA11_2 As RadioButton
    Friend WithEvents optA11_6 As RadioButton
    Friend WithEvents optA11_3 As RadioButton
    Friend WithEvents optA11_5 As RadioButton
    Friend WithEvents optA11_4 As RadioButton
    Friend WithEvents lblDoctorSign As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' picDoctorSign and picNurseSign are separate controls. Clearing or replacing the image in one
    ''' leaves the other unchanged.
    ''' </summary>
    Friend WithEvents picDoctorSign As PictureBox
    Friend WithEvents txtDoctor As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlB2 As Panel
    Friend WithEvents pnlB1 As Panel
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents pnlC7c As Panel
    Friend WithEvents optC7c_1 As RadioButton
    Friend WithEvents optC7c_0 As RadioButton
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
    ''' Spread rows and columns are indexed from 0. DrgForm's lists set RowCount to 0 before
    ''' refilling a sheet, which removes every existing row.
    ''' </summary>
    Friend WithEvents sprC5 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprC5_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents LabelX51 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX50 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX49 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX48 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX47 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlD11 As Panel
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SectionE3DateInput1 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label14 As Label
    Friend WithEvents Panel14 As Panel
    Friend WithEvents Panel13 As Panel
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' The lettered chkF1 series runs past z into aa and ab. Sorting the names as text puts
    ''' chkF1_aa and chkF1_ab before chkF1_b, so name order and series order differ.
    ''' </summary>
    Friend WithEvents chkF1_ab As CheckBox
    Friend WithEvents chkF1_aa As CheckBox
    Friend WithEvents chkF1_z As CheckBox
    Friend WithEvents chkF1_y As CheckBox
    Friend WithEvents chkF1_x As CheckBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents pnlF1a2a As Panel
    Friend WithEvents Label18 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents pnlF1a1a As Panel
    Friend WithEvents LabelX68 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label23 As Label
    Friend WithEvents Panel21 As Panel
    Friend WithEvents optG2a_2 As RadioButton
    Friend WithEvents optG2a_0 As RadioButton
    Friend WithEvents optG2a_1 As RadioButton
    Friend WithEvents Label22 As Label
    Friend WithEvents chkG1_f As CheckBox
    Friend WithEvents chkG1_e As CheckBox
    Friend WithEvents pnlG1a_2 As Panel
    Friend WithEvents optG1a2_1 As RadioButton
    Friend WithEvents optG1a2_0 As RadioButton
    Friend WithEvents Label21 As Label
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Panel23 As Panel
    Friend WithEvents Label31 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Panel24 As Panel
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Six optH4b options (0 to 5) and five optH4a options (0 to 4) are declared. A stored code
    ''' outside those ranges matches no control and leaves that group as it was.
    ''' </summary>
    Friend WithEvents pnlH4b As Panel
    Friend WithEvents optH4b_5 As RadioButton
    Friend WithEvents optH4b_0 As RadioButton
    Friend WithEvents optH4b_4 As RadioButton
    Friend WithEvents optH4b_1 As RadioButton
    Friend WithEvents optH4b_3 As RadioButton
    Friend WithEvents optH4b_2 As RadioButton
    Friend WithEvents Label41 As Label
    Friend WithEvents pnlH4a As Panel
    Friend WithEvents optH4a_4 As RadioButton
    Friend WithEvents optH4a_0 As RadioButton
    Friend WithEvents optH4a_3 As RadioButton
    Friend WithEvents optH4a_1 As RadioButton
    Friend WithEvents optH4a_2 As RadioButton
    Friend WithEvents Label40 As Label
    Friend WithEvents H3bPanel As Panel
    Friend WithEvents optH3b1_1 As RadioButton
    Friend WithEvents optH3b1_0 As RadioButton
    Friend WithEvents Label39 As Label
    Friend WithEvents H3aPanel As Panel
    Friend WithEvents optH3a_1 As RadioButton
    Friend WithEvents optH3a_0 As RadioButton
    Friend WithEvents Label38 As Label
    Friend WithEvents H23bDateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label37 As Label
    Friend WithEvents Panel30 As Panel
    Friend WithEvents optH23a_1 As RadioButton
    Friend WithEvents optH23a_0 As RadioButton
    Friend WithEvents Label35 As Label
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents H22Panel As Panel
    Friend WithEvents optH22_2 As RadioButton
    Friend WithEvents optH22_0 As RadioButton
    Friend WithEvents optH22_1 As RadioButton
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Panel28 As Panel
    Friend WithEvents optH21a_1 As RadioButton
    Friend WithEvents optH21a_0 As RadioButton
    Friend WithEvents H1Panel As Panel
    Friend WithEvents optH1_1 As RadioButton
    Friend WithEvents optH1_0 As RadioButton
    Friend WithEvents LabelX94 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX93 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX90 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX89 As DevComponents.DotNetBar.LabelX
    Friend WithEvents H21bDateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX85 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX84 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel34 As Panel
    Friend WithEvents Label43 As Label
    Friend WithEvents I2aPanel As Panel
    Friend WithEvents Label42 As Label
    Friend WithEvents K1i2Panel As Panel
    Friend WithEvents optK1i2_1 As RadioButton
    Friend WithEvents optK1i2_0 As RadioButton
    Friend WithEvents Label47 As Label
    Friend WithEvents K1i1Panel As Panel
    Friend WithEvents optK1i1_1 As RadioButton
    Friend WithEvents optK1i1_0 As RadioButton
    Friend WithEvents Label46 As Label
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel40 As Panel
    Friend WithEvents optJ4_4 As RadioButton
    Friend WithEvents optJ4_3 As RadioButton
    Friend WithEvents optJ4_2 As RadioButton
    Friend WithEvents optJ4_1 As RadioButton
    Friend WithEvents optJ4_0 As RadioButton
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel39 As Panel
    Friend WithEvents optJ3_1 As RadioButton
    Friend WithEvents optJ3_0 As RadioButton
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel38 As Panel
    Friend WithEvents optJ2_1 As RadioButton
    Friend WithEvents optJ2_0 As RadioButton
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents pnlJ1 As Panel
    Friend WithEvents optJ1_2 As RadioButton
    Friend WithEvents optJ1_1 As RadioButton
    Friend WithEvents optJ1_0 As RadioButton
    Friend WithEvents txtADL As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtysmyung As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtyscode As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents pnlA12b As Panel
    Friend WithEvents pnlA14 As Panel
    Friend WithEvents pnlA10 As Panel
    ''' <summary>
    ''' A number typed into a text box reaches code as a string, which may be empty or not numeric.
    ''' Unlike an IntegerInput, it has no range check, and Val turns both an empty and a non-numeric
    ''' entry into 0.
    ''' </summary>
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
    Friend WithEvents txtH23b_1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtH21b_1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtK2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtK1e_2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtK1e_1 As DevComponents.DotNetBar.Controls.TextBoxX
    ''' <summary>
    ''' This field is Public, unlike the Friend controls around it, so code in other assemblies can
    ''' also reach the tab control and change its selected page.
    ''' </summary>
    Public WithEvents tabPatient As DevComponents.DotNetBar.TabControl
    Friend WithEvents btnK1_a As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' BtnJ1 to BtnJ4 begin with a capital B, while the other buttons use btn. Visual Basic names
    ''' ignore case, so a new field named btnJ1 would clash with BtnJ1.
    ''' </summary>
    Friend WithEvents BtnJ1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnJ3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BtnJ4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Flyout1 As DevComponents.DotNetBar.Controls.Flyout
    Friend WithEvents btnE3_g As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnA9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label20 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents btnC7d As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnC7b As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnC6b As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' A LinkLabel raises LinkClicked only when its link area is clicked, while Click fires for a
    ''' click anywhere on the control.
    ''' </summary>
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
    Friend WithEvents btnH3a As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnC5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnD As DevComponents.DotNetBar.ButtonX
    Friend WithEvents pnlA10d As Panel
    Friend WithEvents optA10d_0 As RadioButton
    Friend WithEvents optA10d_1 As RadioButton
    Friend WithEvents pnlA10c As Panel
    Friend WithEvents optA10c_0 As RadioButton
    Friend WithEvents optA10c_1 As RadioButton
    Friend WithEvents pnlA10b As Panel
    Friend WithEvents optA10b_0 As RadioButton
    Friend WithEvents optA10b_1 As RadioButton
    Friend WithEvents pnlA10a As Panel
    Friend WithEvents optA10a_0 As RadioButton
    Friend WithEvents optA10a_1 As RadioButton
    Friend WithEvents Label57 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents pnlA14g As Panel
    Friend WithEvents optA14g_0 As RadioButton
    Friend WithEvents optA14g_1 As RadioButton
    Friend WithEvents pnlA14f As Panel
    Friend WithEvents optA14f_0 As RadioButton
    Friend WithEvents optA14f_1 As RadioButton
    Friend WithEvents pnlA14e As Panel
    Friend WithEvents Panel11 As Panel
    Friend WithEvents optA14e_0 As RadioButton
    Friend WithEvents optA14e_1 As RadioButton
    ''' <summary>
    ''' RadioButton15, RadioButton16, RadioButton1 and RadioButton2 do not follow the opt naming.
    ''' Code that finds options by an opt prefix skips them.
    ''' </summary>
    Friend WithEvents RadioButton15 As RadioButton
    Friend WithEvents RadioButton16 As RadioButton
    Friend WithEvents pnlA14d As Panel
    Friend WithEvents optA14d_0 As RadioButton
    Friend WithEvents optA14d_1 As RadioButton
    Friend WithEvents pnlA14c As Panel
    Friend WithEvents optA14c_0 As RadioButton
    Friend WithEvents optA14c_1 As RadioButton
    Friend WithEvents pnlA14b As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents optA14b_0 As RadioButton
    Friend WithEvents optA14b_1 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnK2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnEraseNur As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnEraseDoc As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label64 As Label
    Friend WithEvents btnH22 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label67 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents optE4a_1 As RadioButton
    Friend WithEvents optE4a_0 As RadioButton
    Friend WithEvents Label65 As Label
    ''' <summary>
    ''' IntegerInput holds whole numbers only. Its accepted range comes from its MinValue and
    ''' MaxValue properties, not from this declaration.
    ''' </summary>
    Friend WithEvents K1aIntegerInput As DevComponents.Editors.IntegerInput
    Friend WithEvents Label72 As Label
    ''' <summary>
    ''' I5hCheckBox breaks the chkI5_ pattern of its neighbours a to g. Code that builds "chkI5_"
    ''' names reaches only those seven.
    ''' </summary>
    Friend WithEvents I5hCheckBox As CheckBox
    Friend WithEvents H3bInput As DevComponents.Editors.IntegerInput
    Friend WithEvents Label71 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents G2c2Panel As Panel
    Friend WithEvents optG2c2_1 As RadioButton
    Friend WithEvents optG2c2_0 As RadioButton
    Friend WithEvents G2c1Panel As Panel
    Friend WithEvents optG2c1_1 As RadioButton
    Friend WithEvents optG2c1_0 As RadioButton
    Friend WithEvents Label69 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents E4bIntegerInput As DevComponents.Editors.IntegerInput
    Friend WithEvents G1aIntegerInput As DevComponents.Editors.IntegerInput
    Friend WithEvents A5Panel As Panel
    ''' <summary>
    ''' Visual Basic identifiers may mix Hangul and Latin letters, as this one does. The name must
    ''' match exactly wherever it is used, including in Handles clauses.
    ''' </summary>
    Friend WithEvents btnE41_배뇨일지 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ltxtNextYmd_GDS As cspControls.LabeldTextBox
    Friend WithEvents ltxtNextYmd_CDR As cspControls.LabeldTextBox
    Friend WithEvents ltxtNextYmd_MMSE As cspControls.LabeldTextBox
    Friend WithEvents ltxtNextYmd_HbA1c As cspControls.LabeldTextBox
    Friend WithEvents btnH4 As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' A StackPanel places its child controls one after another in the order of its Controls
    ''' collection, so their positions come from that order rather than from each child's Location.
    ''' </summary>
    Friend WithEvents StackPanel1 As DevExpress.Utils.Layout.StackPanel
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtADLSum As DevComponents.DotNetBar.Controls.TextBoxX
    ''' <summary>
    ''' These Friend WithEvents fields belong to the whole partial class 환자평가표091, so a Handles
    ''' clause for a button's Click can sit in any of its partial files.
    ''' </summary>
    Friend WithEvents btnG2 As DevComponents.DotNetBar.ButtonX

    ''' <summary>
    ''' Public fields can be replaced by any caller at any time, and this class does not check the
    ''' value assigned.
    ''' </summary>
    Public frmLtcDRG As FrmLtcDrgMain
    ''' <summary>
    ''' A Boolean field starts as False, so this reads False until some code sets it.
    ''' </summary>
    Public FormLoadChk As Boolean

    ''' <summary>
    ''' Private fields are visible only inside this class, including its other partial declarations.
    ''' </summary>
    Private _ADKey As Structures.ADRGKey
    ''' <summary>
    ''' This reference starts as Nothing, so accessing a member before it is assigned throws
    ''' NullReferenceException.
    ''' </summary>
    Private userInfo As user평가표정보조회
End Class
End Namespace
