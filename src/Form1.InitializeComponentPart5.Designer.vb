Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.NumericUpDown128.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown128.TabIndex = 26
        Me.NumericUpDown128.Tag = ""
        Me.NumericUpDown128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown129
        '
        Me.NumericUpDown129.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown129.DecimalPlaces = 1
        Me.NumericUpDown129.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown129.Location = New System.Drawing.Point(58, 4)
        Me.NumericUpDown129.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown129.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown129.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown129.Name = "NumericUpDown129"
        Me.NumericUpDown129.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown129.TabIndex = 16
        Me.NumericUpDown129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown129.Value = New Decimal(New Integer() {477, 0, 0, 65536})
        '
        'NumericUpDown130
        '
        Me.NumericUpDown130.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown130.DecimalPlaces = 1
        Me.NumericUpDown130.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown130.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown130.Location = New System.Drawing.Point(139, 25)
        Me.NumericUpDown130.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown130.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDown130.Name = "NumericUpDown130"
        Me.NumericUpDown130.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown130.TabIndex = 25
        Me.NumericUpDown130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown130.Value = New Decimal(New Integer() {30, 0, 0, 65536})
        '
        'NumericUpDown131
        '
        Me.NumericUpDown131.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown131.DecimalPlaces = 1
        Me.NumericUpDown131.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown131.Location = New System.Drawing.Point(58, 25)
        Me.NumericUpDown131.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown131.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown131.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown131.Name = "NumericUpDown131"
        Me.NumericUpDown131.Size = New System.Drawing.Size(78, 21)
        Me.NumericUpDown131.TabIndex = 24
        Me.NumericUpDown131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown131.Value = New Decimal(New Integer() {114, 0, 0, 0})
        '
        'NumericUpDown132
        '
        Me.NumericUpDown132.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown132.DecimalPlaces = 1
        Me.NumericUpDown132.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown132.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown132.Location = New System.Drawing.Point(217, 4)
        Me.NumericUpDown132.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown132.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown132.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown132.Name = "NumericUpDown132"
        Me.NumericUpDown132.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown132.TabIndex = 20
        Me.NumericUpDown132.Tag = ""
        Me.NumericUpDown132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown133
        '
        Me.NumericUpDown133.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown133.DecimalPlaces = 1
        Me.NumericUpDown133.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown133.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown133.Location = New System.Drawing.Point(217, 109)
        Me.NumericUpDown133.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown133.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown133.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown133.Name = "NumericUpDown133"
        Me.NumericUpDown133.Size = New System.Drawing.Size(75, 21)
        Me.NumericUpDown133.TabIndex = 46
        Me.NumericUpDown133.Tag = ""
        Me.NumericUpDown133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button105
        '
        Me.Button105.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button105.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button105.ForeColor = System.Drawing.Color.White
        Me.Button105.Location = New System.Drawing.Point(109, 152)
        Me.Button105.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(110, 23)
        Me.Button105.TabIndex = 21
        Me.Button105.Text = "复位所有均衡"
        Me.Button105.UseVisualStyleBackColor = False
        '
        'Label264
        '
        Me.Label264.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label264.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label264.ForeColor = System.Drawing.Color.White
        Me.Label264.Location = New System.Drawing.Point(70, 0)
        Me.Label264.Margin = New System.Windows.Forms.Padding(0)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(78, 20)
        Me.Label264.TabIndex = 49
        Me.Label264.Text = "中心频率(Hz)"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label265
        '
        Me.Label265.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label265.ForeColor = System.Drawing.Color.White
        Me.Label265.Location = New System.Drawing.Point(151, 0)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(75, 20)
        Me.Label265.TabIndex = 50
        Me.Label265.Text = "Q值"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label266
        '
        Me.Label266.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label266.ForeColor = System.Drawing.Color.White
        Me.Label266.Location = New System.Drawing.Point(229, 0)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(75, 20)
        Me.Label266.TabIndex = 51
        Me.Label266.Text = "增益(dB)"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxHLP
        '
        Me.GroupBoxHLP.Controls.Add(Me.ComboBox6)
        Me.GroupBoxHLP.Controls.Add(Me.ComboBox5)
        Me.GroupBoxHLP.Controls.Add(Me.NumericUpDown134)
        Me.GroupBoxHLP.Controls.Add(Me.Label267)
        Me.GroupBoxHLP.Controls.Add(Me.NumericUpDown135)
        Me.GroupBoxHLP.Controls.Add(Me.Label268)
        Me.GroupBoxHLP.Location = New System.Drawing.Point(111, 367)
        Me.GroupBoxHLP.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBoxHLP.Name = "GroupBoxHLP"
        Me.GroupBoxHLP.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBoxHLP.Size = New System.Drawing.Size(151, 180)
        Me.GroupBoxHLP.TabIndex = 67
        Me.GroupBoxHLP.TabStop = False
        '
        'ComboBox6
        '
        Me.ComboBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox6.ForeColor = System.Drawing.Color.White
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Bypass", "1stOrder 6dB", "Bessel 12dB", "Butterworth 12dB", "Link/Riley 12dB", "Bessel 18dB", "Butterworth 18dB", "Bessel 24dB", "Butterworth 24dB", "Link/Riley 24dB", "Bessel 36dB", "Butterworth 36dB", "Link/Riley 36dB", "Bessel 48dB", "Butterworth 48dB", "Link/Riley 48dB"})
        Me.ComboBox6.Location = New System.Drawing.Point(23, 152)
        Me.ComboBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox6.TabIndex = 65
        '
        'ComboBox5
        '
        Me.ComboBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox5.ForeColor = System.Drawing.Color.White
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Bypass", "1stOrder 6dB", "Bessel 12dB", "Butterworth 12dB", "Link/Riley 12dB", "Bessel 18dB", "Butterworth 18dB", "Bessel 24dB", "Butterworth 24dB", "Link/Riley 24dB", "Bessel 36dB", "Butterworth 36dB", "Link/Riley 36dB", "Bessel 48dB", "Butterworth 48dB", "Link/Riley 48dB"})
        Me.ComboBox5.Location = New System.Drawing.Point(23, 61)
        Me.ComboBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(106, 20)
        Me.ComboBox5.TabIndex = 64
        '
        'NumericUpDown134
        '
        Me.NumericUpDown134.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown134.DecimalPlaces = 1
        Me.NumericUpDown134.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown134.Location = New System.Drawing.Point(23, 120)
        Me.NumericUpDown134.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown134.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown134.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown134.Name = "NumericUpDown134"
        Me.NumericUpDown134.Size = New System.Drawing.Size(106, 21)
        Me.NumericUpDown134.TabIndex = 61
        Me.NumericUpDown134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown134.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        '
        'Label267
        '
        Me.Label267.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label267.ForeColor = System.Drawing.Color.White
        Me.Label267.Location = New System.Drawing.Point(10, 91)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(129, 20)
        Me.Label267.TabIndex = 59
        Me.Label267.Text = "低通(高切)"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown135
        '
        Me.NumericUpDown135.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown135.DecimalPlaces = 1
        Me.NumericUpDown135.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown135.Location = New System.Drawing.Point(23, 29)
        Me.NumericUpDown135.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown135.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown135.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown135.Name = "NumericUpDown135"
        Me.NumericUpDown135.Size = New System.Drawing.Size(106, 21)
        Me.NumericUpDown135.TabIndex = 58
        Me.NumericUpDown135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown135.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label268
        '
        Me.Label268.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label268.ForeColor = System.Drawing.Color.White
        Me.Label268.Location = New System.Drawing.Point(10, 0)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(129, 20)
        Me.Label268.TabIndex = 28
        Me.Label268.Text = "高通(低切)"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel42.Controls.Add(Me.Label275)
        Me.Panel42.Controls.Add(Me.Label276)
        Me.Panel42.Controls.Add(Me.Label277)
        Me.Panel42.Controls.Add(Me.Label278)
        Me.Panel42.Controls.Add(Me.Label279)
        Me.Panel42.Controls.Add(Me.Label280)
        Me.Panel42.Controls.Add(Me.Label281)
        Me.Panel42.Controls.Add(Me.Label282)
        Me.Panel42.Controls.Add(Me.Label283)
        Me.Panel42.Controls.Add(Me.Label284)
        Me.Panel42.Controls.Add(Me.Label285)
        Me.Panel42.Controls.Add(Me.Label286)
        Me.Panel42.Controls.Add(Me.Label287)
        Me.Panel42.Controls.Add(Me.Label288)
        Me.Panel42.Controls.Add(Me.Label289)
        Me.Panel42.Controls.Add(Me.Label290)
        Me.Panel42.Controls.Add(Me.Label291)
        Me.Panel42.Controls.Add(Me.PictureBox18)
        Me.Panel42.Location = New System.Drawing.Point(75, 13)
        Me.Panel42.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(847, 348)
        Me.Panel42.TabIndex = 61
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label275.ForeColor = System.Drawing.Color.Silver
        Me.Label275.Location = New System.Drawing.Point(774, 326)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(35, 12)
        Me.Label275.TabIndex = 31
        Me.Label275.Text = "20kHz"
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label276.ForeColor = System.Drawing.Color.Silver
        Me.Label276.Location = New System.Drawing.Point(707, 326)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(35, 12)
        Me.Label276.TabIndex = 30
        Me.Label276.Text = "10kHz"
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label277.ForeColor = System.Drawing.Color.Silver
        Me.Label277.Location = New System.Drawing.Point(640, 326)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(29, 12)
        Me.Label277.TabIndex = 29
        Me.Label277.Text = "5kHz"
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label278.ForeColor = System.Drawing.Color.Silver
        Me.Label278.Location = New System.Drawing.Point(555, 326)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(29, 12)
        Me.Label278.TabIndex = 28
        Me.Label278.Text = "2kHz"
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label279.ForeColor = System.Drawing.Color.Silver
        Me.Label279.Location = New System.Drawing.Point(482, 326)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(29, 12)
        Me.Label279.TabIndex = 27
        Me.Label279.Text = "1kHz"
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label280.ForeColor = System.Drawing.Color.Silver
        Me.Label280.Location = New System.Drawing.Point(412, 326)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(35, 12)
        Me.Label280.TabIndex = 26
        Me.Label280.Text = "500Hz"
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label281.ForeColor = System.Drawing.Color.Silver
        Me.Label281.Location = New System.Drawing.Point(322, 326)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(35, 12)
        Me.Label281.TabIndex = 25
        Me.Label281.Text = "200Hz"
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label282.ForeColor = System.Drawing.Color.Silver
        Me.Label282.Location = New System.Drawing.Point(251, 326)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(35, 12)
        Me.Label282.TabIndex = 24
        Me.Label282.Text = "100Hz"
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label283.ForeColor = System.Drawing.Color.Silver
        Me.Label283.Location = New System.Drawing.Point(185, 326)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(29, 12)
        Me.Label283.TabIndex = 23
        Me.Label283.Text = "50Hz"
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label284.ForeColor = System.Drawing.Color.Silver
        Me.Label284.Location = New System.Drawing.Point(98, 326)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(29, 12)
        Me.Label284.TabIndex = 22
        Me.Label284.Text = "20Hz"
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label285.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label285.Location = New System.Drawing.Point(3, 314)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(35, 12)
        Me.Label285.TabIndex = 21
        Me.Label285.Text = "-18dB"
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label286.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label286.Location = New System.Drawing.Point(3, 266)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(35, 12)
        Me.Label286.TabIndex = 20
        Me.Label286.Text = "-12dB"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label287.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label287.Location = New System.Drawing.Point(9, 213)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(29, 12)
        Me.Label287.TabIndex = 19
        Me.Label287.Text = "-6dB"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label288.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label288.Location = New System.Drawing.Point(15, 160)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(23, 12)
        Me.Label288.TabIndex = 18
        Me.Label288.Text = "0dB"
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label289.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label289.Location = New System.Drawing.Point(9, 106)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(29, 12)
        Me.Label289.TabIndex = 17
        Me.Label289.Text = "+6dB"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label290.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label290.Location = New System.Drawing.Point(3, 55)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(35, 12)
        Me.Label290.TabIndex = 16
        Me.Label290.Text = "+12dB"
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label291.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label291.Location = New System.Drawing.Point(3, 4)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(35, 12)
        Me.Label291.TabIndex = 15
        Me.Label291.Text = "+18dB"
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox18.Location = New System.Drawing.Point(40, 8)
        Me.PictureBox18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(793, 313)
        Me.PictureBox18.TabIndex = 13
        Me.PictureBox18.TabStop = False
        Me.PictureBox18.WaitOnLoad = True
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Panel33.Controls.Add(Me.EqTiShi)
        Me.Panel33.Controls.Add(Me.LabelStatus)
        Me.Panel33.ForeColor = System.Drawing.Color.White
        Me.Panel33.Location = New System.Drawing.Point(2, 641)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(1004, 20)
        Me.Panel33.TabIndex = 35
        '
        'EqTiShi
        '
        Me.EqTiShi.AutoSize = True
        Me.EqTiShi.Location = New System.Drawing.Point(739, 2)
        Me.EqTiShi.Name = "EqTiShi"
        Me.EqTiShi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EqTiShi.Size = New System.Drawing.Size(215, 12)
        Me.EqTiShi.TabIndex = 1
        Me.EqTiShi.Text = "按住左键调频率和增益，按住右键调Q值"
        Me.EqTiShi.Visible = False
        '
        'LabelStatus
        '
        Me.LabelStatus.AutoSize = True
        Me.LabelStatus.Font = New System.Drawing.Font("黑体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelStatus.ForeColor = System.Drawing.Color.Red
        Me.LabelStatus.Location = New System.Drawing.Point(6, 2)
        Me.LabelStatus.Name = "LabelStatus"
        Me.LabelStatus.Size = New System.Drawing.Size(134, 12)
        Me.LabelStatus.TabIndex = 0
        Me.LabelStatus.Text = "已经最大: -15 to 15"
        '
        'GroupBoxTest
        '
        Me.GroupBoxTest.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.GroupBoxTest.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBoxTest.Controls.Add(Me.BtClearAll)
        Me.GroupBoxTest.Controls.Add(Me.Button81)
        Me.GroupBoxTest.Controls.Add(Me.Test1)
        Me.GroupBoxTest.Controls.Add(Me.Button82)
        Me.GroupBoxTest.Controls.Add(Me.Test0)
        Me.GroupBoxTest.Controls.Add(Me.BtClear)
        Me.GroupBoxTest.Controls.Add(Me.Test)
        Me.GroupBoxTest.Controls.Add(Me.AlwaysSendCheckBox)
        Me.GroupBoxTest.Controls.Add(Me.TestText)
        Me.GroupBoxTest.Controls.Add(Me.Button44)
        Me.GroupBoxTest.Location = New System.Drawing.Point(2, 90)
        Me.GroupBoxTest.Name = "GroupBoxTest"
        Me.GroupBoxTest.Size = New System.Drawing.Size(1004, 552)
        Me.GroupBoxTest.TabIndex = 36
        Me.GroupBoxTest.TabStop = False
        '
        'BtClearAll
        '
        Me.BtClearAll.BackColor = System.Drawing.SystemColors.Highlight
        Me.BtClearAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtClearAll.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtClearAll.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.BtClearAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtClearAll.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtClearAll.ForeColor = System.Drawing.Color.White
        Me.BtClearAll.Location = New System.Drawing.Point(451, 501)
        Me.BtClearAll.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtClearAll.Name = "BtClearAll"
        Me.BtClearAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtClearAll.Size = New System.Drawing.Size(205, 29)
        Me.BtClearAll.TabIndex = 43
        Me.BtClearAll.Text = "ClearAll"
        Me.BtClearAll.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button81.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button81.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.Button81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button81.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button81.ForeColor = System.Drawing.Color.White
        Me.Button81.Location = New System.Drawing.Point(369, 27)
        Me.Button81.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button81.Name = "Button81"
        Me.Button81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button81.Size = New System.Drawing.Size(115, 29)
        Me.Button81.TabIndex = 42
        Me.Button81.Text = "Clear发送的数据"
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Test1
        '
        Me.Test1.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Test1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Test1.ForeColor = System.Drawing.Color.White
        Me.Test1.Location = New System.Drawing.Point(369, 75)
        Me.Test1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Test1.Multiline = True
        Me.Test1.Name = "Test1"
        Me.Test1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Test1.Size = New System.Drawing.Size(115, 422)
        Me.Test1.TabIndex = 41
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button82.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button82.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.Button82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button82.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button82.ForeColor = System.Drawing.Color.White
        Me.Button82.Location = New System.Drawing.Point(504, 27)
        Me.Button82.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button82.Name = "Button82"
        Me.Button82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button82.Size = New System.Drawing.Size(115, 29)
        Me.Button82.TabIndex = 40
        Me.Button82.Text = "Clear接收的数据"
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Test0
        '
        Me.Test0.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Test0.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Test0.ForeColor = System.Drawing.Color.White
        Me.Test0.Location = New System.Drawing.Point(504, 75)
        Me.Test0.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Test0.Multiline = True
        Me.Test0.Name = "Test0"
        Me.Test0.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Test0.Size = New System.Drawing.Size(115, 422)
        Me.Test0.TabIndex = 39
        '
        'BtClear
        '
        Me.BtClear.BackColor = System.Drawing.SystemColors.Highlight
        Me.BtClear.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtClear.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtClear.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.BtClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtClear.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtClear.ForeColor = System.Drawing.Color.White
        Me.BtClear.Location = New System.Drawing.Point(625, 27)
        Me.BtClear.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtClear.Name = "BtClear"
        Me.BtClear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtClear.Size = New System.Drawing.Size(115, 29)
        Me.BtClear.TabIndex = 38
        Me.BtClear.Text = "Clear接收的数据"
        Me.BtClear.UseVisualStyleBackColor = False
        '
        'Test
        '
        Me.Test.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Test.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Test.ForeColor = System.Drawing.Color.White
        Me.Test.Location = New System.Drawing.Point(625, 75)
        Me.Test.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Test.Multiline = True
        Me.Test.Name = "Test"
        Me.Test.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Test.Size = New System.Drawing.Size(115, 422)
        Me.Test.TabIndex = 37
        '
        'AlwaysSendCheckBox
        '
        Me.AlwaysSendCheckBox.AutoSize = True
        Me.AlwaysSendCheckBox.Checked = True
        Me.AlwaysSendCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AlwaysSendCheckBox.ForeColor = System.Drawing.Color.White
        Me.AlwaysSendCheckBox.Location = New System.Drawing.Point(125, 18)
        Me.AlwaysSendCheckBox.Name = "AlwaysSendCheckBox"
        Me.AlwaysSendCheckBox.Size = New System.Drawing.Size(144, 16)
        Me.AlwaysSendCheckBox.TabIndex = 36
        Me.AlwaysSendCheckBox.Text = "打开后一直发送0000？"
        Me.AlwaysSendCheckBox.UseVisualStyleBackColor = True
        '
        'TestText
        '
        Me.TestText.Location = New System.Drawing.Point(773, 79)
        Me.TestText.Margin = New System.Windows.Forms.Padding(2)
        Me.TestText.Multiline = True
        Me.TestText.Name = "TestText"
        Me.TestText.Size = New System.Drawing.Size(220, 75)
        Me.TestText.TabIndex = 1
        Me.TestText.Text = "0000 01 01 0"
        '
        'GroupBoxSystem
        '
        Me.GroupBoxSystem.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.GroupBoxSystem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBoxSystem.Controls.Add(Me.PanelTestModeSn)
        Me.GroupBoxSystem.Controls.Add(Me.BtTestMode)
        Me.GroupBoxSystem.Controls.Add(Me.Label577)
        Me.GroupBoxSystem.Controls.Add(Me.UsbWiFiSelect)
        Me.GroupBoxSystem.Controls.Add(Me.WiFiSNText)
        Me.GroupBoxSystem.Controls.Add(Me.WiFiNameText)
        Me.GroupBoxSystem.Controls.Add(Me.Label575)
        Me.GroupBoxSystem.Controls.Add(Me.Label576)
        Me.GroupBoxSystem.Controls.Add(Me.sysWiFiChangeBt)
        Me.GroupBoxSystem.Controls.Add(Me.GroupBox56)
        Me.GroupBoxSystem.Controls.Add(Me.PowerBt)
        Me.GroupBoxSystem.Controls.Add(Me.sysLockBt)
        Me.GroupBoxSystem.Controls.Add(Me.SourceSelect)
        Me.GroupBoxSystem.Controls.Add(Me.Label244)
        Me.GroupBoxSystem.Controls.Add(Me.GroupBox61)
        Me.GroupBoxSystem.Controls.Add(Me.Button71)
        Me.GroupBoxSystem.Controls.Add(Me.Button72)
        Me.GroupBoxSystem.Controls.Add(Me.Button73)
        Me.GroupBoxSystem.Controls.Add(Me.Button74)
        Me.GroupBoxSystem.Controls.Add(Me.Label62)
        Me.GroupBoxSystem.Controls.Add(Me.Button70)
        Me.GroupBoxSystem.Controls.Add(Me.Button69)
        Me.GroupBoxSystem.Controls.Add(Me.Button68)
        Me.GroupBoxSystem.Controls.Add(Me.Button67)
        Me.GroupBoxSystem.Controls.Add(Me.Label60)
        Me.GroupBoxSystem.Controls.Add(Me.sysResetBt)
        Me.GroupBoxSystem.Controls.Add(Me.Panel1)
        Me.GroupBoxSystem.Controls.Add(Me.Panel2)
        Me.GroupBoxSystem.Controls.Add(Me.Panel4)
        Me.GroupBoxSystem.Controls.Add(Me.Panel6)
        Me.GroupBoxSystem.Controls.Add(Me.Label53)
        Me.GroupBoxSystem.Controls.Add(Me.Label55)
        Me.GroupBoxSystem.Controls.Add(Me.Label56)
        Me.GroupBoxSystem.Controls.Add(Me.Label57)
        Me.GroupBoxSystem.Controls.Add(Me.Label18)
        Me.GroupBoxSystem.Controls.Add(Me.Label17)
        Me.GroupBoxSystem.Controls.Add(Me.Button62)
        Me.GroupBoxSystem.Controls.Add(Me.Button63)
        Me.GroupBoxSystem.Controls.Add(Me.Button60)
        Me.GroupBoxSystem.Controls.Add(Me.Button61)
        Me.GroupBoxSystem.Controls.Add(Me.Button58)
        Me.GroupBoxSystem.Controls.Add(Me.Button59)
        Me.GroupBoxSystem.Controls.Add(Me.Button55)
        Me.GroupBoxSystem.Controls.Add(Me.Button56)
        Me.GroupBoxSystem.Controls.Add(Me.Button52)
        Me.GroupBoxSystem.Controls.Add(Me.Button53)
        Me.GroupBoxSystem.Controls.Add(Me.Button54)
        Me.GroupBoxSystem.Controls.Add(Me.Button49)
        Me.GroupBoxSystem.Controls.Add(Me.Button50)
        Me.GroupBoxSystem.Controls.Add(Me.Button51)
        Me.GroupBoxSystem.Controls.Add(Me.Button43)
        Me.GroupBoxSystem.Controls.Add(Me.Button46)
        Me.GroupBoxSystem.Controls.Add(Me.Button47)
        Me.GroupBoxSystem.Controls.Add(Me.Button40)
        Me.GroupBoxSystem.Controls.Add(Me.Button42)
        Me.GroupBoxSystem.Controls.Add(Me.Panel48)
        Me.GroupBoxSystem.Controls.Add(Me.Panel27)
        Me.GroupBoxSystem.Controls.Add(Me.Panel22)
        Me.GroupBoxSystem.Controls.Add(Me.Panel17)
        Me.GroupBoxSystem.Controls.Add(Me.Button45)
        Me.GroupBoxSystem.Controls.Add(Me.Label83)
        Me.GroupBoxSystem.Controls.Add(Me.Button48)
        Me.GroupBoxSystem.Controls.Add(Me.Button41)
        Me.GroupBoxSystem.Controls.Add(Me.Button37)
        Me.GroupBoxSystem.Controls.Add(Me.Label26)
        Me.GroupBoxSystem.Controls.Add(Me.Button38)
        Me.GroupBoxSystem.Controls.Add(Me.Button39)
        Me.GroupBoxSystem.Controls.Add(Me.Label81)
        Me.GroupBoxSystem.Controls.Add(Me.Label72)
        Me.GroupBoxSystem.Controls.Add(Me.SysRoute)
        Me.GroupBoxSystem.Controls.Add(Me.Button57)
        Me.GroupBoxSystem.Controls.Add(Me.SysInputChaGainBt)
        Me.GroupBoxSystem.Controls.Add(Me.SysInputChaPeqBt)
        Me.GroupBoxSystem.Controls.Add(Me.Panel37)
        Me.GroupBoxSystem.Controls.Add(Me.Panel20)
        Me.GroupBoxSystem.Controls.Add(Me.Panel34)
        Me.GroupBoxSystem.Controls.Add(Me.Panel25)
        Me.GroupBoxSystem.Controls.Add(Me.GroupBox2)
        Me.GroupBoxSystem.Controls.Add(Me.GroupBox3)
        Me.GroupBoxSystem.Location = New System.Drawing.Point(2, 90)
        Me.GroupBoxSystem.Name = "GroupBoxSystem"
        Me.GroupBoxSystem.Size = New System.Drawing.Size(1004, 552)
        Me.GroupBoxSystem.TabIndex = 37
        Me.GroupBoxSystem.TabStop = False
        '
        'PanelTestModeSn
        '
        Me.PanelTestModeSn.Controls.Add(Me.Label702)
        Me.PanelTestModeSn.Controls.Add(Me.BtTestModeSnCancle)
        Me.PanelTestModeSn.Controls.Add(Me.BtTestModeSnOK)
        Me.PanelTestModeSn.Controls.Add(Me.TextBoxTestModeSn)
        Me.PanelTestModeSn.Location = New System.Drawing.Point(392, 189)
        Me.PanelTestModeSn.Name = "PanelTestModeSn"
        Me.PanelTestModeSn.Size = New System.Drawing.Size(220, 175)
        Me.PanelTestModeSn.TabIndex = 326
        Me.PanelTestModeSn.Visible = False
        '
        'Label702
        '
        Me.Label702.AutoSize = True
        Me.Label702.ForeColor = System.Drawing.Color.White
        Me.Label702.Location = New System.Drawing.Point(28, 45)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(143, 12)
        Me.Label702.TabIndex = 74
        Me.Label702.Text = "Please enter passwords:"
        '
        'BtTestModeSnCancle
        '
        Me.BtTestModeSnCancle.BackColor = System.Drawing.SystemColors.Highlight
        Me.BtTestModeSnCancle.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtTestModeSnCancle.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.BtTestModeSnCancle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtTestModeSnCancle.ForeColor = System.Drawing.Color.White
        Me.BtTestModeSnCancle.Location = New System.Drawing.Point(131, 134)
        Me.BtTestModeSnCancle.Name = "BtTestModeSnCancle"
        Me.BtTestModeSnCancle.Size = New System.Drawing.Size(58, 23)
        Me.BtTestModeSnCancle.TabIndex = 73
        Me.BtTestModeSnCancle.Text = "CANCLE"
        Me.BtTestModeSnCancle.UseVisualStyleBackColor = False
        '
        'BtTestModeSnOK
        '
        Me.BtTestModeSnOK.BackColor = System.Drawing.SystemColors.Highlight
        Me.BtTestModeSnOK.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtTestModeSnOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.BtTestModeSnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtTestModeSnOK.ForeColor = System.Drawing.Color.White
        Me.BtTestModeSnOK.Location = New System.Drawing.Point(30, 134)
        Me.BtTestModeSnOK.Name = "BtTestModeSnOK"
        Me.BtTestModeSnOK.Size = New System.Drawing.Size(58, 23)
        Me.BtTestModeSnOK.TabIndex = 69
        Me.BtTestModeSnOK.Text = "OK"
        Me.BtTestModeSnOK.UseVisualStyleBackColor = False
        '
        'TextBoxTestModeSn
        '
        Me.TextBoxTestModeSn.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.TextBoxTestModeSn.ForeColor = System.Drawing.Color.White
        Me.TextBoxTestModeSn.Location = New System.Drawing.Point(30, 80)
        Me.TextBoxTestModeSn.MaxLength = 16
        Me.TextBoxTestModeSn.Name = "TextBoxTestModeSn"
        Me.TextBoxTestModeSn.Size = New System.Drawing.Size(159, 21)
        Me.TextBoxTestModeSn.TabIndex = 67
        Me.TextBoxTestModeSn.UseSystemPasswordChar = True
        '
        'BtTestMode
        '
        Me.BtTestMode.BackColor = System.Drawing.Color.Gray
        Me.BtTestMode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtTestMode.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtTestMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtTestMode.ForeColor = System.Drawing.Color.White
        Me.BtTestMode.Location = New System.Drawing.Point(885, 36)
        Me.BtTestMode.Name = "BtTestMode"
        Me.BtTestMode.Size = New System.Drawing.Size(72, 71)
        Me.BtTestMode.TabIndex = 325
        Me.BtTestMode.Text = "高级模式"
        Me.BtTestMode.UseVisualStyleBackColor = False
        '
        'Label577
        '
        Me.Label577.AutoSize = True
        Me.Label577.ForeColor = System.Drawing.Color.White
        Me.Label577.Location = New System.Drawing.Point(854, 391)
        Me.Label577.Name = "Label577"
        Me.Label577.Size = New System.Drawing.Size(41, 12)
        Me.Label577.TabIndex = 264
        Me.Label577.Text = "Mode："
        Me.Label577.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UsbWiFiSelect
        '
        Me.UsbWiFiSelect.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.UsbWiFiSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UsbWiFiSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UsbWiFiSelect.ForeColor = System.Drawing.Color.White
        Me.UsbWiFiSelect.FormattingEnabled = True
        Me.UsbWiFiSelect.Items.AddRange(New Object() {"USB", "WiFi"})
        Me.UsbWiFiSelect.Location = New System.Drawing.Point(897, 387)
        Me.UsbWiFiSelect.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UsbWiFiSelect.Name = "UsbWiFiSelect"
        Me.UsbWiFiSelect.Size = New System.Drawing.Size(63, 20)
        Me.UsbWiFiSelect.TabIndex = 263
        '
        'WiFiSNText
        '
        Me.WiFiSNText.Location = New System.Drawing.Point(881, 444)
        Me.WiFiSNText.Margin = New System.Windows.Forms.Padding(2)
        Me.WiFiSNText.MaxLength = 16
        Me.WiFiSNText.Name = "WiFiSNText"
        Me.WiFiSNText.Size = New System.Drawing.Size(108, 21)
        Me.WiFiSNText.TabIndex = 262
        Me.WiFiSNText.Text = "88888888"
        '
        'WiFiNameText
        '
        Me.WiFiNameText.Location = New System.Drawing.Point(881, 423)
        Me.WiFiNameText.Margin = New System.Windows.Forms.Padding(2)
        Me.WiFiNameText.MaxLength = 16
        Me.WiFiNameText.Name = "WiFiNameText"
        Me.WiFiNameText.Size = New System.Drawing.Size(108, 21)
        Me.WiFiNameText.TabIndex = 261
        Me.WiFiNameText.Text = "HFSeries"
        '
        'Label575
        '
        Me.Label575.AutoSize = True
        Me.Label575.ForeColor = System.Drawing.Color.White
        Me.Label575.Location = New System.Drawing.Point(823, 445)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(59, 12)
        Me.Label575.TabIndex = 260
        Me.Label575.Text = "Password:"
        Me.Label575.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label576
        '
        Me.Label576.AutoSize = True
        Me.Label576.ForeColor = System.Drawing.Color.White
        Me.Label576.Location = New System.Drawing.Point(817, 428)
        Me.Label576.Name = "Label576"
        Me.Label576.Size = New System.Drawing.Size(65, 12)
        Me.Label576.TabIndex = 259
        Me.Label576.Text = "WiFi Name:"
        Me.Label576.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sysWiFiChangeBt
        '
        Me.sysWiFiChangeBt.BackgroundImage = My.Resources.Resources.PreReset0
        Me.sysWiFiChangeBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysWiFiChangeBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysWiFiChangeBt.FlatAppearance.BorderSize = 0
        Me.sysWiFiChangeBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysWiFiChangeBt.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysWiFiChangeBt.ForeColor = System.Drawing.Color.Black
        Me.sysWiFiChangeBt.Location = New System.Drawing.Point(883, 470)
        Me.sysWiFiChangeBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysWiFiChangeBt.Name = "sysWiFiChangeBt"
        Me.sysWiFiChangeBt.Size = New System.Drawing.Size(100, 23)
        Me.sysWiFiChangeBt.TabIndex = 258
        Me.sysWiFiChangeBt.Text = "WiFi Change"
        Me.sysWiFiChangeBt.UseVisualStyleBackColor = False
        '
        'GroupBox56
        '
        Me.GroupBox56.Controls.Add(Me.sysSetPre16)
        Me.GroupBox56.Controls.Add(Me.sysSetPre13)
        Me.GroupBox56.Controls.Add(Me.sysSetPre14)
        Me.GroupBox56.Controls.Add(Me.sysSetPre15)
        Me.GroupBox56.Controls.Add(Me.sysSetPre7)
        Me.GroupBox56.Controls.Add(Me.sysSetPre8)
        Me.GroupBox56.Controls.Add(Me.sysSetPre9)
        Me.GroupBox56.Controls.Add(Me.sysSetPre10)
        Me.GroupBox56.Controls.Add(Me.sysSetPre11)
        Me.GroupBox56.Controls.Add(Me.sysSetPre12)
        Me.GroupBox56.Controls.Add(Me.sysSetPre5)
        Me.GroupBox56.Controls.Add(Me.sysSetPre6)
        Me.GroupBox56.ForeColor = System.Drawing.Color.White
        Me.GroupBox56.Location = New System.Drawing.Point(138, 416)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(616, 81)
        Me.GroupBox56.TabIndex = 228
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "自定义"
        '
        'sysSetPre16
        '
        Me.sysSetPre16.BackgroundImage = CType(resources.GetObject("sysSetPre16.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre16.ContextMenuStrip = Me.ReNameContextMenuStripPre16
        Me.sysSetPre16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre16.FlatAppearance.BorderSize = 0
        Me.sysSetPre16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre16.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre16.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre16.Location = New System.Drawing.Point(513, 50)
        Me.sysSetPre16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre16.Name = "sysSetPre16"
        Me.sysSetPre16.Size = New System.Drawing.Size(83, 23)
        Me.sysSetPre16.TabIndex = 141
        Me.sysSetPre16.Text = "用户预设12"
        Me.sysSetPre16.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre16
        '
        Me.ReNameContextMenuStripPre16.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre16.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre16.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre16})
        Me.ReNameContextMenuStripPre16.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre16.ShowImageMargin = False
        Me.ReNameContextMenuStripPre16.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre16
        '
        Me.ReNamePre16.ForeColor = System.Drawing.Color.White
        Me.ReNamePre16.Name = "ReNamePre16"
        Me.ReNamePre16.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre16.Text = "重命名"
        '
        'sysSetPre13
        '
        Me.sysSetPre13.BackgroundImage = CType(resources.GetObject("sysSetPre13.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre13.ContextMenuStrip = Me.ReNameContextMenuStripPre13
        Me.sysSetPre13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre13.FlatAppearance.BorderSize = 0
        Me.sysSetPre13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre13.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre13.Location = New System.Drawing.Point(219, 50)
        Me.sysSetPre13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre13.Name = "sysSetPre13"
        Me.sysSetPre13.Size = New System.Drawing.Size(83, 23)
        Me.sysSetPre13.TabIndex = 138
        Me.sysSetPre13.Text = "用户预设9"
        Me.sysSetPre13.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre13
        '
        Me.ReNameContextMenuStripPre13.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre13.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre13.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre13})
        Me.ReNameContextMenuStripPre13.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre13.ShowImageMargin = False
        Me.ReNameContextMenuStripPre13.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre13
        '
        Me.ReNamePre13.ForeColor = System.Drawing.Color.White
        Me.ReNamePre13.Name = "ReNamePre13"
        Me.ReNamePre13.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre13.Text = "重命名"
        '
        'sysSetPre14
        '
        Me.sysSetPre14.BackgroundImage = CType(resources.GetObject("sysSetPre14.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre14.ContextMenuStrip = Me.ReNameContextMenuStripPre14
        Me.sysSetPre14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre14.FlatAppearance.BorderSize = 0
        Me.sysSetPre14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre14.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre14.Location = New System.Drawing.Point(316, 50)
        Me.sysSetPre14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre14.Name = "sysSetPre14"
        Me.sysSetPre14.Size = New System.Drawing.Size(83, 23)
        Me.sysSetPre14.TabIndex = 139
        Me.sysSetPre14.Text = "用户预设10"
        Me.sysSetPre14.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre14
        '
        Me.ReNameContextMenuStripPre14.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre14.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre14.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre14})
        Me.ReNameContextMenuStripPre14.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre14.ShowImageMargin = False
        Me.ReNameContextMenuStripPre14.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre14
        '
        Me.ReNamePre14.ForeColor = System.Drawing.Color.White
        Me.ReNamePre14.Name = "ReNamePre14"
        Me.ReNamePre14.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre14.Text = "重命名"
        '
        'sysSetPre15
        '
        Me.sysSetPre15.BackgroundImage = CType(resources.GetObject("sysSetPre15.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre15.ContextMenuStrip = Me.ReNameContextMenuStripPre15
        Me.sysSetPre15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre15.FlatAppearance.BorderSize = 0
        Me.sysSetPre15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre15.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre15.Location = New System.Drawing.Point(414, 50)
        Me.sysSetPre15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre15.Name = "sysSetPre15"
        Me.sysSetPre15.Size = New System.Drawing.Size(83, 23)
        Me.sysSetPre15.TabIndex = 140
        Me.sysSetPre15.Text = "用户预设11"
        Me.sysSetPre15.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre15
        '
        Me.ReNameContextMenuStripPre15.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre15.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre15.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre15})
        Me.ReNameContextMenuStripPre15.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre15.ShowImageMargin = False
        Me.ReNameContextMenuStripPre15.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre15
        '
        Me.ReNamePre15.ForeColor = System.Drawing.Color.White
        Me.ReNamePre15.Name = "ReNamePre15"
        Me.ReNamePre15.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre15.Text = "重命名"
        '
        'sysSetPre7
        '
        Me.sysSetPre7.BackgroundImage = CType(resources.GetObject("sysSetPre7.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre7.ContextMenuStrip = Me.ReNameContextMenuStripPre7
        Me.sysSetPre7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre7.FlatAppearance.BorderSize = 0
        Me.sysSetPre7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre7.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre7.Location = New System.Drawing.Point(219, 18)
        Me.sysSetPre7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre7.Name = "sysSetPre7"
        Me.sysSetPre7.Size = New System.Drawing.Size(83, 23)
        Me.sysSetPre7.TabIndex = 135
        Me.sysSetPre7.Text = "用户预设3"
        Me.sysSetPre7.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre7
        '
        Me.ReNameContextMenuStripPre7.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre7.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre7})
        Me.ReNameContextMenuStripPre7.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre7.ShowImageMargin = False
        Me.ReNameContextMenuStripPre7.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre7
        '
        Me.ReNamePre7.ForeColor = System.Drawing.Color.White
        Me.ReNamePre7.Name = "ReNamePre7"
        Me.ReNamePre7.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre7.Text = "重命名"
        '
        'sysSetPre8
        '
        Me.sysSetPre8.BackgroundImage = CType(resources.GetObject("sysSetPre8.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre8.ContextMenuStrip = Me.ReNameContextMenuStripPre8
        Me.sysSetPre8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre8.FlatAppearance.BorderSize = 0
        Me.sysSetPre8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre8.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre8.Location = New System.Drawing.Point(316, 18)
        Me.sysSetPre8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre8.Name = "sysSetPre8"
        Me.sysSetPre8.Size = New System.Drawing.Size(83, 23)
        Me.sysSetPre8.TabIndex = 136
        Me.sysSetPre8.Text = "用户预设4"
        Me.sysSetPre8.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre8
        '
        Me.ReNameContextMenuStripPre8.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre8.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre8})
        Me.ReNameContextMenuStripPre8.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre8.ShowImageMargin = False
        Me.ReNameContextMenuStripPre8.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre8
        '
        Me.ReNamePre8.ForeColor = System.Drawing.Color.White
        Me.ReNamePre8.Name = "ReNamePre8"
        Me.ReNamePre8.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre8.Text = "重命名"
        '
        'sysSetPre9
        '
        Me.sysSetPre9.BackgroundImage = CType(resources.GetObject("sysSetPre9.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre9.ContextMenuStrip = Me.ReNameContextMenuStripPre9
        Me.sysSetPre9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre9.FlatAppearance.BorderSize = 0
        Me.sysSetPre9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre9.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre9.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre9.Location = New System.Drawing.Point(414, 18)
        Me.sysSetPre9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre9.Name = "sysSetPre9"
        Me.sysSetPre9.Size = New System.Drawing.Size(83, 23)
        Me.sysSetPre9.TabIndex = 137
        Me.sysSetPre9.Text = "用户预设5"
        Me.sysSetPre9.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre9
        '
        Me.ReNameContextMenuStripPre9.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre9.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre9.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre9})
        Me.ReNameContextMenuStripPre9.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre9.ShowImageMargin = False
        Me.ReNameContextMenuStripPre9.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre9
        '
        Me.ReNamePre9.ForeColor = System.Drawing.Color.White
        Me.ReNamePre9.Name = "ReNamePre9"
        Me.ReNamePre9.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre9.Text = "重命名"
        '
        'sysSetPre10
        '
        Me.sysSetPre10.BackgroundImage = CType(resources.GetObject("sysSetPre10.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre10.ContextMenuStrip = Me.ReNameContextMenuStripPre10
        Me.sysSetPre10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre10.FlatAppearance.BorderSize = 0
        Me.sysSetPre10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre10.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre10.Location = New System.Drawing.Point(513, 17)
        Me.sysSetPre10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre10.Name = "sysSetPre10"
        Me.sysSetPre10.Size = New System.Drawing.Size(83, 23)
        Me.sysSetPre10.TabIndex = 132
        Me.sysSetPre10.Text = "用户预设6"
        Me.sysSetPre10.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre10
        '
        Me.ReNameContextMenuStripPre10.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre10.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre10.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre10})
        Me.ReNameContextMenuStripPre10.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre10.ShowImageMargin = False
        Me.ReNameContextMenuStripPre10.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre10
        '
        Me.ReNamePre10.ForeColor = System.Drawing.Color.White
        Me.ReNamePre10.Name = "ReNamePre10"
        Me.ReNamePre10.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre10.Text = "重命名"
        '
        'sysSetPre11
        '
        Me.sysSetPre11.BackgroundImage = CType(resources.GetObject("sysSetPre11.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre11.ContextMenuStrip = Me.ReNameContextMenuStripPre11
        Me.sysSetPre11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre11.FlatAppearance.BorderSize = 0
        Me.sysSetPre11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre11.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre11.Location = New System.Drawing.Point(21, 50)
        Me.sysSetPre11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre11.Name = "sysSetPre11"
        Me.sysSetPre11.Size = New System.Drawing.Size(83, 23)
        Me.sysSetPre11.TabIndex = 133
        Me.sysSetPre11.Text = "用户预设7"
        Me.sysSetPre11.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre11
        '
        Me.ReNameContextMenuStripPre11.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre11.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre11.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre11})
        Me.ReNameContextMenuStripPre11.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre11.ShowImageMargin = False
        Me.ReNameContextMenuStripPre11.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre11
        '
        Me.ReNamePre11.ForeColor = System.Drawing.Color.White
        Me.ReNamePre11.Name = "ReNamePre11"
    End Sub
End Class
