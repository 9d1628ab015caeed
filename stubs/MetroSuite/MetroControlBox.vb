' Stand-in for MetroSuite.MetroControlBox: the control box of a MetroForm, made of areas (minimise, maximise, close).
Public Class MetroControlBox
    Inherits Control

    Public Property Areas As New List(Of MetroControlBoxArea)
End Class
