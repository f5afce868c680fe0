' Drives input behaviour on a multi-tab patient assessment control. It auto-fills staff names and
' loads treatment, medication and vital-sign data for a seven-day window from ADKey. It limits
' what numeric text boxes accept, and it moves focus on Enter through each tab and on to the next.
' It also enables or disables dependent sections when an option changes, resetting their inputs to
' default choices. Most CheckedChanged handlers return early while FormLoadChk is False, so
' loading stored values does not trigger these resets; the section A handlers have no such check.
Imports cspModCommon
Imports FarPoint.Win.Spread
Namespace dalnoRen
Partial Public Class 환자평가표092
    Inherits System.Windows.Forms.UserControl
    Implements ILtcDRGControls
    Implements ILtcDrgFuns

    ''' <summary>
    ''' Startymd goes through Val and the "0000-00-00" mask, so an eight-digit yyyyMMdd value
    ''' becomes yyyy-MM-dd; if the result is not a valid date the method returns without changing
    ''' anything. fDate is Sdate plus six days, and that range is passed to every loader below.
    ''' </summary>
    Sub AutoDataSetting(Optional AutoCheck As Boolean = False) Implements ILtcDrgFuns.AutoDataSetting
        With ADKey
            Dim tempSdate As String = Format(Val(.Startymd), "0000-00-00")
            If Not IsDate(tempSdate) Then Exit Sub
            Dim Sdate As Date = CDate(tempSdate)
            Dim fDate As Date = Sdate.AddDays(6)
            ' With the default AutoCheck of False, nothing beyond the date check runs, so the call
            ' only fills data when a caller asks for it explicitly.
            If AutoCheck Then
                ' For user type "06" the logged-in user's name becomes the doctor. For any other
                ' type, the doctor is looked up from ADKey.Jinchal and the admission-list date for
                ' Startymd, and type "11" also fills the nurse box with the user's name.
                Select Case LusrR.Bu
                    Case "06" : txtDoctor.Text = LusrR.Name
                    Case Else
                        Dim Ldate As String = FrmLtcDrgMain.GetIbwonListYmd(.Startymd)
                        txtDoctor.Text = doctorNameSeek(.Jinchal, Ldate)
                        If LusrR.Bu = "11" Then txtNurse.Text = LusrR.Name
                End Select
                ' The setup value for keys "00"/"111" is split on commas. Only a third item equal
                ' to "Y" (any case) turns loading off. The UBound check keeps a list with fewer
                ' than three items from raising an index error and leaves loading on in that case.
                Dim SetupValues As String() = Split(ServerSetupRead("00", "111"), ",")
                Dim TreatmentLoad As Boolean = True
                If UBound(SetupValues) >= 2 Then If UCase(SetupValues(2)) = "Y" Then TreatmentLoad = False

                If TreatmentLoad Then
                    ' Treatment records are fetched for four fixed Korean category labels over the
                    ' same Sdate to fDate window that is used for medications.
                    userInfo.JinryoLoad(Sdate, fDate, New String() {"인슐린주사", "행동심리증상", "치매약제", "정맥주사"}, AutoCheck, ADKey)
                    userInfo.InMedLoad(Sdate, fDate, AutoCheck, ADKey)
                End If
                ' Vital-sign matching runs whenever AutoCheck is True, whatever the setup flag
                ' says.
                userInfo.VitalSignData_Matching(.Chart, Sdate, fDate)
            End If
        End With
    End Sub


    ''' <summary>
    ''' Each KeyPress handler forwards to TxtNumeric_Keypress with one fixed set of arguments. Boxes
    ''' that need the same arguments share a handler, so to change a box's limits, move its Handles
    ''' entry to another handler instead of editing a shared call.
    ''' </summary>
    Private Sub txt_n1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtC7d_1.KeyPress, txtK2.KeyPress
        TxtNumeric_Keypress(sender, e, 0, 0, 9)
    End Sub

    ''' <summary>
    ''' Used only by txtG2b_3; its siblings txtG2b_1 and txtG2b_2 use the handler below with 10
    ''' instead of 5.
    ''' </summary>
    Private Sub txtG2b_3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtG2b_3.KeyPress

        TxtNumeric_Keypress(sender, e, 0, 0, 5)
    End Sub

    ''' <summary>
    ''' Same pattern as the handler above but with 1 as the second argument and 9.9 as the last, for
    ''' txtC7b_1 alone.
    ''' </summary>
    Private Sub txt_n1_1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtC7b_1.KeyPress
        TxtNumeric_Keypress(sender, e, 1, 0, 9.9)

    End Sub

    Private Sub txtG2b_12_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtG2b_2.KeyPress, txtG2b_1.KeyPress
        TxtNumeric_Keypress(sender, e, 0, 0, 10)
    End Sub

    Private Sub txt_n2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtC6b_1.KeyPress, txtK1e_2.KeyPress
        TxtNumeric_Keypress(sender, e, 0, 0, 99)

    End Sub

    ''' <summary>
    ''' Pairs 1 with 99.9, the 99 range counterpart of the 9.9 handler.
    ''' </summary>
    Private Sub txt_n2_1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtG1a_1.KeyPress, txtF1a2b_1.KeyPress
        TxtNumeric_Keypress(sender, e, 1, 0, 99.9)

    End Sub

    Private Sub txt_n3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtA9L.KeyPress, txtA9H.KeyPress, txtF1a1b_2.KeyPress, txtF1a1b_1.KeyPress
        TxtNumeric_Keypress(sender, e, 0, 0, 999)
    End Sub

    ''' <summary>
    ''' Pairs 1 with 999.9 for the three boxes sharing the 999 range with a fractional limit.
    ''' </summary>
    Private Sub txt_n3_1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtH23b_1.KeyPress, txtH21b_1.KeyPress, txtK1e_1.KeyPress
        TxtNumeric_Keypress(sender, e, 1, 0, 999.9)
    End Sub

    ''' <summary>
    ''' Keeps at most one of the three G2b boxes positive. The Focused check limits the reaction to
    ''' the box the user is typing in, so the "0" written into the other boxes does not re-enter
    ''' this handler for them. Example: typing 3 into txtG2b_2 sets txtG2b_1 and txtG2b_3 to "0";
    ''' typing 0 leaves them untouched.
    ''' </summary>
    Private Sub txtG2b_123_TextChanged(sender As Object, e As EventArgs) Handles txtG2b_3.TextChanged, txtG2b_2.TextChanged, txtG2b_1.TextChanged
        Dim thisOj As DevComponents.DotNetBar.Controls.TextBoxX = sender

        If thisOj.Focused Then
            Dim ChkTxtG2b() As DevComponents.DotNetBar.Controls.TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX() {txtG2b_1, txtG2b_2, txtG2b_3}
            For n = 0 To UBound(ChkTxtG2b)
                If Val(thisOj.Text) > 0 AndAlso thisOj.Name <> ChkTxtG2b(n).Name Then ChkTxtG2b(n).Text = "0"
            Next
        End If

    End Sub


    ''' <summary>
    ''' Enter on any of these section A inputs is turned into a Tab keystroke, so focus follows the
    ''' form's tab order.
    ''' </summary>
    Private Sub optA5_1_KeyDown(sender As Object, e As KeyEventArgs) Handles optA8_6.KeyDown, optA8_5.KeyDown, optA8_4.KeyDown, optA8_3.KeyDown, optA8_2.KeyDown, optA8_1.KeyDown,
        optA7_7.KeyDown, optA7_6.KeyDown, optA7_5.KeyDown, optA7_4.KeyDown, optA7_3.KeyDown, optA7_2.KeyDown, optA7_1.KeyDown,
        optA5_3.KeyDown, optA5_2.KeyDown, optA5_1.KeyDown,
        SectionA12bCheck8.KeyDown, SectionA12bCheck7.KeyDown, SectionA12bCheck6.KeyDown, SectionA12bCheck5.KeyDown, SectionA12bCheck4.KeyDown, SectionA12bCheck3.KeyDown, SectionA12bCheck2.KeyDown, SectionA12bCheck1.KeyDown,
        optA12a_1.KeyDown, optA12a_2.KeyDown, optA12a_6.KeyDown, optA12a_3.KeyDown, optA12a_5.KeyDown, optA12a_4.KeyDown,
        SectionA14Check.KeyDown, optA13_1.KeyDown, optA13_0.KeyDown,
        optA11_1.KeyDown, optA11_2.KeyDown, optA11_6.KeyDown, optA11_3.KeyDown, optA11_5.KeyDown, optA11_4.KeyDown,
        txtA9L.KeyDown, txtA9H.KeyDown,
        optA10d_0.KeyDown, optA10d_1.KeyDown, optA10c_0.KeyDown, optA10c_1.KeyDown, optA10b_0.KeyDown, optA10b_1.KeyDown, optA10a_0.KeyDown, optA10a_1.KeyDown,
        optA14g_0.KeyDown, optA14g_1.KeyDown, optA14f_0.KeyDown, optA14f_1.KeyDown, optA14e_0.KeyDown, optA14e_1.KeyDown,
        optA14d_0.KeyDown, optA14d_1.KeyDown, optA14c_0.KeyDown, optA14c_1.KeyDown, optA14b_0.KeyDown, optA14b_1.KeyDown
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
    End Sub

    ''' <summary>
    ''' Enter in the nurse box leaves tab A. Focusing SectionB1Panel and then sending Tab puts focus
    ''' on the first tab stop inside that panel rather than on the panel itself.
    ''' </summary>
    Private Sub txtNurse_KeyDown(sender As Object, e As KeyEventArgs) Handles txtNurse.KeyDown
        If e.KeyCode = Keys.Enter Then
            tabPatient.SelectedTab = tabiBC
            SectionB1Panel.Focus()
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Enter becomes Tab within sections B and C; the last C control is handled separately below.
    ''' </summary>
    Private Sub optB1_0_KeyDown(sender As Object, e As KeyEventArgs) Handles optB2_2.KeyDown, optB2_1.KeyDown, optB2_0.KeyDown, optB1_1.KeyDown, optB1_0.KeyDown,
        optC7c_1.KeyDown, optC7a_1.KeyDown, optC7a_0.KeyDown, dtiC7b_2.KeyDown, optC6a_1.KeyDown, optC6a_0.KeyDown,
        optC4_1.KeyDown, optC4_0.KeyDown, optC3_3.KeyDown, optC3_0.KeyDown, optC3_2.KeyDown, optC3_1.KeyDown,
        optC2_3.KeyDown, optC2_0.KeyDown, optC2_2.KeyDown, optC2_1.KeyDown, optC1_2.KeyDown, optC1_0.KeyDown, optC1_1.KeyDown,
        dtiC6b_2.KeyDown, txtC7d_1.KeyDown, txtC7b_1.KeyDown, txtC6b_1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Setting Handled suppresses the grid's own Enter/Tab movement. Below the last row, focus
    ''' moves down one row to column 1. On the last row, focus leaves the grid for the panel that
    ''' follows it. Example: with 10 rows, active row 3 moves to row 4 and active row 9 leaves the
    ''' grid.
    ''' </summary>
    Private Sub spr_DialogKey(sender As Object, e As DialogKeyEventArgs) Handles SpreadD.DialogKey, SpreadC5.DialogKey
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
            Dim thisSpr As FpSpread = CType(sender, FpSpread)
            e.Handled = True
            With thisSpr.Sheets(0)
                If .ActiveRowIndex = .RowCount - 1 Then
                    Select Case thisSpr.Name
                        Case SpreadC5.Name
                            pnlC6.Focus()
                            SendKeys.Send("{tab}")
                        Case SpreadD.Name
                            pnlD11.Focus()
                            SendKeys.Send("{tab}")
                    End Select
                Else
                    .SetActiveCell(.ActiveRowIndex + 1, 1)
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Enter on the last C7 inputs switches to tab DE and focuses the D grid directly, without a
    ''' Tab, so the grid receives the next keystrokes.
    ''' </summary>
    Private Sub optC7c_0_KeyDown(sender As Object, e As KeyEventArgs) Handles optC7c_0.KeyDown, dtiC7d_2.KeyDown
        If e.KeyCode = Keys.Enter Then
            tabPatient.SelectedTab = tabiDE
            SpreadD.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Enter becomes Tab for the D11 and E inputs; E4 is handled separately and moves on to the
    ''' next tab.
    ''' </summary>
    Private Sub optD11_0_KeyDown(sender As Object, e As KeyEventArgs) Handles CheckE3_h.KeyDown, ChkE3_g.KeyDown, ChkE3_f.KeyDown, ChkE3_e.KeyDown, ChkE3_d.KeyDown, ChkE3_c.KeyDown, ChkE3_b.KeyDown, ChkE3_a.KeyDown,
        optE2_3.KeyDown, optE2_2.KeyDown, optE2_1.KeyDown, optE2_0.KeyDown, optE1_3.KeyDown, optE1_2.KeyDown, optE1_1.KeyDown, optE1_0.KeyDown,
        optD11_1.KeyDown, optD11_0.KeyDown, optE4a_1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Enter on optE4a_0 or the E4b number leaves tab DE and starts tab FG at the first F1
    ''' checkbox.
    ''' </summary>
    Private Sub optE4_0_KeyDown(sender As Object, e As KeyEventArgs) Handles optE4a_0.KeyDown, E4bIntegerInput.KeyDown
        If e.KeyCode = Keys.Enter Then
            tabPatient.SelectedTab = tabiFG
            chkF1_a.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter becomes Tab throughout sections F and G except G4, which changes tab.
    ''' </summary>
    Private Sub chkF1_a_KeyDown(sender As Object, e As KeyEventArgs) Handles chkF1_a.KeyDown, optG3b_2.KeyDown, optG3b_1.KeyDown, optG3b_0.KeyDown, optG3a_2.KeyDown, optG3a_1.KeyDown, optG3a_0.KeyDown,
        GroupOneCheckD.KeyDown, GroupOneCheckC.KeyDown, GroupOneCheckB.KeyDown, CheckG1A.KeyDown,
        CheckF2_h.KeyDown, FormTwoCheckG.KeyDown, FormTwoCheckF.KeyDown, FormTwoCheckE.KeyDown, FormTwoCheckD.KeyDown, FormTwoCheckC.KeyDown, FormTwoCheckB.KeyDown, FormTwoCheckA.KeyDown,
        FormOneCheckW.KeyDown, FormOneCheckV.KeyDown, FormOneCheckU.KeyDown, FormOneCheckT.KeyDown, FormOneCheckS.KeyDown, FormOneCheckR.KeyDown, FormOneCheckQ.KeyDown, FormOneCheckP.KeyDown,
        FormOneCheckO.KeyDown, FormOneCheckN.KeyDown, FormOneCheckM.KeyDown, FormOneCheckL.KeyDown, FormOneCheckK.KeyDown, FormOneCheckJ.KeyDown, FormOneCheckI.KeyDown, FormOneCheckH.KeyDown,
        FormOneCheckG.KeyDown, FormOneCheckF.KeyDown, chkF1_e.KeyDown, chkF1_d.KeyDown, chkF1_c.KeyDown, chkF1_b.KeyDown,
        SectionF1DateInput2.KeyDown, optF1a2a_1.KeyDown, optF1a2a_0.KeyDown, optF1a1a_1.KeyDown, optF1a1a_0.KeyDown,
        CheckF1_ab.KeyDown, chkF1_aa.KeyDown, chkF1_z.KeyDown, chkF1_y.KeyDown, chkF1_x.KeyDown,
        optG2a_2.KeyDown, optG2a_0.KeyDown, optG2a_1.KeyDown, CheckG1_f.KeyDown, chkG1_e.KeyDown, optG1a2_1.KeyDown, optG1a2_0.KeyDown,
        txtG2b_3.KeyDown, txtG2b_2.KeyDown, txtG2b_1.KeyDown, txtG1a_1.KeyDown, txtF1a2b_1.KeyDown, txtF1a1b_2.KeyDown, txtF1a1b_1.KeyDown,
        optG2c2_1.KeyDown, optG2c2_0.KeyDown, optG2c1_1.KeyDown, optG2c1_0.KeyDown, G1aIntegerInput.KeyDown
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
    End Sub

    ''' <summary>
    ''' Enter on G4 moves to tab HI and tabs into the first stop inside Group1Panel.
    ''' </summary>
    Private Sub optG4_0_KeyDown(sender As Object, e As KeyEventArgs) Handles optG4_1.KeyDown, optG4_0.KeyDown
        If e.KeyCode = Keys.Enter Then
            tabPatient.SelectedTab = tabiHI
            Group1Panel.Focus()
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub optH1_0_KeyDown(sender As Object, e As KeyEventArgs) Handles CheckI5_g.KeyDown, chkI5_f.KeyDown, chkI5e_2.KeyDown, chkI5e_1.KeyDown, chkI5_e.KeyDown, chkI5d_2.KeyDown, chkI5d_1.KeyDown,
        chkI5_d.KeyDown, chkI5_c.KeyDown, chkI5_b.KeyDown, chkI5_a.KeyDown,
        CheckI4_e.KeyDown, chkI4_d.KeyDown, chkI4_c.KeyDown, chkI4_b.KeyDown, chkI4_a.KeyDown,
        optI3_2.KeyDown, optI3_1.KeyDown, optI3_0.KeyDown, dtiI2b.KeyDown, optI2a_1.KeyDown, optI2a_0.KeyDown,
        optH4b_5.KeyDown, optH4b_0.KeyDown, optH4b_4.KeyDown, optH4b_1.KeyDown, optH4b_3.KeyDown, optH4b_2.KeyDown,
        optH4a_4.KeyDown, optH4a_0.KeyDown, optH4a_3.KeyDown, optH4a_1.KeyDown, optH4a_2.KeyDown,
        optH3b1_1.KeyDown, optH3b1_0.KeyDown, optH3a_1.KeyDown, optH3a_0.KeyDown,
        H23bDateTimeInput.KeyDown, optH23a_1.KeyDown, optH23a_0.KeyDown, optH22_2.KeyDown, optH22_0.KeyDown, optH22_1.KeyDown,
        optH21a_1.KeyDown, optH21a_0.KeyDown, optH1_1.KeyDown, optH1_0.KeyDown,
        H21bDateTimeInput.KeyDown, txtH23b_1.KeyDown, txtH21b_1.KeyDown, H3bInput.KeyDown
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
    End Sub

    ''' <summary>
    ''' Enter on the last I5 checkbox moves to tab JK and tabs into pnlJ1.
    ''' </summary>
    Private Sub chkI5_h_KeyDown(sender As Object, e As KeyEventArgs) Handles CheckI5_h.KeyDown
        If e.KeyCode = Keys.Enter Then
            tabPatient.SelectedTab = tabiJK
            pnlJ1.Focus()
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Unlike the D and C5 grids, this grid is walked cell by cell: Enter is swallowed and replaced
    ''' with Tab, which the grid then handles itself. Only at the bottom-right cell is focus first
    ''' moved to Group2aPanel, so the Tab lands after the grid. Example: with 3 rows and 2 columns,
    ''' Enter at row 2, column 1 leaves the grid.
    ''' </summary>
    Private Sub sprI1_DialogKey(sender As Object, e As DialogKeyEventArgs) Handles SpreadI1.DialogKey
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            With SpreadI1.ActiveSheet
                Dim sprLastRow As Integer = .RowCount - 1
                Dim sprLastCol As Integer = .ColumnCount - 1
                If .ActiveRowIndex = sprLastRow AndAlso .ActiveColumnIndex = sprLastCol Then
                    Group2aPanel.Focus()
                    SendKeys.Send("{tab}")
                Else
                    SendKeys.Send("{tab}")
                End If
            End With

        End If
    End Sub

    ''' <summary>
    ''' Enter becomes Tab for the J and K inputs except K2, which closes the cycle.
    ''' </summary>
    Private Sub optJ1_0_KeyDown(sender As Object, e As KeyEventArgs) Handles CheckK1_k.KeyDown, ChecklistK1ItemJ.KeyDown, ChecklistK1ItemI.KeyDown, ChecklistK1ItemH.KeyDown, ChecklistK1ItemG.KeyDown, ChecklistK1ItemF.KeyDown,
        ChecklistK1ItemE.KeyDown, ChecklistK1ItemD.KeyDown, ChecklistK1ItemC.KeyDown, ChecklistK1ItemB.KeyDown, ChecklistK1ItemA.KeyDown,
        optK1i2_1.KeyDown, optK1i2_0.KeyDown, optK1i1_1.KeyDown, optK1i1_0.KeyDown,
        optJ4_4.KeyDown, optJ4_3.KeyDown, optJ4_2.KeyDown, optJ4_1.KeyDown, optJ4_0.KeyDown,
        optJ3_1.KeyDown, optJ3_0.KeyDown, optJ2_1.KeyDown, optJ2_0.KeyDown, optJ1_2.KeyDown, optJ1_1.KeyDown, optJ1_0.KeyDown,
        txtK1e_2.KeyDown, txtK1e_1.KeyDown, K1aIntegerInput.KeyDown
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{tab}")
    End Sub

    ''' <summary>
    ''' Enter in K2 wraps back to tab A and the nurse box, so Enter navigation loops through all
    ''' tabs.
    ''' </summary>
    Private Sub txtK2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtK2.KeyDown
        If e.KeyCode = Keys.Enter Then
            tabPatient.SelectedTab = tabiA
            txtNurse.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Unchecking the previous radio also raises this event; only the newly checked one goes on, so
    ''' GubunEnabled runs once per change.
    ''' </summary>
    Private Sub optA5_0_CheckedChanged(sender As Object, e As EventArgs) Handles optA5_3.CheckedChanged, optA5_2.CheckedChanged, optA5_1.CheckedChanged
        If sender.Checked = False Then Exit Sub
        GubunEnabled(optA5_1.Checked)
    End Sub

    ''' <summary>
    ''' A7, A8, A11 and A12a are reset to fixed choices before the panels are enabled or disabled,
    ''' so switching A5 either way discards earlier answers. A10 and A14 are only enabled or
    ''' disabled, and their values are kept. A11CheckedEvent then recomputes A12 and A13 from the
    ''' reset A11 choice.
    ''' </summary>
    Private Sub GubunEnabled(tEnable As Boolean)
        optA7_7.Checked = True
        optA8_6.Checked = True
        optA11_1.Checked = True
        optA12a_6.Checked = True
        SectionA7Panel.Enabled = tEnable
        SectionA8Panel.Enabled = tEnable
        pnlA10.Enabled = tEnable
        SectionA11Panel.Enabled = tEnable
        A11CheckedEvent()
        pnlA14.Enabled = tEnable
    End Sub

    ''' <summary>
    ''' Applies the same A12 and A13 rules as A11CheckedEvent, after calling it. When A12 is
    ''' unavailable, this handler also empties pnlA12b through Func.ControlsClear, which
    ''' A11CheckedEvent does not do. A12 is open only for optA5_1 with optA11_5, and A13 only for
    ''' optA5_1 with optA11_2 or optA11_4.
    ''' </summary>
    Private Sub optA11_CheckedChanged(sender As Object, e As EventArgs) Handles optA11_1.CheckedChanged, optA11_2.CheckedChanged, optA11_6.CheckedChanged, optA11_3.CheckedChanged, optA11_5.CheckedChanged, optA11_4.CheckedChanged
        If sender.Checked = False Then Exit Sub
        A11CheckedEvent()
        If optA5_1.Checked And optA11_5.Checked Then
            SectionA12aPanel.Enabled = True
            pnlA12b.Enabled = True
        Else
            Func.ControlsClear(pnlA12b)
            optA12a_6.Checked = True
            SectionA12aPanel.Enabled = False
            pnlA12b.Enabled = False
        End If

        If (optA5_1.Checked And (optA11_2.Checked Or optA11_4.Checked)) Then
            SectionA13Panel.Enabled = True
        Else
            optA13_0.Checked = True
            SectionA13Panel.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Shared rule for the A12 and A13 panels. When a panel is closed, its radio choice goes back
    ''' to optA12a_6 or optA13_0, so a disabled section never keeps a non-default answer.
    ''' </summary>
    Private Sub A11CheckedEvent()
        If optA5_1.Checked And optA11_5.Checked Then
            SectionA12aPanel.Enabled = True
            pnlA12b.Enabled = True
        Else
            optA12a_6.Checked = True
            SectionA12aPanel.Enabled = False
            pnlA12b.Enabled = False
        End If

        If (optA5_1.Checked And (optA11_2.Checked Or optA11_4.Checked)) Then
            SectionA13Panel.Enabled = True
        Else
            optA13_0.Checked = True
            SectionA13Panel.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Checking A14 forces b through g to their _0 choice and locks them. Unchecking only unlocks
    ''' them, and the earlier answers are not restored.
    ''' </summary>
    Private Sub chkA14_a_CheckedChanged(sender As Object, e As EventArgs) Handles SectionA14Check.CheckedChanged
        If SectionA14Check.Checked = True Then
            optA14b_0.Checked = True
            optA14c_0.Checked = True
            optA14d_0.Checked = True
            optA14e_0.Checked = True
            optA14f_0.Checked = True
            optA14g_0.Checked = True
            pnlA14b.Enabled = False
            pnlA14c.Enabled = False
            pnlA14d.Enabled = False
            pnlA14e.Enabled = False
            pnlA14f.Enabled = False
            pnlA14g.Enabled = False
        Else
            pnlA14b.Enabled = True
            pnlA14c.Enabled = True
            pnlA14d.Enabled = True
            pnlA14e.Enabled = True
            pnlA14f.Enabled = True
            pnlA14g.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The FormLoadChk guard keeps stored values from being wiped while data loads. The lambda
    ''' resets B2 and the C1–C7 radios to their _0 choices whether it enables or disables. SpreadC5
    ''' is only enabled or disabled, and its cells are not reset. A user-driven choice of optB1_1
    ''' skips the disabled B/C sections by jumping to tab DE.
    ''' </summary>
    Private Sub optB1_CheckedChanged(sender As Object, e As EventArgs) Handles optB1_1.CheckedChanged, optB1_0.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub
        Dim SetSectionBCEnabled As Action(Of Boolean) = Sub(tEnabled As Boolean)
                                              SectionB2Panel.Enabled = tEnabled
                                              optB2_0.Checked = True

                                              pnlC1.Enabled = tEnabled
                                              optC1_0.Checked = True
                                              pnlC2.Enabled = tEnabled
                                              optC2_0.Checked = True
                                              pnlC3.Enabled = tEnabled
                                              optC3_0.Checked = True
                                              pnlC4.Enabled = tEnabled
                                              optC4_0.Checked = True
                                              SpreadC5.Enabled = tEnabled
                                              pnlC6.Enabled = tEnabled
                                              optC6a_0.Checked = True
                                              pnlC7a.Enabled = tEnabled
                                              optC7a_0.Checked = True
                                              pnlC7c.Enabled = tEnabled
                                              optC7c_0.Checked = True
                                          End Sub
        Select Case sender.Name
            Case optB1_0.Name
                SetSectionBCEnabled.Invoke(True)
            Case optB1_1.Name
                SetSectionBCEnabled.Invoke(False)
                If sender.Focused Then tabPatient.SelectedTab = tabiDE
        End Select
    End Sub

    ''' <summary>
    ''' The parameter is plain EventArgs, so any key pressed on optB1_1, not only Enter, switches to
    ''' tab DE.
    ''' </summary>
    Private Sub optB1_1_KeyDown(sender As Object, e As EventArgs) Handles optB1_1.KeyDown
        tabPatient.SelectedTab = tabiDE

    End Sub

    ''' <summary>
    ''' Grid button clicks are handed to Func.SpreadCheck with the clicked row and column.
    ''' </summary>
    Private Sub sprC5_ButtonClicked(sender As Object, e As EditorNotifyEventArgs) Handles SpreadC5.ButtonClicked
        Dim thisSpr As FpSpread = CType(sender, FpSpread)
        Func.SpreadCheck(thisSpr, e.Row, e.Column)
    End Sub

    ''' <summary>
    ''' The _0 choice clears and disables the paired C6b number and date. Any other choice only
    ''' re-enables them, leaving them empty until the user refills them.
    ''' </summary>
    Private Sub optC6a_CheckedChanged(sender As Object, e As EventArgs) Handles optC6a_1.CheckedChanged, optC6a_0.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub
        With dtiC6b_2
            If optC6a_0.Checked Then
                txtC6b_1.Text = Nothing
                txtC6b_1.Enabled = False
                .Value = Nothing
                .Enabled = False
            Else
                txtC6b_1.Enabled = True
                .Enabled = True
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same clear-and-disable pattern for the C7b number and date, driven by C7a.
    ''' </summary>
    Private Sub optC7a_0_CheckedChanged(sender As Object, e As EventArgs) Handles optC7a_1.CheckedChanged, optC7a_0.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub
        With dtiC7b_2
            If optC7a_0.Checked Then
                txtC7b_1.Text = Nothing
                txtC7b_1.Enabled = False
                .Value = Nothing
                .Enabled = False
            Else
                txtC7b_1.Enabled = True
                .Enabled = True
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same pattern for the C7d number and date, driven by C7c.
    ''' </summary>
    Private Sub optC7c_0_CheckedChanged(sender As Object, e As EventArgs) Handles optC7c_1.CheckedChanged, optC7c_0.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub
        With dtiC7d_2
            If optC7c_0.Checked Then
                txtC7d_1.Text = Nothing
                txtC7d_1.Enabled = False
                .Value = Nothing
                .Enabled = False
            Else
                txtC7d_1.Enabled = True
                .Enabled = True
            End If
        End With
    End Sub

    ''' <summary>
    ''' After SpreadCheck updates the clicked cell, the ADL figures are recomputed, so the totals
    ''' always reflect the current grid.
    ''' </summary>
    Private Sub sprD_ButtonClicked(sender As Object, e As EditorNotifyEventArgs) Handles SpreadD.ButtonClicked
        Dim thisSpr As FpSpread = CType(sender, FpSpread)
        Func.SpreadCheck(thisSpr, e.Row, e.Column)
        ADLSet()
    End Sub


    ''' <summary>
    ''' New Integer(10) creates indices 0–10. Index 0 is left at zero, and item i reads grid row
    ''' i-1, column 1, so d(1) through d(10) are rows 0 through 9.
    ''' </summary>
    Private Sub ADLSet()
        Dim ADL As Integer() = New Integer(10) {}
        For i = 1 To 10
            ADL(i) = Func.SpreadValue(SpreadD, i - 1, 1, 6)
        Next
        SetAdlTextBoxes(ADL)
    End Sub

    ''' <summary>
    ''' newADLGaesan receives items 5, 6, 8 and 10, which are grid rows 4, 5, 7 and 9. GetAdlSum
    ''' receives the whole array, including the unused index 0.
    ''' </summary>
    Private Sub SetAdlTextBoxes(d As Integer())
        txtADL.Text = newADLGaesan(
                            {d(5), d(6), d(8), d(10)})
        txtADLSum.Text = GetAdlSum(d)
    End Sub

    ''' <summary>
    ''' Func.ChkBoxEvent gets the sender and its eight-box group. Only the box whose Tag is "G" (any
    ''' case) also toggles the E3g panel and label, and refreshes the label's period text.
    ''' </summary>
    Private Sub ChkE3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckE3_h.CheckedChanged, ChkE3_g.CheckedChanged, ChkE3_f.CheckedChanged, ChkE3_e.CheckedChanged, ChkE3_d.CheckedChanged, ChkE3_c.CheckedChanged, ChkE3_b.CheckedChanged, ChkE3_a.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        Func.ChkBoxEvent(sender, New CheckBox() {ChkE3_a, ChkE3_b, ChkE3_c, ChkE3_d, ChkE3_e, ChkE3_f, ChkE3_g, CheckE3_h})

        Select Case UCase(sender.tag)
            Case "G"
                E3gPanel.Enabled = ChkE3_g.Checked
                E3gTitleLabel.Visible = ChkE3_g.Checked
                E3gTermSetting()
        End Select

    End Sub

    ''' <summary>
    ''' The label shows ADKey.prevMonthStart up to the main form's date picker value. Both pass
    ''' through Val and the "0000년 00월 00일" mask, so yyyyMMdd digits get Korean year, month and day
    ''' markers. A blank prevMonthStart leaves the label text unchanged.
    ''' </summary>
    Sub E3gTermSetting()
        With ADKey
            If Trim(.prevMonthStart) <> "" Then
                Dim tWdate As String = Format(_mainForm.dtpYmd.Value, "yyyyMMdd")
                E3gTitleLabel.Text = " ( 조회기간 : " & Format(Val(.prevMonthStart), "0000년 00월 00일") & " ~ " & Format(Val(tWdate), "0000년 00월 00일") & "까지 ) "
            End If
        End With
    End Sub

    ''' <summary>
    ''' Unchecking optE4a_1 disables E4b and zeroes it, so no stale count remains behind a disabled
    ''' box.
    ''' </summary>
    Private Sub optE4a_1_CheckedChanged(sender As Object, e As EventArgs) Handles optE4a_1.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        E4bIntegerInput.Enabled = optE4a_1.Checked
        If optE4a_1.Checked = False Then E4bIntegerInput.Value = 0
    End Sub

    ''' <summary>
    ''' Every change in the 28-box F1 group goes to Func.ChkBoxEvent. Only chkF1_a continues: it
    ''' opens the F1a1a and F1a2a panels, and when cleared it resets them to their _0 choices before
    ''' locking them.
    ''' </summary>
    Private Sub chkF1_CheckedChanged(sender As Object, e As EventArgs) Handles chkF1_a.CheckedChanged, FormOneCheckW.CheckedChanged, FormOneCheckV.CheckedChanged, FormOneCheckU.CheckedChanged, FormOneCheckT.CheckedChanged,
        FormOneCheckS.CheckedChanged, FormOneCheckR.CheckedChanged, FormOneCheckQ.CheckedChanged, FormOneCheckP.CheckedChanged, FormOneCheckO.CheckedChanged, FormOneCheckN.CheckedChanged,
        FormOneCheckM.CheckedChanged, FormOneCheckL.CheckedChanged, FormOneCheckK.CheckedChanged, FormOneCheckJ.CheckedChanged, FormOneCheckI.CheckedChanged, FormOneCheckH.CheckedChanged,
        FormOneCheckG.CheckedChanged, FormOneCheckF.CheckedChanged, chkF1_e.CheckedChanged, chkF1_d.CheckedChanged, chkF1_c.CheckedChanged, chkF1_b.CheckedChanged,
        CheckF1_ab.CheckedChanged, chkF1_aa.CheckedChanged, chkF1_z.CheckedChanged, chkF1_y.CheckedChanged, chkF1_x.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        Func.ChkBoxEvent(sender, New CheckBox() {chkF1_a, chkF1_b, chkF1_c, chkF1_d, chkF1_e, FormOneCheckF, FormOneCheckG, FormOneCheckH, FormOneCheckI, FormOneCheckJ, FormOneCheckK, FormOneCheckL, FormOneCheckM, FormOneCheckN, FormOneCheckO, FormOneCheckP, FormOneCheckQ, FormOneCheckR, FormOneCheckS, FormOneCheckT, FormOneCheckU, FormOneCheckV, FormOneCheckW, chkF1_x, chkF1_y, chkF1_z, chkF1_aa, CheckF1_ab})
        If sender.Name <> chkF1_a.Name Then Exit Sub
        If chkF1_a.Checked Then
            pnlF1a1a.Enabled = True
            pnlF1a2a.Enabled = True
        Else
            optF1a1a_0.Checked = True
            optF1a2a_0.Checked = True
            pnlF1a1a.Enabled = False
            pnlF1a2a.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' optF1a1a_0 empties and disables both F1a1b boxes; the other choice re-enables them empty.
    ''' </summary>
    Private Sub optF1a1a_CheckedChanged(sender As Object, e As EventArgs) Handles optF1a1a_1.CheckedChanged, optF1a1a_0.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub

        If optF1a1a_0.Checked Then
            txtF1a1b_1.Text = Nothing
            txtF1a1b_2.Text = Nothing
            txtF1a1b_1.Enabled = False
            txtF1a1b_2.Enabled = False
        Else
            txtF1a1b_1.Enabled = True
            txtF1a1b_2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same clear-and-disable pattern for the F1a2b number and date. When the user clicked
    ''' optF1a2a_1, focus jumps straight to the number box.
    ''' </summary>
    Private Sub optF1a2a_CheckedChanged(sender As Object, e As EventArgs) Handles optF1a2a_1.CheckedChanged, optF1a2a_0.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub
        If optF1a2a_0.Checked Then
            txtF1a2b_1.Text = Nothing
            SectionF1DateInput2.Value = Nothing
            txtF1a2b_1.Enabled = False
            SectionF1DateInput2.Enabled = False
        Else
            txtF1a2b_1.Enabled = True
            SectionF1DateInput2.Enabled = True
            If optF1a2a_1.Focused Then txtF1a2b_1.Focus()

        End If
    End Sub

    ''' <summary>
    ''' F2 only needs the group handling in Func.ChkBoxEvent; no panels depend on it here.
    ''' </summary>
    Private Sub chkF2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckF2_h.CheckedChanged, FormTwoCheckG.CheckedChanged, FormTwoCheckF.CheckedChanged, FormTwoCheckE.CheckedChanged, FormTwoCheckD.CheckedChanged, FormTwoCheckC.CheckedChanged, FormTwoCheckB.CheckedChanged, FormTwoCheckA.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        Func.ChkBoxEvent(sender, New CheckBox() {FormTwoCheckA, FormTwoCheckB, FormTwoCheckC, FormTwoCheckD, FormTwoCheckE, FormTwoCheckF, FormTwoCheckG, CheckF2_h})
    End Sub

    ''' <summary>
    ''' After the group handling, CheckG1A's state enables or disables all three G1a inputs on every
    ''' G1 change. Clearing CheckG1A empties txtG1a_1 and resets the G1a2 radio to _0.
    ''' </summary>
    Private Sub chkG1_CheckedChanged(sender As Object, e As EventArgs) Handles GroupOneCheckD.CheckedChanged, GroupOneCheckC.CheckedChanged, GroupOneCheckB.CheckedChanged, CheckG1A.CheckedChanged, CheckG1_f.CheckedChanged, chkG1_e.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        Func.ChkBoxEvent(sender, New CheckBox() {CheckG1A, GroupOneCheckB, GroupOneCheckC, GroupOneCheckD, chkG1_e, CheckG1_f})
        Dim tEnabled As Boolean = CheckG1A.Checked
        G1aIntegerInput.Enabled = tEnabled
        txtG1a_1.Enabled = tEnabled
        pnlG1a_2.Enabled = tEnabled

        If CheckG1A.Checked Then
            If CheckG1A.Focused Then txtG1a_1.Focus()
        Else
            txtG1a_1.Text = Nothing
            optG1a2_0.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' optG2a_0 disables the G2b boxes and both G2c panels. The empty first Case leaves values
    ''' alone when _1 or _2 is checked. Otherwise the G2b text is cleared and both G2c radios go
    ''' back to _0.
    ''' </summary>
    Private Sub optG2a_0_CheckedChanged(sender As Object, e As EventArgs) Handles optG2a_2.CheckedChanged, optG2a_0.CheckedChanged, optG2a_1.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub

        G2c1Panel.Enabled = Not optG2a_0.Checked
        G2c2Panel.Enabled = Not optG2a_0.Checked

        txtG2b_1.Enabled = Not optG2a_0.Checked
        txtG2b_2.Enabled = Not optG2a_0.Checked
        txtG2b_3.Enabled = Not optG2a_0.Checked
        Select Case True
            Case optG2a_1.Checked, optG2a_2.Checked
            Case Else
                txtG2b_1.Text = Nothing
                txtG2b_2.Text = Nothing
                txtG2b_3.Text = Nothing
                optG2c1_0.Checked = True
                optG2c2_0.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' optH21a_0 empties and disables the H21b number and date; the other choice re-enables them.
    ''' </summary>
    Private Sub optH21a_1_CheckedChanged(sender As Object, e As EventArgs) Handles optH21a_1.CheckedChanged, optH21a_0.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub
        If optH21a_0.Checked Then
            txtH21b_1.Text = Nothing
            txtH21b_1.Enabled = False
            H21bDateTimeInput.Value = Nothing
            H21bDateTimeInput.Enabled = False
        Else
            txtH21b_1.Enabled = True
            H21bDateTimeInput.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the H23b number and date, driven by H23a.
    ''' </summary>
    Private Sub optH23a_1_CheckedChanged(sender As Object, e As EventArgs) Handles optH23a_1.CheckedChanged, optH23a_0.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub
        If optH23a_0.Checked Then
            txtH23b_1.Text = Nothing
            txtH23b_1.Enabled = False
            H23bDateTimeInput.Value = Nothing
            H23bDateTimeInput.Enabled = False
        Else
            txtH23b_1.Enabled = True
            H23bDateTimeInput.Enabled = True
        End If
    End Sub

End Class
End Namespace
