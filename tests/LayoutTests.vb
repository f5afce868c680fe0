' 종료 menu → 화면저장 keeps the window's place and size for the next start; 화면 초기화 drops it.
Public Class LayoutTests
    ''' <summary>
    ''' Fires the DotNetBar item's Click handlers through its non-public RaiseClick method, as a
    ''' menu choice would.
    ''' </summary>
    Private Shared Sub Choose(item As DevComponents.DotNetBar.BaseItem)
        GetType(DevComponents.DotNetBar.BaseItem).GetMethod("RaiseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item, Nothing)
    End Sub

    <Fact>
    Public Sub SavedLayoutComesBackUntilReset()
        Dim f = MainForm()
        Dim first = f.Bounds
        ' Shifted 30 right and 20 down, 200 narrower and 100 shorter, so every field differs from
        ' the first bounds.
        Dim moved As New Drawing.Rectangle(first.X + 30, first.Y + 20, first.Width - 200, first.Height - 100)
        Try
            f.Bounds = moved
            Choose(f.btn화면저장)
            ' MainForm closes all forms and opens a new main window, which must take the saved
            ' bounds.
            Assert.Equal(moved, MainForm().Bounds)
            Choose(Application.OpenForms.OfType(Of FrmLtcDrgMain)().Single().btn화면초기화)
            Assert.Equal(first, MainForm().Bounds)
        Finally
            ' Resets again even when an assertion fails, so the saved layout is dropped.
            Choose(Application.OpenForms.OfType(Of FrmLtcDrgMain)().Single().btn화면초기화)
        End Try
    End Sub
End Class
