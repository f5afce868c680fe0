Imports System
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model
Imports FarPoint.Win.Spread.TabStripPolicy
Imports FarPoint.Interop.Spread
Imports VB = Microsoft.VisualBasic
Imports cspControls
Imports cspModCommon.modCommon
Imports cspModComSpread.modComSpread
Imports dalnoRen.Structures

Namespace dalnoRen
Partial Public Class DrgForm
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Loads the double-clicked patient and its stored assessment. Clear runs first, so the
    ''' previous patient's header, record and form values are always gone before the new row is
    ''' read.
    ''' </summary>
    Private Sub sprIbList_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles sprIbList.CellDoubleClick
        If e.Row >= 0 Then
            Call Clear()
            With sprIbList.ActiveSheet
                DrgRecord.Chart = VB.Trim(.Cells(.ActiveRowIndex, cSprIbType.Chart).Value)
                ' A row with no chart number leaves the screen cleared, and DataLoad is not
                ' called.
                If DrgRecord.Chart = "" Then Exit Sub
                ' The type and room columns are read from the cell Tag, not the displayed Value.
                DrgRecord.Yuhyung = VB.Trim(.Cells(.ActiveRowIndex, cSprIbType.Yuhyung).Tag)
                DrgRecord.Suname = VB.Trim(.Cells(.ActiveRowIndex, cSprIbType.Name).Value)
                DrgRecord.Sex = VB.Trim(.Cells(.ActiveRowIndex, cSprIbType.Sex).Value)
                DrgRecord.Nai = VB.Trim(.Cells(.ActiveRowIndex, cSprIbType.Nai).Value)
                DrgRecord.Byungsil = VB.Trim(.Cells(.ActiveRowIndex, cSprIbType.Station).Tag)
                ' Hyphens are stripped, so a "yyyy-MM-dd" cell is stored as "yyyyMMdd".
                DrgRecord.Ibymd = VB.Replace(VB.Trim(.Cells(.ActiveRowIndex, cSprIbType.Ibymd).Value), "-", "")
                DrgRecord.Startymd = VB.Replace(VB.Trim(.Cells(.ActiveRowIndex, cSprIbType.Startymd).Value), "-", "")
                DrgRecord.Teymd = VB.Replace(VB.Trim(.Cells(.ActiveRowIndex, cSprIbType.EndYmd).Value), "-", "")
                DrgRecord.Jumin = VB.Replace(VB.Trim(.Cells(.ActiveRowIndex, cSprIbType.Jumin).Value), "-", "")
                DrgRecord.Saup = VB.Trim(.Cells(.ActiveRowIndex, cSprIbType.Saup).Value)
                DrgRecord.Yoyangkiho = VB.Trim(.Cells(.ActiveRowIndex, cSprIbType.Yoyangkiho).Value)
                DrgRecord.Fibymd = VB.Replace(VB.Trim(.Cells(.ActiveRowIndex, cSprIbType.fibyumd).Value), "-", "")
                ' Auto is only assigned from a numeric cell; otherwise it keeps the value of the
                ' fresh record made in InjukClear.
                If IsNumeric(.Cells(.ActiveRowIndex, cSprIbType.drrAuto).Value) = True Then
                    DrgRecord.Auto = .Cells(.ActiveRowIndex, cSprIbType.drrAuto).Value
                End If
            End With
            Call DataLoad()
        End If
    End Sub
    Private Sub Clear()
        If HighLightControl IsNot Nothing Then ValidationHighlighter.SetHighlightColor(HighLightControl, DevComponents.DotNetBar.Validator.eHighlightColor.None)
        Call InjukClear()
        Call DRGClear()
    End Sub
    Private Sub InjukClear()
        lblChart.Text = ""
        lblYuhyung.Text = ""
        lblSuname.Text = ""
        lblSex.Text = ""
        lblNai.Text = ""
        lblJumin.Text = ""
        lblIbymd.Text = ""
        lblTeYmd.Text = ""
        lblStartYmd.Text = ""
        lblByungSil.Text = ""
        ' Replacing DrgRecord is what later makes the save, delete and nursing buttons ask for a
        ' patient again.
        DrgRecord = New DRGReportRecord()
        sprSK.Sheets(0).RowCount = 0
    End Sub
    Private Sub DRGClear()
        dtpOpYmd.Value = Nothing
        dtpOpTime.Text = Format(Now, "HH:mm")
        opt11_0.Checked = True
        opt111_1.Checked = False
        opt111_2.Checked = False
        opt111_3.Checked = False
        opt211_0.Checked = True
        opt212_0.Checked = True
        opt213_0.Checked = True
        opt214_0.Checked = True
        cmb214_1.Text = ""
        cmb214_2.Text = ""
        opt22_0.Checked = True
        opt23_0.Checked = True
        cmb23_1.Text = ""
        cmb23_2.Text = ""
        opt24_0.Checked = True
        opt31_0.Checked = True
        opt311_1.Checked = False
        opt311_2.Checked = False
        opt311_3.Checked = False
        opt311_4.Checked = False
        opt321_0.Checked = True
        opt322_0.Checked = True
        opt323_0.Checked = True
        opt324_0.Checked = True
        opt325_0.Checked = True
        opt326_0.Checked = True
        txtNurse.Text = ""
        ' Must run before the panel check below, which reads dtpYmd.
        dtpYmd.Value = Now
        AddCodeCombo1.Text = ""
        AddCodeCombo2.Text = ""
        AddCodeCombo3.Text = ""
        AddCodeCombo4.Text = ""
        AddCodeCombo5.Text = ""
        txtWeight.Text = ""
        txtRespiration.Text = ""
        chkGasan1.Checked = False
        chkGasan2.Checked = False
        chkGasan3.Checked = False
        chkNotGonghyu.Checked = False
        chkNotSimya.Checked = False
        cmbExceptIndex.Text = ""
        txtDRGCode.Text = ""
        lblDRGName.Text = ""
        If picSign.Image IsNot Nothing Then
            picSign.Image.Dispose()
            picSign.Image = Nothing
        End If
        txt4_1_R_Turbid.Text = ""
        txt4_1_R_Reason.Text = ""
        txt4_1_L_Turbid.Text = ""
        txt4_1_L_Reason.Text = ""
        opt42_0.Checked = True
        txt4_2_Reason.Text = ""
        ' Both sides are fixed-width "yyyyMMdd" strings, so the string comparison orders them as
        ' dates. Section four shows only for assessment dates on or after the cutoff.
        If Format(dtpYmd.Value, "yyyyMMdd") >= "20230301" Then
            PanelFour.Visible = True
        Else
            PanelFour.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Returns a group's buttons indexed by option value. Groups 111 and 311 put Nothing at index
    ''' 0, so their choices sit at indexes 1 to 3 and 1 to 4. An unknown group returns Nothing.
    ''' </summary>
    Private Function Opt(Gubun As String) As RadioButton()
        Select Case Gubun
            Case "11" : Return New RadioButton() {opt11_0, opt11_1}
            Case "111" : Return New RadioButton() {Nothing, opt111_1, opt111_2, opt111_3}
            Case "211" : Return New RadioButton() {opt211_0, opt211_1}
            Case "212" : Return New RadioButton() {opt212_0, opt212_1}
            Case "213" : Return New RadioButton() {opt213_0, opt213_1}
            Case "214" : Return New RadioButton() {opt214_0, opt214_1}
            Case "22" : Return New RadioButton() {opt22_0, opt22_1}
            Case "23" : Return New RadioButton() {opt23_0, opt23_1}
            Case "24" : Return New RadioButton() {opt24_0, opt24_1}
            Case "31" : Return New RadioButton() {opt31_0, opt31_1}
            Case "311" : Return New RadioButton() {Nothing, opt311_1, opt311_2, opt311_3, opt311_4}
            Case "321" : Return New RadioButton() {opt321_0, opt321_1}
            Case "322" : Return New RadioButton() {opt322_0, opt322_1}
            Case "323" : Return New RadioButton() {opt323_0, opt323_1}
            Case "324" : Return New RadioButton() {opt324_0, opt324_1}
            Case "325" : Return New RadioButton() {opt325_0, opt325_1}
            Case "326" : Return New RadioButton() {opt326_0, opt326_1}
            Case Else : Return Nothing
        End Select
    End Function
    ''' <summary>
    ''' Acts on which button raised the event, not on its Checked value. Both buttons of the pair
    ''' are handled.
    ''' </summary>
    Private Sub opt214_CheckedChanged(sender As Object, e As EventArgs) Handles opt214_1.CheckedChanged, opt214_0.CheckedChanged
        Select Case sender.Name
            Case opt214_0.Name : cmb214_1.Enabled = False : cmb214_2.Enabled = False
            Case opt214_1.Name : cmb214_1.Enabled = True : cmb214_2.Enabled = True
        End Select
    End Sub
    Private Sub opt23_CheckedChanged(sender As Object, e As EventArgs) Handles opt23_1.CheckedChanged, opt23_0.CheckedChanged
        Select Case sender.Name
            Case opt23_0.Name : cmb23_1.Enabled = False : cmb23_2.Enabled = False
            Case opt23_1.Name : cmb23_1.Enabled = True : cmb23_2.Enabled = True
        End Select
    End Sub
    Private Sub opt31_CheckedChanged(sender As Object, e As EventArgs) Handles opt31_1.CheckedChanged, opt31_0.CheckedChanged
        If sender.Name = opt31_0.Name Then
            pnl31.Enabled = False
            ' Starts at 1 because index 0 of group 311 is Nothing.
            For i = 1 To 4
                Opt("311")(i).Checked = False
            Next
        Else
            pnl31.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the complication list on every entry. The list depends on the first character of
    ''' the category combo, for example "3" gives three entries. Any other category leaves only the
    ''' blank entry.
    ''' </summary>
    Private Sub cmb23_2_Enter(sender As Object, e As EventArgs) Handles cmb23_2.Enter
        Dim oldText As String, Gubun As String
        Gubun = Mid(cmb23_1.Text, 1, 1)
        With cmb23_2
            ' The text is saved because Items.Clear can wipe the current selection. It is put back
            ' only when it is not blank.
            oldText = Trim(.Text)
            .Items.Clear()
            If Trim(oldText) <> "" Then
                .Text = oldText
            End If
        End With
        With cmb23_2
            .Items.Add("")
            Select Case Trim(Gubun)
                Case "1"
                    .Items.Add("1 출혈(전방출혈, 유리체출혈 등)")
                    .Items.Add("2 유리체 탈출(Vitreous prolapse)")
                    .Items.Add("3 안압상승")
                    .Items.Add("4 기타 합병증")
                Case "2"
                    .Items.Add("1 출혈(bleeding)")
                    .Items.Add("2 기도폐쇄(airway obstruction)")
                    .Items.Add("3 기타 합병증")
                Case "3"
                    .Items.Add("1 출혈(bleeding)")
                    .Items.Add("2 분루(facal fistula)")
                    .Items.Add("3 기타 합병증")
                Case "4"
                    .Items.Add("1 출혈(bleeding)")
                    .Items.Add("2 기타 합병증")
                Case "5"
                    .Items.Add("1 출혈(bleeding)")
                    .Items.Add("2 기타 합병증")
                Case "6"
                    .Items.Add("1 출혈(bleeding)")
                    .Items.Add("2 요루(urinary fistula)")
                    .Items.Add("3 기타 합병증")
                Case "7"
                    .Items.Add("1 출혈(bleeding)-이완성출혈제외")
                    .Items.Add("2 신생아 합병증(수술중 출산 손상)")
                    .Items.Add("3 기타 합병증")
            End Select
        End With
    End Sub
    ''' <summary>
    ''' Same rebuild pattern as the complication combo. The current text survives, and a blank first
    ''' entry allows no selection.
    ''' </summary>
    Private Sub addCodeComboSet(cmbObj As DevComponents.DotNetBar.Controls.ComboBoxEx)
        Dim oldText As String
        With cmbObj
            oldText = .Text
            .Items.Clear()
            If Trim(oldText) <> "" Then
                .Text = oldText
            End If
            .Items.Add("")
            .Items.Add("ADC03 복강경 수술")
            .Items.Add("ADC04 양측 수술")
            .Items.Add("ADC05 소절개 수술")
        End With
    End Sub
    Private Sub cmbAddCode_Enter(sender As Object, e As EventArgs) Handles AddCodeCombo3.Enter, AddCodeCombo2.Enter, AddCodeCombo1.Enter, AddCodeCombo5.Enter, AddCodeCombo4.Enter
        Select Case sender.Name
            Case AddCodeCombo1.Name
                addCodeComboSet(sender)
            Case AddCodeCombo2.Name
                ' Index 0 is the blank entry, so a combo is only filled once the one before it
                ' holds a real code.
                If AddCodeCombo1.SelectedIndex > 0 Then
                    addCodeComboSet(sender)
                End If
            Case AddCodeCombo3.Name
                If AddCodeCombo2.SelectedIndex > 0 Then
                    addCodeComboSet(sender)
                End If
        End Select
    End Sub
    Private Sub cmbAddCode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AddCodeCombo3.SelectedIndexChanged, AddCodeCombo2.SelectedIndexChanged, AddCodeCombo1.SelectedIndexChanged, AddCodeCombo5.SelectedIndexChanged, AddCodeCombo4.SelectedIndexChanged
        ' Skips duplicate checks while the form is still loading.
        If FormLoadChk = False Then Exit Sub
        Dim combo(5) As DevComponents.DotNetBar.Controls.ComboBoxEx
        combo(1) = AddCodeCombo1
        combo(2) = AddCodeCombo2
        combo(3) = AddCodeCombo3
        combo(4) = AddCodeCombo4
        combo(5) = AddCodeCombo5
        Dim comboNo As Double
        Dim addCode As String
        ' Takes the combo number from the last character of the control name, for example
        ' AddCodeCombo4 gives 4. combo(0) is never used.
        comboNo = Val(VB.Right(sender.Name, 1))
        ' The first five characters are the add-on code, for example "ADC04".
        addCode = Mid(combo(comboNo).Text, 1, 5)
        If Trim(addCode) <> "" Then
            For i = 1 To 5
                If i <> comboNo Then
                    If Mid(combo(i).Text, 1, 5) = addCode Then
                        Msg("이미 등록된 부가코드입니다.!!", MessageBoxButtons.OK, 1, "")
                        ' Clearing the text empties the code, so a re-raised event finds nothing
                        ' to compare and stops.
                        combo(comboNo).Text = Nothing
                        Exit Sub
                    End If
                End If
            Next
        End If
    End Sub
    Private Sub cmb23_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb23_1.SelectedIndexChanged
        cmb23_2.Text = Nothing
    End Sub
    Private Sub sprIbList_ActiveSheetChanged(sender As Object, e As EventArgs) Handles sprIbList.ActiveSheetChanged
        If FormLoadChk = False Then Exit Sub
        Call ListLoad()
    End Sub
    Private Sub sprIbList_CellClick(sender As Object, e As CellClickEventArgs) Handles sprIbList.CellClick
        Call SpreadSort(sender, e)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If e.ColumnHeader = True Then
                Select Case e.Column
                    ' A right-click on the chart or name column header opens the matching search
                    ' box over the list.
                    Case cSprIbType.Chart : Call SprHeader_Ctrl(sprIbList, cSprIbType.Chart, txtChart, 0, -1) : txtChart.Visible = True : txtChart.Focus()
                    Case cSprIbType.Name : Call SprHeader_Ctrl(sprIbList, cSprIbType.Name, txtSuname, 0, -1) : txtSuname.Visible = True : txtSuname.Focus()
                End Select
            Else
                ' A right-click on a body row moves the active cell to its first column.
                sprIbList.ActiveSheet.SetActiveCell(e.Row, 0)
            End If
        End If
    End Sub
    Private Sub txtChart_Leave(sender As Object, e As EventArgs) Handles txtChart.Leave
        txtChart.Visible = False
        txtChart.Text = ""
    End Sub
    Private Sub txtSuname_Leave(sender As Object, e As EventArgs) Handles txtSuname.Leave
        txtSuname.Visible = False
        txtSuname.Text = ""
    End Sub
    Private Sub txtChart_KeyDown(sender As Object, e As KeyEventArgs) Handles txtChart.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The chart number is zero-padded to eight digits, so "123" becomes "00000123". Text
            ' that is not numeric becomes "00000000".
            Call SpreadSeek(sprIbList, cSprIbType.Chart, Format(Val(txtChart.Text), "00000000"), False, False)
        End If
    End Sub
    Private Sub txtSuname_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSuname.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call SpreadSeek(sprIbList, cSprIbType.Name, Trim(txtSuname.Text), False, False)
        End If
    End Sub
    Private Sub btnNS_Click(sender As Object, e As EventArgs) Handles btnNS.Click
        If Trim(DrgRecord.Chart) = "" Then
            Msg("환자를 선택하세요.!!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        ' Only one nursing-record window is kept open. Any existing one is found by form name and
        ' closed before a new one opens.
        If Application.OpenForms("FrmLtcDRGNsLoad") IsNot Nothing Then
            Application.OpenForms("FrmLtcDRGNsLoad").Close()
        End If
        Dim frmNs As FrmLtcDRGNsLoad
        frmNs = New FrmLtcDRGNsLoad(New ADRGKey, DrgRecord)
        frmNs.Show()
    End Sub
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If Trim(DrgRecord.Chart) = "" Then
            Msg("환자를 선택하세요.!!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        ' After a successful save only the assessment part is cleared; the patient header stays.
        ' The list is then reloaded.
        If DRGSave() = True Then
            Call DRGClear()
            Call ListLoad()
        End If
    End Sub
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If Trim(DrgRecord.Chart) = "" Then
            Msg("환자를 선택하세요.!!", MessageBoxButtons.OK, 1, "")
            Exit Sub
        End If
        ' The list is reloaded whatever the delete result.
        DRGDelete()
        Call ListLoad()
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Call Clear()
        Call ListLoad()
    End Sub
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' Answering No prints without saving. Only a failed save stops the print. The whole form
        ' is cleared after printing.
        If Msg("저장하시겠습니까?", MessageBoxButtons.YesNo, 1, "") = Windows.Forms.DialogResult.Yes Then
            If DRGSave() = False Then
                Exit Sub
            End If
        End If
        Call DRGPrint()
        Call Clear()
    End Sub
    Private Sub btnPrtSet_Click(sender As Object, e As EventArgs) Handles btnPrtSet.Click
        Dim pr As New PrintDialog()
        pr.PrinterSettings = PrintDocSetting
        If pr.ShowDialog() = DialogResult.OK Then
            ' The chosen settings are kept in PrintDocSetting for later prints. They are left
            ' unchanged on cancel.
            PrintDocSetting = pr.PrinterSettings
        End If
    End Sub
End Class

End Namespace
