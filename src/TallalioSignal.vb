' Runs the main signal window: on load it builds the log tables, opens a WebSocket to the server
' URL in the settings, shows the Setup form, reads the INI file and disables the controls. Once
' the form is shown, it marks the program as running, records today's date, takes the detection
' time from Setup's slider and starts the memory-clearing timer. On closing it saves the INI file
' and exits the application. CloseForm is the shutdown path: it logs, saves the logs, closes Login
' and Setup, and then closes this form.
Imports System.Runtime.InteropServices
Imports WebSocket4Net
Imports System.ComponentModel
Imports Microsoft.VisualBasic.FileIO


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TallalioSignal
    Inherits System.Windows.Forms.Form

    Dim websocket As WebSocket = Nothing
    Dim strSendText As String = String.Empty
    Dim ConnectStatus As Boolean = False
    Dim ConnectArray As New ArrayList
    Dim LoginID As String = ""
    Dim DetectionTime As Double = 0
    Dim GoAction As Boolean = False
    Dim LogAvgPrice As Double = 0
    Dim GVswitch As Boolean = False
    Dim Timestamp As Date = "00:00"
    Dim CheckOrderSeconds As Int16 = 3
    Dim vScrollHelper1 As Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper
    Dim vScrollHelper2 As Guna.UI2.WinForms.Helpers.DataGridViewScrollHelper
    Dim ShownStatus As Boolean = False
    Dim dt_Log As DataTable
    Dim dt_Log2 As DataTable
    Dim TodayDate As Date

    Private components As System.ComponentModel.IContainer

    '----------移動檔案
    Declare Function MoveFile Lib "kernel32" Alias "MoveFileA" (ByVal lpExistingFileName As String, ByVal lpNewFileName As String) As Long
    '元件最佳化
    <DllImport("kernel32.dll", EntryPoint:="SetProcessWorkingSetSize")>
    Public Shared Function SetProcessWorkingSetSize(process As IntPtr, minSize As Int32, maxSize As Int32) As Int32
    End Function

    '全局變數
    <DllImport("C:\Program Files\TS Support\MultiCharts64\GlobalVariable.dll", EntryPoint:="GV_SetNamedString")>
    Public Shared Function GV_SetNamedString(ByVal sStringVarName As String, ByVal sVal As String) As Int32
    End Function
    ''' <summary>
    ''' Returns a pointer rather than a String, so the caller must marshal the result into managed
    ''' text before using it.
    ''' </summary>
    <DllImport("C:\Program Files\TS Support\MultiCharts64\GlobalVariable.dll", EntryPoint:="GV_GetNamedString")>
    Private Shared Function GetNamedString(ByVal sStringVarName As String, ByVal sErrorCode As String) As IntPtr
    End Function

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub TallalioSignal_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        SetCreateLogTable()

        '建立伺服器連線
        websocket = New WebSocket(My.Settings.ServerUrl)
        ' The handlers are attached before Open so that events raised once the connection starts,
        ' such as Opened or Error, reach this form.
        AddHandler websocket.MessageReceived, AddressOf Websocket_MessageReceived
        AddHandler websocket.Opened, AddressOf Websocket_Opened
        AddHandler websocket.Closed, AddressOf Websocket_Closed
        AddHandler websocket.Error, AddressOf Websocket_Error
        websocket.Open()

        '設置自定義Buffer
        SetDoubleBuffered()

        'DataGridViewX 滾軸 Bar
        SetScrollBar()

        'MULTICHARTS 啟動參數
        Setup.Show()

        '讀取 INI
        GetINI()

        '設置控制項狀態
        SetEnableStatus(False)
    End Sub

    ''' <summary>
    ''' Shown fires after Load, so Setup has already been shown and its slider value can be read
    ''' here.
    ''' </summary>
    Private Sub TallalioSignal_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        '程式是否開始執行
        GoAction = True

        '記錄今日日期
        TodayDate = Now()

        '檢測時間設定
        SetDetectionTime(Setup.UserControlSetupSetup1.Track_DetectionTime.Value)

        Timer_ClearMemory.Start()

    End Sub

    Private Sub TallalioSignal_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub TallalioSignal_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Mono's Application.Exit raises this again for the form that is already closing; that
        ' nested call is skipped, as .NET skips a second Exit.
        If e.CloseReason = CloseReason.ApplicationExitCall Then Exit Sub
        ' If saving or exiting throws, the catch ends the process with the current exit code
        ' instead of leaving it running.
        Try
            '存設定值
            SetINI()

            Application.Exit()

        Catch ex As Exception
            Environment.Exit(Environment.ExitCode)
        End Try
    End Sub

    Private Sub Btn_Close2_Click(sender As Object, e As EventArgs) Handles Btn_Close2.Click
        SetOpacityScreen()

        With CTExit
            ' This centres the dialog horizontally over this form: with Left 100, Width 800 and a
            ' dialog 400 wide, the dialog's Left is 100 + (800 − 400) / 2 = 300.
            .Left = Me.Left + (Me.Width - .Width) / 2
            .Top = Me.Top + (Me.Height - .Height) / 2
            ' The dialog is then moved 50 pixels below the vertical centre.
            .Top += 50

            .Opacity = 0.96
            .TopMost = True
            .Show()
        End With

    End Sub

    '關閉程式並儲存相關資料
    Public Sub CloseForm()

        ' The message is written before Log_Save so that the closing entry is included in the
        ' saved log.
        SaveLogs("關閉程式......")

        Log_Save()

        Login.Close()
        Setup.Close()
        ' Closing this form raises FormClosing, which saves the INI file and exits the
        ' application.
        Me.Close()
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Adding this window class style gives the borderless form a system drop shadow.
            Const CS_DROPSHADOW As Int32 = &H20000
            cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            Return cp
        End Get
    End Property

End Class
