<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the real main form through its default instance. Test parallelization is disabled for the
''' assembly, so this class and LoadDDSTests never use Form1 at the same time.
''' </summary>
Public Class MainWindowTests

    ' The main window, made as the program makes it (the default instance that
    ' MyApplication.OnCreateMainForm hands on), shows its pages, images and texts, and takes input.
    <Fact>
    Public Sub MainWindowOpensWithItsPagesAndTakesInput()
        Dim form As FarmingStudio21.Form1 = Global.FarmingStudio21.My.MyProject.Forms.Form1
        form.Show()
        ' Pumps pending window messages so the shown form is created and laid out before the
        ' checks.
        Application.DoEvents()
        Try
            Assert.True(form.Visible)
            Assert.Equal("FarmingStudio21", form.Text)
            Assert.NotNull(form.Icon)
            Assert.Equal(14, form.MetroTabControl1.TabPages.Count)
            Assert.Equal(2, form.MetroTabControl2.TabPages.Count)
            Assert.NotNull(form.PictureBox3.Image)
            Assert.Equal("ModStudio Öffnen", form.Button19.Text.Trim())
            Assert.Equal("", form.Label177.Text)

            ' TabPage4 is expected at index 3. MetroComboBox4 is expected to be visible once that
            ' page is selected and the messages are pumped.
            form.MetroTabControl1.SelectedTab = form.TabPage4
            Application.DoEvents()
            Assert.Equal(3, form.MetroTabControl1.SelectedIndex)
            Assert.True(form.MetroComboBox4.Visible)

            form.MetroComboBox4.SelectedIndex = 3
            Assert.Equal("trucks", form.MetroComboBox4.SelectedItem)
            form.MetroTextbox1.Text = "4200"
            Assert.Equal("4200", form.MetroTextbox1.Text)
            form.MetroChecker1.Checked = Not form.MetroChecker1.Checked
            form.MetroSwitch3.Checked = Not form.MetroSwitch3.Checked
        Finally
            ' The form is closed in Finally, so a failed assertion still closes the window before
            ' later tests use Form1.
            form.Close()
        End Try
    End Sub

End Class
