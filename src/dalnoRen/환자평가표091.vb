' Hosts a tabbed form of option check boxes, text boxes, spreadsheets and two signature pictures,
' grouped in panels for sections A to K, and exposes it to a host through ILtcDrgFuns. The
' constructor selects the first tab, prepares spread cursors, can add radio-button focus
' colouring, and creates userInfo bound to this control. Load shows the signature pictures, and
' one erase button, only when WSREC.Setup240 is set. LtcDRGClear returns every section to its
' default answers. It also resets shared state held in LusrR, frmLtcDRG and EMRSignAuto.
Imports ComPublic.cBas
Imports cspControls
Imports cspModCommon
Imports cspModComSpread
Imports FarPoint.Win
Imports System.ComponentModel
Imports dalnoRen.Structures


Namespace dalnoRen
Partial Public Class 환자평가표091
    Inherits System.Windows.Forms.UserControl
    Implements ILtcDRGControls, ILtcDrgFuns


#Region "인터페이스관련"
    Public Sub New(Optional ByVal SetFocusColor As Boolean = True)
        InitializeComponent()

        tabPatient.SelectedTabIndex = 0
        modComSpread.SpreadSetCursor(Me)

        If SetFocusColor Then RadioButtonFocusEvent(Me)

        ' userInfo must exist before LtcDRGClear runs, because the clear hides it.
        userInfo = New user평가표정보조회(Me)

    End Sub

    Private Sub 환자평가표091_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' UCase makes "y" count the same as "Y". For any other value, the signature controls keep
        ' their designer visibility.
        If UCase(WSREC.Setup240) = "Y" Then

            lblSign0.Visible = True
            picNurseSign.Visible = True

            lblDoctorSign.Visible = True
            picDoctorSign.Visible = True

            ' A Bu of "06" shows only the doctor erase button. Every other value, empty included,
            ' shows only the nurse erase button.
            If LusrR.Bu = "06" Then
                btnEraseDoc.Visible = True
            Else
                btnEraseNur.Visible = True
            End If

        End If

    End Sub

    Private Sub btnEraseDoc_Click(sender As Object, e As EventArgs) Handles btnEraseDoc.Click
        picDoctorSign.Tag = Nothing
        If Not picDoctorSign.Image Is Nothing Then
            ' The old bitmap is disposed before the reference is dropped, so its resources are
            ' freed now rather than left to the garbage collector.
            picDoctorSign.Image.Dispose()
        End If
        picDoctorSign.Image = Nothing
    End Sub

    Private Sub btnEraseNur_Click(sender As Object, e As EventArgs) Handles btnEraseNur.Click
        picNurseSign.Tag = Nothing
        If Not picNurseSign.Image Is Nothing Then
            picNurseSign.Image.Dispose()
        End If
        picNurseSign.Image = Nothing
    End Sub

#Region "InterfaceDeclare"



    Public Property ADKey() As ADRGKey Implements ILtcDrgFuns.ADKey
        Get
            Return _ADKey
        End Get
        Set(value As ADRGKey)
            _ADKey = value
        End Set
    End Property

    Private ReadOnly Property ILtcDrgFuns_tabPatient As DevComponents.DotNetBar.TabControl Implements ILtcDrgFuns.tabPatient
        Get
            Return tabPatient
        End Get
    End Property

#End Region

#Region "InterfaceImplements"



    Public Sub CheckToOptA5_1() Implements ILtcDrgFuns.CheckToOptA5_1
        optA5_1.Checked = True
    End Sub

    Public Sub FocusToPanelA5() Implements ILtcDrgFuns.FocusToPanelA5
        A5Panel.Focus()
        ' Focusing the panel and then sending Tab moves focus one step on in tab order, to the
        ' control after the panel.
        SendKeys.Send("{tab}")
    End Sub

    Public Sub SetCode(ByVal LDRGCode As String, ByVal StartYmd As String) Implements ILtcDrgFuns.SetCode
        ' An empty code leaves both text boxes as they were instead of blanking them.
        If Not LDRGCode = "" Then
            txtyscode.Text = LDRGCode
            txtysmyung.Text = ysMyungSeek(LDRGCode, StartYmd)
        End If
    End Sub

    Public Sub LtcDRGClear(Optional Repeat As Boolean = False) Implements ILtcDrgFuns.LtcDRGClear

        '공통

        Func.ControlsClear(pnlMain_A)
        ' ControlsClear unchecks everything, so each group's default option is checked again
        ' straight after.
        Func.CheckBoxChecked({optA5_2, optA7_7, optA8_6, optA10a_0, optA10b_0, optA10c_0, optA10d_0,
                              optA14b_0, optA14c_0, optA14d_0, optA14e_0, optA14f_0, optA14g_0}, True)


        'A형
        '**************************************************************************************************************************************************************
        Func.ControlsClear(pnlMain_BC)

        'CheckBox
        Func.CheckBoxChecked({optB1_0, optB2_0}, True)
        Func.CheckBoxChecked({optC1_0, optC2_0, optC3_0, optC4_0, optC6a_0, optC7a_0, optC7c_0}, True)

        '스프레드 클리어
        Dim sh As Spread.SheetView = sprC5.Sheets(0)
        ' ClearRange starts at column 1 and spans ColumnCount - 1 columns, so column 0 is kept.
        ' For example, with 5 columns, columns 1 to 4 are cleared on every row. The final True
        ' clears data only and keeps formatting.
        sh.ClearRange(0, 1, sh.RowCount, sh.ColumnCount - 1, True)
        sh.SetActiveCell(0, 1)
        sh = Nothing

        '**************************************************************************************************************************************************************

        'd, e형 모든 컨트롤 클리어 한뒤 필요한것 다시 셋팅
        Func.ControlsClear(pnlMain_DE)
        Func.CheckBoxChecked({optD11_0}, True)


        '스프레드 클리어
        Dim shD As Spread.SheetView = DetailSpread.Sheets(0)
        ' Same data-only clear as sprC5, which keeps column 0 of DetailSpread.
        shD.ClearRange(0, 1, shD.RowCount, shD.ColumnCount - 1, True)
        shD.SetActiveCell(0, 1)
        shD = Nothing

        Func.CheckBoxChecked({optE1_0, optE2_0, E3CheckBoxH, optE4a_0}, True)


        Func.ControlsClear(pnlMain_FG)

        Func.CheckBoxChecked({chkF1_ab, optF1a1a_0, optF1a2a_0, F2OptionH}, True)

        Func.CheckBoxChecked({optG1a2_0, chkG1_f, optG2a_0, optG2c1_0, optG2c2_0, optG3a_0, optG3b_0, optG4_0}, True)

        Func.ControlsClear(pnlMain_HI)

        Func.CheckBoxChecked({optH1_0, optH21a_0, optH22_0, optH23a_0, optH3a_0, optH3b1_0, optH4a_0, optH4b_0}, True)
        Func.CheckBoxChecked({optI2a_0, optI3_0, chkI4_e, chkI5_g, I5hCheckBox}, True)

        Dim shI As Spread.SheetView = sprI1.Sheets(0)
        ' Same data-only clear for sprI1, from column 1 onward.
        shI.ClearRange(0, 1, shI.RowCount, shI.ColumnCount - 1, True)
        shI.SetActiveCell(0, 1)
        shI = Nothing


        'j모든 컨트롤 클리어 한뒤 필요한것 다시 셋팅
        Func.ControlsClear(pnlMain_JK)

        Func.CheckBoxChecked({optJ1_0, optJ2_0, optJ3_0, optJ4_0}, True)
        Func.CheckBoxChecked({optK1i1_0, optK1i2_0, chkK1_k}, True)
        txtK2.Text = Nothing

        txtyscode.Text = ""
        txtysmyung.Text = ""

        txtDoctor.Text = ""
        txtNurse.Text = ""

        txtChamgo.Text = ""

        ' With Repeat True, the signature labels, pictures, their tags and txtNurse.Tag survive
        ' the clear, while every answer is still reset.
        If Repeat = False Then

            lblSign0.Text = Nothing
            picNurseSign.Image = Nothing
            picNurseSign.Tag = Nothing

            lblDoctorSign.Text = Nothing
            picDoctorSign.Image = Nothing
            picDoctorSign.Tag = Nothing

            txtNurse.Tag = Nothing

        End If


        ' The host form may be absent. When present, its start date goes back to today and its
        ' change box is unchecked.
        If Not frmLtcDRG Is Nothing Then
            frmLtcDRG.dtiBeginYmd.Value = Date.Now
            frmLtcDRG.chkChange.Checked = False
        End If

        userInfo.Visible = False
        ' The certificate password and flags in LusrR are reset, so later work does not inherit a
        ' previous certification.
        LusrR.certPass = ""
        LusrR.certYes = False
        LusrR.certSave = False


        tabPatient.SelectedTabIndex = 0

        '📌 '평가표' 연필버튼들 색깔 클리어
        Dim btns = {btnA9,
                    btnC6b,
                    btnC7b,
                    btnC7d,
                    btnE3_g,
                    btnF1a1b_1,
                    btnF1a1b_2,
                    btnF1a2a,
                    btnG1a_1,
                    btnG2b,
                    btnG3a,
                    btnG3b,
                    btnH21b,
                    btnH23b,
                    btnH3a,
                    BtnJ1,
                    BtnJ2,
                    BtnJ3,
                    BtnJ4,
                    btnK1_a,
                    btnK1e_1,
                    btnK1e_2}
        ' Every pencil button in the list goes back to DarkGoldenrod, dropping any colour set
        ' while filling in the form.
        For i = 0 To btns.Length - 1
            btns(i).BackColor = Color.DarkGoldenrod
        Next

        ' EMRSignAuto is cleared only when LtcEMRLoginSign is off. Otherwise it is kept across
        ' clears.
        If WSREC.LtcEMRLoginSign = False Then
            EMRSignAuto = Nothing
        End If

    End Sub

#End Region

#End Region


End Class
End Namespace
