Partial Class Form1
    Inherits System.Windows.Forms.Form

    'WICHTIG: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel182.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel182.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel182.Location = New System.Drawing.Point(623, 10)
        Me.Panel182.Name = "Panel182"
        Me.Panel182.Size = New System.Drawing.Size(5, 30)
        Me.Panel182.TabIndex = 46
        '
        'Button58
        '
        Me.Button58.AutoSize = True
        Me.Button58.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button58.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button58.FlatAppearance.BorderSize = 0
        Me.Button58.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button58.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button58.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.ForeColor = System.Drawing.Color.White
        Me.Button58.Image = CType(resources.GetObject("Button58.Image"), System.Drawing.Image)
        Me.Button58.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button58.Location = New System.Drawing.Point(628, 10)
        Me.Button58.Name = "Button58"
        Me.Button58.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button58.Size = New System.Drawing.Size(163, 30)
        Me.Button58.TabIndex = 47
        Me.Button58.Text = "Log Löschen"
        Me.Button58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Panel181
        '
        Me.Panel181.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel181.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel181.Location = New System.Drawing.Point(791, 10)
        Me.Panel181.Name = "Panel181"
        Me.Panel181.Size = New System.Drawing.Size(5, 30)
        Me.Panel181.TabIndex = 44
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button51.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button51.FlatAppearance.BorderSize = 0
        Me.Button51.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button51.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button51.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.ForeColor = System.Drawing.Color.White
        Me.Button51.Image = CType(resources.GetObject("Button51.Image"), System.Drawing.Image)
        Me.Button51.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button51.Location = New System.Drawing.Point(796, 10)
        Me.Button51.Name = "Button51"
        Me.Button51.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button51.Size = New System.Drawing.Size(156, 30)
        Me.Button51.TabIndex = 40
        Me.Button51.Text = "Zurück zum Start"
        Me.Button51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Label160
        '
        Me.Label160.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label160.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.White
        Me.Label160.Location = New System.Drawing.Point(0, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(269, 50)
        Me.Label160.TabIndex = 9
        Me.Label160.Text = "StudioLog"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.Black
        Me.TabPage15.Controls.Add(Me.Panel241)
        Me.TabPage15.Controls.Add(Me.Panel218)
        Me.TabPage15.Controls.Add(Me.Panel191)
        Me.TabPage15.ForeColor = System.Drawing.Color.White
        Me.TabPage15.Location = New System.Drawing.Point(4, 9)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage15.TabIndex = 12
        Me.TabPage15.Text = "TabPage15"
        '
        'Panel241
        '
        Me.Panel241.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel241.Controls.Add(Me.Panel243)
        Me.Panel241.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel241.Location = New System.Drawing.Point(27, 358)
        Me.Panel241.Name = "Panel241"
        Me.Panel241.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel241.Size = New System.Drawing.Size(1211, 264)
        Me.Panel241.TabIndex = 45
        '
        'Panel243
        '
        Me.Panel243.BackColor = System.Drawing.Color.Black
        Me.Panel243.Controls.Add(Me.ListView5)
        Me.Panel243.Controls.Add(Me.Panel257)
        Me.Panel243.Controls.Add(Me.Panel258)
        Me.Panel243.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel243.Location = New System.Drawing.Point(2, 2)
        Me.Panel243.Name = "Panel243"
        Me.Panel243.Size = New System.Drawing.Size(1207, 260)
        Me.Panel243.TabIndex = 3
        '
        'ListView5
        '
        Me.ListView5.BackColor = System.Drawing.Color.Black
        Me.ListView5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView5.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader13, Me.ColumnHeader14})
        Me.ListView5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ListView5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView5.ForeColor = System.Drawing.Color.White
        Me.ListView5.HideSelection = False
        Me.ListView5.Location = New System.Drawing.Point(0, 39)
        Me.ListView5.Name = "ListView5"
        Me.ListView5.Size = New System.Drawing.Size(1207, 221)
        Me.ListView5.TabIndex = 120
        Me.ListView5.UseCompatibleStateImageBehavior = False
        Me.ListView5.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Status"
        Me.ColumnHeader13.Width = 89
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Text"
        Me.ColumnHeader14.Width = 1114
        '
        'Panel257
        '
        Me.Panel257.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel257.Location = New System.Drawing.Point(0, 33)
        Me.Panel257.Name = "Panel257"
        Me.Panel257.Size = New System.Drawing.Size(1207, 18)
        Me.Panel257.TabIndex = 119
        '
        'Panel258
        '
        Me.Panel258.Controls.Add(Me.Label210)
        Me.Panel258.Controls.Add(Me.PictureBox19)
        Me.Panel258.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel258.Location = New System.Drawing.Point(0, 0)
        Me.Panel258.Name = "Panel258"
        Me.Panel258.Size = New System.Drawing.Size(1207, 33)
        Me.Panel258.TabIndex = 118
        '
        'Label210
        '
        Me.Label210.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label210.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.LightGray
        Me.Label210.Location = New System.Drawing.Point(38, 0)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(1166, 33)
        Me.Label210.TabIndex = 1
        Me.Label210.Text = "Debug"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox19
        '
        Me.PictureBox19.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox19.TabIndex = 0
        Me.PictureBox19.TabStop = False
        '
        'Panel218
        '
        Me.Panel218.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Panel218.Controls.Add(Me.Panel222)
        Me.Panel218.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel218.Location = New System.Drawing.Point(27, 67)
        Me.Panel218.Name = "Panel218"
        Me.Panel218.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel218.Size = New System.Drawing.Size(1211, 264)
        Me.Panel218.TabIndex = 44
        '
        'Panel222
        '
        Me.Panel222.BackColor = System.Drawing.Color.Black
        Me.Panel222.Controls.Add(Me.Panel242)
        Me.Panel222.Controls.Add(Me.Panel239)
        Me.Panel222.Controls.Add(Me.Panel240)
        Me.Panel222.Controls.Add(Me.Panel237)
        Me.Panel222.Controls.Add(Me.Panel238)
        Me.Panel222.Controls.Add(Me.Panel234)
        Me.Panel222.Controls.Add(Me.Panel236)
        Me.Panel222.Controls.Add(Me.Panel232)
        Me.Panel222.Controls.Add(Me.Panel233)
        Me.Panel222.Controls.Add(Me.Panel231)
        Me.Panel222.Controls.Add(Me.Panel225)
        Me.Panel222.Controls.Add(Me.Panel230)
        Me.Panel222.Controls.Add(Me.Panel224)
        Me.Panel222.Controls.Add(Me.Panel223)
        Me.Panel222.Controls.Add(Me.Panel235)
        Me.Panel222.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel222.Location = New System.Drawing.Point(2, 2)
        Me.Panel222.Name = "Panel222"
        Me.Panel222.Size = New System.Drawing.Size(1207, 260)
        Me.Panel222.TabIndex = 3
        '
        'Panel242
        '
        Me.Panel242.Controls.Add(Me.Label202)
        Me.Panel242.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel242.Location = New System.Drawing.Point(0, 231)
        Me.Panel242.Name = "Panel242"
        Me.Panel242.Size = New System.Drawing.Size(1207, 27)
        Me.Panel242.TabIndex = 132
        '
        'Label202
        '
        Me.Label202.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label202.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(0, 0)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(147, 27)
        Me.Label202.TabIndex = 0
        Me.Label202.Text = "Last Error"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel239
        '
        Me.Panel239.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel239.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel239.Location = New System.Drawing.Point(0, 228)
        Me.Panel239.Name = "Panel239"
        Me.Panel239.Size = New System.Drawing.Size(1207, 3)
        Me.Panel239.TabIndex = 131
        '
        'Panel240
        '
        Me.Panel240.Controls.Add(Me.Label201)
        Me.Panel240.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel240.Location = New System.Drawing.Point(0, 201)
        Me.Panel240.Name = "Panel240"
        Me.Panel240.Size = New System.Drawing.Size(1207, 27)
        Me.Panel240.TabIndex = 130
        '
        'Label201
        '
        Me.Label201.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label201.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(0, 0)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(147, 27)
        Me.Label201.TabIndex = 0
        Me.Label201.Text = "Last Command"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel237
        '
        Me.Panel237.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel237.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel237.Location = New System.Drawing.Point(0, 198)
        Me.Panel237.Name = "Panel237"
        Me.Panel237.Size = New System.Drawing.Size(1207, 3)
        Me.Panel237.TabIndex = 129
        '
        'Panel238
        '
        Me.Panel238.Controls.Add(Me.Label200)
        Me.Panel238.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel238.Location = New System.Drawing.Point(0, 171)
        Me.Panel238.Name = "Panel238"
        Me.Panel238.Size = New System.Drawing.Size(1207, 27)
        Me.Panel238.TabIndex = 128
        '
        'Label200
        '
        Me.Label200.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label200.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(0, 0)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(147, 27)
        Me.Label200.TabIndex = 0
        Me.Label200.Text = "Build"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel234
        '
        Me.Panel234.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel234.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel234.Location = New System.Drawing.Point(0, 168)
        Me.Panel234.Name = "Panel234"
        Me.Panel234.Size = New System.Drawing.Size(1207, 3)
        Me.Panel234.TabIndex = 127
        '
        'Panel236
        '
        Me.Panel236.Controls.Add(Me.Label198)
        Me.Panel236.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel236.Location = New System.Drawing.Point(0, 141)
        Me.Panel236.Name = "Panel236"
        Me.Panel236.Size = New System.Drawing.Size(1207, 27)
        Me.Panel236.TabIndex = 126
        '
        'Label198
        '
        Me.Label198.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label198.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(0, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(147, 27)
        Me.Label198.TabIndex = 0
        Me.Label198.Text = "CVersion"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel232
        '
        Me.Panel232.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel232.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel232.Location = New System.Drawing.Point(0, 138)
        Me.Panel232.Name = "Panel232"
        Me.Panel232.Size = New System.Drawing.Size(1207, 3)
        Me.Panel232.TabIndex = 125
        '
        'Panel233
        '
        Me.Panel233.Controls.Add(Me.Label197)
        Me.Panel233.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel233.Location = New System.Drawing.Point(0, 111)
        Me.Panel233.Name = "Panel233"
        Me.Panel233.Size = New System.Drawing.Size(1207, 27)
        Me.Panel233.TabIndex = 124
        '
        'Label197
        '
        Me.Label197.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label197.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(0, 0)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(147, 27)
        Me.Label197.TabIndex = 0
        Me.Label197.Text = "Version"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel231
        '
        Me.Panel231.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel231.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel231.Location = New System.Drawing.Point(0, 108)
        Me.Panel231.Name = "Panel231"
        Me.Panel231.Size = New System.Drawing.Size(1207, 3)
        Me.Panel231.TabIndex = 123
        '
        'Panel225
        '
        Me.Panel225.Controls.Add(Me.Label196)
        Me.Panel225.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel225.Location = New System.Drawing.Point(0, 81)
        Me.Panel225.Name = "Panel225"
        Me.Panel225.Size = New System.Drawing.Size(1207, 27)
        Me.Panel225.TabIndex = 121
        '
        'Label196
        '
        Me.Label196.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label196.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(0, 0)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(147, 27)
        Me.Label196.TabIndex = 0
        Me.Label196.Text = "Platform"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel230
        '
        Me.Panel230.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Panel230.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel230.Location = New System.Drawing.Point(0, 78)
        Me.Panel230.Name = "Panel230"
        Me.Panel230.Size = New System.Drawing.Size(1207, 3)
        Me.Panel230.TabIndex = 122
        '
        'Panel224
        '
        Me.Panel224.Controls.Add(Me.Label195)
        Me.Panel224.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel224.Location = New System.Drawing.Point(0, 51)
        Me.Panel224.Name = "Panel224"
        Me.Panel224.Size = New System.Drawing.Size(1207, 27)
        Me.Panel224.TabIndex = 120
        '
        'Label195
        '
        Me.Label195.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label195.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(0, 0)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(147, 27)
        Me.Label195.TabIndex = 0
        Me.Label195.Text = "OS"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel223
        '
        Me.Panel223.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel223.Location = New System.Drawing.Point(0, 33)
        Me.Panel223.Name = "Panel223"
        Me.Panel223.Size = New System.Drawing.Size(1207, 18)
        Me.Panel223.TabIndex = 119
        '
        'Panel235
        '
        Me.Panel235.Controls.Add(Me.Label199)
        Me.Panel235.Controls.Add(Me.PictureBox20)
        Me.Panel235.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel235.Location = New System.Drawing.Point(0, 0)
        Me.Panel235.Name = "Panel235"
        Me.Panel235.Size = New System.Drawing.Size(1207, 33)
        Me.Panel235.TabIndex = 118
        '
        'Label199
        '
        Me.Label199.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label199.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.LightGray
        Me.Label199.Location = New System.Drawing.Point(38, 0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(1166, 33)
        Me.Label199.TabIndex = 1
        Me.Label199.Text = "System"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox20
        '
        Me.PictureBox20.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(38, 33)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox20.TabIndex = 0
        Me.PictureBox20.TabStop = False
        '
        'Panel191
        '
        Me.Panel191.Controls.Add(Me.Panel193)
        Me.Panel191.Controls.Add(Me.Label172)
        Me.Panel191.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel191.Location = New System.Drawing.Point(0, 0)
        Me.Panel191.Name = "Panel191"
        Me.Panel191.Size = New System.Drawing.Size(1265, 50)
        Me.Panel191.TabIndex = 43
        '
        'Panel193
        '
        Me.Panel193.Controls.Add(Me.Button77)
        Me.Panel193.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel193.Location = New System.Drawing.Point(833, 0)
        Me.Panel193.Name = "Panel193"
        Me.Panel193.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel193.Size = New System.Drawing.Size(432, 50)
        Me.Panel193.TabIndex = 45
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button77.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button77.FlatAppearance.BorderSize = 0
        Me.Button77.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button77.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button77.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button77.ForeColor = System.Drawing.Color.White
        Me.Button77.Image = CType(resources.GetObject("Button77.Image"), System.Drawing.Image)
        Me.Button77.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button77.Location = New System.Drawing.Point(266, 10)
        Me.Button77.Name = "Button77"
        Me.Button77.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button77.Size = New System.Drawing.Size(156, 30)
        Me.Button77.TabIndex = 40
        Me.Button77.Text = "Zurück zum Start"
        Me.Button77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Label172
        '
        Me.Label172.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label172.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.White
        Me.Label172.Location = New System.Drawing.Point(0, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(269, 50)
        Me.Label172.TabIndex = 9
        Me.Label172.Text = "Hilfe-Center"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage16
        '
        Me.TabPage16.BackColor = System.Drawing.Color.Black
        Me.TabPage16.Controls.Add(Me.Panel204)
        Me.TabPage16.Controls.Add(Me.Panel203)
        Me.TabPage16.Controls.Add(Me.Panel202)
        Me.TabPage16.Controls.Add(Me.Panel199)
        Me.TabPage16.ForeColor = System.Drawing.Color.White
        Me.TabPage16.Location = New System.Drawing.Point(4, 9)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(1265, 707)
        Me.TabPage16.TabIndex = 13
        Me.TabPage16.Text = "TabPage16"
        '
        'Panel204
        '
        Me.Panel204.Controls.Add(Me.Panel205)
        Me.Panel204.Controls.Add(Me.Panel210)
        Me.Panel204.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel204.Location = New System.Drawing.Point(0, 128)
        Me.Panel204.Name = "Panel204"
        Me.Panel204.Size = New System.Drawing.Size(1265, 227)
        Me.Panel204.TabIndex = 95
        '
        'Panel205
        '
        Me.Panel205.Controls.Add(Me.Panel220)
        Me.Panel205.Controls.Add(Me.Panel214)
        Me.Panel205.Controls.Add(Me.Panel213)
        Me.Panel205.Controls.Add(Me.Panel206)
        Me.Panel205.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel205.Location = New System.Drawing.Point(0, 46)
        Me.Panel205.Name = "Panel205"
        Me.Panel205.Size = New System.Drawing.Size(1265, 181)
        Me.Panel205.TabIndex = 16
        '
        'Panel220
        '
        Me.Panel220.Controls.Add(Me.Panel221)
        Me.Panel220.Controls.Add(Me.Label187)
        Me.Panel220.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel220.Location = New System.Drawing.Point(937, 0)
        Me.Panel220.Name = "Panel220"
        Me.Panel220.Padding = New System.Windows.Forms.Padding(30, 20, 15, 30)
        Me.Panel220.Size = New System.Drawing.Size(324, 181)
        Me.Panel220.TabIndex = 95
        '
        'Panel221
        '
        Me.Panel221.BackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Panel221.Controls.Add(Me.RichTextBox6)
        Me.Panel221.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel221.Location = New System.Drawing.Point(30, 41)
        Me.Panel221.Name = "Panel221"
        Me.Panel221.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel221.Size = New System.Drawing.Size(279, 110)
        Me.Panel221.TabIndex = 95
        '
        'RichTextBox6
        '
        Me.RichTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.RichTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox6.ForeColor = System.Drawing.Color.White
        Me.RichTextBox6.Location = New System.Drawing.Point(1, 1)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(277, 108)
        Me.RichTextBox6.TabIndex = 93
        Me.RichTextBox6.Text = ""
        '
        'Label187
        '
        Me.Label187.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label187.Location = New System.Drawing.Point(30, 20)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(279, 15)
        Me.Label187.TabIndex = 92
        Me.Label187.Text = "[FR] Beschreibung"
        '
        'Panel214
        '
        Me.Panel214.Controls.Add(Me.Panel217)
        Me.Panel214.Controls.Add(Me.Label186)
        Me.Panel214.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel214.Location = New System.Drawing.Point(613, 0)
        Me.Panel214.Name = "Panel214"
        Me.Panel214.Padding = New System.Windows.Forms.Padding(30, 20, 15, 30)
        Me.Panel214.Size = New System.Drawing.Size(324, 181)
        Me.Panel214.TabIndex = 94
        '
        'Panel217
        '
        Me.Panel217.BackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Panel217.Controls.Add(Me.RichTextBox4)
        Me.Panel217.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel217.Location = New System.Drawing.Point(30, 41)
        Me.Panel217.Name = "Panel217"
        Me.Panel217.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel217.Size = New System.Drawing.Size(279, 110)
        Me.Panel217.TabIndex = 95
        '
        'RichTextBox4
        '
        Me.RichTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.RichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox4.ForeColor = System.Drawing.Color.White
        Me.RichTextBox4.Location = New System.Drawing.Point(1, 1)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(277, 108)
        Me.RichTextBox4.TabIndex = 93
        Me.RichTextBox4.Text = ""
        '
        'Label186
        '
        Me.Label186.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label186.Location = New System.Drawing.Point(30, 20)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(279, 15)
        Me.Label186.TabIndex = 92
        Me.Label186.Text = "[EN] Beschreibung"
        '
        'Panel213
        '
        Me.Panel213.Controls.Add(Me.Panel216)
        Me.Panel213.Controls.Add(Me.Label184)
        Me.Panel213.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel213.Location = New System.Drawing.Point(289, 0)
        Me.Panel213.Name = "Panel213"
        Me.Panel213.Padding = New System.Windows.Forms.Padding(30, 20, 15, 30)
        Me.Panel213.Size = New System.Drawing.Size(324, 181)
        Me.Panel213.TabIndex = 93
        '
        'Panel216
        '
        Me.Panel216.BackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Panel216.Controls.Add(Me.RichTextBox3)
        Me.Panel216.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel216.Location = New System.Drawing.Point(30, 41)
        Me.Panel216.Name = "Panel216"
        Me.Panel216.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel216.Size = New System.Drawing.Size(279, 110)
        Me.Panel216.TabIndex = 94
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox3.ForeColor = System.Drawing.Color.White
        Me.RichTextBox3.Location = New System.Drawing.Point(1, 1)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(277, 108)
        Me.RichTextBox3.TabIndex = 93
        Me.RichTextBox3.Text = ""
        '
        'Label184
        '
        Me.Label184.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label184.Location = New System.Drawing.Point(30, 20)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(279, 15)
        Me.Label184.TabIndex = 92
        Me.Label184.Text = "[DE] Beschreibung"
        '
        'Panel206
        '
        Me.Panel206.Controls.Add(Me.MetroTextbox58)
        Me.Panel206.Controls.Add(Me.Label181)
        Me.Panel206.Controls.Add(Me.Panel207)
        Me.Panel206.Controls.Add(Me.MetroTextbox60)
        Me.Panel206.Controls.Add(Me.Label182)
        Me.Panel206.Controls.Add(Me.Panel209)
        Me.Panel206.Controls.Add(Me.MetroTextbox61)
        Me.Panel206.Controls.Add(Me.Label183)
        Me.Panel206.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel206.Location = New System.Drawing.Point(0, 0)
        Me.Panel206.Name = "Panel206"
        Me.Panel206.Padding = New System.Windows.Forms.Padding(30, 20, 15, 30)
        Me.Panel206.Size = New System.Drawing.Size(289, 181)
        Me.Panel206.TabIndex = 92
        '
        'MetroTextbox58
        '
        Me.MetroTextbox58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox58.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox58.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox58.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox58.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox58.HideSelection = False
        Me.MetroTextbox58.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox58.Location = New System.Drawing.Point(30, 135)
        Me.MetroTextbox58.Name = "MetroTextbox58"
        Me.MetroTextbox58.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox58.Size = New System.Drawing.Size(244, 23)
        Me.MetroTextbox58.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox58.TabIndex = 0
        '
        'Label181
        '
        Me.Label181.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label181.Location = New System.Drawing.Point(30, 120)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(244, 15)
        Me.Label181.TabIndex = 91
        Me.Label181.Text = "[EN] Name:"
        '
        'Panel207
        '
        Me.Panel207.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel207.Location = New System.Drawing.Point(30, 108)
        Me.Panel207.Name = "Panel207"
        Me.Panel207.Size = New System.Drawing.Size(244, 12)
        Me.Panel207.TabIndex = 96
        '
        'MetroTextbox60
        '
        Me.MetroTextbox60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox60.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox60.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox60.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox60.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox60.HideSelection = False
        Me.MetroTextbox60.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox60.Location = New System.Drawing.Point(30, 85)
        Me.MetroTextbox60.Name = "MetroTextbox60"
        Me.MetroTextbox60.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox60.Size = New System.Drawing.Size(244, 23)
        Me.MetroTextbox60.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox60.TabIndex = 94
        '
        'Label182
        '
        Me.Label182.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label182.Location = New System.Drawing.Point(30, 70)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(244, 15)
        Me.Label182.TabIndex = 95
        Me.Label182.Text = "[FR] Name:"
        '
        'Panel209
        '
        Me.Panel209.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel209.Location = New System.Drawing.Point(30, 58)
        Me.Panel209.Name = "Panel209"
        Me.Panel209.Size = New System.Drawing.Size(244, 12)
        Me.Panel209.TabIndex = 93
        '
        'MetroTextbox61
        '
        Me.MetroTextbox61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox61.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox61.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox61.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox61.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox61.HideSelection = False
        Me.MetroTextbox61.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox61.Location = New System.Drawing.Point(30, 35)
        Me.MetroTextbox61.Name = "MetroTextbox61"
        Me.MetroTextbox61.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox61.Size = New System.Drawing.Size(244, 23)
        Me.MetroTextbox61.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox61.TabIndex = 0
        '
        'Label183
        '
        Me.Label183.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label183.Location = New System.Drawing.Point(30, 20)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(244, 15)
        Me.Label183.TabIndex = 91
        Me.Label183.Text = "[DE] Name:"
        '
        'Panel210
        '
        Me.Panel210.Controls.Add(Me.Panel212)
        Me.Panel210.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel210.Location = New System.Drawing.Point(0, 0)
        Me.Panel210.Name = "Panel210"
        Me.Panel210.Size = New System.Drawing.Size(1265, 46)
        Me.Panel210.TabIndex = 15
        '
        'Panel212
        '
        Me.Panel212.AutoScroll = True
        Me.Panel212.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Panel212.Controls.Add(Me.Label185)
        Me.Panel212.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel212.Location = New System.Drawing.Point(0, 0)
        Me.Panel212.Name = "Panel212"
        Me.Panel212.Size = New System.Drawing.Size(1269, 46)
        Me.Panel212.TabIndex = 14
        '
        'Label185
        '
        Me.Label185.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label185.Font = New System.Drawing.Font("Segoe UI Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(0, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Label185.Size = New System.Drawing.Size(174, 46)
        Me.Label185.TabIndex = 90
        Me.Label185.Text = "modDesc Einstellungen"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel203
        '
        Me.Panel203.Controls.Add(Me.Panel208)
        Me.Panel203.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel203.Location = New System.Drawing.Point(0, 355)
        Me.Panel203.Name = "Panel203"
        Me.Panel203.Size = New System.Drawing.Size(1265, 352)
        Me.Panel203.TabIndex = 94
        '
        'Panel208
        '
        Me.Panel208.Controls.Add(Me.Panel211)
        Me.Panel208.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel208.Location = New System.Drawing.Point(0, 0)
        Me.Panel208.Name = "Panel208"
        Me.Panel208.Size = New System.Drawing.Size(1269, 352)
        Me.Panel208.TabIndex = 16
        '
        'Panel211
        '
        Me.Panel211.Controls.Add(Me.Panel219)
        Me.Panel211.Controls.Add(Me.Panel229)
        Me.Panel211.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel211.Location = New System.Drawing.Point(0, 0)
        Me.Panel211.Name = "Panel211"
        Me.Panel211.Size = New System.Drawing.Size(1269, 210)
        Me.Panel211.TabIndex = 96
        '
        'Panel219
        '
        Me.Panel219.Controls.Add(Me.Panel226)
        Me.Panel219.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel219.Location = New System.Drawing.Point(0, 24)
        Me.Panel219.Name = "Panel219"
        Me.Panel219.Size = New System.Drawing.Size(1265, 186)
        Me.Panel219.TabIndex = 16
        '
        'Panel226
        '
        Me.Panel226.Controls.Add(Me.MetroTextbox62)
        Me.Panel226.Controls.Add(Me.Label190)
        Me.Panel226.Controls.Add(Me.Panel227)
        Me.Panel226.Controls.Add(Me.MetroTextbox63)
        Me.Panel226.Controls.Add(Me.Label191)
        Me.Panel226.Controls.Add(Me.Panel228)
        Me.Panel226.Controls.Add(Me.MetroTextbox64)
        Me.Panel226.Controls.Add(Me.Label192)
        Me.Panel226.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel226.Location = New System.Drawing.Point(0, 0)
        Me.Panel226.Name = "Panel226"
        Me.Panel226.Padding = New System.Windows.Forms.Padding(30, 20, 15, 30)
        Me.Panel226.Size = New System.Drawing.Size(289, 186)
        Me.Panel226.TabIndex = 92
        '
        'MetroTextbox62
        '
        Me.MetroTextbox62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox62.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox62.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox62.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox62.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox62.HideSelection = False
        Me.MetroTextbox62.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox62.Location = New System.Drawing.Point(30, 135)
        Me.MetroTextbox62.Name = "MetroTextbox62"
        Me.MetroTextbox62.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox62.Size = New System.Drawing.Size(244, 23)
        Me.MetroTextbox62.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox62.TabIndex = 0
        '
        'Label190
        '
        Me.Label190.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label190.Location = New System.Drawing.Point(30, 120)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(244, 15)
        Me.Label190.TabIndex = 91
        Me.Label190.Text = "configFilename:"
        '
        'Panel227
        '
        Me.Panel227.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel227.Location = New System.Drawing.Point(30, 108)
        Me.Panel227.Name = "Panel227"
        Me.Panel227.Size = New System.Drawing.Size(244, 12)
        Me.Panel227.TabIndex = 96
        '
        'MetroTextbox63
        '
        Me.MetroTextbox63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox63.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox63.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox63.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox63.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox63.HideSelection = False
        Me.MetroTextbox63.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox63.Location = New System.Drawing.Point(30, 85)
        Me.MetroTextbox63.Name = "MetroTextbox63"
        Me.MetroTextbox63.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox63.Size = New System.Drawing.Size(244, 23)
        Me.MetroTextbox63.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox63.TabIndex = 94
        '
        'Label191
        '
        Me.Label191.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label191.Location = New System.Drawing.Point(30, 70)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(244, 15)
        Me.Label191.TabIndex = 95
        Me.Label191.Text = "ID"
        '
        'Panel228
        '
        Me.Panel228.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel228.Location = New System.Drawing.Point(30, 58)
        Me.Panel228.Name = "Panel228"
        Me.Panel228.Size = New System.Drawing.Size(244, 12)
        Me.Panel228.TabIndex = 93
        '
        'MetroTextbox64
        '
        Me.MetroTextbox64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MetroTextbox64.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MetroTextbox64.DefaultColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.MetroTextbox64.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.MetroTextbox64.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroTextbox64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroTextbox64.HideSelection = False
        Me.MetroTextbox64.HoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroTextbox64.Location = New System.Drawing.Point(30, 35)
        Me.MetroTextbox64.Name = "MetroTextbox64"
        Me.MetroTextbox64.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextbox64.Size = New System.Drawing.Size(244, 23)
        Me.MetroTextbox64.Style = MetroSuite.Design.Style.Dark
        Me.MetroTextbox64.TabIndex = 0
        '
        'Label192
        '
        Me.Label192.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label192.Location = New System.Drawing.Point(30, 20)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(244, 15)
        Me.Label192.TabIndex = 91
        Me.Label192.Text = "Name"
        '
        'Panel229
        '
        Me.Panel229.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel229.Location = New System.Drawing.Point(0, 0)
        Me.Panel229.Name = "Panel229"
        Me.Panel229.Size = New System.Drawing.Size(1269, 24)
        Me.Panel229.TabIndex = 15
        '
        'Panel202
        '
        Me.Panel202.Controls.Add(Me.Label179)
        Me.Panel202.Controls.Add(Me.Label180)
        Me.Panel202.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel202.Location = New System.Drawing.Point(0, 50)
        Me.Panel202.Name = "Panel202"
        Me.Panel202.Padding = New System.Windows.Forms.Padding(0, 14, 0, 0)
        Me.Panel202.Size = New System.Drawing.Size(1265, 45)
        Me.Panel202.TabIndex = 91
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label179.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.White
        Me.Label179.Location = New System.Drawing.Point(152, 14)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(81, 20)
        Me.Label179.TabIndex = 28
        Me.Label179.Text = "Bearbeiten"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label180.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label180.Location = New System.Drawing.Point(0, 14)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(152, 20)
        Me.Label180.TabIndex = 44
        Me.Label180.Text = "[ Ausgewählter Mod ]"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel199
        '
        Me.Panel199.Controls.Add(Me.Panel200)
        Me.Panel199.Controls.Add(Me.Label176)
        Me.Panel199.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel199.Location = New System.Drawing.Point(0, 0)
        Me.Panel199.Name = "Panel199"
        Me.Panel199.Size = New System.Drawing.Size(1265, 50)
        Me.Panel199.TabIndex = 44
        '
        'Panel200
        '
        Me.Panel200.Controls.Add(Me.Button78)
        Me.Panel200.Controls.Add(Me.Panel201)
        Me.Panel200.Controls.Add(Me.Button79)
        Me.Panel200.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel200.Location = New System.Drawing.Point(833, 0)
        Me.Panel200.Name = "Panel200"
        Me.Panel200.Padding = New System.Windows.Forms.Padding(0, 10, 10, 10)
        Me.Panel200.Size = New System.Drawing.Size(432, 50)
        Me.Panel200.TabIndex = 44
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.LimeGreen
        Me.Button78.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button78.FlatAppearance.BorderSize = 0
        Me.Button78.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button78.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button78.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button78.ForeColor = System.Drawing.Color.White
        Me.Button78.Image = CType(resources.GetObject("Button78.Image"), System.Drawing.Image)
        Me.Button78.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button78.Location = New System.Drawing.Point(150, 10)
        Me.Button78.Name = "Button78"
        Me.Button78.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button78.Size = New System.Drawing.Size(111, 30)
        Me.Button78.TabIndex = 41
        Me.Button78.Text = "Speichern"
        Me.Button78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Panel201
        '
        Me.Panel201.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel201.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel201.Location = New System.Drawing.Point(261, 10)
        Me.Panel201.Name = "Panel201"
        Me.Panel201.Size = New System.Drawing.Size(5, 30)
        Me.Panel201.TabIndex = 42
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Button79.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button79.FlatAppearance.BorderSize = 0
        Me.Button79.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Button79.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Button79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button79.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button79.ForeColor = System.Drawing.Color.White
        Me.Button79.Image = CType(resources.GetObject("Button79.Image"), System.Drawing.Image)
        Me.Button79.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button79.Location = New System.Drawing.Point(266, 10)
        Me.Button79.Name = "Button79"
        Me.Button79.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Button79.Size = New System.Drawing.Size(156, 30)
        Me.Button79.TabIndex = 40
        Me.Button79.Text = "Zurück zum Start"
        Me.Button79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Label176
        '
        Me.Label176.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label176.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.White
        Me.Label176.Location = New System.Drawing.Point(0, 0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(269, 50)
        Me.Label176.TabIndex = 9
        Me.Label176.Text = "MapStudio"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10000
        '
        'MetroAnimator1
        '
        Me.MetroAnimator1.ClickControl = Me.Button7
        Me.MetroAnimator1.Speed = 24
        '
        'MetroAlert1
        '
        Me.MetroAlert1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroAlert1.BoxColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.MetroAlert1.CloseButtonColor = System.Drawing.Color.IndianRed
        Me.MetroAlert1.ContainerControl = Me
        Me.MetroAlert1.EffectColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.MetroAlert1.ForeColor = System.Drawing.Color.White
        Me.MetroAlert1.HasCloseButton = True
        Me.MetroAlert1.HatchEffect = System.Drawing.Drawing2D.HatchStyle.Percent05

    End Sub

End Class
