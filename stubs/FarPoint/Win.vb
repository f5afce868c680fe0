' Stand-in for FarPoint.Win (FarPoint Spread for Windows Forms: shared enums, borders, pictures) and the GrapeCity
' pieces the designers use (GrapeCity.Spreadsheet.Win.BaseStyleInfo, GrapeCity.Win.Spread.InputMan.CellType).
' Style-only members keep their value; borders know how to draw themselves on a cell rectangle.
Imports System.Drawing.Drawing2D

Namespace FarPoint.Win
    Public Enum VisualStyles
        Auto
        [On]
        Off
        [False]
    End Enum
    Public Enum RenderStyle
        Normal
        Stretch
        Tile
        StretchAndScale
    End Enum
    Public Enum HorizontalAlignment
        NotSet
        Left
        Center
        Right
    End Enum
    Public Enum VerticalAlignment
        NotSet
        Top
        Center
        Bottom
    End Enum
    Public Enum ButtonAlign
        Right
        Left
    End Enum
    Public Enum BevelBorderType
        Lowered
        Raised
    End Enum
    Public Enum ComplexBorderSideStyle
        None
        ThinLine
        MediumLine
        ThickLine
        DashedLine
        DottedLine
        DoubleLine
        SolidThinLine
        Dashed
        MediumDashDotDot
    End Enum
    Public Enum ProgressStyle
        Solid
        Gradient
    End Enum
    Public Enum ProgressOrientation
        Left
        Right
        Top
        Bottom
    End Enum
    Public Enum ProgressTextStyle
        None
        Percent
        Text
        Both
    End Enum

    Public Class Picture
        Public Property Image As Image
        Public Property Style As RenderStyle
        Public Property BackColor As Color
        ''' <summary>
        ''' In this stub the transparency and both alignment arguments are dropped, so the picture
        ''' has no alignment or transparency setting, unlike Spread's Picture, which keeps its
        ''' alignment and uses it when it renders the image.
        ''' </summary>
        Public Sub New(image As Image, style As RenderStyle, backColor As Color, transparency As Integer, hAlign As HorizontalAlignment, vAlign As VerticalAlignment)
            Me.Image = image : Me.Style = style : Me.BackColor = backColor
        End Sub
    End Class

    ' A border drawn around a cell rectangle.
    Public MustInherit Class CellBorder
        Public MustOverride Sub Paint(g As Graphics, r As Rectangle)
    End Class

    Public Class BevelBorder
        Inherits CellBorder
        Public ReadOnly Type As BevelBorderType, Highlight As Color, Shadow As Color, Width As Integer
        Private ReadOnly sides As Boolean()
        Public Sub New(type As BevelBorderType, highlight As Color, shadow As Color, width As Integer, left As Boolean, top As Boolean, right As Boolean, bottom As Boolean)
            Me.Type = type : Me.Highlight = highlight : Me.Shadow = shadow : Me.Width = Math.Max(1, width)
            sides = {left, top, right, bottom}
        End Sub
        Public Overrides Sub Paint(g As Graphics, r As Rectangle)
            Dim lt = If(Type = BevelBorderType.Raised, Highlight, Shadow), rb = If(Type = BevelBorderType.Raised, Shadow, Highlight)
            Using p1 As New Pen(lt, Width), p2 As New Pen(rb, Width)
                If sides(0) Then g.DrawLine(p1, r.Left, r.Top, r.Left, r.Bottom - 1)
                If sides(1) Then g.DrawLine(p1, r.Left, r.Top, r.Right - 1, r.Top)
                If sides(2) Then g.DrawLine(p2, r.Right - 1, r.Top, r.Right - 1, r.Bottom - 1)
                If sides(3) Then g.DrawLine(p2, r.Left, r.Bottom - 1, r.Right - 1, r.Bottom - 1)
            End Using
        End Sub
    End Class

    Public Class ComplexBorderSide
        Public ReadOnly Property Style As ComplexBorderSideStyle
        Public ReadOnly Property Color As Color
        Public Sub New(style As ComplexBorderSideStyle, Optional color As Color = Nothing)
            Me.Style = style : Me.Color = If(color.IsEmpty, Drawing.Color.Black, color)
        End Sub
        Friend Sub Draw(g As Graphics, x1 As Integer, y1 As Integer, x2 As Integer, y2 As Integer)
            If Style = ComplexBorderSideStyle.None Then Return
            Dim w As Integer = If(Style = ComplexBorderSideStyle.ThickLine, 3, If(Style = ComplexBorderSideStyle.MediumLine, 2, 1))
            Using p As New Pen(Color, w)
                Select Case Style
                    Case ComplexBorderSideStyle.DashedLine, ComplexBorderSideStyle.Dashed : p.DashStyle = DashStyle.Dash
                    Case ComplexBorderSideStyle.DottedLine : p.DashStyle = DashStyle.Dot
                    Case ComplexBorderSideStyle.MediumDashDotDot : p.DashStyle = DashStyle.DashDotDot
                End Select
                g.DrawLine(p, x1, y1, x2, y2)
            End Using
        End Sub
    End Class

    Public Class ComplexBorder
        Inherits CellBorder
        Public ReadOnly Left, Top, Right, Bottom As ComplexBorderSide
        ''' <summary>
        ''' In this stub the diagonal side and its up and down flags are ignored, so no diagonal
        ''' line is ever painted, unlike Spread's ComplexBorder, which draws a diagonal when either
        ''' flag is set.
        ''' </summary>
        Public Sub New(left As ComplexBorderSide, top As ComplexBorderSide, right As ComplexBorderSide, bottom As ComplexBorderSide, Optional diagonal As ComplexBorderSide = Nothing, Optional diagonalUp As Boolean = False, Optional diagonalDown As Boolean = False)
            Me.Left = left : Me.Top = top : Me.Right = right : Me.Bottom = bottom
        End Sub
        Public Overrides Sub Paint(g As Graphics, r As Rectangle)
            Left?.Draw(g, r.Left, r.Top, r.Left, r.Bottom - 1)
            Top?.Draw(g, r.Left, r.Top, r.Right - 1, r.Top)
            Right?.Draw(g, r.Right - 1, r.Top, r.Right - 1, r.Bottom - 1)
            Bottom?.Draw(g, r.Left, r.Bottom - 1, r.Right - 1, r.Bottom - 1)
        End Sub
    End Class
End Namespace

Namespace GrapeCity.Spreadsheet.Win
    ' Base of the sheet's styles (the designers cast DefaultStyle to it to set colours and Locked).
    Public Class BaseStyleInfo
        Public Property BackColor As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
        Public Property Locked As Boolean
        Public Property Font As Font
    End Class
End Namespace

Namespace GrapeCity.Win.Spread.InputMan.CellType
    Public Enum WrapMode
        NoWrap
        WordWrap
        CharWrap
    End Enum

    Public Class ShortcutDictionaryEntry
        Public ReadOnly Property Keys As Keys
        Public ReadOnly Property Action As String
        Public Sub New(keys As Keys, action As String)
            Me.Keys = keys : Me.Action = action
        End Sub
    End Class

    ' GrapeCity's input-man text cell: a text cell with InputMan's extra settings.
    Public Class GcTextBoxCellType
        Inherits FarPoint.Win.Spread.CellType.TextCellType
        Public Property BackgroundImage As FarPoint.Win.Picture
        Public Property ClearCollection As Boolean
        Public Property WrapMode As WrapMode
        Public ReadOnly Property ShortcutKeys As New List(Of ShortcutDictionaryEntry)
    End Class
End Namespace
