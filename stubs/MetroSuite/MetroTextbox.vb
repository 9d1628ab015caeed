' Stand-in for MetroSuite.MetroTextbox: a TextBox with the MetroSuite colour members.
Public Class MetroTextbox
    Inherits TextBox

    Public Property Style As Design.Style
    Public Property BorderColor As Color
    Public Property DefaultColor As Color
    Public Property DisabledColor As Color
    Public Property HoverColor As Color
    Public Property LineOnly As Boolean
    Public Property Watermark As String
    ''' <summary>Characters that typing does not enter.</summary>
    Public Property IllegalChars As String = ""

    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        If IllegalChars IsNot Nothing AndAlso IllegalChars.IndexOf(e.KeyChar) >= 0 Then e.Handled = True
        MyBase.OnKeyPress(e)
    End Sub
End Class
