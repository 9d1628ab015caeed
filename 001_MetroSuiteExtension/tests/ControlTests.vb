Imports System.Drawing.Drawing2D

Public Class ControlTests

    ' Value is clamped at Maximum, ProgressChanged reports the clamped value, lowering
    ' Maximum pulls Value down with it without an event, and a Maximum of 0 still paints.
    <Fact>
    Public Sub TriangularProgressClampsValueAndReportsIt()
        Dim progress As New MetroTriangularProgress()
        Dim reported As New List(Of Integer)
        AddHandler progress.ProgressChanged, Sub(sender, value) reported.Add(value)

        progress.Value = 150
        Assert.Equal(100, progress.Value)
        progress.Value = 30
        progress.Maximum = 20
        Assert.Equal(20, progress.Value)

        Assert.Equal({100, 30}, reported)
        progress.Maximum = 0
        progress.Size = New Size(60, 50)
        Using bmp As New Bitmap(progress.Width, progress.Height)
            progress.DrawToBitmap(bmp, New Rectangle(0, 0, progress.Width, progress.Height))
        End Using
    End Sub

    ' The Dark preset sets the dark colours; Custom keeps the colours and turns AutoStyle off.
    <Fact>
    Public Sub TriangularProgressStylePresets()
        Dim progress As New MetroTriangularProgress()
        progress.Style = Style.Dark
        Assert.Equal(MetroColors.DarkDefault, progress.DefaultColor)
        Assert.Equal(MetroColors.DarkFont, progress.ForeColor)
        Assert.Equal(MetroColors.LightBorder, progress.BorderColor)
        Assert.Equal(MetroColors.AccentBlue, progress.ProgressColor)
        Assert.True(progress.GradientColor.GetBrightness() < progress.ProgressColor.GetBrightness())
        Assert.True(progress.AutoStyle)

        progress.Style = Style.Custom
        Assert.Equal(MetroColors.DarkDefault, progress.DefaultColor)
        Assert.False(progress.AutoStyle)
    End Sub

    Private Shared Function Draw(tag As MetroTag) As Bitmap
        tag.BackColor = Color.Lime
        tag.Text = ""
        Dim bmp As New Bitmap(tag.Width, tag.Height)
        tag.DrawToBitmap(bmp, New Rectangle(0, 0, tag.Width, tag.Height))
        Return bmp
    End Function

    ' A MetroTag is filled with TagColor inside its border, the border lies on its edge,
    ' its rounded corners follow Curve, and the hatch mixes EffectColor into the fill.
    <Fact>
    Public Sub TagPaintsFillBorderAndHatch()
        Dim tag As New MetroTag With {.TagColor = Color.Red, .BorderColor = Color.Blue, .EffectColor = Color.Yellow, .DrawHatchEffect = False}
        Using plain As Bitmap = Draw(tag)
            Assert.Equal(Color.Red.ToArgb(), plain.GetPixel(37, 10).ToArgb())
            Assert.True(plain.GetPixel(0, 10).B > 100, "border on the left edge")
            Assert.True(plain.GetPixel(74, 10).B > 100, "border on the right edge")
            Assert.Equal(Color.Lime.ToArgb(), plain.GetPixel(0, 0).ToArgb())
        End Using
        tag.Curve = 0
        Using square As Bitmap = Draw(tag)
            Assert.NotEqual(Color.Lime.ToArgb(), square.GetPixel(0, 0).ToArgb())
        End Using

        tag.DrawBorder = False
        Using noBorder As Bitmap = Draw(tag)
            Assert.Equal(0, noBorder.GetPixel(0, 10).B)
        End Using

        tag.DrawHatchEffect = True
        tag.EffectStyle = HatchStyle.Percent50
        Using hatched As Bitmap = Draw(tag)
            Dim inside = From x In Enumerable.Range(10, 50) From y In Enumerable.Range(5, 10) Select hatched.GetPixel(x, y).ToArgb()
            Assert.Contains(Color.Yellow.ToArgb(), inside)
            Assert.Contains(Color.Red.ToArgb(), inside)
            Assert.DoesNotContain(Color.Lime.ToArgb(), inside)
        End Using
    End Sub
End Class
