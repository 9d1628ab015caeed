Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Form1))
        Panel61.Name = "Panel61"
        Panel61.Size = New Size(5, 30)
        Panel61.TabIndex = 42
        Button22.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        Button22.Dock = DockStyle.Right
        Button22.FlatAppearance.BorderSize = 0
        Button22.FlatAppearance.MouseDownBackColor = Color.FromArgb(CByte(44), CByte(77), CByte(107))
        Button22.FlatAppearance.MouseOverBackColor = Color.FromArgb(CByte(68), CByte(117), CByte(165))
        Button22.FlatStyle = FlatStyle.Flat
        Button22.Font = New Font("Segoe UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Button22.ForeColor = Color.White
        Button22.Image = CType(resources.GetObject("Button22.Image"), Image)
        Button22.ImageAlign = ContentAlignment.MiddleLeft
        Button22.Location = New Point(681, 10)
        Button22.Name = "Button22"
        Button22.Padding = New Padding(10, 0, 10, 0)
        Button22.Size = New Size(156, 30)
        Button22.TabIndex = 40
        Button22.Text = "Zurück zum Start"
        Button22.TextAlign = ContentAlignment.MiddleRight
        Button22.UseVisualStyleBackColor = False
        Label17.Dock = DockStyle.Left
        Label17.Font = New Font("Segoe UI Semibold", 14.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label17.ForeColor = Color.White
        Label17.Location = New Point(0, 0)
        Label17.Name = "Label17"
        Label17.Size = New Size(269, 50)
        Label17.TabIndex = 9
        Label17.Text = "FarmingControl"
        Label17.TextAlign = ContentAlignment.MiddleLeft
        MetroTabControl2.Alignment = TabAlignment.Top
        MetroTabControl2.AnimationSpeed = 20
        MetroTabControl2.Appearance = Appearance.Normal
        MetroTabControl2.AutoBackColor = False
        MetroTabControl2.BackgroundImageLayout = ImageLayout.None
        MetroTabControl2.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroTabControl2.Controls.Add(TabPage10)
        MetroTabControl2.Controls.Add(TabPage11)
        MetroTabControl2.Dock = DockStyle.Bottom
        MetroTabControl2.Font = New Font("Segoe UI", 9.0!)
        MetroTabControl2.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTabControl2.HeaderForeColor = Color.FromArgb(CByte(106), CByte(115), CByte(124))
        MetroTabControl2.HeaderItemColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTabControl2.HotTrack = True
        MetroTabControl2.HoverBorderColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTabControl2.HoverColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTabControl2.ImageWidth = 2
        MetroTabControl2.ItemColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTabControl2.ItemForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTabControl2.ItemSize = New Size(10, 15)
        MetroTabControl2.Location = New Point(3, 35)
        MetroTabControl2.Multiline = True
        MetroTabControl2.Name = "MetroTabControl2"
        MetroTabControl2.SelectedBorderColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTabControl2.SelectedForeColor = Color.White
        MetroTabControl2.SelectedIndex = 0
        MetroTabControl2.SelectedItemColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTabControl2.SelectedItemLineColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTabControl2.SelectedTabIsBold = False
        MetroTabControl2.Size = New Size(1259, 669)
        MetroTabControl2.SizeMode = TabSizeMode.Fixed
        MetroTabControl2.Style = MetroSuite.Design.Style.Dark
        MetroTabControl2.TabContainerColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTabControl2.TabIndex = 44
        MetroTabControl2.TriangleWidth = 3
        TabPage10.BackColor = Color.Black
        TabPage10.Controls.Add(Panel37)
        TabPage10.Location = New Point(4, 19)
        TabPage10.Name = "TabPage10"
        TabPage10.Padding = New Padding(3)
        TabPage10.Size = New Size(1251, 646)
        TabPage10.TabIndex = 0
        TabPage10.Text = "TabPage10"
        Panel37.Controls.Add(Panel45)
        Panel37.Controls.Add(Panel40)
        Panel37.Controls.Add(Panel39)
        Panel37.Dock = DockStyle.Top
        Panel37.Location = New Point(3, 3)
        Panel37.Name = "Panel37"
        Panel37.Padding = New Padding(5)
        Panel37.Size = New Size(1245, 610)
        Panel37.TabIndex = 43
        Panel45.AutoScroll = True
        Panel45.BackColor = Color.FromArgb(CByte(25), CByte(25), CByte(25))
        Panel45.Controls.Add(Label208)
        Panel45.Controls.Add(MetroSwitch3)
        Panel45.Controls.Add(Button82)
        Panel45.Controls.Add(Button15)
        Panel45.Controls.Add(MetroChecker2)
        Panel45.Controls.Add(Button14)
        Panel45.Controls.Add(MetroChecker1)
        Panel45.Dock = DockStyle.Top
        Panel45.Location = New Point(5, 93)
        Panel45.Name = "Panel45"
        Panel45.Size = New Size(1235, 509)
        Panel45.TabIndex = 34
        Label208.ForeColor = Color.White
        Label208.Location = New Point(8, 65)
        Label208.Name = "Label208"
        Label208.Size = New Size(121, 21)
        Label208.TabIndex = 33
        Label208.Text = "LS19 Sicherung"
        MetroSwitch3.BackColor = Color.Transparent
        MetroSwitch3.BackgroundImageLayout = ImageLayout.None
        MetroSwitch3.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroSwitch3.CheckColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroSwitch3.DefaultColor = Color.FromArgb(CByte(190), CByte(190), CByte(190))
        MetroSwitch3.Font = New Font("Segoe UI", 9.0!)
        MetroSwitch3.HoverColor = Color.FromArgb(CByte(0), CByte(153), CByte(255))
        MetroSwitch3.Location = New Point(11, 89)
        MetroSwitch3.Name = "MetroSwitch3"
        MetroSwitch3.Size = New Size(49, 23)
        MetroSwitch3.SwitchColor = Color.White
        MetroSwitch3.TabIndex = 32
        Button82.AutoEllipsis = True
        Button82.AutoSizeMode = AutoSizeMode.GrowAndShrink
        Button82.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        Button82.BackgroundImageLayout = ImageLayout.Stretch
        Button82.Cursor = Cursors.Arrow
        Button82.FlatAppearance.BorderSize = 0
        Button82.FlatAppearance.MouseDownBackColor = Color.Red
        Button82.FlatAppearance.MouseOverBackColor = Color.IndianRed
        Button82.FlatStyle = FlatStyle.Flat
        Button82.Font = New Font("Segoe UI", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Button82.ForeColor = Color.FromArgb(CByte(51), CByte(102), CByte(153))
        Button82.ImageAlign = ContentAlignment.MiddleLeft
        Button82.Location = New Point(165, 128)
        Button82.Name = "Button82"
        Button82.Size = New Size(152, 42)
        Button82.TabIndex = 31
        Button82.Text = "LS19 Problembehandlung"
        Button82.UseVisualStyleBackColor = False
        Button82.Visible = False
        Button15.AutoEllipsis = True
        Button15.AutoSizeMode = AutoSizeMode.GrowAndShrink
        Button15.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        Button15.BackgroundImageLayout = ImageLayout.Stretch
        Button15.Cursor = Cursors.Arrow
        Button15.FlatAppearance.BorderSize = 0
        Button15.FlatAppearance.MouseDownBackColor = Color.Red
        Button15.FlatAppearance.MouseOverBackColor = Color.IndianRed
        Button15.FlatStyle = FlatStyle.Flat
        Button15.Font = New Font("Segoe UI", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Button15.ForeColor = Color.FromArgb(CByte(51), CByte(102), CByte(153))
        Button15.ImageAlign = ContentAlignment.MiddleLeft
        Button15.Location = New Point(7, 128)
        Button15.Name = "Button15"
        Button15.Size = New Size(152, 42)
        Button15.TabIndex = 30
        Button15.Text = "LS19 Zurücksetzen"
        Button15.UseVisualStyleBackColor = False
        MetroChecker2.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroChecker2.BackgroundImageLayout = ImageLayout.None
        MetroChecker2.CheckColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroChecker2.CheckedBorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroChecker2.DefaultColor = Color.FromArgb(CByte(63), CByte(63), CByte(63))
        MetroChecker2.Font = New Font("Segoe UI", 9.0!)
        MetroChecker2.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroChecker2.HoverColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroChecker2.Location = New Point(9, 40)
        MetroChecker2.Name = "MetroChecker2"
        MetroChecker2.PressedColor = Color.FromArgb(CByte(0), CByte(99), CByte(165))
        MetroChecker2.Size = New Size(153, 14)
        MetroChecker2.Style = MetroSuite.Design.Style.Dark
        MetroChecker2.TabIndex = 29
        MetroChecker2.Text = "LS19 Intro Überspringen"
        Button14.AutoEllipsis = True
        Button14.AutoSizeMode = AutoSizeMode.GrowAndShrink
        Button14.BackColor = Color.FromArgb(CByte(63), CByte(63), CByte(70))
        Button14.BackgroundImageLayout = ImageLayout.Stretch
        Button14.Cursor = Cursors.WaitCursor
        Button14.FlatAppearance.BorderSize = 0
        Button14.FlatStyle = FlatStyle.Flat
        Button14.Font = New Font("Segoe UI", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Button14.ForeColor = Color.FromArgb(CByte(51), CByte(102), CByte(153))
        Button14.ImageAlign = ContentAlignment.MiddleLeft
        Button14.Location = New Point(-2, 192)
        Button14.Name = "Button14"
        Button14.Size = New Size(152, 42)
        Button14.TabIndex = 28
        Button14.Text = "LS19 Hintergrund Ändern"
        Button14.UseVisualStyleBackColor = False
        Button14.Visible = False
        MetroChecker1.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroChecker1.BackgroundImageLayout = ImageLayout.None
        MetroChecker1.CheckColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroChecker1.CheckedBorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroChecker1.DefaultColor = Color.FromArgb(CByte(63), CByte(63), CByte(63))
        MetroChecker1.Font = New Font("Segoe UI", 9.0!)
        MetroChecker1.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroChecker1.HoverColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroChecker1.Location = New Point(9, 16)
        MetroChecker1.Name = "MetroChecker1"
        MetroChecker1.PressedColor = Color.FromArgb(CByte(0), CByte(99), CByte(165))
        MetroChecker1.Size = New Size(141, 14)
        MetroChecker1.Style = MetroSuite.Design.Style.Dark
        MetroChecker1.TabIndex = 0
        MetroChecker1.Text = "LS19 Entwicklermodus"
        Panel40.AutoScroll = True
        Panel40.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        Panel40.Controls.Add(Panel44)
        Panel40.Controls.Add(Label22)
        Panel40.Dock = DockStyle.Top
        Panel40.Location = New Point(5, 50)
        Panel40.Name = "Panel40"
        Panel40.Size = New Size(1235, 43)
        Panel40.TabIndex = 33
        Panel44.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        Panel44.Controls.Add(Label144)
        Panel44.Dock = DockStyle.Right
        Panel44.Location = New Point(895, 0)
        Panel44.Name = "Panel44"
        Panel44.Padding = New Padding(4)
        Panel44.Size = New Size(340, 43)
        Panel44.TabIndex = 95
        Label144.Dock = DockStyle.Right
        Label144.Font = New Font("Segoe UI Semilight", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label144.Location = New Point(7, 4)
        Label144.Name = "Label144"
        Label144.Size = New Size(329, 35)
        Label144.TabIndex = 0
        Label144.Text = "Für manche Funktionen sind Erweiterte Rechte erforderlich"
        Label144.TextAlign = ContentAlignment.TopRight
        Label22.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        Label22.Dock = DockStyle.Left
        Label22.Font = New Font("Segoe UI Black", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label22.Location = New Point(0, 0)
        Label22.Name = "Label22"
        Label22.Padding = New Padding(8, 0, 0, 0)
        Label22.Size = New Size(174, 43)
        Label22.TabIndex = 90
        Label22.Text = "Spiel Einstellungen"
        Label22.TextAlign = ContentAlignment.MiddleLeft
        Panel39.Dock = DockStyle.Top
        Panel39.Location = New Point(5, 5)
        Panel39.Name = "Panel39"
        Panel39.Size = New Size(1235, 45)
        Panel39.TabIndex = 1
        TabPage11.BackColor = Color.Black
        TabPage11.Controls.Add(Panel35)
        TabPage11.ForeColor = Color.White
        TabPage11.Location = New Point(4, 19)
        TabPage11.Name = "TabPage11"
        TabPage11.Padding = New Padding(3)
        TabPage11.Size = New Size(1251, 646)
        TabPage11.TabIndex = 1
        TabPage11.Text = "TabPage11"
        Panel35.Controls.Add(Panel48)
        Panel35.Controls.Add(Panel46)
        Panel35.Controls.Add(Panel38)
        Panel35.Dock = DockStyle.Top
        Panel35.Location = New Point(3, 3)
        Panel35.Name = "Panel35"
        Panel35.Padding = New Padding(5)
        Panel35.Size = New Size(1245, 636)
        Panel35.TabIndex = 42
        Panel48.AutoScroll = True
        Panel48.BackColor = Color.FromArgb(CByte(25), CByte(25), CByte(25))
        Panel48.Controls.Add(Panel136)
        Panel48.Controls.Add(Label100)
        Panel48.Controls.Add(Panel120)
        Panel48.Controls.Add(Panel117)
        Panel48.Dock = DockStyle.Top
        Panel48.Location = New Point(5, 93)
        Panel48.Name = "Panel48"
        Panel48.Size = New Size(1235, 535)
        Panel48.TabIndex = 35
        Panel136.BackColor = Color.FromArgb(CByte(30), CByte(30), CByte(30))
        Panel136.Controls.Add(Button76)
        Panel136.Controls.Add(Panel149)
        Panel136.Controls.Add(Label118)
        Panel136.Controls.Add(Panel148)
        Panel136.Controls.Add(Panel144)
        Panel136.Controls.Add(Label102)
        Panel136.Controls.Add(Panel138)
        Panel136.Controls.Add(Panel137)
        Panel136.Controls.Add(Label101)
        Panel136.Dock = DockStyle.Top
        Panel136.Location = New Point(0, 342)
        Panel136.Name = "Panel136"
        Panel136.Padding = New Padding(5)
        Panel136.Size = New Size(1235, 189)
        Panel136.TabIndex = 5
        Button76.BackColor = Color.FromArgb(CByte(51), CByte(102), CByte(153))
        Button76.FlatAppearance.BorderSize = 0
        Button76.FlatAppearance.MouseDownBackColor = Color.FromArgb(CByte(44), CByte(77), CByte(107))
        Button76.FlatAppearance.MouseOverBackColor = Color.FromArgb(CByte(68), CByte(117), CByte(165))
        Button76.FlatStyle = FlatStyle.Flat
        Button76.Font = New Font("Segoe UI Black", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button76.ForeColor = Color.White
        Button76.Image = CType(resources.GetObject("Button76.Image"), Image)
        Button76.ImageAlign = ContentAlignment.MiddleLeft
        Button76.Location = New Point(517, 82)
        Button76.Name = "Button76"
        Button76.Padding = New Padding(10, 0, 10, 0)
        Button76.Size = New Size(197, 57)
        Button76.TabIndex = 44
        Button76.Text = "Download Mod-File"
        Button76.TextAlign = ContentAlignment.MiddleRight
        Button76.UseVisualStyleBackColor = False
        Button76.Visible = False
        Panel149.BackColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        Panel149.Controls.Add(MetroTextbox31)
        Panel149.Controls.Add(Label123)
        Panel149.Controls.Add(MetroTextbox30)
        Panel149.Controls.Add(Label122)
        Panel149.Controls.Add(MetroTextbox27)
        Panel149.Controls.Add(Label121)
        Panel149.Location = New Point(8, 24)
        Panel149.Name = "Panel149"
        Panel149.Size = New Size(281, 158)
        Panel149.TabIndex = 50
        MetroTextbox31.BackgroundImageLayout = ImageLayout.None
        MetroTextbox31.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroTextbox31.DefaultColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTextbox31.DisabledColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        MetroTextbox31.Dock = DockStyle.Top
        MetroTextbox31.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTextbox31.HideSelection = False
        MetroTextbox31.HoverColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTextbox31.Location = New Point(0, 94)
        MetroTextbox31.Name = "MetroTextbox31"
        MetroTextbox31.PasswordChar = ChrW(0)
        MetroTextbox31.Size = New Size(281, 23)
        MetroTextbox31.Style = MetroSuite.Design.Style.Dark
        MetroTextbox31.TabIndex = 37
        Label123.Dock = DockStyle.Top
        Label123.Location = New Point(0, 78)
        Label123.Name = "Label123"
        Label123.Size = New Size(281, 16)
        Label123.TabIndex = 38
        Label123.Text = "OverlayTransparancy"
        Label123.TextAlign = ContentAlignment.MiddleLeft
        MetroTextbox30.BackgroundImageLayout = ImageLayout.None
        MetroTextbox30.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroTextbox30.DefaultColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTextbox30.DisabledColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        MetroTextbox30.Dock = DockStyle.Top
        MetroTextbox30.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTextbox30.HideSelection = False
        MetroTextbox30.HoverColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTextbox30.Location = New Point(0, 55)
        MetroTextbox30.Name = "MetroTextbox30"
        MetroTextbox30.PasswordChar = ChrW(0)
        MetroTextbox30.Size = New Size(281, 23)
        MetroTextbox30.Style = MetroSuite.Design.Style.Dark
        MetroTextbox30.TabIndex = 35
        Label122.Dock = DockStyle.Top
        Label122.Location = New Point(0, 39)
        Label122.Name = "Label122"
        Label122.Size = New Size(281, 16)
        Label122.TabIndex = 36
        Label122.Text = "OverlayBorder"
        Label122.TextAlign = ContentAlignment.MiddleLeft
        MetroTextbox27.BackgroundImageLayout = ImageLayout.None
        MetroTextbox27.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroTextbox27.DefaultColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTextbox27.DisabledColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        MetroTextbox27.Dock = DockStyle.Top
        MetroTextbox27.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTextbox27.HideSelection = False
        MetroTextbox27.HoverColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTextbox27.Location = New Point(0, 16)
        MetroTextbox27.Name = "MetroTextbox27"
        MetroTextbox27.PasswordChar = ChrW(0)
        MetroTextbox27.Size = New Size(281, 23)
        MetroTextbox27.Style = MetroSuite.Design.Style.Dark
        MetroTextbox27.TabIndex = 33
        Label121.Dock = DockStyle.Top
        Label121.Location = New Point(0, 0)
        Label121.Name = "Label121"
        Label121.Size = New Size(281, 16)
        Label121.TabIndex = 34
        Label121.Text = "fontSize"
        Label121.TextAlign = ContentAlignment.MiddleLeft
        Label118.Location = New Point(5, 5)
        Label118.Name = "Label118"
        Label118.Size = New Size(284, 19)
        Label118.TabIndex = 49
        Label118.Text = "Style"
        Panel148.BackColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        Panel148.Controls.Add(Panel151)
        Panel148.Location = New Point(962, 23)
        Panel148.Name = "Panel148"
        Panel148.Padding = New Padding(5)
        Panel148.Size = New Size(264, 56)
        Panel148.TabIndex = 48
        Panel151.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        Panel151.Controls.Add(Label124)
        Panel151.Controls.Add(MetroTextbox33)
        Panel151.Controls.Add(Label125)
        Panel151.Controls.Add(MetroTextbox34)
        Panel151.Controls.Add(MetroChecker21)
        Panel151.Dock = DockStyle.Top
        Panel151.Location = New Point(5, 5)
        Panel151.Name = "Panel151"
        Panel151.Size = New Size(254, 51)
        Panel151.TabIndex = 46
        Label124.Location = New Point(152, 3)
        Label124.Name = "Label124"
        Label124.Size = New Size(94, 19)
        Label124.TabIndex = 47
        Label124.Text = "posY"
        MetroTextbox33.BackgroundImageLayout = ImageLayout.None
        MetroTextbox33.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroTextbox33.DefaultColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTextbox33.DisabledColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        MetroTextbox33.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTextbox33.HideSelection = False
        MetroTextbox33.HoverColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTextbox33.Location = New Point(154, 23)
        MetroTextbox33.Name = "MetroTextbox33"
        MetroTextbox33.PasswordChar = ChrW(0)
        MetroTextbox33.Size = New Size(92, 21)
        MetroTextbox33.Style = MetroSuite.Design.Style.Dark
        MetroTextbox33.TabIndex = 46
        Label125.Location = New Point(54, 3)
        Label125.Name = "Label125"
        Label125.Size = New Size(94, 19)
        Label125.TabIndex = 45
        Label125.Text = "posX"
        MetroTextbox34.BackgroundImageLayout = ImageLayout.None
        MetroTextbox34.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroTextbox34.DefaultColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTextbox34.DisabledColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        MetroTextbox34.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTextbox34.HideSelection = False
        MetroTextbox34.HoverColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTextbox34.Location = New Point(56, 23)
        MetroTextbox34.Name = "MetroTextbox34"
        MetroTextbox34.PasswordChar = ChrW(0)
        MetroTextbox34.Size = New Size(92, 21)
        MetroTextbox34.Style = MetroSuite.Design.Style.Dark
        MetroTextbox34.TabIndex = 44
        MetroChecker21.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroChecker21.BackgroundImageLayout = ImageLayout.None
        MetroChecker21.CheckColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroChecker21.CheckedBorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroChecker21.DefaultColor = Color.FromArgb(CByte(63), CByte(63), CByte(63))
        MetroChecker21.Font = New Font("Segoe UI", 9.0!)
        MetroChecker21.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroChecker21.HoverColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroChecker21.Location = New Point(3, 3)
        MetroChecker21.Name = "MetroChecker21"
        MetroChecker21.PressedColor = Color.FromArgb(CByte(0), CByte(99), CByte(165))
        MetroChecker21.Size = New Size(49, 14)
        MetroChecker21.Style = MetroSuite.Design.Style.Dark
        MetroChecker21.TabIndex = 43
        MetroChecker21.Text = "temp"
        Panel144.BackColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        Panel144.Controls.Add(Panel145)
        Panel144.Controls.Add(Panel146)
        Panel144.Controls.Add(Panel147)
        Panel144.Location = New Point(692, 23)
        Panel144.Name = "Panel144"
        Panel144.Padding = New Padding(5)
        Panel144.Size = New Size(264, 159)
        Panel144.TabIndex = 47
        Panel145.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        Panel145.Controls.Add(Label107)
        Panel145.Controls.Add(MetroTextbox18)
        Panel145.Controls.Add(Label110)
        Panel145.Controls.Add(MetroTextbox21)
        Panel145.Controls.Add(MetroChecker16)
        Panel145.Dock = DockStyle.Top
        Panel145.Location = New Point(5, 107)
        Panel145.Name = "Panel145"
        Panel145.Size = New Size(254, 51)
        Panel145.TabIndex = 48
        Label107.Location = New Point(152, 3)
        Label107.Name = "Label107"
        Label107.Size = New Size(94, 19)
        Label107.TabIndex = 47
        Label107.Text = "posY"
        MetroTextbox18.BackgroundImageLayout = ImageLayout.None
        MetroTextbox18.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroTextbox18.DefaultColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTextbox18.DisabledColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        MetroTextbox18.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTextbox18.HideSelection = False
        MetroTextbox18.HoverColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTextbox18.Location = New Point(154, 23)
        MetroTextbox18.Name = "MetroTextbox18"
        MetroTextbox18.PasswordChar = ChrW(0)
        MetroTextbox18.Size = New Size(92, 21)
        MetroTextbox18.Style = MetroSuite.Design.Style.Dark
        MetroTextbox18.TabIndex = 46
        Label110.Location = New Point(57, 3)
        Label110.Name = "Label110"
        Label110.Size = New Size(89, 19)
        Label110.TabIndex = 45
        Label110.Text = "posX"
        MetroTextbox21.BackgroundImageLayout = ImageLayout.None
        MetroTextbox21.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroTextbox21.DefaultColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTextbox21.DisabledColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        MetroTextbox21.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTextbox21.HideSelection = False
        MetroTextbox21.HoverColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTextbox21.Location = New Point(56, 23)
        MetroTextbox21.Name = "MetroTextbox21"
        MetroTextbox21.PasswordChar = ChrW(0)
        MetroTextbox21.Size = New Size(92, 21)
        MetroTextbox21.Style = MetroSuite.Design.Style.Dark
        MetroTextbox21.TabIndex = 44
        MetroChecker16.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroChecker16.BackgroundImageLayout = ImageLayout.None
        MetroChecker16.CheckColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroChecker16.CheckedBorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroChecker16.DefaultColor = Color.FromArgb(CByte(63), CByte(63), CByte(63))
        MetroChecker16.Font = New Font("Segoe UI", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        MetroChecker16.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroChecker16.HoverColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroChecker16.Location = New Point(3, 3)
        MetroChecker16.Name = "MetroChecker16"
        MetroChecker16.PressedColor = Color.FromArgb(CByte(0), CByte(99), CByte(165))
        MetroChecker16.Size = New Size(54, 14)
        MetroChecker16.Style = MetroSuite.Design.Style.Dark
        MetroChecker16.TabIndex = 43
        MetroChecker16.Text = "shuttle"
        Panel146.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        Panel146.Controls.Add(Label115)
        Panel146.Controls.Add(MetroTextbox25)
        Panel146.Controls.Add(Label116)
        Panel146.Controls.Add(MetroTextbox26)
        Panel146.Controls.Add(MetroChecker17)
        Panel146.Dock = DockStyle.Top
        Panel146.Location = New Point(5, 56)
        Panel146.Name = "Panel146"
        Panel146.Size = New Size(254, 51)
        Panel146.TabIndex = 47
        Label115.Location = New Point(152, 3)
        Label115.Name = "Label115"
        Label115.Size = New Size(94, 19)
        Label115.TabIndex = 47
        Label115.Text = "posY"
        MetroTextbox25.BackgroundImageLayout = ImageLayout.None
        MetroTextbox25.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroTextbox25.DefaultColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTextbox25.DisabledColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        MetroTextbox25.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTextbox25.HideSelection = False
        MetroTextbox25.HoverColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTextbox25.Location = New Point(154, 23)
        MetroTextbox25.Name = "MetroTextbox25"
        MetroTextbox25.PasswordChar = ChrW(0)
        MetroTextbox25.Size = New Size(92, 21)
        MetroTextbox25.Style = MetroSuite.Design.Style.Dark
        MetroTextbox25.TabIndex = 46
        Label116.Location = New Point(54, 3)
        Label116.Name = "Label116"
        Label116.Size = New Size(94, 19)
        Label116.TabIndex = 45
        Label116.Text = "posX"
        MetroTextbox26.BackgroundImageLayout = ImageLayout.None
        MetroTextbox26.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroTextbox26.DefaultColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTextbox26.DisabledColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        MetroTextbox26.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTextbox26.HideSelection = False
        MetroTextbox26.HoverColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTextbox26.Location = New Point(56, 23)
        MetroTextbox26.Name = "MetroTextbox26"
        MetroTextbox26.PasswordChar = ChrW(0)
        MetroTextbox26.Size = New Size(92, 21)
        MetroTextbox26.Style = MetroSuite.Design.Style.Dark
        MetroTextbox26.TabIndex = 44
        MetroChecker17.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroChecker17.BackgroundImageLayout = ImageLayout.None
        MetroChecker17.CheckColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroChecker17.CheckedBorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroChecker17.DefaultColor = Color.FromArgb(CByte(63), CByte(63), CByte(63))
        MetroChecker17.Font = New Font("Segoe UI", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        MetroChecker17.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroChecker17.HoverColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroChecker17.Location = New Point(3, 3)
        MetroChecker17.Name = "MetroChecker17"
        MetroChecker17.PressedColor = Color.FromArgb(CByte(0), CByte(99), CByte(165))
        MetroChecker17.Size = New Size(40, 14)
        MetroChecker17.Style = MetroSuite.Design.Style.Dark
        MetroChecker17.TabIndex = 43
        MetroChecker17.Text = "rpm"
        Panel147.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        Panel147.Controls.Add(Label119)
        Panel147.Controls.Add(MetroTextbox28)
        Panel147.Controls.Add(Label120)
        Panel147.Controls.Add(MetroTextbox29)
        Panel147.Controls.Add(MetroChecker18)
        Panel147.Dock = DockStyle.Top
        Panel147.Location = New Point(5, 5)
        Panel147.Name = "Panel147"
        Panel147.Size = New Size(254, 51)
        Panel147.TabIndex = 46
        Label119.Location = New Point(152, 3)
        Label119.Name = "Label119"
        Label119.Size = New Size(94, 19)
        Label119.TabIndex = 47
        Label119.Text = "posY"
        MetroTextbox28.BackgroundImageLayout = ImageLayout.None
        MetroTextbox28.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroTextbox28.DefaultColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTextbox28.DisabledColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        MetroTextbox28.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTextbox28.HideSelection = False
        MetroTextbox28.HoverColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTextbox28.Location = New Point(154, 23)
        MetroTextbox28.Name = "MetroTextbox28"
        MetroTextbox28.PasswordChar = ChrW(0)
        MetroTextbox28.Size = New Size(92, 21)
        MetroTextbox28.Style = MetroSuite.Design.Style.Dark
        MetroTextbox28.TabIndex = 46
        Label120.Location = New Point(54, 3)
        Label120.Name = "Label120"
        Label120.Size = New Size(94, 19)
        Label120.TabIndex = 45
        Label120.Text = "posX"
        MetroTextbox29.BackgroundImageLayout = ImageLayout.None
        MetroTextbox29.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroTextbox29.DefaultColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTextbox29.DisabledColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        MetroTextbox29.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTextbox29.HideSelection = False
        MetroTextbox29.HoverColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTextbox29.Location = New Point(56, 23)
        MetroTextbox29.Name = "MetroTextbox29"
        MetroTextbox29.PasswordChar = ChrW(0)
        MetroTextbox29.Size = New Size(92, 21)
        MetroTextbox29.Style = MetroSuite.Design.Style.Dark
        MetroTextbox29.TabIndex = 44
        MetroChecker18.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroChecker18.BackgroundImageLayout = ImageLayout.None
        MetroChecker18.CheckColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroChecker18.CheckedBorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroChecker18.DefaultColor = Color.FromArgb(CByte(63), CByte(63), CByte(63))
        MetroChecker18.Font = New Font("Segoe UI", 9.0!)
        MetroChecker18.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroChecker18.HoverColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroChecker18.Location = New Point(3, 3)
        MetroChecker18.Name = "MetroChecker18"
        MetroChecker18.PressedColor = Color.FromArgb(CByte(0), CByte(99), CByte(165))
        MetroChecker18.Size = New Size(45, 14)
        MetroChecker18.Style = MetroSuite.Design.Style.Dark
        MetroChecker18.TabIndex = 43
        MetroChecker18.Text = "misc"
        Label102.Location = New Point(295, 4)
        Label102.Name = "Label102"
        Label102.Size = New Size(932, 19)
        Label102.TabIndex = 46
        Label102.Text = "HUD"
        Panel138.BackColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        Panel138.Controls.Add(Panel141)
        Panel138.Controls.Add(Panel140)
        Panel138.Controls.Add(Panel139)
        Panel138.Location = New Point(295, 23)
        Panel138.Name = "Panel138"
        Panel138.Padding = New Padding(5)
        Panel138.Size = New Size(391, 159)
        Panel138.TabIndex = 45
        Panel141.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        Panel141.Controls.Add(Label111)
        Panel141.Controls.Add(MetroTextbox22)
        Panel141.Controls.Add(Label114)
        Panel141.Controls.Add(MetroTextbox23)
        Panel141.Controls.Add(MetroChecker15)
        Panel141.Dock = DockStyle.Top
        Panel141.Location = New Point(5, 107)
        Panel141.Name = "Panel141"
        Panel141.Size = New Size(381, 51)
        Panel141.TabIndex = 48
        Label111.Location = New Point(152, 3)
        Label111.Name = "Label111"
        Label111.Size = New Size(94, 19)
        Label111.TabIndex = 47
        Label111.Text = "posY"
        MetroTextbox22.BackgroundImageLayout = ImageLayout.None
        MetroTextbox22.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroTextbox22.DefaultColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTextbox22.DisabledColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        MetroTextbox22.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTextbox22.HideSelection = False
        MetroTextbox22.HoverColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTextbox22.Location = New Point(154, 23)
        MetroTextbox22.Name = "MetroTextbox22"
        MetroTextbox22.PasswordChar = ChrW(0)
        MetroTextbox22.Size = New Size(92, 21)
        MetroTextbox22.Style = MetroSuite.Design.Style.Dark
        MetroTextbox22.TabIndex = 46
        Label114.Location = New Point(54, 3)
        Label114.Name = "Label114"
        Label114.Size = New Size(94, 19)
        Label114.TabIndex = 45
        Label114.Text = "posX"
        MetroTextbox23.BackgroundImageLayout = ImageLayout.None
        MetroTextbox23.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroTextbox23.DefaultColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTextbox23.DisabledColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        MetroTextbox23.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTextbox23.HideSelection = False
        MetroTextbox23.HoverColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTextbox23.Location = New Point(56, 23)
        MetroTextbox23.Name = "MetroTextbox23"
        MetroTextbox23.PasswordChar = ChrW(0)
        MetroTextbox23.Size = New Size(92, 21)
        MetroTextbox23.Style = MetroSuite.Design.Style.Dark
        MetroTextbox23.TabIndex = 44
        MetroChecker15.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroChecker15.BackgroundImageLayout = ImageLayout.None
        MetroChecker15.CheckColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroChecker15.CheckedBorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroChecker15.DefaultColor = Color.FromArgb(CByte(63), CByte(63), CByte(63))
        MetroChecker15.Font = New Font("Segoe UI", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        MetroChecker15.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroChecker15.HoverColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroChecker15.Location = New Point(3, 3)
        MetroChecker15.Name = "MetroChecker15"
        MetroChecker15.PressedColor = Color.FromArgb(CByte(0), CByte(99), CByte(165))
        MetroChecker15.Size = New Size(38, 14)
        MetroChecker15.Style = MetroSuite.Design.Style.Dark
        MetroChecker15.TabIndex = 43
        MetroChecker15.Text = "fuel"
        Panel140.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        Panel140.Controls.Add(Label108)
        Panel140.Controls.Add(MetroTextbox19)
        Panel140.Controls.Add(Label109)
        Panel140.Controls.Add(MetroTextbox20)
        Panel140.Controls.Add(MetroChecker14)
        Panel140.Dock = DockStyle.Top
        Panel140.Location = New Point(5, 56)
        Panel140.Name = "Panel140"
        Panel140.Size = New Size(381, 51)
        Panel140.TabIndex = 47
        Label108.Location = New Point(152, 3)
        Label108.Name = "Label108"
        Label108.Size = New Size(94, 19)
        Label108.TabIndex = 47
        Label108.Text = "posY"
        MetroTextbox19.BackgroundImageLayout = ImageLayout.None
        MetroTextbox19.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroTextbox19.DefaultColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTextbox19.DisabledColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        MetroTextbox19.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTextbox19.HideSelection = False
        MetroTextbox19.HoverColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTextbox19.Location = New Point(154, 23)
        MetroTextbox19.Name = "MetroTextbox19"
        MetroTextbox19.PasswordChar = ChrW(0)
        MetroTextbox19.Size = New Size(92, 21)
        MetroTextbox19.Style = MetroSuite.Design.Style.Dark
        MetroTextbox19.TabIndex = 46
        Label109.Location = New Point(54, 3)
        Label109.Name = "Label109"
        Label109.Size = New Size(94, 19)
        Label109.TabIndex = 45
        Label109.Text = "posX"
        MetroTextbox20.BackgroundImageLayout = ImageLayout.None
        MetroTextbox20.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroTextbox20.DefaultColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTextbox20.DisabledColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        MetroTextbox20.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTextbox20.HideSelection = False
        MetroTextbox20.HoverColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTextbox20.Location = New Point(56, 23)
        MetroTextbox20.Name = "MetroTextbox20"
        MetroTextbox20.PasswordChar = ChrW(0)
        MetroTextbox20.Size = New Size(92, 21)
        MetroTextbox20.Style = MetroSuite.Design.Style.Dark
        MetroTextbox20.TabIndex = 44
        MetroChecker14.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroChecker14.BackgroundImageLayout = ImageLayout.None
        MetroChecker14.CheckColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroChecker14.CheckedBorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroChecker14.DefaultColor = Color.FromArgb(CByte(63), CByte(63), CByte(63))
        MetroChecker14.Font = New Font("Segoe UI", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        MetroChecker14.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroChecker14.HoverColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroChecker14.Location = New Point(3, 3)
        MetroChecker14.Name = "MetroChecker14"
        MetroChecker14.PressedColor = Color.FromArgb(CByte(0), CByte(99), CByte(165))
        MetroChecker14.Size = New Size(43, 14)
        MetroChecker14.Style = MetroSuite.Design.Style.Dark
        MetroChecker14.TabIndex = 43
        MetroChecker14.Text = "dmg"
        Panel139.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        Panel139.Controls.Add(Label106)
        Panel139.Controls.Add(MetroTextbox17)
        Panel139.Controls.Add(Label105)
        Panel139.Controls.Add(MetroTextbox16)
        Panel139.Controls.Add(Label103)
        Panel139.Controls.Add(MetroTextbox15)
        Panel139.Controls.Add(MetroChecker13)
        Panel139.Dock = DockStyle.Top
        Panel139.Location = New Point(5, 5)
        Panel139.Name = "Panel139"
        Panel139.Size = New Size(381, 51)
        Panel139.TabIndex = 46
        Label106.Location = New Point(250, 3)
        Label106.Name = "Label106"
        Label106.Size = New Size(127, 19)
        Label106.TabIndex = 49
        Label106.Text = "Zoom"
        MetroTextbox17.BackgroundImageLayout = ImageLayout.None
        MetroTextbox17.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroTextbox17.DefaultColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTextbox17.DisabledColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        MetroTextbox17.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTextbox17.HideSelection = False
        MetroTextbox17.HoverColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTextbox17.Location = New Point(252, 23)
        MetroTextbox17.Name = "MetroTextbox17"
        MetroTextbox17.PasswordChar = ChrW(0)
        MetroTextbox17.Size = New Size(125, 21)
        MetroTextbox17.Style = MetroSuite.Design.Style.Dark
        MetroTextbox17.TabIndex = 48
        Label105.Location = New Point(152, 3)
        Label105.Name = "Label105"
        Label105.Size = New Size(94, 19)
        Label105.TabIndex = 47
        Label105.Text = "posY"
        MetroTextbox16.BackgroundImageLayout = ImageLayout.None
        MetroTextbox16.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroTextbox16.DefaultColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTextbox16.DisabledColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        MetroTextbox16.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTextbox16.HideSelection = False
        MetroTextbox16.HoverColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTextbox16.Location = New Point(154, 23)
        MetroTextbox16.Name = "MetroTextbox16"
        MetroTextbox16.PasswordChar = ChrW(0)
        MetroTextbox16.Size = New Size(92, 21)
        MetroTextbox16.Style = MetroSuite.Design.Style.Dark
        MetroTextbox16.TabIndex = 46
        Label103.Location = New Point(54, 3)
        Label103.Name = "Label103"
        Label103.Size = New Size(94, 19)
        Label103.TabIndex = 45
        Label103.Text = "posX"
        MetroTextbox15.BackgroundImageLayout = ImageLayout.None
        MetroTextbox15.BorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroTextbox15.DefaultColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroTextbox15.DisabledColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        MetroTextbox15.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroTextbox15.HideSelection = False
        MetroTextbox15.HoverColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroTextbox15.Location = New Point(56, 23)
        MetroTextbox15.Name = "MetroTextbox15"
        MetroTextbox15.PasswordChar = ChrW(0)
        MetroTextbox15.Size = New Size(92, 21)
        MetroTextbox15.Style = MetroSuite.Design.Style.Dark
        MetroTextbox15.TabIndex = 44
        MetroChecker13.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroChecker13.BackgroundImageLayout = ImageLayout.None
        MetroChecker13.CheckColor = Color.FromArgb(CByte(0), CByte(122), CByte(204))
        MetroChecker13.CheckedBorderColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroChecker13.DefaultColor = Color.FromArgb(CByte(63), CByte(63), CByte(63))
        MetroChecker13.Font = New Font("Segoe UI", 9.0!)
        MetroChecker13.ForeColor = Color.FromArgb(CByte(153), CByte(153), CByte(153))
        MetroChecker13.HoverColor = Color.FromArgb(CByte(98), CByte(98), CByte(98))
        MetroChecker13.Location = New Point(3, 3)
        MetroChecker13.Name = "MetroChecker13"
        MetroChecker13.PressedColor = Color.FromArgb(CByte(0), CByte(99), CByte(165))
        MetroChecker13.Size = New Size(38, 14)
        MetroChecker13.Style = MetroSuite.Design.Style.Dark
        MetroChecker13.TabIndex = 43
        MetroChecker13.Text = "diff"
        Panel137.BackColor = Color.FromArgb(CByte(35), CByte(35), CByte(35))
        Panel137.Controls.Add(MetroChecker12)
        Panel137.Controls.Add(MetroChecker10)
        Panel137.Controls.Add(MetroChecker11)
        Panel137.Location = New Point(962, 102)
        Panel137.Name = "Panel137"
        Panel137.Padding = New Padding(3)
        Panel137.Size = New Size(259, 56)
        Panel137.TabIndex = 44
        MetroChecker12.BackColor = Color.FromArgb(CByte(40), CByte(40), CByte(40))
        MetroChecker12.BackgroundImageLayout = ImageLayout.None
    End Sub

End Class
