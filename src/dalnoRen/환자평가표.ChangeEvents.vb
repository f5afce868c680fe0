' Handles change and click events for an assessment form control: checkbox groups, paired radio
' buttons, spreadsheet header clicks and lookup buttons. Most handlers exit while FormLoadChk is
' False, so values set in code during loading do not set off the clearing and enabling logic.
' Checkbox handlers pass the clicked box and its whole group from GetCheckBoxesByGroup to
' ChkBoxEvent, then switch any dependent panels. Radio handlers act only for the newly checked
' button, and picking the _0 option clears and disables the follow-up inputs. Lookup buttons go
' through ltcDRGResultSeek, which opens a modal search form keyed by ADKey and returns the picked
' values by reference.
Namespace dalnoRen
Partial Public Class 환자평가표
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Reads the scores in rows 4, 5, 7 and 9 of sprD, in the order dressing, washing, meal and
    ''' turning. It passes them as one array to newADLGaesan and shows the returned text in lblADL.
    ''' spr_CellClick calls it again after a header click fills a column of sprD, so the label stays
    ''' in step with the sheet.
    ''' </summary>
    Private Sub ADLSet()
        Dim dressScore As Integer = SpreadValue(sprD, 4, 1, 6) ''옷입기
        Dim washScore As Integer = SpreadValue(sprD, 5, 1, 6) ''세수하기
        Dim mealScore As Integer = SpreadValue(sprD, 7, 1, 6) ''식사하기
        Dim turnScore As Integer = SpreadValue(sprD, 9, 1, 6) ''체위변경

        lblADL.Text = newADLGaesan(New Integer() {dressScore, washScore, mealScore, turnScore})
    End Sub

    Private Sub ChkE3_CheckedChanged(sender As Object, e As EventArgs) Handles ChkE3_b.CheckedChanged, ChkE3_a.CheckedChanged, ChkE3_d.CheckedChanged, ChkE3_c.CheckedChanged, ChkE3_e.CheckedChanged, ChkE3_f.CheckedChanged, ChkE3_g.CheckedChanged, ChkE3_h.CheckedChanged
        ' FormLoadChk is False while the form is being filled from code, so group logic and
        ' clearing do not run on loaded values.
        If FormLoadChk = False Then Exit Sub
        ' The group key must match a Case in GetCheckBoxesByGroup. An unknown key makes it return
        ' Nothing, and ChkBoxEvent would then receive Nothing as the group.
        ChkBoxEvent(sender, GetCheckBoxesByGroup("E3"))
    End Sub

    Private Sub chkF1_CheckedChanged(sender As Object, e As EventArgs) Handles chkF1_a.CheckedChanged, chkF1_b.CheckedChanged, chkF1_c.CheckedChanged, chkF1_d.CheckedChanged, chkF1_e.CheckedChanged, chkF1_f.CheckedChanged, chkF1_g.CheckedChanged, chkF1_h.CheckedChanged, chkF1_i.CheckedChanged, chkF1_j.CheckedChanged, chkF1_k.CheckedChanged, chkF1_l.CheckedChanged, chkF1_m.CheckedChanged, chkF1_n.CheckedChanged, chkF1_o.CheckedChanged, chkF1_p.CheckedChanged, chkF1_q.CheckedChanged, chkF1_r.CheckedChanged, chkF1_s.CheckedChanged, chkF1_t.CheckedChanged, chkF1_u.CheckedChanged, chkF1_v.CheckedChanged, chkF1_w.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        ChkBoxEvent(sender, GetCheckBoxesByGroup("F1"))
        ' sender is typed Object, so Name is reached by late binding. The box is found by
        ' comparing names, not references.
        If sender.Name = chkF1_a.Name Then
            If chkF1_a.Checked = True Then
                pnlF1a1a.Enabled = True
                pnlF1a2a.Enabled = True
            Else
                ' Setting the _0 options raises their CheckedChanged handlers, which clear and
                ' disable the F1a1b and F1a2b inputs. Unchecking F1_a therefore also empties those
                ' inputs before the panels are locked.
                optF1a1a_0.Checked = True
                optF1a2a_0.Checked = True
                pnlF1a1a.Enabled = False
                pnlF1a2a.Enabled = False
            End If
        End If
    End Sub

    Private Sub optF1a1a_CheckedChanged(sender As Object, e As EventArgs) Handles optF1a1a_1.CheckedChanged, optF1a1a_0.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        ' Switching a radio pair raises CheckedChanged twice: once for the button losing its check
        ' and once for the one gaining it. This guard lets the body run only for the newly checked
        ' button, so it runs once per switch.
        If sender.Checked = False Then Exit Sub
        ' The _0 choice empties both text boxes and disables them with their lookup buttons. The
        ' _1 choice only enables them and keeps whatever text is already there.
        If optF1a1a_0.Checked = True Then
            txtF1a1b_1.Text = ""
            txtF1a1b_2.Text = ""
            txtF1a1b_1.Enabled = False
            txtF1a1b_2.Enabled = False
            btnF1a1b_1.Enabled = False
            btnF1a1b_2.Enabled = False
        Else
            txtF1a1b_1.Enabled = True
            txtF1a1b_2.Enabled = True
            btnF1a1b_1.Enabled = True
            btnF1a1b_2.Enabled = True
        End If
    End Sub

    Private Sub optF1a2a_CheckedChanged(sender As Object, e As EventArgs) Handles optF1a2a_1.CheckedChanged, optF1a2a_0.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        ' Same single-run guard as the F1a1a pair. Choosing _0 clears txtF1a2b_1 and the
        ' dtiF1a2b_2 text and locks them with btnF1a2a.
        If sender.Checked = False Then Exit Sub
        If optF1a2a_0.Checked = True Then
            txtF1a2b_1.Text = ""
            dtiF1a2b_2.Text = ""
            txtF1a2b_1.Enabled = False
            dtiF1a2b_2.Enabled = False
            btnF1a2a.Enabled = False
        Else
            txtF1a2b_1.Enabled = True
            dtiF1a2b_2.Enabled = True
            btnF1a2a.Enabled = True
        End If
    End Sub

    Private Sub chkF2_CheckedChanged(sender As Object, e As EventArgs) Handles chkF2_a.CheckedChanged, chkF2_b.CheckedChanged, chkF2_c.CheckedChanged, chkF2_d.CheckedChanged, chkF2_e.CheckedChanged, chkF2_f.CheckedChanged, chkF2_g.CheckedChanged, chkF2_h.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        ChkBoxEvent(sender, GetCheckBoxesByGroup("F2"))
    End Sub

    Private Sub chkG1_CheckedChanged(sender As Object, e As EventArgs) Handles chkG1_a.CheckedChanged, chkG1_b.CheckedChanged, chkG1_c.CheckedChanged, chkG1_d.CheckedChanged, chkG1_e.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        ChkBoxEvent(sender, GetCheckBoxesByGroup("G1"))
    End Sub

    Private Sub sprG2_ButtonClicked(sender As Object, e As FarPoint.Win.Spread.EditorNotifyEventArgs) Handles sprG2.ButtonClicked
        SpreadCheck(sender, e.Row, e.Column)
    End Sub

    Private Sub optH21a_1_CheckedChanged(sender As Object, e As EventArgs) Handles optH21a_1.CheckedChanged, optH21a_0.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub
        If optH21a_0.Checked = True Then
            txtH21b_1.Text = ""
            ' The date input is reset to DateTime.MinValue here, while the text box beside it is
            ' emptied.
            dtiH21b_2.Value = System.DateTime.MinValue
            txtH21b_1.Enabled = False
            dtiH21b_2.Enabled = False
            btnH21b_1.Enabled = False
        Else
            txtH21b_1.Enabled = True
            dtiH21b_2.Enabled = True
            btnH21b_1.Enabled = True
        End If
    End Sub

    Private Sub optH3a_0_CheckedChanged(sender As Object, e As EventArgs) Handles optH3a_1.CheckedChanged, optH3a_0.CheckedChanged, optH3b_1.CheckedChanged, optH3b_0.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub
        ' The H4 panels open when either H3a or H3b is on _1. For example, H3a_0 with H3b_1
        ' enables them. Only when both are on _0 are the panels disabled and H4a and H4b forced
        ' back to _0.
        If optH3a_1.Checked = True Or optH3b_1.Checked = True Then
            PanelH4a.Enabled = True
            PanelH4b.Enabled = True
        Else
            PanelH4a.Enabled = False
            PanelH4b.Enabled = False
            optH4a_0.Checked = True
            optH4b_0.Checked = True
        End If
    End Sub

    Private Sub sprI1_DialogKey(sender As Object, e As FarPoint.Win.Spread.DialogKeyEventArgs) Handles Item1Spread.DialogKey
        ' Enter in Item1Spread is turned into a Tab keystroke sent to the focused control. Enter
        ' then moves on the way Tab does.
        If e.KeyCode = Keys.Return Then ''엔터 --> 탭
            SendKeys.Send("{tab}")
        End If

    End Sub

    Private Sub optI2a_CheckedChanged(sender As Object, e As EventArgs) Handles optI2a_1.CheckedChanged, optI2a_0.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub

        If optI2a_0.Checked = True Then
            ' Choosing _0 resets the date to DateTime.MinValue before disabling it, so no stale
            ' date stays behind.
            Item2bDateTime.Value = System.DateTime.MinValue
            Item2bDateTime.Enabled = False
        Else
            Item2bDateTime.Enabled = True
        End If
    End Sub

    Private Sub chkI4_CheckedChanged(sender As Object, e As EventArgs) Handles Item4CheckA.CheckedChanged, Item4CheckB.CheckedChanged, Item4CheckC.CheckedChanged, Item4CheckD.CheckedChanged, Item4CheckE.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        ChkBoxEvent(sender, GetCheckBoxesByGroup("I4"))
        If sender.Name = Item4CheckB.Name Then
            ' The I4b panel's Enabled state simply mirrors box B. Other boxes in the group leave
            ' it as it is.
            PanelI4b.Enabled = Item4CheckB.Checked
        End If
    End Sub

    Private Sub chkI5_CheckedChanged(sender As Object, e As EventArgs) Handles Item5CheckA.CheckedChanged, Item5CheckB.CheckedChanged, Item5CheckC.CheckedChanged, Item5CheckD.CheckedChanged, chkI5_e.CheckedChanged, chkI5_f.CheckedChanged, chkI5_g.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        ChkBoxEvent(sender, GetCheckBoxesByGroup("I5"))
        ' Only boxes D and e have dependent panels. Each panel's Enabled state follows its own
        ' box.
        Select Case sender.Name
            Case Item5CheckD.Name
                pnlI5d.Enabled = Item5CheckD.Checked
            Case chkI5_e.Name
                pnlI5e.Enabled = chkI5_e.Checked
        End Select
    End Sub

    Private Sub chkK1_CheckedChanged(sender As Object, e As EventArgs) Handles chkK1_a.CheckedChanged, chkK1_b.CheckedChanged, chkK1_c.CheckedChanged, chkK1_d.CheckedChanged, chkK1_e.CheckedChanged, chkK1_f.CheckedChanged, chkK1_g.CheckedChanged, chkK1_h.CheckedChanged, chkK1_i.CheckedChanged, chkK1_j.CheckedChanged, chkK1_k.CheckedChanged, chkK1_l.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        ChkBoxEvent(sender, GetCheckBoxesByGroup("K1"))
    End Sub

    ''' <summary>
    ''' A click on a column header marks every row of that column on the first sheet. Body cells and
    ''' column 0 and below are ignored.
    ''' </summary>
    Private Sub spr_CellClick(sender As Object, e As FarPoint.Win.Spread.CellClickEventArgs) Handles sprD.CellClick, sprC5.CellClick, sprG2.CellClick
        If e.ColumnHeader = False Then Exit Sub
        If e.Column <= 0 Then Exit Sub

        Dim spd As FarPoint.Win.Spread.FpSpread = sender
        Dim sheet As FarPoint.Win.Spread.SheetView = spd.Sheets(0)

        ' Each row first goes through SpreadCheck and is then set to True. For a 10-row sheet and
        ' header column 3, cells (0,3) through (9,3) are all checked.
        For i As Integer = 0 To sheet.RowCount - 1
            SpreadCheck(spd, i, e.Column)
            sheet.Cells(i, e.Column).Value = True
        Next

        ' Only sprD feeds the ADL score. After its column is filled, ADLSet reads the new values
        ' again.
        If spd.Name = sprD.Name Then
            ADLSet()
        End If

        sheet = Nothing
    End Sub

#Region "옵션버튼 그룹"
    ''' <summary>
    ''' Returns the radio buttons of a group, and the key is matched without regard to case through
    ''' UCase. A5, A7 and A8 put Nothing at index 0, so the index equals the option number starting
    ''' at 1. The other groups begin with their _0 button at index 0. An unknown key returns Nothing
    ''' because no Case matches and Opt was preset to Nothing.
    ''' </summary>
    Friend Function Opt(ByVal Gubun As String) As RadioButton()
        Opt = Nothing
        Select Case UCase(Gubun)
            Case "A5"
                Return New RadioButton() {Nothing, optA5_1, optA5_2, optA5_3}
            Case "A7"
                Return New RadioButton() {Nothing, optA7_1, optA7_2, optA7_3, optA7_4, optA7_5, optA7_6, optA7_7}
            Case "A8"
                Return New RadioButton() {Nothing, optA8_1, optA8_2, optA8_3, optA8_4, optA8_5, optA8_6}

            Case "B1"
                Return New RadioButton() {optB1_0, optB1_1}
            Case "B2"
                Return New RadioButton() {optB2_0, optB2_1, optB2_2}

            Case "C1"
                Return New RadioButton() {optC1_0, optC1_1, optC1_2}
            Case "C2"
                Return New RadioButton() {optC2_0, optC2_1, optC2_2, optC2_3}
            Case "C3"
                Return New RadioButton() {optC3_0, optC3_1, optC3_2, optC3_3}
            Case "C4"
                Return New RadioButton() {optC4_0, optC4_1}
            Case "C6A"
                Return New RadioButton() {optC6a_0, optC6a_1}

            Case "D11"
                Return New RadioButton() {optD11_0, optD11_1}
            Case "D12A"
                Return New RadioButton() {optD12a_0, optD12a_1}
            Case "D12B"
                Return New RadioButton() {optD12b_0, optD12b_1}
            Case "D12C"
                Return New RadioButton() {optD12c_0, optD12c_1}

            Case "E1"
                Return New RadioButton() {optE1_0, optE1_1, optE1_2, optE1_3}
            Case "E2"
                Return New RadioButton() {optE2_0, optE2_1, optE2_2, optE2_3}

            Case "F1A1A"
                Return New RadioButton() {optF1a1a_0, optF1a1a_1}
            Case "F1A2A"
                Return New RadioButton() {optF1a2a_0, optF1a2a_1}

            Case "G3A"
                Return New RadioButton() {optG3a_0, optG3a_1, optG3a_2}
            Case "G3B"
                Return New RadioButton() {optG3b_0, optG3b_1, optG3b_2}
            Case "G4"
                Return New RadioButton() {optG4_0, optG4_1}

            Case "H1"
                Return New RadioButton() {optH1_0, optH1_1}
            Case "H21A"
                Return New RadioButton() {optH21a_0, optH21a_1}
            Case "H22"
                Return New RadioButton() {optH22_0, optH22_1, optH22_2}

            Case "H3A"
                Return New RadioButton() {optH3a_0, optH3a_1}
            Case "H3B"
                Return New RadioButton() {optH3b_0, optH3b_1}
            Case "H4A"
                Return New RadioButton() {optH4a_0, optH4a_1, optH4a_2, optH4a_3, optH4a_4}
            Case "H4B"
                Return New RadioButton() {optH4b_0, optH4b_1, optH4b_2, optH4b_3, optH4b_4, optH4b_5}

            Case "I2A"
                Return New RadioButton() {optI2a_0, optI2a_1}
            Case "I3"
                Return New RadioButton() {optI3_0, optI3_1, optI3_2}

            Case "J1"
                Return New RadioButton() {optJ1_0, optJ1_1, optJ1_2}

        End Select
    End Function
#End Region

#Region "체크박스 그룹"
    ''' <summary>
    ''' Returns the checkboxes of a group in a to z order, so index 0 is box a. The key is matched
    ''' without regard to case. An unknown key returns Nothing. I4 and I5 mix Item-style and
    ''' chk-style names in a single array.
    ''' </summary>
    Friend Function GetCheckBoxesByGroup(ByVal Gubun As String) As CheckBox()
        GetCheckBoxesByGroup = Nothing
        Select Case UCase(Gubun)
            Case "E3"
                Return New CheckBox() {ChkE3_a, ChkE3_b, ChkE3_c, ChkE3_d, ChkE3_e, ChkE3_f, ChkE3_g, ChkE3_h}
            Case "F1"
                Return New CheckBox() {chkF1_a, chkF1_b, chkF1_c, chkF1_d, chkF1_e, chkF1_f, chkF1_g, chkF1_h, chkF1_i, chkF1_j, chkF1_k, chkF1_l, chkF1_m, chkF1_n, chkF1_o, chkF1_p, chkF1_q, chkF1_r, chkF1_s, chkF1_t, chkF1_u, chkF1_v, chkF1_w}
            Case "F2"
                Return New CheckBox() {chkF2_a, chkF2_b, chkF2_c, chkF2_d, chkF2_e, chkF2_f, chkF2_g, chkF2_h}
            Case "G1"
                Return New CheckBox() {chkG1_a, chkG1_b, chkG1_c, chkG1_d, chkG1_e}

            Case "I4"
                Return New CheckBox() {Item4CheckA, Item4CheckB, Item4CheckC, Item4CheckD, Item4CheckE}
            Case "I5"
                Return New CheckBox() {Item5CheckA, Item5CheckB, Item5CheckC, Item5CheckD, chkI5_e, chkI5_f, chkI5_g}
            Case "K1"
                Return New CheckBox() {chkK1_a, chkK1_b, chkK1_c, chkK1_d, chkK1_e, chkK1_f, chkK1_g, chkK1_h, chkK1_i, chkK1_j, chkK1_k, chkK1_l}

        End Select
    End Function
#End Region

    ''' <summary>
    ''' Opens the lookup form modally and hands its picks back through the ByRef Value1 and Value2.
    ''' It returns True only when a non-blank Value1 comes back. When Text properties are passed for
    ''' these arguments, VB writes the values back into the controls after the call.
    ''' </summary>
    Private Function ltcDRGResultSeek(lGubun As String, ByRef Value1 As String, Optional ByRef Value2 As String = "", Optional PrevMonth As Integer = 0) As Boolean
        ' Any lookup form already open under this name is closed first, so only the new instance
        ' stays.
        For Each frm As Form In System.Windows.Forms.Application.OpenForms
            If frm.Name = "FrmLtcDRGResultSeek" Then
                frm.Close()
            End If
        Next

        Dim seekForm As New FrmLtcDRGResultSeek
        seekForm.lGubun = lGubun
        seekForm.Saup = ADKey.Saup
        seekForm.Chart = ADKey.Chart
        seekForm.Yuhyung = ADKey.Yuhyung
        seekForm.Ibymd = ADKey.Ibymd

        ' firstSetting gets the start date from ADKey and the PrevMonth count from the caller (1
        ' or 6 in this file). If it fails, the form is closed without being shown and False is
        ' returned.
        If seekForm.firstSetting(ADKey.Startymd, PrevMonth) = False Then
            seekForm.Close()
            ltcDRGResultSeek = False
            Exit Function
        End If

        seekForm.ShowDialog()

        ' Both values blank counts as a cancel. In that case the ByRef arguments keep what they
        ' held on entry.
        If Trim(seekForm.Value1) = "" And Trim(seekForm.Value2) = "" Then   ''취소선택
            seekForm.Dispose()
            ltcDRGResultSeek = False
            Exit Function
        Else
            Value1 = seekForm.Value1
            Value2 = seekForm.Value2
            seekForm.Dispose()
            seekForm = Nothing

            ' Value2 is still copied out even when Value1 is blank, but the call then reports
            ' False. For example, Value1 "" with Value2 "X" writes "X" and returns False.
            If Trim(Value1) = "" Then
                ltcDRGResultSeek = False
            Else
                ltcDRGResultSeek = True
            End If
        End If
    End Function

    Private Sub btnA9_Click(sender As Object, e As EventArgs) Handles btnA9.Click
        If Trim(ADKey.Chart) = "" Then Exit Sub
        ' The result is ignored because txtA9H and txtA9L are updated directly through ByRef
        ' write-back of their Text properties.
        ltcDRGResultSeek("A9", txtA9H.Text, txtA9L.Text, 1)
    End Sub

    Private Sub btnC6b_Click(sender As Object, e As EventArgs) Handles btnC6b.Click
        If Trim(ADKey.Chart) = "" Then Exit Sub
        If optC6a_1.Checked = False Then Exit Sub   ''수정요양비 있음일때만 가능
        Dim ErDate As String = ""
        ' ErDate receives the second lookup value. It is formatted through Set_Date into dtiC6b_2
        ' only when the lookup reports success.
        If ltcDRGResultSeek("C6_b", txtC6b_1.Text, ErDate, 6) = True Then dtiC6b_2.Text = Set_Date(ErDate)
    End Sub

    Private Sub btnF1a1b_Click(sender As Object, e As EventArgs) Handles btnF1a1b_1.Click, btnF1a1b_2.Click
        If Trim(ADKey.Chart) = "" Then Exit Sub
        If optF1a1a_1.Checked = False Then Exit Sub
        Dim erVal As String = ""
        Dim sTime As String = ""
        ' Both buttons run the same lookup. sender decides which of the two text boxes receives
        ' the first value.
        If ltcDRGResultSeek("F1a1b", erVal, sTime, 1) = True Then
            Select Case sender.Name
                Case btnF1a1b_1.Name
                    txtF1a1b_1.Text = erVal
                Case btnF1a1b_2.Name
                    txtF1a1b_2.Text = erVal
            End Select
        End If
    End Sub

End Class
End Namespace
