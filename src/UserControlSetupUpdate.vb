''' <summary>
''' Clicking the version update button hides CTOpacityScreen, then calls
''' TallalioSignal.UpdateOnline.
''' </summary>
Public Class UserControlSetupUpdate

    Private Sub Btn_VersionUpdate_Click(sender As Object, e As EventArgs) Handles Btn_VersionUpdate.Click
        CTOpacityScreen.Hide()
        TallalioSignal.UpdateOnline()
    End Sub

End Class
