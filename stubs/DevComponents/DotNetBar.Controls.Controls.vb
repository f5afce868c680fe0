' Stand-in for DevComponents DotNetBar (DevComponents.DotNetBar.Controls): TextBoxX, ComboBoxEx,
' CheckBoxX, GroupPanel, ProgressBarX, CircularProgress and Flyout, each on the nearest Windows
' Forms control or component.
Namespace DevComponents.DotNetBar.Controls

    ' A text box; ButtonCustom.Visible puts a small button at its right edge that raises ButtonCustomClick.
    Public Class TextBoxX
        Inherits TextBox
        Private _button As Button

        Public Event ButtonCustomClick As EventHandler
        Public ReadOnly Property Border As New ElementStyle
        Public ReadOnly Property ButtonCustom As New Editors.InputButtonSettings
        Public Property PreventEnterBeep As Boolean
        Public Property WatermarkFont As Font

        Public Sub New()
            ButtonCustom.Changed = AddressOf UpdateButton
        End Sub

        Private Sub UpdateButton()
            If ButtonCustom.Visible AndAlso _button Is Nothing Then
                _button = New Button With {.Dock = DockStyle.Right, .Width = 20, .Text = "…", .TabStop = False, .Cursor = Cursors.Default}
                AddHandler _button.Click, Sub(s, e) RaiseEvent ButtonCustomClick(Me, e)
                Controls.Add(_button)
            End If
            If _button IsNot Nothing Then
                _button.Visible = ButtonCustom.Visible
                If Not ButtonCustom.SymbolColor.IsEmpty Then _button.ForeColor = ButtonCustom.SymbolColor
            End If
        End Sub

        ' Enter is taken here, so the text box does not beep at it.
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If PreventEnterBeep AndAlso e.KeyChar = ChrW(13) Then e.Handled = True
        End Sub
    End Class

    ' A combo box that draws its own items (the designers set DrawMode to OwnerDrawFixed).
    Public Class ComboBoxEx
        Inherits ComboBox
        ''' <summary>
        ''' Style is only stored and changes nothing in how the list is drawn, unlike DotNetBar's
        ''' ComboBoxEx, where it selects the visual style.
        ''' </summary>
        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), Font, e.Bounds, e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class CheckBoxX
        Inherits CheckBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property
    End Class

    ' A panel that paints its Style (back colour and borders).
    Public Class GroupPanel
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Style.Paint(e.Graphics, ClientRectangle)
        End Sub
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    ''' <summary>
    ''' This draws an ordinary progress bar and ignores ProgressBarType, unlike DotNetBar's
    ''' CircularProgress, which draws a circular indicator.
    ''' </summary>
    Public Class CircularProgress
        Inherits ProgressBar
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ProgressBarType As eCircularProgressType
        Public Shadows Property Style As eDotNetBarStyle

        Public Property ProgressColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This only stores DropShadow and Parent and never shows anything, unlike DotNetBar's Flyout,
    ''' which pops up its content.
    ''' </summary>
    Public Class Flyout
        Inherits System.ComponentModel.Component
        Public Property DropShadow As Boolean = True
        Public Property Parent As Control

        Public Sub New(container As System.ComponentModel.IContainer)
            container?.Add(Me)
        End Sub
    End Class

End Namespace
