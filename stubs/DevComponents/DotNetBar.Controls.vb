' Stand-in for DevComponents DotNetBar (DevComponents.DotNetBar): OfficeForm, LabelX, ButtonX,
' PanelEx and ToastNotification, each on the nearest Windows Forms control.
Namespace DevComponents.DotNetBar

    Public Class OfficeForm
        Inherits Form
        ''' <summary>
        ''' EnableGlass is only stored, and the form keeps the standard window frame, unlike
        ''' DotNetBar, where it turns the glass effect on the frame on or off.
        ''' </summary>
        Public Property EnableGlass As Boolean = True
    End Class

    Public Class LabelX
        Inherits Label
        Private _textAlignment As StringAlignment = StringAlignment.Near
        Private _lineAlignment As StringAlignment = StringAlignment.Center
        Private _fontBold As Boolean

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        ''' <summary>
        ''' Symbol and SymbolSize are stored but never drawn here, unlike DotNetBar's LabelX, which
        ''' renders the symbol next to the text.
        ''' </summary>
        Public Property Symbol As String = ""
        Public Property SymbolSize As Single

        Public Sub New()
            UpdateAlign()
        End Sub

        Public Property FontBold As Boolean
            Get
                Return _fontBold
            End Get
            Set(value As Boolean)
                _fontBold = value
                If value AndAlso Not Font.Bold Then Font = New Font(Font, Font.Style Or FontStyle.Bold)
            End Set
        End Property

        Public Property TextAlignment As StringAlignment
            Get
                Return _textAlignment
            End Get
            Set(value As StringAlignment)
                _textAlignment = value
                UpdateAlign()
            End Set
        End Property

        Public Property TextLineAlignment As StringAlignment
            Get
                Return _lineAlignment
            End Get
            Set(value As StringAlignment)
                _lineAlignment = value
                UpdateAlign()
            End Set
        End Property

        ' ContentAlignment holds one bit per cell of a 3x3 grid, four bits per row.
        Private Sub UpdateAlign()
            TextAlign = CType(1 << (CInt(_textAlignment) + 4 * CInt(_lineAlignment)), ContentAlignment)
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            BackgroundStyle.Paint(e.Graphics, ClientRectangle)
        End Sub
    End Class

    ' A button; with SubItems it is a split button: a click on the right-hand SubItemsExpandWidth
    ' pixels (or anywhere with AutoExpandOnClick) drops the items down, each raising its own Click.
    Public Class ButtonX
        Inherits Button
        Private _downX As Integer = -1
        Private ReadOnly _menu As New ContextMenuStrip

        Public Property AutoExpandOnClick As Boolean
        ''' <summary>
        ''' ColorTable, ImagePosition, Shape, Style, Symbol, SymbolColor, SymbolSet and SymbolSize
        ''' are only stored and change nothing drawn, unlike DotNetBar's ButtonX, which renders
        ''' them.
        ''' </summary>
        Public Property ColorTable As eButtonColor
        Public Property ImagePosition As eImagePosition
        Public Property Shape As RoundRectangleShapeDescriptor
        Public ReadOnly Property Shortcuts As New List(Of eShortcut)
        Public ReadOnly Property SubItems As New SubItemsCollection
        Public Property SubItemsExpandWidth As Integer = 14
        Public Property Style As eDotNetBarStyle
        Public Property Symbol As String = ""
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
        Public Property SymbolSize As Single

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            _downX = e.X
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            _downX = -1
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            If SubItems.Count > 0 AndAlso (AutoExpandOnClick OrElse _downX >= Width - SubItemsExpandWidth) Then
                _menu.Items.Clear()
                AddMenuItems(_menu.Items, SubItems)
                _menu.Show(Me, New Point(0, Height))
            Else
                MyBase.OnClick(e)
            End If
        End Sub

        Private Shared Sub AddMenuItems(target As ToolStripItemCollection, items As SubItemsCollection)
            For Each it In items.Where(Function(i) i.Visible)
                Dim item = it
                Dim mi As New ToolStripMenuItem(item.Text)
                If item.SubItems.Count > 0 Then
                    AddMenuItems(mi.DropDownItems, item.SubItems)
                Else
                    AddHandler mi.Click, Sub() item.RaiseClick()
                End If
                target.Add(mi)
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If SubItems.Count = 0 Then Return
            Dim x = Width - SubItemsExpandWidth \ 2 - 1, y = Height \ 2
            Using b As New SolidBrush(ForeColor)
                e.Graphics.FillPolygon(b, {New Point(x - 3, y - 1), New Point(x + 4, y - 1), New Point(x, y + 3)})
            End Using
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _menu.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If Shortcuts.Count > 0 Then ShortcutFilter.Add(Me)
        End Sub

        Protected Overrides Sub OnHandleDestroyed(e As EventArgs)
            ShortcutFilter.Buttons.Remove(Me)
            MyBase.OnHandleDestroyed(e)
        End Sub

        ' Clicks a button of the active form whose Shortcuts hold the pressed keys.
        Private Class ShortcutFilter
            Implements IMessageFilter
            Friend Shared ReadOnly Buttons As New List(Of ButtonX)
            Private Shared _installed As Boolean

            Friend Shared Sub Add(b As ButtonX)
                If Not _installed Then Application.AddMessageFilter(New ShortcutFilter) : _installed = True
                If Not Buttons.Contains(b) Then Buttons.Add(b)
            End Sub

            Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
                If m.Msg <> &H100 AndAlso m.Msg <> &H104 Then Return False
                Dim keys = CType(CInt(m.WParam.ToInt64() And &HFFFF), Keys) Or Control.ModifierKeys
                For Each b In Buttons.ToArray()
                    If b.Shortcuts.Contains(CType(keys, eShortcut)) AndAlso b.Enabled AndAlso b.Visible AndAlso b.FindForm()?.ContainsFocus Then
                        b.PerformClick()
                        Return True
                    End If
                Next
                Return False
            End Function
        End Class
    End Class

    ' A panel that paints its Style: back colours (a gradient), the border sides and its Text.
    Public Class PanelEx
        Inherits Panel

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New ItemStyle

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            Dim r = ClientRectangle, g = e.Graphics
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            ' Only the explicit Color is read. If the designer sets just a ColorSchemePart,
            ' nothing is painted here, unlike DotNetBar, which takes that colour from the colour
            ' scheme.
            Dim c1 = Style.BackColor1.Color, c2 = Style.BackColor2.Color
            If Not c1.IsEmpty Then
                Using b As New System.Drawing.Drawing2D.LinearGradientBrush(r, c1, If(c2.IsEmpty, c1, c2), Style.GradientAngle)
                    g.FillRectangle(b, r)
                End Using
            End If
            If Style.Border <> eBorderType.None AndAlso Not Style.BorderColor.Color.IsEmpty Then
                Using p As New Pen(Style.BorderColor.Color)
                    If Style.BorderSide.HasFlag(eBorderSide.Left) Then g.DrawLine(p, 0, 0, 0, r.Bottom - 1)
                    If Style.BorderSide.HasFlag(eBorderSide.Right) Then g.DrawLine(p, r.Right - 1, 0, r.Right - 1, r.Bottom - 1)
                    If Style.BorderSide.HasFlag(eBorderSide.Top) Then g.DrawLine(p, 0, 0, r.Right - 1, 0)
                    If Style.BorderSide.HasFlag(eBorderSide.Bottom) Then g.DrawLine(p, 0, r.Bottom - 1, r.Right - 1, r.Bottom - 1)
                End Using
            End If
            If Text <> "" Then
                Dim h = {TextFormatFlags.Left, TextFormatFlags.HorizontalCenter, TextFormatFlags.Right}(CInt(Style.Alignment))
                TextRenderer.DrawText(g, Text, Font, r, If(Style.ForeColor.Color.IsEmpty, ForeColor, Style.ForeColor.Color), h Or TextFormatFlags.VerticalCenter)
            End If
        End Sub
    End Class

    ' Shows a message in the middle of the parent and removes it after the timeout.
    Public NotInheritable Class ToastNotification
        Public Shared Sub Show(parent As Control, message As String, image As Image, timeoutInterval As Integer, glowColor As eToastGlowColor, toastPosition As eToastPosition)
            Dim toast As New Label With {.AutoSize = True, .Text = message, .Image = image, .BorderStyle = BorderStyle.FixedSingle,
                .BackColor = If(glowColor = eToastGlowColor.Red, Color.MistyRose, Color.AliceBlue), .Padding = New Padding(6)}
            parent.Controls.Add(toast)
            Dim size = toast.PreferredSize
            toast.Location = New Point((parent.ClientSize.Width - size.Width) \ 2, (parent.ClientSize.Height - size.Height) \ 2)
            toast.BringToFront()
            Dim timer As New Timer With {.Interval = Math.Max(1, timeoutInterval)}
            AddHandler timer.Tick, Sub()
                                       timer.Dispose()
                                       toast.Dispose()
                                   End Sub
            timer.Start()
        End Sub
    End Class

End Namespace
