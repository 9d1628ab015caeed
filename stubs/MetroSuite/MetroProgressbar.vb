' Stand-in for MetroSuite.MetroProgressbar: a ProgressBar with the MetroSuite colour members.
Public Class MetroProgressbar
    Inherits ProgressBar

    Public Shadows Property Style As Design.Style
    Public Property BorderColor As Color
    Public Property DefaultColor As Color
    Public Property GradientColor As Color
    Public Property ProgressColor As Color
End Class
