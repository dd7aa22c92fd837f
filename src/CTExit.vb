''' <summary>
''' Asks before exiting. Confirming calls TallalioSignal.CloseForm, while the inherited cancel
''' handler hides the dialog.
''' </summary>
Public Class CTExit
    Inherits ConfirmDialog

    Public Sub New()
        Guna2HtmlLabel1.Text = "確定關閉程式?"
        Name = "CTExit"
    End Sub

    '確認關閉程式
    Private Sub Btn_Confirm_Click(sender As Object, e As EventArgs) Handles Btn_Confirm.Click
        TallalioSignal.CloseForm()
    End Sub

End Class
