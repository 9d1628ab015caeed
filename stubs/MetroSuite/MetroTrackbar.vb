' Stand-in for MetroSuite.MetroTrackbar: a TrackBar with the MetroSuite colour members.
Public Class MetroTrackbar
    Inherits TrackBar

    Public Property Style As Design.Style
    Public Property BorderColor As Color
    Public Property GradientColor As Color
    Public Property HoverColor As Color
    Public Property LeftColor As Color
    Public Property RegionColor As Color
    Public Property RightColor As Color
    Public Property SliderColor As Color
End Class
