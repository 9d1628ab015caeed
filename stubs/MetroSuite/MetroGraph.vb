' Stand-in for MetroSuite.MetroGraph: a graph control with the MetroSuite colour members.
Public Class MetroGraph
    Inherits Control

    ''' <summary>
    ''' Only stored; MetroSuite's graph draws with these.
    ''' </summary>
    Public Property Style As Design.Style
    Public Property BorderColor As Color
    Public Property ClassicFillColor As Color
    Public Property ClassicLineColor As Color
    Public Property DefaultColor As Color
    Public Property GradientColor As Color
    Public Property GridColor As Color
    Public Property HoverBoxBorderColor As Color
    Public Property HoverBoxColor As Color
    Public Property HoverColor As Color
    Public Property SingleLineColor As Color
End Class
