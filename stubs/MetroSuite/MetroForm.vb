' Stand-in for MetroSuite.MetroForm: a Form with the MetroSuite accent colour.
Public Class MetroForm
    Inherits Form

    Public Property Style As Design.Style
    Public Property AccentColor As Color
End Class
