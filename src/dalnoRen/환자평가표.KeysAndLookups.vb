' Drives Enter-key navigation and two lookup buttons on the tabbed patient assessment form. For
' most controls, Enter is turned into a Tab keystroke, so focus follows the form's tab order. At
' the end of each section, a handler switches the page and then focuses the first control of the
' next section. For the four spreadsheet grids, Enter or Tab moves down one row and leaves the
' grid after its last row. The chain runs from the A page through BC, DE, FG, HI and JK, then back
' to txtTester on the A page. Neither button does anything unless ADKey.Chart is non-blank.
Imports cspModCommon.modCommon

Namespace dalnoRen
    Partial Class 환자평가표
        Inherits UserControl

        Friend WithEvents sprC5 As FarPoint.Win.Spread.FpSpread
        Friend WithEvents optI2a_0 As System.Windows.Forms.RadioButton
        Friend WithEvents Item1Spread As FarPoint.Win.Spread.FpSpread
        Friend WithEvents optJ1_0 As System.Windows.Forms.RadioButton
        ''' <summary>
        ''' Every section-switching handler sets SelectedTab before calling Focus, so the target
        ''' control is on the page being shown when it receives focus.
        ''' </summary>
        Public WithEvents tabPatient As DevComponents.DotNetBar.TabControl

        ''' <summary>
        ''' Looks up only when a chart is set, F1 item a is checked and optF1a2a_1 is selected;
        ''' otherwise the click does nothing.
        ''' </summary>
        Private Sub btnF1a2a_Click(sender As Object, e As System.EventArgs) Handles btnF1a2a.Click
            If Trim(ADKey.Chart) <> "" AndAlso chkF1_a.Checked = True AndAlso optF1a2a_1.Checked = True Then
                Dim strDate As String = ""
                ' The value typed in txtF1a2b_1 is passed with the key "F1_2a" and the number 12.
                ' Only a True result puts strDate, converted by Set_Date, into dtiF1a2b_2; on
                ' False the date box is left unchanged.
                If ltcDRGResultSeek("F1_2a", txtF1a2b_1.Text, strDate, 12) Then
                    dtiF1a2b_2.Text = CStr(Set_Date(strDate))
                End If
            End If
        End Sub

        ''' <summary>
        ''' Follows the same pattern as btnF1a2a_Click, but needs only optH21a_1, with no checkbox
        ''' condition. It uses the key "H2_1_b" with 1, and fills dtiH21b_2.
        ''' </summary>
        Private Sub btnH21b_1_Click(sender As Object, e As System.EventArgs) Handles btnH21b_1.Click
            If Trim(ADKey.Chart) <> "" AndAlso optH21a_1.Checked = True Then
                Dim strDate As String = ""
                If ltcDRGResultSeek("H2_1_b", txtH21b_1.Text, strDate, 1) Then
                    dtiH21b_2.Text = CStr(Set_Date(strDate))
                End If
            End If
        End Sub

        ''' <summary>
        ''' Enter is passed on as a Tab, so the next control is chosen by tab order rather than by
        ''' this code. e.Handled is not set, so the control still receives the Enter key.
        ''' </summary>
        Private Sub optA5_1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles _
            txtA9H.KeyDown, optA8_6.KeyDown, optA8_5.KeyDown, optA8_4.KeyDown, optA8_3.KeyDown, optA8_2.KeyDown, optA8_1.KeyDown, _
            optA7_7.KeyDown, optA7_6.KeyDown, optA7_5.KeyDown, optA7_4.KeyDown, optA7_3.KeyDown, optA7_2.KeyDown, optA7_1.KeyDown, _
            optA5_3.KeyDown, optA5_2.KeyDown, optA5_1.KeyDown, txtC6b_1.KeyDown, optC6a_1.KeyDown, optC4_1.KeyDown, optC4_0.KeyDown, _
            optC3_3.KeyDown, optC3_2.KeyDown, optC3_1.KeyDown, optC3_0.KeyDown, optC2_3.KeyDown, optC2_2.KeyDown, optC2_1.KeyDown, _
            optC2_0.KeyDown, optC1_2.KeyDown, optC1_1.KeyDown, optC1_0.KeyDown, optB2_2.KeyDown, optB2_1.KeyDown, optB2_0.KeyDown, _
            optB1_1.KeyDown, optB1_0.KeyDown, ChkE3_g.KeyDown, ChkE3_f.KeyDown, ChkE3_e.KeyDown, ChkE3_d.KeyDown, ChkE3_c.KeyDown, _
            ChkE3_b.KeyDown, ChkE3_a.KeyDown, optE2_3.KeyDown, optE2_2.KeyDown, optE2_1.KeyDown, optE2_0.KeyDown, optE1_3.KeyDown, _
            optE1_2.KeyDown, optE1_1.KeyDown, optE1_0.KeyDown, optD12c_1.KeyDown, optD12c_0.KeyDown, optD12b_1.KeyDown, optD12b_0.KeyDown, _
            optD12a_1.KeyDown, optD12a_0.KeyDown, optD11_1.KeyDown, optD11_0.KeyDown, chkF1_a.KeyDown, optG3b_2.KeyDown, optG3b_1.KeyDown, _
            optG3b_0.KeyDown, optG3a_2.KeyDown, optG3a_1.KeyDown, optG3a_0.KeyDown, chkG1_e.KeyDown, chkG1_d.KeyDown, chkG1_c.KeyDown, _
            chkG1_b.KeyDown, chkG1_a.KeyDown, chkF2_h.KeyDown, chkF2_g.KeyDown, chkF2_f.KeyDown, chkF2_e.KeyDown, chkF2_d.KeyDown, _
            chkF2_c.KeyDown, chkF2_b.KeyDown, chkF2_a.KeyDown, chkF1_w.KeyDown, chkF1_v.KeyDown, chkF1_u.KeyDown, chkF1_t.KeyDown, _
            chkF1_s.KeyDown, chkF1_r.KeyDown, chkF1_q.KeyDown, chkF1_p.KeyDown, chkF1_o.KeyDown, chkF1_n.KeyDown, chkF1_m.KeyDown, _
            chkF1_l.KeyDown, chkF1_k.KeyDown, chkF1_j.KeyDown, chkF1_i.KeyDown, chkF1_h.KeyDown, chkF1_g.KeyDown, chkF1_f.KeyDown, _
            chkF1_e.KeyDown, chkF1_d.KeyDown, chkF1_c.KeyDown, chkF1_b.KeyDown, dtiF1a2b_2.KeyDown, txtF1a2b_1.KeyDown, optF1a2a_1.KeyDown, _
            optF1a2a_0.KeyDown, txtF1a1b_2.KeyDown, txtF1a1b_1.KeyDown, optF1a1a_1.KeyDown, optF1a1a_0.KeyDown, chkI5_f.KeyDown, _
            chkI5e_2.KeyDown, chkI5e_1.KeyDown, chkI5_e.KeyDown, chkI5d_2.KeyDown, Item5dCheck1.KeyDown, Item5CheckD.KeyDown, Item5CheckC.KeyDown, _
            Item5CheckB.KeyDown, Item5CheckA.KeyDown, Item4CheckE.KeyDown, Item4CheckD.KeyDown, Item4CheckC.KeyDown, Item4bCheck2.KeyDown, Item4bCheck1.KeyDown, _
            Item4CheckB.KeyDown, Item4CheckA.KeyDown, optI3_2.KeyDown, optI3_1.KeyDown, optI3_0.KeyDown, Item2bDateTime.KeyDown, optI2a_1.KeyDown, _
            optI2a_0.KeyDown, optH4b_5.KeyDown, optH4b_4.KeyDown, optH4b_3.KeyDown, optH4b_2.KeyDown, optH4b_1.KeyDown, optH4b_0.KeyDown, _
            optH4a_4.KeyDown, optH4a_3.KeyDown, optH4a_2.KeyDown, optH4a_1.KeyDown, optH4a_0.KeyDown, optH3b_1.KeyDown, optH3b_0.KeyDown, _
            optH3a_1.KeyDown, optH3a_0.KeyDown, optH22_2.KeyDown, optH22_1.KeyDown, optH22_0.KeyDown, dtiH21b_2.KeyDown, txtH21b_1.KeyDown, _
            optH21a_1.KeyDown, optH21a_0.KeyDown, optH1_1.KeyDown, optH1_0.KeyDown, chkK1_l.KeyDown, chkK1_k.KeyDown, chkK1_j.KeyDown, _
            chkK1_i.KeyDown, chkK1_h.KeyDown, chkK1_g.KeyDown, chkK1_f.KeyDown, chkK1_e.KeyDown, chkK1_d.KeyDown, chkK1_c.KeyDown, _
            chkK1_b.KeyDown, chkK1_a.KeyDown, optJ1_2.KeyDown, optJ1_1.KeyDown, optJ1_0.KeyDown
            If e.KeyCode = System.Windows.Forms.Keys.Return Then
                SendKeys.Send("{tab}")
            End If
        End Sub

        ''' <summary>
        ''' Skips the tab order: Enter in txtA9L jumps straight to txtTester.
        ''' </summary>
        Private Sub txtA9L_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtA9L.KeyDown
            If e.KeyCode = System.Windows.Forms.Keys.Return Then
                txtTester.Focus()
            End If
        End Sub

        ''' <summary>
        ''' Ends the A page. It moves to the BC page and puts focus on its first option.
        ''' </summary>
        Private Sub txtTester_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtTester.KeyDown
            If e.KeyCode = System.Windows.Forms.Keys.Return Then
                tabPatient.SelectedTab = tabiBC
                optB1_0.Focus()
            End If
        End Sub

        ''' <summary>
        ''' Handled is set for Enter and Tab, so this code replaces the grid's own movement. For
        ''' example, with RowCount 10, active row 3 moves to row 4. Active row 9 leaves the grid for
        ''' the control named in the Select Case.
        ''' </summary>
        Private Sub spr_DialogKey(sender As Object, e As FarPoint.Win.Spread.DialogKeyEventArgs) Handles sprC5.DialogKey, sprD.DialogKey, sprG2.DialogKey, Item1Spread.DialogKey
            If e.KeyCode = System.Windows.Forms.Keys.Return Or e.KeyCode = System.Windows.Forms.Keys.Tab Then
                Dim sp As FarPoint.Win.Spread.FpSpread = CType(sender, FarPoint.Win.Spread.FpSpread)
                e.Handled = True
                Dim shs As FarPoint.Win.Spread.SheetView = sp.Sheets(0)
                If shs.ActiveRowIndex = shs.RowCount - 1 Then
                    ' The branch is chosen by comparing control names, so each of the four grids
                    ' needs a distinct Name. A sender whose name matches none of them keeps focus
                    ' and does not move.
                    Select Case sp.Name
                        Case sprC5.Name
                            optC6a_0.Focus()
                        Case sprD.Name
                            optD11_0.Focus()
                        Case sprG2.Name
                            optG3a_0.Focus()
                        Case Item1Spread.Name
                            optI2a_0.Focus()
                    End Select
                Else
                    ' Always lands in column 1, whatever column was active, so each row is entered
                    ' at the same column.
                    shs.SetActiveCell(shs.ActiveRowIndex + 1, 1)
                End If
            End If
        End Sub

        ''' <summary>
        ''' Continues the chain after sprC5: its last row leads to optC6a_0, and Enter there (or in
        ''' dtiC6b_2) opens the DE page with focus on sprD.
        ''' </summary>
        Private Sub optC6a_0_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dtiC6b_2.KeyDown, optC6a_0.KeyDown
            If e.KeyCode = System.Windows.Forms.Keys.Return Then
                tabPatient.SelectedTab = tabiDE
                sprD.Focus()
            End If
        End Sub

        ''' <summary>
        ''' ChkE3_h has its own handler rather than the shared Tab one, so it closes section E and
        ''' opens the FG page.
        ''' </summary>
        Private Sub ChkE3_h_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ChkE3_h.KeyDown
            If e.KeyCode = System.Windows.Forms.Keys.Return Then
                tabPatient.SelectedTab = tabiFG
                chkF1_a.Focus()
            End If
        End Sub

        ''' <summary>
        ''' Either G4 option closes the FG page and opens HI, starting at optH1_0.
        ''' </summary>
        Private Sub optG4_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles optG4_1.KeyDown, optG4_0.KeyDown
            If e.KeyCode = System.Windows.Forms.Keys.Return Then
                tabPatient.SelectedTab = tabiHI
                optH1_0.Focus()
            End If
        End Sub

        ''' <summary>
        ''' Closes the HI page and opens JK at optJ1_0.
        ''' </summary>
        Private Sub chkI5_g_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles chkI5_g.KeyDown
            If e.KeyCode = System.Windows.Forms.Keys.Return Then
                tabPatient.SelectedTab = tabiJK
                optJ1_0.Focus()
            End If
        End Sub

        ''' <summary>
        ''' Closes the cycle: Enter in txtK2 returns to the A page at txtTester, the same control
        ''' that txtA9L jumps to.
        ''' </summary>
        Private Sub txtK2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtK2.KeyDown
            If e.KeyCode = System.Windows.Forms.Keys.Return Then
                tabPatient.SelectedTab = tabiA
                txtTester.Focus()
            End If
        End Sub

        ''' <summary>
        ''' Keystrokes are filtered by the shared numeric helper with the arguments 1, 0 and 99.9.
        ''' </summary>
        Private Sub txtF1a2b_1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtF1a2b_1.KeyPress
            TxtNumeric_Keypress(sender, e, 1, 0, 99.9)
        End Sub

        ''' <summary>
        ''' Uses the same helper as txtF1a2b_1, with 400 in place of 99.9.
        ''' </summary>
        Private Sub txtH21b_1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtH21b_1.KeyPress
            TxtNumeric_Keypress(sender, e, 1, 0, 400)
        End Sub
    End Class
End Namespace
