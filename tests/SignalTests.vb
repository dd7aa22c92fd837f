''' <summary>
''' Drives the signal path end to end. Harness.HookUp writes one name,qty,avgprice,max file per
''' strategy and saves the folder. The main form totals the quantities and maxima into ratios and
''' account lots, and while sending is on, each change reaches the server as New訊號 with strategy,
''' lots and average. TurnOn sets the account maximum and the GV switch and confirms the warning.
''' TearDown turns sending off and the switch back on, so each test starts off. Messages are matched
''' with the empty login ID that ServerTests leaves and the strategy name A01.
''' </summary>
<Order(3)>
Public Class SignalTests

    Private ReadOnly Property Main As BelroVex.TallalioSignal
        Get
            Return App.Forms.TallalioSignal
        End Get
    End Property

    <TearDown>
    Public Sub TurnOff()
        If Main.Btn_StartRun.Checked Then Harness.ClickOn(Main.Btn_CloseRun)
        App.Forms.Setup.UserControlSetupSetup1.Switch_GVdll.Checked = True
    End Sub

    ''' <summary>
    ''' With gv False the run reads the hooked-up folder. The start button only shows CTWarning, and
    ''' the run timer must start once its Confirm is clicked.
    ''' </summary>
    Private Sub TurnOn(accountMax As Integer, gv As Boolean)
        App.Forms.Setup.UserControlSetupSetup1.Switch_GVdll.Checked = gv
        Main.UpDown_AccountMaxQty.Value = accountMax
        Harness.ClickOn(Main.Btn_StartRun)
        Assert.That(App.Forms.CTWarning.Visible, "the confirmation is shown")
        Harness.ClickOn(App.Forms.CTWarning.Btn_Confirm)
        Assert.That(Main.Btn_StartRun.Checked And Main.Timer_Runing.Enabled)
    End Sub

    <Test>
    Public Sub HookUpListsValidFilesWithTotalsAndDropsGoneFiles()
        ' C's quantity x cannot be read, so only A and B are listed: 2+1 = 3 lots of a 4+4 = 8
        ' maximum, and 3/8 = 37.5%. Saving again after B.txt is deleted leaves A alone with 2
        ' lots.
        Dim folder As String = Harness.HookUp("A,2,100,4", "B,1,200,4", "C,x,1,1")
        With Main
            Assert.That(.DataGridView_Signal.Rows.Count, [Is].EqualTo(2), "the bad file is skipped")
            Assert.That(.Label_StrategyQty.Text, [Is].EqualTo("3"))
            Assert.That(.TB_StrategyMaxQty.Text, [Is].EqualTo("8"))
            Assert.That(.Label_StrategyRation.Text, [Is].EqualTo("37.5%"))
            Assert.That(App.Forms.Setup.Visible, [Is].False)
            Assert.That(Harness.Logged("訊號串接完畢"))

            File.Delete(Path.Combine(folder, "B.txt"))
            Harness.ClickOn(App.Forms.Setup.UserControlSetupConnect1.Btn_Save)
            Assert.That(.DataGridView_Signal.Rows.Count, [Is].EqualTo(1))
            ' Cell 3 holds the strategy name, cell 4 the quantity and cell 6 the maximum.
            Assert.That(.DataGridView_Signal.Rows(0).Cells(3).Value, [Is].EqualTo("A"))
            Assert.That(.Label_StrategyQty.Text, [Is].EqualTo("2"))
        End With
    End Sub

    <Test>
    Public Sub OnSendsFirstSignalAndOffSendsClose()
        Harness.HookUp("A,2,100,4", "B,1,200,4", "C,1,300,4")
        Dim since As Integer = Harness.ServerCount()
        TurnOn(4, False)
        ' 33.3% of 4 lots is 1.33, sent as 1; the average of 100, 200 and 300 is 200.
        Assert.That(Harness.WaitFor(Function() Harness.ServerReceived(since).Any(Function(m) m.StartsWith("New訊號||") And m.EndsWith(",A01,1,200"))))
        ' Turning off must both send 訊號關閉 and stop Timer_Runing.
        Harness.ClickOn(Main.Btn_CloseRun)
        Assert.That(Harness.WaitFor(Function() Harness.ServerReceived(since).Contains("訊號關閉")))
        Assert.That(Main.Timer_Runing.Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub CheckRunRefusesEmptyOrZeroInputs()
        ' CheckRun must refuse, in turn, a zero account maximum, an empty strategy name and blank
        ' maximum text. Each refusal is logged, CTWarning is never shown and the start button
        ' stays unchecked.
        Harness.HookUp("A,2,100,4")
        With Main
            .UpDown_AccountMaxQty.Value = 0
            Harness.ClickOn(.Btn_StartRun)
            Assert.That(Harness.Logged("部位最大口數不能為0"))
            .UpDown_AccountMaxQty.Value = 2
            .TB_StrategyName.Text = ""
            Harness.ClickOn(.Btn_StartRun)
            Assert.That(Harness.Logged("策略名稱不可空格"))
            .TB_StrategyName.Text = "A01"
            ' Blank up-down text is checked separately from a value of 0, by calling CheckRun
            ' directly. The text is then set back to 2.
            .UpDown_AccountMaxQty.Text = ""
            Assert.That(.CheckRun(), [Is].False)
            Assert.That(Harness.Logged("部位最大口數不可空格"))
            Assert.That(App.Forms.CTWarning.Visible, [Is].False)
            Assert.That(.Btn_StartRun.Checked, [Is].False)
            .UpDown_AccountMaxQty.Text = "2"
        End With
    End Sub

    <Test>
    Public Sub FileChangeWhileOnIsSentNotedAndResentOnce()
        Dim folder As String = Harness.HookUp("A,2,100,4", "B,1,200,4", "C,1,300,4")
        TurnOn(4, False)
        ' The pump lets the messages from turning on go out before since is taken, so only the
        ' file change is counted.
        Harness.Pump(500)
        Dim since As Integer = Harness.ServerCount()
        File.WriteAllText(Path.Combine(folder, "A.txt"), "A,5,120,4")
        ' 7 of 12 lots: 58.3% of 4 is 2.33, sent as 2; the average of 120, 200 and 300 is 207.
        Assert.That(Harness.WaitFor(Function() Main.DataGridView_Signal.Rows.Cast(Of DataGridViewRow).Any(Function(r) r.Cells(3).Value = "A" And r.Cells(4).Value = 5)))
        Assert.That(Main.Label_StrategyRation.Text, [Is].EqualTo("58.3%"))
        ' Exactly two copies are expected: the send on the change, then one resend after the
        ' position check. The notice grid must record the total going from 4 to 7.
        Assert.That(Harness.WaitFor(Function() Harness.ServerReceived(since).Where(Function(m) m.EndsWith(",A01,2,207")).Count() = 2, 10000), "sent, then resent once")
        Assert.That(Harness.Logged("執行部位確認，再次傳送策略訊號"))
        Assert.That(App.Forms.Setup.UserControlSetupNotice1.DataGridView_Notice.Rows.Cast(Of DataGridViewRow).Any(Function(r) r.Cells(2).Value.ToString().Contains("4 ->7")))
    End Sub

    <Test>
    Public Sub MissingOrMalformedFileWhileOn()
        Dim folder As String = Harness.HookUp("A,2,100,4")
        TurnOn(4, False)
        File.Delete(Path.Combine(folder, "A.txt"))
        ' A missing file while on must only be logged. Rewriting it with three fields, with no
        ' max, is malformed: sending must turn off, 訊號關閉 must reach the server, and a notice must
        ' name entry 1.
        Assert.That(Harness.WaitFor(Function() Harness.Logged("訊號監控程序，")), "a file that cannot be read is logged")
        Dim since As Integer = Harness.ServerCount()
        File.WriteAllText(Path.Combine(folder, "A.txt"), "A,2,100")
        Assert.That(Harness.WaitFor(Function() Not Main.Btn_StartRun.Checked))
        Assert.That(Harness.WaitFor(Function() Harness.ServerReceived(since).Contains("訊號關閉")))
        Assert.That(App.Forms.Setup.UserControlSetupNotice1.DataGridView_Notice.Rows.Cast(Of DataGridViewRow).Any(Function(r) r.Cells(2).Value = "第【1】筆上傳檔案格式錯誤，關閉上傳"))
    End Sub

    ''' <summary>
    ''' GV_STORE, set by Harness, is the store folder, with one file per strategy and no extension.
    ''' Clicking the switch, which TurnOn left off, moves the running check onto the store.
    ''' </summary>
    <Test>
    Public Sub GlobalVariableModeReadsTheStore()
        Dim store As String = Environment.GetEnvironmentVariable("GV_STORE")
        File.WriteAllText(Path.Combine(store, "A"), "A,2,100,4")
        File.WriteAllText(Path.Combine(store, "B"), "B,1,200,4")
        Harness.HookUp("A,2,100,4", "B,1,200,4")
        TurnOn(4, False)
        Harness.ClickOn(App.Forms.Setup.UserControlSetupSetup1.Switch_GVdll)
        Dim since As Integer = Harness.ServerCount()
        ' B becomes 3 lots, so 2+3 = 5 of 8 gives 62.5%, and the average of 100 and 300 is 200.
        ' Deleting B afterwards leaves an empty value.
        File.WriteAllText(Path.Combine(store, "B"), "B,3,300,4")
        Assert.That(Harness.WaitFor(Function() Main.Label_StrategyQty.Text = "5"))
        Assert.That(Harness.WaitFor(Function() Harness.ServerReceived(since).Any(Function(m) m.EndsWith(",A01,3,200"))), "62.5% of 4 is 2.5, sent as 3")
        File.Delete(Path.Combine(store, "B"))
        Assert.That(Harness.WaitFor(Function() Not Main.Btn_StartRun.Checked), "an empty value turns sending off")
    End Sub

    <Test>
    Public Sub ManualRefreshRereadsFiles()
        Dim folder As String = Harness.HookUp("A,2,100,4")
        File.WriteAllText(Path.Combine(folder, "A.txt"), "A,3,100,6")
        Harness.ClickOn(Main.Btn_Reset)
        Assert.That(Main.DataGridView_Signal.Rows(0).Cells(4).Value, [Is].EqualTo(3))
        Assert.That(Main.DataGridView_Signal.Rows(0).Cells(6).Value, [Is].EqualTo(6))
        Assert.That(Harness.Logged("手動更新完畢，OFF狀態不傳送訊號"))
    End Sub

    <Test>
    Public Sub AccountMaxIsCappedAtStrategyMax()
        Harness.HookUp("A,2,100,4", "B,1,200,4")
        ' The account maximum is held to the strategy total of 4+4 = 8, and the account lots
        ' follow each new maximum.
        Main.UpDown_AccountMaxQty.Value = 20
        Assert.That(Main.UpDown_AccountMaxQty.Value, [Is].EqualTo(8))
        ' 37.5% of 8 is 3.
        Assert.That(Main.Label_AccountQty.Text, [Is].EqualTo("3"))
        Main.UpDown_AccountMaxQty.Value = 4
        Assert.That(Main.Label_AccountQty.Text, [Is].EqualTo("2"), "37.5% of the new max 4 is 1.5")
    End Sub

    <Test>
    Public Sub RatioRoundingAndMaxCheck()
        With Main
            ' A strategy maximum of 100 is set first, so the account maximum of 10 is not capped
            ' as in the test above. Then 3 of 4 gives 75% for both strategy and account.
            .SetRationQty(0, 100, 0, True)
            .UpDown_AccountMaxQty.Value = 10
            .SetRationQty(3, 4, 100, True)
            Assert.That(.Label_StrategyRation.Text, [Is].EqualTo("75%"))
            Assert.That(.Label_AccountRation.Text, [Is].EqualTo("75%"))
            Assert.That(.Label_AccountQty.Text, [Is].EqualTo("8"), "7.5 rounds away from zero")
            .SetRationQty(3, 0, 100, True)
            Assert.That(.Label_StrategyRation.Text, [Is].EqualTo("0%"), "a zero max gives 0%")
            Assert.That(.CheckMaxQty(50), [Is].EqualTo(50))
            ' -5 of 4 would be -125%, but it must show -100% and -10 account lots. CheckMaxQty
            ' must return 100 for 101 and log the mismatch.
            .SetRationQty(-5, 4, 100, True)
            Assert.That(.Label_StrategyRation.Text, [Is].EqualTo("-100%"), "a short beyond its max stays short")
            Assert.That(.Label_AccountQty.Text, [Is].EqualTo("-10"))
            Assert.That(.CheckMaxQty(101), [Is].EqualTo(100))
            Assert.That(Harness.Logged("進場總口數 > 策略總口數(輸出指標設定有誤)"))
        End With
    End Sub

End Class
