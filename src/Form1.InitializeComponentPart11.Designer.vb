Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label157.Location = New System.Drawing.Point(147, 260)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(28, 8)
        Me.Label157.TabIndex = 175
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.White
        Me.Label158.Location = New System.Drawing.Point(107, 255)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(43, 17)
        Me.Label158.TabIndex = 174
        Me.Label158.Text = "-27dB"
        Me.Label159.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label159.Location = New System.Drawing.Point(147, 224)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(28, 8)
        Me.Label159.TabIndex = 173
        Me.Label160.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label160.Location = New System.Drawing.Point(147, 200)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(28, 8)
        Me.Label160.TabIndex = 172
        Me.Label161.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label161.Location = New System.Drawing.Point(147, 236)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(28, 8)
        Me.Label161.TabIndex = 171
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.White
        Me.Label162.Location = New System.Drawing.Point(107, 231)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(43, 17)
        Me.Label162.TabIndex = 170
        Me.Label162.Text = "-24dB"
        Me.Label163.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label163.Location = New System.Drawing.Point(147, 212)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(28, 8)
        Me.Label163.TabIndex = 169
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.White
        Me.Label164.Location = New System.Drawing.Point(107, 207)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(43, 17)
        Me.Label164.TabIndex = 168
        Me.Label164.Text = "-21dB"
        Me.Label165.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label165.Location = New System.Drawing.Point(147, 176)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(28, 8)
        Me.Label165.TabIndex = 167
        Me.Label166.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label166.Location = New System.Drawing.Point(147, 188)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(28, 8)
        Me.Label166.TabIndex = 166
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.White
        Me.Label167.Location = New System.Drawing.Point(107, 183)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(43, 17)
        Me.Label167.TabIndex = 165
        Me.Label167.Text = "-18dB"
        Me.Label129.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label129.Location = New System.Drawing.Point(77, 441)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(28, 8)
        Me.Label129.TabIndex = 164
        Me.Label129.Visible = False
        Me.Label130.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label130.Location = New System.Drawing.Point(77, 453)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(28, 8)
        Me.Label130.TabIndex = 163
        Me.Label130.Visible = False
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.White
        Me.Label131.Location = New System.Drawing.Point(52, 448)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(28, 17)
        Me.Label131.TabIndex = 162
        Me.Label131.Text = "SIG"
        Me.Label131.Visible = False
        Me.Label126.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label126.Location = New System.Drawing.Point(77, 417)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(28, 8)
        Me.Label126.TabIndex = 161
        Me.Label126.Visible = False
        Me.Label127.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label127.Location = New System.Drawing.Point(77, 429)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(28, 8)
        Me.Label127.TabIndex = 160
        Me.Label127.Visible = False
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.White
        Me.Label128.Location = New System.Drawing.Point(37, 424)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(43, 17)
        Me.Label128.TabIndex = 159
        Me.Label128.Text = "-48dB"
        Me.Label128.Visible = False
        Me.Label108.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label108.Location = New System.Drawing.Point(77, 393)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(28, 8)
        Me.Label108.TabIndex = 158
        Me.Label108.Visible = False
        Me.Label109.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label109.Location = New System.Drawing.Point(77, 405)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(28, 8)
        Me.Label109.TabIndex = 157
        Me.Label109.Visible = False
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Location = New System.Drawing.Point(37, 400)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(43, 17)
        Me.Label110.TabIndex = 156
        Me.Label110.Text = "-45dB"
        Me.Label110.Visible = False
        Me.Label111.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label111.Location = New System.Drawing.Point(77, 369)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(28, 8)
        Me.Label111.TabIndex = 155
        Me.Label111.Visible = False
        Me.Label112.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label112.Location = New System.Drawing.Point(77, 345)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(28, 8)
        Me.Label112.TabIndex = 154
        Me.Label112.Visible = False
        Me.Label113.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label113.Location = New System.Drawing.Point(77, 381)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(28, 8)
        Me.Label113.TabIndex = 153
        Me.Label113.Visible = False
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Location = New System.Drawing.Point(37, 376)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(43, 17)
        Me.Label114.TabIndex = 152
        Me.Label114.Text = "-42dB"
        Me.Label114.Visible = False
        Me.Label115.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label115.Location = New System.Drawing.Point(77, 357)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(28, 8)
        Me.Label115.TabIndex = 151
        Me.Label115.Visible = False
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Location = New System.Drawing.Point(37, 352)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(43, 17)
        Me.Label116.TabIndex = 150
        Me.Label116.Text = "-39dB"
        Me.Label116.Visible = False
        Me.Label117.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label117.Location = New System.Drawing.Point(77, 321)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(28, 8)
        Me.Label117.TabIndex = 149
        Me.Label117.Visible = False
        Me.Label118.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label118.Location = New System.Drawing.Point(77, 333)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(28, 8)
        Me.Label118.TabIndex = 148
        Me.Label118.Visible = False
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.Location = New System.Drawing.Point(37, 328)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(43, 17)
        Me.Label119.TabIndex = 147
        Me.Label119.Text = "-36dB"
        Me.Label119.Visible = False
        Me.Label120.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label120.Location = New System.Drawing.Point(77, 297)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(28, 8)
        Me.Label120.TabIndex = 146
        Me.Label120.Visible = False
        Me.Label121.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label121.Location = New System.Drawing.Point(77, 273)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(28, 8)
        Me.Label121.TabIndex = 145
        Me.Label121.Visible = False
        Me.Label122.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label122.Location = New System.Drawing.Point(77, 309)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(28, 8)
        Me.Label122.TabIndex = 144
        Me.Label122.Visible = False
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.Location = New System.Drawing.Point(37, 304)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(43, 17)
        Me.Label123.TabIndex = 143
        Me.Label123.Text = "-33dB"
        Me.Label123.Visible = False
        Me.Label124.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label124.Location = New System.Drawing.Point(77, 285)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(28, 8)
        Me.Label124.TabIndex = 142
        Me.Label124.Visible = False
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.Location = New System.Drawing.Point(37, 280)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(43, 17)
        Me.Label125.TabIndex = 141
        Me.Label125.Text = "-30dB"
        Me.Label125.Visible = False
        Me.Label99.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label99.Location = New System.Drawing.Point(77, 248)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(28, 8)
        Me.Label99.TabIndex = 140
        Me.Label99.Visible = False
        Me.Label100.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label100.Location = New System.Drawing.Point(77, 260)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(28, 8)
        Me.Label100.TabIndex = 139
        Me.Label100.Visible = False
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Location = New System.Drawing.Point(37, 255)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(43, 17)
        Me.Label101.TabIndex = 138
        Me.Label101.Text = "-27dB"
        Me.Label101.Visible = False
        Me.Label102.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label102.Location = New System.Drawing.Point(77, 224)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(28, 8)
        Me.Label102.TabIndex = 137
        Me.Label102.Visible = False
        Me.Label103.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label103.Location = New System.Drawing.Point(77, 200)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(28, 8)
        Me.Label103.TabIndex = 136
        Me.Label103.Visible = False
        Me.Label104.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label104.Location = New System.Drawing.Point(77, 236)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(28, 8)
        Me.Label104.TabIndex = 135
        Me.Label104.Visible = False
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.Location = New System.Drawing.Point(37, 231)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(43, 17)
        Me.Label105.TabIndex = 134
        Me.Label105.Text = "-24dB"
        Me.Label105.Visible = False
        Me.Label106.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label106.Location = New System.Drawing.Point(77, 212)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(28, 8)
        Me.Label106.TabIndex = 133
        Me.Label106.Visible = False
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Location = New System.Drawing.Point(37, 207)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(43, 17)
        Me.Label107.TabIndex = 132
        Me.Label107.Text = "-21dB"
        Me.Label107.Visible = False
        Me.Label96.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label96.Location = New System.Drawing.Point(77, 176)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(28, 8)
        Me.Label96.TabIndex = 131
        Me.Label96.Visible = False
        Me.Label97.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label97.Location = New System.Drawing.Point(77, 188)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(28, 8)
        Me.Label97.TabIndex = 130
        Me.Label97.Visible = False
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Location = New System.Drawing.Point(37, 183)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(43, 17)
        Me.Label98.TabIndex = 129
        Me.Label98.Text = "-18dB"
        Me.Label98.Visible = False
        Me.Label486.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label486.Location = New System.Drawing.Point(370, 152)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(28, 8)
        Me.Label486.TabIndex = 128
        Me.Label487.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label487.Location = New System.Drawing.Point(370, 128)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(28, 8)
        Me.Label487.TabIndex = 127
        Me.Label488.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label488.Location = New System.Drawing.Point(370, 104)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(28, 8)
        Me.Label488.TabIndex = 126
        Me.Label489.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label489.Location = New System.Drawing.Point(370, 80)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(28, 8)
        Me.Label489.TabIndex = 125
        Me.Label491.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label491.Location = New System.Drawing.Point(370, 164)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(28, 8)
        Me.Label491.TabIndex = 123
        Me.Label492.AutoSize = True
        Me.Label492.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label492.ForeColor = System.Drawing.Color.White
        Me.Label492.Location = New System.Drawing.Point(330, 159)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(43, 17)
        Me.Label492.TabIndex = 122
        Me.Label492.Text = "-15dB"
        Me.Label493.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label493.Location = New System.Drawing.Point(370, 140)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(28, 8)
        Me.Label493.TabIndex = 121
        Me.Label494.AutoSize = True
        Me.Label494.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label494.ForeColor = System.Drawing.Color.White
        Me.Label494.Location = New System.Drawing.Point(330, 135)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(43, 17)
        Me.Label494.TabIndex = 120
        Me.Label494.Text = "-12dB"
        Me.Label495.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label495.Location = New System.Drawing.Point(370, 116)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(28, 8)
        Me.Label495.TabIndex = 119
        Me.Label496.AutoSize = True
        Me.Label496.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label496.ForeColor = System.Drawing.Color.White
        Me.Label496.Location = New System.Drawing.Point(337, 111)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(36, 17)
        Me.Label496.TabIndex = 118
        Me.Label496.Text = "-9dB"
        Me.Label497.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label497.Location = New System.Drawing.Point(370, 92)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(28, 8)
        Me.Label497.TabIndex = 117
        Me.Label498.AutoSize = True
        Me.Label498.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label498.ForeColor = System.Drawing.Color.White
        Me.Label498.Location = New System.Drawing.Point(337, 87)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(36, 17)
        Me.Label498.TabIndex = 116
        Me.Label498.Text = "-6dB"
        Me.Label499.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label499.Location = New System.Drawing.Point(370, 68)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(28, 8)
        Me.Label499.TabIndex = 115
        Me.Label500.AutoSize = True
        Me.Label500.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label500.ForeColor = System.Drawing.Color.White
        Me.Label500.Location = New System.Drawing.Point(337, 64)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(36, 17)
        Me.Label500.TabIndex = 114
        Me.Label500.Text = "-3dB"
        Me.Label501.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label501.Location = New System.Drawing.Point(370, 43)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(28, 8)
        Me.Label501.TabIndex = 113
        Me.Label502.AutoSize = True
        Me.Label502.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label502.ForeColor = System.Drawing.Color.White
        Me.Label502.Location = New System.Drawing.Point(338, 38)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(35, 17)
        Me.Label502.TabIndex = 112
        Me.Label502.Text = "CLIP"
        Me.Label61.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label61.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(336, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(80, 14)
        Me.Label61.TabIndex = 110
        Me.Label61.Text = "Input CHC"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label407.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label407.Location = New System.Drawing.Point(258, 152)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(28, 8)
        Me.Label407.TabIndex = 108
        Me.Label408.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label408.Location = New System.Drawing.Point(258, 128)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(28, 8)
        Me.Label408.TabIndex = 107
        Me.Label409.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label409.Location = New System.Drawing.Point(258, 104)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(28, 8)
        Me.Label409.TabIndex = 106
        Me.Label410.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label410.Location = New System.Drawing.Point(258, 80)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(28, 8)
        Me.Label410.TabIndex = 105
        Me.Label412.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label412.Location = New System.Drawing.Point(258, 164)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(28, 8)
        Me.Label412.TabIndex = 103
        Me.Label413.AutoSize = True
        Me.Label413.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label413.ForeColor = System.Drawing.Color.White
        Me.Label413.Location = New System.Drawing.Point(218, 159)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(43, 17)
        Me.Label413.TabIndex = 102
        Me.Label413.Text = "-15dB"
        Me.Label414.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label414.Location = New System.Drawing.Point(258, 140)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(28, 8)
        Me.Label414.TabIndex = 101
        Me.Label415.AutoSize = True
        Me.Label415.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label415.ForeColor = System.Drawing.Color.White
        Me.Label415.Location = New System.Drawing.Point(218, 135)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(43, 17)
        Me.Label415.TabIndex = 100
        Me.Label415.Text = "-12dB"
        Me.Label416.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label416.Location = New System.Drawing.Point(258, 116)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(28, 8)
        Me.Label416.TabIndex = 99
        Me.Label417.AutoSize = True
        Me.Label417.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label417.ForeColor = System.Drawing.Color.White
        Me.Label417.Location = New System.Drawing.Point(225, 111)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(36, 17)
        Me.Label417.TabIndex = 98
        Me.Label417.Text = "-9dB"
        Me.Label418.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label418.Location = New System.Drawing.Point(258, 92)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(28, 8)
        Me.Label418.TabIndex = 97
        Me.Label419.AutoSize = True
        Me.Label419.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label419.ForeColor = System.Drawing.Color.White
        Me.Label419.Location = New System.Drawing.Point(225, 87)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(36, 17)
        Me.Label419.TabIndex = 96
        Me.Label419.Text = "-6dB"
        Me.Label465.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label465.Location = New System.Drawing.Point(258, 68)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(28, 8)
        Me.Label465.TabIndex = 95
        Me.Label466.AutoSize = True
        Me.Label466.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label466.ForeColor = System.Drawing.Color.White
        Me.Label466.Location = New System.Drawing.Point(225, 64)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(36, 17)
        Me.Label466.TabIndex = 94
        Me.Label466.Text = "-3dB"
        Me.Label467.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label467.Location = New System.Drawing.Point(258, 43)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(28, 8)
        Me.Label467.TabIndex = 93
        Me.Label468.AutoSize = True
        Me.Label468.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label468.ForeColor = System.Drawing.Color.White
        Me.Label468.Location = New System.Drawing.Point(226, 38)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(35, 17)
        Me.Label468.TabIndex = 92
        Me.Label468.Text = "CLIP"
        Me.Label390.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label390.Location = New System.Drawing.Point(147, 152)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(28, 8)
        Me.Label390.TabIndex = 91
        Me.Label391.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label391.Location = New System.Drawing.Point(147, 128)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(28, 8)
        Me.Label391.TabIndex = 90
        Me.Label392.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label392.Location = New System.Drawing.Point(147, 104)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(28, 8)
        Me.Label392.TabIndex = 89
        Me.Label393.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label393.Location = New System.Drawing.Point(147, 80)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(28, 8)
        Me.Label393.TabIndex = 88
        Me.Label395.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label395.Location = New System.Drawing.Point(147, 164)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(28, 8)
        Me.Label395.TabIndex = 86
        Me.Label396.AutoSize = True
        Me.Label396.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label396.ForeColor = System.Drawing.Color.White
        Me.Label396.Location = New System.Drawing.Point(107, 159)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(43, 17)
        Me.Label396.TabIndex = 85
        Me.Label396.Text = "-15dB"
        Me.Label397.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label397.Location = New System.Drawing.Point(147, 140)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(28, 8)
        Me.Label397.TabIndex = 84
        Me.Label398.AutoSize = True
        Me.Label398.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label398.ForeColor = System.Drawing.Color.White
        Me.Label398.Location = New System.Drawing.Point(107, 135)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(43, 17)
        Me.Label398.TabIndex = 83
        Me.Label398.Text = "-12dB"
        Me.Label399.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label399.Location = New System.Drawing.Point(147, 116)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(28, 8)
        Me.Label399.TabIndex = 82
        Me.Label400.AutoSize = True
        Me.Label400.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label400.ForeColor = System.Drawing.Color.White
        Me.Label400.Location = New System.Drawing.Point(114, 111)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(36, 17)
        Me.Label400.TabIndex = 81
        Me.Label400.Text = "-9dB"
        Me.Label401.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label401.Location = New System.Drawing.Point(147, 92)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(28, 8)
        Me.Label401.TabIndex = 80
        Me.Label402.AutoSize = True
        Me.Label402.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label402.ForeColor = System.Drawing.Color.White
        Me.Label402.Location = New System.Drawing.Point(114, 87)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(36, 17)
        Me.Label402.TabIndex = 79
        Me.Label402.Text = "-6dB"
        Me.Label403.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label403.Location = New System.Drawing.Point(147, 68)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(28, 8)
        Me.Label403.TabIndex = 78
        Me.Label404.AutoSize = True
        Me.Label404.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label404.ForeColor = System.Drawing.Color.White
        Me.Label404.Location = New System.Drawing.Point(114, 64)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(36, 17)
        Me.Label404.TabIndex = 77
        Me.Label404.Text = "-3dB"
        Me.Label405.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label405.Location = New System.Drawing.Point(147, 43)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(28, 8)
        Me.Label405.TabIndex = 76
        Me.Label406.AutoSize = True
        Me.Label406.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label406.ForeColor = System.Drawing.Color.White
        Me.Label406.Location = New System.Drawing.Point(115, 38)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(35, 17)
        Me.Label406.TabIndex = 75
        Me.Label406.Text = "CLIP"
        Me.Label511.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label511.Location = New System.Drawing.Point(77, 152)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(28, 8)
        Me.Label511.TabIndex = 74
        Me.Label511.Visible = False
        Me.Label510.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label510.Location = New System.Drawing.Point(77, 128)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(28, 8)
        Me.Label510.TabIndex = 73
        Me.Label510.Visible = False
        Me.Label509.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label509.Location = New System.Drawing.Point(77, 104)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(28, 8)
        Me.Label509.TabIndex = 72
        Me.Label509.Visible = False
        Me.Label508.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label508.Location = New System.Drawing.Point(77, 80)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(28, 8)
        Me.Label508.TabIndex = 71
        Me.Label508.Visible = False
        Me.Label388.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label388.Location = New System.Drawing.Point(77, 164)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(28, 8)
        Me.Label388.TabIndex = 45
        Me.Label388.Visible = False
        Me.Label389.AutoSize = True
        Me.Label389.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label389.ForeColor = System.Drawing.Color.White
        Me.Label389.Location = New System.Drawing.Point(37, 159)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(43, 17)
        Me.Label389.TabIndex = 44
        Me.Label389.Text = "-15dB"
        Me.Label389.Visible = False
        Me.Label386.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label386.Location = New System.Drawing.Point(77, 140)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(28, 8)
        Me.Label386.TabIndex = 43
        Me.Label386.Visible = False
        Me.Label387.AutoSize = True
        Me.Label387.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label387.ForeColor = System.Drawing.Color.White
        Me.Label387.Location = New System.Drawing.Point(37, 135)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(43, 17)
        Me.Label387.TabIndex = 42
        Me.Label387.Text = "-12dB"
        Me.Label387.Visible = False
        Me.Label384.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label384.Location = New System.Drawing.Point(77, 116)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(28, 8)
        Me.Label384.TabIndex = 41
        Me.Label384.Visible = False
        Me.Label385.AutoSize = True
        Me.Label385.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label385.ForeColor = System.Drawing.Color.White
        Me.Label385.Location = New System.Drawing.Point(44, 111)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(36, 17)
        Me.Label385.TabIndex = 40
        Me.Label385.Text = "-9dB"
        Me.Label385.Visible = False
        Me.Label382.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label382.Location = New System.Drawing.Point(77, 92)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(28, 8)
        Me.Label382.TabIndex = 39
        Me.Label382.Visible = False
        Me.Label383.AutoSize = True
        Me.Label383.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label383.ForeColor = System.Drawing.Color.White
        Me.Label383.Location = New System.Drawing.Point(44, 87)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(36, 17)
        Me.Label383.TabIndex = 38
        Me.Label383.Text = "-6dB"
        Me.Label383.Visible = False
        Me.Label380.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label380.Location = New System.Drawing.Point(77, 68)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(28, 8)
        Me.Label380.TabIndex = 37
        Me.Label380.Visible = False
        Me.Label381.AutoSize = True
        Me.Label381.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label381.ForeColor = System.Drawing.Color.White
        Me.Label381.Location = New System.Drawing.Point(44, 64)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(36, 17)
        Me.Label381.TabIndex = 36
        Me.Label381.Text = "-3dB"
        Me.Label381.Visible = False
        Me.Label379.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label379.Location = New System.Drawing.Point(77, 43)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(28, 8)
        Me.Label379.TabIndex = 35
        Me.Label379.Visible = False
        Me.Label378.AutoSize = True
        Me.Label378.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label378.ForeColor = System.Drawing.Color.White
        Me.Label378.Location = New System.Drawing.Point(45, 38)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(35, 17)
        Me.Label378.TabIndex = 34
        Me.Label378.Text = "CLIP"
        Me.Label378.Visible = False
        Me.Label371.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label371.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label371.ForeColor = System.Drawing.Color.White
        Me.Label371.Location = New System.Drawing.Point(226, 0)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(80, 14)
        Me.Label371.TabIndex = 32
        Me.Label371.Text = "Input CHB"
        Me.Label371.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label58.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label58.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(116, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(80, 14)
        Me.Label58.TabIndex = 29
        Me.Label58.Text = "Input CHA"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label59.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label59.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(46, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(80, 14)
        Me.Label59.TabIndex = 28
        Me.Label59.Text = "Input CH1"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label59.Visible = False
        Me.TimerV.Interval = 10
        Me.ReNameContextMenuStripPre1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre1})
        Me.ReNameContextMenuStripPre1.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre1.ShowImageMargin = False
        Me.ReNameContextMenuStripPre1.Size = New System.Drawing.Size(88, 26)
        Me.ReNamePre1.ForeColor = System.Drawing.Color.White
        Me.ReNamePre1.Name = "ReNamePre1"
        Me.ReNamePre1.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre1.Text = "重命名"
        Me.ReNameContextMenuStripPre2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre2.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre2})
        Me.ReNameContextMenuStripPre2.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre2.ShowImageMargin = False
        Me.ReNameContextMenuStripPre2.Size = New System.Drawing.Size(88, 26)
        Me.ReNamePre2.ForeColor = System.Drawing.Color.White
        Me.ReNamePre2.Name = "ReNamePre2"
        Me.ReNamePre2.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre2.Text = "重命名"
        Me.ReNameContextMenuStripPre3.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre3.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre3})
        Me.ReNameContextMenuStripPre3.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre3.ShowImageMargin = False
        Me.ReNameContextMenuStripPre3.Size = New System.Drawing.Size(88, 26)
        Me.ReNamePre3.ForeColor = System.Drawing.Color.White
        Me.ReNamePre3.Name = "ReNamePre3"
        Me.ReNamePre3.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre3.Text = "重命名"
        Me.ReNameContextMenuStripPre4.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ReNameContextMenuStripPre4.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ReNameContextMenuStripPre4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReNamePre4})
        Me.ReNameContextMenuStripPre4.Name = "ReNameContextMenuStripPre1"
        Me.ReNameContextMenuStripPre4.ShowImageMargin = False
        Me.ReNameContextMenuStripPre4.Size = New System.Drawing.Size(88, 26)
        Me.ReNamePre4.ForeColor = System.Drawing.Color.White
        Me.ReNamePre4.Name = "ReNamePre4"
        Me.ReNamePre4.Size = New System.Drawing.Size(87, 22)
        Me.ReNamePre4.Text = "重命名"
        Me.TimerForWiFi.Enabled = True
        Me.DeviceInfo.BackColor = System.Drawing.Color.Transparent
        Me.DeviceInfo.ForeColor = System.Drawing.Color.Red
        Me.DeviceInfo.Location = New System.Drawing.Point(832, 30)
        Me.DeviceInfo.Name = "DeviceInfo"
        Me.DeviceInfo.Size = New System.Drawing.Size(168, 30)
        Me.DeviceInfo.TabIndex = 249
        Me.DeviceInfo.Text = "HF3380d/HF2380dV1.00"
        Me.DeviceInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1008, 664)
        Me.Controls.Add(Me.DeviceInfo)
        Me.Controls.Add(Me.BtVumeter)
        Me.Controls.Add(Me.Panel33)
        Me.Controls.Add(Me.BtTest)
        Me.Controls.Add(Me.BtOutputD)
        Me.Controls.Add(Me.BtOutputC)
        Me.Controls.Add(Me.BtOutputB)
        Me.Controls.Add(Me.BtOutputA)
        Me.Controls.Add(Me.BtInputD)
        Me.Controls.Add(Me.BtInputC)
        Me.Controls.Add(Me.BtInputB)
        Me.Controls.Add(Me.BtInputA)
        Me.Controls.Add(Me.BtDelay)
        Me.Controls.Add(Me.BtGain)
        Me.Controls.Add(Me.BtRoute)
        Me.Controls.Add(Me.BtSystemset)
        Me.Controls.Add(Me.BtPanel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBoxMatrix)
        Me.Controls.Add(Me.GroupBoxVumeter)
        Me.Controls.Add(Me.GroupBoxPanel)
        Me.Controls.Add(Me.GroupBoxGain)
        Me.Controls.Add(Me.GroupBoxDelay)
        Me.Controls.Add(Me.GroupBoxEq)
        Me.Controls.Add(Me.GroupBoxTest)
        Me.Controls.Add(Me.GroupBoxSystem)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SWAN HFSeries"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBoxMatrix.ResumeLayout(False)
        Me.GroupBoxMatrix.PerformLayout()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxEq.ResumeLayout(False)
        Me.GroupLimiter.ResumeLayout(False)
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox28.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown133, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxHLP.ResumeLayout(False)
        CType(Me.NumericUpDown134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown135, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.GroupBoxTest.ResumeLayout(False)
        Me.GroupBoxTest.PerformLayout()
        Me.GroupBoxSystem.ResumeLayout(False)
        Me.GroupBoxSystem.PerformLayout()
        Me.PanelTestModeSn.ResumeLayout(False)
        Me.PanelTestModeSn.PerformLayout()
        Me.GroupBox56.ResumeLayout(False)
        Me.ReNameContextMenuStripPre16.ResumeLayout(False)
        Me.ReNameContextMenuStripPre13.ResumeLayout(False)
        Me.ReNameContextMenuStripPre14.ResumeLayout(False)
        Me.ReNameContextMenuStripPre15.ResumeLayout(False)
        Me.ReNameContextMenuStripPre7.ResumeLayout(False)
        Me.ReNameContextMenuStripPre8.ResumeLayout(False)
        Me.ReNameContextMenuStripPre9.ResumeLayout(False)
        Me.ReNameContextMenuStripPre10.ResumeLayout(False)
        Me.ReNameContextMenuStripPre11.ResumeLayout(False)
        Me.ReNameContextMenuStripPre12.ResumeLayout(False)
        Me.ReNameContextMenuStripPre5.ResumeLayout(False)
        Me.ReNameContextMenuStripPre6.ResumeLayout(False)
        Me.GroupBox61.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel48.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.GroupBoxGain.ResumeLayout(False)
        Me.GroupBoxGain.PerformLayout()
        CType(Me.GainVolMaxNumAll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        CType(Me.GainPictureBoxAll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel38.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InputVolMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel36.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.Panel94.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxDelay.ResumeLayout(False)
        Me.GroupBoxDelay.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel31.ResumeLayout(False)
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel32.ResumeLayout(False)
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel35.ResumeLayout(False)
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel29.ResumeLayout(False)
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel28.ResumeLayout(False)
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel26.ResumeLayout(False)
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel24.ResumeLayout(False)
        Me.GroupBox55.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxVumeter.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.TabPageVmeterGroupBoxInput.ResumeLayout(False)
        Me.TabPageVmeterGroupBoxInput.PerformLayout()
        Me.ReNameContextMenuStripPre1.ResumeLayout(False)
        Me.ReNameContextMenuStripPre2.ResumeLayout(False)
        Me.ReNameContextMenuStripPre3.ResumeLayout(False)
        Me.ReNameContextMenuStripPre4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
