' Watches a folder of four-field text signals (a name, a quantity, an average price and a maximum
' quantity), mirrors them in DataGridView_Signal, totals them and reports a scaled position to a
' WebSocket server. When the socket opens, it sends a registration message and calls GetSignalINI.
' That loads the files either straight away or after Timer_SignalINI, and then enables the start
' and close buttons. While a run is active, Timer_Runing calls RunSignal every DetectionTime
' milliseconds, and RunSignal feeds its totals to SetRationQty, which recomputes the ratios and
' sends a New訊號 message. ConnectStatus is shared between the socket callbacks and SetConnect, and
' Timer_Disconnect drives reconnection after a close.
Imports WebSocket4Net
Imports SuperSocket.ClientEngine
Imports System.Runtime.InteropServices
Imports System.Drawing.Text
Imports System.Net.Mail

Partial Public Class TallalioSignal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The grids' DoubleBuffered property is non-public, so reflection is the only way to set it
    ''' from here; the form itself is switched over through its own ControlStyles.
    ''' </summary>
    Public Sub SetDoubleBuffered()
        Me.DoubleBuffered = True
        Dim dgvType As Type = DataGridView_Logs.GetType()
        Dim dbProperty As Reflection.PropertyInfo = dgvType.GetProperty("DoubleBuffered", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        dbProperty.SetValue(DataGridView_Logs, True, Nothing)
        dgvType = DataGridView_Signal.GetType()
        dbProperty = dgvType.GetProperty("DoubleBuffered", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        dbProperty.SetValue(DataGridView_Signal, True, Nothing)

        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
    End Sub

    ''' <summary>
    ''' Binds each grid to its vertical scroll bar. Until this runs, both helper fields are Nothing,
    ''' which the resize handler allows for.
    ''' </summary>
    Public Sub SetScrollBar()
        vScrollHelper1 = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(Me.DataGridView_Logs, Me.Guna2VScrollBar1, True)
        vScrollHelper2 = New Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper(Me.DataGridView_Signal, Me.Guna2VScrollBar2, True)
        vScrollHelper1.UpdateScrollBar()
        vScrollHelper2.UpdateScrollBar()
    End Sub

    ''' <summary>
    ''' Handles both grids; the sender's Name decides which helper to refresh. Resize can fire
    ''' before SetScrollBar has created the helpers, hence the Nothing checks.
    ''' </summary>
    Private Sub DataGridView_Logs_Resize(sender As Object, e As EventArgs) Handles DataGridView_Signal.Resize, DataGridView_Logs.Resize
        Dim DGV As Guna.UI2.WinForms.Guna2DataGridView = CType(sender, Guna.UI2.WinForms.Guna2DataGridView)

        Select Case DGV.Name
            Case "DataGridView_Logs"
                If (Me.vScrollHelper1 IsNot Nothing) Then
                    Me.vScrollHelper1.UpdateScrollBar()
                End If
            Case "DataGridView_Signal"
                If (Me.vScrollHelper2 IsNot Nothing) Then
                    Me.vScrollHelper2.UpdateScrollBar()
                End If
        End Select
    End Sub

    '設定INI參數
    Public Sub SetINI()
        ' Stores the max quantity and strategy name in My.Settings; GetINI writes the same two
        ' values back into the same controls.
        My.Settings.AccountMaxQty = CInt(UpDown_AccountMaxQty.Value)
        My.Settings.StrategyName = TB_StrategyName.Text
    End Sub

    Public Sub GetINI()
        UpDown_AccountMaxQty.Text = My.Settings.AccountMaxQty
        TB_StrategyName.Text = My.Settings.StrategyName
    End Sub

    Public Sub SetLoginID(ByVal value As String)
        LoginID = value
    End Sub

    Public Function GetGoAction() As Boolean
        Return GoAction
    End Function

    ''' <summary>
    ''' Forces a full collection, waits for finalizers, then on NT platforms asks the OS to trim the
    ''' working set (-1, -1 requests trimming). Any exception is swallowed, so the timer tick never
    ''' fails here.
    ''' </summary>
    Public Shared Sub ClearMemory()
        Try
            GC.Collect()
            GC.WaitForPendingFinalizers()
            If (Environment.OSVersion.Platform = PlatformID.Win32NT) Then
                SetProcessWorkingSetSize(Process.GetCurrentProcess().Handle, -1, -1)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer_ClearMemory_Tick(sender As Object, e As EventArgs) Handles Timer_ClearMemory.Tick
        ClearMemory()
    End Sub

    ''' <summary>
    ''' Runs on the socket's thread, so every UI step is marshalled with BeginInvoke, and these
    ''' queued calls run in order. The first send registers LoginID and the current Start state. The
    ''' steps then stop the reconnect timer, begin signal loading and, if Start was checked, resume
    ''' sending.
    ''' </summary>
    Private Sub Websocket_Opened(ByVal sender As Object, ByVal e As EventArgs)
        'start websocket event
        websocket.Send("訊號連線|" & LoginID & "|" & Btn_StartRun.Checked & "|") '建立索引
        ConnectStatus = True

        Me.BeginInvoke(New Action(Sub() SaveLogs("與Socket伺服器連線成功")))
        Me.BeginInvoke(New Action(Sub() Timer_Disconnect.Stop()))
        Me.BeginInvoke(New Action(Sub() GetSignalINI()))
        Me.BeginInvoke(New Action(Sub() If Btn_StartRun.Checked Then SetOpenRun()))
    End Sub

    ''' <summary>
    ''' Clearing ConnectStatus is what lets SetConnect open again; Timer_Disconnect's tick calls it.
    ''' </summary>
    Private Sub Websocket_Closed(sender As Object, e As EventArgs)
        'end websocket event
        ConnectStatus = False
        Me.BeginInvoke(New Action(Sub() SaveLogs("與Socket伺服器失去連線，10秒後執行連線")))
        Me.BeginInvoke(New Action(Sub() Timer_Disconnect.Start()))


    End Sub

    Private Sub Websocket_Error(sender As Object, e As ErrorEventArgs)
        ' The message is copied into a local so the queued lambda does not hold on to the event
        ' args.
        Dim ErrorMessage As String = e.Exception.Message
        Me.BeginInvoke(New Action(Sub() SaveLogs("與Socket伺服器連線失敗，" & ErrorMessage)))
    End Sub

    Private Sub Websocket_MessageReceived(sender As Object, e As MessageReceivedEventArgs)
        Dim ReMessage As String = e.Message
        ' Only the first pipe-separated field is inspected. 訊號版本 messages go whole to SetVersion
        ' on the UI thread; all others are ignored.
        Select Case ReMessage.Split("|")(0)
            Case "訊號版本"
                '初始畫面要求 策略名稱|日期-時間!傳送帳號資訊&帳號資訊~
                Me.BeginInvoke(New Action(Sub() SetVersion(ReMessage)))
        End Select
    End Sub

    ''' <summary>
    ''' Stopped first so that each start of the timer yields exactly one reconnect attempt.
    ''' </summary>
    Private Sub Timer_Disconnect_Tick(sender As Object, e As EventArgs) Handles Timer_Disconnect.Tick
        Timer_Disconnect.Stop()
        SetConnect()
    End Sub

    '執行連線
    Public Sub SetConnect()
        ' Open is skipped while ConnectStatus is set, so repeated calls do not reopen a live
        ' socket.
        If Not ConnectStatus Then
            SaveLogs("執行連線...")
            websocket.Open()
        End If
    End Sub

    '資料表 設為建議串接資料表
    Public Sub GetSignalINI()
        ' With no folder set, file loading is skipped and the buttons are enabled at once;
        ' otherwise the same two steps wait for Timer_SignalINI_Tick, after the files are read.
        If Setup.UserControlSetupConnect1.TB_SignalPath.Text <> "" Then
            SaveLogs("5秒後進行訊號串接")
            Timer_SignalINI.Start()
        Else
            SetEnableStatus(True)
            Timer_GetVersion.Start()
        End If

    End Sub

    Private Sub Timer_SignalINI_Tick(sender As Object, e As EventArgs) Handles Timer_SignalINI.Tick
        ' One-shot timer: it stops on its first tick.
        Timer_SignalINI.Stop()
        SetStrategyInfo_INI()
        SetEnableStatus(True)
        Timer_GetVersion.Start()
    End Sub

    Public Sub SetStrategyInfo_INI()
        ' Missing rows are pruned only after a successful list refresh. The log then reports
        ' whether the grid holds any rows.
        If SetUpdateConnect() Then SetConnectLossData()
        SaveLogs(If(DataGridView_Signal.Rows.Count > 0, "訊號串接完畢", "無串接訊號"))
    End Sub
    '更新 策略清單
    Public Function SetUpdateConnect() As Boolean
        Try
            ' An empty path maps to 1 and fails; anything else maps to 0. If an exception is
            ' caught, the function reaches End Function and returns the Boolean default, False.
            Select Case If(Setup.UserControlSetupConnect1.TB_SignalPath.Text = "", 1, 0)
                Case 1
                    MsgBox("請設定資料夾位置", , "錯誤")
                    Return False
                Case 0
                    SetAddConnectList(False)
                    Return True
            End Select
        Catch ex As Exception
            MsgBox("更新策略清單，" & ex.Message, , "錯誤")
        End Try
    End Function

    ''' <summary>
    ''' Reads each top-level .txt file. A valid file has exactly four comma fields: a non-empty
    ''' name, then three values that AreIntegers accepts. Valid files add to the totals, append a
    ''' new grid row plus a ConnectArray entry, or update an existing row. DelArray clears only
    ''' ConnectArray; existing grid rows stay.
    ''' </summary>
    Public Sub SetAddConnectList(ByVal DelArray As Boolean)
        Try
            Dim ReadTxtPath As String = Setup.UserControlSetupConnect1.TB_SignalPath.Text
            Dim ReadTxtFolder As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(ReadTxtPath)
            Dim File As System.IO.FileInfo
            Dim txtfileString As String
            Dim qty As Short = 0
            Dim maxQty As Short = 0
            Dim avgPrice As Double = 0
            Dim priceCount As Short = 0

            If DelArray Then ConnectArray.Clear()
            For Each File In ReadTxtFolder.GetFiles("*.txt", System.IO.SearchOption.TopDirectoryOnly)
                '先讀取文字檔的內容

                txtfileString = My.Computer.FileSystem.ReadAllText(ReadTxtPath & File.Name)

                ' Malformed files are skipped silently here, whereas RunSignal stops the run for
                ' them.
                If txtfileString.Split(",").Count = 4 AndAlso txtfileString.Split(",")(0) <> "" AndAlso AreIntegers(txtfileString.Split(",")(1), txtfileString.Split(",")(2), txtfileString.Split(",")(3)) Then
                    Dim QtySig As Short = CShort(txtfileString.Split(",")(1))
                    Dim AvgPriceSig As Short = CShort(txtfileString.Split(",")(2))
                    Dim MaxQtySig As Short = CShort(txtfileString.Split(",")(3))
                    qty = qty + QtySig
                    maxQty = maxQty + MaxQtySig

                    '均價計算 = (引進均價 + 成交回報均價)平均
                    If AvgPriceSig <> 0 Then
                        ' Running mean over non-zero prices only. For prices 100, 0, 110: the
                        ' average is 100, the 0 is skipped, then 100 + (110 - 100) / 2 = 105.
                        ' Zero-price files still add to qty and maxQty.
                        priceCount += 1
                        avgPrice += (AvgPriceSig - avgPrice) / priceCount
                    End If

                    ' Rows are looked up by the file name before its first dot; a negative result
                    ' means no row exists yet.
                    Dim cRow As Short = GetSignalRow(File.Name.Split(".")(0))
                    If cRow < 0 Then
                        With DataGridView_Signal
                            '加入清單
                            .Rows.Add(.Rows.Count + 1, Now.ToString("yyyy/MM/dd"), Now.ToString("HH:mm:ss.fff"),
                                            txtfileString.Split(",")(0), txtfileString.Split(",")(1),
                                            txtfileString.Split(",")(2), txtfileString.Split(",")(3))
                            .Rows(.Rows.Count - 1).Height = 25
                            ConnectArray.Add(File.Name) '文字檔 
                        End With
                    Else
                        '更新內容
                        With DataGridView_Signal.Rows(cRow)
                            ' Only a quantity change refreshes an existing row here; a change in
                            ' price or max alone leaves it as is.
                            If .Cells(4).Value <> txtfileString.Split(",")(1) Then
                                SaveLogs(.Cells(3).Value & " 部位 : " & .Cells(4).Value & " 價格 : " & .Cells(5).Value & " --->" & " 部位 : " & txtfileString.Split(",")(1) & " 價格 : " & txtfileString.Split(",")(2) & " Max : " & txtfileString.Split(",")(3))
                                .Cells(1).Value = Now.ToString("yyyy/MM/dd")
                                .Cells(2).Value = Now.ToString("HH:mm:ss.fff")
                                .Cells(4).Value = txtfileString.Split(",")(1)
                                .Cells(5).Value = txtfileString.Split(",")(2)
                                .Cells(6).Value = txtfileString.Split(",")(3)
                            End If
                        End With
                    End If
                End If
            Next


            ' Passed with QtyUpDownChange False, so nothing is updated or sent unless the totals
            ' differ from the labels.
            SetRationQty(qty, maxQty, avgPrice, False)
        Catch ex As Exception
            SaveLogs("設定串接清單程序，" & ex.Message)
        End Try
    End Sub

    '移除遺失檔案內容
    Public Sub SetConnectLossData()
        Try
            Dim ReadTxtPath As String = Setup.UserControlSetupConnect1.TB_SignalPath.Text

            With DataGridView_Signal
                ' Walks backwards so that RemoveAt does not shift rows that are still to be
                ' visited.
                For i As Integer = .Rows.Count - 1 To 0 Step -1
                    Dim getName As String = .Rows(i).Cells(3).Value
                    If Not My.Computer.FileSystem.FileExists(ReadTxtPath & getName & ".txt") Then
                        RemoveConnectArray(getName & ".txt") '文字檔
                        .Rows.RemoveAt(i)
                    End If
                Next
            End With

        Catch ex As Exception
            SaveLogs("遺失檔案移除程序，" & ex.Message)
        End Try
    End Sub
    '移除串接匯列
    Public Sub RemoveConnectArray(ByVal Name As String)
        ' Removes the first matching entry; does nothing when the name is absent.
        Dim Ia As Integer = ConnectArray.IndexOf(Name)
        If Not Ia < 0 Then ConnectArray.RemoveAt(Ia)
    End Sub

    Public Sub SetEnableStatus(ByVal [switch] As Boolean)
        Btn_StartRun.Enabled = [switch]
        Btn_CloseRun.Enabled = [switch]
    End Sub

    ''' <summary>
    ''' Start does not begin the run here. It leaves Close checked and, if CheckRun passes, dims the
    ''' screen and shows CTWarning.
    ''' </summary>
    Private Sub Btn_StartRun_Click(sender As Object, e As EventArgs) Handles Btn_StartRun.Click, Btn_CloseRun.Click
        Select Case CType(sender, Guna.UI2.WinForms.Guna2Button).Name
            Case "Btn_StartRun"
                Btn_StartRun.Checked = False
                Btn_CloseRun.Checked = True
                If CheckRun() Then
                    SetOpacityScreen()
                    With My.Forms.CTWarning
                        ' Centres CTWarning horizontally over the form: a form at left 100 and 800
                        ' wide, with a 400-wide dialog, gives 100 + 200 = 300.
                        .Left = Me.Left + (Me.Width - .Width) / 2
                        .Top = Me.Top + 170
                        .Show()
                    End With
                End If
            Case Else
                SetCloseRun()
        End Select
    End Sub

    ''' <summary>
    ''' The checks run in order (empty text, zero, empty name), and only the first failure is
    ''' logged.
    ''' </summary>
    Public Function CheckRun() As Boolean
        If UpDown_AccountMaxQty.Text = "" Then
            CheckRun = False
            SaveLogs("部位最大口數不可空格")
        ElseIf UpDown_AccountMaxQty.Value = 0 Then
            CheckRun = False
            SaveLogs("部位最大口數不能為0")
        ElseIf TB_StrategyName.Text = "" Then
            CheckRun = False
            SaveLogs("策略名稱不可空格")
        Else
            CheckRun = True
        End If
    End Function

    ''' <summary>
    ''' The first send uses the current Label_AccountQty and LogAvgPrice before polling begins.
    ''' GVswitch is read from setup here, so changing that switch mid-run has no effect until
    ''' SetGVswitch or the next start.
    ''' </summary>
    Public Sub SetOpenRun()
        Btn_StartRun.Checked = True
        Btn_CloseRun.Checked = False

        '開始送訊
        SaveLogs("開始送訊，執行第一次初始化訊號傳送，" &
                 "傳送策略 : " & TB_StrategyName.Text & " / 部位 : " &
                 Label_AccountQty.Text & " / 均價 : " & LogAvgPrice)

        '執行起始訊號
        SendRequestNew()

        '開啟判斷計時器
        Timer_Runing.Start()
        StrategyNameBoxStatus(True)
        SetAnimate(True)
        GVswitch = My.Forms.Setup.UserControlSetupSetup1.Switch_GVdll.Checked
    End Sub

    Public Sub SetCloseRun()
        ' Polling stops before the close message goes out, so no New訊號 can follow it. Button check
        ' states are left to the callers.
        Timer_Runing.Stop()
        SaveLogs("關閉傳訊")
        SendCloseRequest("訊號關閉") '關閉 報單群組
        StrategyNameBoxStatus(False)
        SetAnimate(False)
    End Sub


    '策略組 開關
    Public Sub StrategyNameBoxStatus(ByVal sStatus As Boolean)
        ' While running, the name and max quantity cannot be edited.
        TB_StrategyName.Enabled = Not sStatus
        UpDown_AccountMaxQty.Enabled = Not sStatus

    End Sub

    '開關動畫設定
    Public Sub SetAnimate(ByVal sStatus As Boolean)
        ' When animation is turned off in setup, both circles are forced off whatever sStatus is.
        Select Case My.Forms.Setup.UserControlSetupSetup1.Switch_Aminated.Checked
            Case True
                Circle_StrategyRation.Animated = sStatus
                Circle_AccoutRation.Animated = sStatus
            Case False
                If Circle_StrategyRation.Animated Then Circle_StrategyRation.Animated = False
                If Circle_AccoutRation.Animated Then Circle_AccoutRation.Animated = False
        End Select

    End Sub

    '開始判斷迴圈
    Private Sub Timer_Runing_Tick(sender As Object, e As EventArgs) Handles Timer_Runing.Tick
        ' The interval is re-read on each tick, so SetDetectionTime takes effect without
        ' restarting the timer.
        If Timer_Runing.Interval <> DetectionTime Then
            Timer_Runing.Interval = CInt(DetectionTime)
        End If
        RunSignal()
    End Sub

    '訊號監控迴圈
    Public Sub RunSignal()
        ' Static, so the last logged error survives between ticks.
        Static LastError As String = ""
        Try
            Dim ReadTxtPath As String = Setup.UserControlSetupConnect1.TB_SignalPath.Text
            If ReadTxtPath = "" Then Exit Sub                             '資料夾位置為空

            Dim qty As Short = 0
            Dim maxQty As Short = 0
            Dim avgPrice As Double = 0
            Dim priceCount As Short = 0

            With DataGridView_Signal
                Dim txtfileString As String
                For i As Integer = 0 To .Rows.Count - 1
                    ' With GVswitch on, the content comes from GV_GetNamedString keyed by the row
                    ' name; otherwise from the row's .txt file in the folder.
                    txtfileString = If(GVswitch,
                                        GV_GetNamedString(.Rows(i).Cells(3).Value, ""),
                                        My.Computer.FileSystem.ReadAllText(ReadTxtPath & .Rows(i).Cells(3).Value & ".txt"))
                    ' Same four-field rule as SetAddConnectList, but each bad row closes the run,
                    ' turns the buttons off and reports through the notice control. The loop still
                    ' continues, and the totals are still applied afterwards.
                    Select Case If(txtfileString.Split(",").Count = 4 AndAlso txtfileString.Split(",")(0) <> "" AndAlso AreIntegers(txtfileString.Split(",")(1), txtfileString.Split(",")(2), txtfileString.Split(",")(3)), 1, 0)
                        Case 0       'line length Error !!!
                            Setup.UserControlSetupNotice1.ReturnErrorMs("第【" & i + 1 & "】筆上傳檔案格式錯誤，關閉上傳")
                            SetCloseRun()
                            SetBtnStatus(False)
                        Case 1       'OK
                            Dim QtySig As Short = CShort(txtfileString.Split(",")(1))
                            Dim AvgPriceSig As Short = CShort(txtfileString.Split(",")(2))
                            Dim MaxQtySig As Short = CShort(txtfileString.Split(",")(3))
                            qty = qty + QtySig
                            maxQty = maxQty + MaxQtySig
                            '均價計算 = (引進均價 + 成交回報均價)平均
                            If AvgPriceSig <> 0 Then
                                priceCount += 1
                                avgPrice += (AvgPriceSig - avgPrice) / priceCount
                            End If

                            '依據資訊更新清單
                            If .Rows(i).Cells(4).Value <> QtySig Then
                                SaveLogs(.Rows(i).Cells(3).Value & " 部位 : " & .Rows(i).Cells(4).Value & " ->" & QtySig & "  價格 : " & .Rows(i).Cells(5).Value & " ->" & AvgPriceSig)
                                '在設定時間給他
                                .Rows(i).Cells(1).Value = Now.ToString("yyyy/MM/dd")
                                .Rows(i).Cells(2).Value = Now.ToString("HH:mm:ss.fff")
                                '在設定金額給他
                                .Rows(i).Cells(4).Value = QtySig
                                .Rows(i).Cells(5).Value = AvgPriceSig
                            End If

                            ' The max column is compared separately, so a new max is applied even
                            ' when the quantity is unchanged.
                            If .Rows(i).Cells(6).Value <> MaxQtySig Then
                                SaveLogs(.Rows(i).Cells(3).Value & " Max : " & .Rows(i).Cells(6).Value & " ->" & MaxQtySig)
                                .Rows(i).Cells(6).Value = MaxQtySig
                            End If
                        Case Else

                    End Select
                Next
            End With

            ' The totals from every valid row reach SetRationQty, which sends only if they
            ' changed.
            SetRationQty(qty, maxQty, avgPrice, False)

            '檢查進場總量與策略總量
            DoubleCheckQty()
            ' Reset only after a full successful pass, so the next distinct failure gets logged.
            LastError = ""
        Catch ex As Exception
            ' A failure that repeats on every tick is logged once, until a tick succeeds again.
            If ex.Message <> LastError Then SaveLogs("訊號監控程序，" & ex.Message)
            LastError = ex.Message
        End Try
    End Sub

    '設定比例
    Public Sub SetRationQty(ByVal sQty As Short, ByVal sMaxQty As Short, ByVal sAvgPrice As Double, ByVal QtyUpDownChange As Boolean)
        '前值與後值相同時就不做更新
        If ((sQty <> CDbl(Label_StrategyQty.Text)) Or
            (sMaxQty <> CDbl(TB_StrategyMaxQty.Text)) Or
            QtyUpDownChange) Then
            ' The old quantity is captured before the label is overwritten, for the "old ->new"
            ' notice.
            Dim StrategyOldQty As Short = CShort(Label_StrategyQty.Text)
            Label_StrategyQty.Text = sQty
            TB_StrategyMaxQty.Text = sMaxQty

            Dim StrategyRation As Double = If(sMaxQty = 0, 0, Math.Round((sQty / sMaxQty) * 100, 1, MidpointRounding.AwayFromZero))            '以策略最大口數為主
            StrategyRation = CheckMaxQty(StrategyRation)
            Label_StrategyRation.Text = StrategyRation & "%"

            Circle_StrategyRation.Value = Math.Abs(StrategyRation)
            '計算帳戶比例
            Circle_AccoutRation.Value = Math.Abs(StrategyRation)   '帳號進場比例 = 策略進場比例
            Label_AccountRation.Text = Label_StrategyRation.Text
            Label_AccountQty.Text = Math.Round(StrategyRation * CDbl(UpDown_AccountMaxQty.Value) * 0.01, 0, MidpointRounding.AwayFromZero)

            ' Math.Round with no mode rounds half to even, so 104.5 becomes 104.
            LogAvgPrice = Math.Round(sAvgPrice, 0)

            If Btn_StartRun.Checked Then
                '下單訊號
                SendRequestNew()

                '顯示下單數量
                Setup.UserControlSetupNotice1.EnterName(TB_StrategyName.Text & "|" & StrategyOldQty & " ->" & sQty)
                ' Arms DoubleCheckQty, which resends once CheckOrderSeconds have passed.
                Timestamp = DateTime.Now

            End If
        End If
    End Sub

    '確認策略最大值
    Public Function CheckMaxQty(ByVal value As Double) As Double
        ' Values above 100 become 100, and values below -100 become -100.
        If value > 100 Or value < -100 Then 'error
            value = 100 * Math.Sign(value) '最大口數滿
            SaveLogs("進場總口數 > 策略總口數(輸出指標設定有誤)")
        End If
        Return value
    End Function

    '設定開關狀態
    Public Sub SetBtnStatus(ByVal sSwitch As Boolean)
        Btn_StartRun.Checked = sSwitch
        Btn_CloseRun.Checked = Not sSwitch
    End Sub

    '修改 訊號輪詢秒數
    Public Sub SetDetectionTime(ByVal value As Double)
        ' Converts seconds to milliseconds, so 1.5 becomes 1500; the next Timer_Runing tick
        ' applies it.
        DetectionTime = Format(value * 1000, 0)
    End Sub

    '檢查進場部位與策略部位是否相同
    Public Sub DoubleCheckQty()
        ' CDate("00:00") marks the check as disarmed. After the delay it resends once and disarms,
        ' so each SetRationQty send gets at most one recheck.
        If Timestamp <> CDate("00:00") Then
            If (DateTime.Now - Timestamp).TotalSeconds > CheckOrderSeconds Then
                Timestamp = CDate("00:00")
                SaveLogs("執行部位確認，再次傳送策略訊號")
                SendRequestNew()
            End If
        End If
    End Sub

    '取得文字檔內容
    Public Shared Function GV_GetNamedString(ByVal sStringVarName As String, ByVal sErrorCode As String) As String
        ' Reads the returned native pointer as an ANSI, null-terminated string.
        Return Marshal.PtrToStringAnsi(GetNamedString(sStringVarName, sErrorCode))
    End Function

    '設定開關
    Public Sub SetGVswitch(ByVal value As Boolean)
        GVswitch = value
    End Sub

    Public Sub SendRequest(ByVal sString As String)
        ' Empty strings are not sent; others go out under the same New訊號 and LoginID header that
        ' SendRequestNew uses.
        If sString <> "" Then
            websocket.Send("New訊號|" & LoginID & "|" & sString)
        End If
    End Sub

    '發送訊號
    Public Sub SendRequestNew()
        ' The payload after the header is date, time, strategy name, account quantity and rounded
        ' average price. The scaled account quantity is sent, not the strategy total.
        websocket.Send("New訊號|" & LoginID & "|" & Now.ToString("yyyy/MM/dd") & "," & Now.ToString("HH:mm:ss.fff") & "," & TB_StrategyName.Text & "," & Label_AccountQty.Text & "," & Math.Round(LogAvgPrice, 0))
    End Sub

    '要求關閉
    Public Sub SendCloseRequest(ByVal sString As String)
        If sString <> "" Then
            ' Sent as is, with no LoginID header.
            websocket.Send(sString)
        End If
    End Sub

    '取得清單
    Public Function GetSignalList() As String
        ' Rows are joined with pipes, and each row gives date, time, name, quantity and price; the
        ' max column is left out. An empty grid returns an empty string.
        Dim SiListStr As String = ""
        With DataGridView_Signal
            For i As Integer = 0 To .Rows.Count - 1
                SiListStr = SiListStr & If(i > 0, "|", "") &
                                            .Rows(i).Cells(1).Value & "," &
                                            .Rows(i).Cells(2).Value & "," &
                                            .Rows(i).Cells(3).Value & "," &
                                            .Rows(i).Cells(4).Value & "," &
                                            .Rows(i).Cells(5).Value
            Next
        End With
        Return SiListStr
    End Function

End Class
