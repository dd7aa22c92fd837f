Public Class CTWarning

    '確認開始送訊
    Private Sub Btn_Confirm_Click(sender As Object, e As EventArgs) Handles Btn_Confirm.Click
        TallalioSignal.SetOpenRun()
        Btn_Cancel_Click(sender, e)
    End Sub

    Private Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Cancel.Click
        Me.Hide()
        CTOpacityScreen.Hide()
    End Sub

End Class
