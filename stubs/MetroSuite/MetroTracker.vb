' Stand-in for MetroSuite.MetroTracker: a tracker (line chart) control made of paths.
Public Class MetroTracker
    Inherits Control

    Public Property Style As Design.Style
    Public Property BorderColor As Color
    Public Property GridColor As Color
    Public Property Paths As New List(Of MetroTrackerPath)
End Class
