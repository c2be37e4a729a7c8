Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Button78.Font = New System.Drawing.Font("宋体", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button78.ForeColor = System.Drawing.Color.Lime
        Me.Button78.Location = New System.Drawing.Point(739, 422)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(90, 90)
        Me.Button78.TabIndex = 141
        Me.Button78.Text = "○○○○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○○○○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○○○○" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○○○○"
        Me.Button78.UseVisualStyleBackColor = False
        Me.Button78.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(808, 334)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 14)
        Me.Label8.TabIndex = 134
        Me.Label8.Text = "Output CHC"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.Cursor = System.Windows.Forms.Cursors.No
        Me.Button12.Enabled = False
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(576, 330)
        Me.Button12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(41, 23)
        Me.Button12.TabIndex = 132
        Me.Button12.Text = "关"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.Cursor = System.Windows.Forms.Cursors.No
        Me.Button13.Enabled = False
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(426, 330)
        Me.Button13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(41, 23)
        Me.Button13.TabIndex = 130
        Me.Button13.Text = "关"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.Cursor = System.Windows.Forms.Cursors.No
        Me.Button14.Enabled = False
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(276, 330)
        Me.Button14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(41, 23)
        Me.Button14.TabIndex = 128
        Me.Button14.Text = "关"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(126, 330)
        Me.Button15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(41, 23)
        Me.Button15.TabIndex = 126
        Me.Button15.Text = "关"
        Me.Button15.UseVisualStyleBackColor = False
        Me.Button15.Visible = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel10.Location = New System.Drawing.Point(134, 340)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(670, 2)
        Me.Panel10.TabIndex = 133
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(808, 258)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 14)
        Me.Label6.TabIndex = 124
        Me.Label6.Text = "Output CHB"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Cursor = System.Windows.Forms.Cursors.No
        Me.Button8.Enabled = False
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(576, 256)
        Me.Button8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(41, 23)
        Me.Button8.TabIndex = 122
        Me.Button8.Text = "关"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.Cursor = System.Windows.Forms.Cursors.No
        Me.Button9.Enabled = False
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(426, 256)
        Me.Button9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(41, 23)
        Me.Button9.TabIndex = 120
        Me.Button9.Text = "关"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Cursor = System.Windows.Forms.Cursors.No
        Me.Button10.Enabled = False
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(276, 256)
        Me.Button10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(41, 23)
        Me.Button10.TabIndex = 118
        Me.Button10.Text = "关"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(126, 256)
        Me.Button11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(41, 23)
        Me.Button11.TabIndex = 116
        Me.Button11.Text = "关"
        Me.Button11.UseVisualStyleBackColor = False
        Me.Button11.Visible = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel9.Location = New System.Drawing.Point(134, 266)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(670, 2)
        Me.Panel9.TabIndex = 123
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(808, 184)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 14)
        Me.Label4.TabIndex = 114
        Me.Label4.Text = "Output CHA"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Cursor = System.Windows.Forms.Cursors.No
        Me.Button4.Enabled = False
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(576, 180)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(41, 23)
        Me.Button4.TabIndex = 112
        Me.Button4.Text = "关"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Cursor = System.Windows.Forms.Cursors.No
        Me.Button5.Enabled = False
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(426, 180)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(41, 23)
        Me.Button5.TabIndex = 110
        Me.Button5.Text = "关"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Cursor = System.Windows.Forms.Cursors.No
        Me.Button6.Enabled = False
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(276, 180)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(41, 23)
        Me.Button6.TabIndex = 108
        Me.Button6.Text = "关"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(126, 180)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(41, 23)
        Me.Button7.TabIndex = 106
        Me.Button7.Text = "关"
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.Visible = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel8.Location = New System.Drawing.Point(134, 190)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(670, 2)
        Me.Panel8.TabIndex = 113
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(808, 108)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 14)
        Me.Label1.TabIndex = 104
        Me.Label1.Text = "Output CH1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(576, 106)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(41, 23)
        Me.Button3.TabIndex = 101
        Me.Button3.Text = "关"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(426, 106)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(41, 23)
        Me.Button2.TabIndex = 99
        Me.Button2.Text = "关"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown21.DecimalPlaces = 1
        Me.NumericUpDown21.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown21.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown21.Location = New System.Drawing.Point(471, 106)
        Me.NumericUpDown21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown21.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown21.TabIndex = 98
        Me.NumericUpDown21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown21.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(276, 106)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(41, 23)
        Me.Button1.TabIndex = 97
        Me.Button1.Text = "关"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'Button0
        '
        Me.Button0.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button0.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button0.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button0.ForeColor = System.Drawing.Color.White
        Me.Button0.Location = New System.Drawing.Point(126, 106)
        Me.Button0.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button0.Name = "Button0"
        Me.Button0.Size = New System.Drawing.Size(41, 23)
        Me.Button0.TabIndex = 95
        Me.Button0.Text = "关"
        Me.Button0.UseVisualStyleBackColor = False
        Me.Button0.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(594, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 14)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Input CHC"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(444, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 14)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Input CHB"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(294, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 14)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Input CHA"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(144, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 14)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Input CH1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel3.Location = New System.Drawing.Point(134, 116)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(670, 2)
        Me.Panel3.TabIndex = 102
        Me.Panel3.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel5.Location = New System.Drawing.Point(180, 84)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(2, 300)
        Me.Panel5.TabIndex = 103
        Me.Panel5.Visible = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel11.Location = New System.Drawing.Point(330, 84)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(2, 300)
        Me.Panel11.TabIndex = 135
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel12.Location = New System.Drawing.Point(480, 84)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(2, 300)
        Me.Panel12.TabIndex = 136
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel13.Location = New System.Drawing.Point(630, 84)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(2, 300)
        Me.Panel13.TabIndex = 137
        '
        'PanelBridgeAB
        '
        Me.PanelBridgeAB.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PanelBridgeAB.Location = New System.Drawing.Point(745, 116)
        Me.PanelBridgeAB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelBridgeAB.Name = "PanelBridgeAB"
        Me.PanelBridgeAB.Size = New System.Drawing.Size(2, 75)
        Me.PanelBridgeAB.TabIndex = 162
        Me.PanelBridgeAB.Visible = False
        '
        'PanelBridgeCD
        '
        Me.PanelBridgeCD.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PanelBridgeCD.Location = New System.Drawing.Point(745, 266)
        Me.PanelBridgeCD.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelBridgeCD.Name = "PanelBridgeCD"
        Me.PanelBridgeCD.Size = New System.Drawing.Size(2, 75)
        Me.PanelBridgeCD.TabIndex = 163
        Me.PanelBridgeCD.Visible = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.DimGray
        Me.Button79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button79.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button79.Font = New System.Drawing.Font("宋体", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button79.ForeColor = System.Drawing.Color.Lime
        Me.Button79.Location = New System.Drawing.Point(494, 422)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(90, 90)
        Me.Button79.TabIndex = 142
        Me.Button79.Text = "○○●○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○○●○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○○●○" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "○○●○"
        Me.Button79.UseVisualStyleBackColor = False
        Me.Button79.Visible = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.DimGray
        Me.Button76.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button76.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button76.Font = New System.Drawing.Font("宋体", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button76.ForeColor = System.Drawing.Color.Lime
        Me.Button76.Location = New System.Drawing.Point(253, 422)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(90, 90)
        Me.Button76.TabIndex = 139
        Me.Button76.Text = "●○○○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "●○○○" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "●○○○" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "●○○○"
        Me.Button76.UseVisualStyleBackColor = False
        Me.Button76.Visible = False
        '
        'BtPanel
        '
        Me.BtPanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtPanel.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtPanel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtPanel.ForeColor = System.Drawing.Color.White
        Me.BtPanel.Location = New System.Drawing.Point(2, 69)
        Me.BtPanel.Name = "BtPanel"
        Me.BtPanel.Size = New System.Drawing.Size(65, 23)
        Me.BtPanel.TabIndex = 19
        Me.BtPanel.Text = "面板"
        Me.BtPanel.UseVisualStyleBackColor = True
        Me.BtPanel.Visible = False
        '
        'BtSystemset
        '
        Me.BtSystemset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtSystemset.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtSystemset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtSystemset.ForeColor = System.Drawing.Color.White
        Me.BtSystemset.Location = New System.Drawing.Point(66, 69)
        Me.BtSystemset.Name = "BtSystemset"
        Me.BtSystemset.Size = New System.Drawing.Size(65, 23)
        Me.BtSystemset.TabIndex = 20
        Me.BtSystemset.Text = "系统设置"
        Me.BtSystemset.UseVisualStyleBackColor = True
        '
        'BtRoute
        '
        Me.BtRoute.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtRoute.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtRoute.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtRoute.ForeColor = System.Drawing.Color.White
        Me.BtRoute.Location = New System.Drawing.Point(130, 69)
        Me.BtRoute.Name = "BtRoute"
        Me.BtRoute.Size = New System.Drawing.Size(65, 23)
        Me.BtRoute.TabIndex = 21
        Me.BtRoute.Text = "路由"
        Me.BtRoute.UseVisualStyleBackColor = True
        '
        'BtGain
        '
        Me.BtGain.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtGain.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtGain.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtGain.ForeColor = System.Drawing.Color.White
        Me.BtGain.Location = New System.Drawing.Point(194, 69)
        Me.BtGain.Name = "BtGain"
        Me.BtGain.Size = New System.Drawing.Size(65, 23)
        Me.BtGain.TabIndex = 22
        Me.BtGain.Text = "增益"
        Me.BtGain.UseVisualStyleBackColor = True
        '
        'BtDelay
        '
        Me.BtDelay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtDelay.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtDelay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtDelay.ForeColor = System.Drawing.Color.White
        Me.BtDelay.Location = New System.Drawing.Point(258, 69)
        Me.BtDelay.Name = "BtDelay"
        Me.BtDelay.Size = New System.Drawing.Size(65, 23)
        Me.BtDelay.TabIndex = 23
        Me.BtDelay.Text = "延时"
        Me.BtDelay.UseVisualStyleBackColor = True
        '
        'BtInputA
        '
        Me.BtInputA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtInputA.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtInputA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtInputA.ForeColor = System.Drawing.Color.White
        Me.BtInputA.Location = New System.Drawing.Point(386, 69)
        Me.BtInputA.Name = "BtInputA"
        Me.BtInputA.Size = New System.Drawing.Size(70, 23)
        Me.BtInputA.TabIndex = 24
        Me.BtInputA.Text = "Input CH1"
        Me.BtInputA.UseVisualStyleBackColor = True
        Me.BtInputA.Visible = False
        '
        'BtInputB
        '
        Me.BtInputB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtInputB.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtInputB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtInputB.ForeColor = System.Drawing.Color.White
        Me.BtInputB.Location = New System.Drawing.Point(455, 69)
        Me.BtInputB.Name = "BtInputB"
        Me.BtInputB.Size = New System.Drawing.Size(70, 23)
        Me.BtInputB.TabIndex = 25
        Me.BtInputB.Text = "Input CHA"
        Me.BtInputB.UseVisualStyleBackColor = True
        '
        'BtInputC
        '
        Me.BtInputC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtInputC.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtInputC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtInputC.ForeColor = System.Drawing.Color.White
        Me.BtInputC.Location = New System.Drawing.Point(524, 69)
        Me.BtInputC.Name = "BtInputC"
        Me.BtInputC.Size = New System.Drawing.Size(70, 23)
        Me.BtInputC.TabIndex = 26
        Me.BtInputC.Text = "Input CHB"
        Me.BtInputC.UseVisualStyleBackColor = True
        '
        'BtInputD
        '
        Me.BtInputD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtInputD.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtInputD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtInputD.ForeColor = System.Drawing.Color.White
        Me.BtInputD.Location = New System.Drawing.Point(593, 69)
        Me.BtInputD.Name = "BtInputD"
        Me.BtInputD.Size = New System.Drawing.Size(70, 23)
        Me.BtInputD.TabIndex = 27
        Me.BtInputD.Text = "Input CHC"
        Me.BtInputD.UseVisualStyleBackColor = True
        '
        'BtOutputA
        '
        Me.BtOutputA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtOutputA.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtOutputA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtOutputA.ForeColor = System.Drawing.Color.White
        Me.BtOutputA.Location = New System.Drawing.Point(662, 69)
        Me.BtOutputA.Name = "BtOutputA"
        Me.BtOutputA.Size = New System.Drawing.Size(75, 23)
        Me.BtOutputA.TabIndex = 28
        Me.BtOutputA.Text = "Output CH1"
        Me.BtOutputA.UseVisualStyleBackColor = True
        Me.BtOutputA.Visible = False
        '
        'BtOutputB
        '
        Me.BtOutputB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtOutputB.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtOutputB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtOutputB.ForeColor = System.Drawing.Color.White
        Me.BtOutputB.Location = New System.Drawing.Point(736, 69)
        Me.BtOutputB.Name = "BtOutputB"
        Me.BtOutputB.Size = New System.Drawing.Size(75, 23)
        Me.BtOutputB.TabIndex = 29
        Me.BtOutputB.Text = "Output CHA"
        Me.BtOutputB.UseVisualStyleBackColor = True
        '
        'BtOutputC
        '
        Me.BtOutputC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtOutputC.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtOutputC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtOutputC.ForeColor = System.Drawing.Color.White
        Me.BtOutputC.Location = New System.Drawing.Point(810, 69)
        Me.BtOutputC.Name = "BtOutputC"
        Me.BtOutputC.Size = New System.Drawing.Size(75, 23)
        Me.BtOutputC.TabIndex = 30
        Me.BtOutputC.Text = "Output CHB"
        Me.BtOutputC.UseVisualStyleBackColor = True
        '
        'BtOutputD
        '
        Me.BtOutputD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtOutputD.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtOutputD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtOutputD.ForeColor = System.Drawing.Color.White
        Me.BtOutputD.Location = New System.Drawing.Point(884, 69)
        Me.BtOutputD.Name = "BtOutputD"
        Me.BtOutputD.Size = New System.Drawing.Size(75, 23)
        Me.BtOutputD.TabIndex = 31
        Me.BtOutputD.Text = "Output CHC"
        Me.BtOutputD.UseVisualStyleBackColor = True
        '
        'BtTest
        '
        Me.BtTest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtTest.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtTest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtTest.ForeColor = System.Drawing.Color.White
        Me.BtTest.Location = New System.Drawing.Point(966, 69)
        Me.BtTest.Name = "BtTest"
        Me.BtTest.Size = New System.Drawing.Size(40, 23)
        Me.BtTest.TabIndex = 32
        Me.BtTest.Text = "Test"
        Me.BtTest.UseVisualStyleBackColor = True
        Me.BtTest.Visible = False
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(775, 36)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(75, 23)
        Me.Button44.TabIndex = 0
        Me.Button44.Text = "BtTest0"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'GroupBoxEq
        '
        Me.GroupBoxEq.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.GroupBoxEq.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBoxEq.Controls.Add(Me.GroupLimiter)
        Me.GroupBoxEq.Controls.Add(Me.GroupBox28)
        Me.GroupBoxEq.Controls.Add(Me.GroupBoxHLP)
        Me.GroupBoxEq.Controls.Add(Me.Panel42)
        Me.GroupBoxEq.Location = New System.Drawing.Point(2, 90)
        Me.GroupBoxEq.Name = "GroupBoxEq"
        Me.GroupBoxEq.Size = New System.Drawing.Size(1004, 552)
        Me.GroupBoxEq.TabIndex = 34
        Me.GroupBoxEq.TabStop = False
        '
        'GroupLimiter
        '
        Me.GroupLimiter.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.GroupLimiter.Controls.Add(Me.NumericUpDown52)
        Me.GroupLimiter.Controls.Add(Me.Label188)
        Me.GroupLimiter.Controls.Add(Me.NumericUpDown51)
        Me.GroupLimiter.Controls.Add(Me.Label187)
        Me.GroupLimiter.Controls.Add(Me.NumericUpDown50)
        Me.GroupLimiter.Controls.Add(Me.Label185)
        Me.GroupLimiter.Controls.Add(Me.Label186)
        Me.GroupLimiter.Location = New System.Drawing.Point(787, 367)
        Me.GroupLimiter.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupLimiter.Name = "GroupLimiter"
        Me.GroupLimiter.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupLimiter.Size = New System.Drawing.Size(97, 180)
        Me.GroupLimiter.TabIndex = 69
        Me.GroupLimiter.TabStop = False
        '
        'NumericUpDown52
        '
        Me.NumericUpDown52.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown52.DecimalPlaces = 1
        Me.NumericUpDown52.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown52.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown52.Location = New System.Drawing.Point(15, 141)
        Me.NumericUpDown52.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown52.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown52.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown52.Name = "NumericUpDown52"
        Me.NumericUpDown52.Size = New System.Drawing.Size(66, 21)
        Me.NumericUpDown52.TabIndex = 67
        Me.NumericUpDown52.Tag = ""
        Me.NumericUpDown52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown52.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.Transparent
        Me.Label188.ForeColor = System.Drawing.Color.White
        Me.Label188.Location = New System.Drawing.Point(2, 122)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(95, 12)
        Me.Label188.TabIndex = 66
        Me.Label188.Text = "释放时间(s)"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown51
        '
        Me.NumericUpDown51.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown51.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown51.Location = New System.Drawing.Point(15, 93)
        Me.NumericUpDown51.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown51.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown51.Name = "NumericUpDown51"
        Me.NumericUpDown51.Size = New System.Drawing.Size(66, 21)
        Me.NumericUpDown51.TabIndex = 65
        Me.NumericUpDown51.Tag = ""
        Me.NumericUpDown51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown51.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.ForeColor = System.Drawing.Color.White
        Me.Label187.Location = New System.Drawing.Point(2, 74)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(95, 12)
        Me.Label187.TabIndex = 64
        Me.Label187.Text = "启动时间(ms)"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown50
        '
        Me.NumericUpDown50.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.NumericUpDown50.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown50.Location = New System.Drawing.Point(15, 46)
        Me.NumericUpDown50.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown50.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown50.Minimum = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown50.Name = "NumericUpDown50"
        Me.NumericUpDown50.Size = New System.Drawing.Size(66, 21)
        Me.NumericUpDown50.TabIndex = 63
        Me.NumericUpDown50.Tag = ""
        Me.NumericUpDown50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown50.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.ForeColor = System.Drawing.Color.White
        Me.Label185.Location = New System.Drawing.Point(2, 28)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(95, 12)
        Me.Label185.TabIndex = 62
        Me.Label185.Text = "门限值(dBu)"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label186.ForeColor = System.Drawing.Color.White
        Me.Label186.Location = New System.Drawing.Point(13, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(68, 20)
        Me.Label186.TabIndex = 28
        Me.Label186.Text = "限幅器"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Label86)
        Me.GroupBox28.Controls.Add(Me.Button104)
        Me.GroupBox28.Controls.Add(Me.Panel41)
        Me.GroupBox28.Controls.Add(Me.Button105)
        Me.GroupBox28.Controls.Add(Me.Label264)
        Me.GroupBox28.Controls.Add(Me.Label265)
        Me.GroupBox28.Controls.Add(Me.Label266)
        Me.GroupBox28.Location = New System.Drawing.Point(263, 367)
        Me.GroupBox28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox28.Size = New System.Drawing.Size(523, 180)
        Me.GroupBox28.TabIndex = 68
        Me.GroupBox28.TabStop = False
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(307, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(102, 20)
        Me.Label86.TabIndex = 52
        Me.Label86.Text = "类型"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button104.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button104.ForeColor = System.Drawing.Color.White
        Me.Button104.Location = New System.Drawing.Point(260, 152)
        Me.Button104.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(110, 23)
        Me.Button104.TabIndex = 22
        Me.Button104.Text = "全部均衡平直"
        Me.Button104.UseVisualStyleBackColor = False
        '
        'Panel41
        '
        Me.Panel41.AutoScroll = True
        Me.Panel41.BackColor = System.Drawing.Color.Transparent
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel41.Controls.Add(Me.ComboBox18)
        Me.Panel41.Controls.Add(Me.ComboBox17)
        Me.Panel41.Controls.Add(Me.ComboBox16)
        Me.Panel41.Controls.Add(Me.ComboBox15)
        Me.Panel41.Controls.Add(Me.ComboBox14)
        Me.Panel41.Controls.Add(Me.ComboBox13)
        Me.Panel41.Controls.Add(Me.ComboBox12)
        Me.Panel41.Controls.Add(Me.ComboBox11)
        Me.Panel41.Controls.Add(Me.ComboBox10)
        Me.Panel41.Controls.Add(Me.ComboBox9)
        Me.Panel41.Controls.Add(Me.ComboBox8)
        Me.Panel41.Controls.Add(Me.ComboBox7)
        Me.Panel41.Controls.Add(Me.ComboBox4)
        Me.Panel41.Controls.Add(Me.ComboBox3)
        Me.Panel41.Controls.Add(Me.ComboBox2)
        Me.Panel41.Controls.Add(Me.ComboBox1)
        Me.Panel41.Controls.Add(Me.CheckBox12)
        Me.Panel41.Controls.Add(Me.CheckBox13)
        Me.Panel41.Controls.Add(Me.Label14)
        Me.Panel41.Controls.Add(Me.NumericUpDown16)
        Me.Panel41.Controls.Add(Me.NumericUpDown17)
        Me.Panel41.Controls.Add(Me.NumericUpDown18)
        Me.Panel41.Controls.Add(Me.CheckBox9)
        Me.Panel41.Controls.Add(Me.CheckBox10)
        Me.Panel41.Controls.Add(Me.Label13)
        Me.Panel41.Controls.Add(Me.NumericUpDown13)
        Me.Panel41.Controls.Add(Me.NumericUpDown14)
        Me.Panel41.Controls.Add(Me.NumericUpDown15)
        Me.Panel41.Controls.Add(Me.CheckBox7)
        Me.Panel41.Controls.Add(Me.CheckBox8)
        Me.Panel41.Controls.Add(Me.Label12)
        Me.Panel41.Controls.Add(Me.NumericUpDown10)
        Me.Panel41.Controls.Add(Me.NumericUpDown11)
        Me.Panel41.Controls.Add(Me.NumericUpDown12)
        Me.Panel41.Controls.Add(Me.CheckBox5)
        Me.Panel41.Controls.Add(Me.CheckBox6)
        Me.Panel41.Controls.Add(Me.Label11)
        Me.Panel41.Controls.Add(Me.NumericUpDown7)
        Me.Panel41.Controls.Add(Me.NumericUpDown8)
        Me.Panel41.Controls.Add(Me.NumericUpDown9)
        Me.Panel41.Controls.Add(Me.CheckBox3)
        Me.Panel41.Controls.Add(Me.CheckBox4)
        Me.Panel41.Controls.Add(Me.Label10)
        Me.Panel41.Controls.Add(Me.NumericUpDown4)
        Me.Panel41.Controls.Add(Me.NumericUpDown5)
        Me.Panel41.Controls.Add(Me.NumericUpDown6)
        Me.Panel41.Controls.Add(Me.CheckBox1)
        Me.Panel41.Controls.Add(Me.CheckBox2)
        Me.Panel41.Controls.Add(Me.Label9)
        Me.Panel41.Controls.Add(Me.NumericUpDown1)
        Me.Panel41.Controls.Add(Me.NumericUpDown2)
        Me.Panel41.Controls.Add(Me.NumericUpDown3)
        Me.Panel41.Controls.Add(Me.CheckBox11)
        Me.Panel41.Controls.Add(Me.CheckBox72)
        Me.Panel41.Controls.Add(Me.CheckBox73)
        Me.Panel41.Controls.Add(Me.CheckBox74)
        Me.Panel41.Controls.Add(Me.CheckBox75)
        Me.Panel41.Controls.Add(Me.CheckBox76)
        Me.Panel41.Controls.Add(Me.CheckBox77)
        Me.Panel41.Controls.Add(Me.CheckBox78)
        Me.Panel41.Controls.Add(Me.CheckBox79)
        Me.Panel41.Controls.Add(Me.CheckBox80)
        Me.Panel41.Controls.Add(Me.CheckBox81)
        Me.Panel41.Controls.Add(Me.CheckBox82)
        Me.Panel41.Controls.Add(Me.CheckBox83)
        Me.Panel41.Controls.Add(Me.CheckBox84)
        Me.Panel41.Controls.Add(Me.CheckBox85)
        Me.Panel41.Controls.Add(Me.CheckBox86)
        Me.Panel41.Controls.Add(Me.CheckBox87)
        Me.Panel41.Controls.Add(Me.CheckBox88)
        Me.Panel41.Controls.Add(Me.CheckBox89)
        Me.Panel41.Controls.Add(Me.CheckBox90)
        Me.Panel41.Controls.Add(Me.Label245)
        Me.Panel41.Controls.Add(Me.Label246)
        Me.Panel41.Controls.Add(Me.Label247)
        Me.Panel41.Controls.Add(Me.Label248)
        Me.Panel41.Controls.Add(Me.Label249)
        Me.Panel41.Controls.Add(Me.Label250)
        Me.Panel41.Controls.Add(Me.Label251)
        Me.Panel41.Controls.Add(Me.Label252)
        Me.Panel41.Controls.Add(Me.Label253)
        Me.Panel41.Controls.Add(Me.Label254)
        Me.Panel41.Controls.Add(Me.NumericUpDown104)
        Me.Panel41.Controls.Add(Me.NumericUpDown105)
        Me.Panel41.Controls.Add(Me.NumericUpDown106)
        Me.Panel41.Controls.Add(Me.NumericUpDown107)
        Me.Panel41.Controls.Add(Me.NumericUpDown108)
        Me.Panel41.Controls.Add(Me.NumericUpDown109)
        Me.Panel41.Controls.Add(Me.NumericUpDown110)
        Me.Panel41.Controls.Add(Me.NumericUpDown111)
        Me.Panel41.Controls.Add(Me.NumericUpDown112)
        Me.Panel41.Controls.Add(Me.NumericUpDown113)
        Me.Panel41.Controls.Add(Me.NumericUpDown114)
        Me.Panel41.Controls.Add(Me.NumericUpDown115)
        Me.Panel41.Controls.Add(Me.NumericUpDown116)
        Me.Panel41.Controls.Add(Me.NumericUpDown117)
        Me.Panel41.Controls.Add(Me.NumericUpDown118)
        Me.Panel41.Controls.Add(Me.NumericUpDown119)
        Me.Panel41.Controls.Add(Me.NumericUpDown120)
        Me.Panel41.Controls.Add(Me.NumericUpDown121)
        Me.Panel41.Controls.Add(Me.NumericUpDown122)
        Me.Panel41.Controls.Add(Me.NumericUpDown123)
        Me.Panel41.Controls.Add(Me.NumericUpDown124)
        Me.Panel41.Controls.Add(Me.NumericUpDown125)
        Me.Panel41.Controls.Add(Me.NumericUpDown126)
        Me.Panel41.Controls.Add(Me.NumericUpDown127)
        Me.Panel41.Controls.Add(Me.NumericUpDown128)
        Me.Panel41.Controls.Add(Me.NumericUpDown129)
        Me.Panel41.Controls.Add(Me.NumericUpDown130)
        Me.Panel41.Controls.Add(Me.NumericUpDown131)
        Me.Panel41.Controls.Add(Me.NumericUpDown132)
        Me.Panel41.Controls.Add(Me.NumericUpDown133)
        Me.Panel41.Location = New System.Drawing.Point(11, 29)
        Me.Panel41.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(496, 110)
        Me.Panel41.TabIndex = 20
        '
        'ComboBox18
        '
        Me.ComboBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox18.ForeColor = System.Drawing.Color.White
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox18.Location = New System.Drawing.Point(294, 319)
        Me.ComboBox18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox18.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox18.TabIndex = 160
        '
        'ComboBox17
        '
        Me.ComboBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox17.ForeColor = System.Drawing.Color.White
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox17.Location = New System.Drawing.Point(294, 298)
        Me.ComboBox17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox17.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox17.TabIndex = 159
        '
        'ComboBox16
        '
        Me.ComboBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox16.ForeColor = System.Drawing.Color.White
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox16.Location = New System.Drawing.Point(294, 277)
        Me.ComboBox16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox16.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox16.TabIndex = 158
        '
        'ComboBox15
        '
        Me.ComboBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox15.ForeColor = System.Drawing.Color.White
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox15.Location = New System.Drawing.Point(294, 256)
        Me.ComboBox15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox15.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox15.TabIndex = 157
        '
        'ComboBox14
        '
        Me.ComboBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox14.ForeColor = System.Drawing.Color.White
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox14.Location = New System.Drawing.Point(294, 235)
        Me.ComboBox14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox14.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox14.TabIndex = 156
        '
        'ComboBox13
        '
        Me.ComboBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox13.ForeColor = System.Drawing.Color.White
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox13.Location = New System.Drawing.Point(294, 214)
        Me.ComboBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox13.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox13.TabIndex = 155
        '
        'ComboBox12
        '
        Me.ComboBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox12.ForeColor = System.Drawing.Color.White
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox12.Location = New System.Drawing.Point(294, 193)
        Me.ComboBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox12.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox12.TabIndex = 154
        '
        'ComboBox11
        '
        Me.ComboBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox11.ForeColor = System.Drawing.Color.White
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox11.Location = New System.Drawing.Point(294, 172)
        Me.ComboBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox11.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox11.TabIndex = 153
        '
        'ComboBox10
        '
        Me.ComboBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox10.ForeColor = System.Drawing.Color.White
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox10.Location = New System.Drawing.Point(294, 151)
        Me.ComboBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox10.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox10.TabIndex = 152
        '
        'ComboBox9
        '
        Me.ComboBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox9.ForeColor = System.Drawing.Color.White
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox9.Location = New System.Drawing.Point(294, 130)
        Me.ComboBox9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox9.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox9.TabIndex = 151
        '
        'ComboBox8
        '
        Me.ComboBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox8.ForeColor = System.Drawing.Color.White
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox8.Location = New System.Drawing.Point(294, 109)
        Me.ComboBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox8.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox8.TabIndex = 150
        '
        'ComboBox7
        '
        Me.ComboBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox7.ForeColor = System.Drawing.Color.White
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox7.Location = New System.Drawing.Point(294, 88)
        Me.ComboBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox7.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox7.TabIndex = 149
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox4.ForeColor = System.Drawing.Color.White
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
        Me.ComboBox4.Location = New System.Drawing.Point(294, 67)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox4.Size = New System.Drawing.Size(104, 20)
        Me.ComboBox4.TabIndex = 148
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox3.ForeColor = System.Drawing.Color.White
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"PEQ", "Low Shelf", "High Shelf", "All Pass", "Band Pass", "Notch", "VariQ LowPass", "VariQ HighPass"})
    End Sub
End Class
