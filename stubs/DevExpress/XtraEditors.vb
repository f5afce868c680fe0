' Stand-in for DevExpress WinForms editors (DevExpress.XtraEditors, .Controls, .Repository and
' DevExpress.Utils.AppearanceObject): GroupControl, PanelControl and ComboBoxEdit on the nearest
' Windows Forms controls.
Namespace DevExpress.XtraEditors

    Public Class GroupControl
        Inherits GroupBox
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ' A panel that fills itself with Appearance.BackColor when Appearance.Options.UseBackColor is set.
    Public Class PanelControl
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property Appearance As New Utils.AppearanceObject

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            If Appearance.Options.UseBackColor AndAlso Not Appearance.BackColor.IsEmpty Then
                Using b As New SolidBrush(Appearance.BackColor)
                    e.Graphics.FillRectangle(b, ClientRectangle)
                End Using
            End If
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ComboBoxEdit
        Inherits ComboBox
        Public ReadOnly Property Properties As Repository.RepositoryItemComboBox

        Public Sub New()
            Properties = New Repository.RepositoryItemComboBox(Me)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ' The editor's settings; TextEditStyle DisableTextEditor makes the list a drop-down list.
    Public Class RepositoryItemComboBox
        Implements System.ComponentModel.ISupportInitialize
        Private ReadOnly _owner As ComboBox

        ''' <summary>
        ''' Buttons added here are only kept: the ComboBox draws its own single arrow, whereas
        ''' DevExpress draws each EditorButton in the editor.
        ''' </summary>
        Public ReadOnly Property Buttons As New Controls.EditorButtonCollection

        Friend Sub New(owner As ComboBox)
            _owner = owner
        End Sub

        Public Property TextEditStyle As Controls.TextEditStyles
            Get
                Return If(_owner.DropDownStyle = ComboBoxStyle.DropDownList, Controls.TextEditStyles.DisableTextEditor, Controls.TextEditStyles.Standard)
            End Get
            Set(value As Controls.TextEditStyles)
                _owner.DropDownStyle = If(value = Controls.TextEditStyles.DisableTextEditor, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
    End Enum

    Public Enum ButtonPredefines
        Combo
    End Enum

    Public Class EditorButton
        Public ReadOnly Property Kind As ButtonPredefines

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)

        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils

    Public Class AppearanceObject
        ''' <summary>
        ''' Assigning this leaves Options.UseBackColor unchanged, so PanelControl ignores the colour
        ''' until that flag is set; DevExpress turns UseBackColor on when BackColor is assigned.
        ''' </summary>
        Public Property BackColor As Color
        Public ReadOnly Property Options As New AppearanceOptions
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
    End Class

End Namespace
