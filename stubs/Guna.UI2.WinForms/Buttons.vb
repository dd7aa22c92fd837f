' Stand-in for Guna.UI2.WinForms, which is not served here; written from the program's use of it.
Namespace Guna.UI2.WinForms

    ''' <summary>Painted button; in RadioButton or ToggleButton mode a click changes Checked before the Click handlers run.</summary>
    Public Class Guna2Button
        Inherits Control

        Friend ReadOnly Mouse As MouseTracker
        Private _checked As Boolean

        Public ReadOnly Property CheckedState As New ControlState
        Public ReadOnly Property HoverState As New ControlState
        Public ReadOnly Property CustomImages As New ControlState
        Public ReadOnly Property CustomizableEdges As New CustomizableEdges
        ''' <summary>
        ''' ShadowDecoration is kept but never drawn in this stub, unlike Guna2Button, which paints
        ''' a shadow when its ShadowDecoration is enabled.
        ''' </summary>
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        ''' <summary>
        ''' Animated is stored but never read here, so state changes repaint at once, whereas
        ''' Guna2Button animates its state transitions when Animated is set.
        ''' </summary>
        Public Property Animated As Boolean
        Public Property BorderRadius As Integer
        Public Property ButtonMode As ButtonMode
        Public Property FillColor As Color = Color.FromArgb(94, 148, 255)
        Public Property Image As Image
        Public Property ImageSize As New Size(20, 20)
        Public Property PressedColor As Color = Color.Black
        Public Property UseTransparentBackground As Boolean

        Public Sub New()
            SetStyle(Painted, True)
            SetStyle(ControlStyles.StandardDoubleClick, False)
            Mouse = New MouseTracker(Me)
            ForeColor = Color.White
            Size = New Size(180, 45)
        End Sub

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If value = _checked Then Return
                ' This stub has no CheckedChanged event, which Guna2Button raises when Checked
                ' changes, so nothing outside the control is told of the change.
                _checked = value
                If value AndAlso ButtonMode = ButtonMode.RadioButton AndAlso Parent IsNot Nothing Then
                    For Each b In Parent.Controls.OfType(Of Guna2Button)()
                        If b IsNot Me AndAlso b.ButtonMode = ButtonMode.RadioButton Then b.Checked = False
                    Next
                End If
                Invalidate()
            End Set
        End Property

        Public Sub PerformClick()
            If Enabled AndAlso Visible Then OnClick(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            If ButtonMode = ButtonMode.RadioButton Then Checked = True
            If ButtonMode = ButtonMode.ToggleButton Then Checked = Not Checked
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnKeyUp(e As KeyEventArgs)
            MyBase.OnKeyUp(e)
            If e.KeyCode = Keys.Space Then PerformClick()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overridable Function FillBrush(r As Rectangle, c As Color) As Brush
            Return New SolidBrush(c)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim fill = FillColor, fore = ForeColor, img = Image
            ' Disabled colours are fixed in this stub, while Guna2Button takes them from a
            ' DisabledState property that this stub does not have.
            If Not Enabled Then
                fill = Color.FromArgb(169, 169, 169)
                fore = Color.FromArgb(141, 141, 141)
            ElseIf Checked Then
                fill = Pick(CheckedState.FillColor, fill)
                fore = Pick(CheckedState.ForeColor, fore)
                img = If(CheckedState.Image, img)
            ElseIf Mouse.Hover Then
                fill = Pick(HoverState.FillColor, fill)
                fore = Pick(HoverState.ForeColor, fore)
                img = If(HoverState.Image, img)
            End If
            Dim g = e.Graphics, r As New Rectangle(0, 0, Width - 1, Height - 1)
            If r.Width > 0 AndAlso r.Height > 0 Then
                Using b = FillBrush(r, fill)
                    PaintBody(g, r, BorderRadius, CustomizableEdges, b, Color.Empty, 0)
                End Using
                If Mouse.Down Then PaintPressed(g, r, BorderRadius, CustomizableEdges, PressedColor)
            End If
            PaintContent(g, fore, img)
            MyBase.OnPaint(e)
        End Sub

        ' Draws the image and the text side by side, centred.
        Protected Overridable Sub PaintContent(g As Graphics, fore As Color, img As Image)
            Dim ts = If(Text = "", Size.Empty, TextRenderer.MeasureText(Text, Font))
            Dim iw = If(img Is Nothing, 0, ImageSize.Width)
            Dim gap = If(iw > 0 AndAlso ts.Width > 0, 4, 0)
            Dim x = (Width - iw - gap - ts.Width) \ 2
            If img IsNot Nothing Then g.DrawImage(img, x, (Height - ImageSize.Height) \ 2, ImageSize.Width, ImageSize.Height)
            If ts.Width > 0 Then
                TextRenderer.DrawText(g, Text, Font, New Rectangle(x + iw + gap, 0, ts.Width, Height), fore,
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.HorizontalCenter Or TextFormatFlags.NoPrefix)
            End If
        End Sub
    End Class

    Public Class Guna2GradientButton
        Inherits Guna2Button

        Public Property FillColor2 As Color = Color.FromArgb(255, 77, 165)
        Public Property CustomBorderColor As Color

        Protected Overrides Function FillBrush(r As Rectangle, c As Color) As Brush
            Dim c2 = If(Not Enabled, c, If(Mouse.Hover AndAlso Not Checked, Pick(HoverState.FillColor2, FillColor2), FillColor2))
            Return New LinearGradientBrush(r, c, c2, LinearGradientMode.Horizontal)
        End Function
    End Class

    ''' <summary>Image-only button; the hover and pressed states may resize, rotate or flip the image.</summary>
    Public Class Guna2ImageButton
        Inherits Control

        Private ReadOnly _mouse As MouseTracker

        Public ReadOnly Property CheckedState As New ControlState
        Public ReadOnly Property HoverState As New ControlState
        Public ReadOnly Property PressedState As New ControlState
        Public Property Image As Image
        Public Property ImageSize As New Size(64, 64)
        Public Property ImageRotate As Single
        Public Property UseTransparentBackground As Boolean

        Public Sub New()
            SetStyle(Painted, True)
            SetStyle(ControlStyles.StandardDoubleClick, False)
            _mouse = New MouseTracker(Me)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim st = If(_mouse.Down, PressedState, If(_mouse.Hover, HoverState, Nothing))
            Dim img = If(st?.Image, Image)
            If img IsNot Nothing Then
                Dim sz = If(st Is Nothing OrElse st.ImageSize.IsEmpty, ImageSize, st.ImageSize)
                Dim flip = If(st Is Nothing, FlipOrientation.Normal, st.ImageFlip)
                Dim g = e.Graphics, saved = g.Save()
                g.TranslateTransform(Width / 2.0F, Height / 2.0F)
                g.RotateTransform(If(st Is Nothing, ImageRotate, st.ImageRotate))
                g.ScaleTransform(If(flip = FlipOrientation.Horizontal, -1, 1), If(flip = FlipOrientation.Vertical, -1, 1))
                g.DrawImage(img, -sz.Width / 2.0F, -sz.Height / 2.0F, sz.Width, sz.Height)
                g.Restore(saved)
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

    ''' <summary>Minimises, maximises/restores or closes its form when clicked; draws a glyph in IconColor.</summary>
    Public Class Guna2ControlBox
        Inherits Guna2Button

        Public Property ControlBoxStyle As ControlBoxStyle
        Public Property ControlBoxType As ControlBoxType = ControlBoxType.CloseBox
        Public Property IconColor As Color = Color.White

        Public Sub New()
            FillColor = Color.FromArgb(139, 152, 166)
            Size = New Size(45, 29)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Dim f = FindForm()
            If f Is Nothing Then Return
            Select Case ControlBoxType
                Case ControlBoxType.MinimizeBox
                    f.WindowState = FormWindowState.Minimized
                Case ControlBoxType.MaximizeBox
                    f.WindowState = If(f.WindowState = FormWindowState.Maximized, FormWindowState.Normal, FormWindowState.Maximized)
                Case Else
                    f.Close()
            End Select
        End Sub

        Protected Overrides Sub PaintContent(g As Graphics, fore As Color, img As Image)
            Dim cx = Width \ 2, cy = Height \ 2
            Using p As New Pen(IconColor)
                Select Case ControlBoxType
                    Case ControlBoxType.MinimizeBox
                        g.DrawLine(p, cx - 5, cy, cx + 5, cy)
                    Case ControlBoxType.MaximizeBox
                        g.DrawRectangle(p, cx - 5, cy - 5, 10, 10)
                        If FindForm()?.WindowState = FormWindowState.Maximized Then g.DrawRectangle(p, cx - 3, cy - 7, 10, 10)
                    Case Else
                        g.DrawLine(p, cx - 5, cy - 5, cx + 5, cy + 5)
                        g.DrawLine(p, cx + 5, cy - 5, cx - 5, cy + 5)
                End Select
            End Using
        End Sub
    End Class

    ''' <summary>On/off switch; a click toggles Checked before the Click handlers run.</summary>
    Public Class Guna2ToggleSwitch
        Inherits Control

        Private _checked As Boolean

        Public ReadOnly Property CheckedState As New ControlState With {.FillColor = Color.FromArgb(94, 148, 255), .InnerColor = Color.White}
        Public ReadOnly Property UncheckedState As New ControlState With {.FillColor = Color.FromArgb(125, 137, 149), .InnerColor = Color.White}
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        ''' <summary>
        ''' Animated and ShadowDecoration are stored but unused here, so the knob jumps between ends
        ''' with no shadow, unlike Guna2ToggleSwitch, which animates the change when Animated is
        ''' set.
        ''' </summary>
        Public Property Animated As Boolean
        Public Property UseTransparentBackground As Boolean

        Public Sub New()
            SetStyle(Painted, True)
            SetStyle(ControlStyles.StandardDoubleClick, False)
            Size = New Size(35, 20)
        End Sub

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                ' This stub has no CheckedChanged event, which Guna2ToggleSwitch raises when
                ' Checked changes.
                _checked = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = Not Checked
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim st = If(Checked, CheckedState, UncheckedState)
            Dim g = e.Graphics, r As New Rectangle(0, 0, Width - 1, Height - 1)
            If r.Width > 0 AndAlso r.Height > 0 Then
                Using b As New SolidBrush(st.FillColor)
                    PaintBody(g, r, r.Height \ 2, Nothing, b, st.BorderColor, 1)
                End Using
                Dim d = Math.Max(2, r.Height - 6)
                Dim knob As New Rectangle(If(Checked, r.Right - 3 - d, 3), 3, d, d)
                Using b As New SolidBrush(st.InnerColor), p As New Pen(Pick(st.InnerBorderColor, st.InnerColor))
                    g.FillEllipse(b, knob)
                    g.DrawEllipse(p, knob)
                End Using
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

End Namespace
