' Stand-in for MetroSuite.MetroTaskPoint: one point of a MetroTask.
Public Class MetroTaskPoint
    Public Property CirceColor As Color
End Class
