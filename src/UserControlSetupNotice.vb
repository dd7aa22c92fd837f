''' <summary>
''' Logs notices in DataGridView_Notice: every public method passes a kind and a text to AddNotice,
''' which adds a row of time (HH:mm:ss), kind and text and scrolls to that newest row; EnterName
''' takes the kind from before the first "|" and the text from the part after it.
''' </summary>
Public Class UserControlSetupNotice

    '加入一筆通知(時間、類別、訊息)
    Private Sub AddNotice(ByVal sKind As String, ByVal sText As String)
        With DataGridView_Notice
            .Rows.Add(Now.ToString("HH:mm:ss"), sKind, sText)
            .FirstDisplayedScrollingRowIndex = .Rows.Count - 1
        End With
    End Sub

    '檔案格式錯誤
    Public Sub ReturnErrorMs(ByVal sText As String)
        AddNotice("錯誤", sText)
    End Sub

    '部位變動 : 策略|舊部位 ->新部位
    Public Sub EnterName(ByVal sText As String)
        AddNotice(sText.Split("|")(0), "部位 " & sText.Split("|")(1))
    End Sub

    Public Sub Set_CT_Notice(ByVal sTitle As String, ByVal sText As String)
        AddNotice(sTitle, sText)
    End Sub

    Public Sub SetExceptionNotice(ByVal sText As String)
        AddNotice("例外", sText)
    End Sub

End Class
