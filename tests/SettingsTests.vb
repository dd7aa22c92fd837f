''' <summary>
''' Checks setup-page controls against the main form. The detection-time track bar sets its label
''' and the run timer's interval. The animation switch stops both ratio circles, and its help button
''' opens a help form. The log panel folds, and its scroll bar tracks the grid.
''' </summary>
<Order(5)>
Public Class SettingsTests

    <Test>
    Public Sub DetectionTimeAnimationAndHelp()
        Dim main = App.Forms.TallalioSignal
        Dim page = App.Forms.Setup.UserControlSetupSetup1
        page.Track_DetectionTime.Value = 0.5!
        Assert.That(page.Label_DetrctionTime.Text, [Is].EqualTo("0.5秒"))
        App.Forms.Setup.UserControlSetupSetup1.Switch_GVdll.Checked = False
        main.SetOpenRun()
        ' 0.5 s on the track bar must become a 500 ms interval once the run is opened.
        Assert.That(Harness.WaitFor(Function() main.Timer_Runing.Interval = 500))
        Assert.That(main.Circle_StrategyRation.Animated, "the animation switch is on by default")
        Harness.ClickOn(page.Switch_Aminated)
        Assert.That(main.Circle_StrategyRation.Animated Or main.Circle_AccoutRation.Animated, [Is].False)
        main.SetCloseRun()
        App.Forms.Setup.UserControlSetupSetup1.Switch_GVdll.Checked = True

        Dim helpShown As Boolean = False
        ' A Windows Forms timer ticks on the message loop while ClickOn runs. Once the help form
        ' is visible, the timer records whether the animation label is shown and then closes the
        ' form. If the form never appears, helpShown stays False.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    If App.Forms.CTHelp.Visible Then
                                        helpShown = App.Forms.CTHelp.Label_Aminated.Visible
                                        closer.Stop()
                                        App.Forms.CTHelp.Close()
                                    End If
                                End Sub
        closer.Start()
        Harness.ClickOn(page.HelpBtn_Aminated)
        Assert.That(helpShown)
        Harness.ClickOn(page.Switch_Aminated)
        ' Clicking the switch again turns animation back on, since it was on before the first
        ' click.
        page.Track_DetectionTime.Value = 0.1!
    End Sub

    <Test>
    Public Sub LogPanelCollapsesAndScrollBarFollowsGrid()
        Dim main = App.Forms.TallalioSignal
        Harness.ClickOn(main.Btn_UpDow2)
        Assert.That(main.Guna2Panel1.Height, [Is].EqualTo(109))
        Harness.ClickOn(main.Btn_UpDow2)
        Assert.That(main.Guna2Panel1.Height, [Is].EqualTo(345))
        For i As Integer = 1 To 60
            main.SaveLogs("捲動 " & i)
        Next
        Harness.Pump(300)
        Assert.That(main.Guna2VScrollBar1.Visible, "the scroll bar follows the log grid")
        ' Sixty rows overflow the grid. Maximum equals the last row index, so a scroll value of 30
        ' must make row 30 the first one displayed.
        Assert.That(main.Guna2VScrollBar1.Maximum, [Is].EqualTo(main.DataGridView_Logs.Rows.Count - 1))
        main.Guna2VScrollBar1.Value = 30
        Assert.That(main.DataGridView_Logs.FirstDisplayedScrollingRowIndex, [Is].EqualTo(30))
    End Sub

End Class
