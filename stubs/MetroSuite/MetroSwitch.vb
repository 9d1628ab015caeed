' Stand-in for MetroSuite.MetroSwitch: a CheckBox with the MetroSuite colour members.
Public Class MetroSwitch
    Inherits CheckBox

    Public Property Style As Design.Style
    Public Property BorderColor As Color
    Public Property CheckColor As Color
    Public Property DefaultColor As Color
    Public Property HoverColor As Color
    Public Property SwitchColor As Color
End Class
