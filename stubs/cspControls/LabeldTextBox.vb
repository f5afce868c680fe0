' Stand-in for cspControls.dll LabeldTextBox (alias pelnodexControls): a caption label beside a text box.
Namespace cspControls
    Public Class LabeldTextBox
        Inherits UserControl
        Private ReadOnly lbl As New Label With {.Dock = DockStyle.Left, .TextAlign = ContentAlignment.MiddleLeft}
        Private ReadOnly txt As New TextBox With {.Dock = DockStyle.Fill}

        Public Sub New()
            Controls.Add(txt)
            Controls.Add(lbl)
        End Sub

        Public Property LabelText As String
            Get
                Return lbl.Text
            End Get
            Set(value As String)
                lbl.Text = value
            End Set
        End Property

        Public Property LabelWidth As Integer
            Get
                Return lbl.Width
            End Get
            Set(value As Integer)
                lbl.Width = value
            End Set
        End Property

        Public Property LabelFont As Font
            Get
                Return lbl.Font
            End Get
            Set(value As Font)
                lbl.Font = value
            End Set
        End Property

        Public Property LabelForeColor As Color
            Get
                Return lbl.ForeColor
            End Get
            Set(value As Color)
                lbl.ForeColor = value
            End Set
        End Property

        Public Property LabelBackColor As Color
            Get
                Return lbl.BackColor
            End Get
            Set(value As Color)
                lbl.BackColor = value
            End Set
        End Property

        Public Property TextFont As Font
            Get
                Return txt.Font
            End Get
            Set(value As Font)
                txt.Font = value
            End Set
        End Property

        Public Property TextForeColor As Color
            Get
                Return txt.ForeColor
            End Get
            Set(value As Color)
                txt.ForeColor = value
            End Set
        End Property

        Public Property TextBackColor As Color
            Get
                Return txt.BackColor
            End Get
            Set(value As Color)
                txt.BackColor = value
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return txt.ReadOnly
            End Get
            Set(value As Boolean)
                txt.ReadOnly = value
            End Set
        End Property

        <System.ComponentModel.Browsable(True)>
        Public Overrides Property Text As String
            Get
                Return txt.Text
            End Get
            Set(value As String)
                txt.Text = value
            End Set
        End Property
    End Class
End Namespace
