<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CTHelp
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTHelp))
        Me.Guna2AnimateWindow1 = New Guna.UI2.WinForms.Guna2AnimateWindow(Me.components)
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.pnMsgbox = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Label_Aminated = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2ControlBox6 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.ImgBtn_Msgbox = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Guna2Elipse1 = New Guna.UI2.WinForms.Guna2Elipse(Me.components)
        Me.pnMsgbox.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2DragControl1
        '
        Me.Guna2DragControl1.ContainerControl = Me
        Me.Guna2DragControl1.TargetControl = Me.pnMsgbox
        '
        'pnMsgbox
        '
        Me.pnMsgbox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pnMsgbox.BorderRadius = 12
        Me.pnMsgbox.BorderThickness = 2
        Me.pnMsgbox.Controls.Add(Me.Label_Aminated)
        Me.pnMsgbox.Controls.Add(Me.ImgBtn_Msgbox)
        Me.pnMsgbox.Controls.Add(Me.Guna2ControlBox6)
        Me.pnMsgbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnMsgbox.FillColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.pnMsgbox.Location = New System.Drawing.Point(0, 0)
        Me.pnMsgbox.Name = "pnMsgbox"
        Me.pnMsgbox.ShadowDecoration.Parent = Me.pnMsgbox
        Me.pnMsgbox.Size = New System.Drawing.Size(392, 262)
        Me.pnMsgbox.TabIndex = 5
        '
        'Label_Aminated
        '
        Me.Label_Aminated.AutoSize = False
        Me.Label_Aminated.BackColor = System.Drawing.Color.Transparent
        Me.Label_Aminated.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label_Aminated.ForeColor = System.Drawing.Color.White
        Me.Label_Aminated.Location = New System.Drawing.Point(33, 81)
        Me.Label_Aminated.Name = "Label_Aminated"
        Me.Label_Aminated.Size = New System.Drawing.Size(335, 150)
        Me.Label_Aminated.TabIndex = 697
        Me.Label_Aminated.Text = "動態顯示運行狀態，將消耗較多<span style=  ""background-color:OrangeRed; color: white; "">" &
    "【CPU】</span>資源，請依設備斟酌使用<p>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "預設 : 關閉"
        Me.Label_Aminated.Visible = False
        '
        'Guna2ControlBox6
        '
        Me.Guna2ControlBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2ControlBox6.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox6.BorderRadius = 12
        Me.Guna2ControlBox6.ControlBoxStyle = Guna.UI2.WinForms.Enums.ControlBoxStyle.Custom
        Me.Guna2ControlBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2ControlBox6.CustomizableEdges.BottomLeft = False
        Me.Guna2ControlBox6.CustomizableEdges.BottomRight = False
        Me.Guna2ControlBox6.CustomizableEdges.TopLeft = False
        Me.Guna2ControlBox6.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox6.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.Guna2ControlBox6.HoverState.Parent = Me.Guna2ControlBox6
        Me.Guna2ControlBox6.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox6.Location = New System.Drawing.Point(347, 1)
        Me.Guna2ControlBox6.Name = "Guna2ControlBox6"
        Me.Guna2ControlBox6.PressedColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox6.ShadowDecoration.Parent = Me.Guna2ControlBox6
        Me.Guna2ControlBox6.Size = New System.Drawing.Size(45, 32)
        Me.Guna2ControlBox6.TabIndex = 694
        Me.Guna2ControlBox6.UseTransparentBackground = True
        '
        'ImgBtn_Msgbox
        '
        Me.ImgBtn_Msgbox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImgBtn_Msgbox.BackColor = System.Drawing.Color.Transparent
        Me.ImgBtn_Msgbox.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.ImgBtn_Msgbox.CheckedState.Parent = Me.ImgBtn_Msgbox
        Me.ImgBtn_Msgbox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImgBtn_Msgbox.HoverState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Horizontal
        Me.ImgBtn_Msgbox.HoverState.ImageRotate = 4.0!
        Me.ImgBtn_Msgbox.HoverState.ImageSize = New System.Drawing.Size(26, 26)
        Me.ImgBtn_Msgbox.HoverState.Parent = Me.ImgBtn_Msgbox
        Me.ImgBtn_Msgbox.Image = CType(resources.GetObject("ImgBtn_Msgbox.Image"), System.Drawing.Image)
        Me.ImgBtn_Msgbox.ImageRotate = 0!
        Me.ImgBtn_Msgbox.ImageSize = New System.Drawing.Size(26, 26)
        Me.ImgBtn_Msgbox.Location = New System.Drawing.Point(175, 20)
        Me.ImgBtn_Msgbox.Name = "ImgBtn_Msgbox"
        Me.ImgBtn_Msgbox.PressedState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Vertical
        Me.ImgBtn_Msgbox.PressedState.ImageRotate = 22.0!
        Me.ImgBtn_Msgbox.PressedState.ImageSize = New System.Drawing.Size(26, 26)
        Me.ImgBtn_Msgbox.PressedState.Parent = Me.ImgBtn_Msgbox
        Me.ImgBtn_Msgbox.Size = New System.Drawing.Size(55, 55)
        Me.ImgBtn_Msgbox.TabIndex = 696
        Me.ImgBtn_Msgbox.UseTransparentBackground = True
        '
        'Guna2Elipse1
        '
        Me.Guna2Elipse1.BorderRadius = 22
        Me.Guna2Elipse1.TargetControl = Me
        '
        'CTHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(392, 262)
        Me.Controls.Add(Me.pnMsgbox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CTHelp"
        Me.Opacity = 0.96R
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CTHelp"
        Me.TopMost = True
        Me.pnMsgbox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2AnimateWindow1 As Guna.UI2.WinForms.Guna2AnimateWindow
    Friend WithEvents pnMsgbox As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Label_Aminated As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents ImgBtn_Msgbox As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Guna2ControlBox6 As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents Guna2Elipse1 As Guna.UI2.WinForms.Guna2Elipse
End Class
