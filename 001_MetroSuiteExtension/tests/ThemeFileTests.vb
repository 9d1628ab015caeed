Imports System.IO

Public Class ThemeFileTests
    ' Members of the theme that the file format does not carry.
    Private Shared ReadOnly NotInFile As String() = {"ExpanderDefaultColor"}

    Private Shared Function WriteTemp(ParamArray lines As String()) As String
        Dim path As String = System.IO.Path.GetTempFileName()
        File.WriteAllLines(path, lines)
        Return path
    End Function

    ' A theme written with ToFile and read with FromFile keeps every colour, its
    ' alpha included, both flags and its texts.
    <Fact>
    Public Sub RoundTripKeepsEveryColourAndBothFlags()
        Dim theme As New MetroSuiteTheme With {.Name = "Round", .Creator = "Tests", .Info = "a=b", .TextboxLineOnly = True, .ControlboxInvertColor = True}
        Dim colours = GetType(IMetroSuiteTheme).GetProperties().Where(Function(p) p.PropertyType Is GetType(Color) AndAlso Not NotInFile.Contains(p.Name)).ToList()
        For i As Integer = 0 To colours.Count - 1
            colours(i).SetValue(theme, Color.FromArgb(i + 10, i, 255 - i, (i * 7) Mod 256))
        Next
        Dim path As String = System.IO.Path.GetTempFileName()
        theme.ToFile(path)

        Dim loaded As MetroSuiteTheme = New MetroSuiteTheme().FromFile(path)

        Assert.Equal(161, colours.Count)
        For Each p In colours
            Assert.Equal(CType(p.GetValue(theme), Color).ToArgb(), CType(p.GetValue(loaded), Color).ToArgb())
        Next
        Assert.True(loaded.TextboxLineOnly)
        Assert.True(loaded.ControlboxInvertColor)
        Assert.Equal("a=b", loaded.Info)
        Assert.Equal("Round", loaded.Name)
    End Sub

    ' FromFile's error paths: an unreadable file gives Nothing; three numbers are read as an opaque
    ' colour; an unrecognised colour value reads as White and an unrecognised flag as False.
    <Fact>
    Public Sub FromFileErrorPaths()
        Assert.Null(New MetroSuiteTheme().FromFile(System.IO.Path.Combine(System.IO.Path.GetTempPath(), Guid.NewGuid().ToString())))

        Dim theme As MetroSuiteTheme = New MetroSuiteTheme().FromFile(WriteTemp(
            "FormBackColor=color[10,20,30]", "FormForeColor=blue", "ButtonDefaultColor=color[1,2]", "TextboxLineOnly=yes", "ControlBoxInvertColor= TRUE "))

        Assert.Equal(Color.FromArgb(255, 10, 20, 30), theme.FormBackColor)
        Assert.Equal(Color.White.ToArgb(), theme.FormForeColor.ToArgb())
        Assert.Equal(Color.White.ToArgb(), theme.ButtonDefaultColor.ToArgb())
        Assert.False(theme.TextboxLineOnly)
        Assert.True(theme.ControlboxInvertColor)
        Assert.True(theme.TagColor.IsEmpty)
        Assert.Throws(Of FormatException)(Function() New MetroSuiteTheme().FromFile(WriteTemp("TagColor=color[1,2,3]x")))
    End Sub
End Class
