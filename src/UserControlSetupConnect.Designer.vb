<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UserControlSetupConnect
    Inherits System.Windows.Forms.UserControl

    'UserControl 覆寫 Dispose 以清除元件清單。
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
    '可以使用 Windows Form 設計工具進行修改。請不要
    '使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControlSetupConnect))
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_SignalPath = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Btn_Save = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2HtmlLabel3)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.TB_SignalPath)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Btn_Save)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Guna2CustomGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2CustomGradientPanel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.Guna2CustomGradientPanel1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.Guna2CustomGradientPanel1.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.Guna2CustomGradientPanel1.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.Guna2CustomGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Me.Guna2CustomGradientPanel1.ShadowDecoration.Parent = Me.Guna2CustomGradientPanel1
        Me.Guna2CustomGradientPanel1.Size = New System.Drawing.Size(576, 275)
        Me.Guna2CustomGradientPanel1.TabIndex = 11
        '
        'Guna2HtmlLabel3
        '
        Me.Guna2HtmlLabel3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel3.Enabled = False
        Me.Guna2HtmlLabel3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Guna2HtmlLabel3.IsSelectionEnabled = False
        Me.Guna2HtmlLabel3.Location = New System.Drawing.Point(90, 93)
        Me.Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Me.Guna2HtmlLabel3.Size = New System.Drawing.Size(89, 19)
        Me.Guna2HtmlLabel3.TabIndex = 11206
        Me.Guna2HtmlLabel3.Text = "Folder settings "
        '
        'TB_SignalPath
        '
        Me.TB_SignalPath.Animated = True
        Me.TB_SignalPath.BorderColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.TB_SignalPath.BorderRadius = 4
        Me.TB_SignalPath.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_SignalPath.DefaultText = ""
        Me.TB_SignalPath.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_SignalPath.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_SignalPath.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_SignalPath.DisabledState.Parent = Me.TB_SignalPath
        Me.TB_SignalPath.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_SignalPath.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.TB_SignalPath.FocusedState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_SignalPath.FocusedState.Parent = Me.TB_SignalPath
        Me.TB_SignalPath.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TB_SignalPath.ForeColor = System.Drawing.Color.White
        Me.TB_SignalPath.HoverState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_SignalPath.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.TB_SignalPath.HoverState.Parent = Me.TB_SignalPath
        Me.TB_SignalPath.IconRight = CType(resources.GetObject("TB_SignalPath.IconRight"), System.Drawing.Image)
        Me.TB_SignalPath.IconRightCursor = System.Windows.Forms.Cursors.Hand
        Me.TB_SignalPath.IconRightOffset = New System.Drawing.Point(4, 0)
        Me.TB_SignalPath.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_SignalPath.Location = New System.Drawing.Point(90, 119)
        Me.TB_SignalPath.Name = "TB_SignalPath"
        Me.TB_SignalPath.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_SignalPath.PlaceholderText = ""
        Me.TB_SignalPath.ReadOnly = True
        Me.TB_SignalPath.SelectedText = ""
        Me.TB_SignalPath.ShadowDecoration.Depth = 50
        Me.TB_SignalPath.ShadowDecoration.Parent = Me.TB_SignalPath
        Me.TB_SignalPath.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 4, 4)
        Me.TB_SignalPath.Size = New System.Drawing.Size(399, 37)
        Me.TB_SignalPath.TabIndex = 11205
        '
        'Btn_Save
        '
        Me.Btn_Save.Animated = True
        Me.Btn_Save.BorderRadius = 2
        Me.Btn_Save.CheckedState.Parent = Me.Btn_Save
        Me.Btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save.CustomBorderColor = System.Drawing.Color.Transparent
        Me.Btn_Save.CustomImages.Parent = Me.Btn_Save
        Me.Btn_Save.FillColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.Btn_Save.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Save.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Btn_Save.ForeColor = System.Drawing.Color.White
        Me.Btn_Save.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Btn_Save.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Btn_Save.HoverState.Parent = Me.Btn_Save
        Me.Btn_Save.Location = New System.Drawing.Point(90, 200)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.ShadowDecoration.Parent = Me.Btn_Save
        Me.Btn_Save.Size = New System.Drawing.Size(399, 37)
        Me.Btn_Save.TabIndex = 11204
        Me.Btn_Save.Text = "儲存"
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.AutoSize = False
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Enabled = False
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel1.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(192, 27)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(194, 27)
        Me.Guna2HtmlLabel1.TabIndex = 9
        Me.Guna2HtmlLabel1.Text = "訊號串接"
        Me.Guna2HtmlLabel1.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'UserControlSetupConnect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.Controls.Add(Me.Guna2CustomGradientPanel1)
        Me.Name = "UserControlSetupConnect"
        Me.Size = New System.Drawing.Size(576, 275)
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_SignalPath As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Btn_Save As Guna.UI2.WinForms.Guna2GradientButton
End Class
