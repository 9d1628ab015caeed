Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MetroAlert1.Image = Nothing
        Me.Panel24.Controls.Add(Me.Label188)
        Me.Panel24.Controls.Add(Me.Button32)
        Me.Panel24.Controls.Add(Me.Label69)
        Me.Panel24.Controls.Add(Me.PictureBox17)
        Me.Panel24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel24.Location = New System.Drawing.Point(0, 798)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(1273, 26)
        Me.Panel24.TabIndex = 108
        '
        'Label188
        '
        Me.Label188.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label188.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label188.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Label188.Location = New System.Drawing.Point(738, 0)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(509, 26)
        Me.Label188.TabIndex = 35
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Black
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button32.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button32.FlatAppearance.BorderSize = 0
        Me.Button32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.White
        Me.Button32.Image = CType(resources.GetObject("Button32.Image"), System.Drawing.Image)
        Me.Button32.Location = New System.Drawing.Point(1247, 0)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(26, 26)
        Me.Button32.TabIndex = 34
        Me.Button32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button32.UseVisualStyleBackColor = False
        Me.Button32.Visible = False
        '
        'Label69
        '
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label69.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(33, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(699, 26)
        Me.Label69.TabIndex = 1
        Me.Label69.Text = "Einstellungen werden Geladen..."
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox17
        '
        Me.PictureBox17.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Padding = New System.Windows.Forms.Padding(1)
        Me.PictureBox17.Size = New System.Drawing.Size(33, 26)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox17.TabIndex = 0
        Me.PictureBox17.TabStop = False
        '
        'UpdateTimeHandler
        '
        Me.UpdateTimeHandler.Interval = 45000
        '
        'SendLang
        '
        Me.SendLang.FileName = "OpenFileDialog3"
        '
        'InGameTimer
        '
        Me.InGameTimer.Interval = 1000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1273, 824)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.MetroTabControl1)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel3)
        Me.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FarmingStudio21"
        Me.Panel3.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel21.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel25.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel27.ResumeLayout(False)
        Me.MetroTabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel190.ResumeLayout(False)
        Me.Panel160.ResumeLayout(False)
        Me.Panel192.ResumeLayout(False)
        Me.Panel161.ResumeLayout(False)
        Me.Panel183.ResumeLayout(False)
        Me.Panel165.ResumeLayout(False)
        Me.Panel162.ResumeLayout(False)
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel41.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel188.ResumeLayout(False)
        Me.Panel187.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel60.ResumeLayout(False)
        Me.MetroTabControl2.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel45.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.Panel48.ResumeLayout(False)
        Me.Panel136.ResumeLayout(False)
        Me.Panel149.ResumeLayout(False)
        Me.Panel148.ResumeLayout(False)
        Me.Panel151.ResumeLayout(False)
        Me.Panel144.ResumeLayout(False)
        Me.Panel145.ResumeLayout(False)
        Me.Panel146.ResumeLayout(False)
        Me.Panel147.ResumeLayout(False)
        Me.Panel138.ResumeLayout(False)
        Me.Panel141.ResumeLayout(False)
        Me.Panel140.ResumeLayout(False)
        Me.Panel139.ResumeLayout(False)
        Me.Panel137.ResumeLayout(False)
        Me.Panel120.ResumeLayout(False)
        Me.Panel133.ResumeLayout(False)
        Me.Panel135.ResumeLayout(False)
        Me.Panel134.ResumeLayout(False)
        Me.Panel117.ResumeLayout(False)
        Me.Panel106.ResumeLayout(False)
        Me.Panel115.ResumeLayout(False)
        Me.Panel107.ResumeLayout(False)
        Me.Panel46.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel163.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel53.ResumeLayout(False)
        Me.Panel194.ResumeLayout(False)
        Me.Panel194.PerformLayout()
        Me.Panel55.ResumeLayout(False)
        Me.Panel51.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel49.ResumeLayout(False)
        Me.Panel59.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.Panel63.ResumeLayout(False)
        Me.Panel68.ResumeLayout(False)
        Me.Panel114.ResumeLayout(False)
        Me.Panel67.ResumeLayout(False)
        Me.Panel119.ResumeLayout(False)
        Me.Panel116.ResumeLayout(False)
        Me.Panel110.ResumeLayout(False)
        Me.Panel64.ResumeLayout(False)
        Me.Panel66.ResumeLayout(False)
        Me.Panel65.ResumeLayout(False)
        Me.Panel84.ResumeLayout(False)
        Me.Panel81.ResumeLayout(False)
        Me.Panel81.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel62.ResumeLayout(False)
        Me.Panel62.PerformLayout()
        Me.Panel56.ResumeLayout(False)
        Me.Panel57.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.Panel72.ResumeLayout(False)
        Me.Panel102.ResumeLayout(False)
        Me.Panel73.ResumeLayout(False)
        Me.Panel75.ResumeLayout(False)
        Me.Panel75.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel69.ResumeLayout(False)
        Me.Panel70.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.Panel85.ResumeLayout(False)
        Me.Panel86.ResumeLayout(False)
        Me.Panel89.ResumeLayout(False)
        Me.Panel88.ResumeLayout(False)
        Me.Panel87.ResumeLayout(False)
        Me.Panel82.ResumeLayout(False)
        Me.Panel82.PerformLayout()
        Me.Panel83.ResumeLayout(False)
        Me.Panel83.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel78.ResumeLayout(False)
        Me.Panel79.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel97.ResumeLayout(False)
        Me.Panel96.ResumeLayout(False)
        Me.Panel95.ResumeLayout(False)
        Me.Panel95.PerformLayout()
        Me.Panel94.ResumeLayout(False)
        Me.Panel94.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel91.ResumeLayout(False)
        Me.Panel92.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.Panel77.ResumeLayout(False)
        Me.Panel76.ResumeLayout(False)
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel101.ResumeLayout(False)
        Me.Panel101.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel98.ResumeLayout(False)
        Me.Panel99.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.Panel108.ResumeLayout(False)
        Me.Panel109.ResumeLayout(False)
        Me.Panel128.ResumeLayout(False)
        Me.Panel152.ResumeLayout(False)
        Me.Panel152.PerformLayout()
        Me.Panel104.ResumeLayout(False)
        Me.Panel105.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.Panel154.ResumeLayout(False)
        Me.Panel159.ResumeLayout(False)
        Me.Panel159.PerformLayout()
        Me.Panel126.ResumeLayout(False)
        Me.Panel127.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.Panel215.ResumeLayout(False)
        Me.Panel167.ResumeLayout(False)
        Me.Panel185.ResumeLayout(False)
        Me.Panel169.ResumeLayout(False)
        Me.Panel168.ResumeLayout(False)
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        Me.Panel164.ResumeLayout(False)
        Me.Panel164.PerformLayout()
        Me.Panel131.ResumeLayout(False)
        Me.Panel143.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.Panel180.ResumeLayout(False)
        Me.Panel172.ResumeLayout(False)
        Me.Panel173.ResumeLayout(False)
        Me.Panel174.ResumeLayout(False)
        Me.Panel176.ResumeLayout(False)
        Me.Panel178.ResumeLayout(False)
        Me.Panel170.ResumeLayout(False)
        Me.Panel171.ResumeLayout(False)
        Me.Panel171.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.Panel241.ResumeLayout(False)
        Me.Panel243.ResumeLayout(False)
        Me.Panel258.ResumeLayout(False)
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel218.ResumeLayout(False)
        Me.Panel222.ResumeLayout(False)
        Me.Panel242.ResumeLayout(False)
        Me.Panel240.ResumeLayout(False)
        Me.Panel238.ResumeLayout(False)
        Me.Panel236.ResumeLayout(False)
        Me.Panel233.ResumeLayout(False)
        Me.Panel225.ResumeLayout(False)
        Me.Panel224.ResumeLayout(False)
        Me.Panel235.ResumeLayout(False)
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel191.ResumeLayout(False)
        Me.Panel193.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        Me.Panel204.ResumeLayout(False)
        Me.Panel205.ResumeLayout(False)
        Me.Panel220.ResumeLayout(False)
        Me.Panel221.ResumeLayout(False)
        Me.Panel214.ResumeLayout(False)
        Me.Panel217.ResumeLayout(False)
        Me.Panel213.ResumeLayout(False)
        Me.Panel216.ResumeLayout(False)
        Me.Panel206.ResumeLayout(False)
        Me.Panel210.ResumeLayout(False)
        Me.Panel212.ResumeLayout(False)
        Me.Panel203.ResumeLayout(False)
        Me.Panel208.ResumeLayout(False)
        Me.Panel211.ResumeLayout(False)
        Me.Panel219.ResumeLayout(False)
        Me.Panel226.ResumeLayout(False)
        Me.Panel202.ResumeLayout(False)
        Me.Panel202.PerformLayout()
        Me.Panel199.ResumeLayout(False)
        Me.Panel200.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
