' Stand-in for MetroSuite.MetroTabControlVS: a TabControl in the look of an editor's document tabs.
Public Class MetroTabControlVS
    Inherits TabControl

    ''' <summary>
    ''' Only stored; standard tabs here, whereas MetroSuite draws these.
    ''' </summary>
    Public Property Style As Design.Style
    Public Property AccentColor As Color
    Public Property AutoBackColor As Boolean
    Public Property BackGroundColor As Color
    Public Property CloseButtonColor As Color
    Public Property CloseButtonHoverColor As Color
    Public Property HeaderBackColor As Color
    Public Property HeaderForeColor As Color
    Public Property HeaderHoverBackColor As Color
    Public Property HeaderHoverForeColor As Color
    Public Property HeaderSelectedBackColor As Color
    Public Property HeaderSelectedForeColor As Color
    Public Property LineColor As Color
End Class
