' Stand-in for UserResizeControl.UserResizeControl: with UseCtrlResize on, it scales the controls of
' Parent_Form (those not docked or anchored) by the ratio of the form's client size to TopLevelSize,
' the size the form was designed at.
Namespace UserResizeControl

    Public Class UserResizeControl
        Inherits UserControl
        Private _form As Form
        Private ReadOnly _designBounds As New Dictionary(Of Control, Rectangle)

        Public Property _Combobox_DropDownWidth As Boolean
        Public Property _MaxLength_Replace_ToByte As Boolean
        Public Property _SelectAllOption As Boolean
        Public Property _Spread_DropDownWidth As Boolean
        Public Property TopLevelSize As Size
        Public Property UseCtrlResize As Boolean

        Public Property Parent_Form As Form
            Get
                Return _form
            End Get
            Set(value As Form)
                If _form IsNot Nothing Then RemoveHandler _form.Resize, AddressOf FormResize
                _form = value
                If _form IsNot Nothing Then AddHandler _form.Resize, AddressOf FormResize
            End Set
        End Property

        Private Sub FormResize(sender As Object, e As EventArgs)
            If Not UseCtrlResize OrElse TopLevelSize.Width <= 0 OrElse TopLevelSize.Height <= 0 OrElse _form.WindowState = FormWindowState.Minimized Then Return
            ScaleControls(_form, _form.ClientSize.Width / TopLevelSize.Width, _form.ClientSize.Height / TopLevelSize.Height)
        End Sub

        Private Sub ScaleControls(parent As Control, sx As Double, sy As Double)
            For Each c As Control In parent.Controls
                If c Is Me Then Continue For
                If c.Dock = DockStyle.None AndAlso c.Anchor = (AnchorStyles.Top Or AnchorStyles.Left) Then
                    If Not _designBounds.ContainsKey(c) Then _designBounds(c) = c.Bounds
                    Dim r = _designBounds(c)
                    c.SetBounds(CInt(r.X * sx), CInt(r.Y * sy), CInt(r.Width * sx), CInt(r.Height * sy))
                End If
                ScaleControls(c, sx, sy)
            Next
        End Sub
    End Class

End Namespace
