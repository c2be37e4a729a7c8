Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'Button20
        '
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(7, 363)
        Me.Button20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(58, 30)
        Me.Button20.TabIndex = 28
        Me.Button20.Text = "MUTE"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.Button21)
        Me.GroupBox5.Controls.Add(Me.Panel15)
        Me.GroupBox5.Controls.Add(Me.Button22)
        Me.GroupBox5.Controls.Add(Me.PictureBox2)
        Me.GroupBox5.Controls.Add(Me.TextBox2)
        Me.GroupBox5.Controls.Add(Me.Button23)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Location = New System.Drawing.Point(147, 24)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox5.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox5.TabIndex = 35
        Me.GroupBox5.TabStop = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Transparent
        Me.Button21.BackgroundImage = My.Resources.Resources.p0
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Location = New System.Drawing.Point(33, 69)
        Me.Button21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(17, 25)
        Me.Button21.TabIndex = 31
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Panel15
        '
        Me.Panel15.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel15.Controls.Add(Me.Label21)
        Me.Panel15.Location = New System.Drawing.Point(0, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(73, 18)
        Me.Panel15.TabIndex = 101
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(73, 14)
        Me.Label21.TabIndex = 27
        Me.Label21.Text = "CHB"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(7, 406)
        Me.Button22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(58, 30)
        Me.Button22.TabIndex = 35
        Me.Button22.Text = "Ø 180°"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox2.Location = New System.Drawing.Point(10, 331)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox2.MaxLength = 5
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox2.TabIndex = 29
        Me.TextBox2.Text = "0.0"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(7, 363)
        Me.Button23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(58, 30)
        Me.Button23.TabIndex = 28
        Me.Button23.Text = "MUTE"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(49, 331)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(17, 21)
        Me.Label22.TabIndex = 32
        Me.Label22.Text = "dB"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.Button25)
        Me.GroupBox6.Controls.Add(Me.Panel16)
        Me.GroupBox6.Controls.Add(Me.Button26)
        Me.GroupBox6.Controls.Add(Me.PictureBox3)
        Me.GroupBox6.Controls.Add(Me.TextBox3)
        Me.GroupBox6.Controls.Add(Me.Button27)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Location = New System.Drawing.Point(237, 24)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox6.Size = New System.Drawing.Size(73, 450)
        Me.GroupBox6.TabIndex = 36
        Me.GroupBox6.TabStop = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Transparent
        Me.Button25.BackgroundImage = My.Resources.Resources.p0
        Me.Button25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Location = New System.Drawing.Point(33, 49)
        Me.Button25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(17, 25)
        Me.Button25.TabIndex = 31
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Panel16
        '
        Me.Panel16.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel16.Controls.Add(Me.Label23)
        Me.Panel16.Location = New System.Drawing.Point(0, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(73, 18)
        Me.Panel16.TabIndex = 101
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(0, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(73, 14)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "CHC"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(7, 406)
        Me.Button26.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(58, 30)
        Me.Button26.TabIndex = 35
        Me.Button26.Text = "Ø 180°"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Location = New System.Drawing.Point(7, 31)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(58, 285)
        Me.PictureBox3.TabIndex = 4
        Me.PictureBox3.TabStop = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TextBox3.ForeColor = System.Drawing.Color.White
        Me.TextBox3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox3.Location = New System.Drawing.Point(10, 331)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox3.MaxLength = 5
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox3.TabIndex = 29
        Me.TextBox3.Text = "0.0"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(7, 363)
        Me.Button27.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(58, 30)
        Me.Button27.TabIndex = 28
        Me.Button27.Text = "MUTE"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(49, 331)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(17, 21)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "dB"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxDelay
        '
        Me.GroupBoxDelay.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.GroupBoxDelay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBoxDelay.Controls.Add(Me.Panel30)
        Me.GroupBoxDelay.Controls.Add(Me.Label44)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown39)
        Me.GroupBoxDelay.Controls.Add(Me.Panel31)
        Me.GroupBoxDelay.Controls.Add(Me.Label46)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown40)
        Me.GroupBoxDelay.Controls.Add(Me.Panel32)
        Me.GroupBoxDelay.Controls.Add(Me.Label48)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown41)
        Me.GroupBoxDelay.Controls.Add(Me.Panel35)
        Me.GroupBoxDelay.Controls.Add(Me.Label50)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown42)
        Me.GroupBoxDelay.Controls.Add(Me.Panel29)
        Me.GroupBoxDelay.Controls.Add(Me.Label42)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown38)
        Me.GroupBoxDelay.Controls.Add(Me.Panel28)
        Me.GroupBoxDelay.Controls.Add(Me.Label40)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown37)
        Me.GroupBoxDelay.Controls.Add(Me.Panel26)
        Me.GroupBoxDelay.Controls.Add(Me.Label38)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown36)
        Me.GroupBoxDelay.Controls.Add(Me.Panel24)
        Me.GroupBoxDelay.Controls.Add(Me.GroupBox55)
        Me.GroupBoxDelay.Controls.Add(Me.Label35)
        Me.GroupBoxDelay.Controls.Add(Me.NumericUpDown35)
        Me.GroupBoxDelay.Controls.Add(Me.DelayInToOut)
        Me.GroupBoxDelay.Location = New System.Drawing.Point(2, 90)
        Me.GroupBoxDelay.Name = "GroupBoxDelay"
        Me.GroupBoxDelay.Size = New System.Drawing.Size(1004, 552)
        Me.GroupBoxDelay.TabIndex = 39
        Me.GroupBoxDelay.TabStop = False
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Transparent
        Me.Panel30.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel30.Controls.Add(Me.Label43)
        Me.Panel30.Location = New System.Drawing.Point(536, 370)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(95, 20)
        Me.Panel30.TabIndex = 189
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(1, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(95, 20)
        Me.Label43.TabIndex = 28
        Me.Label43.Text = "Output CHC"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(705, 375)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(41, 12)
        Me.Label44.TabIndex = 188
        Me.Label44.Text = "(毫秒)"
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown39.DecimalPlaces = 2
        Me.NumericUpDown39.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown39.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown39.Location = New System.Drawing.Point(639, 370)
        Me.NumericUpDown39.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown39.TabIndex = 187
        Me.NumericUpDown39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Transparent
        Me.Panel31.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel31.Controls.Add(Me.Label45)
        Me.Panel31.Location = New System.Drawing.Point(536, 280)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(95, 20)
        Me.Panel31.TabIndex = 186
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(1, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(95, 20)
        Me.Label45.TabIndex = 28
        Me.Label45.Text = "Output CHB"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(705, 285)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(41, 12)
        Me.Label46.TabIndex = 185
        Me.Label46.Text = "(毫秒)"
        '
        'NumericUpDown40
        '
        Me.NumericUpDown40.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown40.DecimalPlaces = 2
        Me.NumericUpDown40.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown40.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown40.Location = New System.Drawing.Point(639, 280)
        Me.NumericUpDown40.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown40.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown40.TabIndex = 184
        Me.NumericUpDown40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Transparent
        Me.Panel32.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel32.Controls.Add(Me.Label47)
        Me.Panel32.Location = New System.Drawing.Point(536, 190)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(95, 20)
        Me.Panel32.TabIndex = 183
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(1, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(95, 20)
        Me.Label47.TabIndex = 28
        Me.Label47.Text = "Output CHA"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(705, 195)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(41, 12)
        Me.Label48.TabIndex = 182
        Me.Label48.Text = "(毫秒)"
        '
        'NumericUpDown41
        '
        Me.NumericUpDown41.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown41.DecimalPlaces = 2
        Me.NumericUpDown41.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown41.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown41.Location = New System.Drawing.Point(639, 190)
        Me.NumericUpDown41.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown41.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown41.TabIndex = 181
        Me.NumericUpDown41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Transparent
        Me.Panel35.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel35.Controls.Add(Me.Label49)
        Me.Panel35.Location = New System.Drawing.Point(536, 100)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(95, 20)
        Me.Panel35.TabIndex = 180
        Me.Panel35.Visible = False
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(1, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(95, 20)
        Me.Label49.TabIndex = 28
        Me.Label49.Text = "Output CH1"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(705, 105)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(41, 12)
        Me.Label50.TabIndex = 179
        Me.Label50.Text = "(毫秒)"
        Me.Label50.Visible = False
        '
        'NumericUpDown42
        '
        Me.NumericUpDown42.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown42.DecimalPlaces = 2
        Me.NumericUpDown42.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown42.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown42.Location = New System.Drawing.Point(639, 100)
        Me.NumericUpDown42.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown42.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown42.TabIndex = 178
        Me.NumericUpDown42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown42.Visible = False
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Transparent
        Me.Panel29.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel29.Controls.Add(Me.Label41)
        Me.Panel29.Location = New System.Drawing.Point(171, 370)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(95, 20)
        Me.Panel29.TabIndex = 177
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(1, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(95, 20)
        Me.Label41.TabIndex = 28
        Me.Label41.Text = "Input CHC"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(340, 375)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(41, 12)
        Me.Label42.TabIndex = 176
        Me.Label42.Text = "(毫秒)"
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown38.DecimalPlaces = 2
        Me.NumericUpDown38.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown38.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown38.Location = New System.Drawing.Point(274, 370)
        Me.NumericUpDown38.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown38.TabIndex = 175
        Me.NumericUpDown38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Transparent
        Me.Panel28.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel28.Controls.Add(Me.Label39)
        Me.Panel28.Location = New System.Drawing.Point(171, 280)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(95, 20)
        Me.Panel28.TabIndex = 174
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(1, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(95, 20)
        Me.Label39.TabIndex = 28
        Me.Label39.Text = "Input CHB"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(340, 285)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(41, 12)
        Me.Label40.TabIndex = 173
        Me.Label40.Text = "(毫秒)"
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown37.DecimalPlaces = 2
        Me.NumericUpDown37.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown37.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown37.Location = New System.Drawing.Point(274, 280)
        Me.NumericUpDown37.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown37.TabIndex = 172
        Me.NumericUpDown37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Transparent
        Me.Panel26.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel26.Controls.Add(Me.Label37)
        Me.Panel26.Location = New System.Drawing.Point(171, 190)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(95, 20)
        Me.Panel26.TabIndex = 171
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(0, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(95, 20)
        Me.Label37.TabIndex = 28
        Me.Label37.Text = "Input CHA"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(340, 195)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(41, 12)
        Me.Label38.TabIndex = 170
        Me.Label38.Text = "(毫秒)"
        '
        'NumericUpDown36
        '
        Me.NumericUpDown36.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown36.DecimalPlaces = 2
        Me.NumericUpDown36.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown36.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown36.Location = New System.Drawing.Point(274, 190)
        Me.NumericUpDown36.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown36.TabIndex = 169
        Me.NumericUpDown36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Transparent
        Me.Panel24.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel24.Controls.Add(Me.Label36)
        Me.Panel24.Location = New System.Drawing.Point(171, 100)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(95, 20)
        Me.Panel24.TabIndex = 168
        Me.Panel24.Visible = False
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(1, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(95, 20)
        Me.Label36.TabIndex = 28
        Me.Label36.Text = "Input CH1"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox55
        '
        Me.GroupBox55.Controls.Add(Me.Panel7)
        Me.GroupBox55.Controls.Add(Me.sysDelayUnit)
        Me.GroupBox55.Location = New System.Drawing.Point(852, 23)
        Me.GroupBox55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox55.Size = New System.Drawing.Size(107, 67)
        Me.GroupBox55.TabIndex = 167
        Me.GroupBox55.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BackgroundImage = My.Resources.Resources.allyuanjiao
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel7.Controls.Add(Me.Label564)
        Me.Panel7.Location = New System.Drawing.Point(6, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(95, 20)
        Me.Panel7.TabIndex = 150
        '
        'Label564
        '
        Me.Label564.BackColor = System.Drawing.Color.Transparent
        Me.Label564.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label564.ForeColor = System.Drawing.Color.White
        Me.Label564.Location = New System.Drawing.Point(1, 0)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(95, 20)
        Me.Label564.TabIndex = 28
        Me.Label564.Text = "延时单位"
        Me.Label564.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sysDelayUnit
        '
        Me.sysDelayUnit.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.sysDelayUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sysDelayUnit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysDelayUnit.ForeColor = System.Drawing.Color.White
        Me.sysDelayUnit.FormattingEnabled = True
        Me.sysDelayUnit.Items.AddRange(New Object() {"时间(毫秒)", "距离(米)", "距离(英尺)"})
        Me.sysDelayUnit.Location = New System.Drawing.Point(7, 32)
        Me.sysDelayUnit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysDelayUnit.Name = "sysDelayUnit"
        Me.sysDelayUnit.Size = New System.Drawing.Size(93, 20)
        Me.sysDelayUnit.TabIndex = 63
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(340, 105)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(41, 12)
        Me.Label35.TabIndex = 102
        Me.Label35.Text = "(毫秒)"
        Me.Label35.Visible = False
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown35.DecimalPlaces = 2
        Me.NumericUpDown35.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown35.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDown35.Location = New System.Drawing.Point(274, 100)
        Me.NumericUpDown35.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown35.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown35.TabIndex = 101
        Me.NumericUpDown35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown35.Visible = False
        '
        'DelayInToOut
        '
        Me.DelayInToOut.BackColor = System.Drawing.Color.Transparent
        Me.DelayInToOut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DelayInToOut.Location = New System.Drawing.Point(382, 100)
        Me.DelayInToOut.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DelayInToOut.Name = "DelayInToOut"
        Me.DelayInToOut.Size = New System.Drawing.Size(150, 290)
        Me.DelayInToOut.TabIndex = 190
        Me.DelayInToOut.Visible = False
        '
        'GroupBoxPanel
        '
        Me.GroupBoxPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.GroupBoxPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBoxPanel.Location = New System.Drawing.Point(2, 90)
        Me.GroupBoxPanel.Name = "GroupBoxPanel"
        Me.GroupBoxPanel.Size = New System.Drawing.Size(1004, 552)
        Me.GroupBoxPanel.TabIndex = 40
        Me.GroupBoxPanel.TabStop = False
        '
        'BtVumeter
        '
        Me.BtVumeter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtVumeter.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtVumeter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtVumeter.ForeColor = System.Drawing.Color.White
        Me.BtVumeter.Location = New System.Drawing.Point(322, 69)
        Me.BtVumeter.Name = "BtVumeter"
        Me.BtVumeter.Size = New System.Drawing.Size(65, 23)
        Me.BtVumeter.TabIndex = 41
        Me.BtVumeter.Text = "电平监控"
        Me.BtVumeter.UseVisualStyleBackColor = True
        '
        'GroupBoxVumeter
        '
        Me.GroupBoxVumeter.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.GroupBoxVumeter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBoxVumeter.Controls.Add(Me.GroupBox15)
        Me.GroupBoxVumeter.Controls.Add(Me.TabPageVmeterGroupBoxInput)
        Me.GroupBoxVumeter.Location = New System.Drawing.Point(2, 90)
        Me.GroupBoxVumeter.Name = "GroupBoxVumeter"
        Me.GroupBoxVumeter.Size = New System.Drawing.Size(1004, 552)
        Me.GroupBoxVumeter.TabIndex = 42
        Me.GroupBoxVumeter.TabStop = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label476)
        Me.GroupBox15.Controls.Add(Me.Label516)
        Me.GroupBox15.Controls.Add(Me.Label533)
        Me.GroupBox15.Controls.Add(Me.Label550)
        Me.GroupBox15.Controls.Add(Me.Label574)
        Me.GroupBox15.Controls.Add(Me.Label573)
        Me.GroupBox15.Controls.Add(Me.Label572)
        Me.GroupBox15.Controls.Add(Me.Label571)
        Me.GroupBox15.Controls.Add(Me.Label258)
        Me.GroupBox15.Controls.Add(Me.Label259)
        Me.GroupBox15.Controls.Add(Me.Label260)
        Me.GroupBox15.Controls.Add(Me.Label261)
        Me.GroupBox15.Controls.Add(Me.Label262)
        Me.GroupBox15.Controls.Add(Me.Label263)
        Me.GroupBox15.Controls.Add(Me.Label269)
        Me.GroupBox15.Controls.Add(Me.Label270)
        Me.GroupBox15.Controls.Add(Me.Label271)
        Me.GroupBox15.Controls.Add(Me.Label272)
        Me.GroupBox15.Controls.Add(Me.Label273)
        Me.GroupBox15.Controls.Add(Me.Label274)
        Me.GroupBox15.Controls.Add(Me.Label292)
        Me.GroupBox15.Controls.Add(Me.Label293)
        Me.GroupBox15.Controls.Add(Me.Label294)
        Me.GroupBox15.Controls.Add(Me.Label295)
        Me.GroupBox15.Controls.Add(Me.Label296)
        Me.GroupBox15.Controls.Add(Me.Label297)
        Me.GroupBox15.Controls.Add(Me.Label298)
        Me.GroupBox15.Controls.Add(Me.Label299)
        Me.GroupBox15.Controls.Add(Me.Label300)
        Me.GroupBox15.Controls.Add(Me.Label301)
        Me.GroupBox15.Controls.Add(Me.Label302)
        Me.GroupBox15.Controls.Add(Me.Label303)
        Me.GroupBox15.Controls.Add(Me.Label304)
        Me.GroupBox15.Controls.Add(Me.Label305)
        Me.GroupBox15.Controls.Add(Me.Label306)
        Me.GroupBox15.Controls.Add(Me.Label307)
        Me.GroupBox15.Controls.Add(Me.Label308)
        Me.GroupBox15.Controls.Add(Me.Label309)
        Me.GroupBox15.Controls.Add(Me.Label310)
        Me.GroupBox15.Controls.Add(Me.Label311)
        Me.GroupBox15.Controls.Add(Me.Label312)
        Me.GroupBox15.Controls.Add(Me.Label313)
        Me.GroupBox15.Controls.Add(Me.Label314)
        Me.GroupBox15.Controls.Add(Me.Label315)
        Me.GroupBox15.Controls.Add(Me.Label316)
        Me.GroupBox15.Controls.Add(Me.Label317)
        Me.GroupBox15.Controls.Add(Me.Label318)
        Me.GroupBox15.Controls.Add(Me.Label319)
        Me.GroupBox15.Controls.Add(Me.Label320)
        Me.GroupBox15.Controls.Add(Me.Label321)
        Me.GroupBox15.Controls.Add(Me.Label322)
        Me.GroupBox15.Controls.Add(Me.Label323)
        Me.GroupBox15.Controls.Add(Me.Label324)
        Me.GroupBox15.Controls.Add(Me.Label325)
        Me.GroupBox15.Controls.Add(Me.Label326)
        Me.GroupBox15.Controls.Add(Me.Label327)
        Me.GroupBox15.Controls.Add(Me.Label328)
        Me.GroupBox15.Controls.Add(Me.Label329)
        Me.GroupBox15.Controls.Add(Me.Label330)
        Me.GroupBox15.Controls.Add(Me.Label331)
        Me.GroupBox15.Controls.Add(Me.Label332)
        Me.GroupBox15.Controls.Add(Me.Label333)
        Me.GroupBox15.Controls.Add(Me.Label334)
        Me.GroupBox15.Controls.Add(Me.Label335)
        Me.GroupBox15.Controls.Add(Me.Label336)
        Me.GroupBox15.Controls.Add(Me.Label337)
        Me.GroupBox15.Controls.Add(Me.Label338)
        Me.GroupBox15.Controls.Add(Me.Label339)
        Me.GroupBox15.Controls.Add(Me.Label340)
        Me.GroupBox15.Controls.Add(Me.Label341)
        Me.GroupBox15.Controls.Add(Me.Label342)
        Me.GroupBox15.Controls.Add(Me.Label343)
        Me.GroupBox15.Controls.Add(Me.Label344)
        Me.GroupBox15.Controls.Add(Me.Label345)
        Me.GroupBox15.Controls.Add(Me.Label346)
        Me.GroupBox15.Controls.Add(Me.Label347)
        Me.GroupBox15.Controls.Add(Me.Label348)
        Me.GroupBox15.Controls.Add(Me.Label349)
        Me.GroupBox15.Controls.Add(Me.Label350)
        Me.GroupBox15.Controls.Add(Me.Label351)
        Me.GroupBox15.Controls.Add(Me.Label352)
        Me.GroupBox15.Controls.Add(Me.Label353)
        Me.GroupBox15.Controls.Add(Me.Label354)
        Me.GroupBox15.Controls.Add(Me.Label355)
        Me.GroupBox15.Controls.Add(Me.Label356)
        Me.GroupBox15.Controls.Add(Me.Label357)
        Me.GroupBox15.Controls.Add(Me.Label358)
        Me.GroupBox15.Controls.Add(Me.Label359)
        Me.GroupBox15.Controls.Add(Me.Label360)
        Me.GroupBox15.Controls.Add(Me.Label361)
        Me.GroupBox15.Controls.Add(Me.Label362)
        Me.GroupBox15.Controls.Add(Me.Label363)
        Me.GroupBox15.Controls.Add(Me.Label364)
        Me.GroupBox15.Controls.Add(Me.Label365)
        Me.GroupBox15.Controls.Add(Me.Label366)
        Me.GroupBox15.Controls.Add(Me.Label367)
        Me.GroupBox15.Controls.Add(Me.Label368)
        Me.GroupBox15.Controls.Add(Me.Label369)
        Me.GroupBox15.Controls.Add(Me.Label370)
        Me.GroupBox15.Controls.Add(Me.Label372)
        Me.GroupBox15.Controls.Add(Me.Label373)
        Me.GroupBox15.Controls.Add(Me.Label375)
        Me.GroupBox15.Controls.Add(Me.Label376)
        Me.GroupBox15.Controls.Add(Me.Label377)
        Me.GroupBox15.Controls.Add(Me.Label420)
        Me.GroupBox15.Controls.Add(Me.Label421)
        Me.GroupBox15.Controls.Add(Me.Label422)
        Me.GroupBox15.Controls.Add(Me.Label423)
        Me.GroupBox15.Controls.Add(Me.Label424)
        Me.GroupBox15.Controls.Add(Me.Label425)
        Me.GroupBox15.Controls.Add(Me.Label426)
        Me.GroupBox15.Controls.Add(Me.Label427)
        Me.GroupBox15.Controls.Add(Me.Label428)
        Me.GroupBox15.Controls.Add(Me.Label429)
        Me.GroupBox15.Controls.Add(Me.Label430)
        Me.GroupBox15.Controls.Add(Me.Label431)
        Me.GroupBox15.Controls.Add(Me.Label432)
        Me.GroupBox15.Controls.Add(Me.Label433)
        Me.GroupBox15.Controls.Add(Me.Label434)
        Me.GroupBox15.Controls.Add(Me.Label435)
        Me.GroupBox15.Controls.Add(Me.Label436)
        Me.GroupBox15.Controls.Add(Me.Label437)
        Me.GroupBox15.Controls.Add(Me.Label438)
        Me.GroupBox15.Controls.Add(Me.Label439)
        Me.GroupBox15.Controls.Add(Me.Label440)
        Me.GroupBox15.Controls.Add(Me.Label441)
        Me.GroupBox15.Controls.Add(Me.Label442)
        Me.GroupBox15.Controls.Add(Me.Label443)
        Me.GroupBox15.Controls.Add(Me.Label444)
        Me.GroupBox15.Controls.Add(Me.Label445)
        Me.GroupBox15.Controls.Add(Me.Label446)
        Me.GroupBox15.Controls.Add(Me.Label447)
        Me.GroupBox15.Controls.Add(Me.Label448)
        Me.GroupBox15.Controls.Add(Me.Label449)
        Me.GroupBox15.Controls.Add(Me.Label450)
        Me.GroupBox15.Controls.Add(Me.Label451)
        Me.GroupBox15.Controls.Add(Me.Label452)
        Me.GroupBox15.Controls.Add(Me.Label453)
        Me.GroupBox15.Controls.Add(Me.Label454)
        Me.GroupBox15.Controls.Add(Me.Label455)
        Me.GroupBox15.Controls.Add(Me.Label456)
        Me.GroupBox15.Controls.Add(Me.Label457)
        Me.GroupBox15.Controls.Add(Me.Label458)
        Me.GroupBox15.Controls.Add(Me.Label459)
        Me.GroupBox15.Controls.Add(Me.Label460)
        Me.GroupBox15.Controls.Add(Me.Label461)
        Me.GroupBox15.Controls.Add(Me.Label462)
        Me.GroupBox15.Controls.Add(Me.Label463)
        Me.GroupBox15.Controls.Add(Me.Label464)
        Me.GroupBox15.Controls.Add(Me.Label469)
        Me.GroupBox15.Controls.Add(Me.Label470)
        Me.GroupBox15.Controls.Add(Me.Label471)
        Me.GroupBox15.Controls.Add(Me.Label472)
        Me.GroupBox15.Controls.Add(Me.Label473)
        Me.GroupBox15.Controls.Add(Me.Label474)
        Me.GroupBox15.Controls.Add(Me.Label475)
        Me.GroupBox15.Controls.Add(Me.Label477)
        Me.GroupBox15.Controls.Add(Me.Label478)
        Me.GroupBox15.Controls.Add(Me.Label479)
        Me.GroupBox15.Controls.Add(Me.Label480)
        Me.GroupBox15.Controls.Add(Me.Label481)
        Me.GroupBox15.Controls.Add(Me.Label482)
        Me.GroupBox15.Controls.Add(Me.Label483)
        Me.GroupBox15.Controls.Add(Me.Label484)
        Me.GroupBox15.Controls.Add(Me.Label485)
        Me.GroupBox15.Controls.Add(Me.Label503)
        Me.GroupBox15.Controls.Add(Me.Label504)
        Me.GroupBox15.Controls.Add(Me.Label505)
        Me.GroupBox15.Controls.Add(Me.Label506)
        Me.GroupBox15.Controls.Add(Me.Label512)
        Me.GroupBox15.Controls.Add(Me.Label513)
        Me.GroupBox15.Controls.Add(Me.Label514)
        Me.GroupBox15.Controls.Add(Me.Label515)
        Me.GroupBox15.Controls.Add(Me.Label517)
        Me.GroupBox15.Controls.Add(Me.Label518)
        Me.GroupBox15.Controls.Add(Me.Label519)
        Me.GroupBox15.Controls.Add(Me.Label520)
        Me.GroupBox15.Controls.Add(Me.Label521)
        Me.GroupBox15.Controls.Add(Me.Label522)
        Me.GroupBox15.Controls.Add(Me.Label523)
        Me.GroupBox15.Controls.Add(Me.Label524)
        Me.GroupBox15.Controls.Add(Me.Label525)
        Me.GroupBox15.Controls.Add(Me.Label526)
        Me.GroupBox15.Controls.Add(Me.Label527)
        Me.GroupBox15.Controls.Add(Me.Label528)
        Me.GroupBox15.Controls.Add(Me.Label529)
        Me.GroupBox15.Controls.Add(Me.Label530)
        Me.GroupBox15.Controls.Add(Me.Label531)
        Me.GroupBox15.Controls.Add(Me.Label532)
        Me.GroupBox15.Controls.Add(Me.Label534)
        Me.GroupBox15.Controls.Add(Me.Label535)
        Me.GroupBox15.Controls.Add(Me.Label536)
        Me.GroupBox15.Controls.Add(Me.Label537)
        Me.GroupBox15.Controls.Add(Me.Label538)
        Me.GroupBox15.Controls.Add(Me.Label539)
        Me.GroupBox15.Controls.Add(Me.Label540)
        Me.GroupBox15.Controls.Add(Me.Label541)
        Me.GroupBox15.Controls.Add(Me.Label542)
        Me.GroupBox15.Controls.Add(Me.Label543)
        Me.GroupBox15.Controls.Add(Me.Label544)
        Me.GroupBox15.Controls.Add(Me.Label545)
        Me.GroupBox15.Controls.Add(Me.Label546)
        Me.GroupBox15.Controls.Add(Me.Label547)
        Me.GroupBox15.Controls.Add(Me.Label548)
        Me.GroupBox15.Controls.Add(Me.Label549)
        Me.GroupBox15.Controls.Add(Me.Label551)
        Me.GroupBox15.Controls.Add(Me.Label552)
        Me.GroupBox15.Controls.Add(Me.Label553)
        Me.GroupBox15.Controls.Add(Me.Label554)
        Me.GroupBox15.Controls.Add(Me.Label555)
        Me.GroupBox15.Controls.Add(Me.Label556)
        Me.GroupBox15.Controls.Add(Me.Label557)
        Me.GroupBox15.Controls.Add(Me.Label558)
        Me.GroupBox15.Controls.Add(Me.Label559)
        Me.GroupBox15.Controls.Add(Me.Label560)
        Me.GroupBox15.Controls.Add(Me.Label561)
        Me.GroupBox15.Controls.Add(Me.Label562)
        Me.GroupBox15.Controls.Add(Me.Label563)
        Me.GroupBox15.Controls.Add(Me.Label565)
        Me.GroupBox15.Controls.Add(Me.Label566)
        Me.GroupBox15.Location = New System.Drawing.Point(510, 30)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox15.Size = New System.Drawing.Size(488, 492)
        Me.GroupBox15.TabIndex = 43
        Me.GroupBox15.TabStop = False
        '
        'Label476
        '
        Me.Label476.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label476.Location = New System.Drawing.Point(370, 56)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(28, 8)
        Me.Label476.TabIndex = 124
        '
        'Label516
        '
        Me.Label516.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label516.Location = New System.Drawing.Point(258, 56)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(28, 8)
        Me.Label516.TabIndex = 104
        '
        'Label533
        '
        Me.Label533.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label533.Location = New System.Drawing.Point(147, 56)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(28, 8)
        Me.Label533.TabIndex = 87
        '
        'Label550
        '
        Me.Label550.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label550.Location = New System.Drawing.Point(77, 56)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(28, 8)
        Me.Label550.TabIndex = 70
        Me.Label550.Visible = False
        '
        'Label574
        '
        Me.Label574.AutoSize = True
        Me.Label574.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label574.ForeColor = System.Drawing.Color.White
        Me.Label574.Location = New System.Drawing.Point(342, 51)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(31, 17)
        Me.Label574.TabIndex = 278
        Me.Label574.Text = "0dB"
        '
        'Label573
        '
        Me.Label573.AutoSize = True
        Me.Label573.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label573.ForeColor = System.Drawing.Color.White
        Me.Label573.Location = New System.Drawing.Point(230, 51)
        Me.Label573.Name = "Label573"
        Me.Label573.Size = New System.Drawing.Size(31, 17)
        Me.Label573.TabIndex = 277
        Me.Label573.Text = "0dB"
        '
        'Label572
        '
        Me.Label572.AutoSize = True
        Me.Label572.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label572.ForeColor = System.Drawing.Color.White
        Me.Label572.Location = New System.Drawing.Point(118, 51)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(31, 17)
        Me.Label572.TabIndex = 276
        Me.Label572.Text = "0dB"
        '
        'Label571
        '
        Me.Label571.AutoSize = True
        Me.Label571.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label571.ForeColor = System.Drawing.Color.White
        Me.Label571.Location = New System.Drawing.Point(48, 51)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(31, 17)
        Me.Label571.TabIndex = 275
        Me.Label571.Text = "0dB"
        Me.Label571.Visible = False
        '
        'Label258
        '
        Me.Label258.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label258.Location = New System.Drawing.Point(370, 441)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(28, 8)
        Me.Label258.TabIndex = 272
        '
        'Label259
        '
        Me.Label259.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label259.Location = New System.Drawing.Point(370, 453)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(28, 8)
        Me.Label259.TabIndex = 271
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label260.ForeColor = System.Drawing.Color.White
        Me.Label260.Location = New System.Drawing.Point(345, 448)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(28, 17)
        Me.Label260.TabIndex = 270
        Me.Label260.Text = "SIG"
        '
        'Label261
        '
        Me.Label261.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label261.Location = New System.Drawing.Point(370, 417)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(28, 8)
        Me.Label261.TabIndex = 269
        '
        'Label262
        '
        Me.Label262.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label262.Location = New System.Drawing.Point(370, 429)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(28, 8)
        Me.Label262.TabIndex = 268
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label263.ForeColor = System.Drawing.Color.White
        Me.Label263.Location = New System.Drawing.Point(330, 424)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(43, 17)
        Me.Label263.TabIndex = 267
        Me.Label263.Text = "-48dB"
        '
        'Label269
        '
        Me.Label269.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label269.Location = New System.Drawing.Point(370, 393)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(28, 8)
        Me.Label269.TabIndex = 266
        '
        'Label270
        '
        Me.Label270.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label270.Location = New System.Drawing.Point(370, 405)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(28, 8)
        Me.Label270.TabIndex = 265
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label271.ForeColor = System.Drawing.Color.White
        Me.Label271.Location = New System.Drawing.Point(330, 400)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(43, 17)
        Me.Label271.TabIndex = 264
        Me.Label271.Text = "-45dB"
        '
        'Label272
        '
        Me.Label272.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label272.Location = New System.Drawing.Point(370, 369)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(28, 8)
        Me.Label272.TabIndex = 263
        '
        'Label273
        '
        Me.Label273.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label273.Location = New System.Drawing.Point(370, 345)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(28, 8)
        Me.Label273.TabIndex = 262
        '
        'Label274
        '
        Me.Label274.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label274.Location = New System.Drawing.Point(370, 381)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(28, 8)
        Me.Label274.TabIndex = 261
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label292.ForeColor = System.Drawing.Color.White
        Me.Label292.Location = New System.Drawing.Point(330, 376)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(43, 17)
        Me.Label292.TabIndex = 260
        Me.Label292.Text = "-42dB"
        '
        'Label293
        '
        Me.Label293.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label293.Location = New System.Drawing.Point(370, 357)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(28, 8)
        Me.Label293.TabIndex = 259
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label294.ForeColor = System.Drawing.Color.White
        Me.Label294.Location = New System.Drawing.Point(330, 352)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(43, 17)
        Me.Label294.TabIndex = 258
        Me.Label294.Text = "-39dB"
        '
        'Label295
        '
        Me.Label295.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label295.Location = New System.Drawing.Point(370, 321)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(28, 8)
        Me.Label295.TabIndex = 257
        '
        'Label296
        '
        Me.Label296.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label296.Location = New System.Drawing.Point(370, 333)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(28, 8)
        Me.Label296.TabIndex = 256
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label297.ForeColor = System.Drawing.Color.White
        Me.Label297.Location = New System.Drawing.Point(330, 328)
        Me.Label297.Name = "Label297"
    End Sub

End Class
