' Hosts one of four versions of a patient evaluation table (no suffix, 090, 091 or 092) in the
' first tab, and pneumonia, sepsis and internal-bleeding checklists in the others. UserControlAdd
' asks GetControlTuple for the version that fits the selected year/month and yuhyung code. It
' disposes the other evaluation controls through DisposalControls, then has AddControl create or
' reuse the chosen one. AddControl records the choice in MainVersion, and user평가표 reads
' MainVersion to route clear and ADKey calls to the live table, so those calls belong after
' UserControlAdd.
Imports DevComponents.DotNetBar
Imports cspModCommon.modCommon
Imports cspModComSpread.modComSpread

Namespace dalnoRen
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmLtcDrgMain
    Inherits DevComponents.DotNetBar.OfficeForm
    Implements IDRGForm

    ''' <summary>
    ''' Key passed to LoadLayout in the constructor to restore this form's saved layout.
    ''' </summary>
    Const LAYOUT_KEY As String = "LtcDrgMain_layout"
    Friend ADKey As Structures.ADRGKey
    Friend FormLoadChk As Boolean
    Friend NOSIGN As Boolean
    Friend LpInsRun As Boolean
    Const NewLine As String = vbCrLf

    ''' <summary>
    ''' One cached field per evaluation version. DisposalControls sets a field back to Nothing once
    ''' its control is disposed, so AddControl rebuilds it when it is next needed.
    ''' </summary>
    Private user환자평가표092 As 환자평가표092
    Private user환자평가표091 As 환자평가표091
    Private user환자평가표090 As 환자평가표090
    Private user환자평가표 As 환자평가표
    Private user폐렴점검표 As 폐렴점검표
    Private user패혈증점검표 As 패혈증점검표
    Private user체내출혈점검표 As 체내출혈점검표

    ''' <summary>
    ''' "092", "091", "090" or "" as returned by GetControlTuple; user평가표 uses it to pick the active
    ''' table.
    ''' </summary>
    Private MainVersion As String

    Private HighLightControl As System.Windows.Forms.Control
    Private components As System.ComponentModel.IContainer
    Private _dataTable As System.Data.DataTable

    Friend WithEvents 점검표비교 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlSubTop As System.Windows.Forms.Panel
    Friend WithEvents chkCompare As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents btnETC As DevComponents.DotNetBar.ButtonX
    Friend WithEvents 환자평가표제출자료생성 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents 점검표통계 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents 간호기록통계 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents 적정성평가 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnForm As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnFormList As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents sprHistory_Sheet2 As FarPoint.Win.Spread.SheetView
    Friend WithEvents btnSkRead As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnEMRCERT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents chkNonAuto As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents tabDRG As DevComponents.DotNetBar.TabControl
    Friend WithEvents pnl환자평가표 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi환자평가표 As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnl폐렴점검표 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi폐렴점검표 As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnl패혈증점검표 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi패혈증점검표 As DevComponents.DotNetBar.TabItem
    Friend WithEvents dtiBeginYmd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents pnl체내출혈점검표 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tabi체내출혈점검표 As DevComponents.DotNetBar.TabItem
    Friend WithEvents btnViewer As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnAnalysisProgram As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents chkAllJinchal As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents btnEvaluationList As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents lblEndYmd As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btn환자군분류체계 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents 리스트출력 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 리스트엑셀저장 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn화면저장 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btn화면초기화 As DevComponents.DotNetBar.ButtonItem

    Private Sub DisposalControls(control As Control)
        ' Every control from GetLTCDRGControls except the one being kept is disposed. Only the
        ' four evaluation-table fields are cleared here.
        For Each tab As Control In Me.GetLTCDRGControls().Where(Function(c) c IsNot control)

            tab?.Dispose() '환자평가표, 점검표 dispose
            Select Case tab?.GetType
                Case GetType(환자평가표)
                    user환자평가표 = Nothing
                Case GetType(환자평가표090)
                    user환자평가표090 = Nothing
                Case GetType(환자평가표091)
                    user환자평가표091 = Nothing
                Case GetType(환자평가표092)
                    user환자평가표092 = Nothing
            End Select
        Next
        ' When the kept control is not in that list, for instance because it is Nothing, the panel
        ' is emptied so AddControl's new control is its only child.
        If GetLTCDRGControls().FirstOrDefault(Function(c) c Is control) Is Nothing Then
            pnl환자평가표.Controls.Clear() 'pnl환자평가표 패널 내부 Control clear
        End If
    End Sub

    ''' <summary>
    ''' Compares yyyyMM strings, which order correctly because both are six digits. For 202410 with
    ''' yuhyung "07" the 2025 exception skips 092 and returns 091; with "01" it returns 092. 201912
    ''' gives 090, and 201910 gives the unversioned table.
    ''' </summary>
    Private Function GetControlTuple(yuhyung As String) As (myCtrl As Control, version As String)
        Dim ym As String
        ym = cmbYy.Text & cmbMm.Text
        If ym >= "202407" AndAlso Not (Trim(yuhyung) = "07" And ym < "202501") Then
            Return (user환자평가표092, "092")
        ElseIf ym >= "202105" Then
            Return (user환자평가표091, "091")
        ElseIf ym >= "201911" Then
            Return (user환자평가표090, "090")
        Else
            Return (user환자평가표, "")
        End If
    End Function

    ''' <summary>
    ''' myCtrl is Object, so Dock, tabPatient, FormLoadChk and the form back-reference are
    ''' late-bound. A control that is still alive is reused untouched, and only MainVersion changes.
    ''' </summary>
    Private Sub AddControl(myCtrl As Object, version As String)
        If myCtrl Is Nothing OrElse myCtrl.IsDisposed Then
            Select Case version
                Case "092"
                    myCtrl = New 환자평가표092(True)
                    user환자평가표092 = myCtrl
                Case "091"
                    myCtrl = New 환자평가표091(True)
                    user환자평가표091 = myCtrl
                Case "090"
                    myCtrl = New 환자평가표090(True)
                    user환자평가표090 = myCtrl
                Case Else
                    myCtrl = New 환자평가표(True)
                    user환자평가표 = myCtrl
            End Select

            myCtrl.Dock = DockStyle.Fill
            ' The 092 control takes its owner through _mainForm, while older versions use
            ' frmLtcDRG.
            If version = "092" Then myCtrl._mainForm = Me Else myCtrl.frmLtcDRG = Me
            pnl환자평가표.Controls.Add(myCtrl)
            With CType(myCtrl.tabPatient, DevComponents.DotNetBar.TabControl)
                ' Removing before adding keeps exactly one subscription to
                ' sTabPatient_SelectedChangeEvent.
                RemoveHandler .SelectedTabChanged, AddressOf sTabPatient_SelectedChangeEvent
                AddHandler .SelectedTabChanged, AddressOf sTabPatient_SelectedChangeEvent
            End With
            myCtrl.FormLoadChk = True
            myCtrl.LtcDRGClear()
            myCtrl.ADKey = ADKey
        End If
        ' Set even when the control is reused, so user평가표 follows the latest choice.
        MainVersion = version

    End Sub

    Private Sub UserControlAdd(Optional Yuhyung As String = "")
        Dim info = GetControlTuple(Yuhyung)
        tabi체내출혈점검표.Visible = True
        ' The bleeding checklist tab is shown only for versioned tables, that is from 201911
        ' onward.
        If info.version = "" Then tabi체내출혈점검표.Visible = False
        DisposalControls(info.myCtrl)
        AddControl(info.myCtrl, info.version)

        ' Each checklist is created once and kept. ADKey is copied only at creation time.
        If user폐렴점검표 Is Nothing Then
            user폐렴점검표 = New 폐렴점검표
            user폐렴점검표.frmLtcDRG = Me
            user폐렴점검표.Dock = DockStyle.Fill
            user폐렴점검표.ADKey = ADKey
            pnl폐렴점검표.Controls.Add(user폐렴점검표)
        End If

        If user패혈증점검표 Is Nothing Then
            user패혈증점검표 = New 패혈증점검표
            user패혈증점검표._mainForm = Me
            user패혈증점검표.Dock = DockStyle.Fill
            user패혈증점검표.ADKey = ADKey
            pnl패혈증점검표.Controls.Add(user패혈증점검표)
        End If

        If user체내출혈점검표 Is Nothing Then
            user체내출혈점검표 = New 체내출혈점검표
            user체내출혈점검표.frmLtcDRG = Me
            user체내출혈점검표.Dock = DockStyle.Fill
            user체내출혈점검표.ADKey = ADKey
            pnl체내출혈점검표.Controls.Add(user체내출혈점검표)
        End If
    End Sub

    ''' <summary>
    ''' Returns whichever cached table MainVersion names. Before AddControl has run, MainVersion is
    ''' Nothing and the Case Else branch returns the unversioned field.
    ''' </summary>
    Private ReadOnly Property user평가표 As ILtcDrgFuns
        Get
            Dim 평가표 As ILtcDrgFuns
            Select Case MainVersion
                Case "092"
                    평가표 = user환자평가표092
                Case "091"
                    평가표 = user환자평가표091
                Case "090"
                    평가표 = user환자평가표090
                Case Else
                    평가표 = user환자평가표
            End Select
            Return 평가표
        End Get
    End Property

    ''' <summary>
    ''' Forwards to the active table's LtcDRGClear.
    ''' </summary>
    Private Sub 환자평가표Clear(Optional Repeat As Boolean = False)
        user평가표.LtcDRGClear(Repeat)
    End Sub

    ''' <summary>
    ''' Forwards to the active table's ADKey setter.
    ''' </summary>
    Private Sub 환자평가표ADKeySet(adKey As Structures.ADRGKey)
        user평가표.ADKey = adKey
    End Sub

    Public Sub New()
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' Runs after InitializeComponent so the saved layout applies to controls that already
        ' exist.
        Call LoadLayout(Me, LAYOUT_KEY)

        ' InitializeComponent() 호출 뒤 초기화 코드 추가
        dtiBeginYmd.Value = System.DateTime.Now
        dtpYmd.Value = System.DateTime.Now
        ' Fills the year/month combos around today, then selects the current year and month, which
        ' drive GetControlTuple.
        Call YmComboSet(cmbYy, cmbMm, Format(System.DateTime.Now, "yyyyMMdd"))
        cmbYy.Text = Format(System.DateTime.Now, "yyyy")
        cmbMm.Text = Format(System.DateTime.Now, "MM")

        ' Starts both grids on their first sheet.
        sprIbList.ActiveSheetIndex = 0
        sprHistory.ActiveSheetIndex = 0

        Call SpreadSetCursor(Me)

        '그리드 Invisable
        With sprIbList
            ' Hides the 주민번호 column on both sheets of the list grid.
            .Sheets(0).Columns("주민번호").Visible = False
            .Sheets(1).Columns("주민번호").Visible = False
        End With

        With WSREC
            ' Shows the analysis program, print settings and evaluation list buttons only when
            ' Setup153 is "Y".
            Dim blnCheck As Boolean = (.Setup153 = "Y")
            btnAnalysisProgram.Visible = blnCheck
            btnPrtSet.Visible = blnCheck
            btnEvaluationList.Visible = blnCheck
        End With

    End Sub

    ''' <summary>
    ''' Treats a key as a mnemonic only when Alt is the sole modifier held. Plain keystrokes return
    ''' False and do not activate buttons.
    ''' </summary>
    Protected Overrides Function ProcessMnemonic(charCode As Char) As Boolean
        If Control.ModifierKeys <> Keys.Alt Then Return False
        Return MyBase.ProcessMnemonic(charCode)
    End Function

End Class
End Namespace
