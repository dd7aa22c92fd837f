Imports System.Diagnostics
Imports System.Reflection

' Shared set-up: the tests' own user-settings, log and global-variable folders, the signal-server
' stand-in on 127.0.0.1:18080 (App.config points ServerUrl there), and the program's main form,
' shown as the program shows it.
<SetUpFixture>
Public Class Harness
    Public Shared Work As String
    Public Shared VersionFile As String
    Public Shared LogFolder As String
    Private Shared CreatedLog As Boolean
    Private Shared Server As Process
    Private Shared ReadOnly ServerLines As New List(Of String)

    <OneTimeSetUp>
    Public Sub Start()
        Work = Path.Combine(Path.GetTempPath(), "belrovex-tests-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(Work, "data"))
        Environment.SetEnvironmentVariable("GV_STORE", Path.Combine(Work, "gv"))
        Directory.CreateDirectory(Path.Combine(Work, "gv"))
        ' The log goes beside the entry program, here the test host.
        LogFolder = Path.Combine(Application.StartupPath, "Log")
        CreatedLog = Not Directory.Exists(LogFolder)
        Directory.CreateDirectory(LogFolder)
        VersionFile = Path.Combine(Work, "version.txt")
        File.WriteAllLines(VersionFile, {"V1.01.01", "note"})
        StartServer()
        ' The test host does not read this project's App.config, so the address is set here, before
        ' the form opens its socket.
        App.Settings("ServerUrl") = "ws://127.0.0.1:18080"
        App.Forms.TallalioSignal.Show()
        Pump(500)
        Assert.That(WaitFor(Function() ServerSaw("訊號連線||False|")), "no connection to the server ")
        Pump(3000)
    End Sub

    <OneTimeTearDown>
    Public Sub [Stop]()
        StopServer()
        If CreatedLog Then Directory.Delete(LogFolder, True)
    End Sub

    Public Shared Sub StartServer()
        Dim dll As String = Path.GetFullPath(Path.Combine(TestContext.CurrentContext.TestDirectory, "../../../../stubs/SignalServer/bin/Debug/net10.0/SignalServer.dll"))
        Dim info As New ProcessStartInfo("dotnet", """" & dll & """ 18080 """ & VersionFile & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        Server = Process.Start(info)
        AddHandler Server.OutputDataReceived, Sub(s, e)
                                                  SyncLock ServerLines
                                                      If e.Data IsNot Nothing Then ServerLines.Add(e.Data)
                                                  End SyncLock
                                              End Sub
        Server.BeginOutputReadLine()
        Assert.That(WaitFor(Function() ServerSaw("listening on")), "the server did not start")
    End Sub

    Public Shared Sub StopServer()
        If Server IsNot Nothing AndAlso Not Server.HasExited Then
            Server.Kill()
            Server.WaitForExit()
        End If
    End Sub

    ' Lines the server printed as received ("< message"), since the given count.
    Public Shared Function ServerReceived(Optional since As Integer = 0) As List(Of String)
        SyncLock ServerLines
            Return ServerLines.Skip(since).Where(Function(l) l.Contains(" < ")).Select(Function(l) l.Substring(l.IndexOf(" < ") + 3)).ToList()
        End SyncLock
    End Function

    Public Shared Function ServerCount() As Integer
        SyncLock ServerLines
            Return ServerLines.Count
        End SyncLock
    End Function

    Public Shared Function ServerSaw(text As String, Optional since As Integer = 0) As Boolean
        SyncLock ServerLines
            Return ServerLines.Skip(since).Any(Function(l) l.Contains(text))
        End SyncLock
    End Function

    ' Runs the form's message loop for a while, so timers and socket events are handled.
    Public Shared Sub Pump(ms As Integer)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Public Shared Function WaitFor(condition As Func(Of Boolean), Optional ms As Integer = 20000) As Boolean
        Dim sw As Stopwatch = Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < ms
            If condition() Then Return True
            Pump(50)
        End While
        Return condition()
    End Function

    ' A click as the user makes it: the control's own OnClick, which raises Click.
    Public Shared Sub ClickOn(control As Control)
        control.GetType().GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
        Pump(100)
    End Sub

    Public Shared Function Logged(text As String) As Boolean
        Return LogMessages().Any(Function(m) m.Contains(text))
    End Function

    Public Shared Function LogMessages() As List(Of String)
        Dim table As DataTable = App.Forms.TallalioSignal.BindingSource_Log.DataSource
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("訊息"))).ToList()
    End Function

    ' A signal folder with one file per strategy (name,qty,avgprice,max), hooked up through Setup's 儲存.
    Public Shared Function HookUp(ParamArray files As String()) As String
        Dim folder As String = Path.Combine(Work, "signals-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        For Each line As String In files
            File.WriteAllText(Path.Combine(folder, line.Split(","c)(0) & ".txt"), line)
        Next
        App.Forms.Setup.UserControlSetupConnect1.TB_SignalPath.Text = folder & "/"
        ClickOn(App.Forms.Setup.UserControlSetupConnect1.Btn_Save)
        Return folder
    End Function
End Class
