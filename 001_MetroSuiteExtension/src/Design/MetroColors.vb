Namespace Design
    ''' <summary>
    ''' The base colours of the Light and Dark styles, and the brightness shift the themes derive
    ''' their shades with.
    ''' </summary>
    Public NotInheritable Class MetroColors
        Public Shared ReadOnly AccentBlue As Color = Color.FromArgb(0, 122, 204)
        Public Shared ReadOnly AccentDarkBlue As Color = Color.FromArgb(0, 99, 165)
        Public Shared ReadOnly LightDefault As Color = Color.White
        Public Shared ReadOnly LightBorder As Color = Color.FromArgb(204, 204, 204)
        Public Shared ReadOnly LightFont As Color = Color.FromArgb(30, 30, 30)
        Public Shared ReadOnly DarkDefault As Color = Color.FromArgb(63, 63, 63)
        Public Shared ReadOnly DarkFont As Color = Color.FromArgb(153, 153, 153)

        ''' <summary>
        ''' Shifts the brightness of a colour: a negative factor (down to -1) darkens it towards
        ''' black, a positive one (up to 1) lightens it towards white. Alpha is kept.
        ''' </summary>
        Public Shared Function ChangeColorBrightness(ByVal color As Color, ByVal factor As Single) As Color
            Dim r As Single = color.R, g As Single = color.G, b As Single = color.B
            If factor < 0 Then
                factor += 1
                r *= factor : g *= factor : b *= factor
            Else
                r += (255 - r) * factor : g += (255 - g) * factor : b += (255 - b) * factor
            End If
            Return Color.FromArgb(color.A, CInt(r), CInt(g), CInt(b))
        End Function
    End Class
End Namespace
