''' <summary>
''' Forwards this settings panel's switch, slider and help-button input to the TallalioSignal form.
''' The animation switch passes TallalioSignal's Btn_StartRun checked state rather than its own
''' state. The detection-time label always updates, but TallalioSignal receives the value only while
''' GetGoAction is true, and errors go to Setup's notice control.
''' </summary>
Public Class UserControlSetupSetup

    Private Sub Switch_Aminated_Click(sender As Object, e As EventArgs) Handles Switch_Aminated.Click
        With TallalioSignal
            .SetAnimate(.Btn_StartRun.Checked)
        End With
    End Sub

    Private Sub HelpBtn_Aminated_Click(sender As Object, e As EventArgs) Handles HelpBtn_Aminated.Click
        Dim CBSender As Guna.UI2.WinForms.Guna2ImageButton
        CBSender = CType(sender, Guna.UI2.WinForms.Guna2ImageButton)

        With CTHelp
            ' Only the sender named HelpBtn_Aminated reveals Label_Aminated; other senders open
            ' the dialog unchanged.
            Select Case CBSender.Name
                Case "HelpBtn_Aminated"
                    .Label_Aminated.Visible = True

            End Select

            ' Centres the dialog horizontally over TallalioSignal: a width of 800 and a dialog
            ' width of 400 give Left plus 200.
            .Left = TallalioSignal.Left + (TallalioSignal.Width - .Width) / 2
            .Top = TallalioSignal.Top + 170

            .ShowDialog()
        End With
    End Sub

    Private Sub Track_DetectionTime_ValueChanged(sender As Object, e As EventArgs) Handles Track_DetectionTime.ValueChanged
        Try
            ' Shows the value followed by 秒, the seconds unit, so 5 becomes "5秒".
            Label_DetrctionTime.Text = Track_DetectionTime.Value & "秒"
            If TallalioSignal.GetGoAction Then
                TallalioSignal.SetDetectionTime(Track_DetectionTime.Value)
            End If
        Catch ex As Exception
            Setup.UserControlSetupNotice1.SetExceptionNotice("【偵測時間】" & ex.Message)
        End Try
    End Sub

    Private Sub Switch_GVdll_Click(sender As Object, e As EventArgs) Handles Switch_GVdll.Click
        TallalioSignal.SetGVswitch(Switch_GVdll.Checked)
    End Sub

    Public Sub New()
        ' 此為設計工具所需的呼叫。
        InitializeComponent()

    End Sub
End Class
