''' <summary>
''' Checks that a theme's ApplyTheme copies its colours onto a form and onto the Metro controls
''' below it. Each fact builds a fresh tree of controls, calls ApplyTheme once, then compares
''' control properties with the theme's own properties, so the checks hold whatever colours a theme
''' defines. The first fact nests controls inside panels and a tab page, and the second mixes in a
''' plain Form and a plain Button. The third loops over nine ready-made themes.
''' </summary>
Public Class ApplyThemeTests

    ' ApplyTheme colours a MetroForm and every Metro control below it, however deeply nested.
    <Fact>
    Public Sub ApplyThemeColoursTheFormAndEveryNestedMetroControl()
        Dim theme As New TwitchTheme()
        Dim tag As New MetroTag(), progress As New MetroTriangularProgress(), button As New MetroButton()
        Dim textbox As New MetroTextbox(), tabs As New MetroTabControl(), page As New TabPage()
        Dim task As New MetroTask(), box As New MetroControlBox(), chart As New MetroWebChart()
        ' Each list-based control gets one element, so the test shows that ApplyTheme also reaches
        ' items held in lists, not just child controls.
        task.Points.Add(New MetroTaskPoint())
        box.Areas.Add(New MetroControlBoxArea())
        chart.Points.Add(New MetroWebChartPoint())
        Dim inner As New Panel(), outer As New Panel()
        ' The textbox ends up three levels below the form (tab control, page, textbox), and the
        ' tag is three levels down through two panels. The test only passes if ApplyTheme walks
        ' the whole tree rather than the form's direct children.
        page.Controls.Add(textbox)
        tabs.TabPages.Add(page)
        inner.Controls.AddRange(New Control() {tag, progress, button, task, box, chart})
        outer.Controls.Add(inner)
        Dim form As New MetroForm()
        form.Controls.AddRange(New Control() {outer, tabs})

        theme.ApplyTheme(form)

        Assert.Equal(theme.FormBackColor, form.BackColor)
        Assert.Equal(theme.FormAccentColor, form.AccentColor)
        Assert.Equal(MetroSuite.Design.Style.Custom, form.Style)
        Assert.Equal(theme.TagColor, tag.TagColor)
        Assert.Equal(theme.TagEffectColor, tag.EffectColor)
        Assert.Equal(theme.TagBorderColor, tag.BorderColor)
        Assert.Equal(theme.TagForeColor, tag.ForeColor)
        Assert.Equal(theme.TriProgProgressColor, progress.ProgressColor)
        Assert.Equal(theme.TriProgDefaultColor, progress.DefaultColor)
        ' AutoStyle reads False after theming, so applying the theme switches the triangle's
        ' automatic styling off.
        Assert.False(progress.AutoStyle)
        Assert.Equal(theme.ButtonDefaultColor, button.DefaultColor)
        Assert.Equal(MetroSuite.Design.Style.Custom, button.Style)
        Assert.Equal(theme.TextboxBorderColor, textbox.BorderColor)
        ' The plain TabPage is expected to take the form's back colour.
        Assert.Equal(theme.FormBackColor, page.BackColor)
        Assert.Equal(theme.TabItemColor, tabs.ItemColor)
        Assert.Equal(theme.TaskCircleColor, task.Points(0).CirceColor)
        Assert.Equal(theme.ControlboxIconColor, box.Areas(0).IconColor)
        ' Web chart points take WebChartFillColor lightened by 0.3. For example, a channel of 100
        ' becomes 100 + 155 × 0.3 = 146.5, which CInt rounds to even, giving 146.
        Assert.Equal(MetroColors.ChangeColorBrightness(theme.WebChartFillColor, 0.3F), chart.Points(0).Color)
    End Sub

    ' A plain Form takes only the back and fore colours; its Metro children are still styled, its
    ' other children are left alone.
    <Fact>
    Public Sub PlainFormGetsOnlyBackAndForeColours()
        Dim theme As New SoftDarkTheme()
        Dim form As New Form(), button As New MetroButton(), plain As New Button With {.BackColor = Color.Orange}
        form.Controls.AddRange(New Control() {button, plain})

        theme.ApplyTheme(form)

        Assert.Equal(theme.FormBackColor, form.BackColor)
        Assert.Equal(theme.FormForeColor, form.ForeColor)
        Assert.Equal(theme.ButtonDefaultColor, button.DefaultColor)
        ' The plain Button keeps its Orange, which proves that non-Metro children are left
        ' untouched.
        Assert.Equal(Color.Orange, plain.BackColor)
    End Sub

    ' Each ready-made theme names itself and themes a MetroTag with its own colours, and
    ' tab header text stands out from the header.
    <Fact>
    Public Sub ReadyMadeThemesApplyTheirOwnColours()
        Dim themes As MetroSuiteTheme() = {New MetroSteamTheme(), New SamsungHealthTheme(), New NavyPinkTheme(), New SoftDarkTheme(),
            New SoftLightTheme(), New SuperCleanTheme(), New TwitchTheme(), New YoutubeDarkTheme(), New YoutubeLightTheme()}
        For Each theme In themes
            Dim tag As New MetroTag()
            Dim tabs As New MetroTabControl()
            Dim form As New MetroForm()
            form.Controls.AddRange(New Control() {tag, tabs})
            theme.ApplyTheme(form)
            ' Each theme's Name must equal its class name, which is the name the example program
            ' takes on its command line and shows as the window title.
            Assert.Equal(theme.GetType().Name, theme.Name)
            Assert.False(theme.TagColor.IsEmpty)
            Assert.Equal(theme.TagColor, tag.TagColor)
            Assert.Equal(theme.FormBackColor, form.BackColor)
            ' GetBrightness is HSL lightness from 0 to 1. Header text must differ from the header
            ' item colour by more than 0.25, and the theme's name labels any failure.
            Assert.True(Math.Abs(tabs.HeaderForeColor.GetBrightness() - tabs.HeaderItemColor.GetBrightness()) > 0.25F, theme.Name)
        Next
    End Sub
End Class
