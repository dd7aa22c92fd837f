''' <summary>
''' Confirming starts sending through TallalioSignal.SetOpenRun, then the inherited cancel handler
''' hides this dialog and the dim screen.
''' </summary>
Public Class CTWarning
    Inherits ConfirmDialog

    Public Sub New()
        Guna2HtmlLabel1.Text = "確定開始傳送訊號?"
        Name = "CTWarning"
    End Sub

    '確認開始送訊
    Private Sub Btn_Confirm_Click(sender As Object, e As EventArgs) Handles Btn_Confirm.Click
        TallalioSignal.SetOpenRun()
        Btn_Cancel_Click(sender, e)
    End Sub

End Class
