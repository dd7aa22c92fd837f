<Order(2)>
Public Class ServerTests

    <Test>
    Public Sub ConnectionLostIsLoggedAndReconnected()
        Dim since As Integer = Harness.ServerCount()
        Harness.StopServer()
        Assert.That(Harness.WaitFor(Function() Harness.Logged("與Socket伺服器失去連線，10秒後執行連線")))
        Harness.StartServer()
        ' The restarted server's output joins the same line list, so since still applies. The 30 s
        ' wait covers the logged 10-second delay before the retry.
        Assert.That(Harness.WaitFor(Function() Harness.ServerSaw("< 訊號連線|", since), 30000), "no reconnect")
        Assert.That(Harness.Logged("執行連線..."))
        Harness.Pump(1000)
    End Sub

    <Test>
    Public Sub NewerVersionShowsBadgesAndNotes()
        Dim main = App.Forms.TallalioSignal
        Dim update = App.Forms.Setup.UserControlSetupUpdate1
        Try
            File.WriteAllLines(Harness.VersionFile, {"V2.00.00", "新功能一", "新功能二"})
            main.Timer_GetVersion.Start()
            Assert.That(Harness.WaitFor(Function() update.TB_Version.Text = "V2.00.00"))
            Assert.That(main.Guna2NotificationPaint2.Visible And App.Forms.Setup.Guna2NotificationPaint1.Visible)
            Assert.That(update.Btn_VersionUpdate.Text, [Is].EqualTo("有較新版本"))
            Assert.That(update.TB_VerString.Text, Does.Contain("新功能一").And.Contain("新功能二"))
        Finally
            ' The file is put back to V1.01.01 even when an assertion fails. The next version
            ' request must then clear the newer-version badge.
            File.WriteAllLines(Harness.VersionFile, {"V1.01.01", "note"})
        End Try
        main.Timer_GetVersion.Start()
        Assert.That(Harness.WaitFor(Function() update.Btn_VersionUpdate.Text = "目前為最新版本"))
        Assert.That(App.Forms.Setup.Guna2NotificationPaint1.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub AccountIdIsSentInMessages()
        Dim main = App.Forms.TallalioSignal
        Harness.ClickOn(main.ImgBtn_LoginID)
        Assert.That(App.Forms.Login.Visible And App.Forms.CTOpacityScreen.Visible)
        App.Forms.Login.TB_LoginID.Text = "U77"
        Harness.ClickOn(App.Forms.Login.Btn_Confirm)
        Assert.That(App.Forms.Login.Visible Or App.Forms.CTOpacityScreen.Visible, [Is].False)
        Dim since As Integer = Harness.ServerCount()
        main.SendRequestNew()
        Assert.That(Harness.WaitFor(Function() Harness.ServerSaw("< New訊號|U77|", since)))
        ' Clearing the ID keeps later messages starting with New訊號||, which SignalTests matches
        ' on.
        main.SetLoginID("")
    End Sub

End Class
