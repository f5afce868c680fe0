' Stand-in for FarPoint.Win.Spread.CellType (FarPoint Spread cell types and header renderers).
' A cell type turns a cell's value into the text it shows (Format), a typed text back into a value (Parse)
' and paints the cell; check boxes paint a box and toggle, combo boxes show the item of the value.
Imports System.Drawing.Drawing2D
Imports FarPoint.Win.Spread

Namespace FarPoint.Win.Spread.CellType
    Public Enum CharacterSet
        Ascii
        AlphaNumeric
        Alpha
        Numeric
        AllIME
    End Enum
    Public Enum EditorValue
        Index
        [String]
        ItemData
    End Enum
    Public Enum DateTimeFormat
        ShortDate
        LongDate
        TimeOnly
        ShortDateWithTime
        UserDefined
    End Enum

    Public Class BaseCellType
        Public Overridable Function Format(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If TypeOf value Is Image Then Return ""
            Return value.ToString()
        End Function
        Public Overridable Function Parse(text As String) As Object
            Return text
        End Function
        Friend Overridable ReadOnly Property Editable As Boolean = True
        ' Whether the in-place editor takes a typed character.
        Friend Overridable Function Accepts(ch As Char) As Boolean
            Return True
        End Function
        Friend Overridable Sub Paint(g As Graphics, r As Rectangle, value As Object, font As Font, fore As Color, h As CellHorizontalAlignment, v As CellVerticalAlignment, wrap As Boolean)
            DrawText(g, Format(value), r, font, fore, h, v, wrap OrElse Format(value).Contains(vbLf))
        End Sub
        Friend Shared Sub DrawText(g As Graphics, s As String, r As Rectangle, font As Font, fore As Color, h As CellHorizontalAlignment, v As CellVerticalAlignment, wrap As Boolean)
            If String.IsNullOrEmpty(s) Then Return
            Using sf As New StringFormat()
                sf.Alignment = If(h = CellHorizontalAlignment.Center, StringAlignment.Center, If(h = CellHorizontalAlignment.Right, StringAlignment.Far, StringAlignment.Near))
                sf.LineAlignment = If(v = CellVerticalAlignment.Top, StringAlignment.Near, If(v = CellVerticalAlignment.Bottom, StringAlignment.Far, StringAlignment.Center))
                If Not wrap Then sf.FormatFlags = StringFormatFlags.NoWrap
                sf.Trimming = StringTrimming.Character
                Using b As New SolidBrush(fore)
                    g.DrawString(s, font, b, New RectangleF(r.X + 1, r.Y, r.Width - 2, r.Height), sf)
                End Using
            End Using
        End Sub
    End Class

    Public Class GeneralCellType
        Inherits BaseCellType
    End Class

    Public Class TextCellType
        Inherits BaseCellType
        ''' <summary>
        ''' CharacterSet and MaxLength are stored but never checked: Accepts still takes every
        ''' character and nothing cuts the text at MaxLength. The library's text editor limits
        ''' typing to the chosen set and length.
        ''' </summary>
        Public Property CharacterSet As CharacterSet = CharacterSet.Ascii
        Public Property MaxLength As Integer = 255
        Public Property Multiline As Boolean
        Public Property [ReadOnly] As Boolean
        Public Property ScrollBars As ScrollBars
        Public Property [Static] As Boolean
        Public Property StringTrim As StringTrimming
        Public Property WordWrap As Boolean
        Friend Overrides ReadOnly Property Editable As Boolean
            Get
                Return Not ([ReadOnly] OrElse [Static])
            End Get
        End Property
        Friend Overrides Sub Paint(g As Graphics, r As Rectangle, value As Object, font As Font, fore As Color, h As CellHorizontalAlignment, v As CellVerticalAlignment, wrap As Boolean)
            MyBase.Paint(g, r, value, font, fore, h, v, wrap OrElse Multiline OrElse WordWrap)
        End Sub
    End Class

    ' The value is RTF; the cell shows the text it holds. Mono's RichTextBox writes a character as \' and its code in hex
    ' (four digits past U+0FFF, as Hangul) but reads two digits only, so four are read as \uN.
    Public Class RichTextCellType
        Inherits TextCellType
        Public Overrides Function Format(value As Object) As String
            Dim s = MyBase.Format(value)
            If Not s.StartsWith("{\rtf") Then Return s
            Using box As New RichTextBox With {.Rtf = System.Text.RegularExpressions.Regex.Replace(s, "\\'([0-9A-F]{4})", Function(m) "\u" & Convert.ToInt32(m.Groups(1).Value, 16) & "?")}
                Return box.Text.TrimEnd(vbLf)
            End Using
        End Function
    End Class

    ' The value is a Double, Nothing when empty; the editor takes digits only (whole numbers of 0 and more).
    Public Class NumberCellType
        Inherits BaseCellType
        Public Property DecimalPlaces As Integer = 2
        Public Overrides Function Format(value As Object) As String
            If TypeOf value Is Double Then Return CDbl(value).ToString("F" & DecimalPlaces)
            Return MyBase.Format(value)
        End Function
        Public Overrides Function Parse(text As String) As Object
            Dim d As Double
            If Double.TryParse(text, d) Then Return d
            Return Nothing
        End Function
        ''' <summary>
        ''' Only the digits 0 to 9 get through here, so a minus sign or a decimal separator cannot
        ''' be typed even when DecimalPlaces is above zero. The library's number editor accepts
        ''' both.
        ''' </summary>
        Friend Overrides Function Accepts(ch As Char) As Boolean
            Return ch >= "0"c AndAlso ch <= "9"c
        End Function
    End Class

    Public Class FilterBarCellType
        Inherits BaseCellType
        Public Property FormatString As String
    End Class

    Public Class CheckBoxPicture
        Public Property [True] As Image
        Public Property [False] As Image
        Public Property TrueDisabled As Image
        Public Property FalseDisabled As Image
        Public Property TruePressed As Image
        Public Property FalsePressed As Image
    End Class

    ' The value is the check state; Text shows "True"/"False" as the grid does.
    Public Class CheckBoxCellType
        Inherits BaseCellType
        Public Property Caption As String = ""
        Public ReadOnly Property Picture As New CheckBoxPicture
        Public Shared Function IsChecked(value As Object) As Boolean
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return False
            If TypeOf value Is Boolean Then Return CBool(value)
            Dim s = value.ToString().Trim()
            Return s = "1" OrElse s.Equals("True", StringComparison.OrdinalIgnoreCase)
        End Function
        Public Overrides Function Parse(text As String) As Object
            Return IsChecked(text)
        End Function
        Friend Overrides ReadOnly Property Editable As Boolean = False
        Friend Overrides Sub Paint(g As Graphics, r As Rectangle, value As Object, font As Font, fore As Color, h As CellHorizontalAlignment, v As CellVerticalAlignment, wrap As Boolean)
            Dim sz = Math.Min(13, Math.Max(6, r.Height - 4))
            Dim cw = If(Caption = "", 0, CInt(g.MeasureString(Caption, font).Width) + 2)
            Dim x = If(h = CellHorizontalAlignment.Left, r.X + 2, If(h = CellHorizontalAlignment.Right, r.Right - sz - cw - 2, r.X + (r.Width - sz - cw) \ 2))
            Dim box As New Rectangle(x, r.Y + (r.Height - sz) \ 2, sz, sz)
            ' Only the True and False images are ever drawn. TrueDisabled, FalseDisabled,
            ' TruePressed and FalsePressed are kept but not used, whereas the library shows them
            ' for disabled and pressed check boxes.
            Dim pic = If(IsChecked(value), Picture.True, Picture.False)
            If pic IsNot Nothing Then
                g.DrawImage(pic, box)
            Else
                g.FillRectangle(Brushes.White, box)
                g.DrawRectangle(Pens.DimGray, box)
                If IsChecked(value) Then
                    Using p As New Pen(Color.Black, 2)
                        g.DrawLines(p, {New Point(box.X + 2, box.Y + sz \ 2), New Point(box.X + sz \ 2 - 1, box.Bottom - 3), New Point(box.Right - 2, box.Y + 2)})
                    End Using
                End If
            End If
            If cw > 0 Then DrawText(g, Caption, New Rectangle(box.Right + 1, r.Y, cw + 2, r.Height), font, fore, CellHorizontalAlignment.Left, CellVerticalAlignment.Center, False)
        End Sub
    End Class

    ' With EditorValue.ItemData the value is the ItemData entry; else the index (Index) or the item text (String).
    Public Class ComboBoxCellType
        Inherits BaseCellType
        Public Property Items As String() = {}
        Public Property ItemData As String() = {}
        Public Property EditorValue As EditorValue = EditorValue.String
        Public Property ButtonAlign As ButtonAlign
        Public Property AllowEditorVerticalAlign As Boolean
        Friend Overrides ReadOnly Property Editable As Boolean = False
        Friend Function IndexOf(value As Object) As Integer
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return -1
            Dim s = value.ToString()
            Select Case EditorValue
                Case EditorValue.ItemData : Return Array.IndexOf(If(ItemData, {}), s)
                Case EditorValue.Index : Return If(IsNumeric(s), CInt(s), -1)
                Case Else : Return Array.IndexOf(If(Items, {}), s)
            End Select
        End Function
        Friend Function ValueAt(i As Integer) As Object
            Select Case EditorValue
                Case EditorValue.ItemData : Return ItemData(i)
                Case EditorValue.Index : Return i
                Case Else : Return Items(i)
            End Select
        End Function
        Public Overrides Function Format(value As Object) As String
            Dim i = IndexOf(value)
            If i >= 0 AndAlso Items IsNot Nothing AndAlso i < Items.Length Then Return Items(i)
            Return MyBase.Format(value)
        End Function
        Public Overrides Function Parse(text As String) As Object
            Dim i = Array.IndexOf(If(Items, {}), text)
            Return If(i >= 0, ValueAt(i), text)
        End Function
        Friend Overrides Sub Paint(g As Graphics, r As Rectangle, value As Object, font As Font, fore As Color, h As CellHorizontalAlignment, v As CellVerticalAlignment, wrap As Boolean)
            Dim bw = Math.Min(14, r.Width \ 3)
            Dim btn = If(ButtonAlign = ButtonAlign.Left, New Rectangle(r.X, r.Y, bw, r.Height), New Rectangle(r.Right - bw, r.Y, bw, r.Height))
            g.FillPolygon(Brushes.DimGray, {New Point(btn.X + 3, btn.Y + r.Height \ 2 - 2), New Point(btn.Right - 3, btn.Y + r.Height \ 2 - 2), New Point(btn.X + bw \ 2, btn.Y + r.Height \ 2 + 2)})
            Dim tr = If(ButtonAlign = ButtonAlign.Left, New Rectangle(r.X + bw, r.Y, r.Width - bw, r.Height), New Rectangle(r.X, r.Y, r.Width - bw, r.Height))
            DrawText(g, Format(value), tr, font, fore, h, v, False)
        End Sub
    End Class

    Public Class DateTimeCellType
        Inherits BaseCellType
        Public Property Calendar As System.Globalization.Calendar
        Public Property CalendarSurroundingDaysColor As Color
        Public Property DateTimeFormat As DateTimeFormat
        Public Property MaximumTime As TimeSpan
        Public Property TimeDefault As Date
        Public Property UserDefinedFormat As String = ""
        Public Overrides Function Format(value As Object) As String
            If TypeOf value Is Date Then
                Dim d = CDate(value)
                Select Case DateTimeFormat
                    Case DateTimeFormat.UserDefined : Return d.ToString(UserDefinedFormat)
                    Case DateTimeFormat.LongDate : Return d.ToLongDateString()
                    Case DateTimeFormat.TimeOnly : Return d.ToLongTimeString()
                    Case DateTimeFormat.ShortDateWithTime : Return d.ToString("g")
                    Case Else : Return d.ToShortDateString()
                End Select
            End If
            Return MyBase.Format(value)
        End Function
        Public Overrides Function Parse(text As String) As Object
            Dim d As Date
            If Date.TryParse(text, d) Then Return d
            Return text
        End Function
    End Class

    ' The value is an Image drawn into the cell.
    Public Class ImageCellType
        Inherits BaseCellType
        Public Property Style As RenderStyle = RenderStyle.Normal
        Friend Overrides ReadOnly Property Editable As Boolean = False
        Friend Overrides Sub Paint(g As Graphics, r As Rectangle, value As Object, font As Font, fore As Color, h As CellHorizontalAlignment, v As CellVerticalAlignment, wrap As Boolean)
            Dim img = TryCast(value, Image)
            If img Is Nothing Then
                MyBase.Paint(g, r, value, font, fore, h, v, wrap)
            ElseIf Style = RenderStyle.Normal Then
                g.DrawImage(img, New Rectangle(r.X, r.Y, Math.Min(r.Width, img.Width), Math.Min(r.Height, img.Height)), New Rectangle(0, 0, Math.Min(r.Width, img.Width), Math.Min(r.Height, img.Height)), GraphicsUnit.Pixel)
            Else
                g.DrawImage(img, r)
            End If
        End Sub
    End Class

    ' A bar filled to the value (0-100) with Text beside the percentage.
    Public Class ProgressCellType
        Inherits BaseCellType
        Public Property FillColor As Color = Color.SteelBlue
        Public Property FillColor2 As Color = Color.LightSteelBlue
        Public Property Style As ProgressStyle
        Public Property GradientMode As LinearGradientMode
        Public Property Orientation As ProgressOrientation
        Public Property TextStyle As ProgressTextStyle
        Public Property Text As String = ""
        Friend Overrides ReadOnly Property Editable As Boolean = False
        ''' <summary>
        ''' Orientation and the Style values other than Gradient have no effect on the layout. The
        ''' bar always fills from left to right, while the library also draws vertical bars.
        ''' </summary>
        Friend Overrides Sub Paint(g As Graphics, r As Rectangle, value As Object, font As Font, fore As Color, h As CellHorizontalAlignment, v As CellVerticalAlignment, wrap As Boolean)
            Dim pct = Math.Max(0, Math.Min(100, CInt(Val(If(value, 0).ToString()))))
            Dim fill As New Rectangle(r.X + 1, r.Y + 2, CInt((r.Width - 2) * pct / 100), r.Height - 4)
            If fill.Width > 0 Then
                Using b As New LinearGradientBrush(New Rectangle(r.X, r.Y, Math.Max(1, r.Width), Math.Max(1, r.Height)), FillColor, If(Style = ProgressStyle.Gradient, FillColor2, FillColor), GradientMode)
                    g.FillRectangle(b, fill)
                End Using
            End If
            Dim s = If(TextStyle = ProgressTextStyle.Text OrElse TextStyle = ProgressTextStyle.Both, Text & " ", "") & If(TextStyle = ProgressTextStyle.Text, "", pct & "%")
            DrawText(g, s, r, font, fore, CellHorizontalAlignment.Center, CellVerticalAlignment.Center, False)
        End Sub
    End Class

    ' Header renderers: style holders.
    Public Class HeaderRenderer
        Public Property Name As String
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property ActiveFontStyle As FontStyle
        Public Property DarkColor As Color
        Public Property LightColor As Color
        Public Property ContainSelectBackColor As Color
        Public Property GridLineNormalColor As Color
        Public Property NormalTriangleColor As Color
        Public Property HorizontalAlignment As CellHorizontalAlignment
        Public Property VerticalAlignment As CellVerticalAlignment
        Public Property TextRotationAngle As Double
        Public Property PictureZoomEffect As Boolean
        Public Property RightToLeft As RightToLeft
        Public Property ZoomFactor As Single
    End Class
    Public Class ColumnHeaderRenderer
        Inherits HeaderRenderer
    End Class
    Public Class EnhancedRowHeaderRenderer
        Inherits ColumnHeaderRenderer
    End Class
    Public Class FlatColumnHeaderRenderer
        Inherits HeaderRenderer
    End Class
    Public Class FlatColumnFooterRenderer
        Inherits HeaderRenderer
    End Class
    Public Class FlatRowHeaderRenderer
        Inherits HeaderRenderer
    End Class
    Public Class FlatCornerHeaderRenderer
        Inherits HeaderRenderer
    End Class
    Public Class FlatCornerFooterRenderer
        Inherits HeaderRenderer
    End Class
    Public Class FlatFilterBarHeaderRenderer
        Inherits HeaderRenderer
    End Class
End Namespace
