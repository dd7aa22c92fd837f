Public Class CTExit

    '確認關閉程式
    Private Sub Btn_Confirm_Click(sender As Object, e As EventArgs) Handles Btn_Confirm.Click
        TallalioSignal.CloseForm()
    End Sub

    Private Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Cancel.Click
        Me.Hide()
        CTOpacityScreen.Hide()
    End Sub

End Class
