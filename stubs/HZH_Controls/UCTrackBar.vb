' Stand-in for HZH_Controls, which is not served here; written from the program's use of it.
Namespace HZH_Controls.Controls

    ''' <summary>Slider whose Value lies between MinValue and MaxValue, rounded to DcimalDigits decimals; click or drag on the bar to set it. Setting Value to a new value raises ValueChanged.</summary>
    Public Class UCTrackBar
        Inherits Control

        Private _value, _min As Single, _max As Single = 100, _digits As Integer

        Public Event ValueChanged As EventHandler

        Public Property LineColor As Color = Color.FromArgb(228, 231, 237)
        Public Property LineWidth As Single = 10
        Public Property ValueColor As Color = Color.FromArgb(255, 77, 59)
        Public Property IsShowTips As Boolean
        Public Property TipsFormat As String

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            Size = New Size(250, 30)
        End Sub

        Public Property Value As Single
            Get
                Return _value
            End Get
            Set(v As Single)
                v = Clamp(v)
                If v = _value Then Return
                _value = v
                Invalidate()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property MinValue As Single
            Get
                Return _min
            End Get
            Set(v As Single)
                _min = v
                Adjust()
            End Set
        End Property

        Public Property MaxValue As Single
            Get
                Return _max
            End Get
            Set(v As Single)
                _max = v
                Adjust()
            End Set
        End Property

        Public Property DcimalDigits As Integer
            Get
                Return _digits
            End Get
            Set(v As Integer)
                _digits = Math.Max(0, Math.Min(15, v))
                Adjust()
            End Set
        End Property

        Private Function Clamp(v As Single) As Single
            Return CSng(Math.Round(Math.Max(_min, Math.Min(_max, v)), _digits))
        End Function

        ' A new range or precision re-clamps Value without raising ValueChanged.
        Private Sub Adjust()
            _value = Clamp(_value)
            Invalidate()
        End Sub

        Private ReadOnly Property Radius As Single
            Get
                Return Math.Max(1, Math.Min(Height - 2, LineWidth * 2)) / 2
            End Get
        End Property

        Private Function XOf(v As Single) As Single
            Return Radius + If(_max > _min, (Width - 2 * Radius) * (v - _min) / (_max - _min), 0)
        End Function

        Private Sub SetFromX(x As Integer)
            If Width > 2 * Radius Then Value = _min + (x - Radius) / (Width - 2 * Radius) * (_max - _min)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button = MouseButtons.Left Then SetFromX(e.X)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If e.Button = MouseButtons.Left Then SetFromX(e.X)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics, r = Radius, cy = Height / 2.0F, x = XOf(_value)
            g.SmoothingMode = SmoothingMode.AntiAlias
            Using line As New Pen(LineColor, LineWidth) With {.StartCap = LineCap.Round, .EndCap = LineCap.Round},
                  part As New Pen(ValueColor, LineWidth) With {.StartCap = LineCap.Round, .EndCap = LineCap.Round},
                  knob As New SolidBrush(ValueColor)
                If Width > 2 * r Then g.DrawLine(line, r, cy, Width - r, cy)
                If x > r Then g.DrawLine(part, r, cy, x, cy)
                g.FillEllipse(knob, x - r, cy - r, 2 * r, 2 * r)
            End Using
            If IsShowTips Then
                Dim tip = If(String.IsNullOrEmpty(TipsFormat), _value.ToString("F" & _digits), _value.ToString(TipsFormat))
                Using f As New Font(Font.FontFamily, Math.Max(1.0F, r * 0.8F), GraphicsUnit.Pixel)
                    TextRenderer.DrawText(g, tip, f, New Rectangle(CInt(x - 2 * r), 0, CInt(4 * r), Height), Color.White,
                                          TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPadding)
                End Using
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

End Namespace
