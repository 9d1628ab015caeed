' Stand-in for MetroSuite.MetroTask: a task-progress control made of points.
Public Class MetroTask
    Inherits Control

    Public Property Style As Design.Style
    Public Property FinishedColor As Color
    Public Property HoverColor As Color
    Public Property LineColor As Color
    Public Property Points As New List(Of MetroTaskPoint)
End Class
