' Keeps four read-only next-date labels in step with four date pickers on the assessment form, and
' exposes the form's designer controls through the ILtcDRGControls interface. Each ValueChanged
' handler passes its picker's value and a month offset to GetDateToText_AddMonths, which returns
' the shifted date as yyyy-MM-dd text, or an empty string when no date is held. The interface
' properties are private, explicit implementations, so code holding the control as an
' ILtcDRGControls can reach its radio buttons, check boxes, buttons, date inputs and integer
' inputs without those fields being public. Many of the date members return Nothing, so a caller
' going through the interface has to test for Nothing before use.
Imports cspModCommon.VB.Util
Imports cspControls.Util
Imports cspModCommon
Imports cspModCommon.Util
Imports dalnoRen.ModPublic
Imports FarPoint.Win.Spread.CellType
Imports ComPublic.Glob

Namespace dalnoRen
Partial Public Class 환자평가표091
    Inherits System.Windows.Forms.UserControl
    Implements ILtcDRGControls, ILtcDrgFuns

    ''' <summary>
    ''' Shared formatter for the four next-date labels. It reads no control state, so its result
    ''' depends only on its two arguments. The month offset is either a literal or
    ''' BaseListR.기간.치매검사결과_개월, and a negative offset would move the date backward.
    ''' </summary>
    Private Function GetDateToText_AddMonths(dt As Date, months As Integer) As String
        ' Date.MinValue counts as no date. An unset picker therefore clears its label instead of
        ' showing a date shifted forward from the minimum.
        If dt = Date.MinValue Then Return ""
        ' AddMonths keeps the day of the month but clamps it to the length of the target month, so
        ' a day-31 value plus 6 months lands on the 30th when the target month has 30 days. A
        ' result past Date.MaxValue makes AddMonths throw. The format gives a four-digit year, a
        ' zero-padded month and day, and literal hyphens.
        Return dt.AddMonths(months).ToString("yyyy-MM-dd")
    End Function

    ''' <summary>
    ''' The label is recomputed from the picker's whole value on each change rather than adjusted,
    ''' so repeated edits never stack offsets.
    ''' </summary>
    Private Sub dtiC6b_2_ValueChanged(sender As Object, e As EventArgs) Handles dtiC6b_2.ValueChanged
        ' Uses a fixed offset of 6 months. Unlike the next two handlers, this one does not read
        ' the shared BaseListR period, so changing that setting leaves this label alone.
        ltxtNextYmd_MMSE.Text = GetDateToText_AddMonths(dtiC6b_2.Value, 6)
    End Sub
    Private Sub dtiC7b_2_ValueChanged(sender As Object, e As EventArgs) Handles dtiC7b_2.ValueChanged
        ' The CDR and GDS labels share BaseListR.기간.치매검사결과_개월, so one change to that value moves
        ' both next dates together.
        ltxtNextYmd_CDR.Text = GetDateToText_AddMonths(dtiC7b_2.Value, BaseListR.기간.치매검사결과_개월)
    End Sub
    Private Sub dtiC7d_2_ValueChanged(sender As Object, e As EventArgs) Handles dtiC7d_2.ValueChanged
        ' Same period as the CDR label. An unset picker clears this label through the MinValue
        ' check in the formatter.
        ltxtNextYmd_GDS.Text = GetDateToText_AddMonths(dtiC7d_2.Value, BaseListR.기간.치매검사결과_개월)
    End Sub
    ''' <summary>
    ''' The handler's name does not match its event source. It listens to SectionF1DateInput2, so
    ''' renaming that control means updating this Handles clause.
    ''' </summary>
    Private Sub dtiF1a2b_2_ValueChanged(sender As Object, e As EventArgs) Handles SectionF1DateInput2.ValueChanged
        ' A 3-month offset, the shortest of the four labels.
        ltxtNextYmd_HbA1c.Text = GetDateToText_AddMonths(SectionF1DateInput2.Value, 3)
    End Sub

    ''' <summary>
    ''' Explicit implementation: the property is Private, so it is reachable only through an
    ''' ILtcDRGControls reference. It hands back the designer's own control instance, so anything a
    ''' caller changes on it changes the form.
    ''' </summary>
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

    ''' <summary>
    ''' J4 exposes five options, 0 through 4. By contrast, J1 exposes two and J2 and J3 expose one
    ''' each.
    ''' </summary>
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
    ''' The first four date properties return the same pickers whose ValueChanged handlers above
    ''' fill the next-date labels.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_dtiC6b_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.dtiC6b_2
        Get
            Return dtiC6b_2
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_dtiC7b_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.dtiC7b_2
        Get
            Return dtiC7b_2
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_dtiC7d_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.dtiC7d_2
        Get
            Return dtiC7d_2
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_SectionF1DateInput2 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.SectionF1DateInput2
        Get
            Return SectionF1DateInput2
        End Get
    End Property

    ''' <summary>
    ''' H21b and H23b have matching buttons, btnH21b and btnH23b, which are exposed further down.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_H21bDateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.H21bDateTimeInput
        Get
            Return H21bDateTimeInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_H23bDateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.H23bDateTimeInput
        Get
            Return H23bDateTimeInput
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_SectionE3DateInput1 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.SectionE3DateInput1
        Get
            Return SectionE3DateInput1
        End Get
    End Property

    ''' <summary>
    ''' This and the date members that follow return Nothing rather than a control. Any caller
    ''' reading them through ILtcDRGControls must check for Nothing before touching a member of the
    ''' result.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_DateInput1_1 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.DateInput1_1
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g12DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g12DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g21DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g21DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g22DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g22DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_StartDateInput3_1 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.StartDateInput3_1
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_StartDateInput3_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.StartDateInput3_2
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_ExpiryDateInput4_1 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.ExpiryDateInput4_1
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_ExpiryDateInput4_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.ExpiryDateInput4_2
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g51DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g51DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g52DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g52DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g61DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g61DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g62DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g62DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g71DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g71DateTimeInput
        Get

        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g72DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g72DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g81DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g81DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g82DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g82DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g91DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g91DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g92DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g92DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g101DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g101DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_E3g102DateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput Implements ILtcDRGControls.E3g102DateTimeInput
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' The check boxes are returned as the live designer fields, so reading Checked through the
    ''' interface reflects what is ticked at that moment.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_chkF1_a As CheckBox Implements ILtcDRGControls.chkF1_a
        Get
            Return chkF1_a
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_CheckG1A As CheckBox Implements ILtcDRGControls.CheckG1A
        Get
            Return CheckG1A
        End Get
    End Property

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
    ''' The interface name chkE3_g is backed by the field E3CheckBoxG, so a search for the interface
    ''' name will not find the designer control.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_chkE3_g As CheckBox Implements ILtcDRGControls.chkE3_g
        Get
            Return E3CheckBoxG
        End Get
    End Property

    ''' <summary>
    ''' The ButtonX members are the form's own DevComponents DotNetBar instances. Handlers a caller
    ''' attaches to them run for clicks on this form's buttons.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_btnA9 As DevComponents.DotNetBar.ButtonX Implements ILtcDRGControls.btnA9
        Get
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

    ''' <summary>
    ''' These three expose IntegerInputs. The others expose radio buttons, check boxes, buttons or
    ''' date inputs.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_H3bInput As DevComponents.Editors.IntegerInput Implements ILtcDRGControls.H3bInput
        Get
            ' Returned as the live field, so a caller reading its value sees what is currently
            ' entered.
            Return H3bInput
        End Get
    End Property
    ''' <summary>
    ''' The interface member iiK1a_1 is backed by the field K1aIntegerInput, so the two names
    ''' differ.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_iiK1a_1 As DevComponents.Editors.IntegerInput Implements ILtcDRGControls.iiK1a_1
        Get
            Return K1aIntegerInput
        End Get
    End Property
    ''' <summary>
    ''' Likewise, iiE4_b is backed by E4bIntegerInput rather than by a field of the same name.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_iiE4_b As DevComponents.Editors.IntegerInput Implements ILtcDRGControls.iiE4_b
        Get
            Return E4bIntegerInput
        End Get
    End Property
End Class
End Namespace
