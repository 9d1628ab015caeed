' Stand-in for MetroSuite.MetroWebChartPoint: one point of a MetroWebChart.
Public Class MetroWebChartPoint
    Public Property Color As Color
End Class
