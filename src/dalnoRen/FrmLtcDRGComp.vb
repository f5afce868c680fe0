' Shows a form whose tab strip displays just one tab, chosen by LtcDrgTagIndex when the form
' loads. The version string given at construction decides which evaluation-sheet field user평가표
' returns. Through IDRGForm it exposes the start date and the picked date as digit-only strings.
' Closing the form or clicking Exit disposes it.
Imports Common
Imports DevComponents.DotNetBar
Imports FarPoint.Win.Spread
Imports System.ComponentModel

Namespace dalnoRen
Partial Public Class FrmLtcDRGComp
    Inherits OfficeForm
    Implements IDRGForm
    ''' <summary>
    ''' Set once in the constructor; user평가표 reads it on every access.
    ''' </summary>
    Public ReadOnly version As String

    Sub New(version As String)
        ' This call is required by the designer.
        MyBase.New()
        InitializeComponent()
        Me.version = version
    End Sub

    ''' <summary>
    ''' Set this before the form is shown, since Load reads it only once; the default of 0 keeps the
    ''' first tab.
    ''' </summary>
    Friend LtcDrgTagIndex As Integer = 0
    Friend user환자평가표092 As 환자평가표092
    Friend user환자평가표091 As 환자평가표091
    Friend user환자평가표090 As 환자평가표090
    Friend user환자평가표 As 환자평가표
    Friend user폐렴점검표 As 폐렴점검표
    Friend user패혈증점검표 As 패혈증점검표
    Friend user체내출혈점검표 As 체내출혈점검표

    Public ReadOnly Property user평가표 As ILtcDrgFuns
        Get
            ' "092", "091" and "090" pick their own fields; any other version falls back to
            ' user환자평가표.
            Select Case version
                Case "092"
                    Return user환자평가표092
                Case "091"
                    Return user환자평가표091
                Case "090"
                    Return user환자평가표090
                Case Else
                    Return user환자평가표
            End Select
        End Get
    End Property

    Private Sub FrmLtcDRGComp_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub FrmLtcDRGComp_Load(sender As Object, e As EventArgs) Handles Me.Load
        For I As Integer = 0 To tabDRG.Tabs.Count - 1
            ' If the index matches no tab, every tab ends up hidden.
            tabDRG.Tabs.Item(I).Visible = CBool(IIf(I = LtcDrgTagIndex, True, False))
        Next I
    End Sub


    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Dispose()
    End Sub

    Public ReadOnly Property StartYmdChanged As Boolean Implements IDRGForm.StartYmdChanged
        Get
            ' Always False, so callers never see a changed start date from this form.
            Return False
        End Get
    End Property

    Public ReadOnly Property GetStartYmd As String Implements IDRGForm.GetStartYmd
        Get
            ' Removing hyphens turns a yyyy-MM-dd label into the yyyyMMdd form that GetYmd
            ' returns.
            Return lblStartYmd.Text.Replace("-", "")
        End Get
    End Property

    Public ReadOnly Property GetYmd() As String Implements IDRGForm.GetYmd
        Get
            Return dtpYmd.Value.ToString("yyyyMMdd")
        End Get
    End Property

End Class

End Namespace
