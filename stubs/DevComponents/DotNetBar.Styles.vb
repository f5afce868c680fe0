' Stand-in for DevComponents DotNetBar (DevComponents.DotNetBar): the enums and the style objects
' that the designers set. Style members are plain properties that keep their value; LabelX, GroupPanel
' and PanelEx paint their back colours and borders from them.
Namespace DevComponents.DotNetBar

    Public Enum eDotNetBarStyle
        OfficeXP
        Office2007
        VS2005
        Office2010
        Office2013
        OfficeMobile2014
        Office2016
        StyleManagerControlled
    End Enum

    Public Enum eButtonColor
        BlueOrb
        BlueWithBackground
        Flat
        Magenta
        Office2007WithBackground
        OrangeWithBackground
    End Enum

    Public Enum eColorSchemePart
        None
        BarBackground
        BarBackground2
        BarDockedBorder
        BarDockedText
        ItemBackground
        ItemBackground2
        ItemPressedBackground
        ItemPressedBackground2
        ItemSeparator
        ItemText
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eStyleBorderType
        None
        [Single]
        Solid
    End Enum

    Public Enum eBorderType
        None
        SingleLine
    End Enum

    <Flags>
    Public Enum eBorderSide
        None = 0
        Left = 1
        Right = 2
        Top = 4
        Bottom = 8
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eImagePosition
        Left
        Top
    End Enum

    ' The values are the keys that fire the shortcut.
    Public Enum eShortcut
        None = 0
        F2 = Keys.F2
        CtrlD = Keys.Control Or Keys.D
        AltDown = Keys.Alt Or Keys.Down
        AltDownArrow = Keys.Alt Or Keys.Down
    End Enum

    Public Enum eSymbolSet
        Awesome
        Material
    End Enum

    Public Enum eTabStripStyle
        Office2010BackstageBlue
        VS2005
        VS2010
    End Enum

    Public Enum eTabStripAlignment
        Top
        Left
    End Enum

    Public Enum eTabLayoutType
        FixedWithNavigationBox
    End Enum

    Public Enum eToastGlowColor
        Red
        Blue
    End Enum

    Public Enum eToastPosition
        MiddleCenter
    End Enum

    Public Enum eCircularProgressType
        Dot
    End Enum

    ' BackgroundStyle, Border, GroupPanel.Style and the calendar's styles.
    Public Class ElementStyle
        Public Property [Class] As String = ""
        ''' <summary>
        ''' CornerType, CornerDiameter and every SchemePart property are stored but not read by
        ''' Paint. Corners stay square and scheme colours are not applied, unlike DotNetBar, which
        ''' rounds corners and resolves scheme parts to colours.
        ''' </summary>
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackColorGradientAngle As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderColor As Color
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderTopColorSchemePart As eColorSchemePart
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment

        ' Fills the back colour (a gradient when BackColor2 is set) and draws the borders that are set.
        Friend Sub Paint(g As Graphics, r As Rectangle)
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            If Not BackColor.IsEmpty Then
                Using b As New System.Drawing.Drawing2D.LinearGradientBrush(r, BackColor, If(BackColor2.IsEmpty, BackColor, BackColor2), BackColorGradientAngle)
                    g.FillRectangle(b, r)
                End Using
            End If
            Using b As New SolidBrush(If(BorderColor.IsEmpty, SystemColors.ControlDark, BorderColor))
                If BorderLeft <> eStyleBorderType.None Then g.FillRectangle(b, r.Left, r.Top, Math.Max(1, BorderLeftWidth), r.Height)
                If BorderRight <> eStyleBorderType.None Then g.FillRectangle(b, r.Right - Math.Max(1, BorderRightWidth), r.Top, Math.Max(1, BorderRightWidth), r.Height)
                If BorderTop <> eStyleBorderType.None Then g.FillRectangle(b, r.Left, r.Top, r.Width, Math.Max(1, BorderTopWidth))
                If BorderBottom <> eStyleBorderType.None Then g.FillRectangle(b, r.Left, r.Bottom - Math.Max(1, BorderBottomWidth), r.Width, Math.Max(1, BorderBottomWidth))
            End Using
        End Sub
    End Class

    Public Class ColorEx
        Public Property Color As Color
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ' PanelEx.Style and TabControlPanel.Style.
    Public Class ItemStyle
        Public Property Alignment As StringAlignment
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BackColor2 As New ColorEx
        Public ReadOnly Property BorderColor As New ColorEx
        Public ReadOnly Property ForeColor As New ColorEx
        Public Property Border As eBorderType
        Public Property BorderSide As eBorderSide
        Public Property GradientAngle As Integer
    End Class

    ''' <summary>
    ''' This holds no corner sizes, so a ButtonX Shape set to it changes nothing, unlike DotNetBar,
    ''' where it rounds the button's corners.
    ''' </summary>
    Public Class RoundRectangleShapeDescriptor
    End Class

End Namespace
