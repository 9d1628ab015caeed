Imports MetroSuite
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button45.UseVisualStyleBackColor = False
        Me.Button54.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button54.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button54.FlatAppearance.BorderSize = 0
        Me.Button54.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button54.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button54.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.ForeColor = System.Drawing.Color.White
        Me.Button54.Image = CType(resources.GetObject("Button54.Image"), System.Drawing.Image)
        Me.Button54.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button54.Location = New System.Drawing.Point(924, 0)
        Me.Button54.Name = "Button54"
        Me.Button54.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button54.Size = New System.Drawing.Size(171, 30)
        Me.Button54.TabIndex = 46
        Me.Button54.Text = "Eintrag Hinzufügen"
        Me.Button54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button54.UseVisualStyleBackColor = False
        Me.Panel157.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel157.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel157.Location = New System.Drawing.Point(1095, 0)
        Me.Panel157.Name = "Panel157"
        Me.Panel157.Size = New System.Drawing.Size(5, 30)
        Me.Panel157.TabIndex = 45
        Me.Button55.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button55.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button55.FlatAppearance.BorderSize = 0
        Me.Button55.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button55.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button55.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.ForeColor = System.Drawing.Color.White
        Me.Button55.Image = CType(resources.GetObject("Button55.Image"), System.Drawing.Image)
        Me.Button55.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button55.Location = New System.Drawing.Point(1100, 0)
        Me.Button55.Name = "Button55"
        Me.Button55.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button55.Size = New System.Drawing.Size(165, 30)
        Me.Button55.TabIndex = 44
        Me.Button55.Text = "Eintrag Entfernen"
        Me.Button55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button55.UseVisualStyleBackColor = False
        Me.Panel158.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel158.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel158.Location = New System.Drawing.Point(131, 0)
        Me.Panel158.Name = "Panel158"
        Me.Panel158.Size = New System.Drawing.Size(5, 30)
        Me.Panel158.TabIndex = 51
        Me.Button56.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button56.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button56.FlatAppearance.BorderSize = 0
        Me.Button56.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button56.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button56.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.ForeColor = System.Drawing.Color.White
        Me.Button56.Image = CType(resources.GetObject("Button56.Image"), System.Drawing.Image)
        Me.Button56.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button56.Location = New System.Drawing.Point(0, 0)
        Me.Button56.Name = "Button56"
        Me.Button56.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button56.Size = New System.Drawing.Size(131, 30)
        Me.Button56.TabIndex = 47
        Me.Button56.Text = "Aktiv Setzen"
        Me.Button56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button56.UseVisualStyleBackColor = False
        Me.Panel159.Controls.Add(Me.Label140)
        Me.Panel159.Controls.Add(Me.Label83)
        Me.Panel159.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel159.Location = New System.Drawing.Point(0, 591)
        Me.Panel159.Name = "Panel159"
        Me.Panel159.Size = New System.Drawing.Size(1265, 21)
        Me.Panel159.TabIndex = 109
        Me.Label140.AutoSize = True
        Me.Label140.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label140.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(99, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Padding = New System.Windows.Forms.Padding(2)
        Me.Label140.Size = New System.Drawing.Size(4, 19)
        Me.Label140.TabIndex = 1
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label83.AutoSize = True
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label83.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(0, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Padding = New System.Windows.Forms.Padding(2)
        Me.Label83.Size = New System.Drawing.Size(99, 19)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "Aktiver Ordner:"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ListView2.BackColor = System.Drawing.Color.Black
        Me.ListView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader12})
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ListView2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(0, 86)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(1265, 505)
        Me.ListView2.TabIndex = 108
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        Me.ColumnHeader2.Text = "Name"
        Me.ColumnHeader2.Width = 141
        Me.ColumnHeader3.Text = "Pfad"
        Me.ColumnHeader3.Width = 442
        Me.ColumnHeader5.Text = "Server-Adresse"
        Me.ColumnHeader5.Width = 293
        Me.ColumnHeader6.Text = "Benutzername"
        Me.ColumnHeader6.Width = 90
        Me.ColumnHeader7.Text = "Passwort"
        Me.ColumnHeader7.Width = 81
        Me.ColumnHeader12.Text = "Code"
        Me.ColumnHeader12.Width = 215
        Me.Panel125.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel125.Location = New System.Drawing.Point(0, 50)
        Me.Panel125.Name = "Panel125"
        Me.Panel125.Size = New System.Drawing.Size(1265, 36)
        Me.Panel125.TabIndex = 49
        Me.Panel126.Controls.Add(Me.Panel127)
        Me.Panel126.Controls.Add(Me.Label77)
        Me.Panel126.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel126.Location = New System.Drawing.Point(0, 0)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(1265, 50)
        Me.Panel126.TabIndex = 51
        Me.Panel127.Controls.Add(Me.Button40)
        Me.Panel127.Controls.Add(Me.Panel153)
        Me.Panel127.Controls.Add(Me.Button42)
        Me.Panel127.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel127.Location = New System.Drawing.Point(644, 0)
        Me.Panel127.Name = "Panel127"
        Me.Panel127.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel127.Size = New System.Drawing.Size(621, 50)
        Me.Panel127.TabIndex = 44
        Me.Button40.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button40.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button40.FlatAppearance.BorderSize = 0
        Me.Button40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.ForeColor = System.Drawing.Color.White
        Me.Button40.Image = CType(resources.GetObject("Button40.Image"), System.Drawing.Image)
        Me.Button40.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button40.Location = New System.Drawing.Point(265, 10)
        Me.Button40.Name = "Button40"
        Me.Button40.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button40.Size = New System.Drawing.Size(185, 30)
        Me.Button40.TabIndex = 42
        Me.Button40.Text = "Zur Mods Verwaltung"
        Me.Button40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button40.UseVisualStyleBackColor = False
        Me.Panel153.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel153.Location = New System.Drawing.Point(450, 10)
        Me.Panel153.Name = "Panel153"
        Me.Panel153.Size = New System.Drawing.Size(5, 30)
        Me.Panel153.TabIndex = 43
        Me.Button42.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button42.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button42.FlatAppearance.BorderSize = 0
        Me.Button42.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.ForeColor = System.Drawing.Color.White
        Me.Button42.Image = CType(resources.GetObject("Button42.Image"), System.Drawing.Image)
        Me.Button42.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button42.Location = New System.Drawing.Point(455, 10)
        Me.Button42.Name = "Button42"
        Me.Button42.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button42.Size = New System.Drawing.Size(156, 30)
        Me.Button42.TabIndex = 40
        Me.Button42.Text = "Zurück zum Start"
        Me.Button42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button42.UseVisualStyleBackColor = False
        Me.Label77.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label77.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(0, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(269, 50)
        Me.Label77.TabIndex = 9
        Me.Label77.Text = "ModControl"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TabPage13.BackColor = System.Drawing.Color.Black
        Me.TabPage13.Controls.Add(Me.Panel215)
        Me.TabPage13.Controls.Add(Me.Label194)
        Me.TabPage13.Controls.Add(Me.Label156)
        Me.TabPage13.Controls.Add(Me.Panel167)
        Me.TabPage13.Controls.Add(Me.Panel47)
        Me.TabPage13.Controls.Add(Me.Label162)
        Me.TabPage13.Controls.Add(Me.Panel164)
        Me.TabPage13.Controls.Add(Me.Label148)
        Me.TabPage13.Controls.Add(Me.Panel131)
        Me.TabPage13.ForeColor = System.Drawing.Color.White
        Me.TabPage13.Location = New System.Drawing.Point(4, 9)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage13.TabIndex = 10
        Me.TabPage13.Text = "TabPage13"
        Me.Panel215.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel215.Controls.Add(Me.Button81)
        Me.Panel215.Controls.Add(Me.Label177)
        Me.Panel215.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel215.Location = New System.Drawing.Point(0, 365)
        Me.Panel215.Name = "Panel215"
        Me.Panel215.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel215.Size = New System.Drawing.Size(1265, 166)
        Me.Panel215.TabIndex = 50
        Me.Button81.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button81.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button81.FlatAppearance.BorderSize = 0
        Me.Button81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button81.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button81.ForeColor = System.Drawing.Color.White
        Me.Button81.Location = New System.Drawing.Point(1090, 127)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(165, 32)
        Me.Button81.TabIndex = 29
        Me.Button81.Text = "Upload Translation"
        Me.Button81.UseVisualStyleBackColor = False
        Me.Label177.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label177.Location = New System.Drawing.Point(5, 5)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(1255, 161)
        Me.Label177.TabIndex = 30
        Me.Label177.Text = resources.GetString("Label177.Text")
        Me.Label194.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label194.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(0, 346)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(1265, 19)
        Me.Label194.TabIndex = 51
        Me.Label194.Text = "FarmingStudio21 Übersetzung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label156.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label156.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(0, 555)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(1265, 19)
        Me.Label156.TabIndex = 49
        Me.Label156.Text = "Credits"
        Me.Panel167.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel167.Controls.Add(Me.Panel185)
        Me.Panel167.Controls.Add(Me.Panel169)
        Me.Panel167.Controls.Add(Me.Panel168)
        Me.Panel167.Controls.Add(Me.Label157)
        Me.Panel167.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel167.Location = New System.Drawing.Point(0, 574)
        Me.Panel167.Name = "Panel167"
        Me.Panel167.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel167.Size = New System.Drawing.Size(1265, 133)
        Me.Panel167.TabIndex = 48
        Me.Panel185.Controls.Add(Me.Label166)
        Me.Panel185.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel185.Location = New System.Drawing.Point(5, 106)
        Me.Panel185.Name = "Panel185"
        Me.Panel185.Size = New System.Drawing.Size(1255, 24)
        Me.Panel185.TabIndex = 3
        Me.Label166.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label166.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label166.Location = New System.Drawing.Point(0, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(1260, 24)
        Me.Label166.TabIndex = 1
        Me.Label166.Text = "Newtonsoft.Json von James Newton-King"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel169.Controls.Add(Me.Label159)
        Me.Panel169.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel169.Location = New System.Drawing.Point(5, 82)
        Me.Panel169.Name = "Panel169"
        Me.Panel169.Size = New System.Drawing.Size(1255, 24)
        Me.Panel169.TabIndex = 2
        Me.Label159.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label159.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label159.Location = New System.Drawing.Point(0, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(1260, 24)
        Me.Label159.TabIndex = 1
        Me.Label159.Text = "Ionic.Zip von Dino Chiesa"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel168.Controls.Add(Me.Label158)
        Me.Panel168.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel168.Location = New System.Drawing.Point(5, 58)
        Me.Panel168.Name = "Panel168"
        Me.Panel168.Size = New System.Drawing.Size(1255, 24)
        Me.Panel168.TabIndex = 1
        Me.Label158.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label158.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label158.Location = New System.Drawing.Point(0, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(1260, 24)
        Me.Label158.TabIndex = 1
        Me.Label158.Text = "Danke an Gather für seine MetroSuit"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label157.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label157.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label157.Location = New System.Drawing.Point(5, 5)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(1255, 53)
        Me.Label157.TabIndex = 0
        Me.Label157.Text = "Code: Max.M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Design: Max.M, Jonas.K" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Scripte: Max.M"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel47.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel47.Controls.Add(Me.MetroTextbox57)
        Me.Panel47.Controls.Add(Me.MetroTextbox56)
        Me.Panel47.Controls.Add(Me.MetroTextbox55)
        Me.Panel47.Controls.Add(Me.MetroTextbox32)
        Me.Panel47.Controls.Add(Me.Button69)
        Me.Panel47.Controls.Add(Me.Label167)
        Me.Panel47.Controls.Add(Me.Button60)
        Me.Panel47.Controls.Add(Me.Label168)
        Me.Panel47.Controls.Add(Me.Button65)
        Me.Panel47.Controls.Add(Me.Label169)
        Me.Panel47.Controls.Add(Me.Button68)
        Me.Panel47.Controls.Add(Me.Label171)
        Me.Panel47.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel47.Location = New System.Drawing.Point(0, 211)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel47.Size = New System.Drawing.Size(1265, 135)
        Me.Panel47.TabIndex = 46
        Me.MetroTextbox57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox57.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox57.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox57.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox57.HideSelection = False
        Me.MetroTextbox57.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox57.Location = New System.Drawing.Point(701, 45)
        Me.MetroTextbox57.Name = "MetroTextbox57"
        Me.MetroTextbox57.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox57.ReadOnly = True
        Me.MetroTextbox57.Size = New System.Drawing.Size(220, 23)
        Me.MetroTextbox57.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox57.TabIndex = 42
        Me.MetroTextbox56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox56.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox56.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox56.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox56.HideSelection = False
        Me.MetroTextbox56.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox56.Location = New System.Drawing.Point(478, 45)
        Me.MetroTextbox56.Name = "MetroTextbox56"
        Me.MetroTextbox56.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox56.ReadOnly = True
        Me.MetroTextbox56.Size = New System.Drawing.Size(217, 23)
        Me.MetroTextbox56.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox56.TabIndex = 41
        Me.MetroTextbox55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox55.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox55.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox55.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox55.HideSelection = False
        Me.MetroTextbox55.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox55.Location = New System.Drawing.Point(239, 45)
        Me.MetroTextbox55.Name = "MetroTextbox55"
        Me.MetroTextbox55.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox55.ReadOnly = True
        Me.MetroTextbox55.Size = New System.Drawing.Size(231, 23)
        Me.MetroTextbox55.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox55.TabIndex = 40
        Me.MetroTextbox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox32.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox32.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox32.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox32.HideSelection = False
        Me.MetroTextbox32.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox32.Location = New System.Drawing.Point(11, 45)
        Me.MetroTextbox32.Name = "MetroTextbox32"
        Me.MetroTextbox32.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox32.ReadOnly = True
        Me.MetroTextbox32.Size = New System.Drawing.Size(220, 23)
        Me.MetroTextbox32.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox32.TabIndex = 39
        Me.Button69.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button69.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button69.FlatAppearance.BorderSize = 0
        Me.Button69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button69.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button69.ForeColor = System.Drawing.Color.White
        Me.Button69.Location = New System.Drawing.Point(803, 73)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(118, 32)
        Me.Button69.TabIndex = 37
        Me.Button69.Text = "Pfad Ändern"
        Me.Button69.UseVisualStyleBackColor = False
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(701, 27)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(87, 15)
        Me.Label167.TabIndex = 38
        Me.Label167.Text = "Log-Datei Pfad"
        Me.Button60.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button60.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button60.FlatAppearance.BorderSize = 0
        Me.Button60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button60.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.ForeColor = System.Drawing.Color.White
        Me.Button60.Location = New System.Drawing.Point(577, 73)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(118, 32)
        Me.Button60.TabIndex = 34
        Me.Button60.Text = "Pfad Ändern"
        Me.Button60.UseVisualStyleBackColor = False
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(475, 27)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(202, 15)
        Me.Label168.TabIndex = 35
        Me.Label168.Text = "Farming Simulator Application (.exe)"
        Me.Button65.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button65.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button65.FlatAppearance.BorderSize = 0
        Me.Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button65.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.ForeColor = System.Drawing.Color.White
        Me.Button65.Location = New System.Drawing.Point(352, 73)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(118, 32)
        Me.Button65.TabIndex = 31
        Me.Button65.Text = "Pfad Ändern"
        Me.Button65.UseVisualStyleBackColor = False
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(238, 27)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(232, 15)
        Me.Label169.TabIndex = 32
        Me.Label169.Text = "Farming Simulator Installationsverzeichnis"
        Me.Button68.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button68.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button68.FlatAppearance.BorderSize = 0
        Me.Button68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button68.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button68.ForeColor = System.Drawing.Color.White
        Me.Button68.Location = New System.Drawing.Point(113, 73)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(118, 32)
        Me.Button68.TabIndex = 28
        Me.Button68.Text = "Pfad Ändern"
        Me.Button68.UseVisualStyleBackColor = False
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(9, 27)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(225, 15)
        Me.Label171.TabIndex = 29
        Me.Label171.Text = "Farming Simulator 19 Ordner (MyGames)"
        Me.Label162.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label162.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(0, 192)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(1265, 19)
        Me.Label162.TabIndex = 47
        Me.Label162.Text = "Pfad Einstellungen"
        Me.Panel164.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel164.Controls.Add(Me.Label155)
        Me.Panel164.Controls.Add(Me.Button13)
        Me.Panel164.Controls.Add(Me.MetroSwitch2)
        Me.Panel164.Controls.Add(Me.Label150)
        Me.Panel164.Controls.Add(Me.cb_language)
        Me.Panel164.Controls.Add(Me.Label149)
        Me.Panel164.Controls.Add(Me.MetroTextbox54)
        Me.Panel164.Controls.Add(Me.Label147)
        Me.Panel164.Controls.Add(Me.MetroSwitch1)
        Me.Panel164.Controls.Add(Me.Label146)
        Me.Panel164.Controls.Add(Me.MetroTextbox24)
        Me.Panel164.Controls.Add(Me.Label145)
        Me.Panel164.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel164.Location = New System.Drawing.Point(0, 69)
        Me.Panel164.Name = "Panel164"
        Me.Panel164.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel164.Size = New System.Drawing.Size(1265, 123)
        Me.Panel164.TabIndex = 44
        Me.Label155.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(383, 62)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(174, 13)
        Me.Label155.TabIndex = 42
        Me.Label155.Text = "Für Vorführungszwecke z.B. Youtube Videos"
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.Location = New System.Drawing.Point(383, 73)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(173, 24)
        Me.Button13.TabIndex = 41
        Me.Button13.Text = "Einrichtungsassistent Starten"
        Me.Button13.UseVisualStyleBackColor = False
        Me.MetroSwitch2.BackColor = System.Drawing.Color.Transparent
        Me.MetroSwitch2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroSwitch2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroSwitch2.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSwitch2.Checked = True
        Me.MetroSwitch2.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.MetroSwitch2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroSwitch2.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MetroSwitch2.Location = New System.Drawing.Point(50, 28)
        Me.MetroSwitch2.Name = "MetroSwitch2"
        Me.MetroSwitch2.Size = New System.Drawing.Size(75, 23)
        Me.MetroSwitch2.SwitchColor = System.Drawing.Color.White
        Me.MetroSwitch2.TabIndex = 9
        Me.Label150.Location = New System.Drawing.Point(8, 9)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(158, 15)
        Me.Label150.TabIndex = 8
        Me.Label150.Text = "FS21 Update Check"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cb_language.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.cb_language.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.cb_language.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.cb_language.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.cb_language.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.cb_language.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cb_language.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_language.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cb_language.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cb_language.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.cb_language.FormattingEnabled = True
        Me.cb_language.Location = New System.Drawing.Point(194, 73)
        Me.cb_language.Name = "cb_language"
        Me.cb_language.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.cb_language.Size = New System.Drawing.Size(155, 24)
        Me.cb_language.Style = MetroSuite.Design.Style.Dark
        Me.cb_language.TabIndex = 7
        Me.Label149.Location = New System.Drawing.Point(191, 55)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(158, 15)
        Me.Label149.TabIndex = 6
        Me.Label149.Text = "Sprache/Language"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTextbox54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox54.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox54.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox54.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox54.HideSelection = False
        Me.MetroTextbox54.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox54.Location = New System.Drawing.Point(194, 26)
        Me.MetroTextbox54.Name = "MetroTextbox54"
        Me.MetroTextbox54.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox54.Size = New System.Drawing.Size(155, 23)
        Me.MetroTextbox54.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox54.TabIndex = 5
        Me.Label147.Location = New System.Drawing.Point(191, 8)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(158, 15)
        Me.Label147.TabIndex = 4
        Me.Label147.Text = "Benutzername"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroSwitch1.BackColor = System.Drawing.Color.Transparent
        Me.MetroSwitch1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroSwitch1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroSwitch1.CheckColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroSwitch1.Checked = True
        Me.MetroSwitch1.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.MetroSwitch1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroSwitch1.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MetroSwitch1.Location = New System.Drawing.Point(50, 73)
        Me.MetroSwitch1.Name = "MetroSwitch1"
        Me.MetroSwitch1.Size = New System.Drawing.Size(75, 23)
        Me.MetroSwitch1.SwitchColor = System.Drawing.Color.White
        Me.MetroSwitch1.TabIndex = 3
        Me.Label146.Location = New System.Drawing.Point(8, 54)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(158, 15)
        Me.Label146.TabIndex = 2
        Me.Label146.Text = "LS19 Update Check"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTextbox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox24.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox24.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox24.HideSelection = False
        Me.MetroTextbox24.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox24.Location = New System.Drawing.Point(384, 26)
        Me.MetroTextbox24.Name = "MetroTextbox24"
        Me.MetroTextbox24.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox24.Size = New System.Drawing.Size(172, 23)
        Me.MetroTextbox24.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox24.TabIndex = 1
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(392, 8)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(158, 15)
        Me.Label145.TabIndex = 0
        Me.Label145.Text = "Animations Geschwindigkeit"
        Me.Label148.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label148.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(0, 50)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(1265, 19)
        Me.Label148.TabIndex = 45
        Me.Label148.Text = "Allgemeine Einstellungen"
        Me.Panel131.Controls.Add(Me.Panel143)
        Me.Panel131.Controls.Add(Me.Label25)
        Me.Panel131.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel131.Location = New System.Drawing.Point(0, 0)
        Me.Panel131.Name = "Panel131"
        Me.Panel131.Size = New System.Drawing.Size(1265, 50)
        Me.Panel131.TabIndex = 42
        Me.Panel143.Controls.Add(Me.Button61)
        Me.Panel143.Controls.Add(Me.Panel186)
        Me.Panel143.Controls.Add(Me.Button16)
        Me.Panel143.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel143.Location = New System.Drawing.Point(303, 0)
        Me.Panel143.Name = "Panel143"
        Me.Panel143.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel143.Size = New System.Drawing.Size(962, 50)
        Me.Panel143.TabIndex = 45
        Me.Button61.BackColor = System.Drawing.Color.LimeGreen
        Me.Button61.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button61.FlatAppearance.BorderSize = 0
        Me.Button61.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button61.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button61.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.ForeColor = System.Drawing.Color.White
        Me.Button61.Image = CType(resources.GetObject("Button61.Image"), System.Drawing.Image)
        Me.Button61.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button61.Location = New System.Drawing.Point(680, 10)
        Me.Button61.Name = "Button61"
        Me.Button61.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button61.Size = New System.Drawing.Size(111, 30)
        Me.Button61.TabIndex = 43
        Me.Button61.Text = "Speichern"
        Me.Button61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button61.UseVisualStyleBackColor = False
        Me.Panel186.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel186.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel186.Location = New System.Drawing.Point(791, 10)
        Me.Panel186.Name = "Panel186"
        Me.Panel186.Size = New System.Drawing.Size(5, 30)
        Me.Panel186.TabIndex = 44
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button16.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Image = CType(resources.GetObject("Button16.Image"), System.Drawing.Image)
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.Location = New System.Drawing.Point(796, 10)
        Me.Button16.Name = "Button16"
        Me.Button16.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button16.Size = New System.Drawing.Size(156, 30)
        Me.Button16.TabIndex = 40
        Me.Button16.Text = "Zurück zum Start"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button16.UseVisualStyleBackColor = False
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label25.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(0, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(269, 50)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "Einstellungen"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TabPage14.BackColor = System.Drawing.Color.Black
        Me.TabPage14.Controls.Add(Me.Panel180)
        Me.TabPage14.Controls.Add(Me.Label161)
        Me.TabPage14.Controls.Add(Me.Panel170)
        Me.TabPage14.ForeColor = System.Drawing.Color.White
        Me.TabPage14.Location = New System.Drawing.Point(4, 9)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage14.TabIndex = 11
        Me.TabPage14.Text = "TabPage14"
        Me.Panel180.Controls.Add(Me.Label163)
        Me.Panel180.Controls.Add(Me.ListView4)
        Me.Panel180.Controls.Add(Me.Panel172)
        Me.Panel180.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel180.Location = New System.Drawing.Point(0, 76)
        Me.Panel180.Name = "Panel180"
        Me.Panel180.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel180.Size = New System.Drawing.Size(1265, 588)
        Me.Panel180.TabIndex = 47
        Me.Label163.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.Label163.Location = New System.Drawing.Point(10, 566)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(1245, 13)
        Me.Label163.TabIndex = 46
        Me.Label163.Text = "0mb"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ListView4.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.ListView4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView4.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11})
        Me.ListView4.Dock = System.Windows.Forms.DockStyle.Top
        Me.ListView4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView4.ForeColor = System.Drawing.Color.White
        Me.ListView4.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListView4.HideSelection = False
        Me.ListView4.Location = New System.Drawing.Point(10, 57)
        Me.ListView4.Name = "ListView4"
        Me.ListView4.Size = New System.Drawing.Size(1245, 509)
        Me.ListView4.TabIndex = 44
        Me.ListView4.UseCompatibleStateImageBehavior = False
        Me.ListView4.View = System.Windows.Forms.View.Details
        Me.ColumnHeader11.Text = "Log"
        Me.ColumnHeader11.Width = 1226
        Me.Panel172.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.Panel172.Controls.Add(Me.Button62)
        Me.Panel172.Controls.Add(Me.Panel173)
        Me.Panel172.Controls.Add(Me.Panel174)
        Me.Panel172.Controls.Add(Me.Button63)
        Me.Panel172.Controls.Add(Me.Button64)
        Me.Panel172.Controls.Add(Me.Panel176)
        Me.Panel172.Controls.Add(Me.Button66)
        Me.Panel172.Controls.Add(Me.Button70)
        Me.Panel172.Controls.Add(Me.Panel178)
        Me.Panel172.Controls.Add(Me.Label170)
        Me.Panel172.Controls.Add(Me.Button71)
        Me.Panel172.Controls.Add(Me.Button72)
        Me.Panel172.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel172.Location = New System.Drawing.Point(10, 10)
        Me.Panel172.Name = "Panel172"
        Me.Panel172.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel172.Size = New System.Drawing.Size(1245, 47)
        Me.Panel172.TabIndex = 45
        Me.Button62.AutoEllipsis = True
        Me.Button62.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button62.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button62.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Button62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button62.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.ForeColor = System.Drawing.Color.White
        Me.Button62.Location = New System.Drawing.Point(694, 10)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(39, 27)
        Me.Button62.TabIndex = 39
        Me.Button62.Text = "0"
        Me.Button62.UseVisualStyleBackColor = False
        Me.Panel173.BackColor = System.Drawing.Color.RoyalBlue
        Me.Panel173.Controls.Add(Me.Button74)
        Me.Panel173.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel173.Location = New System.Drawing.Point(733, 10)
        Me.Panel173.Name = "Panel173"
        Me.Panel173.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel173.Size = New System.Drawing.Size(112, 27)
        Me.Panel173.TabIndex = 38
        Me.Button74.AutoEllipsis = True
        Me.Button74.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button74.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.Button74.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button74.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Button74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button74.Location = New System.Drawing.Point(0, 1)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(111, 25)
        Me.Button74.TabIndex = 36
        Me.Button74.Text = "Total"
        Me.Button74.UseVisualStyleBackColor = False
        Me.Panel174.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel174.Controls.Add(Me.Panel175)
        Me.Panel174.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel174.Location = New System.Drawing.Point(845, 10)
        Me.Panel174.Name = "Panel174"
        Me.Panel174.Padding = New System.Windows.Forms.Padding(11, 0, 11, 0)
        Me.Panel174.Size = New System.Drawing.Size(23, 27)
        Me.Panel174.TabIndex = 37
        Me.Panel175.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel175.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel175.Location = New System.Drawing.Point(11, 0)
        Me.Panel175.Name = "Panel175"
        Me.Panel175.Size = New System.Drawing.Size(1, 27)
        Me.Panel175.TabIndex = 11
        Me.Button63.AutoEllipsis = True
        Me.Button63.BackColor = System.Drawing.Color.LimeGreen
        Me.Button63.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button63.FlatAppearance.BorderColor = System.Drawing.Color.LimeGreen
        Me.Button63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button63.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.ForeColor = System.Drawing.Color.White
        Me.Button63.Location = New System.Drawing.Point(868, 10)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(39, 27)
        Me.Button63.TabIndex = 34
        Me.Button63.Text = "0"
        Me.Button63.UseVisualStyleBackColor = False
        Me.Button64.AutoEllipsis = True
        Me.Button64.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button64.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.Button64.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button64.FlatAppearance.BorderColor = System.Drawing.Color.LimeGreen
        Me.Button64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button64.Location = New System.Drawing.Point(907, 10)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(68, 27)
        Me.Button64.TabIndex = 35
        Me.Button64.Text = "Ok"
        Me.Button64.UseVisualStyleBackColor = False
        Me.Panel176.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel176.Controls.Add(Me.Panel177)
        Me.Panel176.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel176.Location = New System.Drawing.Point(975, 10)
        Me.Panel176.Name = "Panel176"
        Me.Panel176.Padding = New System.Windows.Forms.Padding(11, 0, 11, 0)
        Me.Panel176.Size = New System.Drawing.Size(23, 27)
        Me.Panel176.TabIndex = 33
        Me.Panel177.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel177.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel177.Location = New System.Drawing.Point(11, 0)
        Me.Panel177.Name = "Panel177"
        Me.Panel177.Size = New System.Drawing.Size(1, 27)
        Me.Panel177.TabIndex = 11
        Me.Button66.AutoEllipsis = True
        Me.Button66.BackColor = System.Drawing.Color.DarkOrange
        Me.Button66.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button66.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.Button66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button66.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.ForeColor = System.Drawing.Color.White
        Me.Button66.Location = New System.Drawing.Point(998, 10)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(39, 27)
        Me.Button66.TabIndex = 31
        Me.Button66.Text = "0"
        Me.Button66.UseVisualStyleBackColor = False
        Me.Button70.AutoEllipsis = True
        Me.Button70.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button70.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.Button70.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button70.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.Button70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button70.Location = New System.Drawing.Point(1037, 10)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(68, 27)
        Me.Button70.TabIndex = 32
        Me.Button70.Text = "Warnung"
        Me.Button70.UseVisualStyleBackColor = False
        Me.Panel178.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel178.Controls.Add(Me.Panel179)
        Me.Panel178.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel178.Location = New System.Drawing.Point(1105, 10)
        Me.Panel178.Name = "Panel178"
        Me.Panel178.Padding = New System.Windows.Forms.Padding(11, 0, 11, 0)
        Me.Panel178.Size = New System.Drawing.Size(23, 27)
        Me.Panel178.TabIndex = 30
        Me.Panel179.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel179.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel179.Location = New System.Drawing.Point(11, 0)
        Me.Panel179.Name = "Panel179"
        Me.Panel179.Size = New System.Drawing.Size(1, 27)
        Me.Panel179.TabIndex = 11
        Me.Label170.AutoEllipsis = True
        Me.Label170.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label170.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.White
        Me.Label170.Location = New System.Drawing.Point(10, 10)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(158, 27)
        Me.Label170.TabIndex = 2
        Me.Label170.Text = "Bezeichnungen"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button71.AutoEllipsis = True
        Me.Button71.BackColor = System.Drawing.Color.IndianRed
        Me.Button71.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button71.FlatAppearance.BorderColor = System.Drawing.Color.IndianRed
        Me.Button71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button71.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.ForeColor = System.Drawing.Color.White
        Me.Button71.Location = New System.Drawing.Point(1128, 10)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(39, 27)
        Me.Button71.TabIndex = 0
        Me.Button71.Text = "0"
        Me.Button71.UseVisualStyleBackColor = False
        Me.Button72.AutoEllipsis = True
        Me.Button72.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button72.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.Button72.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button72.FlatAppearance.BorderColor = System.Drawing.Color.IndianRed
        Me.Button72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button72.Location = New System.Drawing.Point(1167, 10)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(68, 27)
        Me.Button72.TabIndex = 3
        Me.Button72.Text = "Fehler"
        Me.Button72.UseVisualStyleBackColor = False
        Me.Label161.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label161.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(0, 50)
        Me.Label161.Name = "Label161"
        Me.Label161.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Label161.Size = New System.Drawing.Size(1265, 26)
        Me.Label161.TabIndex = 46
        Me.Label161.Text = "Doppelklicke auf einen Log-Eintrag um eine Mögliche Lösung angezeigt zu bekommen."
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Panel170.Controls.Add(Me.Panel171)
        Me.Panel170.Controls.Add(Me.Label160)
        Me.Panel170.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel170.Location = New System.Drawing.Point(0, 0)
        Me.Panel170.Name = "Panel170"
        Me.Panel170.Size = New System.Drawing.Size(1265, 50)
        Me.Panel170.TabIndex = 43
        Me.Panel171.Controls.Add(Me.Button57)
        Me.Panel171.Controls.Add(Me.Panel182)
        Me.Panel171.Controls.Add(Me.Button58)
        Me.Panel171.Controls.Add(Me.Panel181)
        Me.Panel171.Controls.Add(Me.Button51)
        Me.Panel171.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel171.Location = New System.Drawing.Point(303, 0)
        Me.Panel171.Name = "Panel171"
        Me.Panel171.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel171.Size = New System.Drawing.Size(962, 50)
        Me.Panel171.TabIndex = 45
        Me.Button57.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button57.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button57.FlatAppearance.BorderSize = 0
        Me.Button57.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button57.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button57.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.ForeColor = System.Drawing.Color.White
        Me.Button57.Image = CType(resources.GetObject("Button57.Image"), System.Drawing.Image)
        Me.Button57.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button57.Location = New System.Drawing.Point(470, 10)
        Me.Button57.Name = "Button57"
        Me.Button57.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button57.Size = New System.Drawing.Size(153, 30)
        Me.Button57.TabIndex = 45
        Me.Button57.Text = "Log Auslesen"
        Me.Button57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button57.UseVisualStyleBackColor = False
    End Sub
End Class
