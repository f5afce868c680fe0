Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model
Imports DevComponents.DotNetBar
Imports dalnoRen.환자평가표
Imports DevComponents.Editors
Imports DevComponents.Editors.DateTimeAdv
Imports DevComponents.DotNetBar.Controls

Namespace dalnoRen
Partial Public Class 환자평가표090
    Inherits System.Windows.Forms.UserControl
    Implements ILtcDRGControls, ILtcDrgFuns


#Region "Properties"


    ''' <summary>
    ''' Each property in this region is Private and exists only to answer an interface member. It
    ''' can be reached only through an ILtcDRGControls reference, never on 환자평가표090 directly. The
    ''' property name is free; the Implements clause does the binding and must name an existing
    ''' member of the same type, or the build fails.
    ''' </summary>
    Private ReadOnly Property F1a2aOption1 As RadioButton Implements ILtcDRGControls.optF1a2a_1
        Get
            ' Each Get reads the field at call time and hands back that same control instance. A
            ' caller that sets Checked through ILtcDRGControls changes what the user sees, and if
            ' the field is reassigned, later reads return the new control. Only option 1 of F1a2a
            ' is bound here, although optF1a2a_0 is declared on the class as well.
            Return Me.optF1a2a_1
        End Get
    End Property

    ''' <summary>
    ''' As with F1a2a, only option 1 of H21a is bound. A caller through the interface can see or set
    ''' whether it is checked, but cannot learn from it which other option, if any, is selected.
    ''' </summary>
    Private ReadOnly Property H21aOption1 As RadioButton Implements ILtcDRGControls.optH21a_1
        Get
            Return Me.optH21a_1
        End Get
    End Property

    ''' <summary>
    ''' H23a also exposes only option 1, so its Checked state is all the interface can observe of
    ''' that group.
    ''' </summary>
    Private ReadOnly Property H23aOption1 As RadioButton Implements ILtcDRGControls.optH23a_1
        Get
            Return Me.optH23a_1
        End Get
    End Property

    ''' <summary>
    ''' G3a and G3b each expose just option 1. Both properties are RadioButton, so swapping the
    ''' returned fields would still build and would cross the two answers with no error.
    ''' </summary>
    Private ReadOnly Property G3aOption1 As RadioButton Implements ILtcDRGControls.optG3a_1
        Get
            Return Me.optG3a_1
        End Get
    End Property

    Private ReadOnly Property G3bOption1 As RadioButton Implements ILtcDRGControls.optG3b_1
        Get
            Return Me.optG3b_1
        End Get
    End Property


    ''' <summary>
    ''' H3a is bound for both options 0 and 1, so shared code can read or set either side of the
    ''' pair. Radio buttons in one container clear each other, so if these two share a panel,
    ''' checking one unchecks the other.
    ''' </summary>
    Private ReadOnly Property H3aOption0 As RadioButton Implements ILtcDRGControls.optH3a_0
        Get
            Return Me.optH3a_0
        End Get
    End Property

    Private ReadOnly Property H3aOption1 As RadioButton Implements ILtcDRGControls.optH3a_1
        Get
            Return Me.optH3a_1
        End Get
    End Property


    ''' <summary>
    ''' The interface calls these optH3b1_0 and optH3b1_1, but on this sheet they are served by
    ''' optH3b_0 and optH3b_1, declared at the top. Renaming either side means updating the
    ''' Implements clause or the returned field to match.
    ''' </summary>
    Private ReadOnly Property H3b1Option0 As RadioButton Implements ILtcDRGControls.optH3b1_0
        Get
            Return Me.optH3b_0
        End Get
    End Property

    Private ReadOnly Property H3b1Option1 As RadioButton Implements ILtcDRGControls.optH3b1_1
        Get
            Return Me.optH3b_1
        End Get
    End Property


    ''' <summary>
    ''' H4a exposes five options, listed here from 4 down to 0, while H4b below runs upward. The
    ''' order of these blocks has no effect; only each Implements clause decides which interface
    ''' member a getter answers.
    ''' </summary>
    Private ReadOnly Property H4aOption4 As RadioButton Implements ILtcDRGControls.optH4a_4
        Get
            Return Me.optH4a_4
        End Get
    End Property

    Private ReadOnly Property H4aOption3 As RadioButton Implements ILtcDRGControls.optH4a_3
        Get
            Return Me.optH4a_3
        End Get
    End Property

    Private ReadOnly Property H4aOption2 As RadioButton Implements ILtcDRGControls.optH4a_2
        Get
            Return Me.optH4a_2
        End Get
    End Property

    Private ReadOnly Property H4aOption1 As RadioButton Implements ILtcDRGControls.optH4a_1
        Get
            Return Me.optH4a_1
        End Get
    End Property

    ''' <summary>
    ''' With option 0, every H4a value from 0 to 4 has a control reachable through the interface.
    ''' </summary>
    Private ReadOnly Property H4aOption0 As RadioButton Implements ILtcDRGControls.optH4a_0
        Get
            Return Me.optH4a_0
        End Get
    End Property


    ''' <summary>
    ''' H4b has six options, 0 through 5, one more than H4a, so the two groups cannot be handled as
    ''' if they were the same size.
    ''' </summary>
    Private ReadOnly Property H4bOption0 As RadioButton Implements ILtcDRGControls.optH4b_0
        Get
            Return Me.optH4b_0
        End Get
    End Property

    Private ReadOnly Property H4bOption1 As RadioButton Implements ILtcDRGControls.optH4b_1
        Get
            Return Me.optH4b_1
        End Get
    End Property

    Private ReadOnly Property H4bOption2 As RadioButton Implements ILtcDRGControls.optH4b_2
        Get
            Return Me.optH4b_2
        End Get
    End Property

    Private ReadOnly Property H4bOption3 As RadioButton Implements ILtcDRGControls.optH4b_3
        Get
            Return Me.optH4b_3
        End Get
    End Property

    Private ReadOnly Property H4bOption4 As RadioButton Implements ILtcDRGControls.optH4b_4
        Get
            Return Me.optH4b_4
        End Get
    End Property

    ''' <summary>
    ''' optH4b_5 is the highest option number bound for any radio group in this region.
    ''' </summary>
    Private ReadOnly Property H4bOption5 As RadioButton Implements ILtcDRGControls.optH4b_5
        Get
            Return Me.optH4b_5
        End Get
    End Property

    ''' <summary>
    ''' J1 is a three-way choice with options 0 to 2. J2 and J3 below expose only option 1.
    ''' </summary>
    Private ReadOnly Property J1Option0 As RadioButton Implements ILtcDRGControls.optJ1_0
        Get
            Return Me.optJ1_0
        End Get
    End Property

    Private ReadOnly Property J1Option1 As RadioButton Implements ILtcDRGControls.optJ1_1
        Get
            Return Me.optJ1_1
        End Get
    End Property

    Private ReadOnly Property J1Option2 As RadioButton Implements ILtcDRGControls.optJ1_2
        Get
            Return Me.optJ1_2
        End Get
    End Property


    ''' <summary>
    ''' Only option 1 of J2 is bound; the J2 button, BtnJ2, is bound further down.
    ''' </summary>
    Private ReadOnly Property J2Option1 As RadioButton Implements ILtcDRGControls.optJ2_1
        Get
            Return Me.optJ2_1
        End Get
    End Property


    ''' <summary>
    ''' J3 follows J2: option 1 here, plus BtnJ3 further down.
    ''' </summary>
    Private ReadOnly Property J3Option1 As RadioButton Implements ILtcDRGControls.optJ3_1
        Get
            Return Me.optJ3_1
        End Get
    End Property

    ''' <summary>
    ''' J4 is bound for every value from 0 to 4, five controls in all.
    ''' </summary>
    Private ReadOnly Property J4Option0 As RadioButton Implements ILtcDRGControls.optJ4_0
        Get
            Return Me.optJ4_0
        End Get
    End Property

    Private ReadOnly Property J4Option1 As RadioButton Implements ILtcDRGControls.optJ4_1
        Get
            Return Me.optJ4_1
        End Get
    End Property

    Private ReadOnly Property J4Option2 As RadioButton Implements ILtcDRGControls.optJ4_2
        Get
            Return Me.optJ4_2
        End Get
    End Property

    Private ReadOnly Property J4Option3 As RadioButton Implements ILtcDRGControls.optJ4_3
        Get
            Return Me.optJ4_3
        End Get
    End Property

    Private ReadOnly Property J4Option4 As RadioButton Implements ILtcDRGControls.optJ4_4
        Get
            Return Me.optJ4_4
        End Get
    End Property


    ''' <summary>
    ''' The three C dates return the second-part date inputs dtiC6b_2, dtiC7b_2 and dtiC7d_2,
    ''' declared on this class near the C6 and C7 panels. The buttons btnC6b, btnC7b and btnC7d are
    ''' declared beside them but are not bound to any interface member in this region.
    ''' </summary>
    Private ReadOnly Property C6bDateInput2 As DateTimeInput Implements ILtcDRGControls.dtiC6b_2
        Get
            Return Me.dtiC6b_2
        End Get
    End Property

    Private ReadOnly Property C7bDateInput2 As DateTimeInput Implements ILtcDRGControls.dtiC7b_2
        Get
            Return Me.dtiC7b_2
        End Get
    End Property

    Private ReadOnly Property C7dDateInput2 As DateTimeInput Implements ILtcDRGControls.dtiC7d_2
        Get
            Return Me.dtiC7d_2
        End Get
    End Property

    ''' <summary>
    ''' The property name says F1a2b, but it serves the interface member SectionF1DateInput2 with
    ''' the control of that same name.
    ''' </summary>
    Private ReadOnly Property F1a2bDateInput2 As DateTimeInput Implements ILtcDRGControls.SectionF1DateInput2
        Get
            Return Me.SectionF1DateInput2
        End Get
    End Property

    ''' <summary>
    ''' The interface member and the returned field share the name H21bDateTimeInput, and only the
    ''' property name differs. Me.H21bDateTimeInput therefore refers to the field of this class.
    ''' </summary>
    Private ReadOnly Property H21bDateInput2 As DateTimeInput Implements ILtcDRGControls.H21bDateTimeInput
        Get
            Return Me.H21bDateTimeInput
        End Get
    End Property

    ''' <summary>
    ''' The same naming holds for H23b: interface member and field are both H23bDateTimeInput.
    ''' </summary>
    Private ReadOnly Property H23bDateInput2 As DateTimeInput Implements ILtcDRGControls.H23bDateTimeInput
        Get
            Return Me.H23bDateTimeInput
        End Get
    End Property


    ''' <summary>
    ''' Only the first E3g date is backed by a real control here; the per-part members that follow
    ''' all return Nothing.
    ''' </summary>
    Private ReadOnly Property E3gDateInput1 As DateTimeInput Implements ILtcDRGControls.SectionE3DateInput1
        Get
            Return Me.SectionE3DateInput1
        End Get
    End Property
    ''' <summary>
    ''' From here through E3g102DateTimeInput, every getter returns Nothing, so this sheet supplies
    ''' no control for these interface members. Shared code reading them through ILtcDRGControls
    ''' gets Nothing and has to test for it before touching a member, or it throws a
    ''' NullReferenceException. The interface names in this group follow no single pattern
    ''' (DateInput1_1, StartDateInput3_x, ExpiryDateInput4_x, E3gNNDateTimeInput). Each binding
    ''' comes from its Implements clause and not from its place in the list, so keep each clause
    ''' exactly as written.
    ''' </summary>
    Private ReadOnly Property E3gDate1Part1Input As DateTimeInput Implements ILtcDRGControls.DateInput1_1
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' These getters are ReadOnly and keep no state. Shared code cannot assign a control to them
    ''' through the interface, and the only way to back one with a control is to change its Get.
    ''' </summary>
    Private ReadOnly Property E3gDate1Part2Input As DateTimeInput Implements ILtcDRGControls.E3g12DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property E3gDate2Part1Input As DateTimeInput Implements ILtcDRGControls.E3g21DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property E3gDate2Part2Input As DateTimeInput Implements ILtcDRGControls.E3g22DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' The binding follows the property names. DateInput1_1 maps to Date1 Part1, StartDateInput3_1
    ''' and _2 to Date3, and ExpiryDateInput4_1 and _2 to Date4. For the E3gNN members the digits
    ''' give the date and the part: E3g12 is Date1 Part2, and E3g51 is Date5 Part1.
    ''' </summary>
    Private ReadOnly Property E3gDate3Part1Input As DateTimeInput Implements ILtcDRGControls.StartDateInput3_1
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property E3gDate3Part2Input As DateTimeInput Implements ILtcDRGControls.StartDateInput3_2
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property E3gDate4Part1Input As DateTimeInput Implements ILtcDRGControls.ExpiryDateInput4_1
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property E3gDate4Part2Input As DateTimeInput Implements ILtcDRGControls.ExpiryDateInput4_2
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property E3gDate5Part1Input As DateTimeInput Implements ILtcDRGControls.E3g51DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property E3gDate5Part2Input As DateTimeInput Implements ILtcDRGControls.E3g52DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property E3gDate6Part1Input As DateTimeInput Implements ILtcDRGControls.E3g61DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property E3gDate6Part2Input As DateTimeInput Implements ILtcDRGControls.E3g62DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property E3gDate7Part1Input As DateTimeInput Implements ILtcDRGControls.E3g71DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property E3gDate7Part2Input As DateTimeInput Implements ILtcDRGControls.E3g72DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property E3gDate8Part1Input As DateTimeInput Implements ILtcDRGControls.E3g81DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property E3gDate8Part2Input As DateTimeInput Implements ILtcDRGControls.E3g82DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property E3gDate9Part1Input As DateTimeInput Implements ILtcDRGControls.E3g91DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property E3gDate9Part2Input As DateTimeInput Implements ILtcDRGControls.E3g92DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property E3gDate10Part1Input As DateTimeInput Implements ILtcDRGControls.E3g101DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' E3g102 closes the run at Date 10 Part 2. That makes twenty interface members in this group,
    ''' ten dates with two parts each, all answered with Nothing.
    ''' </summary>
    Private ReadOnly Property E3gDate10Part2Input As DateTimeInput Implements ILtcDRGControls.E3g102DateTimeInput
        Get
            Return Nothing
        End Get
    End Property


    ''' <summary>
    ''' The check boxes use mixed naming: chkF1_a, CheckG1A, ChecklistK1ItemA and ChecklistK1ItemE.
    ''' Each of these returns the field named like its interface member; the exception is chkE3_g
    ''' below.
    ''' </summary>
    Private ReadOnly Property F1aCheckBox As CheckBox Implements ILtcDRGControls.chkF1_a
        Get
            Return Me.chkF1_a
        End Get
    End Property
    Private ReadOnly Property G1aCheckBox As CheckBox Implements ILtcDRGControls.CheckG1A
        Get
            Return Me.CheckG1A
        End Get
    End Property

    ''' <summary>
    ''' K1a is reachable three ways through the interface: this check box, the button btnK1_a and
    ''' the IntegerInput member iiK1a_1. The IntegerInput comes back Nothing unless _k1aIntegerInput
    ''' has been assigned.
    ''' </summary>
    Private ReadOnly Property K1aCheckBox As CheckBox Implements ILtcDRGControls.ChecklistK1ItemA
        Get
            Return Me.ChecklistK1ItemA
        End Get
    End Property

    Private ReadOnly Property K1eCheckBox As CheckBox Implements ILtcDRGControls.ChecklistK1ItemE
        Get
            Return Me.ChecklistK1ItemE
        End Get
    End Property

    ''' <summary>
    ''' chkE3_g is answered by E3gCheckBoxControl, the WithEvents field declared at the top, and not
    ''' by a control named chkE3_g.
    ''' </summary>
    Private ReadOnly Property E3gCheckBox As CheckBox Implements ILtcDRGControls.chkE3_g
        Get
            Return Me.E3gCheckBoxControl
        End Get
    End Property

    ''' <summary>
    ''' Each button getter returns the ButtonX field with the interface member's exact casing. BtnJ1
    ''' to BtnJ4 start with a capital, while btnA9, btnH21b, btnH23b and btnK1_a do not.
    ''' </summary>
    Private ReadOnly Property A9Button As ButtonX Implements ILtcDRGControls.btnA9
        Get
            Return Me.btnA9
        End Get
    End Property

    ''' <summary>
    ''' For H21b and H23b the interface exposes both the date input bound above and this button.
    ''' </summary>
    Private ReadOnly Property H21bButton As ButtonX Implements ILtcDRGControls.btnH21b
        Get
            Return Me.btnH21b
        End Get
    End Property

    Private ReadOnly Property H23bButton As ButtonX Implements ILtcDRGControls.btnH23b
        Get
            Return Me.btnH23b
        End Get
    End Property

    ''' <summary>
    ''' BtnJ1 to BtnJ4 are all bound, one for each J item, in the same order as the J radio groups
    ''' above.
    ''' </summary>
    Private ReadOnly Property J1Button As ButtonX Implements ILtcDRGControls.BtnJ1
        Get
            Return Me.BtnJ1
        End Get
    End Property

    Private ReadOnly Property J2Button As ButtonX Implements ILtcDRGControls.BtnJ2
        Get
            Return Me.BtnJ2
        End Get
    End Property

    Private ReadOnly Property J3Button As ButtonX Implements ILtcDRGControls.BtnJ3
        Get
            Return Me.BtnJ3
        End Get
    End Property
    Private ReadOnly Property J4Button As ButtonX Implements ILtcDRGControls.BtnJ4
        Get
            Return Me.BtnJ4
        End Get
    End Property

    Private ReadOnly Property K1aButton As ButtonX Implements ILtcDRGControls.btnK1_a
        Get
            Return Me.btnK1_a
        End Get
    End Property


    ''' <summary>
    ''' Public and implementing the interface, so one IntegerInput is reachable both through
    ''' ILtcDRGControls.H3bInput and directly on this control.
    ''' </summary>
    Public ReadOnly Property H3bInput As IntegerInput Implements ILtcDRGControls.H3bInput
        Get
            ' Returns the private field as it stands, so it yields Nothing until _h3bIntegerInput
            ' is assigned. Callers on either path have to test for Nothing before touching a
            ' member.
            Return Me._h3bIntegerInput
        End Get
    End Property


    ''' <summary>
    ''' 090 has no K1a or E4b input, so this and iiE4_b return Nothing.
    ''' </summary>
    Public ReadOnly Property iiK1a_1 As IntegerInput Implements ILtcDRGControls.iiK1a_1
        Get
            ' Returns _k1aIntegerInput as it stands, so the result is Nothing unless that field
            ' has been assigned. Because the property is Public, that Nothing also reaches direct
            ' callers on this control.
            Return Me._k1aIntegerInput
        End Get
    End Property

    Public ReadOnly Property iiE4_b As IntegerInput Implements ILtcDRGControls.iiE4_b
        Get
            ' E4b follows the same pattern and returns whatever _e4bIntegerInput holds. Any code
            ' that assigns that field changes what every later read, through the interface or
            ' directly, sees.
            Return Me._e4bIntegerInput
        End Get
    End Property


#End Region


End Class
End Namespace
