''' <summary>
''' The confirmation dialogs' common form (CTWarning, CTExit): a message and 確認 / 取消. Cancel hides
''' the dialog and the dim screen.
''' </summary>
Public Class ConfirmDialog

    Protected Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Cancel.Click
        Me.Hide()
        CTOpacityScreen.Hide()
    End Sub

End Class
