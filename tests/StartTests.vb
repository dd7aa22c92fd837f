''' <summary>
''' Order 1 puts this fixture before the higher-ordered ones and checks that after startup the main
''' and setup forms are visible and show the saved settings.
''' </summary>
<Order(1)>
Public Class StartTests

    <Test>
    Public Sub StartShowsMainFormSetupAndSavedSettings()
        With App.Forms.TallalioSignal
            Assert.That(.Visible)
            Assert.That(App.Forms.Setup.Visible)
            Assert.That(.TB_StrategyName.Text, [Is].EqualTo(App.Settings.StrategyName))
            Assert.That(.UpDown_AccountMaxQty.Value, [Is].EqualTo(App.Settings.AccountMaxQty))
            Assert.That(.Btn_StartRun.Enabled, "ON is enabled once the server answered")
            ' Matches the exact log message text the program writes.
            Assert.That(Harness.Logged("與Socket伺服器連線成功"))
        End With
    End Sub

End Class
