' Stand-in for Guna.UI2.WinForms, which is not served here; written from the program's use of it.
Namespace Guna.UI2.WinForms

    ''' <summary>Colours and images a control uses in one state (checked, hover, pressed, ...); empty values fall back to the normal ones.</summary>
    Public Class ControlState
        Public Property Parent As Control
        Public Property FillColor As Color
        Public Property FillColor2 As Color
        Public Property ForeColor As Color
        Public Property BorderColor As Color
        Public Property InnerColor As Color
        Public Property InnerBorderColor As Color
        Public Property PlaceholderForeColor As Color
        Public Property ThumbColor As Color
        Public Property UpDownButtonFillColor As Color
        Public Property UpDownButtonForeColor As Color
        Public Property Image As Image
        Public Property ImageSize As Size
        Public Property ImageFlip As FlipOrientation
        Public Property ImageRotate As Single
    End Class

    Public Class CustomizableEdges
        Public Property TopLeft As Boolean = True
        Public Property TopRight As Boolean = True
        Public Property BottomLeft As Boolean = True
        Public Property BottomRight As Boolean = True
    End Class

    ''' <summary>
    ''' Every setting here is only stored; no control in this stub draws a shadow, unlike Guna,
    ''' which paints one around the parent when Enabled is set.
    ''' </summary>
    Public Class ShadowDecoration
        Public Property Parent As Control
        Public Property Enabled As Boolean
        Public Property Color As Color = Color.Black
        Public Property Depth As Integer = 100
        Public Property BorderRadius As Integer
        Public Property Mode As ShadowMode
        Public Property Shadow As Padding
        Public ReadOnly Property CustomizableEdges As New CustomizableEdges
    End Class

    Public Class DataGridViewThemeStyle
        Public Property BackColor As Color
        Public Property GridColor As Color
        Public Property [ReadOnly] As Boolean
        Public ReadOnly Property RowsStyle As New DataGridViewRowsStyle
        Public ReadOnly Property AlternatingRowsStyle As New DataGridViewRowsStyle
        Public ReadOnly Property HeaderStyle As New DataGridViewHeaderStyle
    End Class

    Public Class DataGridViewRowsStyle
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property SelectionBackColor As Color
        Public Property SelectionForeColor As Color
        Public Property BorderStyle As DataGridViewCellBorderStyle = DataGridViewCellBorderStyle.Single
        Public Property Height As Integer

        ''' <summary>
        ''' Only colours and font are copied; BorderStyle and Height are left out, whereas in Guna
        ''' they set the grid's cell borders and row height.
        ''' </summary>
        Friend Sub ApplyTo(s As DataGridViewCellStyle)
            If Not BackColor.IsEmpty Then s.BackColor = BackColor
            If Not ForeColor.IsEmpty Then s.ForeColor = ForeColor
            If Font IsNot Nothing Then s.Font = Font
            If Not SelectionBackColor.IsEmpty Then s.SelectionBackColor = SelectionBackColor
            If Not SelectionForeColor.IsEmpty Then s.SelectionForeColor = SelectionForeColor
        End Sub
    End Class

    Public Class DataGridViewHeaderStyle
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property BorderStyle As DataGridViewHeaderBorderStyle = DataGridViewHeaderBorderStyle.Raised
        Public Property HeaightSizeMode As DataGridViewColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Public Property Height As Integer
    End Class

    Friend Module Shapes
        Friend Const Painted As ControlStyles = ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or
            ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw

        Function Pick(c As Color, fallback As Color) As Color
            Return If(c.IsEmpty, fallback, c)
        End Function

        ''' <summary>Rectangle with rounded corners; corners switched off in edges stay square.</summary>
        Function RoundRect(r As Rectangle, radius As Integer, Optional edges As CustomizableEdges = Nothing) As GraphicsPath
            Dim p As New GraphicsPath()
            Dim d = Math.Min(radius * 2, Math.Min(r.Width, r.Height))
            If d <= 0 Then
                p.AddRectangle(r)
                Return p
            End If
            If edges Is Nothing Then edges = New CustomizableEdges()
            If edges.TopLeft Then p.AddArc(r.X, r.Y, d, d, 180, 90) Else p.AddLine(r.X, r.Y, r.X, r.Y)
            If edges.TopRight Then p.AddArc(r.Right - d, r.Y, d, d, 270, 90) Else p.AddLine(r.Right, r.Y, r.Right, r.Y)
            If edges.BottomRight Then p.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90) Else p.AddLine(r.Right, r.Bottom, r.Right, r.Bottom)
            If edges.BottomLeft Then p.AddArc(r.X, r.Bottom - d, d, d, 90, 90) Else p.AddLine(r.X, r.Bottom, r.X, r.Bottom)
            p.CloseFigure()
            Return p
        End Function

        ''' <summary>Fills a rounded body and draws its border when the colour is visible.</summary>
        Sub PaintBody(g As Graphics, r As Rectangle, radius As Integer, edges As CustomizableEdges, fill As Brush, border As Color, thickness As Integer)
            g.SmoothingMode = SmoothingMode.AntiAlias
            Using path = RoundRect(r, radius, edges)
                g.FillPath(fill, path)
                If thickness > 0 AndAlso border.A > 0 Then
                    Using pen As New Pen(border, thickness)
                        g.DrawPath(pen, path)
                    End Using
                End If
            End Using
        End Sub

        ''' <summary>Darkens the body with a faint layer of the pressed colour.</summary>
        Sub PaintPressed(g As Graphics, r As Rectangle, radius As Integer, edges As CustomizableEdges, pressed As Color)
            If pressed.A = 0 Then Return
            Using b As New SolidBrush(Color.FromArgb(40, pressed))
                PaintBody(g, r, radius, edges, b, Color.Empty, 0)
            End Using
        End Sub

        Function Flags(a As ContentAlignment) As TextFormatFlags
            Dim f = TextFormatFlags.WordBreak Or TextFormatFlags.NoPrefix
            If (a And (ContentAlignment.TopCenter Or ContentAlignment.MiddleCenter Or ContentAlignment.BottomCenter)) <> 0 Then f = f Or TextFormatFlags.HorizontalCenter
            If (a And (ContentAlignment.TopRight Or ContentAlignment.MiddleRight Or ContentAlignment.BottomRight)) <> 0 Then f = f Or TextFormatFlags.Right
            If (a And (ContentAlignment.MiddleLeft Or ContentAlignment.MiddleCenter Or ContentAlignment.MiddleRight)) <> 0 Then f = f Or TextFormatFlags.VerticalCenter
            If (a And (ContentAlignment.BottomLeft Or ContentAlignment.BottomCenter Or ContentAlignment.BottomRight)) <> 0 Then f = f Or TextFormatFlags.Bottom
            Return f
        End Function
    End Module

    ''' <summary>Tracks hover and left-button press over one or more controls and repaints the owner.</summary>
    Friend Class MouseTracker
        Public Hover, Down As Boolean
        Private ReadOnly _owner As Control

        Public Sub New(owner As Control)
            _owner = owner
            Watch(owner)
        End Sub

        Public Sub Watch(c As Control)
            AddHandler c.MouseEnter, Sub() Update(True, Down)
            AddHandler c.MouseLeave, Sub() Update(False, False)
            AddHandler c.MouseDown, Sub(s As Object, e As MouseEventArgs) Update(Hover, e.Button = MouseButtons.Left)
            AddHandler c.MouseUp, Sub() Update(Hover, False)
        End Sub

        Private Sub Update(h As Boolean, d As Boolean)
            Hover = h
            Down = d
            _owner.Invalidate()
        End Sub
    End Class

End Namespace
