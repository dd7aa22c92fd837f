<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UserControlSetupUpdate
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
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.TB_Version = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TB_VerString = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Btn_VersionUpdate = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.TB_Version)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.TB_VerString)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Btn_VersionUpdate)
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
        Me.Guna2CustomGradientPanel1.TabIndex = 14
        '
        'TB_Version
        '
        Me.TB_Version.BorderColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.TB_Version.BorderRadius = 3
        Me.TB_Version.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_Version.DefaultText = "V1.01.01"
        Me.TB_Version.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_Version.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_Version.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_Version.DisabledState.Parent = Me.TB_Version
        Me.TB_Version.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_Version.FillColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.TB_Version.FocusedState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_Version.FocusedState.Parent = Me.TB_Version
        Me.TB_Version.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Version.ForeColor = System.Drawing.Color.White
        Me.TB_Version.HoverState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_Version.HoverState.Parent = Me.TB_Version
        Me.TB_Version.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TB_Version.Location = New System.Drawing.Point(128, 40)
        Me.TB_Version.Multiline = True
        Me.TB_Version.Name = "TB_Version"
        Me.TB_Version.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_Version.PlaceholderText = ""
        Me.TB_Version.SelectedText = ""
        Me.TB_Version.SelectionStart = 8
        Me.TB_Version.ShadowDecoration.Parent = Me.TB_Version
        Me.TB_Version.Size = New System.Drawing.Size(320, 33)
        Me.TB_Version.TabIndex = 704
        Me.TB_Version.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_VerString
        '
        Me.TB_VerString.BorderColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.TB_VerString.BorderRadius = 3
        Me.TB_VerString.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_VerString.DefaultText = "1.自動下單" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2.自動換倉"
        Me.TB_VerString.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_VerString.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_VerString.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_VerString.DisabledState.Parent = Me.TB_VerString
        Me.TB_VerString.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_VerString.FillColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.TB_VerString.FocusedState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_VerString.FocusedState.Parent = Me.TB_VerString
        Me.TB_VerString.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TB_VerString.ForeColor = System.Drawing.Color.White
        Me.TB_VerString.HoverState.BorderColor = System.Drawing.Color.Transparent
        Me.TB_VerString.HoverState.Parent = Me.TB_VerString
        Me.TB_VerString.Location = New System.Drawing.Point(128, 79)
        Me.TB_VerString.Multiline = True
        Me.TB_VerString.Name = "TB_VerString"
        Me.TB_VerString.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_VerString.PlaceholderText = ""
        Me.TB_VerString.ReadOnly = True
        Me.TB_VerString.SelectedText = ""
        Me.TB_VerString.SelectionStart = 14
        Me.TB_VerString.ShadowDecoration.Parent = Me.TB_VerString
        Me.TB_VerString.Size = New System.Drawing.Size(320, 146)
        Me.TB_VerString.TabIndex = 703
        '
        'Btn_VersionUpdate
        '
        Me.Btn_VersionUpdate.Animated = True
        Me.Btn_VersionUpdate.BorderRadius = 2
        Me.Btn_VersionUpdate.CheckedState.Parent = Me.Btn_VersionUpdate
        Me.Btn_VersionUpdate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_VersionUpdate.CustomBorderColor = System.Drawing.Color.Transparent
        Me.Btn_VersionUpdate.CustomImages.Parent = Me.Btn_VersionUpdate
        Me.Btn_VersionUpdate.FillColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.Btn_VersionUpdate.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_VersionUpdate.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Btn_VersionUpdate.ForeColor = System.Drawing.Color.White
        Me.Btn_VersionUpdate.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Btn_VersionUpdate.HoverState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Btn_VersionUpdate.HoverState.Parent = Me.Btn_VersionUpdate
        Me.Btn_VersionUpdate.Location = New System.Drawing.Point(128, 231)
        Me.Btn_VersionUpdate.Name = "Btn_VersionUpdate"
        Me.Btn_VersionUpdate.ShadowDecoration.Parent = Me.Btn_VersionUpdate
        Me.Btn_VersionUpdate.Size = New System.Drawing.Size(320, 37)
        Me.Btn_VersionUpdate.TabIndex = 702
        Me.Btn_VersionUpdate.Text = "目前為最新版本"
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Enabled = False
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel1.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(249, 7)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(83, 27)
        Me.Guna2HtmlLabel1.TabIndex = 701
        Me.Guna2HtmlLabel1.Text = "版本資訊"
        '
        'UserControlSetupUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.Controls.Add(Me.Guna2CustomGradientPanel1)
        Me.Name = "UserControlSetupUpdate"
        Me.Size = New System.Drawing.Size(576, 275)
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents TB_Version As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TB_VerString As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Btn_VersionUpdate As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
End Class
