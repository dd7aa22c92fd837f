<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ConfirmDialog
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
        Me.Btn_Confirm = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Btn_Cancel = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.SuspendLayout()
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.AutoSize = False
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Guna2HtmlLabel1.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(20, 30)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(352, 80)
        Me.Guna2HtmlLabel1.TabIndex = 0
                Me.Guna2HtmlLabel1.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Btn_Confirm.Size = New System.Drawing.Size(140, 37)
        Me.Btn_Confirm.TabIndex = 1
        Me.Btn_Confirm.Text = "確認"
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.BorderRadius = 2
        Me.Btn_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Cancel.FillColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.Btn_Cancel.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Btn_Cancel.Font = New System.Drawing.Font("微軟正黑體", 10.0!)
        Me.Btn_Cancel.ForeColor = System.Drawing.Color.White
        Me.Btn_Cancel.Location = New System.Drawing.Point(206, 130)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(140, 37)
        Me.Btn_Cancel.TabIndex = 2
        Me.Btn_Cancel.Text = "取消"
        '
        'ConfirmDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(392, 190)
        Me.Controls.Add(Me.Btn_Cancel)
        Me.Controls.Add(Me.Btn_Confirm)
        Me.Controls.Add(Me.Guna2HtmlLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ConfirmDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ConfirmDialog"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Btn_Confirm As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Btn_Cancel As Guna.UI2.WinForms.Guna2GradientButton
End Class
