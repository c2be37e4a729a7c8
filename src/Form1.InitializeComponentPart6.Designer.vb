Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ReNamePre11.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre11.Text = "重命名"
        '
        'sysSetPre12
        '
        Me.sysSetPre12.BackgroundImage = CType(resources.GetObject("sysSetPre12.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre12.ContextMenuStrip = Me.ReNameContextMenuStripPre12
        Me.sysSetPre12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre12.FlatAppearance.BorderSize = 0
        Me.sysSetPre12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre12.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre12.Location = New System.Drawing.Point(120, 50)
        Me.sysSetPre12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre12.Name = "sysSetPre12"
        Me.sysSetPre12.Size = New System.Drawing.Size(83, 23)
        Me.sysSetPre12.TabIndex = 134
        Me.sysSetPre12.Text = "用户预设8"
        Me.sysSetPre12.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre12
        '
        Me.ReNameContextMenuStripPre12.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre12.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre12.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre12})
        Me.ReNameContextMenuStripPre12.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre12.ShowImageMargin = False
        Me.ReNameContextMenuStripPre12.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre12
        '
        Me.ReNamePre12.ForeColor = System.Drawing.Color.White
        Me.ReNamePre12.Name = "ReNamePre12"
        Me.ReNamePre12.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre12.Text = "重命名"
        '
        'sysSetPre5
        '
        Me.sysSetPre5.BackgroundImage = CType(resources.GetObject("sysSetPre5.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre5.ContextMenuStrip = Me.ReNameContextMenuStripPre5
        Me.sysSetPre5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre5.FlatAppearance.BorderSize = 0
        Me.sysSetPre5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre5.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre5.Location = New System.Drawing.Point(21, 18)
        Me.sysSetPre5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre5.Name = "sysSetPre5"
        Me.sysSetPre5.Size = New System.Drawing.Size(83, 23)
        Me.sysSetPre5.TabIndex = 130
        Me.sysSetPre5.Text = "用户预设1"
        Me.sysSetPre5.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre5
        '
        Me.ReNameContextMenuStripPre5.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre5.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre5})
        Me.ReNameContextMenuStripPre5.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre5.ShowImageMargin = False
        Me.ReNameContextMenuStripPre5.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre5
        '
        Me.ReNamePre5.ForeColor = System.Drawing.Color.White
        Me.ReNamePre5.Name = "ReNamePre5"
        Me.ReNamePre5.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre5.Text = "重命名"
        '
        'sysSetPre6
        '
        Me.sysSetPre6.BackgroundImage = CType(resources.GetObject("sysSetPre6.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre6.ContextMenuStrip = Me.ReNameContextMenuStripPre6
        Me.sysSetPre6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre6.FlatAppearance.BorderSize = 0
        Me.sysSetPre6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre6.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre6.Location = New System.Drawing.Point(120, 18)
        Me.sysSetPre6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre6.Name = "sysSetPre6"
        Me.sysSetPre6.Size = New System.Drawing.Size(83, 23)
        Me.sysSetPre6.TabIndex = 131
        Me.sysSetPre6.Text = "用户预设2"
        Me.sysSetPre6.UseVisualStyleBackColor = False
        '
        'ReNameContextMenuStripPre6
        '
        Me.ReNameContextMenuStripPre6.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre6.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre6})
        Me.ReNameContextMenuStripPre6.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre6.ShowImageMargin = False
        Me.ReNameContextMenuStripPre6.Size = New System.Drawing.Size(88, 26)
        '
        'ReNamePre6
        '
        Me.ReNamePre6.ForeColor = System.Drawing.Color.White
        Me.ReNamePre6.Name = "ReNamePre6"
        Me.ReNamePre6.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre6.Text = "重命名"
        '
        'PowerBt
        '
        Me.PowerBt.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.PowerBt.BackgroundImage = Global.TelmeMex.My.Resources.Resources.PowerRed
        Me.PowerBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PowerBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PowerBt.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PowerBt.FlatAppearance.BorderSize = 0
        Me.PowerBt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PowerBt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PowerBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PowerBt.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.PowerBt.ForeColor = System.Drawing.Color.Black
        Me.PowerBt.Location = New System.Drawing.Point(759, 429)
        Me.PowerBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PowerBt.Name = "PowerBt"
        Me.PowerBt.Size = New System.Drawing.Size(60, 60)
        Me.PowerBt.TabIndex = 244
        Me.PowerBt.UseVisualStyleBackColor = False
        '
        'sysLockBt
        '
        Me.sysLockBt.BackgroundImage = Global.TelmeMex.My.Resources.Resources.PreReset0
        Me.sysLockBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.sysLockBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysLockBt.FlatAppearance.BorderSize = 0
        Me.sysLockBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysLockBt.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysLockBt.ForeColor = System.Drawing.Color.Black
        Me.sysLockBt.Location = New System.Drawing.Point(44, 435)
        Me.sysLockBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysLockBt.Name = "sysLockBt"
        Me.sysLockBt.Size = New System.Drawing.Size(75, 23)
        Me.sysLockBt.TabIndex = 243
        Me.sysLockBt.Text = "Lock"
        Me.sysLockBt.UseVisualStyleBackColor = False
        '
        'SourceSelect
        '
        Me.SourceSelect.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.SourceSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SourceSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SourceSelect.ForeColor = System.Drawing.Color.White
        Me.SourceSelect.FormattingEnabled = True
        Me.SourceSelect.Items.AddRange(New Object() {"Analog", "Dante"})
        Me.SourceSelect.Location = New System.Drawing.Point(138, 49)
        Me.SourceSelect.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SourceSelect.Name = "SourceSelect"
        Me.SourceSelect.Size = New System.Drawing.Size(63, 20)
        Me.SourceSelect.TabIndex = 242
        Me.SourceSelect.Visible = False
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.ForeColor = System.Drawing.Color.White
        Me.Label244.Location = New System.Drawing.Point(86, 51)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(53, 12)
        Me.Label244.TabIndex = 240
        Me.Label244.Text = "Source："
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label244.Visible = False
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.sysSetPre1)
        Me.GroupBox61.Controls.Add(Me.sysSetPre3)
        Me.GroupBox61.Controls.Add(Me.sysSetPre2)
        Me.GroupBox61.Controls.Add(Me.sysSetPre4)
        Me.GroupBox61.ForeColor = System.Drawing.Color.White
        Me.GroupBox61.Location = New System.Drawing.Point(138, 396)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(616, 53)
        Me.GroupBox61.TabIndex = 239
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "情景模式"
        Me.GroupBox61.Visible = False
        '
        'sysSetPre1
        '
        Me.sysSetPre1.BackgroundImage = Global.TelmeMex.My.Resources.Resources.PreReset0
        Me.sysSetPre1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre1.FlatAppearance.BorderSize = 0
        Me.sysSetPre1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre1.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre1.Location = New System.Drawing.Point(20, 18)
        Me.sysSetPre1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre1.Name = "sysSetPre1"
        Me.sysSetPre1.Size = New System.Drawing.Size(135, 23)
        Me.sysSetPre1.TabIndex = 126
        Me.sysSetPre1.Text = "会议"
        Me.sysSetPre1.UseVisualStyleBackColor = False
        '
        'sysSetPre3
        '
        Me.sysSetPre3.BackgroundImage = CType(resources.GetObject("sysSetPre3.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre3.FlatAppearance.BorderSize = 0
        Me.sysSetPre3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre3.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre3.Location = New System.Drawing.Point(314, 18)
        Me.sysSetPre3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre3.Name = "sysSetPre3"
        Me.sysSetPre3.Size = New System.Drawing.Size(135, 23)
        Me.sysSetPre3.TabIndex = 128
        Me.sysSetPre3.Text = "音乐"
        Me.sysSetPre3.UseVisualStyleBackColor = False
        '
        'sysSetPre2
        '
        Me.sysSetPre2.BackgroundImage = CType(resources.GetObject("sysSetPre2.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre2.FlatAppearance.BorderSize = 0
        Me.sysSetPre2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre2.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre2.Location = New System.Drawing.Point(167, 18)
        Me.sysSetPre2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre2.Name = "sysSetPre2"
        Me.sysSetPre2.Size = New System.Drawing.Size(135, 23)
        Me.sysSetPre2.TabIndex = 127
        Me.sysSetPre2.Text = "商演"
        Me.sysSetPre2.UseVisualStyleBackColor = False
        '
        'sysSetPre4
        '
        Me.sysSetPre4.BackgroundImage = CType(resources.GetObject("sysSetPre4.BackgroundImage"), System.Drawing.Image)
        Me.sysSetPre4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysSetPre4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysSetPre4.FlatAppearance.BorderSize = 0
        Me.sysSetPre4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysSetPre4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysSetPre4.ForeColor = System.Drawing.Color.Black
        Me.sysSetPre4.Location = New System.Drawing.Point(461, 18)
        Me.sysSetPre4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysSetPre4.Name = "sysSetPre4"
        Me.sysSetPre4.Size = New System.Drawing.Size(135, 23)
        Me.sysSetPre4.TabIndex = 129
        Me.sysSetPre4.Text = "KTV"
        Me.sysSetPre4.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button71.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button71.ForeColor = System.Drawing.Color.White
        Me.Button71.Location = New System.Drawing.Point(893, 46)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(75, 23)
        Me.Button71.TabIndex = 238
        Me.Button71.Text = "Output CHC"
        Me.Button71.UseVisualStyleBackColor = False
        Me.Button71.Visible = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button72.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button72.ForeColor = System.Drawing.Color.White
        Me.Button72.Location = New System.Drawing.Point(819, 46)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(75, 23)
        Me.Button72.TabIndex = 237
        Me.Button72.Text = "Output CHB"
        Me.Button72.UseVisualStyleBackColor = False
        Me.Button72.Visible = False
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button73.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button73.ForeColor = System.Drawing.Color.White
        Me.Button73.Location = New System.Drawing.Point(745, 46)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(75, 23)
        Me.Button73.TabIndex = 236
        Me.Button73.Text = "Output CHA"
        Me.Button73.UseVisualStyleBackColor = False
        Me.Button73.Visible = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button74.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button74.ForeColor = System.Drawing.Color.White
        Me.Button74.Location = New System.Drawing.Point(671, 46)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(75, 23)
        Me.Button74.TabIndex = 235
        Me.Button74.Text = "Output CH1"
        Me.Button74.UseVisualStyleBackColor = False
        Me.Button74.Visible = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(578, 51)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(101, 12)
        Me.Label62.TabIndex = 234
        Me.Label62.Text = "Output同步设置："
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label62.Visible = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button70.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button70.ForeColor = System.Drawing.Color.White
        Me.Button70.Location = New System.Drawing.Point(496, 66)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(70, 23)
        Me.Button70.TabIndex = 233
        Me.Button70.Text = "Input CHC"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button69.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button69.ForeColor = System.Drawing.Color.White
        Me.Button69.Location = New System.Drawing.Point(427, 66)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(70, 23)
        Me.Button69.TabIndex = 232
        Me.Button69.Text = "Input CHB"
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button68.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button68.ForeColor = System.Drawing.Color.White
        Me.Button68.Location = New System.Drawing.Point(358, 66)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(70, 23)
        Me.Button68.TabIndex = 231
        Me.Button68.Text = "Input CHA"
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button67.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button67.ForeColor = System.Drawing.Color.White
        Me.Button67.Location = New System.Drawing.Point(358, 66)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(70, 23)
        Me.Button67.TabIndex = 230
        Me.Button67.Text = "Input CH1"
        Me.Button67.UseVisualStyleBackColor = False
        Me.Button67.Visible = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(271, 71)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(95, 12)
        Me.Label60.TabIndex = 229
        Me.Label60.Text = "Input同步设置："
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sysResetBt
        '
        Me.sysResetBt.BackgroundImage = Global.TelmeMex.My.Resources.Resources.PreReset0
        Me.sysResetBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sysResetBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sysResetBt.FlatAppearance.BorderSize = 0
        Me.sysResetBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sysResetBt.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.sysResetBt.ForeColor = System.Drawing.Color.Black
        Me.sysResetBt.Location = New System.Drawing.Point(44, 464)
        Me.sysResetBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.sysResetBt.Name = "sysResetBt"
        Me.sysResetBt.Size = New System.Drawing.Size(75, 23)
        Me.sysResetBt.TabIndex = 227
        Me.sysResetBt.Text = "复位"
        Me.sysResetBt.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = Global.TelmeMex.My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Location = New System.Drawing.Point(38, 312)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(79, 29)
        Me.Panel1.TabIndex = 226
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(79, 29)
        Me.Label15.TabIndex = 55
        Me.Label15.Text = "Input" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHC"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BackgroundImage = Global.TelmeMex.My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Location = New System.Drawing.Point(38, 257)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(79, 29)
        Me.Panel2.TabIndex = 225
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(79, 29)
        Me.Label16.TabIndex = 55
        Me.Label16.Text = "Input" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHB"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BackgroundImage = Global.TelmeMex.My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.Label51)
        Me.Panel4.Location = New System.Drawing.Point(38, 202)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(79, 29)
        Me.Panel4.TabIndex = 224
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(2, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(79, 29)
        Me.Label51.TabIndex = 65
        Me.Label51.Text = "Input" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHA"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.BackgroundImage = Global.TelmeMex.My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel6.Controls.Add(Me.Label52)
        Me.Panel6.Location = New System.Drawing.Point(38, 147)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(79, 29)
        Me.Panel6.TabIndex = 223
        Me.Panel6.Visible = False
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(2, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(79, 29)
        Me.Label52.TabIndex = 55
        Me.Label52.Text = "Input" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CH1"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Black
        Me.Label53.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Red
        Me.Label53.Location = New System.Drawing.Point(38, 326)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(79, 14)
        Me.Label53.TabIndex = 220
        Me.Label53.Text = "AUXoutput"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label53.Visible = False
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Black
        Me.Label55.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Red
        Me.Label55.Location = New System.Drawing.Point(38, 216)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(79, 14)
        Me.Label55.TabIndex = 222
        Me.Label55.Text = "MFoutput"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label55.Visible = False
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Black
        Me.Label56.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Red
        Me.Label56.Location = New System.Drawing.Point(38, 272)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(79, 14)
        Me.Label56.TabIndex = 219
        Me.Label56.Text = "HFoutput"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label56.Visible = False
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Black
        Me.Label57.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Red
        Me.Label57.Location = New System.Drawing.Point(38, 161)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(79, 14)
        Me.Label57.TabIndex = 221
        Me.Label57.Text = "LFoutput"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label57.Visible = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(658, 166)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(75, 20)
        Me.Label18.TabIndex = 218
        Me.Label18.Text = "OUTPUT"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("宋体", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(236, 166)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(75, 20)
        Me.Label17.TabIndex = 217
        Me.Label17.Text = "INPUT"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button62
        '
        Me.Button62.BackgroundImage = CType(resources.GetObject("Button62.BackgroundImage"), System.Drawing.Image)
        Me.Button62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button62.FlatAppearance.BorderSize = 0
        Me.Button62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button62.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button62.ForeColor = System.Drawing.Color.Black
        Me.Button62.Location = New System.Drawing.Point(777, 311)
        Me.Button62.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(71, 29)
        Me.Button62.TabIndex = 214
        Me.Button62.Text = "Limiter"
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackgroundImage = CType(resources.GetObject("Button63.BackgroundImage"), System.Drawing.Image)
        Me.Button63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button63.FlatAppearance.BorderSize = 0
        Me.Button63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button63.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button63.ForeColor = System.Drawing.Color.Black
        Me.Button63.Location = New System.Drawing.Point(704, 311)
        Me.Button63.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(50, 29)
        Me.Button63.TabIndex = 213
        Me.Button63.Text = "PEQ"
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackgroundImage = Global.TelmeMex.My.Resources.Resources.PEQXoverDelayGain0
        Me.Button60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button60.FlatAppearance.BorderSize = 0
        Me.Button60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button60.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button60.ForeColor = System.Drawing.Color.Black
        Me.Button60.Location = New System.Drawing.Point(622, 311)
        Me.Button60.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(57, 29)
        Me.Button60.TabIndex = 212
        Me.Button60.Text = "Delay"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackgroundImage = CType(resources.GetObject("Button61.BackgroundImage"), System.Drawing.Image)
        Me.Button61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button61.FlatAppearance.BorderSize = 0
        Me.Button61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button61.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button61.ForeColor = System.Drawing.Color.Black
        Me.Button61.Location = New System.Drawing.Point(547, 311)
        Me.Button61.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(50, 29)
        Me.Button61.TabIndex = 211
        Me.Button61.Text = "Gain"
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackgroundImage = Global.TelmeMex.My.Resources.Resources.PEQXoverDelayGain0
        Me.Button58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button58.FlatAppearance.BorderSize = 0
        Me.Button58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button58.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button58.ForeColor = System.Drawing.Color.Black
        Me.Button58.Location = New System.Drawing.Point(622, 257)
        Me.Button58.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(57, 29)
        Me.Button58.TabIndex = 210
        Me.Button58.Text = "Delay"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackgroundImage = CType(resources.GetObject("Button59.BackgroundImage"), System.Drawing.Image)
        Me.Button59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button59.FlatAppearance.BorderSize = 0
        Me.Button59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button59.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button59.ForeColor = System.Drawing.Color.Black
        Me.Button59.Location = New System.Drawing.Point(547, 257)
        Me.Button59.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(50, 29)
        Me.Button59.TabIndex = 209
        Me.Button59.Text = "Gain"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackgroundImage = Global.TelmeMex.My.Resources.Resources.PEQXoverDelayGain0
        Me.Button55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button55.FlatAppearance.BorderSize = 0
        Me.Button55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button55.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button55.ForeColor = System.Drawing.Color.Black
        Me.Button55.Location = New System.Drawing.Point(622, 201)
        Me.Button55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(57, 29)
        Me.Button55.TabIndex = 208
        Me.Button55.Text = "Delay"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackgroundImage = CType(resources.GetObject("Button56.BackgroundImage"), System.Drawing.Image)
        Me.Button56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button56.FlatAppearance.BorderSize = 0
        Me.Button56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button56.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button56.ForeColor = System.Drawing.Color.Black
        Me.Button56.Location = New System.Drawing.Point(547, 201)
        Me.Button56.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(50, 29)
        Me.Button56.TabIndex = 207
        Me.Button56.Text = "Gain"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackgroundImage = Global.TelmeMex.My.Resources.Resources.PEQXoverDelayGain0
        Me.Button52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button52.FlatAppearance.BorderSize = 0
        Me.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button52.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button52.ForeColor = System.Drawing.Color.Black
        Me.Button52.Location = New System.Drawing.Point(246, 311)
        Me.Button52.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(57, 29)
        Me.Button52.TabIndex = 206
        Me.Button52.Text = "Delay"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackgroundImage = CType(resources.GetObject("Button53.BackgroundImage"), System.Drawing.Image)
        Me.Button53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button53.FlatAppearance.BorderSize = 0
        Me.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button53.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button53.ForeColor = System.Drawing.Color.Black
        Me.Button53.Location = New System.Drawing.Point(158, 311)
        Me.Button53.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(50, 29)
        Me.Button53.TabIndex = 205
        Me.Button53.Text = "Gain"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackgroundImage = CType(resources.GetObject("Button54.BackgroundImage"), System.Drawing.Image)
        Me.Button54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button54.FlatAppearance.BorderSize = 0
        Me.Button54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button54.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button54.ForeColor = System.Drawing.Color.Black
        Me.Button54.Location = New System.Drawing.Point(338, 311)
        Me.Button54.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(50, 29)
        Me.Button54.TabIndex = 204
        Me.Button54.Text = "PEQ"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackgroundImage = Global.TelmeMex.My.Resources.Resources.PEQXoverDelayGain0
        Me.Button49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button49.FlatAppearance.BorderSize = 0
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button49.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button49.ForeColor = System.Drawing.Color.Black
        Me.Button49.Location = New System.Drawing.Point(246, 257)
        Me.Button49.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(57, 29)
        Me.Button49.TabIndex = 203
        Me.Button49.Text = "Delay"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackgroundImage = CType(resources.GetObject("Button50.BackgroundImage"), System.Drawing.Image)
        Me.Button50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button50.FlatAppearance.BorderSize = 0
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button50.ForeColor = System.Drawing.Color.Black
        Me.Button50.Location = New System.Drawing.Point(158, 257)
        Me.Button50.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(50, 29)
        Me.Button50.TabIndex = 202
        Me.Button50.Text = "Gain"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackgroundImage = CType(resources.GetObject("Button51.BackgroundImage"), System.Drawing.Image)
        Me.Button51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button51.FlatAppearance.BorderSize = 0
        Me.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button51.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button51.ForeColor = System.Drawing.Color.Black
        Me.Button51.Location = New System.Drawing.Point(338, 257)
        Me.Button51.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(50, 29)
        Me.Button51.TabIndex = 201
        Me.Button51.Text = "PEQ"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackgroundImage = Global.TelmeMex.My.Resources.Resources.PEQXoverDelayGain0
        Me.Button43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button43.FlatAppearance.BorderSize = 0
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button43.ForeColor = System.Drawing.Color.Black
        Me.Button43.Location = New System.Drawing.Point(246, 201)
        Me.Button43.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(57, 29)
        Me.Button43.TabIndex = 200
        Me.Button43.Text = "Delay"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackgroundImage = CType(resources.GetObject("Button46.BackgroundImage"), System.Drawing.Image)
        Me.Button46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button46.FlatAppearance.BorderSize = 0
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button46.ForeColor = System.Drawing.Color.Black
        Me.Button46.Location = New System.Drawing.Point(158, 201)
        Me.Button46.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(50, 29)
        Me.Button46.TabIndex = 199
        Me.Button46.Text = "Gain"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackgroundImage = CType(resources.GetObject("Button47.BackgroundImage"), System.Drawing.Image)
        Me.Button47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button47.FlatAppearance.BorderSize = 0
        Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button47.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button47.ForeColor = System.Drawing.Color.Black
        Me.Button47.Location = New System.Drawing.Point(338, 201)
        Me.Button47.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(50, 29)
        Me.Button47.TabIndex = 198
        Me.Button47.Text = "PEQ"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackgroundImage = Global.TelmeMex.My.Resources.Resources.PEQXoverDelayGain0
        Me.Button40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button40.FlatAppearance.BorderSize = 0
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button40.ForeColor = System.Drawing.Color.Black
        Me.Button40.Location = New System.Drawing.Point(622, 147)
        Me.Button40.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(57, 29)
        Me.Button40.TabIndex = 197
        Me.Button40.Text = "Delay"
        Me.Button40.UseVisualStyleBackColor = False
        Me.Button40.Visible = False
        '
        'Button42
        '
        Me.Button42.BackgroundImage = CType(resources.GetObject("Button42.BackgroundImage"), System.Drawing.Image)
        Me.Button42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button42.FlatAppearance.BorderSize = 0
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button42.ForeColor = System.Drawing.Color.Black
        Me.Button42.Location = New System.Drawing.Point(547, 147)
        Me.Button42.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(50, 29)
        Me.Button42.TabIndex = 196
        Me.Button42.Text = "Gain"
        Me.Button42.UseVisualStyleBackColor = False
        Me.Button42.Visible = False
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.Transparent
        Me.Panel48.BackgroundImage = Global.TelmeMex.My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel48.Controls.Add(Me.Label82)
        Me.Panel48.Location = New System.Drawing.Point(885, 312)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(79, 29)
        Me.Panel48.TabIndex = 195
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(2, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(79, 29)
        Me.Label82.TabIndex = 55
        Me.Label82.Text = "Output" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHC"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Transparent
        Me.Panel27.BackgroundImage = Global.TelmeMex.My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel27.Controls.Add(Me.Label80)
        Me.Panel27.Location = New System.Drawing.Point(885, 257)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(79, 29)
        Me.Panel27.TabIndex = 194
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(2, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(79, 29)
        Me.Label80.TabIndex = 55
        Me.Label80.Text = "Output" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHB"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.BackgroundImage = Global.TelmeMex.My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel22.Controls.Add(Me.Label27)
        Me.Panel22.Location = New System.Drawing.Point(885, 202)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(79, 29)
        Me.Panel22.TabIndex = 193
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(79, 29)
        Me.Label27.TabIndex = 65
        Me.Label27.Text = "Output" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHA"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.BackgroundImage = Global.TelmeMex.My.Resources.Resources.HF_MF_LF_AUX_OUTPUT
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.Controls.Add(Me.Label73)
        Me.Panel17.Location = New System.Drawing.Point(885, 147)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(79, 29)
        Me.Panel17.TabIndex = 192
        Me.Panel17.Visible = False
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(2, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(79, 29)
        Me.Label73.TabIndex = 55
        Me.Label73.Text = "Output" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CH1"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button45
        '
        Me.Button45.BackgroundImage = CType(resources.GetObject("Button45.BackgroundImage"), System.Drawing.Image)
        Me.Button45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button45.FlatAppearance.BorderSize = 0
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button45.ForeColor = System.Drawing.Color.Black
        Me.Button45.Location = New System.Drawing.Point(777, 147)
        Me.Button45.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(71, 29)
        Me.Button45.TabIndex = 186
        Me.Button45.Text = "Limiter"
        Me.Button45.UseVisualStyleBackColor = False
        Me.Button45.Visible = False
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Black
        Me.Label83.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Red
        Me.Label83.Location = New System.Drawing.Point(885, 326)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(79, 14)
        Me.Label83.TabIndex = 182
        Me.Label83.Text = "AUXoutput"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label83.Visible = False
        '
        'Button48
        '
        Me.Button48.BackgroundImage = CType(resources.GetObject("Button48.BackgroundImage"), System.Drawing.Image)
        Me.Button48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button48.FlatAppearance.BorderSize = 0
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button48.ForeColor = System.Drawing.Color.Black
        Me.Button48.Location = New System.Drawing.Point(777, 257)
        Me.Button48.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(71, 29)
        Me.Button48.TabIndex = 191
        Me.Button48.Text = "Limiter"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackgroundImage = CType(resources.GetObject("Button41.BackgroundImage"), System.Drawing.Image)
        Me.Button41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button41.FlatAppearance.BorderSize = 0
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button41.ForeColor = System.Drawing.Color.Black
        Me.Button41.Location = New System.Drawing.Point(777, 201)
        Me.Button41.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(71, 29)
        Me.Button41.TabIndex = 190
        Me.Button41.Text = "Limiter"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackgroundImage = CType(resources.GetObject("Button37.BackgroundImage"), System.Drawing.Image)
        Me.Button37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button37.FlatAppearance.BorderSize = 0
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.Black
        Me.Button37.Location = New System.Drawing.Point(704, 257)
        Me.Button37.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(50, 29)
        Me.Button37.TabIndex = 188
        Me.Button37.Text = "PEQ"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Black
        Me.Label26.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Red
        Me.Label26.Location = New System.Drawing.Point(885, 216)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(79, 14)
        Me.Label26.TabIndex = 185
        Me.Label26.Text = "MFoutput"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label26.Visible = False
        '
        'Button38
        '
        Me.Button38.BackgroundImage = CType(resources.GetObject("Button38.BackgroundImage"), System.Drawing.Image)
        Me.Button38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button38.FlatAppearance.BorderSize = 0
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.Black
        Me.Button38.Location = New System.Drawing.Point(704, 147)
        Me.Button38.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(50, 29)
        Me.Button38.TabIndex = 189
        Me.Button38.Text = "PEQ"
        Me.Button38.UseVisualStyleBackColor = False
        Me.Button38.Visible = False
        '
        'Button39
        '
        Me.Button39.BackgroundImage = CType(resources.GetObject("Button39.BackgroundImage"), System.Drawing.Image)
        Me.Button39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button39.FlatAppearance.BorderSize = 0
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button39.ForeColor = System.Drawing.Color.Black
        Me.Button39.Location = New System.Drawing.Point(704, 201)
        Me.Button39.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(50, 29)
        Me.Button39.TabIndex = 187
        Me.Button39.Text = "PEQ"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Black
        Me.Label81.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Red
        Me.Label81.Location = New System.Drawing.Point(885, 272)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(79, 14)
        Me.Label81.TabIndex = 181
        Me.Label81.Text = "HFoutput"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label81.Visible = False
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Black
        Me.Label72.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Red
        Me.Label72.Location = New System.Drawing.Point(885, 161)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(79, 14)
        Me.Label72.TabIndex = 183
        Me.Label72.Text = "LFoutput"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label72.Visible = False
        '
        'SysRoute
        '
        Me.SysRoute.BackColor = System.Drawing.Color.Transparent
        Me.SysRoute.BackgroundImage = Global.TelmeMex.My.Resources.Resources.GainDelay0
        Me.SysRoute.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SysRoute.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SysRoute.FlatAppearance.BorderSize = 0
        Me.SysRoute.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SysRoute.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SysRoute.ForeColor = System.Drawing.Color.Black
        Me.SysRoute.Location = New System.Drawing.Point(436, 195)
        Me.SysRoute.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SysRoute.Name = "SysRoute"
        Me.SysRoute.Size = New System.Drawing.Size(63, 146)
        Me.SysRoute.TabIndex = 177
        Me.SysRoute.Text = "Route"
        Me.SysRoute.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackgroundImage = Global.TelmeMex.My.Resources.Resources.PEQXoverDelayGain0
        Me.Button57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button57.FlatAppearance.BorderSize = 0
        Me.Button57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button57.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button57.ForeColor = System.Drawing.Color.Black
        Me.Button57.Location = New System.Drawing.Point(246, 147)
        Me.Button57.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(57, 29)
        Me.Button57.TabIndex = 176
        Me.Button57.Text = "Delay"
        Me.Button57.UseVisualStyleBackColor = False
        Me.Button57.Visible = False
        '
        'SysInputChaGainBt
        '
        Me.SysInputChaGainBt.BackgroundImage = CType(resources.GetObject("SysInputChaGainBt.BackgroundImage"), System.Drawing.Image)
        Me.SysInputChaGainBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SysInputChaGainBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SysInputChaGainBt.FlatAppearance.BorderSize = 0
        Me.SysInputChaGainBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SysInputChaGainBt.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SysInputChaGainBt.ForeColor = System.Drawing.Color.Black
        Me.SysInputChaGainBt.Location = New System.Drawing.Point(158, 147)
        Me.SysInputChaGainBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SysInputChaGainBt.Name = "SysInputChaGainBt"
        Me.SysInputChaGainBt.Size = New System.Drawing.Size(50, 29)
        Me.SysInputChaGainBt.TabIndex = 175
        Me.SysInputChaGainBt.Text = "Gain"
        Me.SysInputChaGainBt.UseVisualStyleBackColor = False
        Me.SysInputChaGainBt.Visible = False
        '
        'SysInputChaPeqBt
        '
        Me.SysInputChaPeqBt.BackgroundImage = CType(resources.GetObject("SysInputChaPeqBt.BackgroundImage"), System.Drawing.Image)
        Me.SysInputChaPeqBt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SysInputChaPeqBt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SysInputChaPeqBt.FlatAppearance.BorderSize = 0
        Me.SysInputChaPeqBt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SysInputChaPeqBt.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SysInputChaPeqBt.ForeColor = System.Drawing.Color.Black
        Me.SysInputChaPeqBt.Location = New System.Drawing.Point(338, 147)
        Me.SysInputChaPeqBt.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SysInputChaPeqBt.Name = "SysInputChaPeqBt"
        Me.SysInputChaPeqBt.Size = New System.Drawing.Size(50, 29)
        Me.SysInputChaPeqBt.TabIndex = 174
        Me.SysInputChaPeqBt.Text = "PEQ"
        Me.SysInputChaPeqBt.UseVisualStyleBackColor = False
        Me.SysInputChaPeqBt.Visible = False
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel37.Location = New System.Drawing.Point(99, 325)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel37.Name = "Panel37"
    End Sub

End Class
