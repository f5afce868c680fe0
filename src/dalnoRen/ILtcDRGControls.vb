' Exposes the individual controls of a data-entry form through an interface, so code holding only
' the interface can read and set their values without knowing the form class. Each member is a
' read-only property that returns one control. The reference cannot be reassigned through the
' interface, but the control's own state, such as Text, Checked or Value, can be changed. Members
' are grouped by control type: text boxes, radio buttons, date inputs, check boxes, buttons and
' integer inputs.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Namespace dalnoRen
    ''' <summary>
    ''' Any class implementing this must supply every listed control, so adding a member here forces
    ''' a matching property on each implementer. The return types also bind implementers to the
    ''' DotNetBar controls.
    ''' </summary>
    Public Interface ILtcDRGControls

        ''' <summary>
        ''' Text-box controls hand callers raw text, which they must convert themselves, unlike the
        ''' integer inputs further down.
        ''' </summary>
        ReadOnly Property txtA9H() As TextBoxX
        ReadOnly Property txtA9L() As TextBoxX
        ReadOnly Property txtC6b_1() As TextBoxX
        ReadOnly Property txtC7b_1() As TextBoxX
        ReadOnly Property txtC7d_1() As TextBoxX
        ReadOnly Property txtF1a1b_1() As TextBoxX
        ReadOnly Property txtF1a1b_2() As TextBoxX
        ReadOnly Property txtF1a2b_1() As TextBoxX
        ReadOnly Property txtG1a_1() As TextBoxX
        ReadOnly Property txtG2b_1() As TextBoxX
        ReadOnly Property txtG2b_2() As TextBoxX
        ReadOnly Property txtG2b_3() As TextBoxX
        ReadOnly Property txtH21b_1() As TextBoxX
        ReadOnly Property txtH23b_1() As TextBoxX
        ReadOnly Property txtK1e_1() As TextBoxX
        ReadOnly Property txtK1e_2() As TextBoxX
        ReadOnly Property txtK2() As TextBoxX
        ReadOnly Property txtE3g_11() As TextBoxX

        ''' <summary>
        ''' These are single radio buttons, not groups, and a caller reads or sets Checked on each
        ''' one. Whether checking one clears another depends on the containers the implementer puts
        ''' them in, which the interface does not express.
        ''' </summary>
        ReadOnly Property optC6a_1() As System.Windows.Forms.RadioButton
        ReadOnly Property optC7a_1() As System.Windows.Forms.RadioButton
        ReadOnly Property optC7c_1() As System.Windows.Forms.RadioButton
        ReadOnly Property optF1a1a_1() As System.Windows.Forms.RadioButton
        ReadOnly Property optF1a2a_1() As System.Windows.Forms.RadioButton
        ReadOnly Property optH21a_1() As System.Windows.Forms.RadioButton
        ReadOnly Property optH23a_1() As System.Windows.Forms.RadioButton
        ReadOnly Property optG3a_1() As System.Windows.Forms.RadioButton
        ReadOnly Property optG3b_1() As System.Windows.Forms.RadioButton
        ''' <summary>
        ''' Where one prefix has several suffixes, as optH3a_0 and optH3a_1, each suffix is a
        ''' separate control, and a caller finds the chosen option by testing Checked on each in
        ''' turn.
        ''' </summary>
        ReadOnly Property optH3a_0() As System.Windows.Forms.RadioButton
        ReadOnly Property optH3a_1() As System.Windows.Forms.RadioButton
        ReadOnly Property optH3b1_0() As System.Windows.Forms.RadioButton
        ReadOnly Property optH3b1_1() As System.Windows.Forms.RadioButton
        ''' <summary>
        ''' optH4a is declared from _4 down to _0, five controls, while optH4b below runs _0 to _5,
        ''' six controls. Declaration order in an interface has no effect.
        ''' </summary>
        ReadOnly Property optH4a_4() As System.Windows.Forms.RadioButton
        ReadOnly Property optH4a_3() As System.Windows.Forms.RadioButton
        ReadOnly Property optH4a_2() As System.Windows.Forms.RadioButton
        ReadOnly Property optH4a_1() As System.Windows.Forms.RadioButton
        ReadOnly Property optH4a_0() As System.Windows.Forms.RadioButton
        ReadOnly Property optH4b_0() As System.Windows.Forms.RadioButton
        ReadOnly Property optH4b_1() As System.Windows.Forms.RadioButton
        ReadOnly Property optH4b_2() As System.Windows.Forms.RadioButton
        ReadOnly Property optH4b_3() As System.Windows.Forms.RadioButton
        ReadOnly Property optH4b_4() As System.Windows.Forms.RadioButton
        ReadOnly Property optH4b_5() As System.Windows.Forms.RadioButton
        ''' <summary>
        ''' optJ1 and optJ4 start at _0, while optJ2 and optJ3 expose only _1.
        ''' </summary>
        ReadOnly Property optJ1_0() As System.Windows.Forms.RadioButton
        ReadOnly Property optJ1_1() As System.Windows.Forms.RadioButton
        ReadOnly Property optJ1_2() As System.Windows.Forms.RadioButton
        ReadOnly Property optJ2_1() As System.Windows.Forms.RadioButton
        ReadOnly Property optJ3_1() As System.Windows.Forms.RadioButton
        ReadOnly Property optJ4_0() As System.Windows.Forms.RadioButton
        ReadOnly Property optJ4_1() As System.Windows.Forms.RadioButton
        ReadOnly Property optJ4_2() As System.Windows.Forms.RadioButton
        ReadOnly Property optJ4_3() As System.Windows.Forms.RadioButton
        ReadOnly Property optJ4_4() As System.Windows.Forms.RadioButton

        ''' <summary>
        ''' Date inputs from DevComponents let callers read or set a date value instead of parsing
        ''' text. Names mix a dti prefix with a DateTimeInput suffix, so search for both when
        ''' looking for a member.
        ''' </summary>
        ReadOnly Property dtiC6b_2() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property dtiC7b_2() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property dtiC7d_2() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property SectionF1DateInput2() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property H21bDateTimeInput() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property H23bDateTimeInput() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property SectionE3DateInput1() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property DateInput1_1() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property E3g12DateTimeInput() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property E3g21DateTimeInput() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property E3g22DateTimeInput() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ''' <summary>
        ''' Start and expiry inputs come in _1 and _2 pairs, as do the E3g members from E3g51 to
        ''' E3g102 that end in 1 and 2. Each pair is two separate controls, and the interface does
        ''' not link them.
        ''' </summary>
        ReadOnly Property StartDateInput3_1() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property StartDateInput3_2() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property ExpiryDateInput4_1() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property ExpiryDateInput4_2() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property E3g51DateTimeInput() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property E3g52DateTimeInput() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property E3g61DateTimeInput() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property E3g62DateTimeInput() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property E3g71DateTimeInput() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property E3g72DateTimeInput() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property E3g81DateTimeInput() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property E3g82DateTimeInput() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property E3g91DateTimeInput() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property E3g92DateTimeInput() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property E3g101DateTimeInput() As DevComponents.Editors.DateTimeAdv.DateTimeInput
        ReadOnly Property E3g102DateTimeInput() As DevComponents.Editors.DateTimeAdv.DateTimeInput

        ''' <summary>
        ''' The check boxes mix chk and Check prefixes, so a name alone does not show the control
        ''' type.
        ''' </summary>
        ReadOnly Property chkF1_a() As System.Windows.Forms.CheckBox
        ReadOnly Property CheckG1A() As System.Windows.Forms.CheckBox
        ReadOnly Property ChecklistK1ItemA() As System.Windows.Forms.CheckBox
        ReadOnly Property ChecklistK1ItemE() As System.Windows.Forms.CheckBox
        ReadOnly Property chkE3_g() As System.Windows.Forms.CheckBox
        ''' <summary>
        ''' Buttons are exposed as controls, not as actions. A caller can reach their properties or
        ''' attach handlers, and the interface declares no click behaviour of its own.
        ''' </summary>
        ReadOnly Property btnA9() As ButtonX
        ReadOnly Property btnH21b() As ButtonX
        ReadOnly Property btnH23b() As ButtonX
        ReadOnly Property BtnJ1() As ButtonX
        ReadOnly Property BtnJ2() As ButtonX
        ReadOnly Property BtnJ3() As ButtonX
        ReadOnly Property BtnJ4() As ButtonX
        ReadOnly Property btnK1_a() As ButtonX
        ''' <summary>
        ''' The numeric entries. As IntegerInputs they give callers a whole number rather than text
        ''' to parse.
        ''' </summary>
        ReadOnly Property H3bInput() As DevComponents.Editors.IntegerInput
        ReadOnly Property iiK1a_1() As DevComponents.Editors.IntegerInput
        ReadOnly Property iiE4_b() As DevComponents.Editors.IntegerInput
        ''' <summary>
        ''' optE4a_1 is a RadioButton even though it sits with the IntegerInput members, so its
        ''' state is read through Checked, not Value.
        ''' </summary>
        ReadOnly Property optE4a_1() As System.Windows.Forms.RadioButton

    End Interface
End Namespace
