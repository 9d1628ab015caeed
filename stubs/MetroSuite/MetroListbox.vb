' Stand-in for MetroSuite.MetroListbox: a ListBox with the MetroSuite colour members.
Public Class MetroListbox
    Inherits ListBox

    Public Property Style As Design.Style
    Public Property BorderColor As Color
    Public Shadows Property DefaultForeColor As Color
    Public Property DefaultSelectedForeColor As Color
    Public Property InsertionLineColor As Color
    Public Property SelectionColor As Color
End Class
