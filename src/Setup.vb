Public Class Setup

    '選單按鈕
    Private Sub SetMenuButton(ByVal btn As Guna.UI2.WinForms.Guna2Button, ByVal sName As String, ByVal sText As String, ByVal index As Integer)
        With btn
            .ButtonMode = Guna.UI2.WinForms.Enums.ButtonMode.RadioButton
            .CheckedState.FillColor = Color.FromArgb(78, 53, 138)
            .Dock = DockStyle.Top
            .FillColor = Color.Transparent
            .Font = New Font("微軟正黑體", 10.0!, FontStyle.Bold)
            .ForeColor = Color.White
            .Name = sName
            .Size = New Size(140, 45)
            .TabIndex = index
            .Text = sText
        End With
    End Sub

    '切換頁面
    Private Sub Btn_Menu_Click(sender As Object, e As EventArgs) Handles Btn_Connect.Click, Btn_Setup.Click, Btn_Update.Click, Btn_Notice.Click
        UserControlSetupConnect1.Visible = sender Is Btn_Connect
        UserControlSetupSetup1.Visible = sender Is Btn_Setup
        UserControlSetupUpdate1.Visible = sender Is Btn_Update
        UserControlSetupNotice1.Visible = sender Is Btn_Notice
    End Sub

    Private Sub Btn_Close_Click(sender As Object, e As EventArgs) Handles Btn_Close.Click
        SetClose()
    End Sub

    ''' <summary>
    ''' Hides Setup and the dim screen. Setup is only hidden, not closed, because the signal folder
    ''' is read from its text box while the program runs.
    ''' </summary>
    Public Sub SetClose()
        Me.Hide()
        CTOpacityScreen.Hide()
    End Sub

End Class
