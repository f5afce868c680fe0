' Stand-in for DevComponents DotNetBar (DevComponents.DotNetBar): TabStrip, TabControl with its
' TabControlPanel pages, and SuperTabStrip. A strip draws a row of tabs, a click selects one, the
' selected TabItem's AttachedControl is shown and the others hidden, and a change raises
' SelectedTabChanged with the old and the new tab.
Namespace DevComponents.DotNetBar

    Public MustInherit Class TabStripBase
        Inherits Control
        Private _index As Integer

        Public ReadOnly Property Tabs As New SubItemsCollection
        Public Property SelectedTabFont As Font

        Protected Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            Tabs.Changed = AddressOf UpdateTabs
            Height = 26
        End Sub

        Protected Property SelectedItem As BaseItem
            Get
                Return If(_index >= 0 AndAlso _index < Tabs.Count, Tabs(_index), Nothing)
            End Get
            Set(value As BaseItem)
                SelectedTabIndex = Tabs.IndexOf(value)
            End Set
        End Property

        Public Property SelectedTabIndex As Integer
            Get
                Return _index
            End Get
            Set(value As Integer)
                Dim old = SelectedItem
                _index = value
                UpdateTabs()
                Dim cur = SelectedItem
                If cur IsNot Nothing AndAlso cur IsNot old Then OnTabChanged(old, cur)
            End Set
        End Property

        Protected MustOverride Sub OnTabChanged(oldTab As BaseItem, newTab As BaseItem)

        ' Moves off a hidden tab, shows the selected tab's page and hides the others.
        Friend Sub UpdateTabs()
            Dim cur = SelectedItem
            If cur IsNot Nothing AndAlso Not cur.Visible Then
                Dim other = Tabs.FirstOrDefault(Function(t) t.Visible)
                If other IsNot Nothing Then SelectedTabIndex = Tabs.IndexOf(other) : Return
            End If
            For Each t In Tabs.OfType(Of TabItem)()
                If t.AttachedControl IsNot Nothing Then t.AttachedControl.Visible = t Is cur
            Next
            Invalidate()
        End Sub

        Private Function FontOf(t As BaseItem) As Font
            Return If(t Is SelectedItem AndAlso SelectedTabFont IsNot Nothing, SelectedTabFont, Font)
        End Function

        Private Function TabBounds() As Dictionary(Of BaseItem, Rectangle)
            Dim result As New Dictionary(Of BaseItem, Rectangle)
            Dim x = 2
            For Each t In Tabs
                If Not t.Visible Then Continue For
                Dim w = TextRenderer.MeasureText(t.Text, FontOf(t)).Width + 16
                result(t) = New Rectangle(x, 2, w, Height - 3)
                x += w + 1
            Next
            Return result
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, Height - 1, Width, Height - 1)
            For Each kv In TabBounds()
                Dim selected = kv.Key Is SelectedItem
                e.Graphics.FillRectangle(If(selected, SystemBrushes.Window, SystemBrushes.Control), kv.Value)
                e.Graphics.DrawRectangle(SystemPens.ControlDark, kv.Value)
                TextRenderer.DrawText(e.Graphics, kv.Key.Text, FontOf(kv.Key), kv.Value, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            For Each kv In TabBounds()
                If kv.Value.Contains(e.Location) Then SelectedItem = kv.Key
            Next
        End Sub
    End Class

    Public Class TabStrip
        Inherits TabStripBase

        Public Event SelectedTabChanged(sender As Object, e As TabStripTabChangedEventArgs)
        ''' <summary>
        ''' Style, TabAlignment, CanReorderTabs and CloseButtonVisible are only stored. Tabs always
        ''' sit in one row along the top in system colours, cannot be dragged into a new order and
        ''' show no close button. DotNetBar's TabStrip honours each of these settings.
        ''' </summary>
        Public Property AutoHideSystemBox As Boolean
        Public Property AutoSelectAttachedControl As Boolean
        Public Property CanReorderTabs As Boolean
        Public Property CloseButtonVisible As Boolean
        Public Property Style As eTabStripStyle
        Public Property TabAlignment As eTabStripAlignment
        Public Property TabLayoutType As eTabLayoutType

        Public Property SelectedTab As TabItem
            Get
                Return TryCast(SelectedItem, TabItem)
            End Get
            Set(value As TabItem)
                SelectedItem = value
            End Set
        End Property

        Protected Overrides Sub OnTabChanged(oldTab As BaseItem, newTab As BaseItem)
            RaiseEvent SelectedTabChanged(Me, New TabStripTabChangedEventArgs(TryCast(oldTab, TabItem), TryCast(newTab, TabItem)))
        End Sub
    End Class

    ' A panel with a TabStrip along its top; its TabControlPanel pages fill the rest.
    Public Class TabControl
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize
        Private WithEvents Strip As New TabStrip With {.Dock = DockStyle.Top}

        Public Event SelectedTabChanged(sender As Object, e As TabStripTabChangedEventArgs)

        Public Sub New()
            Controls.Add(Strip)
        End Sub

        Public ReadOnly Property Tabs As SubItemsCollection
            Get
                Return Strip.Tabs
            End Get
        End Property

        Public Property SelectedTab As TabItem
            Get
                Return Strip.SelectedTab
            End Get
            Set(value As TabItem)
                Strip.SelectedTab = value
            End Set
        End Property

        Public Property SelectedTabIndex As Integer
            Get
                Return Strip.SelectedTabIndex
            End Get
            Set(value As Integer)
                Strip.SelectedTabIndex = value
            End Set
        End Property

        Public Property SelectedTabFont As Font
            Get
                Return Strip.SelectedTabFont
            End Get
            Set(value As Font)
                Strip.SelectedTabFont = value
            End Set
        End Property

        Public Property Style As eTabStripStyle
            Get
                Return Strip.Style
            End Get
            Set(value As eTabStripStyle)
                Strip.Style = value
            End Set
        End Property

        Public Property CanReorderTabs As Boolean
        Public Property TabLayoutType As eTabLayoutType

        ' The strip goes to the back of the z-order, so it is docked first and keeps the top edge.
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Strip.SendToBack()
        End Sub

        Private Sub Strip_SelectedTabChanged(sender As Object, e As TabStripTabChangedEventArgs) Handles Strip.SelectedTabChanged
            RaiseEvent SelectedTabChanged(Me, e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            Strip.UpdateTabs()
        End Sub
    End Class

    Public Class TabControlPanel
        Inherits PanelEx
        Public Property TabItem As TabItem
    End Class

    Public Class SuperTabControlBox
        Inherits BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
    End Class

    Public Class SuperTabStrip
        Inherits TabStripBase
        Implements System.ComponentModel.ISupportInitialize

        Public Event SelectedTabChanged(sender As Object, e As SuperTabStripSelectedTabChangedEventArgs)
        Public Property AutoSelectAttachedControl As Boolean
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
        ''' <summary>
        ''' ControlBox and ReorderTabsEnabled are only stored, so no close or menu box is drawn and
        ''' tabs cannot be dragged into a new order, unlike DotNetBar's SuperTabStrip.
        ''' </summary>
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public Property ReorderTabsEnabled As Boolean
        Public Property TabCloseButtonHot As Image

        Public Property TabFont As Font
            Get
                Return Font
            End Get
            Set(value As Font)
                Font = value
            End Set
        End Property

        Public Property SelectedTab As SuperTabItem
            Get
                Return TryCast(SelectedItem, SuperTabItem)
            End Get
            Set(value As SuperTabItem)
                SelectedItem = value
            End Set
        End Property

        Protected Overrides Sub OnTabChanged(oldTab As BaseItem, newTab As BaseItem)
            RaiseEvent SelectedTabChanged(Me, New SuperTabStripSelectedTabChangedEventArgs(oldTab, newTab))
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            UpdateTabs()
        End Sub
    End Class

End Namespace
