''' <summary>
''' Lets the user choose a signal folder through a folder browser, then on save stores the strategy
''' settings and closes the setup view.
''' </summary>
Public Class UserControlSetupConnect

    Private Sub TB_SignalPath_IconRightClick(sender As Object, e As EventArgs) Handles TB_SignalPath.IconRightClick
        Try
            Dim AddFolder As New FolderBrowserDialog
            If AddFolder.ShowDialog() = DialogResult.OK Then
                ' A trailing backslash is added so the text always ends in a separator; cancelling
                ' leaves the text unchanged.
                TB_SignalPath.Text = AddFolder.SelectedPath & "\"
            End If
        Catch ex As Exception
            MsgBox("資料夾設定失敗!", MsgBoxStyle.OkOnly, "錯誤")
        End Try
    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        ' Settings are saved before the setup view is closed.
        TallalioSignal.SetStrategyInfo_INI()
        Setup.SetClose()
    End Sub

End Class
