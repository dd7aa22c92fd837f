<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Login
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
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_LoginID = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Btn_Confirm = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.SuspendLayout()
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.AutoSize = False
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Guna2HtmlLabel1.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(20, 20)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(352, 30)
        Me.Guna2HtmlLabel1.TabIndex = 0
        Me.Guna2HtmlLabel1.Text = "帳戶資訊"
        Me.Guna2HtmlLabel1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_LoginID
        '
        Me.TB_LoginID.BorderRadius = 5
        Me.TB_LoginID.DefaultText = ""
        Me.TB_LoginID.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.TB_LoginID.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TB_LoginID.ForeColor = System.Drawing.Color.White
        Me.TB_LoginID.Location = New System.Drawing.Point(46, 70)
        Me.TB_LoginID.Name = "TB_LoginID"
        Me.TB_LoginID.PlaceholderText = "帳號"
        Me.TB_LoginID.Size = New System.Drawing.Size(300, 36)
        Me.TB_LoginID.TabIndex = 1
        '
        'Btn_Confirm
        '
        Me.Btn_Confirm.BorderRadius = 2
        Me.Btn_Confirm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Confirm.FillColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.Btn_Confirm.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Confirm.Font = New System.Drawing.Font("微軟正黑體", 10.0!)
        Me.Btn_Confirm.ForeColor = System.Drawing.Color.White
        Me.Btn_Confirm.Location = New System.Drawing.Point(46, 130)
        Me.Btn_Confirm.Name = "Btn_Confirm"
        Me.Btn_Confirm.Size = New System.Drawing.Size(300, 37)
        Me.Btn_Confirm.TabIndex = 2
        Me.Btn_Confirm.Text = "確認"
        '
        'Login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(392, 190)
        Me.Controls.Add(Me.Btn_Confirm)
        Me.Controls.Add(Me.TB_LoginID)
        Me.Controls.Add(Me.Guna2HtmlLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Login"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Login"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents TB_LoginID As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Btn_Confirm As Guna.UI2.WinForms.Guna2GradientButton
End Class
