' Stand-in for UserResizeControl.UserResizeControl: with UseCtrlResize on, it scales the controls of
' Parent_Form and of its panels and group boxes (those neither docked nor anchored) in proportion to
' the form's client size, from the size the form had when it loaded.
Namespace UserResizeControl

    Public Class UserResizeControl
        Inherits UserControl
        Private _form As Form
        Private _loadSize As Size
        Private ReadOnly _loadBounds As New Dictionary(Of Control, Rectangle)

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
                If _form IsNot Nothing Then
                    RemoveHandler _form.Load, AddressOf FormLoad
                    RemoveHandler _form.Resize, AddressOf FormResize
                End If
                _form = value
                If _form IsNot Nothing Then
                    AddHandler _form.Load, AddressOf FormLoad
                    AddHandler _form.Resize, AddressOf FormResize
                End If
            End Set
        End Property

        Private Sub FormLoad(sender As Object, e As EventArgs)
            _loadSize = _form.ClientSize
        End Sub

        Private Sub FormResize(sender As Object, e As EventArgs)
            If Not UseCtrlResize OrElse _loadSize.Width <= 0 OrElse _loadSize.Height <= 0 OrElse _form.WindowState = FormWindowState.Minimized Then Return
            ScaleControls(_form, _form.ClientSize.Width / _loadSize.Width, _form.ClientSize.Height / _loadSize.Height)
        End Sub

        Private Sub ScaleControls(parent As Control, sx As Double, sy As Double)
            For Each c As Control In parent.Controls
                If c Is Me Then Continue For
                If c.Dock = DockStyle.None AndAlso c.Anchor = (AnchorStyles.Top Or AnchorStyles.Left) Then
                    If Not _loadBounds.ContainsKey(c) Then _loadBounds(c) = c.Bounds
                    Dim r = _loadBounds(c)
                    c.SetBounds(CInt(r.X * sx), CInt(r.Y * sy), CInt(r.Width * sx), CInt(r.Height * sy))
                End If
                If TypeOf c Is Panel OrElse TypeOf c Is GroupBox OrElse TypeOf c Is ContainerControl Then ScaleControls(c, sx, sy)
            Next
        End Sub
    End Class

End Namespace
