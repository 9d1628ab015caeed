' Stand-in for MetroSuite.Design.Style of the MetroSuite control library: the colour scheme a control takes.
Namespace Design
    Public Enum Style
        Light
        Dark
        Custom
    End Enum
End Namespace
