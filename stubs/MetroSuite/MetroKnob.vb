' Stand-in for MetroSuite.MetroKnob: a knob control with the MetroSuite colour members.
Public Class MetroKnob
    Inherits Control

    Public Property Style As Design.Style
    Public Property AccentColor As Color
    Public Property BorderColor As Color
    Public Property DefaultColor As Color
    Public Property FillColor As Color
    Public Property GradientColor As Color
    Public Property LineColor As Color
End Class
