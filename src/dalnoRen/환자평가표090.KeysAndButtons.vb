' Drives keyboard navigation and lookup buttons for a multi-tab assessment form. Enter usually
' becomes a Tab so focus follows tab order, and Enter on the last control of a section switches
' tabPatient to the next page and focuses a control there. Radio buttons and check boxes are
' returned as arrays so callers can address an item by index, and private properties hand
' individual controls to the ILtcDRGControls interface. The lookup buttons and KeyWord_Load act
' only when ADKey.Chart holds a chart value. KeyWord_Load reads the grid answers, passes them to
' ClsDRG.Ns_SelectKeyWord, and writes the results back as checked cells.
Option Strict Off
Option Explicit On

Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports DevComponents.DotNetBar

Namespace dalnoRen
    Partial Public Class 환자평가표090
        Inherits System.Windows.Forms.UserControl
        Implements ILtcDRGControls
        Implements ILtcDrgFuns

        '''<summary>
        '''키 입력 이벤트
        '''</summary>
        '''<remarks></remarks>
        Private Sub optC7c_0_KeyDown(sender As Object, e As KeyEventArgs) Handles optC7c_0.KeyDown, dtiC7d_2.KeyDown
            ' Enter on either control ends section C and moves to the D/E page. e.Handled is not
            ' set, so the key event still reaches the control after the page switch.
            If e.KeyCode = Keys.Enter Then
                ' The page is selected before Focus is called, because Focus has no effect on a
                ' control that is not visible; reversing the two lines would leave focus where it
                ' was.
                tabPatient.SelectedTab = tabiDE
                AssessmentSpread.Focus()
            End If
        End Sub
        ''' <summary>
        ''' Shared handler for the D11 and E1 to E3 controls. It only turns Enter into a Tab, so the
        ''' next control reached is set by the tab order of the current container; the E4 buttons
        ''' are left out because they change pages instead.
        ''' </summary>
        Private Sub optD11_0_KeyDown(sender As Object, e As KeyEventArgs) Handles optD11_0.KeyDown, optD11_1.KeyDown,
        SectionE3CheckA.KeyDown, SectionE3CheckB.KeyDown, SectionE3CheckC.KeyDown, SectionE3CheckD.KeyDown, SectionE3CheckE.KeyDown, SectionE3CheckF.KeyDown, E3gCheckBoxControl.KeyDown, SectionE3CheckH.KeyDown,
        optE1_0.KeyDown, optE1_1.KeyDown, optE1_2.KeyDown, optE1_3.KeyDown, optE2_0.KeyDown, optE2_1.KeyDown, optE2_2.KeyDown, optE2_3.KeyDown,
        SectionE3DateInput1.KeyDown
            If e.KeyCode = Keys.Enter Then
                ' SendKeys.Send queues the Tab keystroke to the active window, so focus moves
                ' after this handler returns, not during it.
                SendKeys.Send("{tab}")
            End If
        End Sub
        ''' <summary>
        ''' Enter on either E4 option ends the D/E page, selects the F/G page and puts focus on
        ''' chkF1_a, the first item of F1CheckGroup.
        ''' </summary>
        Private Sub optE4_0_KeyDown(sender As Object, e As KeyEventArgs) Handles optE4_0.KeyDown, optE4_1.KeyDown
            If e.KeyCode = Keys.Enter Then
                tabPatient.SelectedTab = tabiFG
                chkF1_a.Focus()
            End If
        End Sub
        ''' <summary>
        ''' One handler covers every F and G control except the G4 options, including the text boxes
        ''' and the date input. Pressing Enter in any of them moves focus one tab stop forward.
        ''' </summary>
        Private Sub chkF1_a_KeyDown(sender As Object, e As KeyEventArgs) _
        Handles chkF1_a.KeyDown, SectionF1CheckB.KeyDown, SectionF1CheckC.KeyDown, SectionF1CheckD.KeyDown, SectionF1CheckE.KeyDown, SectionF1CheckF.KeyDown, SectionF1CheckG.KeyDown, CheckF1H.KeyDown, CheckF1I.KeyDown, CheckF1J.KeyDown, CheckF1K.KeyDown, CheckF1L.KeyDown, CheckF1M.KeyDown, CheckF1N.KeyDown, CheckF1O.KeyDown, CheckF1P.KeyDown, CheckF1Q.KeyDown, CheckF1R.KeyDown, CheckF1S.KeyDown, CheckF1T.KeyDown, CheckF1U.KeyDown, CheckF1V.KeyDown, CheckF1W.KeyDown, Section1CheckX.KeyDown, Section1CheckY.KeyDown, Section1CheckZ.KeyDown, Section1CheckAa.KeyDown, Section1CheckAb.KeyDown,
        optF1a1a_0.KeyDown, optF1a1a_1.KeyDown,
        optF1a2a_0.KeyDown, optF1a2a_1.KeyDown, SectionF1DateInput2.KeyDown,
        txtF1a1b_1.KeyDown, txtF1a1b_2.KeyDown, txtF1a2b_1.KeyDown,
        txtG1a_1.KeyDown,
        optG1a2_0.KeyDown, optG1a2_1.KeyDown,
        optG2a_0.KeyDown, optG2a_1.KeyDown, optG2a_2.KeyDown,
        CheckG1A.KeyDown, CheckG1B.KeyDown, CheckG1C.KeyDown, CheckG1D.KeyDown, CheckG1E.KeyDown, Group1CheckF.KeyDown, Group1CheckG.KeyDown,
        txtG2b_1.KeyDown, txtG2b_2.KeyDown, txtG2b_3.KeyDown,
        optG2c_0.KeyDown, optG2c_1.KeyDown,
        CheckF2A.KeyDown, CheckF2B.KeyDown, CheckF2C.KeyDown, CheckF2D.KeyDown, CheckF2E.KeyDown, CheckF2F.KeyDown, CheckF2G.KeyDown, CheckF2H.KeyDown,
        optG3a_0.KeyDown, optG3a_1.KeyDown, optG3a_2.KeyDown,
        optG3b_0.KeyDown, optG3b_1.KeyDown, optG3b_2.KeyDown
            If e.KeyCode = Keys.Enter Then
                SendKeys.Send("{tab}")
            End If
        End Sub
        ''' <summary>
        ''' Ends the F/G page. Focus goes to the panel pnlH1 and then a Tab is sent, so focus lands
        ''' on the next tab stop after the panel rather than on the panel itself.
        ''' </summary>
        Private Sub optG4_0_KeyDown(sender As Object, e As KeyEventArgs) Handles optG4_0.KeyDown, optG4_1.KeyDown
            If e.KeyCode = Keys.Enter Then
                tabPatient.SelectedTab = tabiHI
                ' Focusing the container first gives the queued Tab a fixed starting point on the
                ' new page, whatever control had focus before.
                pnlH1.Focus()
                SendKeys.Send("{tab}")
            End If
        End Sub
        Private Sub optH1_0_KeyDown(sender As Object, e As KeyEventArgs) Handles optH1_0.KeyDown, optH1_1.KeyDown,
        optH21a_0.KeyDown, optH21a_1.KeyDown,
        txtH21b_1.KeyDown, H21bDateTimeInput.KeyDown,
        optH22_0.KeyDown, optH22_1.KeyDown, optH22_2.KeyDown,
        optH23a_0.KeyDown, optH23a_1.KeyDown,
        txtH23b_1.KeyDown, H23bDateTimeInput.KeyDown,
        optH3a_0.KeyDown, optH3a_1.KeyDown,
        optH3b_0.KeyDown, optH3b_1.KeyDown,
        optH4a_0.KeyDown, optH4a_1.KeyDown, optH4a_2.KeyDown, optH4a_3.KeyDown, optH4a_4.KeyDown,
        optH4b_0.KeyDown, optH4b_1.KeyDown, optH4b_2.KeyDown, optH4b_3.KeyDown, optH4b_4.KeyDown, optH4b_5.KeyDown,
        optI2a_0.KeyDown, optI2a_1.KeyDown, dtiI2b.KeyDown,
        optI3_0.KeyDown, optI3_1.KeyDown, optI3_2.KeyDown,
        chkI4_a.KeyDown, chkI4_b.KeyDown, chkI4_c.KeyDown, chkI4_d.KeyDown, chkI4_e.KeyDown,
        chkI5_a.KeyDown, chkI5_b.KeyDown, chkI5_c.KeyDown, chkI5_d.KeyDown, chkI5_e.KeyDown, chkI5_f.KeyDown,
        chkI5d_1.KeyDown, chkI5d_2.KeyDown,
        chkI5e_1.KeyDown, chkI5e_2.KeyDown
            If e.KeyCode = Keys.Enter Then
                SendKeys.Send("{tab}")
            End If
        End Sub
        ''' <summary>
        ''' Enter on the last I5 check box selects the J/K page, focuses PanelJ1 and sends a Tab,
        ''' the same panel-then-Tab pattern used for pnlH1.
        ''' </summary>
        Private Sub chkI5_g_KeyDown(sender As Object, e As KeyEventArgs) Handles chkI5_g.KeyDown
            If e.KeyCode = Keys.Enter Then
                tabPatient.SelectedTab = tabiJK
                PanelJ1.Focus()
                SendKeys.Send("{tab}")
            End If
        End Sub
        ''' <summary>
        ''' Enter inside the grid is caught at the dialog-key stage and marked handled, so the grid
        ''' does not carry out its own Enter action. A Tab is sent instead.
        ''' </summary>
        Private Sub sprI1_DialogKey(sender As Object, e As DialogKeyEventArgs) Handles sprI1.DialogKey
            If e.KeyCode = Keys.Enter Then
                e.Handled = True
                With sprI1.ActiveSheet
                    ' The last cell is found from the sheet size. Example: with 3 rows and 4
                    ' columns, varRow is 2 and varCol is 3, so only the cell at row 2, column 3
                    ' hands focus to pnlI2a. Every other cell receives a plain Tab.
                    Dim varRow As Integer = .RowCount - 1
                    Dim varCol As Integer = .ColumnCount - 1
                    If .ActiveRowIndex = varRow AndAlso .ActiveColumnIndex = varCol Then
                        ' Focus leaves the grid for pnlI2a before the Tab is sent, so the Tab
                        ' steps onward from that panel rather than to another grid cell.
                        pnlI2a.Focus()
                        SendKeys.Send("{tab}")
                    Else
                        SendKeys.Send("{tab}")
                    End If
                End With
            End If
        End Sub
        ''' <summary>
        ''' Handles every J and K control except txtK2 and the lookup buttons. Enter is turned into
        ''' a Tab, so these controls follow their container's tab order.
        ''' </summary>
        Private Sub optJ1_0_KeyDown(sender As Object, e As KeyEventArgs) Handles optK1j1_0.KeyDown, optK1j1_1.KeyDown,
        optK1j2_0.KeyDown, optK1j2_1.KeyDown, optJ1_0.KeyDown, optJ1_1.KeyDown, optJ1_2.KeyDown, txtK1e_1.KeyDown, txtK1e_2.KeyDown,
        ChecklistK1ItemA.KeyDown, chkK1_b.KeyDown, chkK1_c.KeyDown, chkK1_d.KeyDown, ChecklistK1ItemE.KeyDown, chkK1_f.KeyDown,
        chkK1_g.KeyDown, chkK1_h.KeyDown, chkK1_i.KeyDown, chkK1_j.KeyDown, chkK1_k.KeyDown, chkK1_l.KeyDown,
        optJ2_0.KeyDown, optJ2_1.KeyDown, optJ3_0.KeyDown, optJ3_1.KeyDown, optJ4_0.KeyDown, optJ4_1.KeyDown,
        optJ4_2.KeyDown, optJ4_3.KeyDown, optJ4_4.KeyDown
            If e.KeyCode = Keys.Enter Then
                SendKeys.Send("{tab}")
            End If
        End Sub
        ''' <summary>
        ''' txtK2 is the last field of the form. Enter here moves back to the A page and focuses
        ''' txtNurse, so Enter navigation wraps around the pages.
        ''' </summary>
        Private Sub txtK2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtK2.KeyDown
            If e.KeyCode = Keys.Enter Then
                tabPatient.SelectedTab = tabiA
                txtNurse.Focus()
            End If
        End Sub


        ''' <summary>
        ''' Each getter builds a new array on every call. Index 0 is Nothing, so optA5(1) is optA5_1
        ''' and the control's numeric suffix matches its array index. A caller looping from 0 must
        ''' skip the Nothing entry.
        ''' </summary>
        Public ReadOnly Property optA5() As System.Windows.Forms.RadioButton()
            Get
                Return {Nothing, optA5_1, optA5_2, optA5_3}
            End Get
        End Property
        Public ReadOnly Property optA7() As System.Windows.Forms.RadioButton()
            Get
                ' Seven buttons at indices 1 to 7, with Nothing at index 0; the array length is 8.
                Return {Nothing, optA7_1, optA7_2, optA7_3, optA7_4, optA7_5, optA7_6, optA7_7}
            End Get
        End Property
        Public ReadOnly Property optA8() As System.Windows.Forms.RadioButton()
            Get
                Return {Nothing, optA8_1, optA8_2, optA8_3, optA8_4, optA8_5, optA8_6}
            End Get
        End Property
        ''' <summary>
        ''' Groups whose buttons are numbered from _0 have no Nothing slot, so here too the index
        ''' equals the suffix. Example: optA10a(1) is optA10a_1.
        ''' </summary>
        Public ReadOnly Property optA10a() As System.Windows.Forms.RadioButton()
            Get
                Return {optA10a_0, optA10a_1}
            End Get
        End Property
        Public ReadOnly Property optA10b() As System.Windows.Forms.RadioButton()
            Get
                Return {optA10b_0, optA10b_1}
            End Get
        End Property
        Public ReadOnly Property optA10c() As System.Windows.Forms.RadioButton()
            Get
                Return {optA10c_0, optA10c_1}
            End Get
        End Property
        Public ReadOnly Property optA10d() As System.Windows.Forms.RadioButton()
            Get
                Return {optA10d_0, optA10d_1}
            End Get
        End Property
        Public ReadOnly Property optA11() As System.Windows.Forms.RadioButton()
            Get
                ' Same layout as optA5: Nothing at index 0, then six buttons at indices 1 to 6.
                Return {Nothing, optA11_1, optA11_2, optA11_3, optA11_4, optA11_5, optA11_6}
            End Get
        End Property
        Public ReadOnly Property optA12a() As System.Windows.Forms.RadioButton()
            Get
                Return {Nothing, optA12a_1, optA12a_2, optA12a_3, optA12a_4, optA12a_5, optA12a_6}
            End Get
        End Property
        Public ReadOnly Property optA14b() As System.Windows.Forms.RadioButton()
            Get
                Return {optA14b_0, optA14b_1}
            End Get
        End Property
        Public ReadOnly Property optA14c() As System.Windows.Forms.RadioButton()
            Get
                Return {optA14c_0, optA14c_1}
            End Get
        End Property
        Public ReadOnly Property optA14d() As System.Windows.Forms.RadioButton()
            Get
                Return {optA14d_0, optA14d_1}
            End Get
        End Property
        Public ReadOnly Property optA14e() As System.Windows.Forms.RadioButton()
            Get
                Return {optA14e_0, optA14e_1}
            End Get
        End Property
        Public ReadOnly Property optA14f() As System.Windows.Forms.RadioButton()
            Get
                Return {optA14f_0, optA14f_1}
            End Get
        End Property
        Public ReadOnly Property optA14g() As System.Windows.Forms.RadioButton()
            Get
                Return {optA14g_0, optA14g_1}
            End Get
        End Property
        ''' <summary>
        ''' From this point on, every radio group starts at _0 and has no Nothing slot, so each
        ''' array's length equals its number of buttons.
        ''' </summary>
        Public ReadOnly Property optB2() As System.Windows.Forms.RadioButton()
            Get
                Return {optB2_0, optB2_1, optB2_2}
            End Get
        End Property
        Public ReadOnly Property optC1() As System.Windows.Forms.RadioButton()
            Get
                Return {optC1_0, optC1_1, optC1_2}
            End Get
        End Property
        Public ReadOnly Property optC2() As System.Windows.Forms.RadioButton()
            Get
                Return {optC2_0, optC2_1, optC2_2, optC2_3}
            End Get
        End Property
        Public ReadOnly Property optC3() As System.Windows.Forms.RadioButton()
            Get
                Return {optC3_0, optC3_1, optC3_2, optC3_3}
            End Get
        End Property
        Public ReadOnly Property optC4() As System.Windows.Forms.RadioButton()
            Get
                Return {optC4_0, optC4_1}
            End Get
        End Property
        Public ReadOnly Property optC6a() As System.Windows.Forms.RadioButton()
            Get
                Return {optC6a_0, optC6a_1}
            End Get
        End Property
        Public ReadOnly Property optC7a() As System.Windows.Forms.RadioButton()
            Get
                Return {optC7a_0, optC7a_1}
            End Get
        End Property
        Public ReadOnly Property optC7c() As System.Windows.Forms.RadioButton()
            Get
                Return {optC7c_0, optC7c_1}
            End Get
        End Property
        Public ReadOnly Property optD11() As System.Windows.Forms.RadioButton()
            Get
                ' The buttons in this array are the same ones the D/E Enter handler listens to.
                ' Adding a button here does not add it to keyboard navigation; it also needs its
                ' own Handles entry.
                Return {optD11_0, optD11_1}
            End Get
        End Property
        Public ReadOnly Property optE1() As System.Windows.Forms.RadioButton()
            Get
                Return {optE1_0, optE1_1, optE1_2, optE1_3}
            End Get
        End Property
        Public ReadOnly Property optE2() As System.Windows.Forms.RadioButton()
            Get
                Return {optE2_0, optE2_1, optE2_2, optE2_3}
            End Get
        End Property

        ''' <summary>
        ''' The F1a1a and F1a2a groups sit between the E groups and optE4. Position in this file has
        ''' no effect, because each property is looked up by name.
        ''' </summary>
        Public ReadOnly Property optF1a1a() As System.Windows.Forms.RadioButton()
            Get
                Return {optF1a1a_0, optF1a1a_1}
            End Get
        End Property

        Public ReadOnly Property optF1a2a() As System.Windows.Forms.RadioButton()
            Get
                Return {optF1a2a_0, optF1a2a_1}
            End Get
        End Property

        Public ReadOnly Property optE4() As System.Windows.Forms.RadioButton()
            Get
                ' These are the two buttons whose Enter key switches to the F/G page.
                Return {optE4_0, optE4_1}
            End Get
        End Property
        Public ReadOnly Property optG1a2() As System.Windows.Forms.RadioButton()
            Get
                Return {optG1a2_0, optG1a2_1}
            End Get
        End Property
        Public ReadOnly Property optG2a() As System.Windows.Forms.RadioButton()
            Get
                Return {optG2a_0, optG2a_1, optG2a_2}
            End Get
        End Property
        Public ReadOnly Property optG2c() As System.Windows.Forms.RadioButton()
            Get
                Return {optG2c_0, optG2c_1}
            End Get
        End Property
        Public ReadOnly Property optG3a() As System.Windows.Forms.RadioButton()
            Get
                Return {optG3a_0, optG3a_1, optG3a_2}
            End Get
        End Property
        Public ReadOnly Property optG3b() As System.Windows.Forms.RadioButton()
            Get
                Return {optG3b_0, optG3b_1, optG3b_2}
            End Get
        End Property
        Public ReadOnly Property optG4() As System.Windows.Forms.RadioButton()
            Get
                ' These are the two buttons whose Enter key switches to the H/I page.
                Return {optG4_0, optG4_1}
            End Get
        End Property
        Public ReadOnly Property optH1() As System.Windows.Forms.RadioButton()
            Get
                Return {optH1_0, optH1_1}
            End Get
        End Property
        Public ReadOnly Property optH21a() As System.Windows.Forms.RadioButton()
            Get
                Return {optH21a_0, optH21a_1}
            End Get
        End Property
        Public ReadOnly Property optH22() As System.Windows.Forms.RadioButton()
            Get
                Return {optH22_0, optH22_1, optH22_2}
            End Get
        End Property
        Public ReadOnly Property optH23a() As System.Windows.Forms.RadioButton()
            Get
                Return {optH23a_0, optH23a_1}
            End Get
        End Property
        Public ReadOnly Property optH3a() As System.Windows.Forms.RadioButton()
            Get
                Return {optH3a_0, optH3a_1}
            End Get
        End Property
        Public ReadOnly Property optH3b() As System.Windows.Forms.RadioButton()
            Get
                Return {optH3b_0, optH3b_1}
            End Get
        End Property
        Public ReadOnly Property optH4a() As System.Windows.Forms.RadioButton()
            Get
                Return {optH4a_0, optH4a_1, optH4a_2, optH4a_3, optH4a_4}
            End Get
        End Property
        Public ReadOnly Property optH4b() As System.Windows.Forms.RadioButton()
            Get
                ' The largest radio group here, with six buttons at indices 0 to 5.
                Return {optH4b_0, optH4b_1, optH4b_2, optH4b_3, optH4b_4, optH4b_5}
            End Get
        End Property
        Public ReadOnly Property optI2a() As System.Windows.Forms.RadioButton()
            Get
                Return {optI2a_0, optI2a_1}
            End Get
        End Property
        Public ReadOnly Property optI3() As System.Windows.Forms.RadioButton()
            Get
                Return {optI3_0, optI3_1, optI3_2}
            End Get
        End Property
        Public ReadOnly Property optJ1() As System.Windows.Forms.RadioButton()
            Get
                Return {optJ1_0, optJ1_1, optJ1_2}
            End Get
        End Property
        Public ReadOnly Property optJ2() As System.Windows.Forms.RadioButton()
            Get
                Return {optJ2_0, optJ2_1}
            End Get
        End Property
        Public ReadOnly Property optJ3() As System.Windows.Forms.RadioButton()
            Get
                Return {optJ3_0, optJ3_1}
            End Get
        End Property
        Public ReadOnly Property optJ4() As System.Windows.Forms.RadioButton()
            Get
                ' Five buttons at indices 0 to 4. All of them share the J/K Enter handler.
                Return {optJ4_0, optJ4_1, optJ4_2, optJ4_3, optJ4_4}
            End Get
        End Property
        Public ReadOnly Property optK1j1() As System.Windows.Forms.RadioButton()
            Get
                Return {optK1j1_0, optK1j1_1}
            End Get
        End Property
        Public ReadOnly Property optK1j2() As System.Windows.Forms.RadioButton()
            Get
                Return {optK1j2_0, optK1j2_1}
            End Get
        End Property

        '******************************************************************************
        ' CheckBox Group
        '******************************************************************************
        Public ReadOnly Property A12bCheckGroup() As System.Windows.Forms.CheckBox()
            Get
                ' All check box groups put Nothing at index 0, so the first box sits at index 1.
                ' Here, chkA12b_1 to chkA12b_8 sit at indices 1 to 8.
                Return {Nothing, chkA12b_1, chkA12b_2, chkA12b_3, chkA12b_4, chkA12b_5, chkA12b_6, chkA12b_7, chkA12b_8}
            End Get
        End Property
        Public ReadOnly Property E3CheckGroup() As System.Windows.Forms.CheckBox()
            Get
                ' E3gCheckBoxControl sits at index 7, between SectionE3CheckF and SectionE3CheckH,
                ' so the index follows letter order (a=1 to h=8) even where the control names
                ' differ.
                Return {Nothing, SectionE3CheckA, SectionE3CheckB, SectionE3CheckC, SectionE3CheckD, SectionE3CheckE, SectionE3CheckF, E3gCheckBoxControl, SectionE3CheckH}
            End Get
        End Property
        Public ReadOnly Property F1CheckGroup() As System.Windows.Forms.CheckBox()
            Get
                ' Twenty-eight boxes at indices 1 to 28: a to g are 1 to 7, H to W are 8 to 23,
                ' and X, Y, Z, Aa and Ab are 24 to 28. The array length is 29.
                Return {Nothing, chkF1_a, SectionF1CheckB, SectionF1CheckC, SectionF1CheckD, SectionF1CheckE, SectionF1CheckF, SectionF1CheckG, CheckF1H, CheckF1I, CheckF1J, CheckF1K, CheckF1L, CheckF1M, CheckF1N, CheckF1O, CheckF1P, CheckF1Q, CheckF1R, CheckF1S, CheckF1T, CheckF1U, CheckF1V, CheckF1W, Section1CheckX, Section1CheckY, Section1CheckZ, Section1CheckAa, Section1CheckAb}
            End Get
        End Property
        Public ReadOnly Property F2CheckGroup() As System.Windows.Forms.CheckBox()
            Get
                ' Eight boxes at indices 1 to 8, in the same order as the F/G Enter handler lists
                ' them.
                Return {Nothing, CheckF2A, CheckF2B, CheckF2C, CheckF2D, CheckF2E, CheckF2F, CheckF2G, CheckF2H}
            End Get
        End Property
        Public ReadOnly Property G1CheckGroup() As System.Windows.Forms.CheckBox()
            Get
                ' Group1CheckF and Group1CheckG fill indices 6 and 7, after CheckG1A to CheckG1E
                ' at 1 to 5.
                Return {Nothing, CheckG1A, CheckG1B, CheckG1C, CheckG1D, CheckG1E, Group1CheckF, Group1CheckG}
            End Get
        End Property

        Public ReadOnly Property I4CheckGroup() As System.Windows.Forms.CheckBox()
            Get
                ' Five boxes at indices 1 to 5.
                Return {Nothing, chkI4_a, chkI4_b, chkI4_c, chkI4_d, chkI4_e}
            End Get
        End Property
        Public ReadOnly Property I5CheckGroup() As System.Windows.Forms.CheckBox()
            Get
                ' chkI5_g at index 7 is the same box whose Enter key moves to the J/K page.
                Return {Nothing, chkI5_a, chkI5_b, chkI5_c, chkI5_d, chkI5_e, chkI5_f, chkI5_g}
            End Get
        End Property
        Public ReadOnly Property K1CheckGroup() As System.Windows.Forms.CheckBox()
            Get
                ' Twelve boxes, a to l, at indices 1 to 12. ChecklistK1ItemA and ChecklistK1ItemE
                ' fill the a and e positions.
                Return {Nothing, ChecklistK1ItemA, chkK1_b, chkK1_c, chkK1_d, ChecklistK1ItemE, chkK1_f, chkK1_g, chkK1_h, chkK1_i, chkK1_j, chkK1_k, chkK1_l}
            End Get
        End Property

        Private Sub btnE3_g_Click(sender As Object, e As EventArgs) Handles btnE3_g.Click
            ' Every lookup button follows this pattern. When the trimmed ADKey.Chart is not empty,
            ' it calls userInfo.ShowData with ADKey, a fixed key string, the main panel of the
            ' button's page and an empty last argument. With a blank chart the click does nothing.
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "유치도뇨관삽입", pnlMain_DE, "")
        End Sub
        '혈압이력
        Private Sub btnA9_Click(sender As Object, e As EventArgs) Handles btnA9.Click
            ' The panel passed is pnlMain_A because this button is on the A page. Each handler
            ' passes the panel of its own page.
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "혈압", pnlMain_A, "")
        End Sub
        Private Sub btnC6b_Click(sender As Object, e As EventArgs) Handles btnC6b.Click
            ' The three C-section buttons here and below all pass pnlMain_BC and differ only in
            ' their key string.
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "MMSE", pnlMain_BC, "")
        End Sub
        Private Sub btnC7b_Clicked(sender As Object, e As EventArgs) Handles btnC7b.Click
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "CDR", pnlMain_BC, "")
        End Sub
        Private Sub btnC7d_Clicked(sender As Object, e As EventArgs) Handles btnC7d.Click
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "GDS", pnlMain_BC, "")
        End Sub

        Private Sub btnF1a1b_Click(sender As Object, e As EventArgs) Handles btnF1a1b_1.Click
            ' This button and the next one share the F1a1b item but pass different key strings and
            ' are wired to btnF1a1b_1 and btnF1a1b_2 separately.
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "BST공복", pnlMain_FG, "")
        End Sub
        Private Sub btnF1a1b_2_Click(sender As Object, e As EventArgs) Handles btnF1a1b_2.Click
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "BST식후", pnlMain_FG, "")
        End Sub
        Private Sub btnF1a2a_Click(sender As Object, e As EventArgs) Handles btnF1a2a.Click
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "HbA1c", pnlMain_FG, "")
        End Sub

        Private Sub btnG1a_1_Click(sender As Object, e As EventArgs) Handles btnG1a_1.Click
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "체온", pnlMain_FG, "")
        End Sub
        Private Sub btnG2b_Clicked(sender As Object, e As EventArgs) Handles btnG2b.Click
            ' Unlike the other lookup buttons, this one has a second guard, checked only after the
            ' chart check.
            If Trim(ADKey.Chart) <> "" Then
                ' When optG2a_0, the first button of the optG2a group, is checked, the method
                ' returns before ShowData, so the click has no effect.
                If optG2a_0.Checked = True Then Exit Sub
                userInfo.ShowData(ADKey, "통증", pnlMain_FG, "")
            End If
        End Sub

        Private Sub btnH21b_2_Click(sender As Object, e As EventArgs) Handles btnH21b.Click
            ' The H/I page buttons from here to btnH4 all pass pnlMain_HI.
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "몸무게", pnlMain_HI, "")
        End Sub
        Private Sub btnH22_Click(sender As Object, e As EventArgs) Handles btnH22.Click
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "체중감소", pnlMain_HI, "")
        End Sub
        Private Sub btnH23b_Click(sender As Object, e As EventArgs) Handles btnH23b.Click
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "키", pnlMain_HI, "")
        End Sub
        Private Sub btnH3a_Click(sender As Object, e As EventArgs) Handles btnH3a.Click
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "영양실시", pnlMain_HI, "")
        End Sub
        Private Sub btnH4_Click(sender As Object, e As EventArgs) Handles btnH4.Click
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "영양섭취방법", pnlMain_HI, "")
        End Sub

        Private Sub btnK1e_1_Clicked(sender As Object, e As EventArgs) Handles btnK1e_1.Click
            ' The two K1e buttons match the text boxes txtK1e_1 and txtK1e_2 that the interface
            ' properties below expose.
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "산소포화도", pnlMain_JK, "")
        End Sub
        Private Sub btnK1e_2_Clicked(sender As Object, e As EventArgs) Handles btnK1e_2.Click
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "산소", pnlMain_JK, "")
        End Sub
        Private Sub btnK2_Click(sender As Object, e As EventArgs) Handles btnK2.Click
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "전문재활치료", pnlMain_JK, "")
        End Sub

        Private Sub btnG3a_Click(sender As Object, e As EventArgs) Handles btnG3a.Click
            ' This button and btnG3b pass pnlMain_FG, although they sit after the J/K handlers in
            ' this file.
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "낙상30일이내", pnlMain_FG, "")
        End Sub
        Private Sub btnG3b_Click(sender As Object, e As EventArgs) Handles btnG3b.Click
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "낙상31-180일", pnlMain_FG, "")
        End Sub

        Private Sub tabPatient_SelectedTabChanged(sender As Object, e As TabStripTabChangedEventArgs) Handles tabPatient.SelectedTabChanged
            ' Any page change hides userInfo, but only once FormLoadChk is True. Before that, tab
            ' changes leave userInfo's visibility alone.
            If FormLoadChk = True Then userInfo.Visible = False
        End Sub

        Private Sub btnJ1_Click(sender As Object, e As EventArgs) Handles btnJ1.Click
            ' The four J-section buttons and btnK1_a below all pass pnlMain_JK with their own key
            ' strings.
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "인슐린주사", pnlMain_JK, "")
        End Sub
        Private Sub btnJ2_Click(sender As Object, e As EventArgs) Handles btnJ2.Click
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "행동심리증상", pnlMain_JK, "")
        End Sub
        Private Sub btnJ3_Click(sender As Object, e As EventArgs) Handles btnJ3.Click
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "치매약제", pnlMain_JK, "")
        End Sub
        Private Sub btnJ4_Click(sender As Object, e As EventArgs) Handles btnJ4.Click
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "복용한의약품", pnlMain_JK, "")
        End Sub

        Private Sub btnK1_a_Click(sender As Object, e As EventArgs) Handles btnK1_a.Click
            If Trim(ADKey.Chart) <> "" Then userInfo.ShowData(ADKey, "정맥주사", pnlMain_JK, "")
        End Sub

        ''' <summary>
        ''' Gubun chooses which grid to read and how its values map to columns: "C5" uses sprC5 and
        ''' "D1-10" uses AssessmentSpread. Any other value does nothing beyond the setup calls. Code
        ''' and Row are passed through unchanged to Ns_SelectKeyWord.
        ''' </summary>
        Private Sub KeyWord_Load(Gubun As String, Code As String, Row As Integer)
            ' ToDate is passed to GetYmd_Search before anything else uses it. That call leaves it
            ' as the value handed on to Ns_SelectKeyWord.
            Dim ToDate As String
            ' This guard compares ADKey.Chart without Trim, unlike the button handlers, so a chart
            ' made of spaces passes here.
            If ADKey.Chart <> "" Then
                ' drgForm is set before GetYmd_Search runs, so that call works with frmLtcDRG.
                userInfo.drgForm = frmLtcDRG
                userInfo.GetYmd_Search(Gubun, Nothing, ToDate, ADKey)
                Dim sClsDRG As New ClsDRG
                Select Case Gubun
                    Case "C5"
                        ' Declaring answers(14) gives indices 0 to 14. Index 0 is never filled or
                        ' read, so answers(i) holds row i-1 of the grid.
                        Dim answers(14) As Integer
                        Dim checkCol As Integer
                        For i As Integer = 1 To 14
                            ' Func.SpreadValue reads row i-1 of sprC5 with the fixed arguments 1
                            ' and 4. The D1-10 branch passes 6 instead.
                            answers(i) = Func.SpreadValue(sprC5, i - 1, 1, 4)
                        Next
                        ' The answers array is passed as a reference, so any element changes
                        ' Ns_SelectKeyWord makes are visible to the loop below, which reads the
                        ' array after the call. The grid is changed only when the call returns
                        ' True.
                        If sClsDRG.Ns_SelectKeyWord(Me, "C5", Code, answers, ADKey.Saup, ADKey.Chart, ADKey.Startymd, ToDate, Row) = True Then
                            ' Every row gets a check, including rows whose value matches no case,
                            ' which land in column 1. Example: answers(3) = 2 checks row 2,
                            ' column 3.
                            For i As Integer = 1 To UBound(answers)
                                Select Case answers(i)
                                    Case 1 : checkCol = 2
                                    Case 2 : checkCol = 3
                                    Case 3 : checkCol = 4
                                    Case Else : checkCol = 1
                                End Select
                                ' Func.SpreadCheck runs first, and then the cell's Value is set to
                                ' True directly, so the chosen cell ends up True whatever
                                ' SpreadCheck does.
                                Func.SpreadCheck(sprC5, i - 1, checkCol)
                                sprC5.Sheets(0).Cells(i - 1, checkCol).Value = True
                            Next
                        End If
                        ' The ClsDRG instance is released at the end of the branch, whether or not
                        ' the selection succeeded.
                        sClsDRG = Nothing
                    Case "D1-10"
                        ' Same layout as C5 with ten rows: indices 1 to 10 map to grid rows 0 to
                        ' 9, and index 0 is unused.
                        Dim answers(10) As Integer
                        Dim checkCol As Integer
                        For i As Integer = 1 To 10
                            ' SpreadValue reads column 1 here too, but with 6 as its last
                            ' argument.
                            answers(i) = Func.SpreadValue(AssessmentSpread, i - 1, 1, 6)
                        Next
                        If sClsDRG.Ns_SelectKeyWord(Me, "D1-10", Code, answers, ADKey.Saup, ADKey.Chart, ADKey.Startymd, ToDate, Row) = True Then
                            ' Values 1 to 4 map to columns 2 to 5 and value 8 maps to column 6.
                            ' Any other value checks column 1. Example: answers(1) = 8 checks row
                            ' 0, column 6.
                            For i As Integer = 1 To UBound(answers)
                                Select Case answers(i)
                                    Case 1 : checkCol = 2
                                    Case 2 : checkCol = 3
                                    Case 3 : checkCol = 4
                                    Case 4 : checkCol = 5
                                    Case 8 : checkCol = 6
                                    Case Else : checkCol = 1
                                End Select
                                Func.SpreadCheck(AssessmentSpread, i - 1, checkCol)
                                ' As in the C5 branch, the mapped cell is set to True after
                                ' SpreadCheck, and UBound(answers) gives 10, so all ten rows are
                                ' processed.
                                AssessmentSpread.Sheets(0).Cells(i - 1, checkCol).Value = True
                            Next
                            ' ADLSet runs once after all ten rows are written, and only on a True
                            ' result. If the selection fails, it is not called.
                            ADLSet()
                        End If
                        sClsDRG = Nothing
                End Select
            End If
        End Sub
        Private Sub sprC5_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprC5.CellDoubleClick
            ' Double-clicks on the column header are ignored. Only body cells start a lookup.
            If e.ColumnHeader = False Then
                With sprC5.Sheets(0)
                    ' The code passed is the first character of column 0's text in the clicked
                    ' row, and e.Row is passed as Row. Example: a row whose column 0 starts with
                    ' "c" passes "c" with that row's index.
                    KeyWord_Load("C5", Microsoft.VisualBasic.Left(CStr(.Cells(e.Row, 0).Value), 1), e.Row)
                End With
            End If
        End Sub
        Private Sub sprD_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles AssessmentSpread.CellDoubleClick
            If e.ColumnHeader = False Then
                With AssessmentSpread.Sheets(0)
                    ' Same pattern for the D grid: the first character of column 0 in the clicked
                    ' row, together with the row index.
                    KeyWord_Load("D1-10", Microsoft.VisualBasic.Left(CStr(.Cells(e.Row, 0).Value), 1), e.Row)
                End With
            End If
        End Sub

        Private Sub btnC5_Click(sender As Object, e As EventArgs) Handles btnC5.Click
            ' The button passes the fixed code "a" and row 0 instead of values taken from a
            ' clicked cell.
            KeyWord_Load("C5", "a", 0)
        End Sub
        Private Sub btnD_Click(sender As Object, e As EventArgs) Handles btnD.Click
            ' The button passes the fixed code "1" and row 0 to the D1-10 branch.
            KeyWord_Load("D1-10", "1", 0)   '개별조회
        End Sub

        ''' <summary>
        ''' These interface members are Private, so code outside the class reaches them only through
        ''' ILtcDRGControls. Each one returns the matching form control under the interface's member
        ''' name.
        ''' </summary>
        Private ReadOnly Property A9HTextBox As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtA9H
            Get
                Return txtA9H
            End Get
        End Property
        Private ReadOnly Property A9LTextBox As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtA9L
            Get
                Return txtA9L
            End Get
        End Property
        Private ReadOnly Property C6bTextBox1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtC6b_1
            Get
                Return txtC6b_1
            End Get
        End Property
        Private ReadOnly Property C7bTextBox1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtC7b_1
            Get
                Return txtC7b_1
            End Get
        End Property
        Private ReadOnly Property C7dTextBox1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtC7d_1
            Get
                Return txtC7d_1
            End Get
        End Property
        ''' <summary>
        ''' The F1a1b and F1a2b text boxes sit next to the lookup buttons btnF1a1b_1, btnF1a1b_2 and
        ''' btnF1a2a above.
        ''' </summary>
        Private ReadOnly Property F1a1bTextBox1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtF1a1b_1
            Get
                Return txtF1a1b_1
            End Get
        End Property
        Private ReadOnly Property F1a1bTextBox2 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtF1a1b_2
            Get
                Return txtF1a1b_2
            End Get
        End Property
        Private ReadOnly Property F1a2bTextBox1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtF1a2b_1
            Get
                Return txtF1a2b_1
            End Get
        End Property
        Private ReadOnly Property G1aTextBox1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtG1a_1
            Get
                Return txtG1a_1
            End Get
        End Property
        ''' <summary>
        ''' The three G2b text boxes are also on the G-page Enter handler list, so Enter in any of
        ''' them moves to the next tab stop.
        ''' </summary>
        Private ReadOnly Property G2bTextBox1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtG2b_1
            Get
                Return txtG2b_1
            End Get
        End Property
        Private ReadOnly Property G2bTextBox2 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtG2b_2
            Get
                Return txtG2b_2
            End Get
        End Property
        Private ReadOnly Property G2bTextBox3 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtG2b_3
            Get
                Return txtG2b_3
            End Get
        End Property
        Private ReadOnly Property H21bTextBox1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtH21b_1
            Get
                Return txtH21b_1
            End Get
        End Property
        Private ReadOnly Property H23bTextBox1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtH23b_1
            Get
                Return txtH23b_1
            End Get
        End Property
        Private ReadOnly Property K1eTextBox1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtK1e_1
            Get
                Return txtK1e_1
            End Get
        End Property
        Private ReadOnly Property K1eTextBox2 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtK1e_2
            Get
                Return txtK1e_2
            End Get
        End Property
        Private ReadOnly Property K2TextBox As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtK2
            Get
                Return txtK2
            End Get
        End Property

        ''' <summary>
        ''' This member always returns Nothing, so a caller going through ILtcDRGControls.txtE3g_11
        ''' must handle a missing control.
        ''' </summary>
        Private ReadOnly Property txtE3g_1 As DevComponents.DotNetBar.Controls.TextBoxX Implements ILtcDRGControls.txtE3g_11
            Get
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' Radio buttons are exposed here one at a time, while the optC6a, optC7a and optC7c array
        ''' properties above expose the same buttons as groups.
        ''' </summary>
        Private ReadOnly Property C6aRadioButton1 As RadioButton Implements ILtcDRGControls.optC6a_1
            Get
                Return optC6a_1
            End Get
        End Property
        Private ReadOnly Property C7aRadioButton1 As RadioButton Implements ILtcDRGControls.optC7a_1
            Get
                Return optC7a_1
            End Get
        End Property
        Private ReadOnly Property C7cRadioButton1 As RadioButton Implements ILtcDRGControls.optC7c_1
            Get
                Return optC7c_1
            End Get
        End Property

        ''' <summary>
        ''' This is an auto-implemented read-only property with no getter body. Nothing is assigned
        ''' to it in this class, so it holds Nothing unless a constructor assigns it.
        ''' </summary>
        Public ReadOnly Property optE4a_1 As RadioButton Implements ILtcDRGControls.optE4a_1

        ''' <summary>
        ''' Returns optF1a1a_1, the same button held at index 1 of the optF1a1a array.
        ''' </summary>
        Private ReadOnly Property F1a1aRadioButton1 As RadioButton Implements ILtcDRGControls.optF1a1a_1
            Get
                Return optF1a1a_1
            End Get
        End Property


    End Class
End Namespace
