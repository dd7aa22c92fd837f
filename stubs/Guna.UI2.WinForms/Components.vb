' Stand-in for Guna.UI2.WinForms, which is not served here; written from the program's use of it.
Namespace Guna.UI2.WinForms

    ''' <summary>Dragging TargetControl with the left button moves the form it is on.</summary>
    Public Class Guna2DragControl
        Inherits Component

        Private _target As Control, _start, _origin As Point, _dragging As Boolean

        Public Property ContainerControl As ContainerControl

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                If _target IsNot Nothing Then
                    RemoveHandler _target.MouseDown, AddressOf OnDown
                    RemoveHandler _target.MouseMove, AddressOf OnMove
                    RemoveHandler _target.MouseUp, AddressOf OnUp
                End If
                _target = value
                If value IsNot Nothing Then
                    AddHandler value.MouseDown, AddressOf OnDown
                    AddHandler value.MouseMove, AddressOf OnMove
                    AddHandler value.MouseUp, AddressOf OnUp
                End If
            End Set
        End Property

        Private Sub OnDown(sender As Object, e As MouseEventArgs)
            Dim f = _target.FindForm()
            If e.Button <> MouseButtons.Left OrElse f Is Nothing OrElse f.WindowState <> FormWindowState.Normal Then Return
            _dragging = True
            _start = Cursor.Position
            _origin = f.Location
        End Sub

        Private Sub OnMove(sender As Object, e As MouseEventArgs)
            If Not _dragging Then Return
            Dim p = Cursor.Position
            _target.FindForm().Location = New Point(_origin.X + p.X - _start.X, _origin.Y + p.Y - _start.Y)
        End Sub

        Private Sub OnUp(sender As Object, e As MouseEventArgs)
            _dragging = False
        End Sub
    End Class

    ''' <summary>Grip that resizes TargetControl (or its own form) while dragged.</summary>
    Public Class Guna2ResizeBox
        Inherits Control

        Private _start As Point, _size As Size

        Public Property TargetControl As Control

        Public Sub New()
            SetStyle(Painted, True)
            Cursor = Cursors.SizeNWSE
            Size = New Size(16, 16)
        End Sub

        Private ReadOnly Property Target As Control
            Get
                Return If(TargetControl, FindForm())
            End Get
        End Property

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If Target Is Nothing Then Return
            _start = Cursor.Position
            _size = Target.Size
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If e.Button <> MouseButtons.Left OrElse Target Is Nothing Then Return
            Dim p = Cursor.Position
            Target.Size = New Size(_size.Width + p.X - _start.X, _size.Height + p.Y - _start.Y)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Using b As New SolidBrush(If(ForeColor.A = 0, Color.Gray, ForeColor))
                For i = 0 To 2
                    For j = 0 To i
                        e.Graphics.FillRectangle(b, Width - 4 - 4 * j, Height - 4 - 4 * (i - j), 2, 2)
                    Next
                Next
            End Using
            MyBase.OnPaint(e)
        End Sub
    End Class

    ''' <summary>Gives TargetControl a rounded Region, renewed whenever it is resized.</summary>
    Public Class Guna2Elipse
        Inherits Component

        Private _target As Control, _radius As Integer = 5

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property BorderRadius As Integer
            Get
                Return _radius
            End Get
            Set(value As Integer)
                _radius = value
                Apply(Nothing, EventArgs.Empty)
            End Set
        End Property

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                If _target IsNot Nothing Then RemoveHandler _target.Resize, AddressOf Apply
                _target = value
                If value IsNot Nothing Then AddHandler value.Resize, AddressOf Apply
                Apply(Nothing, EventArgs.Empty)
            End Set
        End Property

        Private Sub Apply(sender As Object, e As EventArgs)
            If _target Is Nothing OrElse _target.Width <= 0 OrElse _target.Height <= 0 Then Return
            Using path = RoundRect(New Rectangle(0, 0, _target.Width, _target.Height), _radius)
                _target.Region = New Region(path)
            End Using
        End Sub
    End Class

    ''' <summary>While Visible, paints a small badge with Text at Location on TargetControl.</summary>
    Public Class Guna2NotificationPaint
        Inherits Component

        Private _target As Control, _visible As Boolean = True, _text As String = ""

        Public Property BorderRadius As Integer = 5
        Public Property Location As Point
        Public Property Size As New Size(12, 12)

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                If _target IsNot Nothing Then
                    RemoveHandler _target.Paint, AddressOf PaintBadge
                    _target.Invalidate()
                End If
                _target = value
                If value IsNot Nothing Then AddHandler value.Paint, AddressOf PaintBadge
                _target?.Invalidate()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                _target?.Invalidate()
            End Set
        End Property

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                _target?.Invalidate()
            End Set
        End Property

        Private Sub PaintBadge(sender As Object, e As PaintEventArgs)
            If Not _visible Then Return
            Dim r As New Rectangle(Location, Size)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Using path = RoundRect(r, BorderRadius), b As New SolidBrush(Color.FromArgb(255, 87, 87)),
                  f As New Font(FontFamily.GenericSansSerif, Math.Max(1.0F, Size.Height * 0.6F), FontStyle.Bold, GraphicsUnit.Pixel)
                e.Graphics.FillPath(b, path)
                TextRenderer.DrawText(e.Graphics, _text, f, r, Color.White,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPadding)
            End Using
        End Sub
    End Class

    ''' <summary>Window animation component; the program only places it on a form.</summary>
    Public Class Guna2AnimateWindow
        Inherits Component

        ''' <summary>
        ''' This stub animates nothing, whereas Guna2AnimateWindow plays its chosen animation on its
        ''' target form when that form is shown.
        ''' </summary>
        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

End Namespace

Namespace Guna.UI2.WinForms.Helpers

    ''' <summary>Keeps a Guna2VScrollBar and a DataGridView's rows scrolled together, both ways.</summary>
    Public Class DataGridViewScrollHelper
        Private ReadOnly _grid As DataGridView, _bar As Guna2VScrollBar, _autoHide As Boolean
        Private _busy As Boolean

        Public Sub New(grid As DataGridView, bar As Guna2VScrollBar, autoHide As Boolean)
            _grid = grid
            _bar = bar
            _autoHide = autoHide
            AddHandler grid.Scroll, Sub() UpdateScrollBar()
            AddHandler grid.RowsAdded, Sub() UpdateScrollBar()
            AddHandler grid.RowsRemoved, Sub() UpdateScrollBar()
            AddHandler grid.CurrentCellChanged, Sub() UpdateScrollBar()
            AddHandler bar.Scroll, Sub() ScrollGrid()
            AddHandler bar.ValueChanged, Sub() ScrollGrid()
        End Sub

        Public Sub UpdateScrollBar()
            If _busy Then Return
            _busy = True
            Try
                Dim total = _grid.Rows.Count, shown = Math.Max(1, _grid.DisplayedRowCount(False))
                _bar.Minimum = 0
                _bar.Maximum = Math.Max(0, total - 1)
                _bar.LargeChange = shown
                _bar.Value = Math.Max(0, Math.Min(_grid.FirstDisplayedScrollingRowIndex, Math.Max(0, total - shown)))
                _bar.Visible = Not _autoHide OrElse total > shown
            Finally
                _busy = False
            End Try
        End Sub

        Private Sub ScrollGrid()
            If _busy OrElse _bar.Value >= _grid.Rows.Count Then Return
            _busy = True
            Try
                _grid.FirstDisplayedScrollingRowIndex = _bar.Value
            Finally
                _busy = False
            End Try
        End Sub
    End Class

End Namespace
