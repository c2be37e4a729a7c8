Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel37.Size = New System.Drawing.Size(800, 2)
        Me.Panel37.TabIndex = 180
        Me.Panel20.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel20.Location = New System.Drawing.Point(99, 215)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(800, 2)
        Me.Panel20.TabIndex = 184
        Me.Panel34.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel34.Location = New System.Drawing.Point(99, 270)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(800, 2)
        Me.Panel34.TabIndex = 179
        Me.Panel25.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel25.Location = New System.Drawing.Point(99, 160)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(800, 2)
        Me.Panel25.TabIndex = 178
        Me.Panel25.Visible = False
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(528, 169)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(340, 206)
        Me.GroupBox2.TabIndex = 215
        Me.GroupBox2.TabStop = False
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(138, 169)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(269, 206)
        Me.GroupBox3.TabIndex = 216
        Me.GroupBox3.TabStop = False
        Me.GroupBoxGain.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.GroupBoxGain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBoxGain.Controls.Add(Me.GainVolMaxBtAll)
        Me.GroupBoxGain.Controls.Add(Me.GainVolMaxNumAll)
        Me.GroupBoxGain.Controls.Add(Me.Label255)
        Me.GroupBoxGain.Controls.Add(Me.GroupBox14)
        Me.GroupBoxGain.Controls.Add(Me.GroupBox13)
        Me.GroupBoxGain.Controls.Add(Me.GroupBox11)
        Me.GroupBoxGain.Location = New System.Drawing.Point(2, 90)
        Me.GroupBoxGain.Name = "GroupBoxGain"
        Me.GroupBoxGain.Size = New System.Drawing.Size(1004, 552)
        Me.GroupBoxGain.TabIndex = 38
        Me.GroupBoxGain.TabStop = False
        '
        'GainVolMaxBtAll
        '
        Me.GainVolMaxBtAll.BackColor = System.Drawing.SystemColors.Highlight
        Me.GainVolMaxBtAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GainVolMaxBtAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GainVolMaxBtAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GainVolMaxBtAll.ForeColor = System.Drawing.Color.White
        Me.GainVolMaxBtAll.Location = New System.Drawing.Point(81, 511)
        Me.GainVolMaxBtAll.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GainVolMaxBtAll.Name = "GainVolMaxBtAll"
        Me.GainVolMaxBtAll.Size = New System.Drawing.Size(41, 23)
        Me.GainVolMaxBtAll.TabIndex = 118
        Me.GainVolMaxBtAll.Text = "关"
        Me.GainVolMaxBtAll.UseVisualStyleBackColor = False
        '
        'GainVolMaxNumAll
        '
        Me.GainVolMaxNumAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.GainVolMaxNumAll.ForeColor = System.Drawing.Color.White
        Me.GainVolMaxNumAll.Location = New System.Drawing.Point(91, 489)
        Me.GainVolMaxNumAll.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GainVolMaxNumAll.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GainVolMaxNumAll.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.GainVolMaxNumAll.Name = "GainVolMaxNumAll"
        Me.GainVolMaxNumAll.Size = New System.Drawing.Size(46, 21)
        Me.GainVolMaxNumAll.TabIndex = 116
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.ForeColor = System.Drawing.Color.White
        Me.Label255.Location = New System.Drawing.Point(68, 490)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(23, 12)
        Me.Label255.TabIndex = 117
        Me.Label255.Text = "Max"
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox14.Controls.Add(Me.GainBtAll)
        Me.GroupBox14.Controls.Add(Me.Panel39)
        Me.GroupBox14.Controls.Add(Me.GainPictureBoxAll)
        Me.GroupBox14.Controls.Add(Me.GainTextAll)
        Me.GroupBox14.Controls.Add(Me.GainMuteBtAll)
        Me.GroupBox14.Controls.Add(Me.Label257)
        Me.GroupBox14.Location = New System.Drawing.Point(66, 38)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox14.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox14.TabIndex = 115
        Me.GroupBox14.TabStop = False
        '
        'GainBtAll
        '
        Me.GainBtAll.BackColor = System.Drawing.Color.Transparent
        Me.GainBtAll.BackgroundImage = CType(resources.GetObject("GainBtAll.BackgroundImage"), System.Drawing.Image)
        Me.GainBtAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.GainBtAll.FlatAppearance.BorderSize = 0
        Me.GainBtAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GainBtAll.Location = New System.Drawing.Point(33, 69)
        Me.GainBtAll.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GainBtAll.Name = "GainBtAll"
        Me.GainBtAll.Size = New System.Drawing.Size(17, 25)
        Me.GainBtAll.TabIndex = 31
        Me.GainBtAll.UseVisualStyleBackColor = False
        '
        'Panel39
        '
        Me.Panel39.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel39.Controls.Add(Me.Label256)
        Me.Panel39.Location = New System.Drawing.Point(0, 0)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(73, 18)
        Me.Panel39.TabIndex = 101
        '
        'Label256
        '
        Me.Label256.BackColor = System.Drawing.Color.Transparent
        Me.Label256.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label256.ForeColor = System.Drawing.Color.White
        Me.Label256.Location = New System.Drawing.Point(0, 1)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(73, 14)
        Me.Label256.TabIndex = 27
        Me.Label256.Text = "Main"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GainPictureBoxAll
        '
        Me.GainPictureBoxAll.BackColor = System.Drawing.Color.Transparent
        Me.GainPictureBoxAll.Location = New System.Drawing.Point(7, 64)
        Me.GainPictureBoxAll.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GainPictureBoxAll.Name = "GainPictureBoxAll"
        Me.GainPictureBoxAll.Size = New System.Drawing.Size(58, 235)
        Me.GainPictureBoxAll.TabIndex = 4
        Me.GainPictureBoxAll.TabStop = False
        '
        'GainTextAll
        '
        Me.GainTextAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.GainTextAll.ForeColor = System.Drawing.Color.White
        Me.GainTextAll.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.GainTextAll.Location = New System.Drawing.Point(10, 331)
        Me.GainTextAll.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GainTextAll.MaxLength = 5
        Me.GainTextAll.Name = "GainTextAll"
        Me.GainTextAll.Size = New System.Drawing.Size(40, 21)
        Me.GainTextAll.TabIndex = 29
        Me.GainTextAll.Text = "0.0"
        Me.GainTextAll.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GainMuteBtAll
        '
        Me.GainMuteBtAll.BackColor = System.Drawing.SystemColors.Highlight
        Me.GainMuteBtAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GainMuteBtAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GainMuteBtAll.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.GainMuteBtAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GainMuteBtAll.ForeColor = System.Drawing.Color.White
        Me.GainMuteBtAll.Location = New System.Drawing.Point(7, 363)
        Me.GainMuteBtAll.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GainMuteBtAll.Name = "GainMuteBtAll"
        Me.GainMuteBtAll.Size = New System.Drawing.Size(58, 30)
        Me.GainMuteBtAll.TabIndex = 28
        Me.GainMuteBtAll.Text = "MUTE"
        Me.GainMuteBtAll.UseVisualStyleBackColor = False
        '
        'Label257
        '
        Me.Label257.BackColor = System.Drawing.Color.Transparent
        Me.Label257.ForeColor = System.Drawing.Color.White
        Me.Label257.Location = New System.Drawing.Point(49, 331)
        Me.Label257.Margin = New System.Windows.Forms.Padding(0)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(17, 21)
        Me.Label257.TabIndex = 32
        Me.Label257.Text = "dB"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.Controls.Add(Me.GroupBox9)
        Me.GroupBox13.Controls.Add(Me.Button89)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown49)
        Me.GroupBox13.Controls.Add(Me.Label95)
        Me.GroupBox13.Controls.Add(Me.Button88)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown48)
        Me.GroupBox13.Controls.Add(Me.Label94)
        Me.GroupBox13.Controls.Add(Me.Button87)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown47)
        Me.GroupBox13.Controls.Add(Me.Label93)
        Me.GroupBox13.Controls.Add(Me.Button86)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown46)
        Me.GroupBox13.Controls.Add(Me.Label92)
        Me.GroupBox13.Controls.Add(Me.Panel38)
        Me.GroupBox13.Controls.Add(Me.GroupBox10)
        Me.GroupBox13.Controls.Add(Me.GroupBox7)
        Me.GroupBox13.Controls.Add(Me.GroupBox8)
        Me.GroupBox13.Location = New System.Drawing.Point(566, 14)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox13.Size = New System.Drawing.Size(368, 529)
        Me.GroupBox13.TabIndex = 42
        Me.GroupBox13.TabStop = False
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.Button34)
        Me.GroupBox9.Controls.Add(Me.Panel21)
        Me.GroupBox9.Controls.Add(Me.Button35)
        Me.GroupBox9.Controls.Add(Me.PictureBox7)
        Me.GroupBox9.Controls.Add(Me.TextBox6)
        Me.GroupBox9.Controls.Add(Me.Button36)
        Me.GroupBox9.Controls.Add(Me.Label32)
        Me.GroupBox9.Location = New System.Drawing.Point(59, 24)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox9.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox9.TabIndex = 38
        Me.GroupBox9.TabStop = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Transparent
        Me.Button34.BackgroundImage = CType(resources.GetObject("Button34.BackgroundImage"), System.Drawing.Image)
        Me.Button34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button34.FlatAppearance.BorderSize = 0
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Location = New System.Drawing.Point(33, 49)
        Me.Button34.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(17, 25)
        Me.Button34.TabIndex = 31
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Panel21
        '
        Me.Panel21.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel21.Controls.Add(Me.Label31)
        Me.Panel21.Location = New System.Drawing.Point(0, 0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(73, 18)
        Me.Panel21.TabIndex = 101
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(0, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(73, 14)
        Me.Label31.TabIndex = 27
        Me.Label31.Text = "CHA"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.ForeColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(7, 406)
        Me.Button35.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(58, 30)
        Me.Button35.TabIndex = 35
        Me.Button35.Text = "Ø 180°"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox7.TabIndex = 4
        Me.PictureBox7.TabStop = False
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox6.ForeColor = System.Drawing.Color.White
        Me.TextBox6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox6.Location = New System.Drawing.Point(10, 331)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox6.MaxLength = 5
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(40, 21)
        Me.TextBox6.TabIndex = 29
        Me.TextBox6.Text = "0.0"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button36.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.ForeColor = System.Drawing.Color.White
        Me.Button36.Location = New System.Drawing.Point(7, 363)
        Me.Button36.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(58, 30)
        Me.Button36.TabIndex = 28
        Me.Button36.Text = "MUTE"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(49, 331)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(17, 21)
        Me.Label32.TabIndex = 32
        Me.Label32.Text = "dB"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button89.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button89.ForeColor = System.Drawing.Color.White
        Me.Button89.Location = New System.Drawing.Point(254, 497)
        Me.Button89.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(41, 23)
        Me.Button89.TabIndex = 119
        Me.Button89.Text = "关"
        Me.Button89.UseVisualStyleBackColor = False
        '
        'NumericUpDown49
        '
        Me.NumericUpDown49.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown49.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown49.Location = New System.Drawing.Point(264, 475)
        Me.NumericUpDown49.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown49.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown49.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown49.Name = "NumericUpDown49"
        Me.NumericUpDown49.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown49.TabIndex = 117
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Location = New System.Drawing.Point(241, 476)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(23, 12)
        Me.Label95.TabIndex = 118
        Me.Label95.Text = "Max"
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button88.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button88.ForeColor = System.Drawing.Color.White
        Me.Button88.Location = New System.Drawing.Point(164, 497)
        Me.Button88.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(41, 23)
        Me.Button88.TabIndex = 116
        Me.Button88.Text = "关"
        Me.Button88.UseVisualStyleBackColor = False
        '
        'NumericUpDown48
        '
        Me.NumericUpDown48.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown48.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown48.Location = New System.Drawing.Point(174, 475)
        Me.NumericUpDown48.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown48.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown48.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown48.Name = "NumericUpDown48"
        Me.NumericUpDown48.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown48.TabIndex = 114
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Location = New System.Drawing.Point(151, 476)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(23, 12)
        Me.Label94.TabIndex = 115
        Me.Label94.Text = "Max"
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button87.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button87.ForeColor = System.Drawing.Color.White
        Me.Button87.Location = New System.Drawing.Point(74, 497)
        Me.Button87.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(41, 23)
        Me.Button87.TabIndex = 113
        Me.Button87.Text = "关"
        Me.Button87.UseVisualStyleBackColor = False
        '
        'NumericUpDown47
        '
        Me.NumericUpDown47.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown47.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown47.Location = New System.Drawing.Point(84, 475)
        Me.NumericUpDown47.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown47.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown47.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown47.Name = "NumericUpDown47"
        Me.NumericUpDown47.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown47.TabIndex = 111
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Location = New System.Drawing.Point(61, 476)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(23, 12)
        Me.Label93.TabIndex = 112
        Me.Label93.Text = "Max"
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button86.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button86.ForeColor = System.Drawing.Color.White
        Me.Button86.Location = New System.Drawing.Point(27, 497)
        Me.Button86.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(41, 23)
        Me.Button86.TabIndex = 110
        Me.Button86.Text = "关"
        Me.Button86.UseVisualStyleBackColor = False
        Me.Button86.Visible = False
        '
        'NumericUpDown46
        '
        Me.NumericUpDown46.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown46.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown46.Location = New System.Drawing.Point(37, 475)
        Me.NumericUpDown46.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown46.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown46.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown46.Name = "NumericUpDown46"
        Me.NumericUpDown46.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown46.TabIndex = 108
        Me.NumericUpDown46.Visible = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(14, 476)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(23, 12)
        Me.Label92.TabIndex = 109
        Me.Label92.Text = "Max"
        Me.Label92.Visible = False
        '
        'Panel38
        '
        Me.Panel38.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel38.Controls.Add(Me.Label88)
        Me.Panel38.Location = New System.Drawing.Point(148, 0)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(73, 14)
        Me.Panel38.TabIndex = 101
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.White
        Me.Label88.Location = New System.Drawing.Point(0, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(73, 14)
        Me.Label88.TabIndex = 27
        Me.Label88.Text = "Output"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.Button64)
        Me.GroupBox10.Controls.Add(Me.Panel23)
        Me.GroupBox10.Controls.Add(Me.Button65)
        Me.GroupBox10.Controls.Add(Me.PictureBox8)
        Me.GroupBox10.Controls.Add(Me.TextBox7)
        Me.GroupBox10.Controls.Add(Me.Button66)
        Me.GroupBox10.Controls.Add(Me.Label34)
        Me.GroupBox10.Location = New System.Drawing.Point(12, 24)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox10.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox10.TabIndex = 37
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Visible = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.Transparent
        Me.Button64.BackgroundImage = CType(resources.GetObject("Button64.BackgroundImage"), System.Drawing.Image)
        Me.Button64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button64.FlatAppearance.BorderSize = 0
        Me.Button64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button64.Location = New System.Drawing.Point(33, 49)
        Me.Button64.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(17, 25)
        Me.Button64.TabIndex = 31
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Panel23
        '
        Me.Panel23.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel23.Controls.Add(Me.Label33)
        Me.Panel23.Location = New System.Drawing.Point(0, 0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(73, 18)
        Me.Panel23.TabIndex = 101
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(0, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(73, 14)
        Me.Label33.TabIndex = 27
        Me.Label33.Text = "CH1"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button65.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button65.ForeColor = System.Drawing.Color.White
        Me.Button65.Location = New System.Drawing.Point(7, 406)
        Me.Button65.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(58, 30)
        Me.Button65.TabIndex = 35
        Me.Button65.Text = "Ø 180°"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox8.TabIndex = 4
        Me.PictureBox8.TabStop = False
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox7.ForeColor = System.Drawing.Color.White
        Me.TextBox7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox7.Location = New System.Drawing.Point(10, 331)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox7.MaxLength = 5
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(40, 21)
        Me.TextBox7.TabIndex = 29
        Me.TextBox7.Text = "0.0"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button66.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button66.ForeColor = System.Drawing.Color.White
        Me.Button66.Location = New System.Drawing.Point(7, 363)
        Me.Button66.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(58, 30)
        Me.Button66.TabIndex = 28
        Me.Button66.Text = "MUTE"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(49, 331)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(17, 21)
        Me.Label34.TabIndex = 32
        Me.Label34.Text = "dB"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.Button28)
        Me.GroupBox7.Controls.Add(Me.Panel18)
        Me.GroupBox7.Controls.Add(Me.Button29)
        Me.GroupBox7.Controls.Add(Me.PictureBox4)
        Me.GroupBox7.Controls.Add(Me.TextBox4)
        Me.GroupBox7.Controls.Add(Me.Button30)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Location = New System.Drawing.Point(239, 24)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox7.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox7.TabIndex = 40
        Me.GroupBox7.TabStop = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Transparent
        Me.Button28.BackgroundImage = CType(resources.GetObject("Button28.BackgroundImage"), System.Drawing.Image)
        Me.Button28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button28.FlatAppearance.BorderSize = 0
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Location = New System.Drawing.Point(33, 49)
        Me.Button28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(17, 25)
        Me.Button28.TabIndex = 31
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Panel18
        '
        Me.Panel18.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel18.Controls.Add(Me.Label25)
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(73, 18)
        Me.Panel18.TabIndex = 101
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(0, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(73, 14)
        Me.Label25.TabIndex = 27
        Me.Label25.Text = "CHC"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(7, 406)
        Me.Button29.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(58, 30)
        Me.Button29.TabIndex = 35
        Me.Button29.Text = "Ø 180°"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox4.TabIndex = 4
        Me.PictureBox4.TabStop = False
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox4.ForeColor = System.Drawing.Color.White
        Me.TextBox4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox4.Location = New System.Drawing.Point(10, 331)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox4.MaxLength = 5
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox4.TabIndex = 29
        Me.TextBox4.Text = "0.0"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(7, 363)
        Me.Button30.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(58, 30)
        Me.Button30.TabIndex = 28
        Me.Button30.Text = "MUTE"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(49, 336)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(17, 21)
        Me.Label28.TabIndex = 32
        Me.Label28.Text = "dB"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.Button31)
        Me.GroupBox8.Controls.Add(Me.Panel19)
        Me.GroupBox8.Controls.Add(Me.Button32)
        Me.GroupBox8.Controls.Add(Me.PictureBox5)
        Me.GroupBox8.Controls.Add(Me.TextBox5)
        Me.GroupBox8.Controls.Add(Me.Button33)
        Me.GroupBox8.Controls.Add(Me.Label30)
        Me.GroupBox8.Location = New System.Drawing.Point(149, 24)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox8.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox8.TabIndex = 39
        Me.GroupBox8.TabStop = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Transparent
        Me.Button31.BackgroundImage = CType(resources.GetObject("Button31.BackgroundImage"), System.Drawing.Image)
        Me.Button31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Location = New System.Drawing.Point(33, 49)
        Me.Button31.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(17, 25)
        Me.Button31.TabIndex = 31
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Panel19
        '
        Me.Panel19.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel19.Controls.Add(Me.Label29)
        Me.Panel19.Location = New System.Drawing.Point(0, 0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(73, 18)
        Me.Panel19.TabIndex = 101
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(0, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(73, 14)
        Me.Label29.TabIndex = 27
        Me.Label29.Text = "CHB"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.ForeColor = System.Drawing.Color.White
        Me.Button32.Location = New System.Drawing.Point(7, 406)
        Me.Button32.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(58, 30)
        Me.Button32.TabIndex = 35
        Me.Button32.Text = "Ø 180°"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox5.ForeColor = System.Drawing.Color.White
        Me.TextBox5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox5.Location = New System.Drawing.Point(10, 331)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox5.MaxLength = 5
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(40, 21)
        Me.TextBox5.TabIndex = 29
        Me.TextBox5.Text = "0.0"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.ForeColor = System.Drawing.Color.White
        Me.Button33.Location = New System.Drawing.Point(7, 363)
        Me.Button33.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(58, 30)
        Me.Button33.TabIndex = 28
        Me.Button33.Text = "MUTE"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(49, 331)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(17, 21)
        Me.Label30.TabIndex = 32
        Me.Label30.Text = "dB"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.Button83)
        Me.GroupBox11.Controls.Add(Me.NumericUpDown43)
        Me.GroupBox11.Controls.Add(Me.InputVolMaxButton)
        Me.GroupBox11.Controls.Add(Me.Label87)
        Me.GroupBox11.Controls.Add(Me.InputVolMax)
        Me.GroupBox11.Controls.Add(Me.Button85)
        Me.GroupBox11.Controls.Add(Me.Label374)
        Me.GroupBox11.Controls.Add(Me.NumericUpDown45)
        Me.GroupBox11.Controls.Add(Me.Label91)
        Me.GroupBox11.Controls.Add(Me.Button84)
        Me.GroupBox11.Controls.Add(Me.NumericUpDown44)
        Me.GroupBox11.Controls.Add(Me.Label90)
        Me.GroupBox11.Controls.Add(Me.Panel36)
        Me.GroupBox11.Controls.Add(Me.GroupBox4)
        Me.GroupBox11.Controls.Add(Me.GroupBox12)
        Me.GroupBox11.Controls.Add(Me.GroupBox5)
        Me.GroupBox11.Controls.Add(Me.GroupBox6)
        Me.GroupBox11.Location = New System.Drawing.Point(170, 14)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox11.Size = New System.Drawing.Size(368, 529)
        Me.GroupBox11.TabIndex = 41
        Me.GroupBox11.TabStop = False
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button83.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button83.ForeColor = System.Drawing.Color.White
        Me.Button83.Location = New System.Drawing.Point(71, 497)
        Me.Button83.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(41, 23)
        Me.Button83.TabIndex = 107
        Me.Button83.Text = "关"
        Me.Button83.UseVisualStyleBackColor = False
        '
        'NumericUpDown43
        '
        Me.NumericUpDown43.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown43.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown43.Location = New System.Drawing.Point(81, 475)
        Me.NumericUpDown43.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown43.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown43.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown43.TabIndex = 105
        '
        'InputVolMaxButton
        '
        Me.InputVolMaxButton.BackColor = System.Drawing.SystemColors.Highlight
        Me.InputVolMaxButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.InputVolMaxButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InputVolMaxButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InputVolMaxButton.ForeColor = System.Drawing.Color.White
        Me.InputVolMaxButton.Location = New System.Drawing.Point(26, 497)
        Me.InputVolMaxButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.InputVolMaxButton.Name = "InputVolMaxButton"
        Me.InputVolMaxButton.Size = New System.Drawing.Size(41, 23)
        Me.InputVolMaxButton.TabIndex = 104
        Me.InputVolMaxButton.Text = "关"
        Me.InputVolMaxButton.UseVisualStyleBackColor = False
        Me.InputVolMaxButton.Visible = False
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Location = New System.Drawing.Point(58, 476)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(23, 12)
        Me.Label87.TabIndex = 106
        Me.Label87.Text = "Max"
        '
        'InputVolMax
        '
        Me.InputVolMax.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.InputVolMax.ForeColor = System.Drawing.Color.White
        Me.InputVolMax.Location = New System.Drawing.Point(36, 475)
        Me.InputVolMax.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.InputVolMax.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.InputVolMax.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.InputVolMax.Name = "InputVolMax"
        Me.InputVolMax.Size = New System.Drawing.Size(46, 21)
        Me.InputVolMax.TabIndex = 102
        Me.InputVolMax.Visible = False
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button85.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button85.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button85.ForeColor = System.Drawing.Color.White
        Me.Button85.Location = New System.Drawing.Point(252, 497)
        Me.Button85.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(41, 23)
        Me.Button85.TabIndex = 113
        Me.Button85.Text = "关"
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Label374
        '
        Me.Label374.AutoSize = True
        Me.Label374.ForeColor = System.Drawing.Color.White
        Me.Label374.Location = New System.Drawing.Point(13, 476)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(23, 12)
        Me.Label374.TabIndex = 103
        Me.Label374.Text = "Max"
        Me.Label374.Visible = False
        '
        'NumericUpDown45
        '
        Me.NumericUpDown45.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown45.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown45.Location = New System.Drawing.Point(262, 475)
        Me.NumericUpDown45.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown45.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.NumericUpDown45.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown45.TabIndex = 111
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Location = New System.Drawing.Point(239, 476)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(23, 12)
        Me.Label91.TabIndex = 112
        Me.Label91.Text = "Max"
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button84.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button84.ForeColor = System.Drawing.Color.White
        Me.Button84.Location = New System.Drawing.Point(161, 497)
        Me.Button84.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(41, 23)
        Me.Button84.TabIndex = 110
        Me.Button84.Text = "关"
        Me.Button84.UseVisualStyleBackColor = False
        '
        'NumericUpDown44
        '
        Me.NumericUpDown44.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown44.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown44.Location = New System.Drawing.Point(171, 475)
        Me.NumericUpDown44.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown44.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown44.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(46, 21)
        Me.NumericUpDown44.TabIndex = 108
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Location = New System.Drawing.Point(148, 476)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(23, 12)
        Me.Label90.TabIndex = 109
        Me.Label90.Text = "Max"
        '
        'Panel36
        '
        Me.Panel36.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel36.Controls.Add(Me.Label89)
        Me.Panel36.Location = New System.Drawing.Point(148, 0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(73, 14)
        Me.Panel36.TabIndex = 101
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Location = New System.Drawing.Point(0, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(73, 14)
        Me.Label89.TabIndex = 27
        Me.Label89.Text = "Input"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Button16)
        Me.GroupBox4.Controls.Add(Me.Panel14)
        Me.GroupBox4.Controls.Add(Me.Button17)
        Me.GroupBox4.Controls.Add(Me.PictureBox1)
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Button18)
        Me.GroupBox4.Location = New System.Drawing.Point(57, 24)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox4.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox4.TabIndex = 34
        Me.GroupBox4.TabStop = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Transparent
        Me.Button16.BackgroundImage = My.Resources.Resources.p0
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Location = New System.Drawing.Point(33, 49)
        Me.Button16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(17, 25)
        Me.Button16.TabIndex = 31
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Panel14
        '
        Me.Panel14.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel14.Controls.Add(Me.Label19)
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(73, 18)
        Me.Panel14.TabIndex = 101
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(0, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(73, 14)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "CHA"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(7, 406)
        Me.Button17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(58, 30)
        Me.Button17.TabIndex = 35
        Me.Button17.Text = "Ø 180°"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox1.Location = New System.Drawing.Point(10, 331)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox1.MaxLength = 5
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(40, 21)
        Me.TextBox1.TabIndex = 29
        Me.TextBox1.Text = "0.0"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(49, 331)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(17, 21)
        Me.Label20.TabIndex = 32
        Me.Label20.Text = "dB"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(7, 363)
        Me.Button18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(58, 30)
        Me.Button18.TabIndex = 28
        Me.Button18.Text = "MUTE"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.Button19)
        Me.GroupBox12.Controls.Add(Me.Panel94)
        Me.GroupBox12.Controls.Add(Me.Button24)
        Me.GroupBox12.Controls.Add(Me.PictureBox6)
        Me.GroupBox12.Controls.Add(Me.TextBox11)
        Me.GroupBox12.Controls.Add(Me.Label68)
        Me.GroupBox12.Controls.Add(Me.Button20)
        Me.GroupBox12.Location = New System.Drawing.Point(12, 24)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox12.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox12.TabIndex = 33
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Visible = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Transparent
        Me.Button19.BackgroundImage = My.Resources.Resources.p0
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Location = New System.Drawing.Point(33, 69)
        Me.Button19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(17, 25)
        Me.Button19.TabIndex = 31
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Panel94
        '
        Me.Panel94.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel94.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel94.Controls.Add(Me.Label54)
        Me.Panel94.Location = New System.Drawing.Point(0, 0)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(73, 18)
        Me.Panel94.TabIndex = 101
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(0, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(73, 14)
        Me.Label54.TabIndex = 27
        Me.Label54.Text = "CH1"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(7, 406)
        Me.Button24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(58, 30)
        Me.Button24.TabIndex = 35
        Me.Button24.Text = "Ø 180°"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox6.TabIndex = 4
        Me.PictureBox6.TabStop = False
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox11.ForeColor = System.Drawing.Color.White
        Me.TextBox11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox11.Location = New System.Drawing.Point(10, 331)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox11.MaxLength = 5
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(40, 21)
        Me.TextBox11.TabIndex = 29
        Me.TextBox11.Text = "0.0"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(49, 331)
        Me.Label68.Margin = New System.Windows.Forms.Padding(0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(17, 21)
        Me.Label68.TabIndex = 32
        Me.Label68.Text = "dB"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.White
    End Sub
End Class
