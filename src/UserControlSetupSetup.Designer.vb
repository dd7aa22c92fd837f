<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UserControlSetupSetup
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
    '請勿使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControlSetupSetup))
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2CustomGradientPanel4 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Switch_GVdll = New Guna.UI2.WinForms.Guna2ToggleSwitch()
        Me.Guna2HtmlLabel4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Label_DetrctionTime = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Track_DetectionTime = New HZH_Controls.Controls.UCTrackBar()
        Me.Switch_LimintQty = New Guna.UI2.WinForms.Guna2ToggleSwitch()
        Me.Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Switch_Aminated = New Guna.UI2.WinForms.Guna2ToggleSwitch()
        Me.Guna2HtmlLabel3 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlToolTip1 = New Guna.UI2.WinForms.Guna2HtmlToolTip()
        Me.Guna2ImageButton1 = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.ImgBtn_LimintQty = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.HelpBtn_Aminated = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.Guna2CustomGradientPanel4.SuspendLayout()
        Me.Guna2CustomGradientPanel3.SuspendLayout()
        Me.Guna2CustomGradientPanel2.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Guna2HtmlLabel1.Text = "其他設定"
        Me.Guna2HtmlLabel1.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel4)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel3)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CustomGradientPanel2)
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
        Me.Guna2CustomGradientPanel1.TabIndex = 10
        '
        'Guna2CustomGradientPanel4
        '
        Me.Guna2CustomGradientPanel4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel4.BorderRadius = 2
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Guna2ImageButton1)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Switch_GVdll)
        Me.Guna2CustomGradientPanel4.Controls.Add(Me.Guna2HtmlLabel4)
        Me.Guna2CustomGradientPanel4.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel4.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel4.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel4.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel4.Location = New System.Drawing.Point(63, 207)
        Me.Guna2CustomGradientPanel4.Name = "Guna2CustomGradientPanel4"
        Me.Guna2CustomGradientPanel4.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Guna2CustomGradientPanel4.ShadowDecoration.Enabled = True
        Me.Guna2CustomGradientPanel4.ShadowDecoration.Parent = Me.Guna2CustomGradientPanel4
        Me.Guna2CustomGradientPanel4.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.Guna2CustomGradientPanel4.Size = New System.Drawing.Size(441, 37)
        Me.Guna2CustomGradientPanel4.TabIndex = 382
        '
        'Switch_GVdll
        '
        Me.Switch_GVdll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Switch_GVdll.Animated = True
        Me.Switch_GVdll.BackColor = System.Drawing.Color.Transparent
        Me.Switch_GVdll.Checked = True
        Me.Switch_GVdll.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Switch_GVdll.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Switch_GVdll.CheckedState.InnerBorderColor = System.Drawing.Color.White
        Me.Switch_GVdll.CheckedState.InnerColor = System.Drawing.Color.White
        Me.Switch_GVdll.CheckedState.Parent = Me.Switch_GVdll
        Me.Switch_GVdll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch_GVdll.Location = New System.Drawing.Point(374, 7)
        Me.Switch_GVdll.Name = "Switch_GVdll"
        Me.Switch_GVdll.ShadowDecoration.Parent = Me.Switch_GVdll
        Me.Switch_GVdll.Size = New System.Drawing.Size(35, 20)
        Me.Switch_GVdll.TabIndex = 376
        Me.Switch_GVdll.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Switch_GVdll.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Switch_GVdll.UncheckedState.InnerBorderColor = System.Drawing.Color.White
        Me.Switch_GVdll.UncheckedState.InnerColor = System.Drawing.Color.White
        Me.Switch_GVdll.UncheckedState.Parent = Me.Switch_GVdll
        Me.Switch_GVdll.UseTransparentBackground = True
        '
        'Guna2HtmlLabel4
        '
        Me.Guna2HtmlLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2HtmlLabel4.Enabled = False
        Me.Guna2HtmlLabel4.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Guna2HtmlLabel4.Location = New System.Drawing.Point(9, 8)
        Me.Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Me.Guna2HtmlLabel4.Size = New System.Drawing.Size(308, 19)
        Me.Guna2HtmlLabel4.TabIndex = 13
        Me.Guna2HtmlLabel4.Text = "動態鏈接庫技術取代I/O文字檔傳訊(Multicharts專用)"
        '
        'Guna2CustomGradientPanel3
        '
        Me.Guna2CustomGradientPanel3.BorderRadius = 2
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.ImgBtn_LimintQty)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Label_DetrctionTime)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Track_DetectionTime)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Switch_LimintQty)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2HtmlLabel2)
        Me.Guna2CustomGradientPanel3.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel3.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel3.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel3.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel3.Location = New System.Drawing.Point(63, 142)
        Me.Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Me.Guna2CustomGradientPanel3.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Guna2CustomGradientPanel3.ShadowDecoration.Parent = Me.Guna2CustomGradientPanel3
        Me.Guna2CustomGradientPanel3.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.Guna2CustomGradientPanel3.Size = New System.Drawing.Size(441, 37)
        Me.Guna2CustomGradientPanel3.TabIndex = 381
        '
        'Label_DetrctionTime
        '
        Me.Label_DetrctionTime.AutoSize = False
        Me.Label_DetrctionTime.BackColor = System.Drawing.Color.Transparent
        Me.Label_DetrctionTime.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DetrctionTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Label_DetrctionTime.Location = New System.Drawing.Point(333, 10)
        Me.Label_DetrctionTime.Name = "Label_DetrctionTime"
        Me.Label_DetrctionTime.Size = New System.Drawing.Size(40, 17)
        Me.Label_DetrctionTime.TabIndex = 381
        Me.Label_DetrctionTime.Text = "0.1秒"
        Me.Label_DetrctionTime.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Track_DetectionTime
        '
        Me.Track_DetectionTime.BackColor = System.Drawing.Color.Transparent
        Me.Track_DetectionTime.DcimalDigits = 1
        Me.Track_DetectionTime.IsShowTips = True
        Me.Track_DetectionTime.LineColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Track_DetectionTime.LineWidth = 10.0!
        Me.Track_DetectionTime.Location = New System.Drawing.Point(70, 3)
        Me.Track_DetectionTime.MaxValue = 1.0!
        Me.Track_DetectionTime.MinValue = 0.1!
        Me.Track_DetectionTime.Name = "Track_DetectionTime"
        Me.Track_DetectionTime.Size = New System.Drawing.Size(265, 30)
        Me.Track_DetectionTime.TabIndex = 381
        Me.Track_DetectionTime.Text = "UcTrackBar2"
        Me.Track_DetectionTime.TipsFormat = Nothing
        Me.Track_DetectionTime.Value = 0.1!
        Me.Track_DetectionTime.ValueColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        '
        'Switch_LimintQty
        '
        Me.Switch_LimintQty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Switch_LimintQty.Animated = True
        Me.Switch_LimintQty.BackColor = System.Drawing.Color.Transparent
        Me.Switch_LimintQty.Checked = True
        Me.Switch_LimintQty.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Switch_LimintQty.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Switch_LimintQty.CheckedState.InnerBorderColor = System.Drawing.Color.White
        Me.Switch_LimintQty.CheckedState.InnerColor = System.Drawing.Color.White
        Me.Switch_LimintQty.CheckedState.Parent = Me.Switch_LimintQty
        Me.Switch_LimintQty.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch_LimintQty.Location = New System.Drawing.Point(374, 7)
        Me.Switch_LimintQty.Name = "Switch_LimintQty"
        Me.Switch_LimintQty.ShadowDecoration.Parent = Me.Switch_LimintQty
        Me.Switch_LimintQty.Size = New System.Drawing.Size(35, 20)
        Me.Switch_LimintQty.TabIndex = 376
        Me.Switch_LimintQty.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Switch_LimintQty.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Switch_LimintQty.UncheckedState.InnerBorderColor = System.Drawing.Color.White
        Me.Switch_LimintQty.UncheckedState.InnerColor = System.Drawing.Color.White
        Me.Switch_LimintQty.UncheckedState.Parent = Me.Switch_LimintQty
        Me.Switch_LimintQty.UseTransparentBackground = True
        '
        'Guna2HtmlLabel2
        '
        Me.Guna2HtmlLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2HtmlLabel2.Enabled = False
        Me.Guna2HtmlLabel2.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Guna2HtmlLabel2.Location = New System.Drawing.Point(9, 8)
        Me.Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Me.Guna2HtmlLabel2.Size = New System.Drawing.Size(55, 19)
        Me.Guna2HtmlLabel2.TabIndex = 13
        Me.Guna2HtmlLabel2.Text = "偵測時間"
        '
        'Guna2CustomGradientPanel2
        '
        Me.Guna2CustomGradientPanel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel2.BorderRadius = 2
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.HelpBtn_Aminated)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Switch_Aminated)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel3)
        Me.Guna2CustomGradientPanel2.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel2.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel2.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel2.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2CustomGradientPanel2.Location = New System.Drawing.Point(63, 77)
        Me.Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Me.Guna2CustomGradientPanel2.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Guna2CustomGradientPanel2.ShadowDecoration.Enabled = True
        Me.Guna2CustomGradientPanel2.ShadowDecoration.Parent = Me.Guna2CustomGradientPanel2
        Me.Guna2CustomGradientPanel2.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.Guna2CustomGradientPanel2.Size = New System.Drawing.Size(441, 37)
        Me.Guna2CustomGradientPanel2.TabIndex = 380
        '
        'Switch_Aminated
        '
        Me.Switch_Aminated.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Switch_Aminated.Animated = True
        Me.Switch_Aminated.BackColor = System.Drawing.Color.Transparent
        Me.Switch_Aminated.Checked = True
        Me.Switch_Aminated.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Switch_Aminated.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Switch_Aminated.CheckedState.InnerBorderColor = System.Drawing.Color.White
        Me.Switch_Aminated.CheckedState.InnerColor = System.Drawing.Color.White
        Me.Switch_Aminated.CheckedState.Parent = Me.Switch_Aminated
        Me.Switch_Aminated.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Switch_Aminated.Location = New System.Drawing.Point(374, 7)
        Me.Switch_Aminated.Name = "Switch_Aminated"
        Me.Switch_Aminated.ShadowDecoration.Parent = Me.Switch_Aminated
        Me.Switch_Aminated.Size = New System.Drawing.Size(35, 20)
        Me.Switch_Aminated.TabIndex = 376
        Me.Switch_Aminated.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Switch_Aminated.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Switch_Aminated.UncheckedState.InnerBorderColor = System.Drawing.Color.White
        Me.Switch_Aminated.UncheckedState.InnerColor = System.Drawing.Color.White
        Me.Switch_Aminated.UncheckedState.Parent = Me.Switch_Aminated
        Me.Switch_Aminated.UseTransparentBackground = True
        '
        'Guna2HtmlLabel3
        '
        Me.Guna2HtmlLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Guna2HtmlLabel3.Enabled = False
        Me.Guna2HtmlLabel3.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2HtmlLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Guna2HtmlLabel3.Location = New System.Drawing.Point(9, 8)
        Me.Guna2HtmlLabel3.Name = "Guna2HtmlLabel3"
        Me.Guna2HtmlLabel3.Size = New System.Drawing.Size(55, 19)
        Me.Guna2HtmlLabel3.TabIndex = 13
        Me.Guna2HtmlLabel3.Text = "動態顯示"
        '
        'Guna2HtmlToolTip1
        '
        Me.Guna2HtmlToolTip1.AllowLinksHandling = True
        Me.Guna2HtmlToolTip1.IsBalloon = True
        Me.Guna2HtmlToolTip1.MaximumSize = New System.Drawing.Size(0, 0)
        Me.Guna2HtmlToolTip1.ShowAlways = True
        '
        'Guna2ImageButton1
        '
        Me.Guna2ImageButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ImageButton1.CheckedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.Guna2ImageButton1.CheckedState.Parent = Me.Guna2ImageButton1
        Me.Guna2ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2ImageButton1.HoverState.ImageSize = New System.Drawing.Size(19, 19)
        Me.Guna2ImageButton1.HoverState.Parent = Me.Guna2ImageButton1
        Me.Guna2ImageButton1.Image = CType(resources.GetObject("Guna2ImageButton1.Image"), System.Drawing.Image)
        Me.Guna2ImageButton1.ImageRotate = 0!
        Me.Guna2ImageButton1.ImageSize = New System.Drawing.Size(18, 18)
        Me.Guna2ImageButton1.Location = New System.Drawing.Point(411, 4)
        Me.Guna2ImageButton1.Name = "Guna2ImageButton1"
        Me.Guna2ImageButton1.PressedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.Guna2ImageButton1.PressedState.Parent = Me.Guna2ImageButton1
        Me.Guna2ImageButton1.Size = New System.Drawing.Size(26, 26)
        Me.Guna2ImageButton1.TabIndex = 381
        Me.Guna2HtmlToolTip1.SetToolTip(Me.Guna2ImageButton1, "說明")
        '
        'ImgBtn_LimintQty
        '
        Me.ImgBtn_LimintQty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImgBtn_LimintQty.BackColor = System.Drawing.Color.Transparent
        Me.ImgBtn_LimintQty.CheckedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_LimintQty.CheckedState.Parent = Me.ImgBtn_LimintQty
        Me.ImgBtn_LimintQty.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImgBtn_LimintQty.HoverState.ImageSize = New System.Drawing.Size(19, 19)
        Me.ImgBtn_LimintQty.HoverState.Parent = Me.ImgBtn_LimintQty
        Me.ImgBtn_LimintQty.Image = CType(resources.GetObject("ImgBtn_LimintQty.Image"), System.Drawing.Image)
        Me.ImgBtn_LimintQty.ImageRotate = 0!
        Me.ImgBtn_LimintQty.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_LimintQty.Location = New System.Drawing.Point(411, 4)
        Me.ImgBtn_LimintQty.Name = "ImgBtn_LimintQty"
        Me.ImgBtn_LimintQty.PressedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_LimintQty.PressedState.Parent = Me.ImgBtn_LimintQty
        Me.ImgBtn_LimintQty.Size = New System.Drawing.Size(26, 26)
        Me.ImgBtn_LimintQty.TabIndex = 382
        Me.Guna2HtmlToolTip1.SetToolTip(Me.ImgBtn_LimintQty, "說明")
        '
        'HelpBtn_Aminated
        '
        Me.HelpBtn_Aminated.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HelpBtn_Aminated.BackColor = System.Drawing.Color.Transparent
        Me.HelpBtn_Aminated.CheckedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.HelpBtn_Aminated.CheckedState.Parent = Me.HelpBtn_Aminated
        Me.HelpBtn_Aminated.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HelpBtn_Aminated.HoverState.ImageSize = New System.Drawing.Size(19, 19)
        Me.HelpBtn_Aminated.HoverState.Parent = Me.HelpBtn_Aminated
        Me.HelpBtn_Aminated.Image = CType(resources.GetObject("HelpBtn_Aminated.Image"), System.Drawing.Image)
        Me.HelpBtn_Aminated.ImageRotate = 0!
        Me.HelpBtn_Aminated.ImageSize = New System.Drawing.Size(18, 18)
        Me.HelpBtn_Aminated.Location = New System.Drawing.Point(411, 4)
        Me.HelpBtn_Aminated.Name = "HelpBtn_Aminated"
        Me.HelpBtn_Aminated.PressedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.HelpBtn_Aminated.PressedState.Parent = Me.HelpBtn_Aminated
        Me.HelpBtn_Aminated.Size = New System.Drawing.Size(26, 26)
        Me.HelpBtn_Aminated.TabIndex = 381
        Me.Guna2HtmlToolTip1.SetToolTip(Me.HelpBtn_Aminated, "說明")
        '
        'UserControlSetupSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.Controls.Add(Me.Guna2CustomGradientPanel1)
        Me.Name = "UserControlSetupSetup"
        Me.Size = New System.Drawing.Size(576, 275)
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel4.ResumeLayout(False)
        Me.Guna2CustomGradientPanel4.PerformLayout()
        Me.Guna2CustomGradientPanel3.ResumeLayout(False)
        Me.Guna2CustomGradientPanel3.PerformLayout()
        Me.Guna2CustomGradientPanel2.ResumeLayout(False)
        Me.Guna2CustomGradientPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2HtmlLabel1 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel1 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2CustomGradientPanel2 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents HelpBtn_Aminated As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Switch_Aminated As Guna.UI2.WinForms.Guna2ToggleSwitch
    Friend WithEvents Guna2HtmlLabel3 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2HtmlToolTip1 As Guna.UI2.WinForms.Guna2HtmlToolTip
    Friend WithEvents Guna2CustomGradientPanel3 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents ImgBtn_LimintQty As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Label_DetrctionTime As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Track_DetectionTime As HZH_Controls.Controls.UCTrackBar
    Friend WithEvents Switch_LimintQty As Guna.UI2.WinForms.Guna2ToggleSwitch
    Friend WithEvents Guna2HtmlLabel2 As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents Guna2CustomGradientPanel4 As Guna.UI2.WinForms.Guna2CustomGradientPanel
    Friend WithEvents Guna2ImageButton1 As Guna.UI2.WinForms.Guna2ImageButton
    Friend WithEvents Switch_GVdll As Guna.UI2.WinForms.Guna2ToggleSwitch
    Friend WithEvents Guna2HtmlLabel4 As Guna.UI2.WinForms.Guna2HtmlLabel
End Class
