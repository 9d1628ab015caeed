' Stand-in for MetroSuite.MetroComboBox: a ComboBox that draws its own items in its colours.
Public Class MetroComboBox
    Inherits ComboBox

    Public Property Style As Design.Style
    Public Property AccentColor As Color
    Public Property ArrowColor As Color
    Public Property BorderColor As Color
    Public Property DefaultColor As Color
    Public Property DisabledColor As Color
    Public Property SelectionColor As Color

    ''' <summary>
    ''' Needs owner-draw DrawMode; unlike MetroSuite's, this stub never sets it.
    ''' </summary>
    Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
        Dim selected As Boolean = (e.State And DrawItemState.Selected) = DrawItemState.Selected
        Using back As New SolidBrush(If(selected, SelectionColor, DefaultColor)), fore As New SolidBrush(ForeColor)
            e.Graphics.FillRectangle(back, e.Bounds)
            If e.Index >= 0 Then e.Graphics.DrawString(GetItemText(Items(e.Index)), Font, fore, e.Bounds)
        End Using
        MyBase.OnDrawItem(e)
    End Sub
End Class
