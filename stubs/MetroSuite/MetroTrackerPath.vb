' Stand-in for MetroSuite.MetroTrackerPath: one path of a MetroTracker.
Public Class MetroTrackerPath
    Public Property FillColor As Color
    Public Property LineColor As Color
End Class
