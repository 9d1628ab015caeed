' Stand-in for MetroSuite.MetroBalloon: a balloon control with the MetroSuite colour members.
Public Class MetroBalloon
    Inherits Control

    Public Property Style As Design.Style
    Public Property BorderColor As Color
    Public Property DefaultColor As Color
End Class
