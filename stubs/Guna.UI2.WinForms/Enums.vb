' Stand-in for Guna.UI2.WinForms, which is not served here; written from the program's use of it.
Namespace Guna.UI2.WinForms.Enums

    Public Enum ButtonMode
        DefaultButton
        RadioButton
        ToggleButton
    End Enum

    Public Enum ControlBoxStyle
        [Default]
        Custom
    End Enum

    Public Enum ControlBoxType
        MinimizeBox
        MaximizeBox
        CloseBox
    End Enum

    Public Enum DataGridViewPresetThemes
        [Default]
    End Enum

    Public Enum FlipOrientation
        Normal
        Horizontal
        Vertical
    End Enum

    Public Enum ShadowMode
        Rectangle
        Circle
    End Enum

End Namespace
