' Manages input on the patient evaluation form held in this user control: auto-filling staff names
' and loading clinical data for a seven-day window, limiting numeric keystrokes, and turning Enter
' into Tab, which in some places also switches tabs. Most CheckedChanged handlers enable or
' disable dependent panels and reset their answers to a default option, usually the "_0" one, so a
' later question cannot hold a value its parent answer rules out. Resetting an option often raises
' that option's own handler, so changes cascade, for example B1 to C6a to the C6b inputs. Many
' handlers return while FormLoadChk is False, so values set during loading skip these resets. The
' A5, A11, A14 and G2b handlers have no such guard.
Imports cspModCommon

Namespace dalnoRen
Partial Public Class 환자평가표091
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Builds a window from ADKey.Startymd through six days later, seven calendar days inclusive.
    ''' With AutoCheck left at its default of False, the method only checks the date and returns
    ''' without changing anything. With True, it fills the staff name boxes and then asks userInfo
    ''' to load records for that window.
    ''' </summary>
    Public Sub AutoDataSetting(Optional AutoCheck As Boolean = False) Implements ILtcDrgFuns.AutoDataSetting
        Dim FirstDay As Date
        Dim StartDate As String
        Dim EndDate As Date

        ' Val turns the stored key into a number, and the "0000-00-00" pattern inserts dashes so
        ' an eight-digit yyyymmdd value becomes text that IsDate and CDate can parse.
        StartDate = Format(Val(ADKey.Startymd), "0000-00-00")
        ' An unparseable start date ends the method before any field is touched, so no partial
        ' auto-fill happens.
        If Not IsDate(StartDate) Then Return

        FirstDay = CDate(StartDate)
        EndDate = FirstDay.AddDays(6)

        If AutoCheck Then
            Dim SetupValues() As String

            ' Two user-type codes are handled. For "06" the logged-in user's own name goes into
            ' txtDoctor. For any other code the name is looked up from ADKey.Jinchal and the date
            ' returned by GetIbwonListYmd. For "11" the user's name also goes into txtNurse.
            Select Case LusrR.Bu
                Case "06"
                    txtDoctor.Text = LusrR.Name '입력 간호사가 의사인 경우..
                Case Else
                    Dim pDate As String = FrmLtcDrgMain.GetIbwonListYmd(ADKey.Startymd) '환자평가표기준일 시작일/입원시작일 바인딩
                    txtDoctor.Text = doctorNameSeek(ADKey.Jinchal, pDate)
                    If LusrR.Bu = "11" Then
                        txtNurse.Text = LusrR.Name '입력 간호사가 간호사인 경우..
                    End If
            End Select

            ' The server setup value for keys "00" and "111" is read as a comma-separated list.
            ' Only its third field, index 2, is used here.
            SetupValues = Split(cspModCommon.modCommon.ServerSetupRead("00", "111"), ",")
            Dim jinryo As Boolean = True

            ' With fewer than three fields, jinryo stays True and both loads run. A third field
            ' equal to "Y" in either case, such as "a,b,y", turns them off.
            If UBound(SetupValues) >= 2 Then
                If UCase(SetupValues(2)) = "Y" Then
                    jinryo = False
                End If
            End If

            If jinryo = True Then
                ' The four category names are passed as fixed strings, along with the window
                ' bounds, AutoCheck and the whole ADKey.
                userInfo.JinryoLoad(FirstDay, EndDate, {"인슐린주사", "행동심리증상", "치매약제", "정맥주사"}, AutoCheck, ADKey)
                userInfo.InMedLoad(FirstDay, EndDate, AutoCheck, ADKey)
            End If
            ' Vital-sign matching runs whenever AutoCheck is True, whatever the setup flag says,
            ' and it uses only the chart key and the window.
            userInfo.VitalSignData_Matching(ADKey.Chart, FirstDay, EndDate)
        End If
    End Sub

    ''' <summary>
    ''' Each of the KeyPress handlers below only passes its boxes to TxtNumeric_Keypress with three
    ''' numbers. The handlers whose last number has one decimal place, such as 9.9 or 999.9, pass 1
    ''' as the first number; the others pass 0.
    ''' </summary>
    Private Sub txt_n1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtC7d_1.KeyPress, txtK2.KeyPress
        modCommon.TxtNumeric_Keypress(sender, e, 0, 0, 9)
    End Sub

    Private Sub txtG2b_3_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtG2b_3.KeyPress
        modCommon.TxtNumeric_Keypress(sender, e, 0, 0, 5)
    End Sub

    Private Sub txt_n1_1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtC7b_1.KeyPress
        modCommon.TxtNumeric_Keypress(sender, e, 1, 0, 9.9)
    End Sub

    Private Sub txtG2b_12_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtG2b_2.KeyPress, txtG2b_1.KeyPress
        modCommon.TxtNumeric_Keypress(sender, e, 0, 0, 10)
    End Sub

    Private Sub txt_n2_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtC6b_1.KeyPress, txtK1e_2.KeyPress
        modCommon.TxtNumeric_Keypress(sender, e, 0, 0, 99)
    End Sub

    Private Sub txt_n2_1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtG1a_1.KeyPress, txtF1a2b_1.KeyPress
        modCommon.TxtNumeric_Keypress(sender, e, 1, 0, 99.9)
    End Sub

    Private Sub txt_n3_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtA9L.KeyPress, txtA9H.KeyPress, txtF1a1b_2.KeyPress, txtF1a1b_1.KeyPress
        modCommon.TxtNumeric_Keypress(sender, e, 0, 0, 999)
    End Sub

    Private Sub txt_n3_1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtH23b_1.KeyPress, txtH21b_1.KeyPress, txtK1e_1.KeyPress
        modCommon.TxtNumeric_Keypress(sender, e, 1, 0, 999.9)
    End Sub

    ''' <summary>
    ''' Keeps the three G2b boxes mutually exclusive. When the user types a value above zero into
    ''' one box, the other two are set to "0". For example, typing 3 into txtG2b_2 writes "0" into
    ''' txtG2b_1 and txtG2b_3. Typing 0, or clearing the box so Val gives 0, leaves the other boxes
    ''' alone.
    ''' </summary>
    Private Sub txtG2b_123_TextChanged(ByVal sender As System.Object, e As EventArgs) Handles txtG2b_3.TextChanged, txtG2b_2.TextChanged, txtG2b_1.TextChanged
        Dim ctl As DevComponents.DotNetBar.Controls.TextBoxX, I As Integer
        Dim g2bBoxes() As DevComponents.DotNetBar.Controls.TextBoxX

        ctl = sender
        ' Only the box the user is typing in acts. The "0" written into the other boxes raises
        ' their TextChanged too, but they are not focused, so they return here instead of zeroing
        ' the box being edited.
        If ctl.Focused = False Then Exit Sub

        g2bBoxes = New DevComponents.DotNetBar.Controls.TextBoxX() {txtG2b_1, txtG2b_2, txtG2b_3}

        For I = 0 To UBound(g2bBoxes)
            If Val(ctl.Text) > 0 AndAlso ctl.Name <> g2bBoxes(I).Name Then g2bBoxes(I).Text = "0"
        Next I
    End Sub

    ''' <summary>
    ''' Pressing Enter on any section A control acts like Tab, so the next control in tab order
    ''' receives focus.
    ''' </summary>
    Private Sub optA5_1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles optA8_6.KeyDown, optA8_5.KeyDown, optA8_4.KeyDown, optA8_3.KeyDown, optA8_2.KeyDown, optA8_1.KeyDown, optA7_7.KeyDown, optA7_6.KeyDown, optA7_5.KeyDown, optA7_4.KeyDown, optA7_3.KeyDown, optA7_2.KeyDown, optA7_1.KeyDown, optA5_3.KeyDown, optA5_2.KeyDown, optA5_1.KeyDown, chkA12b_8.KeyDown, chkA12b_7.KeyDown, chkA12b_6.KeyDown, chkA12b_5.KeyDown, chkA12b_4.KeyDown, chkA12b_3.KeyDown, chkA12b_2.KeyDown, chkA12b_1.KeyDown, optA12a_1.KeyDown, optA12a_2.KeyDown, optA12a_6.KeyDown, optA12a_3.KeyDown, optA12a_5.KeyDown, optA12a_4.KeyDown, chkA14_a.KeyDown, optA13_1.KeyDown, optA13_0.KeyDown, optA11_1.KeyDown, optA11_2.KeyDown, optA11_6.KeyDown, optA11_3.KeyDown, optA11_5.KeyDown, optA11_4.KeyDown, txtA9L.KeyDown, txtA9H.KeyDown, optA10d_0.KeyDown, optA10d_1.KeyDown, optA10c_0.KeyDown, optA10c_1.KeyDown, optA10b_0.KeyDown, optA10b_1.KeyDown, optA10a_0.KeyDown, optA10a_1.KeyDown, optA14g_0.KeyDown, optA14g_1.KeyDown, optA14f_0.KeyDown, optA14f_1.KeyDown, optA14e_0.KeyDown, optA14e_1.KeyDown, optA14d_0.KeyDown, optA14d_1.KeyDown, optA14c_0.KeyDown, optA14c_1.KeyDown, optA14b_0.KeyDown, optA14b_1.KeyDown
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Enter on txtNurse moves to the B/C tab. The tab is selected first so pnlB1 is on screen when
    ''' it takes focus, and the Tab sent afterwards moves on from that panel to the next control in
    ''' tab order.
    ''' </summary>
    Private Sub txtNurse_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtNurse.KeyDown
        If e.KeyCode = Keys.Enter Then
            tabPatient.SelectedTab = tabiBC
            pnlB1.Focus()

            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub optB1_0_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles optB2_2.KeyDown, optB2_1.KeyDown, optB2_0.KeyDown, optB1_1.KeyDown, optB1_0.KeyDown, optC7c_1.KeyDown, optC7a_1.KeyDown, optC7a_0.KeyDown, dtiC7b_2.KeyDown, optC6a_1.KeyDown, optC6a_0.KeyDown, optC4_1.KeyDown, optC4_0.KeyDown, optC3_3.KeyDown, optC3_0.KeyDown, optC3_2.KeyDown, optC3_1.KeyDown, optC2_3.KeyDown, optC2_0.KeyDown, optC2_2.KeyDown, optC2_1.KeyDown, optC1_2.KeyDown, optC1_0.KeyDown, optC1_1.KeyDown, dtiC6b_2.KeyDown, txtC7d_1.KeyDown, txtC7b_1.KeyDown, txtC6b_1.KeyDown
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Enter and Tab inside sprC5 or DetailSpread move down one row to column 1, whichever column
    ''' was active. For example, Enter in row 2, column 3 of a five-row sheet activates row 3,
    ''' column 1. On the last row, focus leaves the grid instead: to pnlC6 from sprC5, or to pnlD11
    ''' from DetailSpread, followed by a Tab.
    ''' </summary>
    Private Sub spr_DialogKey(sender As Object, e As FarPoint.Win.Spread.DialogKeyEventArgs) Handles DetailSpread.DialogKey, sprC5.DialogKey
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
            Dim mSpr As FarPoint.Win.Spread.FpSpread = sender
            Dim mSheet As FarPoint.Win.Spread.SheetView

            ' Marking the key handled stops the grid's own Enter/Tab navigation, so only the
            ' movement coded below happens.
            e.Handled = True
            mSheet = mSpr.Sheets(0)

            If mSheet.ActiveRowIndex = mSheet.RowCount - 1 Then
                Select Case mSpr.Name
                    Case sprC5.Name
                        pnlC6.Focus()
                        System.Windows.Forms.SendKeys.Send("{tab}")
                    Case DetailSpread.Name
                        pnlD11.Focus()
                        System.Windows.Forms.SendKeys.Send("{tab}")
                End Select
            Else
                mSheet.SetActiveCell(mSheet.ActiveRowIndex + 1, 1)
            End If
            mSheet = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Enter on the last C7 controls jumps straight into DetailSpread on the D/E tab. Focus is set
    ''' on the grid, so no Tab is sent.
    ''' </summary>
    Private Sub optC7c_0_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles optC7c_0.KeyDown, dtiC7d_2.KeyDown
        If e.KeyCode = Keys.Enter Then
            tabPatient.SelectedTab = tabiDE
            DetailSpread.Focus()
        End If
    End Sub

    Private Sub optD11_0_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles E3CheckBoxH.KeyDown, E3CheckBoxG.KeyDown, E3CheckBoxF.KeyDown, E3CheckBoxE.KeyDown, E3CheckBoxD.KeyDown, E3CheckBoxC.KeyDown, E3CheckBoxB.KeyDown, E3CheckBoxA.KeyDown, optE2_3.KeyDown, optE2_2.KeyDown, optE2_1.KeyDown, optE2_0.KeyDown, optE1_3.KeyDown, optE1_2.KeyDown, optE1_1.KeyDown, optE1_0.KeyDown, optD11_1.KeyDown, optD11_0.KeyDown, SectionE3DateInput1.KeyDown, optE4a_1.KeyDown
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Enter on the last E4 controls opens the F/G tab and focuses chkF1_a.
    ''' </summary>
    Private Sub optE4_0_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles optE4a_0.KeyDown, E4bIntegerInput.KeyDown
        If e.KeyCode = Keys.Enter Then
            tabPatient.SelectedTab = tabiFG
            chkF1_a.Focus()
        End If
    End Sub

    Private Sub chkF1_a_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles chkF1_a.KeyDown, optG3b_2.KeyDown, optG3b_1.KeyDown, optG3b_0.KeyDown, optG3a_2.KeyDown, optG3a_1.KeyDown, optG3a_0.KeyDown, G1OptionD.KeyDown, G1OptionC.KeyDown, G1OptionB.KeyDown, CheckG1A.KeyDown, F2OptionH.KeyDown, F2OptionG.KeyDown, F2OptionF.KeyDown, F2OptionE.KeyDown, F2OptionD.KeyDown, F2OptionC.KeyDown, F2OptionB.KeyDown, F2OptionA.KeyDown, F1OptionW.KeyDown, F1OptionV.KeyDown, F1OptionU.KeyDown, F1OptionT.KeyDown, F1OptionS.KeyDown, F1OptionR.KeyDown, F1OptionQ.KeyDown, F1OptionP.KeyDown, F1OptionO.KeyDown, F1OptionN.KeyDown, F1OptionM.KeyDown, F1OptionL.KeyDown, F1OptionK.KeyDown, F1OptionJ.KeyDown, F1OptionI.KeyDown, F1OptionH.KeyDown, F1OptionG.KeyDown, F1OptionF.KeyDown, F1CheckBoxE.KeyDown, F1CheckBoxD.KeyDown, F1CheckBoxC.KeyDown, F1CheckBoxB.KeyDown, SectionF1DateInput2.KeyDown, optF1a2a_1.KeyDown, optF1a2a_0.KeyDown, optF1a1a_1.KeyDown, optF1a1a_0.KeyDown, chkF1_ab.KeyDown, chkF1_aa.KeyDown, chkF1_z.KeyDown, chkF1_y.KeyDown, chkF1_x.KeyDown, optG2a_2.KeyDown, optG2a_0.KeyDown, optG2a_1.KeyDown, chkG1_f.KeyDown, chkG1_e.KeyDown, optG1a2_1.KeyDown, optG1a2_0.KeyDown, txtG2b_3.KeyDown, txtG2b_2.KeyDown, txtG2b_1.KeyDown, txtG1a_1.KeyDown, txtF1a2b_1.KeyDown, txtF1a1b_2.KeyDown, txtF1a1b_1.KeyDown, optG2c2_1.KeyDown, optG2c2_0.KeyDown, optG2c1_1.KeyDown, optG2c1_0.KeyDown, G1aIntegerInput.KeyDown
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Enter on either G4 option opens the H/I tab, focuses H1Panel and tabs into the control that
    ''' follows it.
    ''' </summary>
    Private Sub optG4_0_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles optG4_1.KeyDown, optG4_0.KeyDown
        If e.KeyCode = Keys.Enter Then
            tabPatient.SelectedTab = tabiHI
            H1Panel.Focus()

            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub optH1_0_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles chkI5_g.KeyDown, chkI5_f.KeyDown, chkI5e_2.KeyDown, chkI5e_1.KeyDown, chkI5_e.KeyDown, chkI5d_2.KeyDown, chkI5d_1.KeyDown, chkI5_d.KeyDown, chkI5_c.KeyDown, chkI5_b.KeyDown, chkI5_a.KeyDown, chkI4_e.KeyDown, chkI4_d.KeyDown, chkI4_c.KeyDown, chkI4_b.KeyDown, chkI4_a.KeyDown, optI3_2.KeyDown, optI3_1.KeyDown, optI3_0.KeyDown, dtiI2b.KeyDown, optI2a_1.KeyDown, optI2a_0.KeyDown, optH4b_5.KeyDown, optH4b_0.KeyDown, optH4b_4.KeyDown, optH4b_1.KeyDown, optH4b_3.KeyDown, optH4b_2.KeyDown, optH4a_4.KeyDown, optH4a_0.KeyDown, optH4a_3.KeyDown, optH4a_1.KeyDown, optH4a_2.KeyDown, optH3b1_1.KeyDown, optH3b1_0.KeyDown, optH3a_1.KeyDown, optH3a_0.KeyDown, H23bDateTimeInput.KeyDown, optH23a_1.KeyDown, optH23a_0.KeyDown, optH22_2.KeyDown, optH22_0.KeyDown, optH22_1.KeyDown, optH21a_1.KeyDown, optH21a_0.KeyDown, optH1_1.KeyDown, optH1_0.KeyDown, H21bDateTimeInput.KeyDown, txtH23b_1.KeyDown, txtH21b_1.KeyDown, H3bInput.KeyDown
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Enter on I5hCheckBox opens the J/K tab, focuses pnlJ1 and tabs into the control that follows
    ''' it.
    ''' </summary>
    Private Sub chkI5_h_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles I5hCheckBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            tabPatient.SelectedTab = tabiJK
            pnlJ1.Focus()

            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other grids, sprI1 reacts only to Enter, and it advances by sending Tab, so the
    ''' movement follows the grid's own Tab order across columns. Only at the bottom-right cell, the
    ''' last row and last column together, does focus move out to I2aPanel before the Tab.
    ''' </summary>
    Private Sub sprI1_DialogKey(sender As Object, e As FarPoint.Win.Spread.DialogKeyEventArgs) Handles sprI1.DialogKey
        If e.KeyCode = Keys.Enter Then
            Dim mSheet As FarPoint.Win.Spread.SheetView
            Dim mMaxRow As Integer
            Dim mMaxCol As Integer

            e.Handled = True

            mSheet = sprI1.ActiveSheet
            mMaxRow = mSheet.RowCount - 1
            mMaxCol = mSheet.ColumnCount - 1

            If mSheet.ActiveRowIndex = mMaxRow AndAlso mSheet.ActiveColumnIndex = mMaxCol Then
                I2aPanel.Focus()
                System.Windows.Forms.SendKeys.Send("{tab}")
            Else
                System.Windows.Forms.SendKeys.Send("{tab}")
            End If

            mSheet = Nothing
        End If
    End Sub

    Private Sub optJ1_0_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles chkK1_k.KeyDown, chkK1_j.KeyDown, chkK1_i.KeyDown, chkK1_h.KeyDown, chkK1_g.KeyDown, chkK1_f.KeyDown, ChecklistK1ItemE.KeyDown, chkK1_d.KeyDown, chkK1_c.KeyDown, chkK1_b.KeyDown, ChecklistK1ItemA.KeyDown, optK1i2_1.KeyDown, optK1i2_0.KeyDown, optK1i1_1.KeyDown, optK1i1_0.KeyDown, optJ4_4.KeyDown, optJ4_3.KeyDown, optJ4_2.KeyDown, optJ4_1.KeyDown, optJ4_0.KeyDown, optJ3_1.KeyDown, optJ3_0.KeyDown, optJ2_1.KeyDown, optJ2_0.KeyDown, optJ1_2.KeyDown, optJ1_1.KeyDown, optJ1_0.KeyDown, txtK1e_2.KeyDown, txtK1e_1.KeyDown, K1aIntegerInput.KeyDown
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Enter on txtK2, the last field handled here, wraps back to the A tab and txtNurse, so Enter
    ''' navigation goes round the whole form in a loop.
    ''' </summary>
    Private Sub txtK2_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtK2.KeyDown
        If e.KeyCode = Keys.Enter Then
            tabPatient.SelectedTab = tabiA
            txtNurse.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Selecting any A5 option also raises CheckedChanged on the option that became unchecked. That
    ''' event returns early, so GubunEnabled runs once, with True only when optA5_1 is the new
    ''' choice.
    ''' </summary>
    Private Sub optA5_0_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optA5_3.CheckedChanged, optA5_2.CheckedChanged, optA5_1.CheckedChanged
        If sender.Checked = False Then Exit Sub
        GubunEnabled(optA5_1.Checked)
    End Sub

    ''' <summary>
    ''' Sets A7, A8, A11 and A12a to their fixed default options in both cases, then enables or
    ''' disables the A7, A8, A10, A11 and A14 panels together. The A10 and A14 answers are not reset
    ''' here. The A12 and A13 panels are not set directly; A11CheckedEvent works them out from the
    ''' new A5 and A11 state.
    ''' </summary>
    Private Sub GubunEnabled(tEnable As Boolean)
        optA7_7.Checked = True
        optA8_6.Checked = True
        optA11_1.Checked = True
        optA12a_6.Checked = True

        pnlA7.Enabled = tEnable
        pnlA8.Enabled = tEnable

        pnlA10.Enabled = tEnable
        pnlA11.Enabled = tEnable
        ' This explicit call evaluates the A12/A13 rules from the current state, whether or not
        ' the assignment to optA11_1 above raised optA11_CheckedChanged.
        A11CheckedEvent()

        pnlA14.Enabled = tEnable
    End Sub

    ''' <summary>
    ''' Applies the dependency rules for A12 and A13. A12a and A12b are enabled only when both
    ''' optA5_1 and optA11_5 are checked. A13 is enabled only when optA5_1 is checked together with
    ''' optA11_2 or optA11_4. For example, optA5_1 with optA11_4 enables A13 and disables A12, and
    ''' A12a is reset to option 6.
    ''' </summary>
    Private Sub optA11_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optA11_1.CheckedChanged, optA11_2.CheckedChanged, optA11_6.CheckedChanged, optA11_3.CheckedChanged, optA11_5.CheckedChanged, optA11_4.CheckedChanged
        If sender.Checked = False Then Exit Sub
        ' A11CheckedEvent applies the same two rules first. The block below repeats them, and its
        ' else branch also clears every control in pnlA12b through Func.ControlsClear, which the
        ' shared routine does not do.
        A11CheckedEvent()

        If optA5_1.Checked = True And optA11_5.Checked = True Then
            pnlA12a.Enabled = True
            pnlA12b.Enabled = True
        Else
            Func.ControlsClear(pnlA12b)
            optA12a_6.Checked = True
            pnlA12a.Enabled = False
            pnlA12b.Enabled = False
        End If

        If optA5_1.Checked = True And (optA11_2.Checked = True Or optA11_4.Checked = True) Then
            pnlA13.Enabled = True
        Else
            optA13_0.Checked = True
            pnlA13.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Holds the same A12/A13 rules as optA11_CheckedChanged without clearing pnlA12b, so calls
    ''' from GubunEnabled reset only A12a and A13 to their defaults and leave the A12b checkboxes as
    ''' they were, just disabled.
    ''' </summary>
    Private Sub A11CheckedEvent()
        If optA5_1.Checked = True And optA11_5.Checked = True Then
            pnlA12a.Enabled = True
            pnlA12b.Enabled = True
        Else
            optA12a_6.Checked = True
            pnlA12a.Enabled = False
            pnlA12b.Enabled = False
        End If

        If optA5_1.Checked = True And (optA11_2.Checked = True Or optA11_4.Checked = True) Then
            pnlA13.Enabled = True
        Else
            optA13_0.Checked = True
            pnlA13.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' When chkA14_a is checked, A14b through A14g are forced to their "_0" options and locked.
    ''' Unchecking only unlocks them, and the forced answers stay until the user changes them.
    ''' </summary>
    Private Sub chkA14_a_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkA14_a.CheckedChanged
        If chkA14_a.Checked = True Then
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
    ''' Both B1 choices run the same reset. B2, C1 to C4, C6a, C7a and C7c go back to their "_0"
    ''' options, and their panels and sprC5 are enabled or disabled together. The grid's contents
    ''' are not cleared. Those resets raise the C6a, C7a and C7c handlers where the option changes,
    ''' and those handlers in turn clear and disable the C6b, C7b and C7d inputs.
    ''' </summary>
    Private Sub optB1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optB1_1.CheckedChanged, optB1_0.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub

        Dim afterChkInit As Action(Of Boolean) = Sub(tEnabled As Boolean)
                                                     pnlB2.Enabled = tEnabled
                                                     optB2_0.Checked = True
                                                     pnlC1.Enabled = tEnabled
                                                     optC1_0.Checked = True
                                                     pnlC2.Enabled = tEnabled
                                                     optC2_0.Checked = True
                                                     pnlC3.Enabled = tEnabled
                                                     optC3_0.Checked = True
                                                     pnlC4.Enabled = tEnabled
                                                     optC4_0.Checked = True

                                                     sprC5.Enabled = tEnabled

                                                     pnlC6.Enabled = tEnabled
                                                     optC6a_0.Checked = True

                                                     pnlC7a.Enabled = tEnabled
                                                     optC7a_0.Checked = True
                                                     pnlC7c.Enabled = tEnabled
                                                     optC7c_0.Checked = True

                                                 End Sub

        Select Case sender.Name
            Case optB1_0.Name '있음
                afterChkInit(True)
            Case optB1_1.Name '없음
                afterChkInit(False)
                ' The jump to the D/E tab happens only when the user chose the option, which
                ' leaves it focused, and not when it was set in code.
                If sender.Focused Then
                    tabPatient.SelectedTab = tabiDE
                End If
        End Select
    End Sub

    ''' <summary>
    ''' This handler reacts to any key on optB1_1, not just Enter. The shared Enter handler is also
    ''' wired to optB1_1, so Enter both sends a Tab and switches to the D/E tab.
    ''' </summary>
    Private Sub optB1_1_KeyDown(sender As Object, e As System.EventArgs) Handles optB1_1.KeyDown
        tabPatient.SelectedTab = tabiDE
    End Sub

    Private Sub sprC5_ButtonClicked(sender As Object, e As FarPoint.Win.Spread.EditorNotifyEventArgs) Handles sprC5.ButtonClicked
        Func.SpreadCheck(sender, e.Row, e.Column)
    End Sub

    Private Sub optC6a_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optC6a_1.CheckedChanged, optC6a_0.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub

        If optC6a_0.Checked Then
            txtC6b_1.Text = Nothing
            txtC6b_1.Enabled = False
            dtiC6b_2.Value = Nothing
            dtiC6b_2.Enabled = False
        Else
            txtC6b_1.Enabled = True
            dtiC6b_2.Enabled = True
        End If
    End Sub

    Private Sub optC7a_0_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optC7a_1.CheckedChanged, optC7a_0.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub

        If optC7a_0.Checked Then
            txtC7b_1.Text = Nothing
            txtC7b_1.Enabled = False
            dtiC7b_2.Value = Nothing
            dtiC7b_2.Enabled = False
        Else
            txtC7b_1.Enabled = True
            dtiC7b_2.Enabled = True
        End If
    End Sub

    Private Sub optC7c_0_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optC7c_1.CheckedChanged, optC7c_0.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub

        If optC7c_0.Checked Then
            txtC7d_1.Text = Nothing
            txtC7d_1.Enabled = False
            dtiC7d_2.Value = Nothing
            dtiC7d_2.Enabled = False
        Else
            txtC7d_1.Enabled = True
            dtiC7d_2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The ADL scores are recomputed after every button click, so the two totals always follow the
    ''' grid.
    ''' </summary>
    Private Sub sprD_ButtonClicked(sender As Object, e As FarPoint.Win.Spread.EditorNotifyEventArgs) Handles DetailSpread.ButtonClicked
        Func.SpreadCheck(sender, e.Row, e.Column)
        ADLSet()
    End Sub

    ''' <summary>
    ''' The array is declared with upper bound 10, so it has indices 0 to 10. Index 0 stays unused,
    ''' and ADL(I) holds the value from DetailSpread row I - 1, column 1. For example, ADL(5) comes
    ''' from grid row 4.
    ''' </summary>
    Private Sub ADLSet()
        Dim ADL(10) As Integer

        For I As Integer = 1 To 10
            ADL(I) = CInt(Func.SpreadValue(DetailSpread, I - 1, 1, 6))
        Next

        SetAdlTextBoxes(ADL)
    End Sub

    ''' <summary>
    ''' txtADL is computed by newADLGaesan from items 5, 6, 8 and 10 only, which are grid rows 4, 5,
    ''' 7 and 9. txtADLSum is computed by GetAdlSum from the whole array.
    ''' </summary>
    Private Sub SetAdlTextBoxes(ADL() As Integer)
        '피평가자ADL점수
        txtADL.Text = newADLGaesan({ADL(5), ADL(6), ADL(8), ADL(10)})
        txtADLSum.Text = GetAdlSum(ADL)
    End Sub

    ''' <summary>
    ''' Every E3 box is passed to Func.ChkBoxEvent together with the whole group of eight.
    ''' E3CheckBoxG is also handled by ChkE3_g_CheckedChanged, so both handlers run when it changes.
    ''' </summary>
    Private Sub ChkE3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles E3CheckBoxH.CheckedChanged, E3CheckBoxG.CheckedChanged, E3CheckBoxF.CheckedChanged, E3CheckBoxE.CheckedChanged, E3CheckBoxD.CheckedChanged, E3CheckBoxC.CheckedChanged, E3CheckBoxB.CheckedChanged, E3CheckBoxA.CheckedChanged
        If FormLoadChk = False Then Exit Sub

        Func.ChkBoxEvent(sender, {E3CheckBoxA, E3CheckBoxB, E3CheckBoxC, E3CheckBoxD, E3CheckBoxE, E3CheckBoxF, E3CheckBoxG, E3CheckBoxH})
    End Sub

    ''' <summary>
    ''' The E3 date is editable only while box G is checked. Unchecking G clears the date, so no
    ''' stale value remains.
    ''' </summary>
    Private Sub ChkE3_g_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles E3CheckBoxG.CheckedChanged
        If FormLoadChk = False Then Exit Sub

        If E3CheckBoxG.Checked Then
            SectionE3DateInput1.Enabled = True
        Else
            SectionE3DateInput1.Enabled = False
            SectionE3DateInput1.Value = Nothing
        End If
    End Sub

    ''' <summary>
    ''' There is no sender.Checked guard, so this runs when optE4a_1 is both checked and unchecked.
    ''' Choosing another E4a option unchecks it, which disables E4bIntegerInput and sets it to 0.
    ''' </summary>
    Private Sub optE4a_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optE4a_1.CheckedChanged
        If FormLoadChk = False Then Exit Sub

        E4bIntegerInput.Enabled = optE4a_1.Checked

        If optE4a_1.Checked = False Then
            E4bIntegerInput.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' All 28 F1 controls go through Func.ChkBoxEvent as one group. chkF1_a also gates the F1a1a
    ''' and F1a2a panels. Unchecking it resets both to their "_0" options, and through their own
    ''' handlers this clears and disables the F1a1b and F1a2b inputs.
    ''' </summary>
    Private Sub chkF1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkF1_a.CheckedChanged, F1OptionW.CheckedChanged, F1OptionV.CheckedChanged, F1OptionU.CheckedChanged, F1OptionT.CheckedChanged, F1OptionS.CheckedChanged, F1OptionR.CheckedChanged, F1OptionQ.CheckedChanged, F1OptionP.CheckedChanged, F1OptionO.CheckedChanged, F1OptionN.CheckedChanged, F1OptionM.CheckedChanged, F1OptionL.CheckedChanged, F1OptionK.CheckedChanged, F1OptionJ.CheckedChanged, F1OptionI.CheckedChanged, F1OptionH.CheckedChanged, F1OptionG.CheckedChanged, F1OptionF.CheckedChanged, F1CheckBoxE.CheckedChanged, F1CheckBoxD.CheckedChanged, F1CheckBoxC.CheckedChanged, F1CheckBoxB.CheckedChanged, chkF1_ab.CheckedChanged, chkF1_aa.CheckedChanged, chkF1_z.CheckedChanged, chkF1_y.CheckedChanged, chkF1_x.CheckedChanged
        If FormLoadChk = False Then Exit Sub

        Func.ChkBoxEvent(sender, {chkF1_a, F1CheckBoxB, F1CheckBoxC, F1CheckBoxD, F1CheckBoxE, F1OptionF, F1OptionG, F1OptionH, F1OptionI, F1OptionJ, F1OptionK, F1OptionL, F1OptionM, F1OptionN, F1OptionO, F1OptionP, F1OptionQ, F1OptionR, F1OptionS, F1OptionT, F1OptionU, F1OptionV, F1OptionW, chkF1_x, chkF1_y, chkF1_z, chkF1_aa, chkF1_ab})
        If sender.Name = chkF1_a.Name Then
            If chkF1_a.Checked Then
                pnlF1a1a.Enabled = True
                pnlF1a2a.Enabled = True
            Else
                optF1a1a_0.Checked = True
                optF1a2a_0.Checked = True
                pnlF1a1a.Enabled = False
                pnlF1a2a.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Choosing optF1a1a_0 empties and locks both F1a1b boxes. Choosing optF1a1a_1 only unlocks
    ''' them, so the user has to fill them in.
    ''' </summary>
    Private Sub optF1a1a_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optF1a1a_1.CheckedChanged, optF1a1a_0.CheckedChanged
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

    Private Sub optF1a2a_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optF1a2a_1.CheckedChanged, optF1a2a_0.CheckedChanged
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
            ' The cursor moves to the first F1a2b field only when the user chose the option, which
            ' leaves it focused, and not when it is set in code.
            If optF1a2a_1.Focused Then
                txtF1a2b_1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The eight F2 controls are handled as one group by Func.ChkBoxEvent.
    ''' </summary>
    Private Sub chkF2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles F2OptionH.CheckedChanged, F2OptionG.CheckedChanged, F2OptionF.CheckedChanged, F2OptionE.CheckedChanged, F2OptionD.CheckedChanged, F2OptionC.CheckedChanged, F2OptionB.CheckedChanged, F2OptionA.CheckedChanged
        If FormLoadChk = False Then Exit Sub

        Func.ChkBoxEvent(sender, {F2OptionA, F2OptionB, F2OptionC, F2OptionD, F2OptionE, F2OptionF, F2OptionG, F2OptionH})
    End Sub

    ''' <summary>
    ''' Whichever G1 control changed, the G1a inputs are enabled from CheckG1A alone. Unchecking it
    ''' clears txtG1a_1 and resets G1a2 to option 0. G1aIntegerInput is disabled then, but its value
    ''' is kept.
    ''' </summary>
    Private Sub chkG1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles G1OptionD.CheckedChanged, G1OptionC.CheckedChanged, G1OptionB.CheckedChanged, CheckG1A.CheckedChanged, chkG1_f.CheckedChanged, chkG1_e.CheckedChanged
        If FormLoadChk = False Then Exit Sub

        Func.ChkBoxEvent(sender, {CheckG1A, G1OptionB, G1OptionC, G1OptionD, chkG1_e, chkG1_f})

        Dim mEnabled As Boolean = CheckG1A.Checked

        G1aIntegerInput.Enabled = mEnabled
        txtG1a_1.Enabled = mEnabled
        pnlG1a_2.Enabled = mEnabled

        If CheckG1A.Checked = True Then
            If CheckG1A.Focused Then
                txtG1a_1.Focus()
            End If
        Else
            txtG1a_1.Text = Nothing
            optG1a2_0.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' optG2a_0 disables the G2c panels and the three G2b boxes, and any other choice enables them.
    ''' mEnabled is always True, so the exit below is taken whenever optG2a_1 or optG2a_2 is
    ''' checked. The clearing after it therefore runs only for optG2a_0. For example, switching from
    ''' option 1 to option 2 keeps the typed G2b values.
    ''' </summary>
    Private Sub optG2a_0_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optG2a_2.CheckedChanged, optG2a_0.CheckedChanged, optG2a_1.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub

        G2c1Panel.Enabled = (optG2a_0.Checked = False)
        G2c2Panel.Enabled = (optG2a_0.Checked = False)
        txtG2b_1.Enabled = (optG2a_0.Checked = False)
        txtG2b_2.Enabled = (optG2a_0.Checked = False)
        txtG2b_3.Enabled = (optG2a_0.Checked = False)

        Dim mEnabled As Boolean = True

        If mEnabled = optG2a_1.Checked OrElse mEnabled = optG2a_2.Checked Then Exit Sub

        txtG2b_1.Text = Nothing
        txtG2b_2.Text = Nothing
        txtG2b_3.Text = Nothing
        optG2c1_0.Checked = True
        optG2c2_0.Checked = True
    End Sub

    ''' <summary>
    ''' H21a follows the same rule as the other yes/no pairs. Option 0 empties and locks the H21b
    ''' number and date, and option 1 only unlocks them.
    ''' </summary>
    Private Sub optH21a_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optH21a_1.CheckedChanged, optH21a_0.CheckedChanged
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
    ''' H23a follows the same rule. Option 0 empties and locks the H23b number and date, and option
    ''' 1 only unlocks them.
    ''' </summary>
    Private Sub optH23a_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optH23a_1.CheckedChanged, optH23a_0.CheckedChanged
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

    ''' <summary>
    ''' Both the H3a and H3b1 option groups feed one rule: H4a, H4b and btnH4 are usable when
    ''' optH3a_1 or optH3b1_1 is checked. For example, optH3a_0 with optH3b1_0 locks them and resets
    ''' both H4 answers to option 0.
    ''' </summary>
    Private Sub optH3a_0_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optH3b1_1.CheckedChanged, optH3b1_0.CheckedChanged, optH3a_1.CheckedChanged, optH3a_0.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub

        Dim mEnabled As Boolean

        mEnabled = (optH3a_1.Checked = True) Or (optH3b1_1.Checked = True)

        pnlH4a.Enabled = mEnabled
        pnlH4b.Enabled = mEnabled
        btnH4.Enabled = mEnabled

        If mEnabled = False Then
            'H3a '없음' 또는 H3b1 '낙상 및 추락'이 아니면 H-4b '약제 4가지 이상' '해당 없음'
            optH4a_0.Checked = True
            optH4b_0.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' This handler runs alongside optH3a_0_CheckedChanged for optH3b1_1. It has no sender.Checked
    ''' guard, so it also runs when the option is unchecked, and then it locks H3bInput and sets it
    ''' to 0.
    ''' </summary>
    Private Sub optH3b1_1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optH3b1_1.CheckedChanged
        If FormLoadChk = False Then Exit Sub

        H3bInput.Enabled = optH3b1_1.Checked

        If optH3b1_1.Checked = False Then
            H3bInput.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Choosing optI2a_0 clears and locks the I2b date. Choosing optI2a_1 only unlocks it.
    ''' </summary>
    Private Sub optI2a_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optI2a_1.CheckedChanged, optI2a_0.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub

        If optI2a_0.Checked Then
            dtiI2b.Value = Nothing
            dtiI2b.Enabled = False
        Else
            dtiI2b.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The five I4 checkboxes are handled as one group by Func.ChkBoxEvent.
    ''' </summary>
    Private Sub chkI4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkI4_e.CheckedChanged, chkI4_d.CheckedChanged, chkI4_c.CheckedChanged, chkI4_b.CheckedChanged, chkI4_a.CheckedChanged
        If FormLoadChk = False Then Exit Sub

        Func.ChkBoxEvent(sender, {chkI4_a, chkI4_b, chkI4_c, chkI4_d, chkI4_e})
    End Sub

End Class
End Namespace
