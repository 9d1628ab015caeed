Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'Button19
        '
        Me.Button19.Name = "Button19"
        Me.Button19.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button19.Size = New System.Drawing.Size(268, 30)
        Me.Button19.TabIndex = 33
        Me.Button19.Text = "ModStudio Öffnen"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label204)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(268, 33)
        Me.Panel2.TabIndex = 0
        '
        'Label204
        '
        Me.Label204.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label204.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Label204.Location = New System.Drawing.Point(228, 0)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(40, 33)
        Me.Label204.TabIndex = 3
        Me.Label204.Text = "v2.6"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LightGray
        Me.Label1.Location = New System.Drawing.Point(38, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(181, 33)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "ModStudio"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel4.Location = New System.Drawing.Point(37, 19)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel4.Size = New System.Drawing.Size(272, 156)
        Me.Panel4.TabIndex = 4
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Controls.Add(Me.Panel14)
        Me.Panel7.Controls.Add(Me.Panel13)
        Me.Panel7.Controls.Add(Me.Panel12)
        Me.Panel7.Controls.Add(Me.Panel11)
        Me.Panel7.Controls.Add(Me.Panel9)
        Me.Panel7.Controls.Add(Me.Panel10)
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(2, 2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(268, 152)
        Me.Panel7.TabIndex = 3
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Label8)
        Me.Panel14.Controls.Add(Me.Label9)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(0, 112)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel14.Size = New System.Drawing.Size(268, 23)
        Me.Panel14.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(167, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 23)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Operational"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label9.Location = New System.Drawing.Point(5, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(139, 23)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "HTTPS Protocol"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel13
        '
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(0, 104)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(268, 8)
        Me.Panel13.TabIndex = 10
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label6)
        Me.Panel12.Controls.Add(Me.Label7)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(0, 81)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel12.Size = New System.Drawing.Size(268, 23)
        Me.Panel12.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(167, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 23)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Operational"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label7.Location = New System.Drawing.Point(5, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(139, 23)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "FarmingStudio 21"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel11
        '
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(0, 73)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(268, 8)
        Me.Panel11.TabIndex = 8
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label5)
        Me.Panel9.Controls.Add(Me.Label3)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(0, 50)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel9.Size = New System.Drawing.Size(268, 23)
        Me.Panel9.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(167, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 23)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Operational"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Location = New System.Drawing.Point(5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(139, 23)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "DrariLix Server"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel10
        '
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 33)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(268, 17)
        Me.Panel10.TabIndex = 7
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label4)
        Me.Panel8.Controls.Add(Me.PictureBox2)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(268, 33)
        Me.Panel8.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.LightGray
        Me.Label4.Location = New System.Drawing.Point(38, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(183, 33)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Service Status"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Location = New System.Drawing.Point(957, 27)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel6.Size = New System.Drawing.Size(272, 156)
        Me.Panel6.TabIndex = 6
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Black
        Me.Panel16.Controls.Add(Me.Label10)
        Me.Panel16.Controls.Add(Me.Button1)
        Me.Panel16.Controls.Add(Me.Panel17)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(2, 2)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(268, 154)
        Me.Panel16.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.Location = New System.Drawing.Point(0, 33)
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New System.Windows.Forms.Padding(4)
        Me.Label10.Size = New System.Drawing.Size(268, 86)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Mit SavegameStudio kannst du deine LS19 Savegames Bearbeiten." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Du kannst damit deinen Tieren Futter gebe" & _
    "n oder dir etwas Raps ins Silo geben."
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(0, 124)
        Me.Button1.Name = "Button1"
        Me.Button1.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button1.Size = New System.Drawing.Size(268, 30)
        Me.Button1.TabIndex = 33
        Me.Button1.Text = "SavegameStudio Öffnen"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.Label205)
        Me.Panel17.Controls.Add(Me.Label11)
        Me.Panel17.Controls.Add(Me.PictureBox4)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(268, 33)
        Me.Panel17.TabIndex = 0
        '
        'Label205
        '
        Me.Label205.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label205.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Label205.Location = New System.Drawing.Point(228, 0)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(40, 33)
        Me.Label205.TabIndex = 3
        Me.Label205.Text = "v2.2"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.LightGray
        Me.Label11.Location = New System.Drawing.Point(38, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(189, 33)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "SavegameStudio"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox4
        '
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel15.Controls.Add(Me.Panel16)
        Me.Panel15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel15.Location = New System.Drawing.Point(343, 17)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel15.Size = New System.Drawing.Size(272, 158)
        Me.Panel15.TabIndex = 7
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Black
        Me.Panel19.Controls.Add(Me.Label12)
        Me.Panel19.Controls.Add(Me.Button2)
        Me.Panel19.Controls.Add(Me.Panel20)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(2, 2)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(268, 152)
        Me.Panel19.TabIndex = 3
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label12.Location = New System.Drawing.Point(0, 33)
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New System.Windows.Forms.Padding(4)
        Me.Label12.Size = New System.Drawing.Size(268, 86)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "Mit ModControl kannst du deine Mods Verwalten oder sogar mit einem LS19 Server Sync" & _
    "hronisieren."
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.Location = New System.Drawing.Point(0, 122)
        Me.Button2.Name = "Button2"
        Me.Button2.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button2.Size = New System.Drawing.Size(268, 30)
        Me.Button2.TabIndex = 33
        Me.Button2.Text = "ModControl Öffnen"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.Label206)
        Me.Panel20.Controls.Add(Me.Label13)
        Me.Panel20.Controls.Add(Me.PictureBox5)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel20.Location = New System.Drawing.Point(0, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(268, 33)
        Me.Panel20.TabIndex = 0
        '
        'Label206
        '
        Me.Label206.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label206.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Label206.Location = New System.Drawing.Point(228, 0)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(40, 33)
        Me.Label206.TabIndex = 4
        Me.Label206.Text = "v2.0"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label13.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.LightGray
        Me.Label13.Location = New System.Drawing.Point(38, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(177, 33)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "ModControl"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox5
        '
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel18.Controls.Add(Me.Panel19)
        Me.Panel18.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel18.Location = New System.Drawing.Point(651, 17)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel18.Size = New System.Drawing.Size(272, 156)
        Me.Panel18.TabIndex = 8
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Black
        Me.Panel22.Controls.Add(Me.Label14)
        Me.Panel22.Controls.Add(Me.Button3)
        Me.Panel22.Controls.Add(Me.Panel23)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel22.Location = New System.Drawing.Point(2, 2)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(268, 152)
        Me.Panel22.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label14.Location = New System.Drawing.Point(0, 33)
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New System.Windows.Forms.Padding(4)
        Me.Label14.Size = New System.Drawing.Size(268, 86)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "Mit StudioLog kannst du die Log aus deinem Spiel auslesen, auf Fehler überprüfen u" & _
    "nd (wenn vorhanden) Vorschläge anzeigen lassen zum Beheben eines Fehlers."
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.Location = New System.Drawing.Point(0, 122)
        Me.Button3.Name = "Button3"
        Me.Button3.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button3.Size = New System.Drawing.Size(268, 30)
        Me.Button3.TabIndex = 33
        Me.Button3.Text = "StudioLog Öffnen"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.Label207)
        Me.Panel23.Controls.Add(Me.Label15)
        Me.Panel23.Controls.Add(Me.PictureBox6)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel23.Location = New System.Drawing.Point(0, 0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(268, 33)
        Me.Panel23.TabIndex = 0
        '
        'Label207
        '
        Me.Label207.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label207.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Label207.Location = New System.Drawing.Point(228, 0)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(40, 33)
        Me.Label207.TabIndex = 5
        Me.Label207.Text = "v1.2"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.LightGray
        Me.Label15.Location = New System.Drawing.Point(38, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(196, 33)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "StudioLog"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox6
        '
        Me.PictureBox6.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel21.Controls.Add(Me.Panel22)
        Me.Panel21.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel21.Location = New System.Drawing.Point(957, 15)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel21.Size = New System.Drawing.Size(272, 156)
        Me.Panel21.TabIndex = 9
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Black
        Me.Panel26.Controls.Add(Me.Panel31)
        Me.Panel26.Controls.Add(Me.Button4)
        Me.Panel26.Controls.Add(Me.Panel33)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel26.Location = New System.Drawing.Point(2, 2)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(268, 152)
        Me.Panel26.TabIndex = 3
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.RichTextBox1)
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel31.Location = New System.Drawing.Point(0, 33)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel31.Size = New System.Drawing.Size(268, 89)
        Me.Panel31.TabIndex = 108
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.Black
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Cursor = System.Windows.Forms.Cursors.No
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.ForeColor = System.Drawing.Color.White
        Me.RichTextBox1.Location = New System.Drawing.Point(10, 10)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(248, 69)
        Me.RichTextBox1.TabIndex = 106
        Me.RichTextBox1.Text = "Hier Könnten News stehen,."
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.Location = New System.Drawing.Point(0, 122)
        Me.Button4.Name = "Button4"
        Me.Button4.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button4.Size = New System.Drawing.Size(268, 30)
        Me.Button4.TabIndex = 107
        Me.Button4.Text = "Spenden"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.Label24)
        Me.Panel33.Controls.Add(Me.PictureBox7)
        Me.Panel33.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel33.Location = New System.Drawing.Point(0, 0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(268, 33)
        Me.Panel33.TabIndex = 0
        '
        'Label24
        '
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label24.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.LightGray
        Me.Label24.Location = New System.Drawing.Point(38, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(227, 33)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Spenderliste"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox7
        '
        Me.PictureBox7.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel25.Controls.Add(Me.Panel26)
        Me.Panel25.Location = New System.Drawing.Point(37, 29)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel25.Size = New System.Drawing.Size(272, 156)
        Me.Panel25.TabIndex = 105
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Black
        Me.Panel28.Controls.Add(Me.Panel29)
        Me.Panel28.Controls.Add(Me.Panel30)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel28.Location = New System.Drawing.Point(2, 2)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(576, 152)
        Me.Panel28.TabIndex = 3
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.RichTextBox2)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel29.Location = New System.Drawing.Point(0, 33)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel29.Size = New System.Drawing.Size(576, 119)
        Me.Panel29.TabIndex = 1
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.Color.Black
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Cursor = System.Windows.Forms.Cursors.No
        Me.RichTextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox2.ForeColor = System.Drawing.Color.White
        Me.RichTextBox2.Location = New System.Drawing.Point(10, 10)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Size = New System.Drawing.Size(556, 99)
        Me.RichTextBox2.TabIndex = 106
        Me.RichTextBox2.Text = "Hier Könnten News stehen,."
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.Label143)
        Me.Panel30.Controls.Add(Me.Label18)
        Me.Panel30.Controls.Add(Me.PictureBox8)
        Me.Panel30.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel30.Location = New System.Drawing.Point(0, 0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(576, 33)
        Me.Panel30.TabIndex = 0
        '
        'Label143
        '
        Me.Label143.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label143.Font = New System.Drawing.Font("Segoe UI", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Label143.Location = New System.Drawing.Point(506, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(70, 33)
        Me.Label143.TabIndex = 2
        Me.Label143.Text = "1/3"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label18.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.LightGray
        Me.Label18.Location = New System.Drawing.Point(38, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(227, 33)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Neuigkeiten"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox8
        '
        Me.PictureBox8.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 0
        Me.PictureBox8.TabStop = False
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel27.Controls.Add(Me.Panel28)
        Me.Panel27.Location = New System.Drawing.Point(343, 27)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel27.Size = New System.Drawing.Size(580, 156)
        Me.Panel27.TabIndex = 106
        '
        'MetroTabControl1
        '
        Me.MetroTabControl1.Alignment = System.Windows.Forms.TabAlignment.Top
        Me.MetroTabControl1.AnimationSpeed = 50
        Me.MetroTabControl1.Appearance = System.Windows.Forms.Appearance.Normal
        Me.MetroTabControl1.AutoBackColor = False
        Me.MetroTabControl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTabControl1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTabControl1.Controls.Add(Me.TabPage1)
        Me.MetroTabControl1.Controls.Add(Me.TabPage2)
        Me.MetroTabControl1.Controls.Add(Me.TabPage3)
        Me.MetroTabControl1.Controls.Add(Me.TabPage4)
        Me.MetroTabControl1.Controls.Add(Me.TabPage5)
        Me.MetroTabControl1.Controls.Add(Me.TabPage6)
        Me.MetroTabControl1.Controls.Add(Me.TabPage7)
        Me.MetroTabControl1.Controls.Add(Me.TabPage8)
        Me.MetroTabControl1.Controls.Add(Me.TabPage9)
        Me.MetroTabControl1.Controls.Add(Me.TabPage12)
        Me.MetroTabControl1.Controls.Add(Me.TabPage13)
        Me.MetroTabControl1.Controls.Add(Me.TabPage14)
        Me.MetroTabControl1.Controls.Add(Me.TabPage15)
        Me.MetroTabControl1.Controls.Add(Me.TabPage16)
        Me.MetroTabControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.MetroTabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MetroTabControl1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroTabControl1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTabControl1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.MetroTabControl1.HeaderItemColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTabControl1.HotTrack = True
        Me.MetroTabControl1.HoverBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTabControl1.HoverColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTabControl1.ImageWidth = 5
        Me.MetroTabControl1.ItemColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTabControl1.ItemForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTabControl1.ItemSize = New System.Drawing.Size(10, 5)
        Me.MetroTabControl1.Location = New System.Drawing.Point(0, 78)
        Me.MetroTabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.MetroTabControl1.Multiline = True
        Me.MetroTabControl1.Name = "MetroTabControl1"
        Me.MetroTabControl1.Padding = New System.Drawing.Point(0, 0)
        Me.MetroTabControl1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTabControl1.SelectedForeColor = System.Drawing.Color.White
        Me.MetroTabControl1.SelectedIndex = 0
        Me.MetroTabControl1.SelectedItemColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTabControl1.SelectedItemLineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTabControl1.SelectedItemLineWidth = 1
        Me.MetroTabControl1.SelectedTabIsBold = False
        Me.MetroTabControl1.Size = New System.Drawing.Size(1273, 720)
        Me.MetroTabControl1.SizeMode = System.Windows.Forms.TabSizeMode.[Fixed]
        Me.MetroTabControl1.Style = MetroSuite.Design.Style.Dark
        Me.MetroTabControl1.TabContainerColor = System.Drawing.Color.Black
        Me.MetroTabControl1.TabIndex = 107
        Me.MetroTabControl1.TriangleWidth = 2
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.Panel190)
        Me.TabPage1.Controls.Add(Me.Panel188)
        Me.TabPage1.Controls.Add(Me.Panel187)
        Me.TabPage1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabPage1.ForeColor = System.Drawing.Color.White
        Me.TabPage1.Location = New System.Drawing.Point(4, 9)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'Panel190
        '
        Me.Panel190.Controls.Add(Me.Button80)
        Me.Panel190.Controls.Add(Me.Panel4)
        Me.Panel190.Controls.Add(Me.Panel21)
        Me.Panel190.Controls.Add(Me.Panel18)
        Me.Panel190.Controls.Add(Me.Panel160)
        Me.Panel190.Controls.Add(Me.Panel15)
        Me.Panel190.Controls.Add(Me.Panel41)
        Me.Panel190.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel190.Location = New System.Drawing.Point(0, 240)
        Me.Panel190.Name = "Panel190"
        Me.Panel190.Size = New System.Drawing.Size(1265, 450)
        Me.Panel190.TabIndex = 116
        '
        'Button80
        '
        Me.Button80.Location = New System.Drawing.Point(487, 286)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(75, 23)
        Me.Button80.TabIndex = 114
        Me.Button80.Text = "Button80"
        Me.Button80.UseVisualStyleBackColor = True
        Me.Button80.Visible = False
        '
        'Panel160
        '
        Me.Panel160.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel160.Controls.Add(Me.Panel192)
        Me.Panel160.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel160.Location = New System.Drawing.Point(957, 201)
        Me.Panel160.Name = "Panel160"
        Me.Panel160.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel160.Size = New System.Drawing.Size(272, 219)
        Me.Panel160.TabIndex = 113
        '
        'Panel192
        '
        Me.Panel192.BackColor = System.Drawing.Color.Black
        Me.Panel192.Controls.Add(Me.Panel161)
        Me.Panel192.Controls.Add(Me.Panel162)
        Me.Panel192.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel192.Location = New System.Drawing.Point(2, 2)
        Me.Panel192.Name = "Panel192"
        Me.Panel192.Size = New System.Drawing.Size(268, 215)
        Me.Panel192.TabIndex = 0
        '
        'Panel161
        '
        Me.Panel161.BackColor = System.Drawing.Color.Black
        Me.Panel161.Controls.Add(Me.Button7)
        Me.Panel161.Controls.Add(Me.Panel183)
        Me.Panel161.Controls.Add(Me.Panel166)
        Me.Panel161.Controls.Add(Me.Panel165)
        Me.Panel161.Controls.Add(Me.Label19)
        Me.Panel161.Controls.Add(Me.Panel184)
        Me.Panel161.Controls.Add(Me.MetroComboBox1)
        Me.Panel161.Controls.Add(Me.Button48)
        Me.Panel161.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel161.Location = New System.Drawing.Point(0, 33)
        Me.Panel161.Name = "Panel161"
        Me.Panel161.Size = New System.Drawing.Size(268, 182)
        Me.Panel161.TabIndex = 3
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(0, 138)
        Me.Button7.Name = "Button7"
        Me.Button7.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button7.Size = New System.Drawing.Size(268, 44)
        Me.Button7.TabIndex = 108
        Me.Button7.TabStop = False
        Me.Button7.Text = "SPIELEN"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Panel183
        '
        Me.Panel183.Controls.Add(Me.Label164)
        Me.Panel183.Controls.Add(Me.Label165)
        Me.Panel183.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel183.Location = New System.Drawing.Point(0, 48)
        Me.Panel183.Name = "Panel183"
        Me.Panel183.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel183.Size = New System.Drawing.Size(268, 23)
        Me.Panel183.TabIndex = 113
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.Label164.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label164.ForeColor = System.Drawing.Color.White
        Me.Label164.Location = New System.Drawing.Point(167, 0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(96, 23)
        Me.Label164.TabIndex = 8
        Me.Label164.Text = "Operational"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label165
        '
        Me.Label165.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label165.Location = New System.Drawing.Point(5, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(139, 23)
        Me.Label165.TabIndex = 7
        Me.Label165.Text = "Farming Simulator 19"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel166
        '
        Me.Panel166.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel166.Location = New System.Drawing.Point(0, 40)
        Me.Panel166.Name = "Panel166"
        Me.Panel166.Size = New System.Drawing.Size(268, 8)
        Me.Panel166.TabIndex = 115
        '
        'Panel165
        '
        Me.Panel165.Controls.Add(Me.Label153)
        Me.Panel165.Controls.Add(Me.Label154)
        Me.Panel165.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel165.Location = New System.Drawing.Point(0, 17)
        Me.Panel165.Name = "Panel165"
        Me.Panel165.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel165.Size = New System.Drawing.Size(268, 23)
        Me.Panel165.TabIndex = 116
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.Label153.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.Location = New System.Drawing.Point(167, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(96, 23)
        Me.Label153.TabIndex = 8
        Me.Label153.Text = "Operational"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label154
        '
        Me.Label154.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label154.Location = New System.Drawing.Point(5, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(138, 23)
        Me.Label154.TabIndex = 7
        Me.Label154.Text = "FarmingStudio 21"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label19.Location = New System.Drawing.Point(30, 98)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(234, 13)
        Me.Label19.TabIndex = 110
        Me.Label19.Text = "Mod Ordner Auswählen"
        '
        'Panel184
        '
        Me.Panel184.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel184.Location = New System.Drawing.Point(0, 0)
        Me.Panel184.Name = "Panel184"
        Me.Panel184.Size = New System.Drawing.Size(268, 17)
        Me.Panel184.TabIndex = 114
        '
        'MetroComboBox1
        '
        Me.MetroComboBox1.AccentColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox1.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroComboBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MetroComboBox1.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroComboBox1.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MetroComboBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MetroComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MetroComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MetroComboBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MetroComboBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroComboBox1.FormattingEnabled = True
        Me.MetroComboBox1.Location = New System.Drawing.Point(30, 114)
        Me.MetroComboBox1.Name = "MetroComboBox1"
        Me.MetroComboBox1.SelectionColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroComboBox1.Size = New System.Drawing.Size(238, 24)
        Me.MetroComboBox1.Style = MetroSuite.Design.Style.Dark
        Me.MetroComboBox1.TabIndex = 111
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button48.FlatAppearance.BorderSize = 0
        Me.Button48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ForeColor = System.Drawing.Color.White
        Me.Button48.Image = CType(resources.GetObject("Button48.Image"), System.Drawing.Image)
        Me.Button48.Location = New System.Drawing.Point(-1, 114)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(31, 24)
        Me.Button48.TabIndex = 112
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Panel162
        '
        Me.Panel162.Controls.Add(Me.Label151)
        Me.Panel162.Controls.Add(Me.PictureBox18)
        Me.Panel162.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel162.Location = New System.Drawing.Point(0, 0)
        Me.Panel162.Name = "Panel162"
        Me.Panel162.Size = New System.Drawing.Size(268, 33)
        Me.Panel162.TabIndex = 117
        '
        'Label151
        '
        Me.Label151.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label151.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.LightGray
        Me.Label151.Location = New System.Drawing.Point(38, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(279, 33)
        Me.Label151.TabIndex = 1
        Me.Label151.Text = "Update Status"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox18
        '
        Me.PictureBox18.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox18.TabIndex = 0
        Me.PictureBox18.TabStop = False
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel41.Controls.Add(Me.Panel42)
        Me.Panel41.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel41.Location = New System.Drawing.Point(37, 201)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel41.Size = New System.Drawing.Size(272, 217)
        Me.Panel41.TabIndex = 107
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.Black
        Me.Panel42.Controls.Add(Me.Label20)
        Me.Panel42.Controls.Add(Me.Button10)
        Me.Panel42.Controls.Add(Me.Panel43)
        Me.Panel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel42.Location = New System.Drawing.Point(2, 2)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(268, 213)
        Me.Panel42.TabIndex = 3
        '
        'Label20
        '
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label20.Location = New System.Drawing.Point(0, 33)
        Me.Label20.Name = "Label20"
        Me.Label20.Padding = New System.Windows.Forms.Padding(4)
        Me.Label20.Size = New System.Drawing.Size(268, 86)
        Me.Label20.TabIndex = 34
        Me.Label20.Text = "Mit FarmingControl kannst du die Einstellungen von deinem Spiel oder sogar der Mod" & _
    "s Anpassen."
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.Location = New System.Drawing.Point(0, 183)
        Me.Button10.Name = "Button10"
        Me.Button10.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button10.Size = New System.Drawing.Size(268, 30)
        Me.Button10.TabIndex = 33
        Me.Button10.Text = "FarmControl Öffnen"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Panel43
        '
        Me.Panel43.Controls.Add(Me.Label203)
        Me.Panel43.Controls.Add(Me.Label21)
        Me.Panel43.Controls.Add(Me.PictureBox10)
        Me.Panel43.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel43.Location = New System.Drawing.Point(0, 0)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(268, 33)
        Me.Panel43.TabIndex = 0
        '
        'Label203
        '
        Me.Label203.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label203.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.Label203.Location = New System.Drawing.Point(228, 0)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(40, 33)
        Me.Label203.TabIndex = 2
        Me.Label203.Text = "v1.1"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label21.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.LightGray
        Me.Label21.Location = New System.Drawing.Point(38, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(154, 33)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "FarmingControl"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox10
        '
        Me.PictureBox10.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox10.TabIndex = 0
        Me.PictureBox10.TabStop = False
        '
        'Panel188
        '
        Me.Panel188.Controls.Add(Me.Panel189)
        Me.Panel188.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel188.Location = New System.Drawing.Point(0, 208)
        Me.Panel188.Name = "Panel188"
        Me.Panel188.Padding = New System.Windows.Forms.Padding(0, 15, 0, 15)
        Me.Panel188.Size = New System.Drawing.Size(1265, 32)
        Me.Panel188.TabIndex = 115
        '
        'Panel189
        '
        Me.Panel189.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel189.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel189.Location = New System.Drawing.Point(0, 15)
        Me.Panel189.Name = "Panel189"
        Me.Panel189.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel189.Size = New System.Drawing.Size(1265, 2)
        Me.Panel189.TabIndex = 0
        '
        'Panel187
        '
        Me.Panel187.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel187.Controls.Add(Me.Panel25)
        Me.Panel187.Controls.Add(Me.Panel27)
        Me.Panel187.Controls.Add(Me.Panel6)
        Me.Panel187.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel187.Location = New System.Drawing.Point(0, 0)
        Me.Panel187.Name = "Panel187"
        Me.Panel187.Size = New System.Drawing.Size(1265, 208)
        Me.Panel187.TabIndex = 114
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.Controls.Add(Me.Panel34)
        Me.TabPage2.Controls.Add(Me.MetroTabControl2)
        Me.TabPage2.ForeColor = System.Drawing.Color.White
        Me.TabPage2.Location = New System.Drawing.Point(4, 9)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.Panel60)
        Me.Panel34.Controls.Add(Me.Label17)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel34.Location = New System.Drawing.Point(3, 3)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(1259, 50)
        Me.Panel34.TabIndex = 41
        '
        'Panel60
        '
        Me.Panel60.Controls.Add(Me.Button36)
        Me.Panel60.Controls.Add(Me.Panel142)
        Me.Panel60.Controls.Add(Me.Button38)
        Me.Panel60.Controls.Add(Me.Panel61)
        Me.Panel60.Controls.Add(Me.Button22)
        Me.Panel60.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel60.Location = New System.Drawing.Point(412, 0)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel60.Size = New System.Drawing.Size(847, 50)
        Me.Panel60.TabIndex = 45
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button36.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button36.FlatAppearance.BorderSize = 0
        Me.Button36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ForeColor = System.Drawing.Color.White
        Me.Button36.Image = CType(resources.GetObject("Button36.Image"), System.Drawing.Image)
        Me.Button36.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button36.Location = New System.Drawing.Point(339, 10)
        Me.Button36.Name = "Button36"
        Me.Button36.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button36.Size = New System.Drawing.Size(166, 30)
        Me.Button36.TabIndex = 43
        Me.Button36.Text = "Spiel Einstellungen"
        Me.Button36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Panel142
        '
        Me.Panel142.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel142.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel142.Location = New System.Drawing.Point(505, 10)
        Me.Panel142.Name = "Panel142"
        Me.Panel142.Size = New System.Drawing.Size(5, 30)
        Me.Panel142.TabIndex = 45
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button38.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button38.FlatAppearance.BorderSize = 0
        Me.Button38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.White
        Me.Button38.Image = CType(resources.GetObject("Button38.Image"), System.Drawing.Image)
        Me.Button38.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button38.Location = New System.Drawing.Point(510, 10)
        Me.Button38.Name = "Button38"
        Me.Button38.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button38.Size = New System.Drawing.Size(166, 30)
        Me.Button38.TabIndex = 44
        Me.Button38.Text = "Mod Einstellungen"
        Me.Button38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel61.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel61.Location = New System.Drawing.Point(676, 10)
    End Sub
End Class
