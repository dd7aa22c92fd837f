<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Setup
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Btn_Close = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_Notice = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Update = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Setup = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_Connect = New Guna.UI2.WinForms.Guna2Button()
        Me.UserControlSetupConnect1 = New BelroVex.UserControlSetupConnect()
        Me.UserControlSetupSetup1 = New BelroVex.UserControlSetupSetup()
        Me.UserControlSetupUpdate1 = New BelroVex.UserControlSetupUpdate()
        Me.UserControlSetupNotice1 = New BelroVex.UserControlSetupNotice()
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.Guna2Elipse1 = New Guna.UI2.WinForms.Guna2Elipse(Me.components)
        Me.Guna2NotificationPaint1 = New Guna.UI2.WinForms.Guna2NotificationPaint(Me.components)
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.Guna2Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Btn_Close)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Guna2CustomGradientPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2CustomGradientPanel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2CustomGradientPanel1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.Guna2CustomGradientPanel1.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2CustomGradientPanel1.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2CustomGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Me.Guna2CustomGradientPanel1.Size = New System.Drawing.Size(716, 32)
        Me.Guna2CustomGradientPanel1.TabIndex = 0
        '
        'Btn_Close
        '
        Me.Btn_Close.Dock = System.Windows.Forms.DockStyle.Right
        Me.Btn_Close.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Close.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Btn_Close.ForeColor = System.Drawing.Color.White
        Me.Btn_Close.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.Btn_Close.Location = New System.Drawing.Point(671, 0)
        Me.Btn_Close.Name = "Btn_Close"
        Me.Btn_Close.Size = New System.Drawing.Size(45, 32)
        Me.Btn_Close.TabIndex = 1
        Me.Btn_Close.Text = "X"
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Guna2HtmlLabel1.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(12, 7)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(120, 19)
        Me.Guna2HtmlLabel1.TabIndex = 0
        Me.Guna2HtmlLabel1.Text = "設定"
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.Controls.Add(Me.Btn_Notice)
        Me.Guna2Panel1.Controls.Add(Me.Btn_Update)
        Me.Guna2Panel1.Controls.Add(Me.Btn_Setup)
        Me.Guna2Panel1.Controls.Add(Me.Btn_Connect)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Guna2Panel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 32)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(140, 275)
        Me.Guna2Panel1.TabIndex = 1
        '
        'Btn_Connect
        '
        Me.SetMenuButton(Me.Btn_Connect, "Btn_Connect", "訊號串接", 0)
        Me.Btn_Connect.Checked = True
        '
        'Btn_Setup
        '
        Me.SetMenuButton(Me.Btn_Setup, "Btn_Setup", "其他設定", 1)
        '
        'Btn_Update
        '
        Me.SetMenuButton(Me.Btn_Update, "Btn_Update", "版本更新", 2)
        '
        'Btn_Notice
        '
        Me.SetMenuButton(Me.Btn_Notice, "Btn_Notice", "通知", 3)
        '
        'UserControlSetupConnect1
        '
        Me.UserControlSetupConnect1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControlSetupConnect1.Name = "UserControlSetupConnect1"
        Me.UserControlSetupConnect1.TabIndex = 2
        '
        'UserControlSetupSetup1
        '
        Me.UserControlSetupSetup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControlSetupSetup1.Name = "UserControlSetupSetup1"
        Me.UserControlSetupSetup1.TabIndex = 3
        Me.UserControlSetupSetup1.Visible = False
        '
        'UserControlSetupUpdate1
        '
        Me.UserControlSetupUpdate1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControlSetupUpdate1.Name = "UserControlSetupUpdate1"
        Me.UserControlSetupUpdate1.TabIndex = 4
        Me.UserControlSetupUpdate1.Visible = False
        '
        'UserControlSetupNotice1
        '
        Me.UserControlSetupNotice1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UserControlSetupNotice1.Name = "UserControlSetupNotice1"
        Me.UserControlSetupNotice1.TabIndex = 5
        Me.UserControlSetupNotice1.Visible = False
        '
        'Guna2DragControl1
        '
        Me.Guna2DragControl1.ContainerControl = Me
        Me.Guna2DragControl1.TargetControl = Me.Guna2CustomGradientPanel1
        '
        'Guna2Elipse1
        '
        Me.Guna2Elipse1.BorderRadius = 12
        Me.Guna2Elipse1.TargetControl = Me
        '
        'Guna2NotificationPaint1
        '
        Me.Guna2NotificationPaint1.BorderRadius = 5
        Me.Guna2NotificationPaint1.Location = New System.Drawing.Point(118, 14)
        Me.Guna2NotificationPaint1.Size = New System.Drawing.Size(12, 12)
        Me.Guna2NotificationPaint1.TargetControl = Me.Btn_Update
        Me.Guna2NotificationPaint1.Text = "!"
        Me.Guna2NotificationPaint1.Visible = False
        '
        'Setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(716, 307)
        Me.Controls.Add(Me.UserControlSetupConnect1)
        Me.Controls.Add(Me.UserControlSetupSetup1)
        Me.Controls.Add(Me.UserControlSetupUpdate1)
        Me.Controls.Add(Me.UserControlSetupNotice1)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.Controls.Add(Me.Guna2CustomGradientPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Setup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup"
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Guna2Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Btn_Close As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Btn_Connect As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Setup As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Update As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Btn_Notice As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents UserControlSetupConnect1 As UserControlSetupConnect
    Friend WithEvents UserControlSetupSetup1 As UserControlSetupSetup
    Friend WithEvents UserControlSetupUpdate1 As UserControlSetupUpdate
    Friend WithEvents UserControlSetupNotice1 As UserControlSetupNotice
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents Guna2Elipse1 As Guna.UI2.WinForms.Guna2Elipse
    Friend WithEvents Guna2NotificationPaint1 As Guna.UI2.WinForms.Guna2NotificationPaint
End Class
