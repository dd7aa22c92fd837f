Imports System.Diagnostics

<Order(6)>
Public Class UpdateTests

    ' The update works on Application.StartupPath, so it runs in its own process (UpdateDriver) from a
    ' copy of the program's output folder.
    <Test>
    Public Sub OnlineUpdateBacksUpExeAndStartsUpdater()
        ' Four levels up from the test output folder is expected to reach the program's Debug
        ' build output.
        Dim output As String = Path.GetFullPath(Path.Combine(TestContext.CurrentContext.TestDirectory, "../../../../src/bin/Debug"))
        Dim copy As String = Path.Combine(Harness.Work, "install")
        For Each f As String In Directory.GetFiles(output, "*", SearchOption.AllDirectories)
            ' Dropping the output prefix and its separator keeps each file's relative path under
            ' the copy.
            Dim target As String = Path.Combine(copy, f.Substring(output.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            File.Copy(f, target)
        Next
        ' The assertions below read a dated log file and a backed-up exe from these folders.
        Directory.CreateDirectory(Path.Combine(copy, "Log"))
        Directory.CreateDirectory(Path.Combine(copy, "Backup"))
        Dim driver As String = GetType(UpdateTests).Assembly.Location
        ' The test assembly goes beside the program so mono runs UpdateDriver from inside the
        ' copy.
        File.Copy(driver, Path.Combine(copy, Path.GetFileName(driver)))

        ' Quoting keeps a path with spaces as one argument.
        Dim run As Process = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(copy, Path.GetFileName(driver)) & """") With {.UseShellExecute = False})
        ' WaitForExit returns False after 60 seconds, failing the test.
        Assert.That(run.WaitForExit(60000), "the program closes itself")
        Assert.That(File.Exists(Path.Combine(copy, "策略贏家CT上傳機.exe")), [Is].False)
        Assert.That(File.Exists(Path.Combine(copy, "Backup", "策略贏家CT上傳機.exe")))
        Assert.That(File.ReadAllText(Path.Combine(copy, "UpdateControl.txt")), [Is].EqualTo("GS"))
        Assert.That(File.ReadAllText(Path.Combine(copy, "Log", Now.ToString("yyyyMMdd"))), Does.Contain("執行線上更新......"))
        Dim report As String = Path.Combine(copy, "UpdateLog.txt")
        ' The updater runs as a separate process, so its report is polled for.
        Assert.That(Harness.WaitFor(Function() File.Exists(report)), "the updater ran")
        Assert.That(File.ReadAllText(report), Does.Contain("GS").And.Contain("策略贏家CT上傳機.exe"))
    End Sub

End Class

Module UpdateDriver

    Sub Main()
        App.Settings("ServerUrl") = "ws://127.0.0.1:9"
        App.Forms.TallalioSignal.Show()
        ' Lets the shown form handle pending messages before the update starts.
        Application.DoEvents()
        App.Forms.TallalioSignal.UpdateOnline()
    End Sub

End Module
