' Stand-in for MetroSuite.MetroExpander: an expandable Panel with the MetroSuite colour members.
Public Class MetroExpander
    Inherits Panel

    Public Property Style As Design.Style
    Public Property ArrowColor As Color
    Public Property Hovercolor As Color
    Public Property PatternColor As Color
End Class
