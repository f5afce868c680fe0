' This code holds the event handlers and helper members of an assessment form control. Radio
' buttons and checkboxes turn dependent inputs on or off, and they reset those inputs when they
' are turned off. Clicking a grid column header selects that column in every row. Buttons and
' double clicks either open a userInfo lookup for a labelled item, or call KeyWord_Load: it reads
' the grid choices into an integer array, passes the array to ClsDRG.Ns_SelectKeyWord and writes
' the returned choices back as checked cells. Read-only properties expose groups of controls as
' index-aligned arrays, and expose single controls through ILtcDRGControls. Most input handlers
' return until FormLoadChk is set, so the form is not changed before it has loaded.
Imports DevComponents.DotNetBar
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports dalnoRen.환자평가표.clsDRG
Imports dalnoRen.UC_Page
Imports dalnoRen.환자평가표
Imports dalnoRen.환자평가표.Func

Namespace dalnoRen
Partial Public Class 환자평가표092
    Inherits System.Windows.Forms.UserControl
    Implements ILtcDRGControls, ILtcDrgFuns

    ''' <summary>
    ''' One handler serves both the H3a pair and the H3b1 pair. The H4 panels and btnH4 are enabled
    ''' when either "_1" option is selected. When neither is, H4a and H4b fall back to their "_0"
    ''' options, so no answer stays selected inside a disabled panel.
    ''' </summary>
    Private Sub optH3a_0_CheckedChanged(sender As Object, e As EventArgs) Handles optH3a_0.CheckedChanged, optH3a_1.CheckedChanged, optH3b1_1.CheckedChanged, optH3b1_0.CheckedChanged
        If Not FormLoadChk Then Exit Sub
        ' Switching a radio pair raises CheckedChanged on the button being cleared as well as on
        ' the one being set. Skipping the unchecked sender makes the logic run once per switch, on
        ' the button that ends up checked.
        If sender.Checked = False Then Exit Sub


        ' Or combines the two groups. For example, optH3a_0 with optH3b1_1 gives True, and only
        ' optH3a_0 with optH3b1_0 gives False.
        Dim 정맥경관영양여부 As Boolean = optH3a_1.Checked Or optH3b1_1.Checked

        pnlH4a.Enabled = 정맥경관영양여부
        pnlH4b.Enabled = 정맥경관영양여부
        btnH4.Enabled = 정맥경관영양여부

        If 정맥경관영양여부 = False Then
            optH4a_0.Checked = True
            optH4b_0.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' optH3b1_1 also triggers the handler above. This handler has no sender.Checked filter, so it
    ''' runs on both checking and unchecking, and that is how H3bInput gets zeroed when the pair
    ''' moves to "_0".
    ''' </summary>
    Private Sub optH3b1_1_CheckedChanged(sender As Object, e As EventArgs) Handles optH3b1_1.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        H3bInput.Enabled = optH3b1_1.Checked

        If optH3b1_1.Checked = False Then
            H3bInput.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Both I2a options route here. Choosing I2a_0 clears and locks the date. Choosing I2a_1 only
    ''' unlocks it and does not restore an earlier value.
    ''' </summary>
    Private Sub optI2a_CheckedChanged(sender As Object, e As EventArgs) Handles optI2a_0.CheckedChanged, optI2a_1.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        If sender.Checked = False Then Exit Sub

        ' The date is cleared before it is disabled, so a locked field never keeps an old date.
        If optI2a_0.Checked Then
            dtiI2b.Value = Nothing
            dtiI2b.Enabled = False
        Else
            dtiI2b.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' All five I4 boxes share this handler. The sender and the whole group, in item order a to e,
    ''' go to ChkBoxEvent, so the group is handled in one place whichever box changed.
    ''' </summary>
    Private Sub chkI4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckI4_e.CheckedChanged, chkI4_d.CheckedChanged, chkI4_c.CheckedChanged, chkI4_b.CheckedChanged, chkI4_a.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        ChkBoxEvent(sender, {chkI4_a, chkI4_b, chkI4_c, chkI4_d, CheckI4_e})
    End Sub

    ''' <summary>
    ''' The eight I5 boxes are handled as a group first. Then only d and e, which have their own
    ''' detail panels, get extra enabling.
    ''' </summary>
    Private Sub chkI5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckI5_h.CheckedChanged, CheckI5_g.CheckedChanged, chkI5_f.CheckedChanged, chkI5_e.CheckedChanged, chkI5_d.CheckedChanged, chkI5_c.CheckedChanged, chkI5_b.CheckedChanged, chkI5_a.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        ChkBoxEvent(sender, {chkI5_a, chkI5_b, chkI5_c, chkI5_d, chkI5_e, chkI5_f, CheckI5_g, CheckI5_h})

        ' The sender is matched by Name against the known boxes. Boxes without a case, such as a,
        ' b, c, f, g and h, need nothing beyond the group call.
        Select Case sender.Name
            Case chkI5_d.Name
                pnlI5d.Enabled = chkI5_d.Checked
            Case chkI5_e.Name
                pnlI5e.Enabled = chkI5_e.Checked
        End Select
    End Sub

    Private Sub chkK1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckK1_k.CheckedChanged, ChecklistK1ItemJ.CheckedChanged, ChecklistK1ItemI.CheckedChanged, ChecklistK1ItemE.CheckedChanged, ChecklistK1ItemF.CheckedChanged, ChecklistK1ItemG.CheckedChanged, ChecklistK1ItemH.CheckedChanged, ChecklistK1ItemD.CheckedChanged, ChecklistK1ItemC.CheckedChanged, ChecklistK1ItemB.CheckedChanged, ChecklistK1ItemA.CheckedChanged
        If FormLoadChk = False Then Exit Sub
        ChkBoxEvent(sender, {ChecklistK1ItemA, ChecklistK1ItemB, ChecklistK1ItemC, ChecklistK1ItemD, ChecklistK1ItemE, ChecklistK1ItemF, ChecklistK1ItemG, ChecklistK1ItemH, ChecklistK1ItemI, ChecklistK1ItemJ, CheckK1_k})

        Select Case sender.Name
            Case ChecklistK1ItemA.Name
                K1aIntegerInput.Enabled = ChecklistK1ItemA.Checked
                ' Zeroing the count on uncheck keeps a value from staying in a disabled field.
                If ChecklistK1ItemA.Checked = False Then K1aIntegerInput.Value = 0
                Exit Sub
            Case ChecklistK1ItemE.Name
                If ChecklistK1ItemE.Checked = True Then
                    txtK1e_1.Enabled = True
                    txtK1e_2.Enabled = True
                Else
                    ' Both text boxes are emptied as well as disabled, so no stale reading remains
                    ' once item E is unticked.
                    txtK1e_1.Enabled = False
                    txtK1e_1.Text = Nothing
                    txtK1e_2.Enabled = False
                    txtK1e_2.Text = Nothing
                End If
            Case ChecklistK1ItemI.Name
                If ChecklistK1ItemI.Checked = True Then
                    K1iSub1Panel.Enabled = True
                    K1iSub2Panel.Enabled = True
                Else
                    K1iSub1Panel.Enabled = False
                    K1iSub2Panel.Enabled = False
                    optK1i1_0.Checked = True
                    optK1i2_0.Checked = True
                End If
        End Select
    End Sub

    ''' <summary>
    ''' SpreadD and SpreadC5 share this handler. A header click picks that column's choice for every
    ''' row at once.
    ''' </summary>
    Private Sub spr_CellClick(sender As Object, e As CellClickEventArgs) Handles SpreadD.CellClick, SpreadC5.CellClick
        ' Only column header clicks count. Column 0 is skipped because its cells hold the row
        ' label that KeyWord_Load reads its code from.
        If e.ColumnHeader = False Then Exit Sub
        If e.Column < 1 Then Exit Sub

        Dim spr As FpSpread = sender
        Dim shtView As SheetView = spr.Sheets(0)

        ' Each row gets SpreadCheck followed by a True value, the same pair of steps KeyWord_Load
        ' uses per row. For example, clicking the column 3 header on a ten-row SpreadD sets rows 0
        ' to 9 in column 3 to True.
        For i As Integer = 0 To shtView.RowCount - 1
            SpreadCheck(spr, i, e.Column)
            shtView.Cells(i, e.Column).Value = True
        Next

        ' SpreadD has a follow-up ADLSet call, as it does after KeyWord_Load fills that grid.
        ' SpreadC5 has none.
        If spr.Name = SpreadD.Name Then ADLSet()

        shtView = Nothing
    End Sub

#Region "Control Array"
    ''' <summary>
    ''' Every property in this region builds a new array on each read. Arrays whose first control
    ''' ends in "_1" start with Nothing, and the others start at "_0". Either way, index equals the
    ''' numeric suffix: optA5(2) is optA5_2 and optA10a(0) is optA10a_0.
    ''' </summary>
    Public ReadOnly Property optA5 As RadioButton()
        Get
            Return {Nothing, optA5_1, optA5_2, optA5_3}
        End Get
    End Property

    Public ReadOnly Property optA7 As RadioButton()
        Get
            Return {Nothing, optA7_1, optA7_2, optA7_3, optA7_4, optA7_5, optA7_6, optA7_7}
        End Get
    End Property

    Public ReadOnly Property optA8 As RadioButton()
        Get
            Return {Nothing, optA8_1, optA8_2, optA8_3, optA8_4, optA8_5, optA8_6}
        End Get
    End Property

    Public ReadOnly Property optA10a As RadioButton()
        Get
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

    ''' <summary>
    ''' Three-way groups such as this one index 0 to 2, matching the suffixes _0 to _2.
    ''' </summary>
    Public ReadOnly Property optB2 As RadioButton()
        Get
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
            Return {optG2c1_0, optG2c1_1}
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


    ''' <summary>
    ''' optH4a indexes 0 to 4 and optH4b indexes 0 to 5. Index 0 is the option the H3 handler forces
    ''' when feeding inputs are switched off.
    ''' </summary>
    Public ReadOnly Property optH4a As RadioButton()
        Get
            Return {optH4a_0, optH4a_1, optH4a_2, optH4a_3, optH4a_4}
        End Get
    End Property


    Public ReadOnly Property optH4b As RadioButton()
        Get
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

    ''' <summary>
    ''' Checkbox arrays also start with Nothing, so item letter a is index 1. Here the eight A12b
    ''' boxes use indexes 1 to 8.
    ''' </summary>
    Public ReadOnly Property chkA12b As CheckBox()
        Get
            Return {Nothing, SectionA12bCheck1, SectionA12bCheck2, SectionA12bCheck3, SectionA12bCheck4, SectionA12bCheck5, SectionA12bCheck6, SectionA12bCheck7, SectionA12bCheck8}
        End Get
    End Property

    Public ReadOnly Property chkE3 As CheckBox()
        Get
            Return {Nothing, ChkE3_a, ChkE3_b, ChkE3_c, ChkE3_d, ChkE3_e, ChkE3_f, ChkE3_g, CheckE3_h}
        End Get
    End Property

    ''' <summary>
    ''' There are 28 F1 boxes in letter order, a to z and then aa and ab, so chkF1(27) is chkF1_aa
    ''' and chkF1(28) is CheckF1_ab. The differently named boxes F to W keep their letter positions
    ''' 6 to 23.
    ''' </summary>
    Public ReadOnly Property chkF1 As CheckBox()
        Get
            Return {Nothing, chkF1_a, chkF1_b, chkF1_c, chkF1_d,
                chkF1_e, FormOneCheckF, FormOneCheckG, FormOneCheckH, FormOneCheckI, FormOneCheckJ,
                FormOneCheckK, FormOneCheckL, FormOneCheckM, FormOneCheckN, FormOneCheckO, FormOneCheckP,
                FormOneCheckQ, FormOneCheckR, FormOneCheckS, FormOneCheckT, FormOneCheckU, FormOneCheckV,
                FormOneCheckW, chkF1_x, chkF1_y, chkF1_z, chkF1_aa, CheckF1_ab}
        End Get
    End Property

    Public ReadOnly Property chkF2 As CheckBox()
        Get
            Return {Nothing, FormTwoCheckA, FormTwoCheckB, FormTwoCheckC, FormTwoCheckD,
                FormTwoCheckE, FormTwoCheckF, FormTwoCheckG, CheckF2_h}
        End Get
    End Property

    ''' <summary>
    ''' The six G1 boxes take indexes 1 to 6 in letter order. CheckG1A is index 1 and CheckG1_f is
    ''' index 6.
    ''' </summary>
    Public ReadOnly Property chkG1 As CheckBox()
        Get
            Return {Nothing, CheckG1A, GroupOneCheckB, GroupOneCheckC, GroupOneCheckD, chkG1_e,
                CheckG1_f}
        End Get
    End Property

    Public ReadOnly Property chkI4 As CheckBox()
        Get
            Return {Nothing, chkI4_a, chkI4_b, chkI4_c, chkI4_d,
                CheckI4_e}
        End Get
    End Property


    Public ReadOnly Property chkI5 As CheckBox()
        Get
            Return {Nothing, chkI5_a, chkI5_b, chkI5_c, chkI5_d,
                chkI5_e, chkI5_f, CheckI5_g, CheckI5_h}
        End Get
    End Property

    ''' <summary>
    ''' These are the same eleven K1 boxes that chkK1_CheckedChanged passes to ChkBoxEvent, indexed
    ''' 1 to 11.
    ''' </summary>
    Public ReadOnly Property chkK1 As CheckBox()
        Get
            Return {Nothing, ChecklistK1ItemA, ChecklistK1ItemB, ChecklistK1ItemC, ChecklistK1ItemD, ChecklistK1ItemE, ChecklistK1ItemF,
                ChecklistK1ItemG, ChecklistK1ItemH, ChecklistK1ItemI, ChecklistK1ItemJ, CheckK1_k}
        End Get
    End Property

    ''' <summary>
    ''' The ten first-date inputs are indexed 1 to 10, and index 0 is Nothing. They pair by index
    ''' with dtiE3g_2, so element i of both arrays belongs to the same row.
    ''' </summary>
    Public ReadOnly Property SectionE3DateInput1 As DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Get
            Return {Nothing, DateInput1_1, E3g21DateTimeInput, StartDateInput3_1, ExpiryDateInput4_1, E3g51DateTimeInput, E3g61DateTimeInput, E3g71DateTimeInput, E3g81DateTimeInput, E3g91DateTimeInput, E3g101DateTimeInput}
        End Get
    End Property

    ''' <summary>
    ''' These are the second-date counterparts of SectionE3DateInput1, at the same indexes.
    ''' </summary>
    Public ReadOnly Property dtiE3g_2 As DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Get
            Return {Nothing, E3g12DateTimeInput, E3g22DateTimeInput, StartDateInput3_2, ExpiryDateInput4_2, E3g52DateTimeInput, E3g62DateTimeInput, E3g72DateTimeInput, E3g82DateTimeInput, E3g92DateTimeInput, E3g102DateTimeInput}
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Each lookup button passes ADKey, a label string and the section panel that holds the button.
    ''' For example, E items use pnlMain_DE and H items use pnlMain_HI.
    ''' </summary>
    Private Sub btnE41_배뇨일지_Click(sender As Object, e As EventArgs) Handles btnE41_배뇨일지.Click
        userInfo.ShowData(ADKey, "배뇨일지작성일수", pnlMain_DE, "")
    End Sub

    ''' <summary>
    ''' This is the only lookup that sends a fourth argument: the main form's date as an eight-digit
    ''' yyyyMMdd string with no separators.
    ''' </summary>
    Private Sub btnE3_g_Click(sender As Object, e As EventArgs) Handles btnE3_g.Click
        '유치도뇨관삽입기간 끼워맞추기
        userInfo.ShowData(ADKey, "유치도뇨관삽입기간", pnlMain_DE, Format(_mainForm.dtpYmd.Value, "yyyyMMdd"))
    End Sub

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

    Private Sub btnG3a_Click(sender As Object, e As EventArgs) Handles btnG3a.Click
        userInfo.ShowData(ADKey, "낙상30일이내", pnlMain_FG, "")
    End Sub

    Private Sub btnG3b_Click(sender As Object, e As EventArgs) Handles btnG3b.Click
        userInfo.ShowData(ADKey, "낙상31-180일", pnlMain_FG, "")
    End Sub

    ''' <summary>
    ''' A tab switch hides any open userInfo popup before the E3g period setup runs again, so a
    ''' lookup from one tab does not stay visible on another.
    ''' </summary>
    Private Sub tabPatient_SelectedTabChanged(sender As Object, e As TabStripTabChangedEventArgs) Handles tabPatient.SelectedTabChanged
        If FormLoadChk = False Then Exit Sub
        userInfo.Visible = False
        E3gTermSetting()
    End Sub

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

    ''' <summary>
    ''' KeyWord_Load takes a section Gubun, a starting item Code and a grid Row. It reads the grid
    ''' into an array, asks ClsDRG to select keyword choices, and writes any returned choices back
    ''' into the same grid.
    ''' </summary>
    Private Sub KeyWord_Load(Gubun As String, Code As String, Row As Integer)
        ' Without a chart number in ADKey there is nothing to query, so the method does nothing.
        If ADKey.Chart = "" Then Exit Sub

        ' 작성시점 starts as Nothing. It goes through GetYmd_Search and is then passed on to
        ' Ns_SelectKeyWord.
        Dim 작성시점 As String = Nothing

        userInfo.drgForm = _mainForm
        userInfo.GetYmd_Search(Gubun, Nothing, 작성시점, ADKey)

        Dim drg As New ClsDRG

        Select Case Gubun
            Case "C5"   '행동심리증상
                ' New Integer(14) has indexes 0 to 14. Index 0 is left unused, so element i maps
                ' to grid row i - 1 for the 14 rows.
                Dim 행동심리증상 = New Integer(14) {}
                For i As Integer = 1 To 14
                    행동심리증상(i) = SpreadValue(SpreadC5, i - 1, 1, 4)
                Next

                ' Arrays are reference types, so changes Ns_SelectKeyWord makes to the elements
                ' are visible in the loop below. The grid is only rewritten when the call returns
                ' True.
                If drg.Ns_SelectKeyWord(Me, "C5", Code, 행동심리증상, ADKey.Saup, ADKey.Chart, ADKey.Startymd, 작성시점, Row) = True Then
                    For i As Integer = 1 To UBound(행동심리증상)
                        Dim jj As Integer

                        ' Each value maps to a grid column: 1, 2 and 3 go to columns 2, 3 and 4.
                        ' Any other value, including 0, goes to column 1. For example, element 5
                        ' holding 2 checks row 4 in column 3.
                        Select Case 행동심리증상(i)
                            Case 1 : jj = 2
                            Case 2 : jj = 3
                            Case 3 : jj = 4
                            Case Else : jj = 1
                        End Select

                        ' The cell is set the same way a header click sets it: SpreadCheck first,
                        ' then a True value.
                        SpreadCheck(SpreadC5, i - 1, jj)
                        SpreadC5.Sheets(0).Cells(i - 1, jj).Value = True
                    Next
                End If
            Case "D1-10"    'ADL
                ' This array has 11 elements. Elements 1 to 10 map to SpreadD rows 0 to 9, read
                ' with column bounds 1 and 6.
                Dim ADL = New Integer(10) {}
                For i As Integer = 1 To 10
                    ADL(i) = SpreadValue(SpreadD, i - 1, 1, 6)
                Next
                If drg.Ns_SelectKeyWord(Me, "D1-10", Code, ADL, ADKey.Saup, ADKey.Chart, ADKey.Startymd, 작성시점, Row) = True Then
                    ' j is declared outside the loop, but every pass assigns it through Case Else,
                    ' so no column carries over from the previous row.
                    Dim j As Integer
                    For i As Integer = 1 To UBound(ADL)

                        ' Values 1 to 4 go to columns 2 to 5, and 8 goes to column 6. Anything
                        ' else goes to column 1. For example, an element holding 8 checks column 6
                        ' of its row.
                        Select Case ADL(i)
                            Case 1 : j = 2
                            Case 2 : j = 3
                            Case 3 : j = 4
                            Case 4 : j = 5
                            Case 8 : j = 6
                            Case Else : j = 1
                        End Select

                        SpreadCheck(SpreadD, i - 1, j)
                        SpreadD.Sheets(0).Cells(i - 1, j).Value = True

                    Next
                    ' ADLSet runs once after all ten rows are written, so it sees the finished
                    ' grid.
                    ADLSet()
                End If

            Case "G2"
                ' G2 has no grid to read, so a single-element placeholder array and row 0 are
                ' passed, and the return value is not checked.
                drg.Ns_SelectKeyWord(Me, "G2", Code, {0}, ADKey.Saup, ADKey.Chart, ADKey.Startymd, 작성시점, 0)
        End Select

        drg = Nothing
    End Sub

    ''' <summary>
    ''' A double click on a data cell starts the lookup from that row. The code is the first
    ''' character of the row label in column 0.
    ''' </summary>
    Private Sub sprC5_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles SpreadC5.CellDoubleClick
        If e.ColumnHeader Then Exit Sub

        With SpreadC5.Sheets(0)
            KeyWord_Load("C5", Strings.Left(.Cells(e.Row, 0).Value, 1), e.Row)
        End With
    End Sub

    ''' <summary>
    ''' This works like the SpreadC5 handler but loads the D1-10 section, which ends by calling
    ''' ADLSet.
    ''' </summary>
    Private Sub sprD_CellDoubleClick(sender As Object, e As CellClickEventArgs) Handles SpreadD.CellDoubleClick
        If e.ColumnHeader Then Exit Sub

        With SpreadD.Sheets(0)
            KeyWord_Load("D1-10", Strings.Left(.Cells(e.Row, 0).Value, 1), e.Row)
        End With
    End Sub

    ''' <summary>
    ''' The section buttons start at a fixed first item and row 0: "a" for C5, and "1" for D1-10 and
    ''' G2.
    ''' </summary>
    Private Sub btnC5_Click(sender As Object, e As EventArgs) Handles btnC5.Click
        KeyWord_Load("C5", "a", 0)
    End Sub

    Private Sub btnD_Click(sender As Object, e As EventArgs) Handles btnD.Click
        KeyWord_Load("D1-10", "1", 0)
    End Sub

    Private Sub btnG2_Click(sender As Object, e As EventArgs) Handles btnG2.Click
        KeyWord_Load("G2", "1", 0)
    End Sub

    ''' <summary>
    ''' These explicit interface properties return the form's own controls. Code holding an
    ''' ILtcDRGControls reference reaches the same text box instances without the fields being made
    ''' public.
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
            Return txtE3g_11
        End Get
    End Property

    ''' <summary>
    ''' Two radio buttons, optC6a_1 and optC7a_1, are exposed through the interface, alongside the
    ''' text boxes above.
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
End Class
End Namespace
