Partial Class TallalioSignal
    Inherits System.Windows.Forms.Form

    Friend WithEvents Btn_UpDow2 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents BindingSource_Log As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource_Log_Filter As System.Windows.Forms.BindingSource
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Timer_ClearMemory As Timer
    Friend WithEvents Btn_Close2 As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2ControlBox4 As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents Guna2ControlBox5 As Guna.UI2.WinForms.Guna2ControlBox
End Class
