Imports System.Reflection

<Order(4)>
Public Class LogTests

    ''' <summary>
    ''' Each day's log is one file named yyyyMMdd, with no extension, in Harness.LogFolder.
    ''' </summary>
    Private Shared Function DayFile(day As Date) As String
        Return Path.Combine(Harness.LogFolder, day.ToString("yyyyMMdd"))
    End Function

    <Test>
    Public Sub LogIsSavedReloadedAndEarlierDaysShown()
        Dim main = App.Forms.TallalioSignal
        main.SaveLogs("測試紀錄一")
        ' The grid's third cell holds the message. Log_Save writes the in-memory table to today's
        ' file, and SetCreateLogTable must rebuild the table from that file.
        Assert.That(main.DataGridView_Logs.Rows.Cast(Of DataGridViewRow).Any(Function(r) r.Cells(2).Value = "測試紀錄一"))
        main.Log_Save()
        Assert.That(File.ReadAllText(DayFile(Now)), Does.Contain("測試紀錄一"))
        main.SetCreateLogTable()
        Assert.That(Harness.Logged("測試紀錄一"), "today's file is reloaded at start")

        ' A file for three days ago is made by hand, with the same four columns and the table name
        ' Log, and written as XML. Picking that date must show only its one row.
        Dim earlier As New DataTable("Log")
        For Each c As String In {"日期", "時間", "類別", "訊息"}
            earlier.Columns.Add(c, GetType(String))
        Next
        earlier.Rows.Add(Now.AddDays(-3).ToString("yyyy/MM/dd"), "10:00:00.000", "", "三天前的紀錄")
        earlier.WriteXml(DayFile(Now.AddDays(-3)))
        main.DPk_SearchDate.Value = Now.AddDays(-3)
        Assert.That(main.DataGridView_Logs.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(2).Value), [Is].EqualTo({"三天前的紀錄"}))
        main.DPk_SearchDate.Value = Now
        Assert.That(main.DataGridView_Logs.DataSource, [Is].SameAs(main.BindingSource_Log))
    End Sub

    <Test>
    Public Sub DayRolloverWritesYesterdaysFileAndStartsAnew()
        Dim main = App.Forms.TallalioSignal
        Dim table As DataTable = main.BindingSource_Log.DataSource
        table.Rows.Add(Now.AddDays(-1).ToString("yyyy/MM/dd"), "23:59:59.000", "", "昨日最後一筆")
        ' TodayDate is private, so reflection sets it to yesterday. The next SaveLogs then sees a
        ' new day: it must write the table, with the row above, to yesterday's file and leave only
        ' the new message.
        GetType(BelroVex.TallalioSignal).GetField("TodayDate", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(main, Now.Date.AddDays(-1))
        main.SaveLogs("今日第一筆")
        Assert.That(File.ReadAllText(DayFile(Now.AddDays(-1))), Does.Contain("昨日最後一筆"))
        Assert.That(Harness.LogMessages(), [Is].EqualTo({"今日第一筆"}))
    End Sub

End Class
