' Stand-in for MetroSuite.Components.MetroAlert: a component holding the look of the alerts shown on its container.
Namespace Components
    Public Class MetroAlert
        Inherits System.ComponentModel.Component

        Public Property BorderColor As Color
        Public Property BoxColor As Color
        Public Property CloseButtonColor As Color
        Public Property ContainerControl As ContainerControl
        Public Property EffectColor As Color
        Public Property ForeColor As Color
        Public Property HasCloseButton As Boolean
        Public Property HatchEffect As Drawing2D.HatchStyle
        Public Property Image As Image
    End Class
End Namespace
