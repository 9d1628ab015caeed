Imports System.IO

''' <summary>
''' Runs GetDDSFile on DDS files written to the temp folder and reads the result from the default
''' Form1 instance, so both facts share that form's PictureBox19.
''' </summary>
Public Class LoadDDSTests

    ' An uncompressed 32-bit DDS file of 4 x 2 pixels, every pixel different.
    Private Shared Function WriteDds(pixels As Color(,)) As String
        Dim width As Integer = pixels.GetLength(0), height As Integer = pixels.GetLength(1)
        Dim path As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".dds")
        Using w As New BinaryWriter(File.Create(path))
            w.Write(&H20534444) ' "DDS "
            ' These header fields follow the DDS order: header size 124, flags, height before
            ' width, row pitch of width × 4 bytes, then depth 0 and mipmap count 0.
            For Each v As Integer In {124, &H100F, height, width, width * 4, 0, 0}
                w.Write(v)
            Next
            ' Forty-four zero bytes fill the eleven reserved words, which puts the pixel format at
            ' file offset 76.
            w.Write(New Byte(43) {})
            ' The pixel format is a 32-byte block with RGB and alpha flags, 32 bits per pixel, and
            ' masks red FF0000, green FF00, blue FF and alpha FF000000. The texture caps word and
            ' four zero words then end the 124-byte header.
            For Each v As Integer In {32, &H41, 0, 32, &HFF0000, &HFF00, &HFF, &HFF000000, &H1000, 0, 0, 0, 0}
                w.Write(v)
            Next
            For y As Integer = 0 To height - 1
                For x As Integer = 0 To width - 1
                    ' Rows go top to bottom. ToArgb written little-endian gives the bytes B, G, R,
                    ' A, which the masks above read back as the same colour.
                    w.Write(pixels(x, y).ToArgb())
                Next
            Next
        End Using
        Return path
    End Function

    ' GetDDSFile decodes frame 0 and shows it, pixel for pixel, in the default Form1's PictureBox19.
    <Fact>
    Public Sub ShowsTheDdsTextureInPictureBox19()
        ' The bounds are upper indices, so this array is 4 wide by 2 high. For example, pixel
        ' (1,1) is (255, 50, 120, 95).
        Dim pixels(3, 1) As Color
        For y As Integer = 0 To 1
            For x As Integer = 0 To 3
                pixels(x, y) = Color.FromArgb(255, 40 * x + 10, 100 * y + 20, 30 * x + 60 * y + 5)
            Next
        Next

        Call New FarmingStudio21.LoadDDS().GetDDSFile(WriteDds(pixels))

        Dim image As Bitmap = CType(Global.FarmingStudio21.My.MyProject.Forms.Form1.PictureBox19.Image, Bitmap)
        Assert.Equal(New Size(4, 2), image.Size)
        For y As Integer = 0 To 1
            For x As Integer = 0 To 3
                Assert.Equal(pixels(x, y).ToArgb(), image.GetPixel(x, y).ToArgb())
            Next
        Next
    End Sub

    ' A missing file, or one that holds no image, leaves the picture as it was.
    <Fact>
    Public Sub UnreadableFileLeavesThePictureAsItWas()
        Dim box As PictureBox = Global.FarmingStudio21.My.MyProject.Forms.Form1.PictureBox19
        Dim before As New Bitmap(1, 1)
        ' A known bitmap is planted first, so Assert.Same can prove by reference that neither call
        ' replaced the image.
        box.Image = before
        Dim noImage As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".dds")
        File.WriteAllText(noImage, "no image here")

        ' The first call gets a .dds file holding only text, and the second a path that does not
        ' exist. Either call throwing would fail the test.
        Call New FarmingStudio21.LoadDDS().GetDDSFile(noImage)
        Call New FarmingStudio21.LoadDDS().GetDDSFile(noImage & ".missing")

        Assert.Same(before, box.Image)
    End Sub
End Class
