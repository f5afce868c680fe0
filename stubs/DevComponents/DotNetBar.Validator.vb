' Stand-in for DevComponents DotNetBar (DevComponents.DotNetBar.Validator): Highlighter keeps a
' highlight colour per control and draws it as a frame around the control on its parent.
Namespace DevComponents.DotNetBar.Validator

    Public Enum eHighlightColor
        None
        Red
    End Enum

    Public Class Highlighter
        Inherits System.ComponentModel.Component
        Private ReadOnly _colors As New Dictionary(Of Control, eHighlightColor)

        Public Property ContainerControl As Control
        ''' <summary>
        ''' Stored but never read, so no control is framed on focus, whereas DotNetBar's Highlighter
        ''' frames the focused control in this colour.
        ''' </summary>
        Public Property FocusHighlightColor As eHighlightColor
        Public Property LicenseKey As String = ""

        Public Sub SetHighlightColor(c As Control, highlightColor As eHighlightColor)
            If c Is Nothing Then Return
            If highlightColor = eHighlightColor.None Then _colors.Remove(c) Else _colors(c) = highlightColor
            Dim p = c.Parent
            If p Is Nothing Then Return
            RemoveHandler p.Paint, AddressOf ParentPaint
            AddHandler p.Paint, AddressOf ParentPaint
            p.Invalidate(Rectangle.Inflate(c.Bounds, 4, 4))
        End Sub

        Private Sub ParentPaint(sender As Object, e As PaintEventArgs)
            For Each kv In _colors.Where(Function(x) x.Key.Parent Is sender AndAlso x.Key.Visible)
                Using p As New Pen(Color.FromName(kv.Value.ToString()), 2)
                    e.Graphics.DrawRectangle(p, Rectangle.Inflate(kv.Key.Bounds, 2, 2))
                End Using
            Next
        End Sub
    End Class

End Namespace
