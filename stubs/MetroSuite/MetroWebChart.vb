' Stand-in for MetroSuite.MetroWebChart: a web (radar) chart control made of points.
Public Class MetroWebChart
    Inherits Control

    ''' <summary>
    ''' Only stored; MetroSuite's chart draws with these.
    ''' </summary>
    Public Property Style As Design.Style
    Public Property CornerBorderColor As Color
    Public Property CornerFillColor As Color
    Public Property DesignModeColor As Color
    Public Property FillColor As Color
    Public Property FillSecondColor As Color
    Public Property InnerStructureColor As Color
    Public Property OuterStructureBorder As Color
    Public Property Points As New List(Of MetroWebChartPoint)
    Public Property WebBorderColor As Color
End Class
