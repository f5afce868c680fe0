' Keeps the form's dependent inputs in step with its checklists, bulk-marks and lookup-fills two
' answer grids, and gives ILtcDRGControls callers the form's controls as indexed arrays or as
' single properties. The checkbox handlers first pass the whole group to ChkBoxEvent. They then
' enable, disable or reset the inputs tied to the box that changed, and they do nothing while
' FormLoadChk is False. Grid filling runs through KeyWord_Load, which is reached from
' double-clicks on sprC5 and DetailSpread rows and from three buttons. It writes each row by
' calling SpreadCheck and then setting the chosen cell to True, the same order that header clicks
' use. The chart buttons pass ADKey, a lookup key and the current tab's panel to
' userInfo.ShowData, and changing tabs hides userInfo again.
Namespace dalnoRen
Partial Public Class 환자평가표091
    Inherits System.Windows.Forms.UserControl
    Implements ILtcDRGControls, ILtcDrgFuns

    ''' <summary>
    ''' Handles all eight I5 boxes. While FormLoadChk is False it returns before touching anything,
    ''' so values set by code in that state trigger neither ChkBoxEvent nor any panel change. Only
    ''' the d and e boxes have dependent panels. Each panel's Enabled simply follows its box, and
    ''' the panel's inner values stay as they were when it is disabled.
    ''' </summary>
    Private Sub chkI5_CheckedChanged(sender As Object, e As EventArgs) Handles chkI5_a.CheckedChanged, chkI5_b.CheckedChanged, chkI5_c.CheckedChanged, chkI5_d.CheckedChanged, chkI5_e.CheckedChanged, chkI5_f.CheckedChanged, chkI5_g.CheckedChanged, I5hCheckBox.CheckedChanged
        If FormLoadChk = False Then Exit Sub

        ' The sender and the full group, in the same a-to-h order as the chkI5 array, go to
        ' ChkBoxEvent before any dependent panel is switched.
        Call ChkBoxEvent(sender, chkI5_a, chkI5_b, chkI5_c, chkI5_d, chkI5_e, chkI5_f, chkI5_g, I5hCheckBox)

        ' Matches by control Name because sender is typed Object. Boxes other than d and e fall
        ' through with no further change.
        Select Case sender.Name
            Case chkI5_d.Name
                ' Enabled simply mirrors Checked here, so checking d again re-enables the panel
                ' with whatever it held before.
                pnlI5d.Enabled = chkI5_d.Checked
            Case chkI5_e.Name
                pnlI5e.Enabled = chkI5_e.Checked
        End Select

    End Sub

    ''' <summary>
    ''' Handles the eleven K1 boxes, in the same order as the chkK1 array. Unlike the I5 handler,
    ''' unchecking a box here also resets its dependent inputs, so a disabled field is not left
    ''' holding an earlier answer.
    ''' </summary>
    Private Sub chkK1_CheckedChanged(sender As Object, e As EventArgs) Handles ChecklistK1ItemA.CheckedChanged, chkK1_b.CheckedChanged, chkK1_c.CheckedChanged, chkK1_d.CheckedChanged, ChecklistK1ItemE.CheckedChanged, chkK1_f.CheckedChanged, chkK1_g.CheckedChanged, chkK1_h.CheckedChanged, chkK1_i.CheckedChanged, chkK1_j.CheckedChanged, chkK1_k.CheckedChanged
        If FormLoadChk = False Then Exit Sub

        ' ChecklistK1ItemA comes first and chkK1_k last, matching indices 1 to 11 of chkK1.
        Call ChkBoxEvent(sender, ChecklistK1ItemA, chkK1_b, chkK1_c, chkK1_d, ChecklistK1ItemE, chkK1_f, chkK1_g, chkK1_h, chkK1_i, chkK1_j, chkK1_k)

        Select Case sender.Name
            Case ChecklistK1ItemA.Name
                ' The integer input follows the a box. When the box is cleared, the value returns
                ' to 0, so a previously typed count does not stay in a disabled field.
                K1aIntegerInput.Enabled = ChecklistK1ItemA.Checked
                If ChecklistK1ItemA.Checked = False Then
                    K1aIntegerInput.Value = 0
                End If
            Case ChecklistK1ItemE.Name
                ' Both e text boxes are enabled together. On uncheck they are disabled and their
                ' Text is set to Nothing, which empties them.
                If ChecklistK1ItemE.Checked = True Then
                    txtK1e_1.Enabled = True
                    txtK1e_2.Enabled = True
                Else
                    txtK1e_1.Enabled = False
                    txtK1e_1.Text = Nothing
                    txtK1e_2.Enabled = False
                    txtK1e_2.Text = Nothing
                End If
            Case chkK1_i.Name
                ' Unchecking i disables both i panels and selects the _0 option in each one. That
                ' option is element 0 of optK1i1 and of optK1i2.
                If chkK1_i.Checked = True Then
                    K1i1Panel.Enabled = True
                    K1i2Panel.Enabled = True
                Else
                    K1i1Panel.Enabled = False
                    K1i2Panel.Enabled = False
                    optK1i1_0.Checked = True
                    optK1i2_0.Checked = True
                End If
        End Select

    End Sub

    '=============================
    '스프레드 클릭시 이벤트
    '=============================
    Private Sub spr_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprC5.CellClick, DetailSpread.CellClick
        ' Acts only on a header click in a column after the first. Column 0 holds the row labels
        ' that the double-click handlers read codes from, so clicking its header changes nothing.
        ' sprC5 and DetailSpread share this handler, and only sheet 0 is touched.
        If e.ColumnHeader AndAlso e.Column > 0 Then
            Dim spr As FarPoint.Win.Spread.FpSpread = sender
            Dim s As FarPoint.Win.Spread.SheetView = spr.Sheets(0)
            ' Marks the clicked column in every row. For each row, SpreadCheck runs before the
            ' cell is set to True, the same per-row order as in KeyWord_Load. Clicking the header
            ' of column 3 on sprC5 therefore sets column 3 in all of its rows.
            For i As Integer = 0 To s.RowCount - 1
                Call SpreadCheck(spr, i, e.Column)
                s.Cells(i, e.Column).Value = True
            Next

            ' Only the daily-living grid needs ADLSet after a bulk fill, as after its keyword fill.
            If spr.Name = DetailSpread.Name Then
                Call ADLSet()
            End If

            ' This clears only the local reference; the sheet itself is untouched.
            s = Nothing
        End If
    End Sub

#Region "ILtcDRGControls"

    ''' <summary>
    ''' Builds a new array on every read. Element 0 is Nothing, so element n is the control with
    ''' suffix _n; for example, optA5(2) is optA5_2. A caller that loops from 0 must skip the empty
    ''' slot.
    ''' </summary>
    Public ReadOnly Property optA5 As RadioButton()
        Get
            Return {Nothing, optA5_1, optA5_2, optA5_3}
        End Get
    End Property

    Public ReadOnly Property optA7 As RadioButton()
        Get
            ' Eight elements: the empty slot plus optA7_1 to optA7_7. UBound is therefore 7, the
            ' highest option number.
            Return {Nothing, optA7_1, optA7_2, optA7_3, optA7_4, optA7_5, optA7_6, optA7_7}
        End Get
    End Property


    Public ReadOnly Property optA8 As RadioButton()
        Get
            ' Six options after the empty slot, so UBound is 6 and optA8(6) is optA8_6.
            Return {Nothing, optA8_1, optA8_2, optA8_3, optA8_4, optA8_5, optA8_6}
        End Get
    End Property

    Public ReadOnly Property optA10a As RadioButton()
        Get
            ' Groups whose options start at _0 have no empty slot, and element n is still the
            ' control with suffix _n. optA10a(0) is optA10a_0, and the array has 2 elements.
            Return {optA10a_0, optA10a_1}
        End Get
    End Property

    Public ReadOnly Property optA10b As RadioButton()
        Get
            Return {optA10b_0, optA10b_1}
        End Get
    End Property

    Public ReadOnly Property optA10c As RadioButton()
        Get
            Return {optA10c_0, optA10c_1}
        End Get
    End Property

    Public ReadOnly Property optA10d As RadioButton()
        Get
            Return {optA10d_0, optA10d_1}
        End Get
    End Property

    Public ReadOnly Property optA11 As RadioButton()
        Get
            Return {Nothing, optA11_1, optA11_2, optA11_3, optA11_4, optA11_5, optA11_6}
        End Get
    End Property

    Public ReadOnly Property optA12a As RadioButton()
        Get
            Return {Nothing, optA12a_1, optA12a_2, optA12a_3, optA12a_4, optA12a_5, optA12a_6}
        End Get
    End Property

    Public ReadOnly Property optA14b As RadioButton()
        Get
            Return {optA14b_0, optA14b_1}
        End Get
    End Property

    Public ReadOnly Property optA14c As RadioButton()
        Get
            Return {optA14c_0, optA14c_1}
        End Get
    End Property

    Public ReadOnly Property optA14d As RadioButton()
        Get
            Return {optA14d_0, optA14d_1}
        End Get
    End Property

    Public ReadOnly Property optA14e As RadioButton()
        Get
            Return {optA14e_0, optA14e_1}
        End Get
    End Property

    Public ReadOnly Property optA14f As RadioButton()
        Get
            Return {optA14f_0, optA14f_1}
        End Get
    End Property

    Public ReadOnly Property optA14g As RadioButton()
        Get
            Return {optA14g_0, optA14g_1}
        End Get
    End Property


    Public ReadOnly Property optB2 As RadioButton()
        Get
            ' Three options, _0 to _2, so optB2(2) is optB2_2 and UBound is 2.
            Return {optB2_0, optB2_1, optB2_2}
        End Get
    End Property

    Public ReadOnly Property optC1 As RadioButton()
        Get
            Return {optC1_0, optC1_1, optC1_2}
        End Get
    End Property

    Public ReadOnly Property optC2 As RadioButton()
        Get
            Return {optC2_0, optC2_1, optC2_2, optC2_3}
        End Get
    End Property

    Public ReadOnly Property optC3 As RadioButton()
        Get
            Return {optC3_0, optC3_1, optC3_2, optC3_3}
        End Get
    End Property

    Public ReadOnly Property optC4 As RadioButton()
        Get
            Return {optC4_0, optC4_1}
        End Get
    End Property

    Public ReadOnly Property optC6a As RadioButton()
        Get
            Return {optC6a_0, optC6a_1}
        End Get
    End Property

    Public ReadOnly Property optC7a As RadioButton()
        Get
            Return {optC7a_0, optC7a_1}
        End Get
    End Property

    Public ReadOnly Property optC7c As RadioButton()
        Get
            Return {optC7c_0, optC7c_1}
        End Get
    End Property

    Public ReadOnly Property optD11 As RadioButton()
        Get
            Return {optD11_0, optD11_1}
        End Get
    End Property

    Public ReadOnly Property optE1 As RadioButton()
        Get
            Return {optE1_0, optE1_1, optE1_2, optE1_3}
        End Get
    End Property

    Public ReadOnly Property optE2 As RadioButton()
        Get
            Return {optE2_0, optE2_1, optE2_2, optE2_3}
        End Get
    End Property

    Public ReadOnly Property optF1a1a As RadioButton()
        Get
            Return {optF1a1a_0, optF1a1a_1}
        End Get
    End Property

    Public ReadOnly Property optF1a2a As RadioButton()
        Get
            Return {optF1a2a_0, optF1a2a_1}
        End Get
    End Property

    Public ReadOnly Property optE4a As RadioButton()
        Get
            Return {optE4a_0, optE4a_1}
        End Get
    End Property

    Public ReadOnly Property optG1a2 As RadioButton()
        Get
            Return {optG1a2_0, optG1a2_1}
        End Get
    End Property

    Public ReadOnly Property optG2a As RadioButton()
        Get
            Return {optG2a_0, optG2a_1, optG2a_2}
        End Get
    End Property

    Public ReadOnly Property optG2c1 As RadioButton()
        Get
            Return {optG2c1_0,optG2c1_1}
        End Get
    End Property

    Public ReadOnly Property optG2c2 As RadioButton()
        Get
            Return {optG2c2_0, optG2c2_1}
        End Get
    End Property
    Public ReadOnly Property optG3a As RadioButton()
        Get
            Return {optG3a_0, optG3a_1, optG3a_2}
        End Get
    End Property

    Public ReadOnly Property optG3b As RadioButton()
        Get
            Return {optG3b_0, optG3b_1, optG3b_2}
        End Get
    End Property

    Public ReadOnly Property optG4 As RadioButton()
        Get
            Return {optG4_0, optG4_1}
        End Get
    End Property

    Public ReadOnly Property optH1 As RadioButton()
        Get
            Return {optH1_0, optH1_1}
        End Get
    End Property

    Public ReadOnly Property optH21a As RadioButton()
        Get
            Return {optH21a_0, optH21a_1}
        End Get
    End Property

    Public ReadOnly Property optH22 As RadioButton()
        Get
            Return {optH22_0, optH22_1, optH22_2}
        End Get
    End Property

    Public ReadOnly Property optH23a As RadioButton()
        Get
            Return {optH23a_0, optH23a_1}
        End Get
    End Property


    Public ReadOnly Property optH3a As RadioButton()
        Get
            Return {optH3a_0, optH3a_1}
        End Get
    End Property

    Public ReadOnly Property optH3b1 As RadioButton()
        Get
            Return {optH3b1_0, optH3b1_1}
        End Get
    End Property

    Public ReadOnly Property optH4a As RadioButton()
        Get
            ' Five options, _0 to _4. The same five controls are also exposed one by one further
            ' down through ILtcDRGControls.
            Return {optH4a_0, optH4a_1, optH4a_2, optH4a_3, optH4a_4}
        End Get
    End Property

    Public ReadOnly Property optH4b As RadioButton()
        Get
            ' Six options, _0 to _5, giving UBound 5. Each of them also has its own
            ' ILtcDRGControls property below.
            Return {optH4b_0, optH4b_1, optH4b_2, optH4b_3, optH4b_4, optH4b_5}
        End Get
    End Property
    Public ReadOnly Property optI2a As RadioButton()
        Get
            Return {optI2a_0, optI2a_1}
        End Get
    End Property


    Public ReadOnly Property optI3 As RadioButton()
        Get
            Return {optI3_0, optI3_1, optI3_2}
        End Get
    End Property


    Public ReadOnly Property optJ1 As RadioButton()
        Get
            Return {optJ1_0, optJ1_1, optJ1_2}
        End Get
    End Property

    Public ReadOnly Property optJ2 As RadioButton()
        Get
            Return {optJ2_0, optJ2_1}
        End Get
    End Property

    Public ReadOnly Property optJ3 As RadioButton()
        Get
            Return {optJ3_0, optJ3_1}
        End Get
    End Property

    Public ReadOnly Property optJ4 As RadioButton()
        Get
            Return {optJ4_0, optJ4_1, optJ4_2, optJ4_3, optJ4_4}
        End Get
    End Property

    Public ReadOnly Property optK1i1 As RadioButton()
        Get
            Return {optK1i1_0, optK1i1_1}
        End Get
    End Property

    Public ReadOnly Property optK1i2 As RadioButton()
        Get
            Return {optK1i2_0, optK1i2_1}
        End Get
    End Property

    Public ReadOnly Property chkA12b As CheckBox()
        Get
            ' Check box arrays that start at item 1 follow the same rule as option arrays that
            ' start at _1. Element 0 is Nothing and element 1 is item 1, so chkA12b holds 9
            ' elements with UBound 8.
            Return {Nothing, chkA12b_1, chkA12b_2, chkA12b_3, chkA12b_4, chkA12b_5, chkA12b_6, chkA12b_7, chkA12b_8}
        End Get
    End Property

    Public ReadOnly Property chkE3 As CheckBox()
        Get
            ' Element n is the nth lettered box, from E3CheckBoxA at 1 to E3CheckBoxH at 8,
            ' whatever naming style the control uses.
            Return {Nothing, E3CheckBoxA, E3CheckBoxB, E3CheckBoxC, E3CheckBoxD, E3CheckBoxE, E3CheckBoxF, E3CheckBoxG, E3CheckBoxH}
        End Get
    End Property

    Public ReadOnly Property chkF1 As CheckBox()
        Get
            ' 29 elements: the empty slot, then boxes a through ab in order. chkF1(24) is chkF1_x
            ' and chkF1(28) is chkF1_ab. The mix of CheckBox and Option names does not change the
            ' order.
            Return {Nothing, chkF1_a, F1CheckBoxB, F1CheckBoxC, F1CheckBoxD, F1CheckBoxE, F1OptionF, F1OptionG, F1OptionH, F1OptionI, F1OptionJ, F1OptionK, F1OptionL, F1OptionM, F1OptionN, F1OptionO, F1OptionP, F1OptionQ, F1OptionR, F1OptionS, F1OptionT, F1OptionU, F1OptionV, F1OptionW, chkF1_x, chkF1_y, chkF1_z, chkF1_aa, chkF1_ab}
        End Get
    End Property

    Public ReadOnly Property chkF2 As CheckBox()
        Get
            Return {Nothing, F2OptionA, F2OptionB, F2OptionC, F2OptionD, F2OptionE, F2OptionF, F2OptionG, F2OptionH}
        End Get
    End Property

    Public ReadOnly Property chkG1 As CheckBox()
        Get
            ' CheckG1A is element 1 and chkG1_f is element 6, so UBound is 6.
            Return {Nothing, CheckG1A, G1OptionB, G1OptionC, G1OptionD, chkG1_e, chkG1_f}
        End Get
    End Property

    Public ReadOnly Property chkI4 As CheckBox()
        Get
            Return {Nothing, chkI4_a, chkI4_b, chkI4_c, chkI4_d, chkI4_e}
        End Get
    End Property

    Public ReadOnly Property chkI5 As CheckBox()
        Get
            ' The same boxes in the same order as the chkI5_CheckedChanged handler, with
            ' I5hCheckBox at index 8.
            Return {Nothing, chkI5_a, chkI5_b, chkI5_c, chkI5_d, chkI5_e, chkI5_f, chkI5_g, I5hCheckBox}
        End Get
    End Property

    Public ReadOnly Property chkK1 As CheckBox()
        Get
            ' The same order as the K1 handler: ChecklistK1ItemA at 1, ChecklistK1ItemE at 5,
            ' chkK1_i at 9 and chkK1_k at 11.
            Return {Nothing, ChecklistK1ItemA, chkK1_b, chkK1_c, chkK1_d, ChecklistK1ItemE, chkK1_f, chkK1_g, chkK1_h, chkK1_i, chkK1_j, chkK1_k}
        End Get
    End Property

    ''' <summary>
    ''' The private properties from here on satisfy ILtcDRGControls through explicit Implements
    ''' clauses. They are reached only through the interface, and each returns the form's own
    ''' control of the same name.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_txtA9H As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtA9H
        Get
            Return txtA9H
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_txtA9L As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtA9L
        Get
            Return txtA9L
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_txtC6b_1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtC6b_1
        Get
            Return txtC6b_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_txtC7b_1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtC7b_1
        Get
            Return txtC7b_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_txtC7d_1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtC7d_1
        Get
            Return txtC7d_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_txtF1a1b_1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtF1a1b_1
        Get
            Return txtF1a1b_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_txtF1a1b_2 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtF1a1b_2
        Get
            Return txtF1a1b_2
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_txtF1a2b_1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtF1a2b_1
        Get
            Return txtF1a2b_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_txtG1a_1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtG1a_1
        Get
            Return txtG1a_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_txtG2b_1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtG2b_1
        Get
            Return txtG2b_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_txtG2b_2 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtG2b_2
        Get
            Return txtG2b_2
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_txtG2b_3 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtG2b_3
        Get
            Return txtG2b_3
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_txtH21b_1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtH21b_1
        Get
            Return txtH21b_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_txtH23b_1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtH23b_1
        Get
            Return txtH23b_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_txtK1e_1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtK1e_1
        Get
            Return txtK1e_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_txtK1e_2 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtK1e_2
        Get
            Return txtK1e_2
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_txtK2 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtK2
        Get
            Return txtK2
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_txtE3g_11 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtE3g_11
        Get
        End Get
    End Property

    ''' <summary>
    ''' This control is also element 1 of optC6a, so callers get the same control through either
    ''' path.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_optC6a_1 As RadioButton Implements ILtcDRGControls.optC6a_1
        Get
            Return optC6a_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optC7a_1 As RadioButton Implements ILtcDRGControls.optC7a_1
        Get
            Return optC7a_1
        End Get
    End Property

    Private ReadOnly Property ILtcDRGControls_optC7c_1 As RadioButton Implements ILtcDRGControls.optC7c_1
        Get
            Return optC7c_1
        End Get
    End Property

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
    ''' Both options of H3a, and of H3b1 below, are exposed singly as well as through the optH3a and
    ''' optH3b1 arrays.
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
    ''' All five H4a options, and below them all six H4b options, are exposed one by one in addition
    ''' to their arrays.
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
    ''' Only the _0 option of J1 is exposed singly; the other J1 options are reached through optJ1.
    ''' </summary>
    Private ReadOnly Property ILtcDRGControls_optJ1_0 As RadioButton Implements ILtcDRGControls.optJ1_0
        Get
            Return optJ1_0
        End Get
    End Property

#End Region


#Region "버튼 클릭시 차트데이터 보여준다..."

    ''' <summary>
    ''' Every chart button follows this pattern. userInfo.ShowData receives ADKey, a fixed key
    ''' string, the main panel of the button's tab, and an empty last argument. Buttons differ only
    ''' in that string and that panel, so the strings must be kept exactly as written.
    ''' </summary>
    Private Sub btnE41_배뇨일지_Click(sender As Object, e As EventArgs) Handles btnE41_배뇨일지.Click
        userInfo.ShowData(ADKey, "배뇨일지작성일수", pnlMain_DE, "")
    End Sub

    Private Sub btnE3_g_Click(sender As Object, e As EventArgs) Handles btnE3_g.Click
        userInfo.ShowData(ADKey, "유치도뇨관삽입", pnlMain_DE, "")
    End Sub

    ''' <summary>
    ''' Section A buttons pass pnlMain_A. B and C share pnlMain_BC, D and E pnlMain_DE, F and G
    ''' pnlMain_FG, H pnlMain_HI, and J and K pnlMain_JK.
    ''' </summary>
    Private Sub btnA9_Click(sender As Object, e As EventArgs) Handles btnA9.Click
        userInfo.ShowData(ADKey, "혈압", pnlMain_A, "")
    End Sub

    Private Sub btnC6b_Click(sender As Object, e As EventArgs) Handles btnC6b.Click
        userInfo.ShowData(ADKey, "MMSE", pnlMain_BC, "")
    End Sub

    Private Sub btnC7b_Clicked(sender As Object, e As EventArgs) Handles btnC7b.Click
        userInfo.ShowData(ADKey, "CDR", pnlMain_BC, "")
    End Sub

    Private Sub btnC7d_Clicked(sender As Object, e As EventArgs) Handles btnC7d.Click
        userInfo.ShowData(ADKey, "GDS", pnlMain_BC, "")
    End Sub

    ''' <summary>
    ''' btnF1a1b_1 and btnF1a1b_2 open different keys on the same panel, one for each of the two
    ''' F1a1b text fields the interface exposes.
    ''' </summary>
    Private Sub btnF1a1b_Click(sender As Object, e As EventArgs) Handles btnF1a1b_1.Click
        userInfo.ShowData(ADKey, "BST공복", pnlMain_FG, "")
    End Sub

    Private Sub btnF1a1b_2_Click(sender As Object, e As EventArgs) Handles btnF1a1b_2.Click
        userInfo.ShowData(ADKey, "BST식후", pnlMain_FG, "")
    End Sub
    Private Sub btnF1a2a_Click(sender As Object, e As EventArgs) Handles btnF1a2a.Click
        userInfo.ShowData(ADKey, "HbA1c", pnlMain_FG, "")
    End Sub

    Private Sub btnG1a_1_Click(sender As Object, e As EventArgs) Handles btnG1a_1.Click
        userInfo.ShowData(ADKey, "체온", pnlMain_FG, "")
    End Sub

    Private Sub btnG2b_Clicked(sender As Object, e As EventArgs) Handles btnG2b.Click
        userInfo.ShowData(ADKey, "통증", pnlMain_FG, "")
    End Sub

    Private Sub btnH21b_2_Click(sender As Object, e As EventArgs) Handles btnH21b.Click
        userInfo.ShowData(ADKey, "몸무게", pnlMain_HI, "")
    End Sub
    Private Sub btnH22_Click(sender As Object, e As EventArgs) Handles btnH22.Click
        userInfo.ShowData(ADKey, "체중감소", pnlMain_HI, "")
    End Sub

    Private Sub btnH23b_Click(sender As Object, e As EventArgs) Handles btnH23b.Click
        userInfo.ShowData(ADKey, "키", pnlMain_HI, "")
    End Sub

    Private Sub btnH3a_Click(sender As Object, e As EventArgs) Handles btnH3a.Click
        userInfo.ShowData(ADKey, "영양실시", pnlMain_HI, "")
    End Sub

    Private Sub btnH4_Click(sender As Object, e As EventArgs) Handles btnH4.Click
        userInfo.ShowData(ADKey, "영양섭취방법", pnlMain_HI, "")
    End Sub

    Private Sub btnK1e_1_Clicked(sender As Object, e As EventArgs) Handles btnK1e_1.Click
        userInfo.ShowData(ADKey, "산소포화도", pnlMain_JK, "")
    End Sub

    Private Sub btnK1e_2_Clicked(sender As Object, e As EventArgs) Handles btnK1e_2.Click
        userInfo.ShowData(ADKey, "산소", pnlMain_JK, "")
    End Sub

    Private Sub btnK2_Click(sender As Object, e As EventArgs) Handles btnK2.Click
        userInfo.ShowData(ADKey, "전문재활치료", pnlMain_JK, "")
    End Sub

    ''' <summary>
    ''' btnG3a and btnG3b use separate keys on pnlMain_FG, matching the separate optG3a and optG3b
    ''' groups.
    ''' </summary>
    Private Sub btnG3a_Click(sender As Object, e As EventArgs) Handles btnG3a.Click
        userInfo.ShowData(ADKey, "낙상30일이내", pnlMain_FG, "")
    End Sub

    Private Sub btnG3b_Click(sender As Object, e As EventArgs) Handles btnG3b.Click
        userInfo.ShowData(ADKey, "낙상31-180일", pnlMain_FG, "")
    End Sub

    ''' <summary>
    ''' Once FormLoadChk is True, any tab change hides userInfo, because each ShowData call ties it
    ''' to one tab's panel. Tab changes made while FormLoadChk is False leave it as it is.
    ''' </summary>
    Private Sub tabPatient_SelectedTabChanged(sender As Object, e As DevComponents.DotNetBar.TabStripTabChangedEventArgs) Handles tabPatient.SelectedTabChanged
        If FormLoadChk Then
            userInfo.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The four J buttons and btnK1_a all open their keys on pnlMain_JK, the same panel the K1e and
    ''' K2 buttons use.
    ''' </summary>
    Private Sub btnJ1_Click(sender As Object, e As EventArgs) Handles btnJ1.Click
        userInfo.ShowData(ADKey, "인슐린주사", pnlMain_JK, "")
    End Sub

    Private Sub btnJ2_Click(sender As Object, e As EventArgs) Handles btnJ2.Click
        userInfo.ShowData(ADKey, "행동심리증상", pnlMain_JK, "")
    End Sub

    Private Sub btnJ3_Click(sender As Object, e As EventArgs) Handles btnJ3.Click
        userInfo.ShowData(ADKey, "치매약제", pnlMain_JK, "")
    End Sub

    Private Sub btnJ4_Click(sender As Object, e As EventArgs) Handles btnJ4.Click
        userInfo.ShowData(ADKey, "복용한의약품", pnlMain_JK, "")
    End Sub

    Private Sub btnK1_a_Click(sender As Object, e As EventArgs) Handles btnK1_a.Click
        userInfo.ShowData(ADKey, "정맥주사", pnlMain_JK, "")
    End Sub

#End Region

#Region "성상"
    ''' <summary>
    ''' Fills a grid from a keyword lookup for one item group. Gubun selects the group ("C5",
    ''' "D1-10" or "G2"). Code is the row code, either read from column 0 or supplied by a button.
    ''' Row is the grid row passed on to Ns_SelectKeyWord. Any other Gubun value does nothing after
    ''' the date search.
    ''' </summary>
    Private Sub KeyWord_Load(ByVal Gubun As String, ByVal Code As String, ByVal Row As Integer)
        Dim drg As ClsDRG

        ' Stops when ADKey.Chart is empty, before drgForm is set or any date search runs, so no
        ' grid is changed.
        If ADKey.Chart = "" Then Exit Sub

        ' endDate starts as Nothing and is handed to GetYmd_Search. Whatever it holds afterwards
        ' is what Ns_SelectKeyWord receives as the end date, with ADKey.Startymd as the start.
        Dim endDate As String = Nothing

        ' userInfo gets frmLtcDRG as its drgForm before the date search is made.
        userInfo.drgForm = frmLtcDRG
        userInfo.GetYmd_Search(Gubun, Nothing, endDate, ADKey)

        drg = New ClsDRG

        Select Case Gubun
            Case "C5"
                ' The array is declared 0 to 14. Slot 0 stays unused, so answers(i) holds grid row
                ' i - 1.
                Dim answers(14) As Integer
                Dim j, k, intNo As Integer

                For i As Integer = 1 To 14
                    ' Seeds each slot from the current grid row. The arguments 1 and 4 match the
                    ' first and last answer columns that the mapping below writes for C5.
                    answers(i) = Func.SpreadValue(sprC5, i - 1, 1, 4)
                Next

                ' The grid is rewritten only when this returns True. Arrays are passed by
                ' reference, so values the call stores in answers are what the loop below reads.
                If drg.Ns_SelectKeyWord(Me, "C5", Code, answers, ADKey.Saup, ADKey.Chart, ADKey.Startymd, endDate, Row) Then

                    ' UBound(answers) is 14, so the loop covers all 14 grid rows, not just the
                    ' clicked one. Every row is rewritten from the lookup result, including rows
                    ' the user had already marked.
                    j = UBound(answers)

                    For i As Integer = 1 To j

                        intNo = answers(i)

                        ' Maps a looked-up value to a grid column. 1 goes to column 2, 2 to column
                        ' 3 and 3 to column 4. Any other value, including 0 for a row the lookup
                        ' left alone, goes to column 1. For example, answers(3) = 2 marks row 2 in
                        ' column 3.
                        Select Case intNo
                            Case 1
                                k = 2
                            Case 2
                                k = 3
                            Case 3
                                k = 4
                            Case Else
                                k = 1
                        End Select

                        ' As in the header-click handler, SpreadCheck runs on the target cell
                        ' before the cell is set to True.
                        Call SpreadCheck(sprC5, i - 1, k)

                        sprC5.Sheets(0).Cells(i - 1, k).Value = True
                    Next
                End If

                ' Each branch clears drg itself. A Gubun outside the three cases therefore leaves
                ' drg set until the method ends.
                drg = Nothing
            Case "D1-10"
                ' Ten rows in slots 1 to 10, with slot 0 unused as in C5.
                Dim answers(10) As Integer
                Dim j, intNo, k As Integer

                For i As Integer = 1 To 10
                    ' Seeds from DetailSpread with 1 and 6, the span of answer columns 1 to 6 that
                    ' are written below.
                    answers(i) = Func.SpreadValue(DetailSpread, i - 1, 1, 6)
                Next

                ' Same contract as the C5 call: the grid is rewritten only on True, and the loop
                ' reads answers after the call.
                If drg.Ns_SelectKeyWord(Me, "D1-10", Code, answers, ADKey.Saup, ADKey.Chart, ADKey.Startymd, endDate, Row) Then

                    ' UBound is 10, so all ten rows are rewritten, not only Row.
                    j = UBound(answers)

                    For i As Integer = 1 To j

                        intNo = answers(i)

                        ' Maps a looked-up value to a grid column. 1 to 4 go to columns 2 to 5 and
                        ' 8 goes to column 6. Any other value goes to column 1. For example,
                        ' answers(10) = 8 marks row 9 in column 6, while a value of 5, 6 or 7 lands
                        ' in column 1.
                        Select Case intNo
                            Case 1
                                k = 2
                            Case 2
                                k = 3
                            Case 3
                                k = 4
                            Case 4
                                k = 5
                            Case 8
                                k = 6
                            Case Else
                                k = 1
                        End Select

                        Call SpreadCheck(DetailSpread, i - 1, k)
                        ' The D grid uses the same order per row: SpreadCheck first, then the cell
                        ' is set to True.
                        DetailSpread.Sheets(0).Cells(i - 1, k).Value = True
                    Next
                    ' ADLSet runs once, after all ten rows are written, and only when the lookup
                    ' returned True.
                    Call ADLSet()
                End If

                drg = Nothing

            Case "G2"
                ' A one-element array and Row 0. The result of Ns_SelectKeyWord is not checked and
                ' no grid is written here, so any effect of the G2 lookup comes from the call
                ' itself.
                Dim answers(0) As Integer

                drg.Ns_SelectKeyWord(Me, "G2", Code, answers, ADKey.Saup, ADKey.Chart, ADKey.Startymd, endDate, 0)

                drg = Nothing
        End Select

    End Sub

    ''' <summary>
    ''' A double-click on a data row, not a header, runs the C5 lookup. Code is the first character
    ''' of that row's column-0 text, and Row is the clicked row.
    ''' </summary>
    Private Sub sprC5_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprC5.CellDoubleClick
        If e.ColumnHeader = False Then
            Dim s As FarPoint.Win.Spread.SheetView = sprC5.Sheets(0)
            KeyWord_Load("C5", Strings.Left(CStr(s.Cells(e.Row, 0).Value), 1), e.Row)
            s = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Works like the C5 handler, but on DetailSpread. It calls the D1-10 branch with the first
    ''' label character of the clicked row.
    ''' </summary>
    Private Sub sprD_CellDoubleClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles DetailSpread.CellDoubleClick
        If e.ColumnHeader = False Then
            Dim s As FarPoint.Win.Spread.SheetView = DetailSpread.Sheets(0)
            KeyWord_Load("D1-10", Strings.Left(CStr(s.Cells(e.Row, 0).Value), 1), e.Row)
            s = Nothing
        End If
    End Sub


    ''' <summary>
    ''' Runs the C5 lookup with the fixed code "a" and Row 0, whichever row is selected.
    ''' </summary>
    Private Sub btnC5_Click(sender As Object, e As EventArgs) Handles btnC5.Click
        KeyWord_Load("C5", "a", 0)
    End Sub

    ''' <summary>
    ''' Runs the D1-10 lookup with the fixed code "1" and Row 0.
    ''' </summary>
    Private Sub btnD_Click(sender As Object, e As EventArgs) Handles btnD.Click
        KeyWord_Load("D1-10", "1", 0)
    End Sub

    ''' <summary>
    ''' Runs the G2 branch, which reads no answers from a grid and writes none back.
    ''' </summary>
    Private Sub btnG2_Click(sender As Object, e As EventArgs) Handles btnG2.Click
        KeyWord_Load("G2", "1", 0)
    End Sub

#End Region

End Class
End Namespace
