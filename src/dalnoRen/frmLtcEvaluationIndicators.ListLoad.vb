' Shows one sheet of the sprIndi spread, picked by name from the combo's indicator and the year.
' The constructor stores the year, hides the sheet headers, sets the title and fills and selects
' the combo. Load then shows the first sheet and sets FormLoadChk, so only later combo changes
' reload.
Imports cspModComSpread

Namespace dalnoRen
Partial Public Class frmLtcEvaluationIndicators
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Stays False until Load has run, so combo selections made inside the constructor do not call
    ''' ListLoad early.
    ''' </summary>
    Private FormLoadChk As Boolean = False

    Public Sub New(year As Integer, Indicator As String)
        Call InitializeComponent()
        Call modComSpread.SpreadSetCursor(Me)
        Me.year = year

        '스프레드 기본모양 출력하지 않음
        For nIndex = 0 To sprIndi.Sheets.Count - 1
            With sprIndi.Sheets(nIndex)
                .RowHeader.Visible = False
                .ColumnHeader.Visible = False
            End With
        Next

        '타이틀
        Call SetTitle(year)

        'combo
        Call clsEvCombo.ComboSet_Evaulation(Me.cmbGubun, year)
        Call clsEvCombo.Combo_SelectValue(Me.cmbGubun, Indicator)

        ' If no item ended up selected, the first entry is chosen.
        If cmbGubun.SelectedIndex < 0 Then
            cmbGubun.SelectedIndex = 0
        End If

    End Sub

    Private Sub SetTitle(year As Integer)
        Me.Text = clsEvaluation.GetTitle(year) + " 세부계획"

        Me.lblTitle.Text = Me.Text
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmLtcEvaluationIndicators_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Call ListLoad()
        FormLoadChk = True
    End Sub

    Private Sub cmbGubun_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbGubun.SelectedIndexChanged
        If FormLoadChk = True Then
            Call ListLoad()
        End If
    End Sub


    Private Sub ListLoad()
        Dim strGubun As String
        strGubun = clsEvCombo.Combo_GetSelectedValue(Me.cmbGubun)

        ' A blank selection leaves the current active sheet as it is.
        If Trim(strGubun) = "" Then Exit Sub

        ' The sheet name is the indicator, plus a year suffix for some indicators. For example,
        ' 지표9 gives 지표9_2024 in 2024, and 지표9_2022 in 2023.
        If year >= 2024 Then
            Select Case Trim(strGubun)
                Case "지표5", "지표8", "지표9", "지표11", "지표12", "지표16"
                    strGubun = String.Format("{0}_2024", strGubun)
            End Select

        Else
            If year >= 2021 Then
                Select Case strGubun
                    Case "지표6", "지표12"
                        strGubun = String.Format("{0}_2021", strGubun)
                End Select
            End If

            If year >= 2022 Then
                If strGubun = "지표9" Then
                    strGubun = String.Format("{0}_2022", strGubun)
                End If
            End If
        End If

        ' The spread looks up the sheet by this exact name.
        sprIndi.ActiveSheet = sprIndi.Sheets(strGubun)

    End Sub

End Class
End Namespace
