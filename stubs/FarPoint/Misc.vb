' Stand-in for FarPoint.Win.Spread's supporting types: event args, skins and renderers (style holders), input maps,
' scroll bars, the sheet and named-style collections, and the print settings (PrintInfo, smart-print rules).
Imports System.Collections.ObjectModel
Imports System.Drawing.Drawing2D

Namespace FarPoint.Win.Spread
    Public Class SpreadView
    End Class

    Public Class CellClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property View As SpreadView
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public ReadOnly Property X As Integer
        Public ReadOnly Property Y As Integer
        Public ReadOnly Property Button As MouseButtons
        Public ReadOnly Property ColumnHeader As Boolean
        Public ReadOnly Property RowHeader As Boolean
        Public Property Cancel As Boolean
        Public Sub New(view As SpreadView, row As Integer, column As Integer, x As Integer, y As Integer, button As MouseButtons, columnHeader As Boolean, rowHeader As Boolean, Optional footer As Boolean = False)
            Me.View = view : Me.Row = row : Me.Column = column : Me.X = x : Me.Y = y
            Me.Button = button : Me.ColumnHeader = columnHeader : Me.RowHeader = rowHeader
        End Sub
    End Class

    Public Class EditorNotifyEventArgs
        Inherits EventArgs
        Public ReadOnly Property View As SpreadView
        Public ReadOnly Property EditingControl As Control
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public Sub New(view As SpreadView, editingControl As Control, row As Integer, column As Integer)
            Me.View = view : Me.EditingControl = editingControl : Me.Row = row : Me.Column = column
        End Sub
    End Class

    Public Class DialogKeyEventArgs
        Inherits EventArgs
        Public ReadOnly Property KeyData As Keys
        Public Property Handled As Boolean
        Public Sub New(keyData As Keys)
            Me.KeyData = keyData
        End Sub
        Public ReadOnly Property KeyCode As Keys
            Get
                Return KeyData And Keys.KeyCode
            End Get
        End Property
    End Class

    Public Enum ScrollBarPolicy
        AsNeeded
        Never
        Always
    End Enum
    ' A class rather than an enum, so that a file importing it gets only these three names.
    Public NotInheritable Class TabStripPolicy
        Public Shared ReadOnly AsNeeded As New TabStripPolicy, Never As New TabStripPolicy, Always As New TabStripPolicy
    End Class
    Public Enum TabStripButtonPolicy
        AsNeeded
        Never
        Always
        ShowAsNeeded
    End Enum
    Public Enum InputMapMode
        WhenFocused
        WhenAncestorOfFocused
    End Enum
    Public Enum SpreadActions
        None
        CancelEditing
        ClearCell
        ClipboardCopy
        ClipboardCut
        ClipboardPasteAll
        ComboShowList
        DateTimeNow
        ExtendToFirstCell
        ExtendToFirstColumn
        ExtendToFirstItem
        ExtendToLastCell
        ExtendToLastColumn
        ExtendToLastItem
        ExtendToNextColumn
        ExtendToNextColumnVisual
        ExtendToNextItem
        ExtendToNextPageOfColumns
        ExtendToNextPageOfItems
        ExtendToNextPageOfRows
        ExtendToNextRow
        ExtendToPreviousColumn
        ExtendToPreviousColumnVisual
        ExtendToPreviousItem
        ExtendToPreviousPageOfColumns
        ExtendToPreviousPageOfItems
        ExtendToPreviousPageOfRows
        ExtendToPreviousRow
        MoveToFirstCell
        MoveToFirstColumn
        MoveToFirstItem
        MoveToLastCell
        MoveToLastColumn
        MoveToLastItem
        MoveToNextColumn
        MoveToNextColumnVisual
        MoveToNextColumnWrap
        MoveToNextItem
        MoveToNextPageOfColumns
        MoveToNextPageOfItems
        MoveToNextPageOfRows
        MoveToNextRow
        MoveToPreviousColumn
        MoveToPreviousColumnVisual
        MoveToPreviousColumnWrap
        MoveToPreviousItem
        MoveToPreviousPageOfColumns
        MoveToPreviousPageOfItems
        MoveToPreviousPageOfRows
        MoveToPreviousRow
        Redo
        ScrollToFirstCell
        ScrollToFirstColumn
        ScrollToLastCell
        ScrollToLastColumn
        ScrollToNextColumnVisual
        ScrollToNextPageOfColumns
        ScrollToNextPageOfRows
        ScrollToNextRow
        ScrollToPreviousColumnVisual
        ScrollToPreviousPageOfColumns
        ScrollToPreviousPageOfRows
        ScrollToPreviousRow
        SelectColumn
        SelectFirstItem
        SelectLastItem
        SelectNextItem
        SelectNextPageOfItems
        SelectPreviousItem
        SelectPreviousPageOfItems
        SelectRow
        SelectSheet
        ShowSubEditor
        StartEditing
        StartEditingFormula
        StopEditing
        ToggleItem
        Undo
    End Enum

    Public Structure Keystroke
        Public ReadOnly KeyData As Keys
        Public Sub New(key As Keys, modifiers As Keys)
            KeyData = key Or modifiers
        End Sub
        Public Sub New(c As Char)
            KeyData = CType(AscW(Char.ToUpperInvariant(c)), Keys)
        End Sub
    End Structure

    ' Key → action table; the grid asks it what Enter and Tab do (its Parent answers what it does not hold).
    Public Class InputMap
        Private ReadOnly map As New Dictionary(Of Keys, SpreadActions)
        Public Property Parent As InputMap
        Public Sub Put(key As Keystroke, action As SpreadActions)
            map(key.KeyData) = action
        End Sub
        Public Function [Get](key As Keystroke) As SpreadActions
            Dim a As SpreadActions
            If map.TryGetValue(key.KeyData, a) Then Return a
            Return If(Parent?.Get(key), SpreadActions.None)
        End Function
        Friend Function Has(key As Keys) As Boolean
            Return map.ContainsKey(key) OrElse (Parent IsNot Nothing AndAlso Parent.Has(key))
        End Function
    End Class

    ' Skins and renderers: style holders that keep their settings.
    Public Class SpreadSkin
        Public Property Name As String
        Public Property DefaultStyle As StyleInfo
        Public Property ColumnHeaderDefaultStyle As StyleInfo
        Public Property ColumnFooterDefaultStyle As StyleInfo
        Public Property RowHeaderDefaultStyle As StyleInfo
        Public Property CornerDefaultStyle As StyleInfo
        Public Property FilterBarDefaultStyle As StyleInfo
        Public Property FilterBarHeaderDefaultStyle As StyleInfo
        Public Property FocusRenderer As Object
        Public Property InterfaceRenderer As Object
        Public Property ScrollBarRenderer As Object
        Public Property SelectionRenderer As Object
        Public Property StatusBarSkin As StatusBarSkin
    End Class
    ''' <summary>
    ''' Each predefined skin here holds only its name, with every style, renderer and status-bar
    ''' setting left as Nothing. Applying one therefore changes no colors, unlike the library's
    ''' built-in skins.
    ''' </summary>
    Public NotInheritable Class DefaultSpreadSkins
        Public Shared ReadOnly Office2007 As New SpreadSkin With {.Name = "Office2007"}
        Public Shared ReadOnly Office2016White As New SpreadSkin With {.Name = "Office2016White"}
        Public Shared ReadOnly Office2016Colorful As New SpreadSkin With {.Name = "Office2016Colorful"}
    End Class
    Public Class SheetSkin
        Public ReadOnly Property Name As String
        Public ReadOnly Property Settings As Object()
        Public Sub New(name As String, ParamArray settings As Object())
            Me.Name = name : Me.Settings = settings
        End Sub
    End Class
    ''' <summary>
    ''' The default sheet skin carries no settings here, so applying it restyles nothing.
    ''' </summary>
    Public NotInheritable Class DefaultSkins
        Public Shared ReadOnly [Default] As New SheetSkin("Default")
    End Class
    Public Class StatusBarSkin
        Public Property Name As String
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property ZoomButtonHoverColor As Color
        Public Property ZoomSliderColor As Color
        Public Property ZoomSliderHoverColor As Color
        Public Property ZoomSliderTrackColor As Color
    End Class
    Public Class TipAppearance
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
    End Class
    Public Class FlatScrollBarRenderer
        Public Property ArrowColor As Color
        Public Property BackColor As Color
        Public Property TrackBarBackColor As Color
    End Class
    Public Class EnhancedScrollBarRenderer
        Inherits FlatScrollBarRenderer
        ''' <summary>
        ''' The settings passed in are dropped, so ArrowColor, BackColor and TrackBarBackColor keep
        ''' their defaults. The library's renderer takes its colors from these arguments.
        ''' </summary>
        Public Sub New(ParamArray settings As Object())
        End Sub
    End Class
    Public Class FlatFocusIndicatorRenderer
        Public Property Color As Color
        ''' <summary>
        ''' The settings are ignored here and Color stays at its default unless set afterwards.
        ''' </summary>
        Public Sub New(ParamArray settings As Object())
        End Sub
    End Class
    Public Class EnhancedFocusIndicatorRenderer
        Inherits FlatFocusIndicatorRenderer
    End Class
    Public Class FlatInterfaceRenderer
        Public Property ArrowColorDisabled As Color
        Public Property ArrowColorEnabled As Color
        Public Property SplitBarBackgroundColor As Color
    End Class
    Public Class GradientSelectionRenderer
        Public ReadOnly Property Color1 As Color
        Public ReadOnly Property Color2 As Color
        ''' <summary>
        ''' Only the two colors are kept; the gradient mode and alpha are accepted and then dropped,
        ''' so nothing can read them back as the library's renderer allows.
        ''' </summary>
        Public Sub New(color1 As Color, color2 As Color, mode As LinearGradientMode, alpha As Integer)
            Me.Color1 = color1 : Me.Color2 = color2
        End Sub
    End Class
    Public Class FpScrollBarButtonCollection
        Public ReadOnly Property Names As String
        Public Sub New(names As String)
            Me.Names = names
        End Sub
    End Class
    Public Class FpScrollBar
        Public Property Buttons As FpScrollBarButtonCollection
        Public Property Name As String
        Public Property Renderer As Object
        Public Property TabIndex As Integer
    End Class
    Public Class TabStrip
        Public Property ButtonPolicy As TabStripButtonPolicy
    End Class

    Public Class NamedStyleCollection
        Inherits Collection(Of NamedStyle)
        Public Sub AddRange(styles As NamedStyle())
            For Each s In styles : Add(s) : Next
        End Sub
    End Class

    ' The grid's sheets, by index or by SheetName; a sheet added here belongs to this grid.
    Public Class SheetViewCollection
        Inherits Collection(Of SheetView)
        Private ReadOnly owner As FpSpread
        Friend Sub New(owner As FpSpread)
            Me.owner = owner
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As SheetView
            Get
                Return Me.FirstOrDefault(Function(s) s.SheetName = name)
            End Get
        End Property
        Public Sub AddRange(sheets As SheetView())
            For Each s In sheets : Add(s) : Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As SheetView)
            MyBase.InsertItem(index, item)
            item.FpSpread = owner
            owner.SheetsChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            owner.SheetsChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            owner.SheetsChanged()
        End Sub
    End Class

    ' --- printing settings ---
    Public Enum PrintOrientation
        Auto
        Portrait
        Landscape
    End Enum
    Public Enum PrintType
        All
        CellRange
        CurrentPage
        PageRange
    End Enum
    Public Enum PrintHeader
        Inherit
        Show
        Hide
    End Enum
    <Flags>
    Public Enum Centering
        None = 0
        Horizontal = 1
        Vertical = 2
        Both = 3
    End Enum
    Public Enum ResetOption
        None
        Current
        All
        Colors
    End Enum

    Public Class PrintMargin
        Public Property Left As Integer = 50
        Public Property Right As Integer = 50
        Public Property Top As Integer = 50
        Public Property Bottom As Integer = 50
        Public Property Header As Integer
        Public Property Footer As Integer
    End Class

    Public MustInherit Class SmartPrintRule
    End Class
    ' Scale from StartFactor down (or up) to EndFactor by Interval until the sheet fits the pages asked for.
    Public Class ScaleRule
        Inherits SmartPrintRule
        Public ReadOnly Property ResetOption As ResetOption
        Public ReadOnly Property StartFactor As Single
        Public ReadOnly Property EndFactor As Single
        Public ReadOnly Property Interval As Single
        Public Sub New(resetOption As ResetOption, startFactor As Single, endFactor As Single, interval As Single)
            Me.ResetOption = resetOption : Me.StartFactor = startFactor : Me.EndFactor = endFactor : Me.Interval = interval
        End Sub
    End Class
    Public Class SmartPrintRulesCollection
        Inherits Collection(Of SmartPrintRule)
    End Class

    Public Class PrintInfo
        Public Property Preview As Boolean
        Public Property ShowPrintDialog As Boolean
        Public Property ShowBorder As Boolean = True
        Public Property ShowColor As Boolean = True
        Public Property ShowGrid As Boolean = True
        Public Property ShowShadows As Boolean
        Public Property ShowRowHeader As PrintHeader = PrintHeader.Inherit
        Public Property ShowColumnHeader As PrintHeader = PrintHeader.Inherit
        Public Property Centering As Centering
        Public Property Orientation As PrintOrientation
        Public Property PrintType As PrintType
        Public Property Margin As New PrintMargin
        Public Property Header As String = ""
        Public Property Footer As String = ""
        Public Property UseMax As Boolean = True
        Public Property UseSmartPrint As Boolean
        Public Property SmartPrintPagesWide As Integer = 1
        Public Property SmartPrintPagesTall As Integer = 1
        Public Property SmartPrintRules As New SmartPrintRulesCollection
    End Class
End Namespace
