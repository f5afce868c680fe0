Imports cspModCommon.modCommon

Namespace dalnoRen
Partial Public Class 환자평가표092
    Inherits System.Windows.Forms.UserControl
    Implements ILtcDRGControls
    Implements ILtcDrgFuns

    ''' <summary>
    ''' Each property is Private, so outside code can reach the control only through
    ''' ILtcDRGControls. The property returns the live control and not a copy, so shared logic that
    ''' sets Checked or Value changes what this form shows.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_optC7c_1 As RadioButton Implements ILtcDRGControls.optC7c_1
        Get
            ' The getter only returns the field, so every read hands back the same control object
            ' until the field is reassigned. A read made before the field is assigned yields
            ' Nothing.
            Return optC7c_1
        End Get
    End Property

    ''' <summary>
    ''' Visual Basic binds each interface member through its Implements clause. The private
    ''' property's own name and its place in this file have no effect on which control shared code
    ''' receives.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_optE4a_1 As RadioButton Implements ILtcDRGControls.optE4a_1
        Get
            Return optE4a_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optF1a1a_1 As RadioButton Implements ILtcDRGControls.optF1a1a_1
        Get
            Return optF1a1a_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optF1a2a_1 As RadioButton Implements ILtcDRGControls.optF1a2a_1
        Get
            Return optF1a2a_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optH21a_1 As RadioButton Implements ILtcDRGControls.optH21a_1
        Get
            Return optH21a_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optH23a_1 As RadioButton Implements ILtcDRGControls.optH23a_1
        Get
            Return optH23a_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optG3a_1 As RadioButton Implements ILtcDRGControls.optG3a_1
        Get
            Return optG3a_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optG3b_1 As RadioButton Implements ILtcDRGControls.optG3b_1
        Get
            Return optG3b_1
        End Get
    End Property

    ''' <summary>
    ''' H3a exposes both its _0 and its _1 button, so shared code can set either choice directly.
    ''' The groups above expose only their _1 button.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_optH3a_0 As RadioButton Implements ILtcDRGControls.optH3a_0
        Get
            Return optH3a_0
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optH3a_1 As RadioButton Implements ILtcDRGControls.optH3a_1
        Get
            Return optH3a_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optH3b1_0 As RadioButton Implements ILtcDRGControls.optH3b1_0
        Get
            Return optH3b1_0
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optH3b1_1 As RadioButton Implements ILtcDRGControls.optH3b1_1
        Get
            Return optH3b1_1
        End Get
    End Property

    ''' <summary>
    ''' H4a is listed from _4 down to _0 and H4b from _0 up to _5, so five H4a buttons and six H4b
    ''' buttons are exposed. The listing order does not matter to the interface.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_optH4a_4 As RadioButton Implements ILtcDRGControls.optH4a_4
        Get
            Return optH4a_4
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optH4a_3 As RadioButton Implements ILtcDRGControls.optH4a_3
        Get
            Return optH4a_3
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optH4a_2 As RadioButton Implements ILtcDRGControls.optH4a_2
        Get
            Return optH4a_2
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optH4a_1 As RadioButton Implements ILtcDRGControls.optH4a_1
        Get
            Return optH4a_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optH4a_0 As RadioButton Implements ILtcDRGControls.optH4a_0
        Get
            Return optH4a_0
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optH4b_0 As RadioButton Implements ILtcDRGControls.optH4b_0
        Get
            Return optH4b_0
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optH4b_1 As RadioButton Implements ILtcDRGControls.optH4b_1
        Get
            Return optH4b_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optH4b_2 As RadioButton Implements ILtcDRGControls.optH4b_2
        Get
            Return optH4b_2
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optH4b_3 As RadioButton Implements ILtcDRGControls.optH4b_3
        Get
            Return optH4b_3
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optH4b_4 As RadioButton Implements ILtcDRGControls.optH4b_4
        Get
            Return optH4b_4
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optH4b_5 As RadioButton Implements ILtcDRGControls.optH4b_5
        Get
            Return optH4b_5
        End Get
    End Property

    ''' <summary>
    ''' J1 exposes buttons _0 to _2 and J4 exposes _0 to _4 further down, while J2 and J3 expose
    ''' only their _1 button.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_optJ1_0 As RadioButton Implements ILtcDRGControls.optJ1_0
        Get
            Return optJ1_0
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optJ1_1 As RadioButton Implements ILtcDRGControls.optJ1_1
        Get
            Return optJ1_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optJ1_2 As RadioButton Implements ILtcDRGControls.optJ1_2
        Get
            Return optJ1_2
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optJ2_1 As RadioButton Implements ILtcDRGControls.optJ2_1
        Get
            Return optJ2_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optJ3_1 As RadioButton Implements ILtcDRGControls.optJ3_1
        Get
            Return optJ3_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optJ4_0 As RadioButton Implements ILtcDRGControls.optJ4_0
        Get
            Return optJ4_0
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optJ4_1 As RadioButton Implements ILtcDRGControls.optJ4_1
        Get
            Return optJ4_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optJ4_2 As RadioButton Implements ILtcDRGControls.optJ4_2
        Get
            Return optJ4_2
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optJ4_3 As RadioButton Implements ILtcDRGControls.optJ4_3
        Get
            Return optJ4_3
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optJ4_4 As RadioButton Implements ILtcDRGControls.optJ4_4
        Get
            Return optJ4_4
        End Get
    End Property

    ''' <summary>
    ''' This date input, along with dtiC7b_2, dtiC7d_2 and SectionF1DateInput2, also feeds a
    ''' next-due text box through its ValueChanged handler below.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_dtiC6b_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.dtiC6b_2
        Get
            ' Display writes this input only when KmmseTestedCode is "1" and does not clear it for
            ' other codes. Whatever date it holds is the one the MMSE due-date handler works from.
            Return dtiC6b_2
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_dtiC7b_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.dtiC7b_2
        Get
            ' Display fills this input from CdrTestedDate only when CdrTestedCode is 1 and does
            ' not clear it for other codes.
            Return dtiC7b_2
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_dtiC7d_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.dtiC7d_2
        Get
            ' Display fills this input from GdsTestDate only when GdsTestedCode is 1 and does not
            ' clear it for other codes.
            Return dtiC7d_2
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_SectionF1DateInput2 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.SectionF1DateInput2
        Get
            ' Display fills this input only when disease item 1 is set and HbA1cTestCode is 1. The
            ' HbA1c due date further down is computed from its Value.
            Return SectionF1DateInput2
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_H21bDateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.H21bDateTimeInput
        Get
            ' Display fills this input from WeightMeasureDate only when WeightMeasuredCode is 1,
            ' and leaves it as it was otherwise.
            Return H21bDateTimeInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_H23bDateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.H23bDateTimeInput
        Get
            ' Display fills this input from HeightMeasureDate only when HeightMeasuredCode is 1,
            ' and leaves it as it was otherwise.
            Return H23bDateTimeInput
        End Get
    End Property

    ''' <summary>
    ''' This form returns Nothing for this member, so any shared logic that reads it through
    ''' ILtcDRGControls has to check for Nothing before using it.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_SectionE3DateInput1 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.SectionE3DateInput1
        Get
            ' The class's own SectionE3DateInput1, which Display indexes by slots 1 to 10, is a
            ' separate member from this interface property. Shared code cannot reach those inputs
            ' through this property.
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_DateInput1_1 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.DateInput1_1
        Get
            Return DateInput1_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g12DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g12DateTimeInput
        Get
            Return E3g12DateTimeInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g21DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g21DateTimeInput
        Get
            Return E3g21DateTimeInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g22DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g22DateTimeInput
        Get
            Return E3g22DateTimeInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_StartDateInput3_1 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.StartDateInput3_1
        Get
            Return StartDateInput3_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_StartDateInput3_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.StartDateInput3_2
        Get
            Return StartDateInput3_2
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_ExpiryDateInput4_1 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.ExpiryDateInput4_1
        Get
            Return ExpiryDateInput4_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_ExpiryDateInput4_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.ExpiryDateInput4_2
        Get
            Return ExpiryDateInput4_2
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g51DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g51DateTimeInput
        Get
            Return E3g51DateTimeInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g52DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g52DateTimeInput
        Get
            Return E3g52DateTimeInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g61DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g61DateTimeInput
        Get
            Return E3g61DateTimeInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g62DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g62DateTimeInput
        Get
            Return E3g62DateTimeInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g71DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g71DateTimeInput
        Get
            Return E3g71DateTimeInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g72DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g72DateTimeInput
        Get
            Return E3g72DateTimeInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g81DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g81DateTimeInput
        Get
            Return E3g81DateTimeInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g82DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g82DateTimeInput
        Get
            Return E3g82DateTimeInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g91DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g91DateTimeInput
        Get
            Return E3g91DateTimeInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g92DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g92DateTimeInput
        Get
            Return E3g92DateTimeInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g101DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g101DateTimeInput
        Get
            Return E3g101DateTimeInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g102DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g102DateTimeInput
        Get
            Return E3g102DateTimeInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_chkF1_a As CheckBox Implements ILtcDRGControls.chkF1_a
        Get
            Return chkF1_a
        End Get
    End Property

    ''' <summary>
    ''' Returning the box itself means that Checked, read through the interface, reflects the user's
    ''' latest click on this form.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_CheckG1A As CheckBox Implements ILtcDRGControls.CheckG1A
        Get
            Return CheckG1A
        End Get
    End Property

    ''' <summary>
    ''' ChecklistK1ItemA and ChecklistK1ItemE are the only K1 check boxes this form exposes through
    ''' the interface.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_ChecklistK1ItemA As CheckBox Implements ILtcDRGControls.ChecklistK1ItemA
        Get
            Return ChecklistK1ItemA
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_ChecklistK1ItemE As CheckBox Implements ILtcDRGControls.ChecklistK1ItemE
        Get
            Return ChecklistK1ItemE
        End Get
    End Property

    ''' <summary>
    ''' The field is declared as ChkE3_g. Visual Basic ignores case, so chkE3_g and ChkE3_g name the
    ''' same control.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_chkE3_g As CheckBox Implements ILtcDRGControls.chkE3_g
        Get
            Return ChkE3_g
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_btnA9 As DevComponents.DotNetBar.ButtonX Implements ILtcDRGControls.btnA9
        Get
            ' Handlers that shared code attaches through this reference stay on the button until
            ' they are removed, because the same ButtonX object is returned on every read.
            Return btnA9
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_btnH21b As DevComponents.DotNetBar.ButtonX Implements ILtcDRGControls.btnH21b
        Get
            Return btnH21b
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_btnH23b As DevComponents.DotNetBar.ButtonX Implements ILtcDRGControls.btnH23b
        Get
            Return btnH23b
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_BtnJ1 As DevComponents.DotNetBar.ButtonX Implements ILtcDRGControls.BtnJ1
        Get
            ' One button is exposed for each of the J1 to J4 groups, next to the J option buttons
            ' listed above.
            Return BtnJ1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_BtnJ2 As DevComponents.DotNetBar.ButtonX Implements ILtcDRGControls.BtnJ2
        Get
            Return BtnJ2
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_BtnJ3 As DevComponents.DotNetBar.ButtonX Implements ILtcDRGControls.BtnJ3
        Get
            Return BtnJ3
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_BtnJ4 As DevComponents.DotNetBar.ButtonX Implements ILtcDRGControls.BtnJ4
        Get
            Return BtnJ4
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_btnK1_a As DevComponents.DotNetBar.ButtonX Implements ILtcDRGControls.btnK1_a
        Get
            Return btnK1_a
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_H3bInput As DevComponents.Editors.IntegerInput Implements ILtcDRGControls.H3bInput
        Get
            ' Display assigns TubeFeedingDays to this input on every load, whatever
            ' TubeFeedingDoneCode holds. The record always overwrites any value typed earlier.
            Return H3bInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_K1aIntegerInput As DevComponents.Editors.IntegerInput Implements ILtcDRGControls.iiK1a_1
        Get
            ' The interface member is iiK1a_1 while the field is K1aIntegerInput, and the
            ' Implements clause maps one to the other. Display sets it from IvMedicationDays only
            ' when special treatment item 1 is set.
            Return K1aIntegerInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E4bIntegerInput As DevComponents.Editors.IntegerInput Implements ILtcDRGControls.iiE4_b
        Get
            ' The interface member is iiE4_b. Display sets this input from VoidingDiaryDays on
            ' every load, while optE4a follows VoidingDiaryCode separately.
            Return E4bIntegerInput
        End Get
    End Property

    ''' <summary>
    ''' Returns the date moved by the given number of months as yyyy-MM-dd text, or empty text when
    ''' the date is unset. A negative number of months moves the date backwards.
    ''' </summary>
    Private Function GetDateToText_AddMonths(dt As Date, months As Integer) As String
        ' Nothing for a Date means Date.MinValue, so an unset date gives empty text rather than a
        ' due date in year 1. AddMonths keeps the day but clamps it to the length of the target
        ' month, so the 31st plus 6 months can land on the 30th or earlier. A date in the last
        ' months of year 9999 makes AddMonths throw.
        Return If(dt = Nothing, "", dt.AddMonths(months).ToString("yyyy-MM-dd"))
    End Function

    ''' <summary>
    ''' The handler ignores sender and e and reads dtiC6b_2.Value itself. For example, a test on
    ''' 2021-08-31 is due on 2022-02-28, because February 2022 has no 31st.
    ''' </summary>
    Private Sub dtiC6b_2_ValueChanged(sender As Object, e As EventArgs) Handles dtiC6b_2.ValueChanged
        ' The MMSE interval is fixed here at 6 months and is not read from BaseListR, so it
        ' changes only by editing this line. A test on the 15th is due on the 15th six months
        ' later.
        ltxtNextYmd_MMSE.Text = GetDateToText_AddMonths(dtiC6b_2.Value, 6)
    End Sub

    ''' <summary>
    ''' A zero interval copies the test date unchanged, and a negative interval puts the due date
    ''' before the test date. Nothing here checks the sign of the interval.
    ''' </summary>
    Private Sub dtiC7b_2_ValueChanged(sender As Object, e As EventArgs) Handles dtiC7b_2.ValueChanged
        ' The CDR interval comes from BaseListR.기간.치매검사결과_개월, which the GDS handler below also
        ' uses. Changing that value moves both due dates together, while MMSE keeps its own fixed
        ' 6 months.
        ltxtNextYmd_CDR.Text = GetDateToText_AddMonths(dtiC7b_2.Value, BaseListR.기간.치매검사결과_개월)
    End Sub

    ''' <summary>
    ''' The interval is read at the moment the date changes. A later change to 치매검사결과_개월 therefore
    ''' does not update due dates already shown until their test date is edited again.
    ''' </summary>
    Private Sub dtiC7d_2_ValueChanged(sender As Object, e As EventArgs) Handles dtiC7d_2.ValueChanged
        ' GDS shares the CDR interval, so these two due dates always move by the same number of
        ' months from their own test dates.
        ltxtNextYmd_GDS.Text = GetDateToText_AddMonths(dtiC7d_2.Value, BaseListR.기간.치매검사결과_개월)
    End Sub

    ''' <summary>
    ''' The Handles clause decides which control raises this handler, not the method name, so it
    ''' runs when SectionF1DateInput2 changes. HbA1c is due 3 months after that date.
    ''' </summary>
    Private Sub dtiF1a2b_2_ValueChanged(sender As Object, e As EventArgs) Handles SectionF1DateInput2.ValueChanged
        ' For example, an HbA1c test on 2022-01-31 is due on 2022-04-30, because April has only 30
        ' days.
        ltxtNextYmd_HbA1c.Text = GetDateToText_AddMonths(SectionF1DateInput2.Value, 3)
    End Sub

    ''' <summary>
    ''' Enter fires each time focus moves into pnlMain_DE from a control outside it. E3gTermSetting
    ''' therefore runs on every such entry, not once per load, and must give the same result when it
    ''' is repeated.
    ''' </summary>
    Private Sub pnlMain_DE_Enter(sender As Object, e As EventArgs) Handles pnlMain_DE.Enter
        ' The handler ignores sender and e, so the same call runs whichever child control of the
        ' panel first receives focus.
        E3gTermSetting()
    End Sub

End Class
End Namespace
