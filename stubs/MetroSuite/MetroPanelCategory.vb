' Stand-in for MetroSuite.MetroPanelCategory: a category Panel with the MetroSuite colour members.
Public Class MetroPanelCategory
    Inherits Panel

    Public Property Style As Design.Style
    Public Property AccentColor As Color
    Public Property BorderColor As Color
    Public Property DefaultColor As Color
    Public Property GradientColor As Color
    Public Property LineGradientColor As Color
End Class
