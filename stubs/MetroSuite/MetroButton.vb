' Stand-in for MetroSuite.MetroButton: a Button that paints itself in its MetroSuite colours.
Public Class MetroButton
    Inherits Button

    Public Property Style As Design.Style
    Public Property BorderColor As Color
    Public Property DefaultColor As Color
    Public Property HoverColor As Color
    Public Property PressedColor As Color

    ''' <summary>
    ''' Never draws HoverColor or PressedColor, which MetroSuite's button shows.
    ''' </summary>
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Using back As New SolidBrush(DefaultColor), border As New Pen(BorderColor)
            e.Graphics.FillRectangle(back, ClientRectangle)
            e.Graphics.DrawRectangle(border, 0, 0, Width - 1, Height - 1)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor)
        End Using
    End Sub
End Class
