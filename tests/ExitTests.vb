''' <summary>
''' Confirming the exit disposes the shared main form, which is why this fixture has the highest
''' Order of those here. Cancelling must hide the exit dialog and its dim screen. Confirming must
''' write 關閉程式...... to today's log file. The strategy name and account maximum typed before exit
''' must come back after the settings are saved and reloaded and a new main form is shown.
''' </summary>
<Order(7)>
Public Class ExitTests

    <Test>
    Public Sub ExitConfirmSavesLogAndSettingsAndCancelHides()
        Dim main = App.Forms.TallalioSignal
        Harness.ClickOn(main.Btn_Close2)
        Assert.That(App.Forms.CTExit.Visible And App.Forms.CTOpacityScreen.Visible)
        Harness.ClickOn(App.Forms.CTExit.Btn_Cancel)
        Assert.That(App.Forms.CTExit.Visible Or App.Forms.CTOpacityScreen.Visible, [Is].False)
        Assert.That(main.Visible)

        main.TB_StrategyName.Text = "B02"
        main.UpDown_AccountMaxQty.Value = 3
        Harness.ClickOn(main.Btn_Close2)
        Harness.ClickOn(App.Forms.CTExit.Btn_Confirm)
        Assert.That(main.IsDisposed)
        Assert.That(File.ReadAllText(Path.Combine(Harness.LogFolder, Now.ToString("yyyyMMdd"))), Does.Contain("關閉程式......"))

        ' The application's shutdown saves the settings; the next start reads them back.
        App.Settings.Save()
        App.Settings.Reload()
        App.Forms.TallalioSignal.Show()
        Harness.Pump(500)
        Assert.That(App.Forms.TallalioSignal.TB_StrategyName.Text, [Is].EqualTo("B02"))
        Assert.That(App.Forms.TallalioSignal.UpDown_AccountMaxQty.Value, [Is].EqualTo(3))
    End Sub

End Class
