' A Windows Forms user control holding a sectioned form of option buttons, spreadsheets, text
' fields and two signature images, driven by a host through the ILtcDRGControls and ILtcDrgFuns
' interfaces. The host can check an option, move focus into a panel, fill the code and name
' fields, and reset the whole form with LtcDRGClear. The constructor wires cursor and focus
' behaviour. The Load handler decides whether the signature controls and one of the erase buttons
' are shown. LtcDRGClear also touches shared state outside the control: LusrR, _mainForm and
' EMRSignAuto.
Option Explicit On

Imports cspModCommon

Namespace dalnoRen
Partial Public Class 환자평가표092
    Inherits System.Windows.Forms.UserControl
    Implements ILtcDRGControls
    Implements ILtcDrgFuns

    ''' <summary>
    ''' InitializeComponent runs first so that tabPatient and the other controls exist before the
    ''' tab index, cursor and focus handlers are applied; userInfo is created last and receives this
    ''' control.
    ''' </summary>
    Public Sub New(Optional SetFocusColor As Boolean = True)
        InitializeComponent()
        tabPatient.SelectedTabIndex = 0
        pelnodexModComSpread.modComSpread.SpreadSetCursor(Me)

        If SetFocusColor Then
            modLtcDRG.RadioButtonFocusEvent(Me)
        End If

        userInfo = New user평가표정보조회(Me)
    End Sub

    Private Sub 환자평가표092_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' UCase makes the flag test case-insensitive, and the signature controls are only made
        ' visible when the flag is "Y". Only one erase button is shown: the doctor one when
        ' LusrR.Bu is "06", the nurse one for any other value.
        If UCase(WSREC.Setup240) = "Y" Then
            lblSign0.Visible = True
            picNurseSign.Visible = True
            lblDoctorSign.Visible = True
            picDoctorSign.Visible = True
            If LusrR.Bu = "06" Then
                btnEraseDoc.Visible = True
            Else
                btnEraseNur.Visible = True
            End If
        End If
    End Sub

    Private Sub btnEraseDoc_Click(sender As Object, e As EventArgs) Handles btnEraseDoc.Click
        ' The existing bitmap is disposed before the reference is dropped so its resources are
        ' released, and the Nothing check avoids calling Dispose on an empty picture box.
        picDoctorSign.Tag = Nothing
        If picDoctorSign.Image IsNot Nothing Then picDoctorSign.Image.Dispose()
        picDoctorSign.Image = Nothing
    End Sub

    Private Sub btnEraseNur_Click(sender As Object, e As EventArgs) Handles btnEraseNur.Click
        picNurseSign.Tag = Nothing
        If picNurseSign.Image IsNot Nothing Then picNurseSign.Image.Dispose()
        picNurseSign.Image = Nothing
    End Sub

#Region "ILtcDRG Implementation"

    Public Sub CheckToOptA5_1() Implements ILtcDrgFuns.CheckToOptA5_1
        optA5_1.Checked = True
    End Sub

    Public Sub FocusToPanelA5() Implements ILtcDrgFuns.FocusToPanelA5
        A5Panel.Focus()
        ' After the panel takes focus, the simulated Tab key moves focus on to the next control in
        ' tab order.
        SendKeys.Send("{tab}")
    End Sub

    Public Property ADKey As Structures.ADRGKey Implements ILtcDrgFuns.ADKey
        Get

            Return _ADKey
        End Get
        Set(value As Structures.ADRGKey)

            _ADKey = value
        End Set
    End Property

    ''' <summary>
    ''' This private explicit implementation exposes tabPatient through the interface without adding
    ''' a public member to the class.
    ''' </summary>
    Private ReadOnly Property ILtcDrgFuns_tabPatient As DevComponents.DotNetBar.TabControl Implements ILtcDrgFuns.tabPatient
        Get
            Return tabPatient
        End Get
    End Property

    Public Sub SetCode(LDRGCode As String, StartYmd As String) Implements ILtcDrgFuns.SetCode
        ' An empty code leaves both text fields as they were; otherwise the name is looked up from
        ' the code and the start date.
        If LDRGCode = "" Then Exit Sub
        txtyscode.Text = LDRGCode
        txtysmyung.Text = modLtcDRG.ysMyungSeek(LDRGCode, StartYmd)
    End Sub

    Public Sub LtcDRGClear(Optional ByVal Repeat As Boolean = False) Implements ILtcDrgFuns.LtcDRGClear
        ' Each main panel is cleared first, and its default option buttons and check boxes are set
        ' to checked afterwards.
        Call Func.ControlsClear(pnlMain_A)

        Call Func.CheckBoxChecked({optA5_2, optA7_7, optA8_6,
                              optA10a_0, optA10b_0, optA10c_0, optA10d_0,
                              optA14b_0, optA14c_0, optA14d_0, optA14e_0, optA14f_0, optA14g_0}, True)

        Call Func.ControlsClear(pnlMain_BC)
        Call Func.CheckBoxChecked({optB1_0, optB2_0}, True)
        Call Func.CheckBoxChecked({optC1_0, optC2_0, optC3_0, optC4_0, optC6a_0, optC7a_0, optC7c_0}, True)

        With SpreadC5.Sheets(0)
            ' Clears every row from column 1 across ColumnCount - 1 columns, so column 0 is left
            ' intact; for example, with 5 columns, columns 1 to 4 are cleared.
            .ClearRange(0, 1, .RowCount, .ColumnCount - 1, True)
            .SetActiveCell(0, 1)
        End With

        Call Func.ControlsClear(pnlMain_DE)

        Call Func.CheckBoxChecked({optD11_0}, True)

        With SpreadD.Sheets(0)
            .ClearRange(0, 1, .RowCount, .ColumnCount - 1, True)
            .SetActiveCell(0, 1)
        End With

        Call Func.CheckBoxChecked({optE1_0, optE2_0, CheckE3_h, optE4a_0}, True)

        Call Func.ControlsClear(E3gPanel)

        Call Func.ControlsClear(pnlMain_FG)

        Call Func.CheckBoxChecked({CheckF1_ab, optF1a1a_0, optF1a2a_0, CheckF2_h}, True)
        Call Func.CheckBoxChecked({optG1a2_0, CheckG1_f, optG2a_0, optG2c1_0, optG2c2_0, optG3a_0, optG3b_0, optG4_0}, True)

        Call Func.ControlsClear(pnlMain_HI)

        Call Func.CheckBoxChecked({optH1_0, optH21a_0, optH22_0, optH23a_0, optH3a_0, optH3b1_0, optH4a_0, optH4b_0}, True)
        Call Func.CheckBoxChecked({optI2a_0, optI3_0, CheckI4_e, CheckI5_g, CheckI5_h}, True)

        With SpreadI1.Sheets(0)
            .ClearRange(0, 1, .RowCount, .ColumnCount - 1, True)
            .SetActiveCell(0, 1)
        End With

        Call Func.ControlsClear(pnlMain_JK)
        Call Func.CheckBoxChecked({optJ1_0, optJ2_0, optJ3_0, optJ4_0}, True)
        Call Func.CheckBoxChecked({optK1i1_0, optK1i2_0, CheckK1_k}, True)

        txtK2.Text = Nothing
        txtyscode.Text = ""
        txtysmyung.Text = ""
        txtDoctor.Text = ""
        txtNurse.Text = ""
        txtChamgo.Text = ""

        ' With Repeat set to True, the signature labels, images and tags, and txtNurse.Tag, are
        ' kept, so a repeated clear preserves the signatures.
        If Repeat = False Then
            lblSign0.Text = Nothing
            picNurseSign.Image = Nothing
            picNurseSign.Tag = Nothing

            lblDoctorSign.Text = Nothing
            picDoctorSign.Image = Nothing
            picDoctorSign.Tag = Nothing
            txtNurse.Tag = Nothing
        End If


        ' _mainForm may be Nothing, so the start date and change flag are reset only when a main
        ' form is attached.
        If Not _mainForm Is Nothing Then
            _mainForm.dtiBeginYmd.Value = DateTime.Now
            _mainForm.chkChange.Checked = False
        End If

        userInfo.Visible = False
        ' The certificate fields on the shared LusrR object are reset along with the form.
        LusrR.certPass = ""
        LusrR.certYes = False
        LusrR.certSave = False
        tabPatient.SelectedTabIndex = 0

        ' Each listed button gets the same DarkGoldenrod background on every reset.
        For Each btn As DevComponents.DotNetBar.ButtonX In {btnA9, btnC6b,
                              btnC7b, btnC7d, btnE3_g, btnF1a1b_1, btnF1a1b_2,
                              btnF1a2a, btnG1a_1, btnG2b, btnG3a, btnG3b,
                              btnH21b, btnH23b, btnH3a, BtnJ1, BtnJ2,
                              BtnJ3, BtnJ4, btnK1_a, btnK1e_1, btnK1e_2}
            btn.BackColor = Color.DarkGoldenrod
        Next

        ' EMRSignAuto is cleared only when LtcEMRLoginSign is off.
        If Not WSREC.LtcEMRLoginSign Then EMRSignAuto = Nothing
    End Sub

#End Region

#Region "ExpiryDateInput4_2"

#End Region

#Region "Label75"

#End Region

#Region "ExpiryDateInput4_1"

#End Region

#Region "Label76"

#End Region

#Region "StartDateInput3_2"

#End Region

#Region "Label77"

#End Region

#Region "StartDateInput3_1"

#End Region

#Region "Label78"

#End Region

#Region "txtE3g_11"

#End Region

#Region "Label91"

#End Region

#Region "E3gTitleLabel"

#End Region

#Region "DateInput1_1"

#End Region

#Region "btnG2"

#End Region


End Class
End Namespace
