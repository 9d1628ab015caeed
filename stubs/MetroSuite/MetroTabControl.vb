' Stand-in for MetroSuite.MetroTabControl: a TabControl with the MetroSuite colour and header members.
Public Class MetroTabControl
    Inherits TabControl

    ''' <summary>
    ''' Only stored; this stub paints standard tabs, while MetroSuite's tab control draws with
    ''' these.
    ''' </summary>
    Public Property Style As Design.Style
    Public Property AnimationSpeed As Integer
    Public Property AutoBackColor As Boolean
    Public Property BorderColor As Color
    Public Property HeaderForeColor As Color
    Public Property HeaderItemColor As Color
    Public Property HoverBorderColor As Color
    Public Property HoverColor As Color
    Public Property ImageWidth As Integer
    Public Property ItemColor As Color
    Public Property ItemForeColor As Color
    Public Property SelectedBorderColor As Color
    Public Property SelectedForeColor As Color
    Public Property SelectedItemColor As Color
    Public Property SelectedItemLineColor As Color
    Public Property SelectedItemLineWidth As Integer
    Public Property SelectedTabIsBold As Boolean
    Public Property TabContainerColor As Color
    Public Property TriangleWidth As Integer
End Class
