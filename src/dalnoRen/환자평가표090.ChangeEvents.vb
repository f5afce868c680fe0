' Fills some fields of a patient assessment form automatically and keeps its dependent question
' panels in step with the answers that gate them. Most handlers return until FormLoadChk is True
' and ignore the radio button being unchecked. They then enable or disable the dependent controls,
' and reset them to a default option or an empty value when they are disabled. Check-box groups
' pass through Func.ChkBoxEvent and spreadsheet clicks pass through Func.SpreadCheck. txtADL is
' recomputed from AssessmentSpread after each spreadsheet change. Enter keys move focus by sending
' Tab, and key-press handlers limit numeric text boxes to fixed maximums.
Imports ComPublic.clsFP
Imports FarPoint.Win.Spread
Imports dalnoRen.modLtcDRGSeek
Imports cspCommon.ModJSComConst
Imports cspCommon.ModJSSpreadFunc
Imports cspCommon.ModJSFormControl
Imports dalnoRen.modConstLtcDrgData
Imports dalnoRen.cllUserInfoLtcDRG
Imports dalnoRen.modLtcDRG
Imports cspCommon
Imports cspModCommon.modCommon


Namespace dalnoRen
Partial Public Class 환자평가표090
    Inherits System.Windows.Forms.UserControl
    Implements ILtcDRGControls
    Implements ILtcDrgFuns

    ''' <summary>
    ''' Works out a start date and an end date from ADKey.Startymd and loads data only when
    ''' AutoCheck is True. With the default False, the call only checks the date and changes
    ''' nothing.
    ''' </summary>
    Public Sub AutoDataSetting(Optional AutoCheck As Boolean = False) Implements ILtcDrgFuns.AutoDataSetting

        ' Startymd is read as a number and written with dashes, so an eight-digit year-month-day
        ' value becomes a dash-separated date string; if the result is not a valid date the method
        ' returns before touching any control.
        Dim tStartdate As String = Format(Val(ADKey.Startymd), "0000-00-00")

        If Not IsDate(tStartdate) Then Return
        Dim tSDate = CDate(tStartdate)
        ' The end date is six days after the start date, and every loader below receives this same
        ' pair.
        Dim tEDate = tSDate.AddDays(6)

        If AutoCheck Then
            'DoctorName
            Select Case LusrR.Bu
                Case "06"
                    txtDoctor.Text = LusrR.Name
                Case Else
                    txtDoctor.Text = doctorNameSeek(ADKey.Jinchal, ADKey.Startymd)
                    If LusrR.Bu = "11" Then txtNurse.Text = LusrR.Name
            End Select
            ' The server setting is a comma-separated list, and only its third entry is read. The
            ' UBound check keeps a list with fewer than three entries from raising an index error.
            ' For example, "N,N,y" upper-cases to "Y" and turns treatment loading off, while "N,N"
            ' leaves it on.
            Dim tJusa() As String = Split(ServerSetupRead("00", "111"), ",")
            Dim tTreatmentLoad As Boolean = True
            If UBound(tJusa) >= 2 Then
                If UCase(tJusa(2)) = "Y" Then tTreatmentLoad = False
            End If
            If tTreatmentLoad Then
                ' Journal data is loaded for these four fixed categories over the same window,
                ' before the medication data and then the vital signs.
                userInfo.JinryoLoad(tSDate, tEDate, {"인슐린주사", "행동심리증상", "치매약제", "정맥주사"}, AutoCheck, ADKey)
                userInfo.InMedLoad(tSDate, tEDate, AutoCheck, ADKey)
            End If
            'Vital Sign Data 
            Call userInfo.VitalSignData_Matching(ADKey.Chart, tSDate, tEDate)
        End If
    End Sub
    '---------------------------------------------------
    'Controls Event
    Private Sub optA5_0_CheckedChanged(sender As Object, e As EventArgs) Handles optA5_3.CheckedChanged, optA5_2.CheckedChanged, optA5_1.CheckedChanged
        ' CheckedChanged fires on the button losing its check as well as on the one gaining it, so
        ' only the newly selected button goes on. sender is late-bound here.
        If sender.Checked = False Then Return
        '일상생활 자립도'가 [보통/대부분 자립, 일부도움, 완전도움] 선택 관련 항목나열
        GubunEnabled(optA5_1.Checked)

    End Sub
    ''' <summary>
    ''' Resets A7, A8, A11 and A12a to their default options, then enables or disables the dependent
    ''' panels together. The A10 and A14 panels only change their Enabled state here; their answers
    ''' are kept.
    ''' </summary>
    Private Sub GubunEnabled(tEnable As Boolean)
        optA7_7.Checked = True : optA8_6.Checked = True
        optA11_1.Checked = True : optA12a_6.Checked = True
        pnlA7.Enabled = tEnable
        pnlA8.Enabled = tEnable
        PanelA10.Enabled = tEnable
        pnlA11.Enabled = tEnable
        ' Setting optA11_1 above raises optA11_CheckedChanged only if it was not already checked,
        ' so this direct call makes sure the A12/A13 rule is always applied again, with optA11_1
        ' selected.
        A11CheckedEvent()
        PanelA14.Enabled = tEnable

    End Sub
    ''' <summary>
    ''' A12 is open only when A5_1 and A11_5 are both selected, and A13 only when A5_1 is selected
    ''' with A11_2 or A11_4. For example, A5_1 with A11_4 locks A12 and opens A13. The call below
    ''' already applies this rule, and the repeat adds the clearing of PanelA12b.
    ''' </summary>
    Private Sub optA11_CheckedChanged(sender As Object, e As EventArgs) Handles optA11_1.CheckedChanged, optA11_2.CheckedChanged, optA11_6.CheckedChanged, optA11_3.CheckedChanged, optA11_5.CheckedChanged, optA11_4.CheckedChanged
        If sender.Checked = False Then Return
        A11CheckedEvent()
        If optA5_1.Checked And optA11_5.Checked Then
            pnlA12a.Enabled = True
            PanelA12b.Enabled = True
        Else
            ' Unlike A11CheckedEvent, this branch also clears the PanelA12b controls, so check
            ' marks left from an earlier A11_5 answer do not stay behind the disabled panel.
            Func.ControlsClear(PanelA12b)
            optA12a_6.Checked = True
            pnlA12a.Enabled = False
            PanelA12b.Enabled = False
        End If
        If optA5_1.Checked And (optA11_2.Checked Or optA11_4.Checked) Then
            pnlA13.Enabled = True
        Else
            optA13_0.Checked = True
            pnlA13.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Holds the same A12/A13 gating rule without clearing PanelA12b. It is called from
    ''' GubunEnabled and from the A11 handler.
    ''' </summary>
    Private Sub A11CheckedEvent()
        If optA5_1.Checked And optA11_5.Checked Then
            pnlA12a.Enabled = True
            PanelA12b.Enabled = True
        Else
            optA12a_6.Checked = True
            pnlA12a.Enabled = False
            PanelA12b.Enabled = False
        End If
        If optA5_1.Checked And (optA11_2.Checked Or optA11_4.Checked) Then
            pnlA13.Enabled = True
        Else
            optA13_0.Checked = True
            pnlA13.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Checking this box forces questions b through g to their 0 option and locks them. Unchecking
    ''' only unlocks them and keeps the 0 answers. There is no FormLoadChk guard, so this also runs
    ''' while the form is loading.
    ''' </summary>
    Private Sub chkA14_a_CheckedChanged(sender As Object, e As EventArgs) Handles chkA14_a.CheckedChanged
        If chkA14_a.Checked Then
            optA14b_0.Checked = True : optA14c_0.Checked = True : optA14d_0.Checked = True : optA14e_0.Checked = True
            optA14f_0.Checked = True : optA14g_0.Checked = True
            A14bPanel.Enabled = False : A14cPanel.Enabled = False : A14dPanel.Enabled = False : A14ePanel.Enabled = False
            A14fPanel.Enabled = False : A14gPanel.Enabled = False
        Else
            A14bPanel.Enabled = True : A14cPanel.Enabled = True : A14dPanel.Enabled = True : A14ePanel.Enabled = True
            A14fPanel.Enabled = True : A14gPanel.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' The B1 answer gates B2 and most of section C. The lambda resets each gated question to its 0
    ''' option in both directions, so switching back to optB1_0 also wipes earlier B2/C answers.
    ''' </summary>
    Private Sub optB1_CheckedChanged(sender As Object, e As EventArgs) Handles optB1_1.CheckedChanged, optB1_0.CheckedChanged
        If FormLoadChk = False Then Return
        If sender.Checked = False Then Return
        Dim actionEnabled As Action(Of Boolean) = Sub(tEnabled As Boolean)
                                                      pnlB2.Enabled = tEnabled : optB2_0.Checked = True
                                                      pnlC1.Enabled = tEnabled : optC1_0.Checked = True
                                                      pnlC2.Enabled = tEnabled : optC2_0.Checked = True
                                                      pnlC3.Enabled = tEnabled : optC3_0.Checked = True
                                                      pnlC4.Enabled = tEnabled : optC4_0.Checked = True
                                                      sprC5.Enabled = tEnabled : pnlC6.Enabled = tEnabled
                                                      optC6a_0.Checked = True : pnlC7a.Enabled = tEnabled : optC7a_0.Checked = True
                                                      pnlC7c.Enabled = tEnabled : optC7c_0.Checked = True
                                                  End Sub

        Select Case sender.Name
            Case optB1_0.Name
                actionEnabled(True)
            Case optB1_1.Name
                actionEnabled(False)
                ' The jump to tabiDE happens only when the user selected the button; a
                ' programmatic check during loading or a reset leaves the current tab in place.
                If sender.Focused Then
                    tabPatient.SelectedTab = tabiDE
                End If

        End Select

    End Sub
    ''' <summary>
    ''' Any key pressed on optB1_1, not only Enter, switches to the tabiDE tab.
    ''' </summary>
    Private Sub optB1_1_KeyDown(sender As Object, e As EventArgs) Handles optB1_1.KeyDown
        tabPatient.SelectedTab = tabiDE

    End Sub

    ''' <summary>
    ''' Passes the clicked row and column to Func.SpreadCheck; unlike AssessmentSpread, this sheet
    ''' feeds no score.
    ''' </summary>
    Private Sub sprC5_ButtonClicked(sender As Object, e As EditorNotifyEventArgs) Handles sprC5.ButtonClicked
        Func.SpreadCheck(sender, e.Row, e.Column)

    End Sub


    ''' <summary>
    ''' Option 0 clears and locks the C6b text and date, and option 1 only unlocks them. C7a and C7c
    ''' below follow the same pattern.
    ''' </summary>
    Private Sub optC6a_CheckedChanged(sender As Object, e As EventArgs) Handles optC6a_1.CheckedChanged, optC6a_0.CheckedChanged
        If FormLoadChk = False Then Return
        If sender.Checked = False Then Return
        If optC6a_0.Checked Then
            txtC6b_1.Text = Nothing : txtC6b_1.Enabled = False
            dtiC6b_2.Value = Nothing : dtiC6b_2.Enabled = False
        Else
            txtC6b_1.Enabled = True
            dtiC6b_2.Enabled = True
        End If

    End Sub
    Private Sub optC7a_0_CheckedChanged(sender As Object, e As EventArgs) Handles optC7a_1.CheckedChanged, optC7a_0.CheckedChanged
        If FormLoadChk = False Then Return
        If sender.Checked = False Then Return
        If optC7a_0.Checked Then
            txtC7b_1.Text = Nothing : txtC7b_1.Enabled = False
            dtiC7b_2.Value = Nothing : dtiC7b_2.Enabled = False
        Else
            txtC7b_1.Enabled = True
            dtiC7b_2.Enabled = True
        End If


    End Sub

    Private Sub optC7c_0_CheckedChanged(sender As Object, e As EventArgs) Handles optC7c_1.CheckedChanged, optC7c_0.CheckedChanged
        If FormLoadChk = False Then Return
        If sender.Checked = False Then Return
        If optC7c_0.Checked Then
            txtC7d_1.Text = Nothing : txtC7d_1.Enabled = False
            dtiC7d_2.Value = Nothing : dtiC7d_2.Enabled = False
        Else
            txtC7d_1.Enabled = True
            dtiC7d_2.Enabled = True
        End If

    End Sub


    ''' <summary>
    ''' The cell is updated first so that ADLSet reads the new selection when it recomputes the
    ''' score.
    ''' </summary>
    Private Sub sprD_ButtonClicked(sender As Object, e As EditorNotifyEventArgs) Handles AssessmentSpread.ButtonClicked
        Func.SpreadCheck(sender, e.Row, e.Column)
        ADLSet()

    End Sub
    ''' <summary>
    ''' Only rows 4, 5, 7 and 9 of AssessmentSpread feed the ADL score. Each row is read through
    ''' Func.SpreadValue with the same arguments, converted to Integer, and passed in that order as
    ''' a four-element array to newADLGaesan.
    ''' </summary>
    Private Sub ADLSet()
        txtADL.Text = modLtcDRG.newADLGaesan({CInt(Func.SpreadValue(AssessmentSpread, 4, 1, 6)), CInt(Func.SpreadValue(AssessmentSpread, 5, 1, 6)),
                            CInt(Func.SpreadValue(AssessmentSpread, 7, 1, 6)), CInt(Func.SpreadValue(AssessmentSpread, 9, 1, 6))})
    End Sub

    ''' <summary>
    ''' E3gCheckBoxControl is also handled by ChkE3_g_CheckedChanged, so checking it runs both the
    ''' group handling and the date gating.
    ''' </summary>
    Private Sub ChkE3_CheckedChanged(sender As Object, e As EventArgs) Handles SectionE3CheckH.CheckedChanged, E3gCheckBoxControl.CheckedChanged, SectionE3CheckF.CheckedChanged, SectionE3CheckE.CheckedChanged, SectionE3CheckD.CheckedChanged, SectionE3CheckC.CheckedChanged, SectionE3CheckB.CheckedChanged, SectionE3CheckA.CheckedChanged
        If FormLoadChk = False Then Return
        Func.ChkBoxEvent(sender, SectionE3CheckA, SectionE3CheckB, SectionE3CheckC, SectionE3CheckD, SectionE3CheckE, SectionE3CheckF, E3gCheckBoxControl, SectionE3CheckH)

    End Sub
    ''' <summary>
    ''' The E3 date input is usable only while E3g is checked; unchecking empties it so no date
    ''' stays behind a disabled field.
    ''' </summary>
    Private Sub ChkE3_g_CheckedChanged(sender As Object, e As EventArgs) Handles E3gCheckBoxControl.CheckedChanged
        If FormLoadChk = False Then Return
        If E3gCheckBoxControl.Checked Then
            SectionE3DateInput1.Enabled = True
        Else
            SectionE3DateInput1.Enabled = False
            SectionE3DateInput1.Value = Nothing
        End If
    End Sub
    ''' <summary>
    ''' After the group handling, chkF1_a alone gates the two F1a sub-questions. Unchecking it
    ''' resets both to option 0 before locking them, and that in turn clears their text and date
    ''' fields through their own handlers.
    ''' </summary>
    Private Sub chkF1_CheckedChanged(sender As Object, e As EventArgs) Handles chkF1_a.CheckedChanged, CheckF1W.CheckedChanged, CheckF1V.CheckedChanged, CheckF1U.CheckedChanged, CheckF1T.CheckedChanged, CheckF1S.CheckedChanged, CheckF1R.CheckedChanged, CheckF1Q.CheckedChanged, CheckF1P.CheckedChanged, CheckF1O.CheckedChanged, CheckF1N.CheckedChanged, CheckF1M.CheckedChanged, CheckF1L.CheckedChanged, CheckF1K.CheckedChanged, CheckF1J.CheckedChanged, CheckF1I.CheckedChanged, CheckF1H.CheckedChanged, SectionF1CheckG.CheckedChanged, SectionF1CheckF.CheckedChanged, SectionF1CheckE.CheckedChanged, SectionF1CheckD.CheckedChanged, SectionF1CheckC.CheckedChanged, SectionF1CheckB.CheckedChanged, Section1CheckAb.CheckedChanged, Section1CheckAa.CheckedChanged, Section1CheckZ.CheckedChanged, Section1CheckY.CheckedChanged, Section1CheckX.CheckedChanged
        If FormLoadChk = False Then Return
        Func.ChkBoxEvent(sender, chkF1_a, SectionF1CheckB, SectionF1CheckC, SectionF1CheckD, SectionF1CheckE, SectionF1CheckF, SectionF1CheckG, CheckF1H, CheckF1I, CheckF1J, CheckF1K, CheckF1L,
                    CheckF1M, CheckF1N, CheckF1O, CheckF1P, CheckF1Q, CheckF1R, CheckF1S, CheckF1T, CheckF1U, CheckF1V, CheckF1W, Section1CheckX, Section1CheckY,
                    Section1CheckZ, Section1CheckAa, Section1CheckAb)
        If sender.Name = chkF1_a.Name Then
            If chkF1_a.Checked Then
                Section1a1aPanel.Enabled = True : Section1a2aPanel.Enabled = True
            Else
                optF1a1a_0.Checked = True : optF1a2a_0.Checked = True
                Section1a1aPanel.Enabled = False : Section1a2aPanel.Enabled = False
            End If
        End If


    End Sub

    Private Sub optF1a1a_CheckedChanged(sender As Object, e As EventArgs) Handles optF1a1a_1.CheckedChanged, optF1a1a_0.CheckedChanged
        If FormLoadChk = False Then Return
        If sender.Checked = False Then Return
        If optF1a1a_0.Checked Then
            txtF1a1b_1.Text = Nothing : txtF1a1b_2.Text = Nothing : txtF1a1b_1.Enabled = False : txtF1a1b_2.Enabled = False
        Else
            txtF1a1b_1.Enabled = True : txtF1a1b_2.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' Besides the usual clear-and-lock on option 0, selecting option 1 by hand moves the cursor
    ''' straight into txtF1a2b_1.
    ''' </summary>
    Private Sub optF1a2a_CheckedChanged(sender As Object, e As EventArgs) Handles optF1a2a_1.CheckedChanged, optF1a2a_0.CheckedChanged
        If FormLoadChk = False Then Return
        If sender.Checked = False Then Return
        If optF1a2a_0.Checked Then
            txtF1a2b_1.Text = Nothing : SectionF1DateInput2.Value = Nothing
            txtF1a2b_1.Enabled = False : SectionF1DateInput2.Enabled = False
        Else
            txtF1a2b_1.Enabled = True : SectionF1DateInput2.Enabled = True
            If optF1a2a_1.Focused Then
                txtF1a2b_1.Focus()
            End If
        End If


    End Sub

    ''' <summary>
    ''' Passes F2's eight check boxes through the shared group handling and gates nothing else.
    ''' </summary>
    Private Sub chkF2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckF2H.CheckedChanged, CheckF2G.CheckedChanged, CheckF2F.CheckedChanged, CheckF2E.CheckedChanged, CheckF2D.CheckedChanged, CheckF2C.CheckedChanged, CheckF2B.CheckedChanged, CheckF2A.CheckedChanged
        If FormLoadChk = False Then Return
        Func.ChkBoxEvent(sender, CheckF2A, CheckF2B, CheckF2C, CheckF2D, CheckF2E, CheckF2F, CheckF2G, CheckF2H)

    End Sub
    ''' <summary>
    ''' CheckG1A is tested after every change in the G1 group, not only its own. Any change while A
    ''' is unchecked clears txtG1a_1 and resets G1a2 to option 0 again. Focus moves only when A
    ''' itself has focus.
    ''' </summary>
    Private Sub chkG1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckG1E.CheckedChanged, CheckG1D.CheckedChanged, CheckG1C.CheckedChanged, CheckG1B.CheckedChanged, CheckG1A.CheckedChanged, Group1CheckG.CheckedChanged, Group1CheckF.CheckedChanged
        If FormLoadChk = False Then Return
        Func.ChkBoxEvent(sender, CheckG1A, CheckG1B, CheckG1C, CheckG1D, CheckG1E, Group1CheckF, Group1CheckG)
        If CheckG1A.Checked Then
            txtG1a_1.Enabled = True
            Group1aPanel2.Enabled = True
            If CheckG1A.Focused Then txtG1a_1.Focus()
        Else
            txtG1a_1.Enabled = False
            txtG1a_1.Text = Nothing
            optG1a2_0.Checked = True
            Group1aPanel2.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Options 1 and 2 both open the G2b fields, G2c and btnG2b. Option 0 empties the three text
    ''' boxes and resets G2c to option 0.
    ''' </summary>
    Private Sub optG2a_0_CheckedChanged(sender As Object, e As EventArgs) Handles optG2a_2.CheckedChanged, optG2a_0.CheckedChanged, optG2a_1.CheckedChanged
        If FormLoadChk = False Then Return
        If sender.Checked = False Then Return
        Dim gubun = optG2a_2.Checked Or optG2a_1.Checked
        If gubun Then
            txtG2b_1.Enabled = True : txtG2b_2.Enabled = True : txtG2b_3.Enabled = True : Group2cPanel.Enabled = True : btnG2b.Enabled = True
        Else
            txtG2b_1.Enabled = False : txtG2b_1.Text = Nothing : txtG2b_2.Enabled = False : txtG2b_2.Text = Nothing
            txtG2b_3.Enabled = False : txtG2b_3.Text = Nothing
            optG2c_0.Checked = True : Group2cPanel.Enabled = False : btnG2b.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Same clear-and-lock pattern as C6a, for the H21b value and date.
    ''' </summary>
    Private Sub optH21a_1_CheckedChanged(sender As Object, e As EventArgs) Handles optH21a_1.CheckedChanged, optH21a_0.CheckedChanged
        If FormLoadChk = False Then Return
        If sender.Checked = False Then Return
        If optH21a_0.Checked Then
            txtH21b_1.Text = Nothing : txtH21b_1.Enabled = False
            H21bDateTimeInput.Value = Nothing : H21bDateTimeInput.Enabled = False
        Else
            txtH21b_1.Enabled = True : H21bDateTimeInput.Enabled = True
        End If

    End Sub
    Private Sub optH23a_1_CheckedChanged(sender As Object, e As EventArgs) Handles optH23a_1.CheckedChanged, optH23a_0.CheckedChanged
        If FormLoadChk = False Then Return
        If sender.Checked = False Then Return
        If optH23a_0.Checked Then
            txtH23b_1.Text = Nothing : txtH23b_1.Enabled = False
            H23bDateTimeInput.Value = Nothing : H23bDateTimeInput.Enabled = False
        Else
            txtH23b_1.Enabled = True : H23bDateTimeInput.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Two questions share one rule: H4 is open if either H3a or H3b has option 1 selected. For
    ''' example, H3a_0 with H3b_1 keeps H4 open, and only both at 0 locks H4 and resets H4a and H4b
    ''' to 0.
    ''' </summary>
    Private Sub optH3a_0_CheckedChanged(sender As Object, e As EventArgs) Handles optH3b_1.CheckedChanged, optH3b_0.CheckedChanged, optH3a_1.CheckedChanged, optH3a_0.CheckedChanged
        If FormLoadChk = False Then Return
        If sender.Checked = False Then Return
        Dim mEnabled As Boolean = optH3a_1.Checked Or optH3b_1.Checked
        pnlH4a.Enabled = mEnabled
        Group4bPanel.Enabled = mEnabled
        btnH4.Enabled = mEnabled
        If mEnabled = False Then
            optH4a_0.Checked = True
            optH4b_0.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Option 0 empties and locks the I2b date, and option 1 unlocks it.
    ''' </summary>
    Private Sub optI2a_CheckedChanged(sender As Object, e As EventArgs) Handles optI2a_1.CheckedChanged, optI2a_0.CheckedChanged
        If FormLoadChk = False Then Return
        If sender.Checked = False Then Return
        If optI2a_0.Checked Then
            dtiI2b.Value = Nothing
            dtiI2b.Enabled = False
        Else
            dtiI2b.Enabled = True
        End If
    End Sub
    Private Sub chkI4_CheckedChanged(sender As Object, e As EventArgs) Handles chkI4_e.CheckedChanged, chkI4_d.CheckedChanged, chkI4_c.CheckedChanged, chkI4_b.CheckedChanged, chkI4_a.CheckedChanged
        If FormLoadChk = False Then Return
        Func.ChkBoxEvent(sender, chkI4_a, chkI4_b, chkI4_c, chkI4_d, chkI4_e)

    End Sub

    ''' <summary>
    ''' Only the d and e boxes gate panels, and only when that box is the sender. The panels follow
    ''' the box's check state but keep their contents when locked.
    ''' </summary>
    Private Sub chkI5_CheckedChanged(sender As Object, e As EventArgs) Handles chkI5_g.CheckedChanged, chkI5_f.CheckedChanged, chkI5_e.CheckedChanged, chkI5_d.CheckedChanged, chkI5_c.CheckedChanged, chkI5_b.CheckedChanged, chkI5_a.CheckedChanged
        If FormLoadChk = False Then Return
        Func.ChkBoxEvent(sender, chkI5_a, chkI5_b, chkI5_c, chkI5_d, chkI5_e, chkI5_f, chkI5_g)
        Select Case sender.Name
            Case chkI5_d.Name
                pnlI5d.Enabled = chkI5_d.Checked
            Case chkI5_e.Name
                pnlI5e.Enabled = chkI5_e.Checked
        End Select


    End Sub
    ''' <summary>
    ''' Item E gates two text boxes and clears them when unchecked. Item j gates two option panels
    ''' and resets them to option 0 when unchecked.
    ''' </summary>
    Private Sub chkK1_CheckedChanged(sender As Object, e As EventArgs) Handles chkK1_l.CheckedChanged, chkK1_k.CheckedChanged, chkK1_j.CheckedChanged, chkK1_i.CheckedChanged, chkK1_h.CheckedChanged, chkK1_g.CheckedChanged, chkK1_f.CheckedChanged, ChecklistK1ItemE.CheckedChanged, chkK1_d.CheckedChanged, chkK1_c.CheckedChanged, chkK1_b.CheckedChanged, ChecklistK1ItemA.CheckedChanged
        If FormLoadChk = False Then Return
        Func.ChkBoxEvent(sender, ChecklistK1ItemA, chkK1_b, chkK1_c, chkK1_d, ChecklistK1ItemE, chkK1_f, chkK1_g, chkK1_h, chkK1_i, chkK1_j, chkK1_k, chkK1_l)
        Select Case sender.Name
            Case ChecklistK1ItemE.Name
                If ChecklistK1ItemE.Checked Then
                    txtK1e_1.Enabled = True : txtK1e_2.Enabled = True
                Else
                    txtK1e_1.Enabled = False : txtK1e_1.Text = Nothing : txtK1e_2.Enabled = False : txtK1e_2.Text = Nothing
                End If
            Case chkK1_j.Name
                If chkK1_j.Checked Then
                    pnlK1j_1.Enabled = True : pnlK1j_2.Enabled = True
                Else
                    pnlK1j_1.Enabled = False : pnlK1j_2.Enabled = False
                    optK1j1_0.Checked = True : optK1j2_0.Checked = True
                End If
        End Select

    End Sub


    ''' <summary>
    ''' Only a click on a column header past column 0 goes on. Every row of that column is passed
    ''' through Func.SpreadCheck and then set to True, so one header click selects that choice for
    ''' the whole sheet. Only AssessmentSpread then has its ADL score recomputed.
    ''' </summary>
    Private Sub spr_CellClick(sender As Object, e As CellClickEventArgs) Handles AssessmentSpread.CellClick, sprC5.CellClick
        If e.ColumnHeader = False OrElse e.Column <= 0 Then Exit Sub
        Dim tSpread As FarPoint.Win.Spread.FpSpread = sender
        With tSpread.Sheets(0)
            For i As Integer = 0 To .RowCount - 1
                Func.SpreadCheck(tSpread, i, e.Column)
                .Cells(i, e.Column).Value = True
            Next
            If tSpread.Name = AssessmentSpread.Name Then ADLSet()
        End With

    End Sub
    '---------------------------------------------------
    'Controls KeyPress
    Private Sub txt_n1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtC7d_1.KeyPress, txtK2.KeyPress
        ' The third argument is 1 wherever the limit has a decimal part (9.9, 99.9, 999.9) and 0
        ' otherwise; here the limit is 9.
        TxtNumeric_Keypress(sender, e, 0, 0, 9)

    End Sub

    Private Sub txtG2b_3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtG2b_3.KeyPress
        TxtNumeric_Keypress(sender, e, 0, 0, 5)

    End Sub
    Private Sub txt_n1_1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtC7b_1.KeyPress
        TxtNumeric_Keypress(sender, e, 1, 0, 9.9)

    End Sub

    Private Sub txtG2b_12_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtG2b_2.KeyPress, txtG2b_1.KeyPress
        TxtNumeric_Keypress(sender, e, 0, 0, 10)

    End Sub

    Private Sub txt_n2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtC6b_1.KeyPress, txtK1e_2.KeyPress
        TxtNumeric_Keypress(sender, e, 0, 0, 99)

    End Sub
    Private Sub txt_n2_1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtG1a_1.KeyPress, txtF1a2b_1.KeyPress
        TxtNumeric_Keypress(sender, e, 1, 0, 99.9)

    End Sub
    Private Sub txt_n3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtA9L.KeyPress, txtA9H.KeyPress, txtF1a1b_2.KeyPress, txtF1a1b_1.KeyPress
        TxtNumeric_Keypress(sender, e, 0, 0, 999)

    End Sub

    Private Sub txt_n3_1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtH23b_1.KeyPress, txtH21b_1.KeyPress, txtK1e_1.KeyPress
        TxtNumeric_Keypress(sender, e, 1, 0, 999.9)

    End Sub

    ''' <summary>
    ''' Typing a positive number into one of the three G2b boxes sets the other two to "0"; for
    ''' example, entering 3 in txtG2b_2 writes "0" into txtG2b_1 and txtG2b_3. A value whose Val is
    ''' 0 leaves the others alone.
    ''' </summary>
    Private Sub txtG2b_123_TextChanged(sender As Object, e As EventArgs) Handles txtG2b_3.TextChanged, txtG2b_2.TextChanged, txtG2b_1.TextChanged
        Dim tText As DevComponents.DotNetBar.Controls.TextBoxX = CType(sender, DevComponents.DotNetBar.Controls.TextBoxX)
        ' Only the box the user is typing in goes on. The "0" written into the other boxes raises
        ' their TextChanged as well, but they are not focused, so they exit here instead of
        ' resetting each other.
        If tText.Focused = False Then Exit Sub
        Dim tControls() As DevComponents.DotNetBar.Controls.TextBoxX = {txtG2b_1, txtG2b_2, txtG2b_3}
        For i As Integer = 0 To UBound(tControls)
            If Val(tText.Text) > 0 Then
                If tText.Name <> tControls(i).Name Then
                    CType(tControls(i), TextBox).Text = "0"
                End If
            End If
        Next i

    End Sub

    Private Sub optA5_1_KeyDown(sender As Object, e As KeyEventArgs) Handles optA8_6.KeyDown, optA8_5.KeyDown, optA8_4.KeyDown, optA8_3.KeyDown, optA8_2.KeyDown, optA8_1.KeyDown, optA7_7.KeyDown, optA7_6.KeyDown, optA7_5.KeyDown, optA7_4.KeyDown, optA7_3.KeyDown, optA7_2.KeyDown, optA7_1.KeyDown, optA5_3.KeyDown, optA5_2.KeyDown, optA5_1.KeyDown, chkA12b_8.KeyDown, chkA12b_7.KeyDown, chkA12b_6.KeyDown, chkA12b_5.KeyDown, chkA12b_4.KeyDown, chkA12b_3.KeyDown, chkA12b_2.KeyDown, chkA12b_1.KeyDown, optA12a_1.KeyDown, optA12a_2.KeyDown, optA12a_6.KeyDown, optA12a_3.KeyDown, optA12a_5.KeyDown, optA12a_4.KeyDown, chkA14_a.KeyDown, optA13_1.KeyDown, optA13_0.KeyDown, optA11_1.KeyDown, optA11_2.KeyDown, optA11_6.KeyDown, optA11_3.KeyDown, optA11_5.KeyDown, optA11_4.KeyDown, txtA9L.KeyDown, txtA9H.KeyDown, optA10d_0.KeyDown, optA10d_1.KeyDown, optA10c_0.KeyDown, optA10c_1.KeyDown, optA10b_0.KeyDown, optA10b_1.KeyDown, optA10a_0.KeyDown, optA10a_1.KeyDown, optA14g_0.KeyDown, optA14g_1.KeyDown, optA14f_0.KeyDown, optA14f_1.KeyDown, optA14e_0.KeyDown, optA14e_1.KeyDown, optA14d_0.KeyDown, optA14d_1.KeyDown, optA14c_0.KeyDown, optA14c_1.KeyDown, optA14b_0.KeyDown, optA14b_1.KeyDown

        ' Enter is turned into a Tab keystroke, so the user can step through section A with Enter;
        ' the Enter key itself is not marked handled.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Enter in the nurse field moves to the B/C tab and focuses pnlB1; the Tab sent afterwards
    ''' moves focus on from the panel to the next control in tab order.
    ''' </summary>
    Private Sub txtNurse_KeyDown(sender As Object, e As KeyEventArgs) Handles txtNurse.KeyDown
        If e.KeyCode = Keys.Enter Then
            tabPatient.SelectedTab = tabiBC
            pnlB1.Focus()
            SendKeys.Send("{tab}")

        End If
    End Sub

    Private Sub optB1_0_KeyDown(sender As Object, e As KeyEventArgs) Handles optB2_2.KeyDown, optB2_1.KeyDown, optB2_0.KeyDown, optB1_1.KeyDown, optB1_0.KeyDown, optC7c_1.KeyDown, optC7a_1.KeyDown, optC7a_0.KeyDown, dtiC7b_2.KeyDown, optC6a_1.KeyDown, optC6a_0.KeyDown, optC4_1.KeyDown, optC4_0.KeyDown, optC3_3.KeyDown, optC3_0.KeyDown, optC3_2.KeyDown, optC3_1.KeyDown, optC2_3.KeyDown, optC2_0.KeyDown, optC2_2.KeyDown, optC2_1.KeyDown, optC1_2.KeyDown, optC1_0.KeyDown, optC1_1.KeyDown, dtiC6b_2.KeyDown, txtC7d_1.KeyDown, txtC7b_1.KeyDown, txtC6b_1.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{tab}")

        End If
    End Sub

    ''' <summary>
    ''' Enter or Tab inside either spreadsheet is handled here, and the default key handling is
    ''' suppressed for both keys. Before the last row, the cursor moves down one row and always back
    ''' to column 1.
    ''' </summary>
    Private Sub spr_DialogKey(sender As Object, e As DialogKeyEventArgs) Handles AssessmentSpread.DialogKey, sprC5.DialogKey
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then

            Dim tSpread As FarPoint.Win.Spread.FpSpread = CType(sender, FpSpread)
            Dim tSheet As SheetView = tSpread.Sheets(0)
            e.Handled = True
            ' On the last row, focus leaves the sheet for the panel that follows it, and the Tab
            ' sent moves on to the next control. Any other spreadsheet falls into the empty Case
            ' Else and just stays where it is.
            If tSheet.ActiveRowIndex = tSheet.RowCount - 1 Then
                Select Case tSpread.Name
                    Case sprC5.Name
                        pnlC6.Focus()
                        SendKeys.Send("{tab}")
                    Case AssessmentSpread.Name
                        SectionD11Panel.Focus()
                        SendKeys.Send("{tab}")
                    Case Else
                End Select
            Else
                tSheet.SetActiveCell(tSheet.ActiveRowIndex + 1, 1)
            End If

        End If
    End Sub

End Class
End Namespace
