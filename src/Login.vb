''' <summary>
''' Stores the typed login ID on TallalioSignal, then hides itself and the dim screen.
''' </summary>
Public Class Login

    '設定帳戶
    Private Sub Btn_Confirm_Click(sender As Object, e As EventArgs) Handles Btn_Confirm.Click
        TallalioSignal.SetLoginID(TB_LoginID.Text)
        Me.Hide()
        CTOpacityScreen.Hide()
    End Sub

End Class
