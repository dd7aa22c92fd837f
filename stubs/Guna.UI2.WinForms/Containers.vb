' Stand-in for Guna.UI2.WinForms, which is not served here; written from the program's use of it.
Namespace Guna.UI2.WinForms

    ''' <summary>Panel painted as a rounded, filled and bordered body.</summary>
    Public Class Guna2Panel
        Inherits Panel

        ''' <summary>
        ''' ShadowDecoration is only held here: this stub's Guna2Panel paints no shadow, whereas
        ''' Guna draws one around the panel when the decoration's Enabled is set.
        ''' </summary>
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        Public Property BorderColor As Color = Color.FromArgb(217, 221, 226)
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer
        Public Property FillColor As Color = Color.Transparent

        Public Sub New()
            SetStyle(Painted, True)
        End Sub

        Protected Overridable Function FillBrush(r As Rectangle) As Brush
            Return New SolidBrush(FillColor)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
            If r.Width > 0 AndAlso r.Height > 0 Then
                Using b = FillBrush(r)
                    PaintBody(e.Graphics, r, BorderRadius, Nothing, b, BorderColor, BorderThickness)
                End Using
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

    ''' <summary>Panel filled with a gradient between four corner colours (top-left, top-right, bottom-left, bottom-right).</summary>
    Public Class Guna2CustomGradientPanel
        Inherits Guna2Panel

        Public Property FillColor2 As Color = Color.White
        Public Property FillColor3 As Color = Color.White
        Public Property FillColor4 As Color = Color.White

        Public Sub New()
            FillColor = Color.White
        End Sub

        Protected Overrides Function FillBrush(r As Rectangle) As Brush
            Dim cs = {FillColor, FillColor2, FillColor4, FillColor3}
            Return New PathGradientBrush({r.Location, New Point(r.Right, r.Top), New Point(r.Right, r.Bottom), New Point(r.Left, r.Bottom)}) With {
                .SurroundColors = cs,
                .CenterColor = Color.FromArgb(cs.Sum(Function(c) CInt(c.A)) \ 4, cs.Sum(Function(c) CInt(c.R)) \ 4,
                                              cs.Sum(Function(c) CInt(c.G)) \ 4, cs.Sum(Function(c) CInt(c.B)) \ 4)}
        End Function
    End Class

    ''' <summary>Panel with coloured custom border strips and its Text as a caption.</summary>
    Public Class Guna2GroupBox
        Inherits Guna2Panel

        Public Property CustomBorderColor As Color = Color.FromArgb(217, 221, 226)
        Public Property CustomBorderThickness As New Padding(0, 40, 0, 0)
        Public Property TextOffset As Point

        Public Sub New()
            FillColor = Color.White
            BorderThickness = 1
            ForeColor = Color.FromArgb(125, 137, 149)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics, t = CustomBorderThickness
            If CustomBorderColor.A > 0 AndAlso Width > 1 AndAlso Height > 1 Then
                Using path = RoundRect(New Rectangle(0, 0, Width - 1, Height - 1), BorderRadius), b As New SolidBrush(CustomBorderColor)
                    g.SetClip(path)
                    g.FillRectangle(b, 0, 0, t.Left, Height)
                    g.FillRectangle(b, 0, 0, Width, t.Top)
                    g.FillRectangle(b, Width - t.Right, 0, t.Right, Height)
                    g.FillRectangle(b, 0, Height - t.Bottom, Width, t.Bottom)
                    g.ResetClip()
                End Using
            End If
            Dim r As New Rectangle(t.Left + 10 + TextOffset.X, TextOffset.Y, Width, If(t.Top > 0, t.Top, Height))
            TextRenderer.DrawText(g, Text, Font, r, ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix)
        End Sub
    End Class

    ''' <summary>Container that draws Value (0-100) as an arc over a fill ring; Animated spins the arc.</summary>
    Public Class Guna2CircleProgressBar
        Inherits Panel

        Private WithEvents _timer As New Timer With {.Interval = 30}
        Private _value As Integer, _angle As Single

        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        Public Property AnimationSpeed As Single = 0.5F
        Public Property EnsureVisible As Boolean
        Public Property FillColor As Color = Color.FromArgb(200, 213, 218)
        Public Property FillOffset As Integer
        Public Property FillThickness As Integer = 10
        Public Property ProgressColor As Color = Color.FromArgb(94, 148, 255)
        Public Property ProgressColor2 As Color = Color.FromArgb(255, 77, 165)
        Public Property ProgressStartCap As LineCap
        Public Property ProgressEndCap As LineCap
        Public Property ProgressThickness As Integer = 10
        Public Property UseTransparentBackground As Boolean

        Public Sub New()
            SetStyle(Painted, True)
            Size = New Size(130, 130)
        End Sub

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(v As Integer)
                _value = Math.Max(0, Math.Min(100, v))
                Invalidate()
            End Set
        End Property

        Public Property Animated As Boolean
            Get
                Return _timer.Enabled
            End Get
            Set(v As Boolean)
                _timer.Enabled = v
                If Not v Then _angle = 0
                Invalidate()
            End Set
        End Property

        Private Sub Spin(sender As Object, e As EventArgs) Handles _timer.Tick
            _angle = (_angle + 36 * AnimationSpeed) Mod 360
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics, t = Math.Max(ProgressThickness, FillThickness) / 2.0F + 1
            Dim r As New RectangleF(t, t, Width - 2 * t, Height - 2 * t)
            g.SmoothingMode = SmoothingMode.AntiAlias
            If r.Width > 0 AndAlso r.Height > 0 Then
                Dim fr = RectangleF.Inflate(r, -FillOffset, -FillOffset)
                If FillThickness > 0 AndAlso fr.Width > 0 AndAlso fr.Height > 0 Then
                    Using p As New Pen(FillColor, FillThickness)
                        g.DrawEllipse(p, fr)
                    End Using
                End If
                If _value > 0 AndAlso ProgressThickness > 0 Then
                    Using b As New LinearGradientBrush(r, ProgressColor, Pick(ProgressColor2, ProgressColor), 45.0F),
                          p As New Pen(b, ProgressThickness) With {.StartCap = ProgressStartCap, .EndCap = ProgressEndCap}
                        g.DrawArc(p, r, _angle - 90, 3.6F * _value)
                    End Using
                End If
            End If
            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class Guna2VSeparator
        Inherits Control

        Public Property FillColor As Color = Color.FromArgb(193, 200, 207)

        Public Sub New()
            SetStyle(Painted, True)
            Size = New Size(10, 200)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Using p As New Pen(FillColor)
                e.Graphics.DrawLine(p, Width \ 2, 0, Width \ 2, Height)
            End Using
            MyBase.OnPaint(e)
        End Sub
    End Class

End Namespace
