' Runs the refresh of the signal grid from per-signal text files, keeps a daily log in a DataTable
' saved as XML, and handles the version check and online update for the form. RunSignal_Reset
' reads one file per grid row, updates changed cells, and passes the totals to SetRationQty. Every
' log entry goes through SaveLogs, which first calls Log_Save_OverToday so a new day starts a
' fresh table. The date picker switches the log grid between the live table (dt_Log) and a copy
' loaded from a saved day (dt_Log2). A version request is sent over the websocket once the timer
' first ticks, and SetVersion parses the reply.
Imports WebSocket4Net
Partial Public Class TallalioSignal
    Inherits System.Windows.Forms.Form

    '為 Windows Form 設計工具的必要項

    Public Function GetSignalRow(Name As String) As Int16
        ' Stays -1 when no row's name cell (column 3) equals Name. Otherwise it is the index of
        ' the first matching row.
        GetSignalRow = -1
        With DataGridView_Signal
            For x = 0 To .Rows.Count - 1
                If .Rows(x).Cells(3).Value = Name Then
                    GetSignalRow = x
                    Exit For
                End If
            Next
        End With
    End Function
    Public Function AreIntegers(value1 As String, value2 As String, value3 As String) As Boolean
        Dim x1, x2, x3 As Int16
        ' And (not AndAlso) runs all three parses even after one fails. The result is True only if
        ' every value parses.
        Return Integer.TryParse(value1, x1) And Integer.TryParse(value2, x2) And Integer.TryParse(value3, x3)
    End Function
    Private Sub ImgBtn_Setup_Click(sender As Object, e As EventArgs) Handles ImgBtn_Refresh.Click, ImgBtn_Setup.Click, ImgBtn_LoginID.Click
        Dim tImg As Guna.UI2.WinForms.Guna2ImageButton
        tImg = sender
        ' Covers the form with the overlay before either dialog opens.
        SetOpacityScreen()
        Select Case tImg.Name
            Case "ImgBtn_Setup"
                With Setup
                    ' Centers the dialog on this form: a form 800 wide with a dialog 400 wide puts
                    ' it 200 in from the form's left edge.
                    .Left = Me.Left + (Me.Width - .Width) / 2
                    .Top = Me.Top + (Me.Height - .Height) / 2
                    .Opacity = 0.96
                    .TopMost = True
                    .Show()
                End With
            Case "ImgBtn_LoginID"
                With Login
                    .Left = Me.Left + (Me.Width - .Width) / 2
                    .Top = Me.Top + (Me.Height - .Height) / 2
                    .Opacity = 0.96
                    .TopMost = True
                    ' Turning TopMost on and then off leaves Login not topmost once shown.
                    .TopMost = False
                    .Show()
                End With
        End Select
    End Sub
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        RunSignal_Reset()
        ' In the OFF state the log entry notes that no signal is sent.
        Dim SendText As String = If(Btn_StartRun.Checked, " 傳送策略 : " & TB_StrategyName.Text & " / 部位 : " & Label_AccountQty.Text & " / 均價 : " & LogAvgPrice, "OFF狀態不傳送訊號")
        SaveLogs("手動更新完畢，" & SendText)
    End Sub
    Public Sub RunSignal_Reset() 'On or Off Reset
        Try
            Dim sPath As String = Setup.UserControlSetupConnect1.TB_SignalPath.Text
            ' With no signal folder set, nothing is read and the grid and totals stay as they are.
            If sPath = "" Then
                Exit Sub
            End If

            Dim t_StrategyQty As Int16 = 0
            ' These totals add up over all rows whose file is well formed and go to SetRationQty
            ' at the end.
            Dim t_StrategyMaxQty As Int16 = 0 '最後出來的倍數
            Dim t_AvgPrice As Double = 0
            Dim t_PriceCount As Int16 = 0

            With DataGridView_Signal
                For x = 0 To .Rows.Count - 1
                    ' Each row's file is the folder path plus the row's name (column 3) plus
                    ' ".txt". A missing file throws, which ends the loop and skips SetRationQty.
                    Dim myString = My.Computer.FileSystem.ReadAllText(sPath & .Rows(x).Cells(3).Value & ".txt")
                    ' A valid file has exactly four comma-separated fields: a nonempty first field
                    ' and three integers. "A,2,100,3" gives quantity 2, price 100 and max quantity
                    ' 3.
                    Select Case myString.Split(",").Count = 4 AndAlso myString.Split(",")(0) <> "" AndAlso AreIntegers(myString.Split(",")(1), myString.Split(",")(2), myString.Split(",")(3))
                        Case True
                            'get Information
                            Dim t_Qty As Int16 = myString.Split(",")(1)
                            Dim t_Price As Int16 = myString.Split(",")(2)
                            Dim t_MaxQty As Int16 = myString.Split(",")(3)

                            'Save Information ================================================================
                            t_StrategyQty += t_Qty
                            ' Quantity and max quantity sum over every valid row, zero prices
                            ' included.
                            t_StrategyMaxQty += t_MaxQty
                            If t_Price <> 0 Then
                                ' Zero prices are skipped. The running value is the mean of the
                                ' nonzero prices so far: 100, 200, 300 gives 100, then 150, then 200.
                                t_PriceCount += 1
                                t_AvgPrice += (t_Price - t_AvgPrice) / t_PriceCount
                            End If

                            ' 系統庫存 =======================================================================
                            If .Rows(x).Cells(4).Value <> t_Qty Then
                                ' Date, time and price (columns 1, 2, 5) are refreshed only when
                                ' the quantity in column 4 changes. A new price alone does not
                                ' update them.
                                SaveLogs("更新訊號-" & .Rows(x).Cells(3).Value & " 部位 : " & .Rows(x).Cells(4).Value & " ->" & t_Qty & "  價格 : " & .Rows(x).Cells(5).Value & " ->" & t_Price)
                                .Rows(x).Cells(1).Value = Now.ToString("yyyy/MM/dd")
                                .Rows(x).Cells(2).Value = Now.ToString("HH:mm:ss.fff")
                                .Rows(x).Cells(4).Value = t_Qty
                                .Rows(x).Cells(5).Value = t_Price
                            End If

                            'Max Qty ==========================================================================
                            If .Rows(x).Cells(6).Value <> t_MaxQty Then
                                ' Max quantity (column 6) is compared and updated on its own,
                                ' without touching the timestamp.
                                SaveLogs("更新訊號-" & .Rows(x).Cells(3).Value & " Max : " & .Rows(x).Cells(6).Value & " --->" & t_MaxQty)
                                .Rows(x).Cells(6).Value = t_MaxQty
                            End If
                        Case Else
                            ' A malformed file is reported by its 1-based row number and left out
                            ' of the totals. The loop goes on to the next row.
                            Setup.UserControlSetupNotice1.ReturnErrorMs("更新訊號-第【" & x + 1 & "】筆上傳檔案格式錯誤")
                    End Select
                Next
            End With
            SetRationQty(t_StrategyQty, t_StrategyMaxQty, t_AvgPrice, False)
        Catch ex As Exception
            ' Errors are logged instead of raised, so a failed refresh leaves earlier grid edits
            ' in place.
            SaveLogs("刷新程序，" & ex.Message)
        End Try
    End Sub
    Private Sub UpDown_AccountMaxQty_ValueChanged(sender As Object, e As EventArgs) Handles UpDown_AccountMaxQty.ValueChanged 'AcountMaxR
        ' GoAction gates this handler, so changes made while it is False do not recalculate.
        If GoAction = True Then
            ' Caps the account maximum at the strategy maximum before recalculating with the flag
            ' set to True.
            If UpDown_AccountMaxQty.Value > TB_StrategyMaxQty.Text Then
                UpDown_AccountMaxQty.Value = TB_StrategyMaxQty.Text
            End If
            SetRationQty(Label_StrategyQty.Text, TB_StrategyMaxQty.Text, LogAvgPrice, True)
        End If
    End Sub
    Private Sub Btn_UpDow2_Click(sender As Object, e As EventArgs) Handles Btn_UpDow2.Click
        ' Checked collapses the panel to 109 pixels. Unchecked expands it to 345.
        Guna2Panel1.Height = If(Btn_UpDow2.Checked, 109, 345)
    End Sub
    Public Sub SetCreateLogTable()
        Try
            dt_Log = New DataTable("Log")
            dt_Log2 = New DataTable("Log")
            With dt_Log
                .Columns.Add("日期", Type.GetType("System.String"))
                .Columns.Add("時間", Type.GetType("System.String"))
                .Columns.Add("類別", Type.GetType("System.String"))
                .Columns.Add("訊息", Type.GetType("System.String"))
            End With
            ' dt_Log is still empty here, so the copy gives dt_Log2 the same four columns with no
            ' rows.
            dt_Log2 = dt_Log.Copy
            ' Today's log file is named by the yyyyMMdd date with no extension. If it exists, its
            ' rows are reloaded so the day's log continues.
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "/Log/" & Now.ToString("yyyyMMdd")) Then
                dt_Log.ReadXml(Application.StartupPath & "/Log/" & Now.ToString("yyyyMMdd"))
            End If
            Me.BindingSource_Log.DataSource = dt_Log
            DPk_SearchDate.Value = Now
        Catch ex As Exception

        End Try
    End Sub
    Public Sub SaveLogs(sText As String)
        Try
            ' Runs the day-change check before adding a row, so an entry never lands in the
            ' previous day's table.
            Log_Save_OverToday()
            Dim mRow = dt_Log.NewRow

            mRow("日期") = Now.ToString("yyyy/MM/dd")
            mRow("時間") = Now.ToString("HH:mm:ss.fff")
            ' The 類別 column is left unset.
            mRow("訊息") = sText
            dt_Log.Rows.Add(mRow)

            ' Keeps the newest entry in view.
            SetSelectLast()
        Catch ex As Exception
        End Try
    End Sub
    Public Sub Log_Save_OverToday()
        ' TodayDate holds the date of the last check, so this block runs once per calendar day.
        If TodayDate <> CDate(Now.ToString("yyyy/MM/dd")) Then
            'Save 
            Dim OldRows() As DataRow = dt_Log.Select("日期<'" & Now.ToString("yyyy/MM/dd") & "'")  '當天所有資料
            ' The whole table is written under the day of its first row dated before today, but
            ' only if it holds such rows. Otherwise the table is kept and not cleared.
            If OldRows.Length > 0 Then
                ' Removing the slashes gives the yyyyMMdd file name that SetCreateLogTable and
                ' SetSearchLog read.
                dt_Log.WriteXml(Application.StartupPath & "/Log/" & Replace(OldRows(0)("日期"), "/", ""))
                dt_Log.Clear()
            End If
            DPk_SearchDate.Value = Now
            TodayDate = CDate(Now.ToString("yyyy/MM/dd"))
        End If
    End Sub
    Public Sub SetSelectLast()
        With DataGridView_Logs
            .ClearSelection()
            ' Clearing CurrentCell first lets the last row become current even if it was already
            ' selected.
            .CurrentCell = Nothing
            If .Rows.Count > 0 Then
                .CurrentCell = .Rows(.Rows.Count - 1).Cells(0)
            End If
        End With
    End Sub
    Public Sub Log_Save()
        Try
            Dim TodayRows() As DataRow = dt_Log.Select("日期='" & Now.ToString("yyyy/MM/dd") & "'")  '當天所有資料
            ' The whole table is written to today's file, but only when it holds at least one row
            ' for today.
            If TodayRows.Length > 0 Then
                dt_Log.WriteXml(Application.StartupPath & "/Log/" & Now.ToString("yyyyMMdd"))
            End If
        Catch ex As Exception

        End Try
    End Sub
    Public Function GetDate() As String
        Return Format(DateTime.Now, "yyyyMMdd")
    End Function
    Private Sub DPk_SearchDate_ValueChanged(sender As Object, e As EventArgs) Handles DPk_SearchDate.ValueChanged
        If GoAction = False Then Exit Sub
        ' Any date other than today loads that day's saved file. Today switches back to the live
        ' table.
        If DPk_SearchDate.Value.ToString("yyyyMMdd") <> Now.ToString("yyyyMMdd") Then
            SetSearchLog(DPk_SearchDate.Value.ToString("yyyyMMdd"))
        Else
            SetLogNormal()
        End If
    End Sub
    Public Sub SetSearchLog(sDate As String)
        ' Cleared first, so a date with no file shows an empty grid instead of the previous
        ' search.
        dt_Log2.Clear()
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "/Log/" & sDate) Then
            dt_Log2.ReadXml(Application.StartupPath & "/Log/" & sDate)
        End If
        Me.BindingSource_Log_Filter.DataSource = dt_Log2
        DataGridView_Logs.DataSource = Me.BindingSource_Log_Filter
    End Sub
    Public Sub SetLogNormal()
        DataGridView_Logs.DataSource = Me.BindingSource_Log
    End Sub
    Private Sub ImgBtn_UserID_Click(sender As Object, e As EventArgs) Handles ImgBtn_LoginID.Click
        Login.Show()
    End Sub

    Private Sub Timer_GetVersion_Tick(sender As Object, e As EventArgs) Handles Timer_GetVersion.Tick
        ' Stops before sending, so the version request goes out only once per Start.
        Timer_GetVersion.Stop()
        websocket.Send("訊號版本|")
    End Sub
    Public Sub SetVersion(myString As String)
        ' Expects '|'-separated text with the version in field 1. The notice shows only when it
        ' differs from the running version.
        SetVerNotice(Label_Version.Text <> myString.Split("|")(1))

        With Setup.UserControlSetupUpdate1
            .TB_Version.Text = myString.Split("|")(1)
            .TB_VerString.Text = ""
            ' Fields 2 onward become note lines: "X|1.2|a|b" fills the notes with "a" and "b",
            ' each followed by a line break.
            For x = 2 To myString.Split("|").Count - 1
                .TB_VerString.Text += myString.Split("|")(x) & vbCrLf
            Next
        End With
    End Sub
    Public Sub SetVerNotice(sSwitch As Boolean)
        Guna2NotificationPaint2.Visible = sSwitch
        Setup.Guna2NotificationPaint1.Visible = sSwitch
        Setup.UserControlSetupUpdate1.Btn_VersionUpdate.Text = If(sSwitch, "有較新版本", "目前為最新版本")
        ' The outcome is also logged.
        SaveLogs(If(sSwitch, "有較新版本", "目前為最新版本"))
    End Sub
    Public Sub UpdateOnline()
        Try
            SaveLogs("執行線上更新......")
            ' Writes the log to disk before the form closes, so this session's entries are kept.
            Log_Save()
            Setup.UserControlSetupNotice1.Set_CT_Notice("更新", "更新登出")
            ' Overwrites UpdateControl.txt with "GS" before the updater starts.
            My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\UpdateControl.txt", "GS", False)
            Dim sourceFileName As String = Application.StartupPath & "\" & "策略贏家CT上傳機.exe"
            Dim destFileName As String = Application.StartupPath & "\Backup\" & "策略贏家CT上傳機.exe"
            ' Moves the executable into the Backup folder before the updater runs.
            MoveFile(sourceFileName, destFileName)
            Me.Hide()
            Process.Start(Application.StartupPath & "\CTwinnerUpdate.exe")
            Me.Close()
        Catch ex As Exception
            ' On failure the error is logged and the form stays open.
            SaveLogs("線上更新程序失敗" & ex.Message)
        End Try
    End Sub
    Public Sub SetOpacityScreen()
        With CTOpacityScreen
            ' Sizes and places the overlay over the form's current bounds.
            .Width = Me.Width
            .Height = Me.Height
            .Top = Me.Top
            .Left = Me.Left
            .Show()
        End With
    End Sub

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
End Class
