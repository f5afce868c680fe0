' Stand-in for the maker's DevExpressLib.ComboBoxEditL.Extensions: AddItem and GetValue on a
' DevExpress ComboBoxEdit. An item added with a value shows its text and gives back its value.
Namespace DevExpressLib.ComboBoxEditL

    Public Module Extensions

        <System.Runtime.CompilerServices.Extension>
        Public Sub AddItem(combo As DevExpress.XtraEditors.ComboBoxEdit, text As String)
            combo.Items.Add(text)
        End Sub

        <System.Runtime.CompilerServices.Extension>
        Public Sub AddItem(combo As DevExpress.XtraEditors.ComboBoxEdit, value As Object, text As String)
            combo.Items.Add(New ValueItem With {.Value = value, .Text = text})
        End Sub

        ' The selected item's value (its text for an item added without one); Nothing when none is selected.
        <System.Runtime.CompilerServices.Extension>
        Public Function GetValue(combo As DevExpress.XtraEditors.ComboBoxEdit) As Object
            Dim item = combo.SelectedItem
            Return If(TypeOf item Is ValueItem, DirectCast(item, ValueItem).Value, item)
        End Function

        Private Class ValueItem
            Public Value As Object
            Public Text As String

            Public Overrides Function ToString() As String
                Return Text
            End Function
        End Class

    End Module

End Namespace
