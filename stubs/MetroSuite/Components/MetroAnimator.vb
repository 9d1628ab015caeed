' Stand-in for MetroSuite.Components.MetroAnimator: a component bound to the control whose click it animates.
Namespace Components
    Public Class MetroAnimator
        Inherits System.ComponentModel.Component

        Public Property ClickControl As Control
        Public Property Speed As Integer
    End Class
End Namespace
