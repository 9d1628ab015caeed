' Stand-in for MetroSuite.MetroStatusStrip: a StatusStrip with the MetroSuite default colour.
Public Class MetroStatusStrip
    Inherits StatusStrip

    Public Property DefaultColor As Color
End Class
