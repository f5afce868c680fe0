' Shows progress inside one spread cell. ProgressValue turns the cell into a gradient progress bar
' on first use and updates its value. ProgressEnd then removes the bar and writes a percentage
' with the raw fraction.
Option Explicit On
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports cspModCommon
Namespace dalnoRen
Public Class clsProgessCell
    Implements clsEvaluation.iProgressCell

    Private Cell As Cell


    Public Sub New(ByVal myCell As Cell)
        Cell = myCell
        Cell.VisualStyles = FarPoint.Win.VisualStyles.On
    End Sub

    Public Sub ProgressValue(ByVal ProgValue As Integer) Implements clsEvaluation.iProgressCell.ProgressValue
        ' The progress cell type is built only on the first call; later calls just set the value.
        If Not TypeOf Cell.CellType Is ProgressCellType Then
            Dim ProgBar As New ProgressCellType
            With ProgBar
                .FillColor = Color.FromArgb(255, 150, 100)
                .FillColor2 = Color.FromArgb(255, 129, 82)
                .Style = FarPoint.Win.ProgressStyle.Gradient
                .GradientMode = Drawing2D.LinearGradientMode.Horizontal  '가로 그라데이션

                .Orientation = FarPoint.Win.ProgressOrientation.Left     '채워지는 방향은 왼쪽에서 오른쪽으로 진행한다.
                .TextStyle = FarPoint.Win.ProgressTextStyle.Both
                .Text = "집계 중.."   '표시글자
            End With
            Cell.CellType = ProgBar
        End If
        Cell.Value = ProgValue
        ' DoEvents lets the grid repaint while the caller is still busy in its loop.
        Application.DoEvents()

    End Sub

    Public Sub ProgressEnd(ByVal Boonja As Integer, ByVal BoonMo As Integer) Implements clsEvaluation.iProgressCell.ProgressEnd
        '진행바를 제거한다.
        Cell.CellType = Nothing

        ' A zero denominator shows "0%" so the division below is never reached.
        If BoonMo = 0 Then Cell.Value = "0%" : Exit Sub

        Dim WrongRate As Single
        ' Example: 3 of 8 gives 37.5 before RoundD is applied.
        WrongRate = RoundD(Boonja / BoonMo * 100, 2, False, "")

        ' The rate is capped at 100 when the numerator exceeds the denominator.
        If WrongRate > 100 Then WrongRate = 100

        '진행비율을 나타낸다.
        Cell.Value = WrongRate & "%" & vbCrLf & "(" & Boonja & "/" & BoonMo & ")"
    End Sub
End Class
End Namespace
