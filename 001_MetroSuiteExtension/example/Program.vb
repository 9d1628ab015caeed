Imports MetroSuite
Imports MetroSuite.Extension.Controls
Imports MetroSuite.Extension.Styles.Themes

''' <summary>
''' Shows a MetroForm coloured by a ready-made theme:
'''   Example THEME            applies THEME (for example TwitchTheme)
'''   Example THEME FILE       also writes THEME to FILE, or, where FILE exists, applies what it holds
''' </summary>
Module Program
    Sub Main(ByVal args As String())
        Dim theme As MetroSuiteTheme = CType(Activator.CreateInstance(GetType(MetroSuiteTheme).Assembly.GetType(GetType(MetroSuiteTheme).Namespace & "." & args(0), True)), MetroSuiteTheme)
        If args.Length > 1 Then
            If IO.File.Exists(args(1)) Then
                theme = theme.FromFile(args(1))
            Else
                theme.ToFile(args(1))
            End If
        End If

        Dim form As New MetroForm With {.Text = theme.Name, .ClientSize = New Size(360, 220)}
        form.Controls.Add(New MetroTag With {.Text = "Tag", .Location = New Point(20, 20)})
        form.Controls.Add(New MetroTriangularProgress With {.Value = 70, .Location = New Point(220, 20), .Size = New Size(120, 100)})
        form.Controls.Add(New MetroButton With {.Text = "MetroButton", .Location = New Point(20, 60), .Size = New Size(120, 30)})
        form.Controls.Add(New MetroTextbox With {.Text = "MetroTextbox", .Location = New Point(20, 100), .Size = New Size(180, 24)})
        form.Controls.Add(New MetroChecker With {.Text = "MetroChecker", .Location = New Point(20, 140), .Size = New Size(180, 24)})
        theme.ApplyTheme(form)
        Application.Run(form)
    End Sub
End Module
