' Stand-in for Guna.UI2.WinForms, which is not served here; written from the program's use of it.
Imports System.Net
Imports System.Text.RegularExpressions

Namespace Guna.UI2.WinForms

    ''' <summary>Rounded box hosting a borderless TextBox, with an optional clickable icon at the right edge.</summary>
    Public Class Guna2TextBox
        Inherits Control

        Private ReadOnly _box As New TextBox With {.BorderStyle = BorderStyle.None}
        Private ReadOnly _icon As New PictureBox With {.SizeMode = PictureBoxSizeMode.Zoom, .Size = New Size(20, 20), .Visible = False}
        Private ReadOnly _mouse As MouseTracker
        Private _fill As Color, _iconOffset As Point

        Public Event IconRightClick As EventHandler

        Public ReadOnly Property DisabledState As New ControlState
        Public ReadOnly Property FocusedState As New ControlState
        Public ReadOnly Property HoverState As New ControlState
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        ''' <summary>
        ''' Animated is only stored, so state colours switch at once; in Guna it animates the change
        ''' between states.
        ''' </summary>
        Public Property Animated As Boolean
        Public Property BorderColor As Color = Color.FromArgb(217, 221, 226)
        Public Property BorderRadius As Integer
        ''' <summary>
        ''' PlaceholderText is kept but never drawn, so an empty box shows nothing, unlike Guna,
        ''' which shows the placeholder until text is entered.
        ''' </summary>
        Public Property PlaceholderText As String = ""

        Public Sub New()
            SetStyle(Painted, True)
            SetStyle(ControlStyles.Selectable, False)
            _mouse = New MouseTracker(Me)
            _mouse.Watch(_box)
            Controls.Add(_box)
            Controls.Add(_icon)
            AddHandler _box.TextChanged, Sub(s, e) OnTextChanged(e)
            AddHandler _box.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler _box.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler _box.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler _box.GotFocus, Sub() Invalidate()
            AddHandler _box.LostFocus, Sub() Invalidate()
            AddHandler _icon.Click, Sub(s, e) RaiseEvent IconRightClick(Me, e)
            FillColor = Color.White
            Size = New Size(200, 36)
        End Sub

        Public Overrides Property Text As String
            Get
                Return If(_box Is Nothing, "", _box.Text)
            End Get
            Set(value As String)
                If _box IsNot Nothing Then _box.Text = value
            End Set
        End Property

        Public Property DefaultText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _box.ReadOnly
            End Get
            Set(value As Boolean)
                _box.ReadOnly = value
            End Set
        End Property

        Public Property Multiline As Boolean
            Get
                Return _box.Multiline
            End Get
            Set(value As Boolean)
                _box.Multiline = value
                PerformLayout()
            End Set
        End Property

        Public Property PasswordChar As Char
            Get
                Return _box.PasswordChar
            End Get
            Set(value As Char)
                _box.PasswordChar = value
            End Set
        End Property

        Public Property SelectedText As String
            Get
                Return _box.SelectedText
            End Get
            Set(value As String)
                _box.SelectedText = value
            End Set
        End Property

        Public Property SelectionStart As Integer
            Get
                Return _box.SelectionStart
            End Get
            Set(value As Integer)
                _box.SelectionStart = value
            End Set
        End Property

        Public Property TextAlign As HorizontalAlignment
            Get
                Return _box.TextAlign
            End Get
            Set(value As HorizontalAlignment)
                _box.TextAlign = value
            End Set
        End Property

        Public Property IconRight As Image
            Get
                Return _icon.Image
            End Get
            Set(value As Image)
                _icon.Image = value
                _icon.Visible = value IsNot Nothing
                PerformLayout()
            End Set
        End Property

        Public Property IconRightCursor As Cursor
            Get
                Return _icon.Cursor
            End Get
            Set(value As Cursor)
                _icon.Cursor = value
            End Set
        End Property

        Public Property IconRightOffset As Point
            Get
                Return _iconOffset
            End Get
            Set(value As Point)
                _iconOffset = value
                PerformLayout()
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return _fill
            End Get
            Set(value As Color)
                _fill = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If _box Is Nothing Then Return
            Dim right = Width - 8
            If _icon.Image IsNot Nothing Then
                _icon.Location = New Point(Width - 26 - _iconOffset.X, (Height - _icon.Height) \ 2 + _iconOffset.Y)
                right = _icon.Left - 4
            End If
            _box.Location = New Point(8, 6)
            _box.Width = Math.Max(1, right - 8)
            If _box.Multiline Then _box.Height = Math.Max(1, Height - 12) Else _box.Top = (Height - _box.Height) \ 2
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            _box.Focus()
        End Sub

        Protected Overrides Sub OnForeColorChanged(e As EventArgs)
            MyBase.OnForeColorChanged(e)
            _box.ForeColor = ForeColor
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            _box.Font = Font
            PerformLayout()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim fill = _fill, border = BorderColor
            If Not Enabled Then
                fill = Pick(DisabledState.FillColor, fill)
                border = Pick(DisabledState.BorderColor, border)
            ElseIf _box.Focused Then
                border = Pick(FocusedState.BorderColor, border)
            ElseIf _mouse.Hover Then
                fill = Pick(HoverState.FillColor, fill)
                border = Pick(HoverState.BorderColor, border)
            End If
            Dim inner = Color.FromArgb(255, fill)
            If _box.BackColor <> inner Then
                _box.BackColor = inner
                _icon.BackColor = inner
            End If
            If Width > 1 AndAlso Height > 1 Then
                Using b As New SolidBrush(fill)
                    PaintBody(e.Graphics, New Rectangle(0, 0, Width - 1, Height - 1), BorderRadius, Nothing, b, border, 1)
                End Using
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

    ''' <summary>NumericUpDown whose edit box takes FillColor (BackColor is kept apart: the edit box cannot be transparent); setting Text updates Value at once.</summary>
    Public Class Guna2NumericUpDown
        Inherits NumericUpDown

        Private _back As Color, _validating As Boolean

        Public ReadOnly Property DisabledState As New ControlState
        Public ReadOnly Property FocusedState As New ControlState
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        ''' <summary>
        ''' BorderColor, BorderRadius, UpDownButtonFillColor and the state colours are only stored:
        ''' this stub paints the standard NumericUpDown frame and arrows, where Guna draws a rounded
        ''' border and filled up-down buttons.
        ''' </summary>
        Public Property BorderColor As Color = Color.FromArgb(213, 218, 223)
        Public Property BorderRadius As Integer
        Public Property UpDownButtonFillColor As Color = Color.FromArgb(94, 148, 255)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        ' .NET takes typed or set text into Value when Value is read; Mono does not, so the text is
        ' taken in as it changes. Empty text stays empty, as it does until .NET reads Value.
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If _validating OrElse Text = "" Then Return
            _validating = True
            Try
                ValidateEditText()
            Finally
                _validating = False
            End Try
        End Sub

        Public Overrides Property BackColor As Color
            Get
                Return If(_back.IsEmpty, MyBase.BackColor, _back)
            End Get
            Set(value As Color)
                _back = value
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                MyBase.BackColor = Color.FromArgb(255, value)
                For Each t In Controls.OfType(Of TextBox)()
                    t.BackColor = MyBase.BackColor
                Next
            End Set
        End Property

        Protected Overrides Sub OnForeColorChanged(e As EventArgs)
            MyBase.OnForeColorChanged(e)
            For Each t In Controls.OfType(Of TextBox)()
                t.ForeColor = ForeColor
            Next
        End Sub
    End Class

    ''' <summary>DateTimePicker drawn in FillColor; BackColor is kept apart like Guna2NumericUpDown's.</summary>
    Public Class Guna2DateTimePicker
        Inherits DateTimePicker

        Public ReadOnly Property CheckedState As New ControlState
        Public ReadOnly Property HoverState As New ControlState
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        Public Property Animated As Boolean
        ''' <summary>
        ''' BorderColor, BorderRadius and the Checked and Hover states are only stored; the standard
        ''' picker is painted, where Guna draws its own rounded, filled body.
        ''' </summary>
        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property UseTransparentBackground As Boolean
        Private _back As Color

        ' Mono's drop-down calendar draws each day with LineLimit in a cell as high as Font.Height,
        ' which libgdiplus finds a pixel short of a line, so no day showed; the limit is lifted.
        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Dim calendar = GetType(DateTimePicker).GetField("month_calendar", flags)?.GetValue(Me)
            Dim format = TryCast(calendar?.GetType().GetField("centered_format", flags)?.GetValue(calendar), StringFormat)
            If format IsNot Nothing Then format.FormatFlags = format.FormatFlags And Not StringFormatFlags.LineLimit
        End Sub

        Public Overrides Property BackColor As Color
            Get
                Return If(_back.IsEmpty, MyBase.BackColor, _back)
            End Get
            Set(value As Color)
                _back = value
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                MyBase.BackColor = Color.FromArgb(255, value)
            End Set
        End Property

        ' Mono draws the date on its own white background, so a ForeColor
        ' meant for FillColor is not handed on: the base control's own readable colour stays.
        Public Overrides Property ForeColor As Color
            Get
                ' Setting ForeColor does nothing in this stub, while in Guna it colours the shown
                ' date.
                Return MyBase.ForeColor
            End Get
            Set(value As Color)
            End Set
        End Property
    End Class

    ''' <summary>DataGridView whose ThemeStyle colours and fonts are applied when the control is created.</summary>
    Public Class Guna2DataGridView
        Inherits DataGridView

        Public ReadOnly Property ThemeStyle As New DataGridViewThemeStyle
        ''' <summary>
        ''' Theme is only stored and no preset is applied, whereas Guna sets the grid's colours from
        ''' the chosen preset theme.
        ''' </summary>
        Public Property Theme As DataGridViewPresetThemes

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        ''' <summary>
        ''' Of ThemeStyle, only colours and fonts are copied; its ReadOnly and the header's Height
        ''' and BorderStyle are not applied, unlike Guna, where they set the grid's ReadOnly, header
        ''' height and header borders.
        ''' </summary>
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Dim t = ThemeStyle, h = t.HeaderStyle
            If Not t.BackColor.IsEmpty Then BackgroundColor = t.BackColor
            If Not t.GridColor.IsEmpty Then GridColor = t.GridColor
            t.RowsStyle.ApplyTo(DefaultCellStyle)
            t.AlternatingRowsStyle.ApplyTo(AlternatingRowsDefaultCellStyle)
            If Not h.BackColor.IsEmpty Then ColumnHeadersDefaultCellStyle.BackColor = h.BackColor
            If Not h.ForeColor.IsEmpty Then ColumnHeadersDefaultCellStyle.ForeColor = h.ForeColor
            If h.Font IsNot Nothing Then ColumnHeadersDefaultCellStyle.Font = h.Font
        End Sub

        ' Mono's grid leaves the cells of rows added to a bound list, or of a list put in its place,
        ' empty; binding the list again shows their values. Nor does it size AllCells columns to a
        ' new data source, so they are sized on each one.
        Private bound As IBindingList

        Protected Overrides Sub OnDataSourceChanged(e As EventArgs)
            MyBase.OnDataSourceChanged(e)
            If bound IsNot Nothing Then RemoveHandler bound.ListChanged, AddressOf Bound_ListChanged
            bound = TryCast(DataSource, IBindingList)
            If bound IsNot Nothing Then AddHandler bound.ListChanged, AddressOf Bound_ListChanged
            For Each c As DataGridViewColumn In Columns
                If c.AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells Then AutoResizeColumn(c.Index, c.AutoSizeMode)
            Next
        End Sub

        Private Sub Bound_ListChanged(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.ItemAdded OrElse e.ListChangedType = ListChangedType.Reset Then
                Dim source As Object = DataSource
                DataSource = Nothing
                DataSource = source
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Every property here is only stored and the standard scroll bar is drawn, whereas Guna paints
    ''' its own track and thumb in FillColor and ThumbColor.
    ''' </summary>
    Public Class Guna2VScrollBar
        Inherits VScrollBar

        Public ReadOnly Property HoverState As New ControlState
        Public ReadOnly Property PressedState As New ControlState
        Public Property AutoRoundedCorners As Boolean
        Public Property BorderRadius As Integer
        Public Property FillColor As Color = Color.FromArgb(243, 243, 243)
        Public Property HighlightOnWheel As Boolean
        Public Property MouseWheelBarPartitions As Integer = 10
        Public Property ScrollbarSize As Integer = 18
        Public Property ThumbColor As Color = Color.FromArgb(170, 170, 170)
        Public Property ThumbSize As Single = 20

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub
    End Class

    ''' <summary>Label that shows its Text with HTML tags removed; Text still returns what was set.</summary>
    Public Class Guna2HtmlLabel
        Inherits Label

        Public Property IsSelectionEnabled As Boolean = True

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            AutoSize = True
        End Sub

        Public Property TextAlignment As ContentAlignment
            Get
                Return TextAlign
            End Get
            Set(value As ContentAlignment)
                TextAlign = value
            End Set
        End Property

        Friend ReadOnly Property PlainText As String
            Get
                ' Tags are dropped and entities decoded, so bold, colour or link markup shows as
                ' plain text, unlike Guna, which renders it; IsSelectionEnabled has no effect
                ' here.
                Return WebUtility.HtmlDecode(Regex.Replace(If(Text, ""), "<[^>]*>", ""))
            End Get
        End Property

        Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
            Return TextRenderer.MeasureText(PlainText, Font) + Padding.Size
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim r As New Rectangle(Padding.Left, Padding.Top, Width - Padding.Horizontal, Height - Padding.Vertical)
            TextRenderer.DrawText(e.Graphics, PlainText, Font, r, ForeColor, Flags(TextAlign))
        End Sub
    End Class

    ''' <summary>
    ''' This is a plain ToolTip: markup in a tip is shown as written, and MaximumSize and
    ''' AllowLinksHandling have no effect, whereas Guna renders the HTML.
    ''' </summary>
    Public Class Guna2HtmlToolTip
        Inherits ToolTip

        Public Property AllowLinksHandling As Boolean
        Public Property MaximumSize As Size
    End Class

    ''' <summary>PictureBox clipped to a circle filled with FillColor.</summary>
    Public Class Guna2CirclePictureBox
        Inherits PictureBox

        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        Public Property FillColor As Color = Color.White
        Public Property UseTransparentBackground As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Protected Overrides Sub OnPaint(pe As PaintEventArgs)
            Using path As New GraphicsPath(), b As New SolidBrush(FillColor)
                path.AddEllipse(0, 0, Width - 1, Height - 1)
                pe.Graphics.SmoothingMode = SmoothingMode.AntiAlias
                pe.Graphics.FillPath(b, path)
                pe.Graphics.SetClip(path)
                MyBase.OnPaint(pe)
                pe.Graphics.ResetClip()
            End Using
        End Sub
    End Class

End Namespace
