' Stand-in for ComPublic.dll clsKeyWord (loaded by name): asks for keywords and a date range next
' to the grid, then calls the caller's reload with (start, end, keywords).
Imports cspModCommon.modCommon

Namespace ComPublic
    Public Class clsKeyWord
        Public Sub Search(Ymd As String, PopUpCtrl As Control, myDelegate As [Delegate])
            Dim d2 As New DateTimePicker With {.Value = getDate(Ymd, Date.Today), .Location = New Point(175, 10), .Width = 155}
            Dim d1 As New DateTimePicker With {.Value = d2.Value.AddMonths(-1), .Location = New Point(10, 10), .Width = 155}
            Dim t As New TextBox With {.Location = New Point(10, 42), .Width = 320}
            Dim ok As New Button With {.Text = "검색", .Location = New Point(255, 72), .DialogResult = DialogResult.OK}
            Using f As New Form With {.Text = "키워드 검색", .ClientSize = New Size(340, 104), .FormBorderStyle = FormBorderStyle.FixedToolWindow,
                                      .StartPosition = FormStartPosition.Manual, .Location = PopUpCtrl.PointToScreen(Point.Empty), .AcceptButton = ok}
                f.Controls.AddRange({d1, d2, t, ok})
                If f.ShowDialog(PopUpCtrl.FindForm()) <> DialogResult.OK Then Exit Sub
            End Using
            myDelegate.DynamicInvoke(d1.Value.Date, d2.Value.Date, t.Text.Split({" "c, ","c}, StringSplitOptions.RemoveEmptyEntries).ToList())
        End Sub
    End Class
End Namespace
