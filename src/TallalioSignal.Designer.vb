Partial Class TallalioSignal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TallalioSignal))
        Me.Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Label_Version = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel7 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.DataGridView_Logs = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Guna2VScrollBar1 = New Guna.UI2.WinForms.Guna2VScrollBar()
        Me.Guna2GroupBox1 = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.DPk_SearchDate = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Guna2CustomGradientPanel6 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Btn_Reset = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2VScrollBar2 = New Guna.UI2.WinForms.Guna2VScrollBar()
        Me.Guna2GroupBox2 = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.DataGridView_Signal = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.策略名稱 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.Timer_SignalINI = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Disconnect = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Runing = New System.Windows.Forms.Timer(Me.components)
        Me.Guna2Elipse2 = New Guna.UI2.WinForms.Guna2Elipse(Me.components)
        Me.Guna2ResizeBox1 = New Guna.UI2.WinForms.Guna2ResizeBox()
        Me.Guna2HtmlToolTip1 = New Guna.UI2.WinForms.Guna2HtmlToolTip()
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2GroupBox5 = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.Circle_AccoutRation = New Guna.UI2.WinForms.Guna2CircleProgressBar()
        Me.Label_AccountRation = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CircleProgressBar4 = New Guna.UI2.WinForms.Guna2CircleProgressBar()
        Me.Guna2GroupBox3 = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.Circle_StrategyRation = New Guna.UI2.WinForms.Guna2CircleProgressBar()
        Me.Label_StrategyRation = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CircleProgressBar1 = New Guna.UI2.WinForms.Guna2CircleProgressBar()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_StrategyName = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2VSeparator1 = New Guna.UI2.WinForms.Guna2VSeparator()
        Me.Guna2Panel3 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Btn_StartRun = New Guna.UI2.WinForms.Guna2Button()
        Me.Btn_CloseRun = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2GroupBox4 = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.Guna2HtmlLabel15 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel14 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.TB_StrategyMaxQty = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2VSeparator2 = New Guna.UI2.WinForms.Guna2VSeparator()
        Me.UpDown_AccountMaxQty = New Guna.UI2.WinForms.Guna2NumericUpDown()
        Me.Label_AccountQty = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Label_StrategyQty = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Timer_GetVersion = New System.Windows.Forms.Timer(Me.components)
        Me.Guna2NotificationPaint2 = New Guna.UI2.WinForms.Guna2NotificationPaint(Me.components)
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2Panel2 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Timer_ClearMemory = New System.Windows.Forms.Timer(Me.components)
        Me.ImgBtn_Refresh = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Guna2CirclePictureBox5 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.Btn_UpDow2 = New Guna.UI2.WinForms.Guna2Button()
        Me.BindingSource_Log = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImgBtn_LoginID = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.ImgBtn_Setup = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.Guna2ImageButton1 = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.BindingSource_Log_Filter = New System.Windows.Forms.BindingSource(Me.components)
        Me.Btn_Close2 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2ControlBox4 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Guna2ControlBox5 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Guna2CustomGradientPanel2.SuspendLayout()
        Me.Guna2CustomGradientPanel3.SuspendLayout()
        CType(Me.DataGridView_Logs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2CustomGradientPanel6.SuspendLayout()
        CType(Me.DataGridView_Signal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.Guna2GroupBox5.SuspendLayout()
        Me.Circle_AccoutRation.SuspendLayout()
        Me.Guna2GroupBox3.SuspendLayout()
        Me.Circle_StrategyRation.SuspendLayout()
        Me.Guna2Panel3.SuspendLayout()
        CType(Me.UpDown_AccountMaxQty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2Panel1.SuspendLayout()
        Me.Guna2Panel2.SuspendLayout()
        CType(Me.Guna2CirclePictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Log, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Log_Filter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Guna2CustomGradientPanel2
        '
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2ControlBox4)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2ControlBox5)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Btn_Close2)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Label_Version)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.ImgBtn_LoginID)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.ImgBtn_Setup)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2ImageButton1)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2HtmlLabel7)
        Me.Guna2CustomGradientPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2CustomGradientPanel2.FillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2CustomGradientPanel2.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.Guna2CustomGradientPanel2.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2CustomGradientPanel2.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2CustomGradientPanel2.Location = New System.Drawing.Point(0, 0)
        Me.Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Me.Guna2CustomGradientPanel2.ShadowDecoration.BorderRadius = 2
        Me.Guna2CustomGradientPanel2.ShadowDecoration.Enabled = True
        Me.Guna2CustomGradientPanel2.ShadowDecoration.Parent = Me.Guna2CustomGradientPanel2
        Me.Guna2CustomGradientPanel2.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.Guna2CustomGradientPanel2.Size = New System.Drawing.Size(909, 32)
        Me.Guna2CustomGradientPanel2.TabIndex = 3
        '
        'Label_Version
        '
        Me.Label_Version.BackColor = System.Drawing.Color.Transparent
        Me.Label_Version.Enabled = False
        Me.Label_Version.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Version.ForeColor = System.Drawing.Color.DarkGray
        Me.Label_Version.Location = New System.Drawing.Point(205, 12)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Size = New System.Drawing.Size(46, 15)
        Me.Label_Version.TabIndex = 708
        Me.Label_Version.Text = "V1.01.01"
        '
        'Guna2HtmlLabel7
        '
        Me.Guna2HtmlLabel7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel7.Enabled = False
        Me.Guna2HtmlLabel7.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel7.ForeColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel7.Location = New System.Drawing.Point(32, 5)
        Me.Guna2HtmlLabel7.Name = "Guna2HtmlLabel7"
        Me.Guna2HtmlLabel7.Size = New System.Drawing.Size(167, 23)
        Me.Guna2HtmlLabel7.TabIndex = 39
        Me.Guna2HtmlLabel7.Text = "宏岳策略贏家 訊號傳送"
        '
        'Guna2CustomGradientPanel3
        '
        Me.Guna2CustomGradientPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Guna2CustomGradientPanel3.BorderRadius = 21
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Btn_UpDow2)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.DataGridView_Logs)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2VScrollBar1)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2GroupBox1)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.DPk_SearchDate)
        Me.Guna2CustomGradientPanel3.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2CustomGradientPanel3.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2CustomGradientPanel3.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2CustomGradientPanel3.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2CustomGradientPanel3.Location = New System.Drawing.Point(9, 0)
        Me.Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Me.Guna2CustomGradientPanel3.ShadowDecoration.Parent = Me.Guna2CustomGradientPanel3
        Me.Guna2CustomGradientPanel3.Size = New System.Drawing.Size(891, 333)
        Me.Guna2CustomGradientPanel3.TabIndex = 10
        '
        'DataGridView_Logs
        '
        Me.DataGridView_Logs.AllowUserToAddRows = False
        Me.DataGridView_Logs.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.DataGridView_Logs.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView_Logs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView_Logs.AutoGenerateColumns = False
        Me.DataGridView_Logs.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView_Logs.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.DataGridView_Logs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView_Logs.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView_Logs.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Logs.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView_Logs.ColumnHeadersHeight = 17
        Me.DataGridView_Logs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.DataGridView_Logs.DataSource = Me.BindingSource_Log
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(121, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_Logs.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView_Logs.EnableHeadersVisualStyles = False
        Me.DataGridView_Logs.GridColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.DataGridView_Logs.Location = New System.Drawing.Point(13, 43)
        Me.DataGridView_Logs.Name = "DataGridView_Logs"
        Me.DataGridView_Logs.RowHeadersVisible = False
        Me.DataGridView_Logs.RowTemplate.Height = 24
        Me.DataGridView_Logs.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_Logs.Size = New System.Drawing.Size(872, 273)
        Me.DataGridView_Logs.TabIndex = 1
        Me.DataGridView_Logs.Theme = Guna.UI2.WinForms.Enums.DataGridViewPresetThemes.Default
        Me.DataGridView_Logs.ThemeStyle.AlternatingRowsStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.DataGridView_Logs.ThemeStyle.AlternatingRowsStyle.Font = Nothing
        Me.DataGridView_Logs.ThemeStyle.AlternatingRowsStyle.ForeColor = System.Drawing.Color.Empty
        Me.DataGridView_Logs.ThemeStyle.AlternatingRowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        Me.DataGridView_Logs.ThemeStyle.AlternatingRowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        Me.DataGridView_Logs.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.DataGridView_Logs.ThemeStyle.GridColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.DataGridView_Logs.ThemeStyle.HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.DataGridView_Logs.ThemeStyle.HeaderStyle.BorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView_Logs.ThemeStyle.HeaderStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridView_Logs.ThemeStyle.HeaderStyle.ForeColor = System.Drawing.Color.White
        Me.DataGridView_Logs.ThemeStyle.HeaderStyle.HeaightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.EnableResizing
        Me.DataGridView_Logs.ThemeStyle.HeaderStyle.Height = 17
        Me.DataGridView_Logs.ThemeStyle.ReadOnly = False
        Me.DataGridView_Logs.ThemeStyle.RowsStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.DataGridView_Logs.ThemeStyle.RowsStyle.BorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView_Logs.ThemeStyle.RowsStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridView_Logs.ThemeStyle.RowsStyle.ForeColor = System.Drawing.Color.White
        Me.DataGridView_Logs.ThemeStyle.RowsStyle.Height = 24
        Me.DataGridView_Logs.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(121, Byte), Integer))
        Me.DataGridView_Logs.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.White
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column1.DataPropertyName = "日期"
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column1.HeaderText = "日期"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 55
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Column2.DataPropertyName = "時間"
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column2.HeaderText = "時間"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 55
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column3.DataPropertyName = "訊息"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column3.HeaderText = "訊息"
        Me.Column3.Name = "Column3"
        '
        'Guna2VScrollBar1
        '
        Me.Guna2VScrollBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2VScrollBar1.AutoRoundedCorners = True
        Me.Guna2VScrollBar1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2VScrollBar1.BorderRadius = 4
        Me.Guna2VScrollBar1.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2VScrollBar1.HighlightOnWheel = True
        Me.Guna2VScrollBar1.HoverState.Parent = Nothing
        Me.Guna2VScrollBar1.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Guna2VScrollBar1.LargeChange = 1
        Me.Guna2VScrollBar1.Location = New System.Drawing.Point(875, 57)
        Me.Guna2VScrollBar1.Maximum = 1
        Me.Guna2VScrollBar1.MouseWheelBarPartitions = 10
        Me.Guna2VScrollBar1.Name = "Guna2VScrollBar1"
        Me.Guna2VScrollBar1.PressedState.Parent = Me.Guna2VScrollBar1
        Me.Guna2VScrollBar1.ScrollbarSize = 10
        Me.Guna2VScrollBar1.Size = New System.Drawing.Size(10, 259)
        Me.Guna2VScrollBar1.TabIndex = 702
        Me.Guna2VScrollBar1.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2VScrollBar1.ThumbSize = 40.0!
        '
        'Guna2GroupBox1
        '
        Me.Guna2GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2GroupBox1.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2GroupBox1.BorderRadius = 6
        Me.Guna2GroupBox1.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Guna2GroupBox1.CustomBorderThickness = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.Guna2GroupBox1.FillColor = System.Drawing.Color.Transparent
        Me.Guna2GroupBox1.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2GroupBox1.ForeColor = System.Drawing.Color.White
        Me.Guna2GroupBox1.Location = New System.Drawing.Point(13, 8)
        Me.Guna2GroupBox1.Name = "Guna2GroupBox1"
        Me.Guna2GroupBox1.ShadowDecoration.Parent = Me.Guna2GroupBox1
        Me.Guna2GroupBox1.Size = New System.Drawing.Size(149, 29)
        Me.Guna2GroupBox1.TabIndex = 64
        Me.Guna2GroupBox1.Text = "訊號傳送日誌"
        Me.Guna2GroupBox1.TextOffset = New System.Drawing.Point(1, -6)
        '
        'DPk_SearchDate
        '
        Me.DPk_SearchDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DPk_SearchDate.Animated = True
        Me.DPk_SearchDate.BackColor = System.Drawing.Color.Transparent
        Me.DPk_SearchDate.BorderColor = System.Drawing.Color.Transparent
        Me.DPk_SearchDate.BorderRadius = 5
        Me.DPk_SearchDate.CheckedState.Parent = Me.DPk_SearchDate
        Me.DPk_SearchDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DPk_SearchDate.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.DPk_SearchDate.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DPk_SearchDate.ForeColor = System.Drawing.Color.White
        Me.DPk_SearchDate.Format = System.Windows.Forms.DateTimePickerFormat.Long
        Me.DPk_SearchDate.HoverState.Parent = Me.DPk_SearchDate
        Me.DPk_SearchDate.Location = New System.Drawing.Point(736, 6)
        Me.DPk_SearchDate.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.DPk_SearchDate.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.DPk_SearchDate.Name = "DPk_SearchDate"
        Me.DPk_SearchDate.ShadowDecoration.Enabled = True
        Me.DPk_SearchDate.ShadowDecoration.Parent = Me.DPk_SearchDate
        Me.DPk_SearchDate.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.DPk_SearchDate.Size = New System.Drawing.Size(140, 32)
        Me.DPk_SearchDate.TabIndex = 60
        Me.DPk_SearchDate.UseTransparentBackground = True
        Me.DPk_SearchDate.Value = New Date(2021, 3, 17, 10, 59, 18, 612)
        '
        'Guna2CustomGradientPanel6
        '
        Me.Guna2CustomGradientPanel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Guna2CustomGradientPanel6.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel6.BorderRadius = 21
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Btn_Reset)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.ImgBtn_Refresh)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Guna2VScrollBar2)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Guna2GroupBox2)
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.DataGridView_Signal)
        Me.Guna2CustomGradientPanel6.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2CustomGradientPanel6.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2CustomGradientPanel6.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2CustomGradientPanel6.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2CustomGradientPanel6.Location = New System.Drawing.Point(9, 6)
        Me.Guna2CustomGradientPanel6.Name = "Guna2CustomGradientPanel6"
        Me.Guna2CustomGradientPanel6.ShadowDecoration.Parent = Me.Guna2CustomGradientPanel6
        Me.Guna2CustomGradientPanel6.Size = New System.Drawing.Size(559, 258)
        Me.Guna2CustomGradientPanel6.TabIndex = 9
        '
        'Btn_Reset
        '
        Me.Btn_Reset.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Reset.Animated = True
        Me.Btn_Reset.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Reset.BorderRadius = 4
        Me.Btn_Reset.CheckedState.FillColor = System.Drawing.Color.White
        Me.Btn_Reset.CheckedState.ForeColor = System.Drawing.Color.Black
        Me.Btn_Reset.CheckedState.Parent = Me.Btn_Reset
        Me.Btn_Reset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Reset.CustomImages.Parent = Me.Btn_Reset
        Me.Btn_Reset.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Btn_Reset.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Reset.ForeColor = System.Drawing.Color.White
        Me.Btn_Reset.HoverState.Parent = Me.Btn_Reset
        Me.Btn_Reset.Location = New System.Drawing.Point(398, 8)
        Me.Btn_Reset.Name = "Btn_Reset"
        Me.Btn_Reset.ShadowDecoration.BorderRadius = 2
        Me.Btn_Reset.ShadowDecoration.CustomizableEdges.BottomLeft = False
        Me.Btn_Reset.ShadowDecoration.CustomizableEdges.BottomRight = False
        Me.Btn_Reset.ShadowDecoration.CustomizableEdges.TopLeft = False
        Me.Btn_Reset.ShadowDecoration.CustomizableEdges.TopRight = False
        Me.Btn_Reset.ShadowDecoration.Enabled = True
        Me.Btn_Reset.ShadowDecoration.Parent = Me.Btn_Reset
        Me.Btn_Reset.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_Reset.Size = New System.Drawing.Size(140, 32)
        Me.Btn_Reset.TabIndex = 710
        Me.Btn_Reset.Text = "手動更新"
        '
        'Guna2VScrollBar2
        '
        Me.Guna2VScrollBar2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2VScrollBar2.AutoRoundedCorners = True
        Me.Guna2VScrollBar2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2VScrollBar2.BorderRadius = 4
        Me.Guna2VScrollBar2.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2VScrollBar2.HighlightOnWheel = True
        Me.Guna2VScrollBar2.HoverState.Parent = Nothing
        Me.Guna2VScrollBar2.HoverState.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Guna2VScrollBar2.LargeChange = 1
        Me.Guna2VScrollBar2.Location = New System.Drawing.Point(544, 64)
        Me.Guna2VScrollBar2.Maximum = 1
        Me.Guna2VScrollBar2.MouseWheelBarPartitions = 10
        Me.Guna2VScrollBar2.Name = "Guna2VScrollBar2"
        Me.Guna2VScrollBar2.PressedState.Parent = Me.Guna2VScrollBar2
        Me.Guna2VScrollBar2.ScrollbarSize = 10
        Me.Guna2VScrollBar2.Size = New System.Drawing.Size(10, 183)
        Me.Guna2VScrollBar2.TabIndex = 703
        Me.Guna2VScrollBar2.ThumbColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        '
        'Guna2GroupBox2
        '
        Me.Guna2GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2GroupBox2.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2GroupBox2.BorderRadius = 6
        Me.Guna2GroupBox2.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Guna2GroupBox2.CustomBorderThickness = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.Guna2GroupBox2.FillColor = System.Drawing.Color.Transparent
        Me.Guna2GroupBox2.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2GroupBox2.ForeColor = System.Drawing.Color.White
        Me.Guna2GroupBox2.Location = New System.Drawing.Point(20, 8)
        Me.Guna2GroupBox2.Name = "Guna2GroupBox2"
        Me.Guna2GroupBox2.ShadowDecoration.Parent = Me.Guna2GroupBox2
        Me.Guna2GroupBox2.Size = New System.Drawing.Size(81, 29)
        Me.Guna2GroupBox2.TabIndex = 65
        Me.Guna2GroupBox2.Text = "訊號清單"
        Me.Guna2GroupBox2.TextOffset = New System.Drawing.Point(1, -6)
        '
        'DataGridView_Signal
        '
        Me.DataGridView_Signal.AllowUserToAddRows = False
        Me.DataGridView_Signal.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.DataGridView_Signal.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView_Signal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView_Signal.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView_Signal.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.DataGridView_Signal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView_Signal.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView_Signal.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_Signal.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView_Signal.ColumnHeadersHeight = 17
        Me.DataGridView_Signal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.策略名稱, Me.Column5, Me.Column4, Me.Column6})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(121, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_Signal.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView_Signal.EnableHeadersVisualStyles = False
        Me.DataGridView_Signal.GridColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.DataGridView_Signal.Location = New System.Drawing.Point(20, 50)
        Me.DataGridView_Signal.Name = "DataGridView_Signal"
        Me.DataGridView_Signal.ReadOnly = True
        Me.DataGridView_Signal.RowHeadersVisible = False
        Me.DataGridView_Signal.RowTemplate.Height = 24
        Me.DataGridView_Signal.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_Signal.Size = New System.Drawing.Size(534, 197)
        Me.DataGridView_Signal.TabIndex = 2
        Me.DataGridView_Signal.Theme = CType(17, Guna.UI2.WinForms.Enums.DataGridViewPresetThemes)
        Me.DataGridView_Signal.ThemeStyle.AlternatingRowsStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.DataGridView_Signal.ThemeStyle.AlternatingRowsStyle.Font = Nothing
        Me.DataGridView_Signal.ThemeStyle.AlternatingRowsStyle.ForeColor = System.Drawing.Color.Empty
        Me.DataGridView_Signal.ThemeStyle.AlternatingRowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        Me.DataGridView_Signal.ThemeStyle.AlternatingRowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        Me.DataGridView_Signal.ThemeStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.DataGridView_Signal.ThemeStyle.GridColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.DataGridView_Signal.ThemeStyle.HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.DataGridView_Signal.ThemeStyle.HeaderStyle.BorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView_Signal.ThemeStyle.HeaderStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridView_Signal.ThemeStyle.HeaderStyle.ForeColor = System.Drawing.Color.White
        Me.DataGridView_Signal.ThemeStyle.HeaderStyle.HeaightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.EnableResizing
        Me.DataGridView_Signal.ThemeStyle.HeaderStyle.Height = 17
        Me.DataGridView_Signal.ThemeStyle.ReadOnly = True
        Me.DataGridView_Signal.ThemeStyle.RowsStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.DataGridView_Signal.ThemeStyle.RowsStyle.BorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridView_Signal.ThemeStyle.RowsStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DataGridView_Signal.ThemeStyle.RowsStyle.ForeColor = System.Drawing.Color.White
        Me.DataGridView_Signal.ThemeStyle.RowsStyle.Height = 24
        Me.DataGridView_Signal.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(121, Byte), Integer))
        Me.DataGridView_Signal.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.White
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn1.HeaderText = "項"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 24
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn2.HeaderText = "日期"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn3.HeaderText = "時間"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '策略名稱
        '
        Me.策略名稱.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.策略名稱.DefaultCellStyle = DataGridViewCellStyle12
        Me.策略名稱.HeaderText = "策略名稱"
        Me.策略名稱.Name = "策略名稱"
        Me.策略名稱.ReadOnly = True
        Me.策略名稱.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column5
        '
        Me.Column5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column5.HeaderText = "當前部位"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column4.HeaderText = "最後價格"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column6
        '
        Me.Column6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column6.HeaderText = "口數"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Guna2DragControl1
        '
        Me.Guna2DragControl1.ContainerControl = Me
        Me.Guna2DragControl1.TargetControl = Me.Guna2CustomGradientPanel2
        '
        'Timer_SignalINI
        '
        Me.Timer_SignalINI.Interval = 5000
        '
        'Timer_Disconnect
        '
        Me.Timer_Disconnect.Interval = 10000
        '
        'Timer_Runing
        '
        Me.Timer_Runing.Interval = 300
        '
        'Guna2Elipse2
        '
        Me.Guna2Elipse2.BorderRadius = 12
        Me.Guna2Elipse2.TargetControl = Me
        '
        'Guna2ResizeBox1
        '
        Me.Guna2ResizeBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2ResizeBox1.ForeColor = System.Drawing.Color.Empty
        Me.Guna2ResizeBox1.Location = New System.Drawing.Point(891, 631)
        Me.Guna2ResizeBox1.Name = "Guna2ResizeBox1"
        Me.Guna2ResizeBox1.Size = New System.Drawing.Size(16, 16)
        Me.Guna2ResizeBox1.TabIndex = 13
        Me.Guna2ResizeBox1.TargetControl = Me
        '
        'Guna2HtmlToolTip1
        '
        Me.Guna2HtmlToolTip1.AllowLinksHandling = True
        Me.Guna2HtmlToolTip1.IsBalloon = True
        Me.Guna2HtmlToolTip1.MaximumSize = New System.Drawing.Size(0, 0)
        Me.Guna2HtmlToolTip1.ShowAlways = True
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2CustomGradientPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.Guna2CustomGradientPanel1.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2CustomGradientPanel1.BorderRadius = 21
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2GroupBox5)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2GroupBox3)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.TB_StrategyName)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2VSeparator1)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2Panel3)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2GroupBox4)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2HtmlLabel15)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2HtmlLabel14)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.TB_StrategyMaxQty)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2VSeparator2)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.UpDown_AccountMaxQty)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Label_AccountQty)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Label_StrategyQty)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2CirclePictureBox5)
        Me.Guna2CustomGradientPanel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2CustomGradientPanel1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2CustomGradientPanel1.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2CustomGradientPanel1.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2CustomGradientPanel1.Location = New System.Drawing.Point(574, 6)
        Me.Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Me.Guna2CustomGradientPanel1.ShadowDecoration.BorderRadius = 21
        Me.Guna2CustomGradientPanel1.ShadowDecoration.Depth = 40
        Me.Guna2CustomGradientPanel1.ShadowDecoration.Parent = Me.Guna2CustomGradientPanel1
        Me.Guna2CustomGradientPanel1.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 5, 5)
        Me.Guna2CustomGradientPanel1.Size = New System.Drawing.Size(326, 258)
        Me.Guna2CustomGradientPanel1.TabIndex = 11194
        '
        'Guna2GroupBox5
        '
        Me.Guna2GroupBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2GroupBox5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2GroupBox5.Controls.Add(Me.Circle_AccoutRation)
        Me.Guna2GroupBox5.Controls.Add(Me.Guna2CircleProgressBar4)
        Me.Guna2GroupBox5.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2GroupBox5.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2GroupBox5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Guna2GroupBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2GroupBox5.Location = New System.Drawing.Point(245, 47)
        Me.Guna2GroupBox5.Name = "Guna2GroupBox5"
        Me.Guna2GroupBox5.ShadowDecoration.Parent = Me.Guna2GroupBox5
        Me.Guna2GroupBox5.Size = New System.Drawing.Size(68, 80)
        Me.Guna2GroupBox5.TabIndex = 11194
        Me.Guna2GroupBox5.Text = "Guna2GroupBox5"
        '
        'Circle_AccoutRation
        '
        Me.Circle_AccoutRation.AnimationSpeed = 0.3!
        Me.Circle_AccoutRation.BackColor = System.Drawing.Color.Transparent
        Me.Circle_AccoutRation.Controls.Add(Me.Label_AccountRation)
        Me.Circle_AccoutRation.EnsureVisible = True
        Me.Circle_AccoutRation.FillColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Circle_AccoutRation.FillOffset = 5
        Me.Circle_AccoutRation.FillThickness = 2
        Me.Circle_AccoutRation.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Circle_AccoutRation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Circle_AccoutRation.Location = New System.Drawing.Point(0, 0)
        Me.Circle_AccoutRation.Name = "Circle_AccoutRation"
        Me.Circle_AccoutRation.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Circle_AccoutRation.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Circle_AccoutRation.ProgressEndCap = System.Drawing.Drawing2D.LineCap.ArrowAnchor
        Me.Circle_AccoutRation.ProgressStartCap = System.Drawing.Drawing2D.LineCap.Round
        Me.Circle_AccoutRation.ProgressThickness = 6
        Me.Circle_AccoutRation.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.Circle_AccoutRation.ShadowDecoration.Depth = 33
        Me.Circle_AccoutRation.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Circle_AccoutRation.ShadowDecoration.Parent = Me.Circle_AccoutRation
        Me.Circle_AccoutRation.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 0, 8)
        Me.Circle_AccoutRation.Size = New System.Drawing.Size(68, 68)
        Me.Circle_AccoutRation.TabIndex = 704
        '
        'Label_AccountRation
        '
        Me.Label_AccountRation.AutoSize = False
        Me.Label_AccountRation.BackColor = System.Drawing.Color.Transparent
        Me.Label_AccountRation.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AccountRation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Label_AccountRation.Location = New System.Drawing.Point(14, 26)
        Me.Label_AccountRation.Name = "Label_AccountRation"
        Me.Label_AccountRation.Size = New System.Drawing.Size(40, 20)
        Me.Label_AccountRation.TabIndex = 11205
        Me.Label_AccountRation.Text = "0%"
        Me.Label_AccountRation.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Guna2CircleProgressBar4
        '
        Me.Guna2CircleProgressBar4.AnimationSpeed = 0.4!
        Me.Guna2CircleProgressBar4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleProgressBar4.FillColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Guna2CircleProgressBar4.FillOffset = 5
        Me.Guna2CircleProgressBar4.FillThickness = 2
        Me.Guna2CircleProgressBar4.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2CircleProgressBar4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2CircleProgressBar4.Location = New System.Drawing.Point(0, 7)
        Me.Guna2CircleProgressBar4.Name = "Guna2CircleProgressBar4"
        Me.Guna2CircleProgressBar4.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2CircleProgressBar4.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2CircleProgressBar4.ProgressEndCap = System.Drawing.Drawing2D.LineCap.ArrowAnchor
        Me.Guna2CircleProgressBar4.ProgressStartCap = System.Drawing.Drawing2D.LineCap.Round
        Me.Guna2CircleProgressBar4.ProgressThickness = 6
        Me.Guna2CircleProgressBar4.ShadowDecoration.BorderRadius = 44
        Me.Guna2CircleProgressBar4.ShadowDecoration.Depth = 66
        Me.Guna2CircleProgressBar4.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleProgressBar4.ShadowDecoration.Parent = Me.Guna2CircleProgressBar4
        Me.Guna2CircleProgressBar4.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.Guna2CircleProgressBar4.Size = New System.Drawing.Size(68, 68)
        Me.Guna2CircleProgressBar4.TabIndex = 703
        Me.Guna2CircleProgressBar4.UseTransparentBackground = True
        '
        'Guna2GroupBox3
        '
        Me.Guna2GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2GroupBox3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2GroupBox3.Controls.Add(Me.Circle_StrategyRation)
        Me.Guna2GroupBox3.Controls.Add(Me.Guna2CircleProgressBar1)
        Me.Guna2GroupBox3.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2GroupBox3.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2GroupBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Guna2GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2GroupBox3.Location = New System.Drawing.Point(18, 47)
        Me.Guna2GroupBox3.Name = "Guna2GroupBox3"
        Me.Guna2GroupBox3.ShadowDecoration.Parent = Me.Guna2GroupBox3
        Me.Guna2GroupBox3.Size = New System.Drawing.Size(68, 80)
        Me.Guna2GroupBox3.TabIndex = 11193
        Me.Guna2GroupBox3.Text = "Guna2GroupBox3"
        '
        'Circle_StrategyRation
        '
        Me.Circle_StrategyRation.AnimationSpeed = 0.3!
        Me.Circle_StrategyRation.BackColor = System.Drawing.Color.Transparent
        Me.Circle_StrategyRation.Controls.Add(Me.Label_StrategyRation)
        Me.Circle_StrategyRation.EnsureVisible = True
        Me.Circle_StrategyRation.FillColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Circle_StrategyRation.FillOffset = 5
        Me.Circle_StrategyRation.FillThickness = 2
        Me.Circle_StrategyRation.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Circle_StrategyRation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Circle_StrategyRation.Location = New System.Drawing.Point(0, 0)
        Me.Circle_StrategyRation.Name = "Circle_StrategyRation"
        Me.Circle_StrategyRation.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Circle_StrategyRation.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Circle_StrategyRation.ProgressEndCap = System.Drawing.Drawing2D.LineCap.ArrowAnchor
        Me.Circle_StrategyRation.ProgressStartCap = System.Drawing.Drawing2D.LineCap.Round
        Me.Circle_StrategyRation.ProgressThickness = 6
        Me.Circle_StrategyRation.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.Circle_StrategyRation.ShadowDecoration.Depth = 33
        Me.Circle_StrategyRation.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Circle_StrategyRation.ShadowDecoration.Parent = Me.Circle_StrategyRation
        Me.Circle_StrategyRation.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 0, 8)
        Me.Circle_StrategyRation.Size = New System.Drawing.Size(68, 68)
        Me.Circle_StrategyRation.TabIndex = 702
        '
        'Label_StrategyRation
        '
        Me.Label_StrategyRation.AutoSize = False
        Me.Label_StrategyRation.BackColor = System.Drawing.Color.Transparent
        Me.Label_StrategyRation.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_StrategyRation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Label_StrategyRation.Location = New System.Drawing.Point(14, 26)
        Me.Label_StrategyRation.Name = "Label_StrategyRation"
        Me.Label_StrategyRation.Size = New System.Drawing.Size(40, 20)
        Me.Label_StrategyRation.TabIndex = 11204
        Me.Label_StrategyRation.Text = "0%"
        Me.Label_StrategyRation.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Guna2CircleProgressBar1
        '
        Me.Guna2CircleProgressBar1.AnimationSpeed = 0.4!
        Me.Guna2CircleProgressBar1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CircleProgressBar1.FillColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Guna2CircleProgressBar1.FillOffset = 5
        Me.Guna2CircleProgressBar1.FillThickness = 2
        Me.Guna2CircleProgressBar1.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Guna2CircleProgressBar1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2CircleProgressBar1.Location = New System.Drawing.Point(0, 7)
        Me.Guna2CircleProgressBar1.Name = "Guna2CircleProgressBar1"
        Me.Guna2CircleProgressBar1.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2CircleProgressBar1.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.Guna2CircleProgressBar1.ProgressEndCap = System.Drawing.Drawing2D.LineCap.ArrowAnchor
        Me.Guna2CircleProgressBar1.ProgressStartCap = System.Drawing.Drawing2D.LineCap.Round
        Me.Guna2CircleProgressBar1.ProgressThickness = 6
        Me.Guna2CircleProgressBar1.ShadowDecoration.BorderRadius = 44
        Me.Guna2CircleProgressBar1.ShadowDecoration.Depth = 66
        Me.Guna2CircleProgressBar1.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CircleProgressBar1.ShadowDecoration.Parent = Me.Guna2CircleProgressBar1
        Me.Guna2CircleProgressBar1.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.Guna2CircleProgressBar1.Size = New System.Drawing.Size(68, 68)
        Me.Guna2CircleProgressBar1.TabIndex = 700
        Me.Guna2CircleProgressBar1.UseTransparentBackground = True
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Guna2HtmlLabel1.IsSelectionEnabled = False
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(15, 190)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(47, 17)
        Me.Guna2HtmlLabel1.TabIndex = 11203
        Me.Guna2HtmlLabel1.Text = "策略名稱"
        '
        'TB_StrategyName
        '
        Me.TB_StrategyName.BackColor = System.Drawing.Color.Transparent
        Me.TB_StrategyName.BorderColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.TB_StrategyName.BorderRadius = 5
        Me.TB_StrategyName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_StrategyName.DefaultText = "A01"
        Me.TB_StrategyName.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_StrategyName.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_StrategyName.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_StrategyName.DisabledState.Parent = Me.TB_StrategyName
        Me.TB_StrategyName.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_StrategyName.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.TB_StrategyName.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TB_StrategyName.FocusedState.Parent = Me.TB_StrategyName
        Me.TB_StrategyName.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_StrategyName.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TB_StrategyName.HoverState.Parent = Me.TB_StrategyName
        Me.TB_StrategyName.Location = New System.Drawing.Point(15, 210)
        Me.TB_StrategyName.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_StrategyName.Name = "TB_StrategyName"
        Me.TB_StrategyName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_StrategyName.PlaceholderText = ""
        Me.TB_StrategyName.SelectedText = ""
        Me.TB_StrategyName.SelectionStart = 3
        Me.TB_StrategyName.ShadowDecoration.Depth = 50
        Me.TB_StrategyName.ShadowDecoration.Enabled = True
        Me.TB_StrategyName.ShadowDecoration.Parent = Me.TB_StrategyName
        Me.TB_StrategyName.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 4, 4)
        Me.TB_StrategyName.Size = New System.Drawing.Size(296, 36)
        Me.TB_StrategyName.TabIndex = 11202
        '
        'Guna2VSeparator1
        '
        Me.Guna2VSeparator1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2VSeparator1.FillColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Guna2VSeparator1.Location = New System.Drawing.Point(155, 64)
        Me.Guna2VSeparator1.Name = "Guna2VSeparator1"
        Me.Guna2VSeparator1.Size = New System.Drawing.Size(10, 40)
        Me.Guna2VSeparator1.TabIndex = 11201
        '
        'Guna2Panel3
        '
        Me.Guna2Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Panel3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Guna2Panel3.BorderRadius = 6
        Me.Guna2Panel3.BorderThickness = 1
        Me.Guna2Panel3.Controls.Add(Me.Btn_StartRun)
        Me.Guna2Panel3.Controls.Add(Me.Btn_CloseRun)
        Me.Guna2Panel3.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Guna2Panel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Guna2Panel3.Location = New System.Drawing.Point(171, 6)
        Me.Guna2Panel3.Name = "Guna2Panel3"
        Me.Guna2Panel3.ShadowDecoration.Depth = 50
        Me.Guna2Panel3.ShadowDecoration.Enabled = True
        Me.Guna2Panel3.ShadowDecoration.Parent = Me.Guna2Panel3
        Me.Guna2Panel3.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 4, 4)
        Me.Guna2Panel3.Size = New System.Drawing.Size(140, 38)
        Me.Guna2Panel3.TabIndex = 11200
        '
        'Btn_StartRun
        '
        Me.Btn_StartRun.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_StartRun.Animated = True
        Me.Btn_StartRun.BackColor = System.Drawing.Color.Transparent
        Me.Btn_StartRun.BorderRadius = 4
        Me.Btn_StartRun.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_StartRun.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Btn_StartRun.CheckedState.ForeColor = System.Drawing.Color.Black
        Me.Btn_StartRun.CheckedState.Parent = Me.Btn_StartRun
        Me.Btn_StartRun.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_StartRun.CustomImages.Parent = Me.Btn_StartRun
        Me.Btn_StartRun.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Btn_StartRun.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_StartRun.ForeColor = System.Drawing.Color.White
        Me.Btn_StartRun.HoverState.Parent = Me.Btn_StartRun
        Me.Btn_StartRun.Location = New System.Drawing.Point(71, 4)
        Me.Btn_StartRun.Name = "Btn_StartRun"
        Me.Btn_StartRun.ShadowDecoration.BorderRadius = 2
        Me.Btn_StartRun.ShadowDecoration.CustomizableEdges.BottomLeft = False
        Me.Btn_StartRun.ShadowDecoration.CustomizableEdges.BottomRight = False
        Me.Btn_StartRun.ShadowDecoration.CustomizableEdges.TopLeft = False
        Me.Btn_StartRun.ShadowDecoration.CustomizableEdges.TopRight = False
        Me.Btn_StartRun.ShadowDecoration.Parent = Me.Btn_StartRun
        Me.Btn_StartRun.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.Btn_StartRun.Size = New System.Drawing.Size(65, 30)
        Me.Btn_StartRun.TabIndex = 16
        Me.Btn_StartRun.Text = "ON"
        '
        'Btn_CloseRun
        '
        Me.Btn_CloseRun.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_CloseRun.Animated = True
        Me.Btn_CloseRun.BackColor = System.Drawing.Color.Transparent
        Me.Btn_CloseRun.BorderRadius = 4
        Me.Btn_CloseRun.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
        Me.Btn_CloseRun.Checked = True
        Me.Btn_CloseRun.CheckedState.FillColor = System.Drawing.Color.White
        Me.Btn_CloseRun.CheckedState.ForeColor = System.Drawing.Color.Black
        Me.Btn_CloseRun.CheckedState.Parent = Me.Btn_CloseRun
        Me.Btn_CloseRun.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_CloseRun.CustomImages.Parent = Me.Btn_CloseRun
        Me.Btn_CloseRun.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Btn_CloseRun.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_CloseRun.ForeColor = System.Drawing.Color.White
        Me.Btn_CloseRun.HoverState.Parent = Me.Btn_CloseRun
        Me.Btn_CloseRun.Location = New System.Drawing.Point(4, 4)
        Me.Btn_CloseRun.Name = "Btn_CloseRun"
        Me.Btn_CloseRun.ShadowDecoration.BorderRadius = 2
        Me.Btn_CloseRun.ShadowDecoration.CustomizableEdges.BottomLeft = False
        Me.Btn_CloseRun.ShadowDecoration.CustomizableEdges.BottomRight = False
        Me.Btn_CloseRun.ShadowDecoration.CustomizableEdges.TopLeft = False
        Me.Btn_CloseRun.ShadowDecoration.CustomizableEdges.TopRight = False
        Me.Btn_CloseRun.ShadowDecoration.Parent = Me.Btn_CloseRun
        Me.Btn_CloseRun.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.Btn_CloseRun.Size = New System.Drawing.Size(65, 30)
        Me.Btn_CloseRun.TabIndex = 15
        Me.Btn_CloseRun.Text = "OFF"
        '
        'Guna2GroupBox4
        '
        Me.Guna2GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2GroupBox4.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2GroupBox4.BorderRadius = 6
        Me.Guna2GroupBox4.CustomBorderColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Guna2GroupBox4.CustomBorderThickness = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.Guna2GroupBox4.FillColor = System.Drawing.Color.Transparent
        Me.Guna2GroupBox4.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2GroupBox4.ForeColor = System.Drawing.Color.White
        Me.Guna2GroupBox4.Location = New System.Drawing.Point(15, 8)
        Me.Guna2GroupBox4.Name = "Guna2GroupBox4"
        Me.Guna2GroupBox4.ShadowDecoration.Parent = Me.Guna2GroupBox4
        Me.Guna2GroupBox4.Size = New System.Drawing.Size(69, 29)
        Me.Guna2GroupBox4.TabIndex = 70
        Me.Guna2GroupBox4.Text = "訊號輸出"
        Me.Guna2GroupBox4.TextOffset = New System.Drawing.Point(1, -6)
        '
        'Guna2HtmlLabel15
        '
        Me.Guna2HtmlLabel15.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel15.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Guna2HtmlLabel15.IsSelectionEnabled = False
        Me.Guna2HtmlLabel15.Location = New System.Drawing.Point(242, 127)
        Me.Guna2HtmlLabel15.Name = "Guna2HtmlLabel15"
        Me.Guna2HtmlLabel15.Size = New System.Drawing.Size(69, 17)
        Me.Guna2HtmlLabel15.TabIndex = 11199
        Me.Guna2HtmlLabel15.Text = "部位最大口數"
        '
        'Guna2HtmlLabel14
        '
        Me.Guna2HtmlLabel14.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel14.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Guna2HtmlLabel14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.Guna2HtmlLabel14.IsSelectionEnabled = False
        Me.Guna2HtmlLabel14.Location = New System.Drawing.Point(15, 127)
        Me.Guna2HtmlLabel14.Name = "Guna2HtmlLabel14"
        Me.Guna2HtmlLabel14.Size = New System.Drawing.Size(69, 17)
        Me.Guna2HtmlLabel14.TabIndex = 11198
        Me.Guna2HtmlLabel14.Text = "策略最大口數"
        '
        'TB_StrategyMaxQty
        '
        Me.TB_StrategyMaxQty.BackColor = System.Drawing.Color.Transparent
        Me.TB_StrategyMaxQty.BorderColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.TB_StrategyMaxQty.BorderRadius = 5
        Me.TB_StrategyMaxQty.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_StrategyMaxQty.DefaultText = "0"
        Me.TB_StrategyMaxQty.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TB_StrategyMaxQty.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TB_StrategyMaxQty.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_StrategyMaxQty.DisabledState.Parent = Me.TB_StrategyMaxQty
        Me.TB_StrategyMaxQty.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TB_StrategyMaxQty.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.TB_StrategyMaxQty.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TB_StrategyMaxQty.FocusedState.Parent = Me.TB_StrategyMaxQty
        Me.TB_StrategyMaxQty.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_StrategyMaxQty.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.TB_StrategyMaxQty.HoverState.Parent = Me.TB_StrategyMaxQty
        Me.TB_StrategyMaxQty.Location = New System.Drawing.Point(15, 147)
        Me.TB_StrategyMaxQty.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_StrategyMaxQty.Name = "TB_StrategyMaxQty"
        Me.TB_StrategyMaxQty.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_StrategyMaxQty.PlaceholderText = ""
        Me.TB_StrategyMaxQty.ReadOnly = True
        Me.TB_StrategyMaxQty.SelectedText = ""
        Me.TB_StrategyMaxQty.SelectionStart = 1
        Me.TB_StrategyMaxQty.ShadowDecoration.Depth = 50
        Me.TB_StrategyMaxQty.ShadowDecoration.Enabled = True
        Me.TB_StrategyMaxQty.ShadowDecoration.Parent = Me.TB_StrategyMaxQty
        Me.TB_StrategyMaxQty.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 4, 4)
        Me.TB_StrategyMaxQty.Size = New System.Drawing.Size(133, 36)
        Me.TB_StrategyMaxQty.TabIndex = 11195
        '
        'Guna2VSeparator2
        '
        Me.Guna2VSeparator2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2VSeparator2.FillColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Guna2VSeparator2.Location = New System.Drawing.Point(155, 145)
        Me.Guna2VSeparator2.Name = "Guna2VSeparator2"
        Me.Guna2VSeparator2.Size = New System.Drawing.Size(10, 40)
        Me.Guna2VSeparator2.TabIndex = 11194
        '
        'UpDown_AccountMaxQty
        '
        Me.UpDown_AccountMaxQty.BackColor = System.Drawing.Color.Transparent
        Me.UpDown_AccountMaxQty.BorderColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.UpDown_AccountMaxQty.BorderRadius = 5
        Me.UpDown_AccountMaxQty.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UpDown_AccountMaxQty.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.UpDown_AccountMaxQty.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.UpDown_AccountMaxQty.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.UpDown_AccountMaxQty.DisabledState.Parent = Me.UpDown_AccountMaxQty
        Me.UpDown_AccountMaxQty.DisabledState.UpDownButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.UpDown_AccountMaxQty.DisabledState.UpDownButtonForeColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.UpDown_AccountMaxQty.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.UpDown_AccountMaxQty.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.UpDown_AccountMaxQty.FocusedState.Parent = Me.UpDown_AccountMaxQty
        Me.UpDown_AccountMaxQty.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDown_AccountMaxQty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.UpDown_AccountMaxQty.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.UpDown_AccountMaxQty.Location = New System.Drawing.Point(171, 147)
        Me.UpDown_AccountMaxQty.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.UpDown_AccountMaxQty.Name = "UpDown_AccountMaxQty"
        Me.UpDown_AccountMaxQty.ShadowDecoration.Depth = 50
        Me.UpDown_AccountMaxQty.ShadowDecoration.Enabled = True
        Me.UpDown_AccountMaxQty.ShadowDecoration.Parent = Me.UpDown_AccountMaxQty
        Me.UpDown_AccountMaxQty.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 4, 4)
        Me.UpDown_AccountMaxQty.Size = New System.Drawing.Size(140, 36)
        Me.UpDown_AccountMaxQty.TabIndex = 11193
        Me.UpDown_AccountMaxQty.UpDownButtonFillColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(53, Byte), Integer), CType(CType(138, Byte), Integer))
        '
        'Label_AccountQty
        '
        Me.Label_AccountQty.AutoSize = False
        Me.Label_AccountQty.BackColor = System.Drawing.Color.Transparent
        Me.Label_AccountQty.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AccountQty.ForeColor = System.Drawing.Color.White
        Me.Label_AccountQty.IsSelectionEnabled = False
        Me.Label_AccountQty.Location = New System.Drawing.Point(175, 62)
        Me.Label_AccountQty.Name = "Label_AccountQty"
        Me.Label_AccountQty.Size = New System.Drawing.Size(64, 42)
        Me.Label_AccountQty.TabIndex = 11192
        Me.Label_AccountQty.Text = "0"
        Me.Label_AccountQty.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_StrategyQty
        '
        Me.Label_StrategyQty.AutoSize = False
        Me.Label_StrategyQty.BackColor = System.Drawing.Color.Transparent
        Me.Label_StrategyQty.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_StrategyQty.ForeColor = System.Drawing.Color.White
        Me.Label_StrategyQty.IsSelectionEnabled = False
        Me.Label_StrategyQty.Location = New System.Drawing.Point(84, 62)
        Me.Label_StrategyQty.Name = "Label_StrategyQty"
        Me.Label_StrategyQty.Size = New System.Drawing.Size(64, 42)
        Me.Label_StrategyQty.TabIndex = 11191
        Me.Label_StrategyQty.Text = "0"
        Me.Label_StrategyQty.TextAlignment = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer_GetVersion
        '
        Me.Timer_GetVersion.Interval = 2000
        '
        'Guna2NotificationPaint2
        '
        Me.Guna2NotificationPaint2.BorderRadius = 5
        Me.Guna2NotificationPaint2.Location = New System.Drawing.Point(14, 10)
        Me.Guna2NotificationPaint2.Size = New System.Drawing.Size(12, 12)
        Me.Guna2NotificationPaint2.TargetControl = Me.ImgBtn_Setup
        Me.Guna2NotificationPaint2.Text = "!"
        Me.Guna2NotificationPaint2.Visible = False
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.Controls.Add(Me.Guna2CustomGradientPanel3)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 302)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.ShadowDecoration.Parent = Me.Guna2Panel1
        Me.Guna2Panel1.Size = New System.Drawing.Size(909, 345)
        Me.Guna2Panel1.TabIndex = 11195
        '
        'Guna2Panel2
        '
        Me.Guna2Panel2.Controls.Add(Me.Guna2CustomGradientPanel6)
        Me.Guna2Panel2.Controls.Add(Me.Guna2CustomGradientPanel1)
        Me.Guna2Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2Panel2.Location = New System.Drawing.Point(0, 32)
        Me.Guna2Panel2.Name = "Guna2Panel2"
        Me.Guna2Panel2.ShadowDecoration.Parent = Me.Guna2Panel2
        Me.Guna2Panel2.Size = New System.Drawing.Size(909, 270)
        Me.Guna2Panel2.TabIndex = 11196
        '
        'Timer_ClearMemory
        '
        Me.Timer_ClearMemory.Interval = 1800000
        '
        'ImgBtn_Refresh
        '
        Me.ImgBtn_Refresh.BackColor = System.Drawing.Color.Transparent
        Me.ImgBtn_Refresh.CheckedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_Refresh.CheckedState.Parent = Me.ImgBtn_Refresh
        Me.ImgBtn_Refresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImgBtn_Refresh.HoverState.ImageSize = New System.Drawing.Size(19, 19)
        Me.ImgBtn_Refresh.HoverState.Parent = Me.ImgBtn_Refresh
        Me.ImgBtn_Refresh.Image = CType(resources.GetObject("ImgBtn_Refresh.Image"), System.Drawing.Image)
        Me.ImgBtn_Refresh.ImageRotate = 0!
        Me.ImgBtn_Refresh.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_Refresh.Location = New System.Drawing.Point(88, 12)
        Me.ImgBtn_Refresh.Name = "ImgBtn_Refresh"
        Me.ImgBtn_Refresh.PressedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_Refresh.PressedState.Parent = Me.ImgBtn_Refresh
        Me.ImgBtn_Refresh.Size = New System.Drawing.Size(20, 20)
        Me.ImgBtn_Refresh.TabIndex = 704
        Me.Guna2HtmlToolTip1.SetToolTip(Me.ImgBtn_Refresh, "手動刷新")
        Me.ImgBtn_Refresh.Visible = False
        '
        'Guna2CirclePictureBox5
        '
        Me.Guna2CirclePictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox5.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox5.Image = CType(resources.GetObject("Guna2CirclePictureBox5.Image"), System.Drawing.Image)
        Me.Guna2CirclePictureBox5.Location = New System.Drawing.Point(148, 72)
        Me.Guna2CirclePictureBox5.Name = "Guna2CirclePictureBox5"
        Me.Guna2CirclePictureBox5.ShadowDecoration.Color = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.Guna2CirclePictureBox5.ShadowDecoration.Depth = 22
        Me.Guna2CirclePictureBox5.ShadowDecoration.Enabled = True
        Me.Guna2CirclePictureBox5.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox5.ShadowDecoration.Parent = Me.Guna2CirclePictureBox5
        Me.Guna2CirclePictureBox5.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(4)
        Me.Guna2CirclePictureBox5.Size = New System.Drawing.Size(24, 24)
        Me.Guna2CirclePictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Guna2CirclePictureBox5.TabIndex = 11190
        Me.Guna2CirclePictureBox5.TabStop = False
        Me.Guna2CirclePictureBox5.UseTransparentBackground = True
        '
        'Btn_UpDow2
        '
        Me.Btn_UpDow2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_UpDow2.Animated = True
        Me.Btn_UpDow2.BackColor = System.Drawing.Color.Transparent
        Me.Btn_UpDow2.BorderRadius = 4
        Me.Btn_UpDow2.ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.ToggleButton
        Me.Btn_UpDow2.CheckedState.ForeColor = System.Drawing.Color.Black
        Me.Btn_UpDow2.CheckedState.Image = CType(resources.GetObject("Btn_UpDow2.CheckedState.Image"), System.Drawing.Image)
        Me.Btn_UpDow2.CheckedState.Parent = Me.Btn_UpDow2
        Me.Btn_UpDow2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_UpDow2.CustomImages.Parent = Me.Btn_UpDow2
        Me.Btn_UpDow2.FillColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Btn_UpDow2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_UpDow2.ForeColor = System.Drawing.Color.White
        Me.Btn_UpDow2.HoverState.Parent = Me.Btn_UpDow2
        Me.Btn_UpDow2.Image = CType(resources.GetObject("Btn_UpDow2.Image"), System.Drawing.Image)
        Me.Btn_UpDow2.Location = New System.Drawing.Point(697, 6)
        Me.Btn_UpDow2.Name = "Btn_UpDow2"
        Me.Btn_UpDow2.ShadowDecoration.BorderRadius = 2
        Me.Btn_UpDow2.ShadowDecoration.CustomizableEdges.BottomLeft = False
        Me.Btn_UpDow2.ShadowDecoration.CustomizableEdges.BottomRight = False
        Me.Btn_UpDow2.ShadowDecoration.CustomizableEdges.TopLeft = False
        Me.Btn_UpDow2.ShadowDecoration.CustomizableEdges.TopRight = False
        Me.Btn_UpDow2.ShadowDecoration.Enabled = True
        Me.Btn_UpDow2.ShadowDecoration.Parent = Me.Btn_UpDow2
        Me.Btn_UpDow2.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(0, 0, 3, 3)
        Me.Btn_UpDow2.Size = New System.Drawing.Size(34, 32)
        Me.Btn_UpDow2.TabIndex = 711
        '
        'ImgBtn_LoginID
        '
        Me.ImgBtn_LoginID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImgBtn_LoginID.BackColor = System.Drawing.Color.Transparent
        Me.ImgBtn_LoginID.CheckedState.Image = CType(resources.GetObject("ImgBtn_LoginID.CheckedState.Image"), System.Drawing.Image)
        Me.ImgBtn_LoginID.CheckedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_LoginID.CheckedState.Parent = Me.ImgBtn_LoginID
        Me.ImgBtn_LoginID.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImgBtn_LoginID.HoverState.ImageSize = New System.Drawing.Size(19, 19)
        Me.ImgBtn_LoginID.HoverState.Parent = Me.ImgBtn_LoginID
        Me.ImgBtn_LoginID.Image = CType(resources.GetObject("ImgBtn_LoginID.Image"), System.Drawing.Image)
        Me.ImgBtn_LoginID.ImageRotate = 0!
        Me.ImgBtn_LoginID.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_LoginID.Location = New System.Drawing.Point(744, 2)
        Me.ImgBtn_LoginID.Name = "ImgBtn_LoginID"
        Me.ImgBtn_LoginID.PressedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_LoginID.PressedState.Parent = Me.ImgBtn_LoginID
        Me.ImgBtn_LoginID.Size = New System.Drawing.Size(26, 26)
        Me.ImgBtn_LoginID.TabIndex = 707
        Me.Guna2HtmlToolTip1.SetToolTip(Me.ImgBtn_LoginID, "帳戶資訊")
        '
        'ImgBtn_Setup
        '
        Me.ImgBtn_Setup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ImgBtn_Setup.BackColor = System.Drawing.Color.Transparent
        Me.ImgBtn_Setup.CheckedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_Setup.CheckedState.Parent = Me.ImgBtn_Setup
        Me.ImgBtn_Setup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImgBtn_Setup.HoverState.ImageSize = New System.Drawing.Size(19, 19)
        Me.ImgBtn_Setup.HoverState.Parent = Me.ImgBtn_Setup
        Me.ImgBtn_Setup.Image = CType(resources.GetObject("ImgBtn_Setup.Image"), System.Drawing.Image)
        Me.ImgBtn_Setup.ImageRotate = 0!
        Me.ImgBtn_Setup.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_Setup.Location = New System.Drawing.Point(710, 3)
        Me.ImgBtn_Setup.Name = "ImgBtn_Setup"
        Me.ImgBtn_Setup.PressedState.ImageSize = New System.Drawing.Size(18, 18)
        Me.ImgBtn_Setup.PressedState.Parent = Me.ImgBtn_Setup
        Me.ImgBtn_Setup.Size = New System.Drawing.Size(26, 26)
        Me.ImgBtn_Setup.TabIndex = 706
        Me.Guna2HtmlToolTip1.SetToolTip(Me.ImgBtn_Setup, "訊號位置")
        '
        'Guna2ImageButton1
        '
        Me.Guna2ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ImageButton1.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.Guna2ImageButton1.CheckedState.Parent = Me.Guna2ImageButton1
        Me.Guna2ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2ImageButton1.HoverState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Horizontal
        Me.Guna2ImageButton1.HoverState.ImageSize = New System.Drawing.Size(30, 30)
        Me.Guna2ImageButton1.HoverState.Parent = Me.Guna2ImageButton1
        Me.Guna2ImageButton1.Image = CType(resources.GetObject("Guna2ImageButton1.Image"), System.Drawing.Image)
        Me.Guna2ImageButton1.ImageRotate = 0!
        Me.Guna2ImageButton1.ImageSize = New System.Drawing.Size(30, 30)
        Me.Guna2ImageButton1.Location = New System.Drawing.Point(3, 2)
        Me.Guna2ImageButton1.Name = "Guna2ImageButton1"
        Me.Guna2ImageButton1.PressedState.ImageFlip = Guna.UI2.WinForms.Enums.FlipOrientation.Vertical
        Me.Guna2ImageButton1.PressedState.ImageSize = New System.Drawing.Size(30, 30)
        Me.Guna2ImageButton1.PressedState.Parent = Me.Guna2ImageButton1
        Me.Guna2ImageButton1.Size = New System.Drawing.Size(26, 26)
        Me.Guna2ImageButton1.TabIndex = 40
        '
        'Btn_Close2
        '
        Me.Btn_Close2.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Close2.BorderRadius = 9
        Me.Btn_Close2.CheckedState.Parent = Me.Btn_Close2
        Me.Btn_Close2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Close2.CustomImages.Parent = Me.Btn_Close2
        Me.Btn_Close2.CustomizableEdges.BottomLeft = False
        Me.Btn_Close2.CustomizableEdges.BottomRight = False
        Me.Btn_Close2.CustomizableEdges.TopLeft = False
        Me.Btn_Close2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Btn_Close2.FillColor = System.Drawing.Color.Transparent
        Me.Btn_Close2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Btn_Close2.ForeColor = System.Drawing.Color.White
        Me.Btn_Close2.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.Btn_Close2.HoverState.Parent = Me.Btn_Close2
        Me.Btn_Close2.Image = CType(resources.GetObject("Btn_Close2.Image"), System.Drawing.Image)
        Me.Btn_Close2.ImageSize = New System.Drawing.Size(16, 16)
        Me.Btn_Close2.Location = New System.Drawing.Point(864, 0)
        Me.Btn_Close2.Name = "Btn_Close2"
        Me.Btn_Close2.PressedColor = System.Drawing.Color.Transparent
        Me.Btn_Close2.ShadowDecoration.Parent = Me.Btn_Close2
        Me.Btn_Close2.Size = New System.Drawing.Size(45, 32)
        Me.Btn_Close2.TabIndex = 725
        Me.Btn_Close2.UseTransparentBackground = True
        '
        'Guna2ControlBox4
        '
        Me.Guna2ControlBox4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox4.ControlBoxStyle = Guna.UI2.WinForms.Enums.ControlBoxStyle.Custom
        Me.Guna2ControlBox4.ControlBoxType = Guna.UI2.WinForms.Enums.ControlBoxType.MinimizeBox
        Me.Guna2ControlBox4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Guna2ControlBox4.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox4.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Guna2ControlBox4.HoverState.Parent = Me.Guna2ControlBox4
        Me.Guna2ControlBox4.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox4.Location = New System.Drawing.Point(774, 0)
        Me.Guna2ControlBox4.Name = "Guna2ControlBox4"
        Me.Guna2ControlBox4.ShadowDecoration.Parent = Me.Guna2ControlBox4
        Me.Guna2ControlBox4.Size = New System.Drawing.Size(45, 32)
        Me.Guna2ControlBox4.TabIndex = 727
        '
        'Guna2ControlBox5
        '
        Me.Guna2ControlBox5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox5.ControlBoxStyle = Guna.UI2.WinForms.Enums.ControlBoxStyle.Custom
        Me.Guna2ControlBox5.ControlBoxType = Guna.UI2.WinForms.Enums.ControlBoxType.MaximizeBox
        Me.Guna2ControlBox5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Guna2ControlBox5.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox5.HoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Guna2ControlBox5.HoverState.Parent = Me.Guna2ControlBox5
        Me.Guna2ControlBox5.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox5.Location = New System.Drawing.Point(819, 0)
        Me.Guna2ControlBox5.Name = "Guna2ControlBox5"
        Me.Guna2ControlBox5.ShadowDecoration.Parent = Me.Guna2ControlBox5
        Me.Guna2ControlBox5.Size = New System.Drawing.Size(45, 32)
        Me.Guna2ControlBox5.TabIndex = 726
        '
        'TallalioSignal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(909, 647)
        Me.Controls.Add(Me.Guna2Panel2)
        Me.Controls.Add(Me.Guna2ResizeBox1)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.Controls.Add(Me.Guna2CustomGradientPanel2)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TallalioSignal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "訊號傳送"
        Me.Guna2CustomGradientPanel2.ResumeLayout(False)
        Me.Guna2CustomGradientPanel2.PerformLayout()
        Me.Guna2CustomGradientPanel3.ResumeLayout(False)
        CType(Me.DataGridView_Logs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2CustomGradientPanel6.ResumeLayout(False)
        CType(Me.DataGridView_Signal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel1.PerformLayout()
        Me.Guna2GroupBox5.ResumeLayout(False)
        Me.Circle_AccoutRation.ResumeLayout(False)
        Me.Guna2GroupBox3.ResumeLayout(False)
        Me.Circle_StrategyRation.ResumeLayout(False)
        Me.Guna2Panel3.ResumeLayout(False)
        CType(Me.UpDown_AccountMaxQty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel2.ResumeLayout(False)
        CType(Me.Guna2CirclePictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Log, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Log_Filter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
