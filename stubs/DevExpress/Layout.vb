' Stand-in for DevExpress WinForms layout (DevExpress.Utils.Layout): StackPanel lays its controls
' out in one row, in the order of LayoutDirection.
Namespace DevExpress.Utils.Layout

    ''' <summary>
    ''' Only two directions here; DevExpress's StackPanel also stacks its controls top-down and
    ''' bottom-up.
    ''' </summary>
    Public Enum StackPanelLayoutDirection
        LeftToRight
        RightToLeft
    End Enum

    Public Class StackPanel
        Inherits FlowLayoutPanel
        Implements System.ComponentModel.ISupportInitialize

        Public Sub New()
            WrapContents = False
        End Sub

        Public Property LayoutDirection As StackPanelLayoutDirection
            Get
                Return If(FlowDirection = FlowDirection.RightToLeft, StackPanelLayoutDirection.RightToLeft, StackPanelLayoutDirection.LeftToRight)
            End Get
            Set(value As StackPanelLayoutDirection)
                FlowDirection = If(value = StackPanelLayoutDirection.RightToLeft, FlowDirection.RightToLeft, FlowDirection.LeftToRight)
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
