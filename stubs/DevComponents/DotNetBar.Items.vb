' Stand-in for DevComponents DotNetBar (DevComponents.DotNetBar): the items (ButtonItem, TabItem,
' SuperTabItem) that buttons and tab strips hold, and their collections.
Namespace DevComponents.DotNetBar

    Public Class BaseItem
        Inherits System.ComponentModel.Component
        Private _text As String = ""
        Private _visible As Boolean = True
        ' Set by the tab strip that holds the item, so a change of text or visibility redraws it.
        Friend Changed As Action

        Public Event Click As EventHandler
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property GlobalItem As Boolean = True
        Public ReadOnly Property SubItems As New SubItemsCollection

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                Changed?.Invoke()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed?.Invoke()
            End Set
        End Property

        Friend Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class SubItemsCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseItem)
        Friend Changed As Action

        Public Sub AddRange(items As BaseItem())
            For Each it In items
                Add(it)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item)
            If Changed IsNot Nothing Then item.Changed = Changed
            Changed?.Invoke()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Changed?.Invoke()
        End Sub
    End Class

    ''' <summary>
    ''' This adds nothing to BaseItem, so it has no image, symbol or checked state, unlike
    ''' DotNetBar's ButtonItem.
    ''' </summary>
    Public Class ButtonItem
        Inherits BaseItem
    End Class

    Public Class SuperTabItem
        Inherits BaseItem
    End Class

    Public Class TabItem
        Inherits BaseItem
        Private _attached As Control

        Public Sub New(container As System.ComponentModel.IContainer)
            container?.Add(Me)
        End Sub

        ' The panel shown while this tab is selected.
        Public Property AttachedControl As Control
            Get
                Return _attached
            End Get
            Set(value As Control)
                _attached = value
                Changed?.Invoke()
            End Set
        End Property
    End Class

    Public Class TabStripTabChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property OldTab As TabItem
        Public ReadOnly Property NewTab As TabItem

        Public Sub New(oldTab As TabItem, newTab As TabItem)
            Me.OldTab = oldTab
            Me.NewTab = newTab
        End Sub
    End Class

    Public Class SuperTabStripSelectedTabChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property OldValue As BaseItem
        Public ReadOnly Property NewValue As BaseItem

        Public Sub New(oldValue As BaseItem, newValue As BaseItem)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub
    End Class

End Namespace
