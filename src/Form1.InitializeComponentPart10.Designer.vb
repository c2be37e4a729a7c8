Partial Public Class Form1


    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Me.Label551.TabIndex = 45
        Me.Label551.Visible = False
        '
        'Label552
        '
        Me.Label552.AutoSize = True
        Me.Label552.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label552.ForeColor = System.Drawing.Color.White
        Me.Label552.Location = New System.Drawing.Point(37, 159)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(43, 17)
        Me.Label552.TabIndex = 44
        Me.Label552.Text = "-15dB"
        Me.Label552.Visible = False
        '
        'Label553
        '
        Me.Label553.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label553.Location = New System.Drawing.Point(77, 140)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(28, 8)
        Me.Label553.TabIndex = 43
        Me.Label553.Visible = False
        '
        'Label554
        '
        Me.Label554.AutoSize = True
        Me.Label554.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label554.ForeColor = System.Drawing.Color.White
        Me.Label554.Location = New System.Drawing.Point(37, 135)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(43, 17)
        Me.Label554.TabIndex = 42
        Me.Label554.Text = "-12dB"
        Me.Label554.Visible = False
        '
        'Label555
        '
        Me.Label555.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label555.Location = New System.Drawing.Point(77, 116)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(28, 8)
        Me.Label555.TabIndex = 41
        Me.Label555.Visible = False
        '
        'Label556
        '
        Me.Label556.AutoSize = True
        Me.Label556.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label556.ForeColor = System.Drawing.Color.White
        Me.Label556.Location = New System.Drawing.Point(44, 111)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(36, 17)
        Me.Label556.TabIndex = 40
        Me.Label556.Text = "-9dB"
        Me.Label556.Visible = False
        '
        'Label557
        '
        Me.Label557.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label557.Location = New System.Drawing.Point(77, 92)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(28, 8)
        Me.Label557.TabIndex = 39
        Me.Label557.Visible = False
        '
        'Label558
        '
        Me.Label558.AutoSize = True
        Me.Label558.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label558.ForeColor = System.Drawing.Color.White
        Me.Label558.Location = New System.Drawing.Point(44, 87)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(36, 17)
        Me.Label558.TabIndex = 38
        Me.Label558.Text = "-6dB"
        Me.Label558.Visible = False
        '
        'Label559
        '
        Me.Label559.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label559.Location = New System.Drawing.Point(77, 68)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(28, 8)
        Me.Label559.TabIndex = 37
        Me.Label559.Visible = False
        '
        'Label560
        '
        Me.Label560.AutoSize = True
        Me.Label560.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label560.ForeColor = System.Drawing.Color.White
        Me.Label560.Location = New System.Drawing.Point(44, 64)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(36, 17)
        Me.Label560.TabIndex = 36
        Me.Label560.Text = "-3dB"
        Me.Label560.Visible = False
        '
        'Label561
        '
        Me.Label561.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label561.Location = New System.Drawing.Point(77, 43)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(28, 8)
        Me.Label561.TabIndex = 35
        Me.Label561.Visible = False
        '
        'Label562
        '
        Me.Label562.AutoSize = True
        Me.Label562.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label562.ForeColor = System.Drawing.Color.White
        Me.Label562.Location = New System.Drawing.Point(45, 38)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(35, 17)
        Me.Label562.TabIndex = 34
        Me.Label562.Text = "CLIP"
        Me.Label562.Visible = False
        '
        'Label563
        '
        Me.Label563.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label563.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label563.ForeColor = System.Drawing.Color.White
        Me.Label563.Location = New System.Drawing.Point(219, 0)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(90, 14)
        Me.Label563.TabIndex = 32
        Me.Label563.Text = "Output CHB"
        Me.Label563.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label565
        '
        Me.Label565.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label565.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label565.ForeColor = System.Drawing.Color.White
        Me.Label565.Location = New System.Drawing.Point(109, 0)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(90, 14)
        Me.Label565.TabIndex = 29
        Me.Label565.Text = "Output CHA"
        Me.Label565.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label566
        '
        Me.Label566.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label566.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label566.ForeColor = System.Drawing.Color.White
        Me.Label566.Location = New System.Drawing.Point(39, 0)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(90, 14)
        Me.Label566.TabIndex = 28
        Me.Label566.Text = "Output CH1"
        Me.Label566.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label566.Visible = False
        '
        'TabPageVmeterGroupBoxInput
        '
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label490)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label411)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label570)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label569)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label394)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label507)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label568)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label567)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label208)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label209)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label210)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label211)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label212)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label213)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label214)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label215)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label216)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label217)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label218)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label219)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label220)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label221)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label222)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label223)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label224)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label225)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label226)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label227)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label228)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label229)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label230)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label231)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label232)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label233)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label234)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label235)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label236)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label237)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label238)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label239)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label240)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label241)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label242)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label243)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label168)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label169)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label170)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label171)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label172)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label173)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label174)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label175)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label176)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label177)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label178)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label179)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label180)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label181)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label182)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label183)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label184)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label189)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label190)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label191)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label192)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label193)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label194)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label195)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label196)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label197)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label198)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label199)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label200)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label201)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label202)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label203)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label204)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label205)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label206)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label207)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label132)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label133)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label134)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label135)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label136)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label137)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label138)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label139)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label140)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label141)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label142)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label143)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label144)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label145)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label146)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label147)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label148)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label149)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label150)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label151)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label152)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label153)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label154)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label155)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label156)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label157)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label158)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label159)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label160)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label161)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label162)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label163)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label164)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label165)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label166)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label167)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label129)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label130)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label131)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label126)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label127)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label128)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label108)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label109)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label110)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label111)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label112)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label113)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label114)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label115)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label116)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label117)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label118)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label119)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label120)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label121)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label122)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label123)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label124)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label125)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label99)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label100)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label101)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label102)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label103)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label104)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label105)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label106)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label107)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label96)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label97)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label98)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label486)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label487)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label488)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label489)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label491)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label492)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label493)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label494)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label495)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label496)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label497)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label498)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label499)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label500)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label501)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label502)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label61)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label407)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label408)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label409)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label410)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label412)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label413)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label414)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label415)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label416)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label417)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label418)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label419)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label465)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label466)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label467)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label468)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label390)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label391)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label392)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label393)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label395)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label396)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label397)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label398)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label399)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label400)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label401)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label402)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label403)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label404)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label405)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label406)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label511)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label510)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label509)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label508)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label388)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label389)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label386)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label387)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label384)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label385)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label382)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label383)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label380)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label381)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label379)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label378)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label371)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label58)
        Me.TabPageVmeterGroupBoxInput.Controls.Add(Me.Label59)
        Me.TabPageVmeterGroupBoxInput.Location = New System.Drawing.Point(5, 30)
        Me.TabPageVmeterGroupBoxInput.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageVmeterGroupBoxInput.Name = "TabPageVmeterGroupBoxInput"
        Me.TabPageVmeterGroupBoxInput.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPageVmeterGroupBoxInput.Size = New System.Drawing.Size(488, 492)
        Me.TabPageVmeterGroupBoxInput.TabIndex = 42
        Me.TabPageVmeterGroupBoxInput.TabStop = False
        '
        'Label490
        '
        Me.Label490.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label490.Location = New System.Drawing.Point(370, 56)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(28, 8)
        Me.Label490.TabIndex = 124
        '
        'Label411
        '
        Me.Label411.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label411.Location = New System.Drawing.Point(258, 56)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(28, 8)
        Me.Label411.TabIndex = 104
        '
        'Label570
        '
        Me.Label570.AutoSize = True
        Me.Label570.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label570.ForeColor = System.Drawing.Color.White
        Me.Label570.Location = New System.Drawing.Point(342, 51)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(31, 17)
        Me.Label570.TabIndex = 276
        Me.Label570.Text = "0dB"
        '
        'Label569
        '
        Me.Label569.AutoSize = True
        Me.Label569.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label569.ForeColor = System.Drawing.Color.White
        Me.Label569.Location = New System.Drawing.Point(230, 51)
        Me.Label569.Name = "Label569"
        Me.Label569.Size = New System.Drawing.Size(31, 17)
        Me.Label569.TabIndex = 275
        Me.Label569.Text = "0dB"
        '
        'Label394
        '
        Me.Label394.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label394.Location = New System.Drawing.Point(147, 56)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(28, 8)
        Me.Label394.TabIndex = 87
        '
        'Label507
        '
        Me.Label507.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label507.Location = New System.Drawing.Point(77, 56)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(28, 8)
        Me.Label507.TabIndex = 70
        Me.Label507.Visible = False
        '
        'Label568
        '
        Me.Label568.AutoSize = True
        Me.Label568.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label568.ForeColor = System.Drawing.Color.White
        Me.Label568.Location = New System.Drawing.Point(118, 51)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(31, 17)
        Me.Label568.TabIndex = 274
        Me.Label568.Text = "0dB"
        '
        'Label567
        '
        Me.Label567.AutoSize = True
        Me.Label567.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label567.ForeColor = System.Drawing.Color.White
        Me.Label567.Location = New System.Drawing.Point(49, 51)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(31, 17)
        Me.Label567.TabIndex = 273
        Me.Label567.Text = "0dB"
        Me.Label567.Visible = False
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label208.Location = New System.Drawing.Point(370, 441)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(28, 8)
        Me.Label208.TabIndex = 272
        '
        'Label209
        '
        Me.Label209.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label209.Location = New System.Drawing.Point(370, 453)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(28, 8)
        Me.Label209.TabIndex = 271
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.White
        Me.Label210.Location = New System.Drawing.Point(345, 448)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(28, 17)
        Me.Label210.TabIndex = 270
        Me.Label210.Text = "SIG"
        '
        'Label211
        '
        Me.Label211.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label211.Location = New System.Drawing.Point(370, 417)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(28, 8)
        Me.Label211.TabIndex = 269
        '
        'Label212
        '
        Me.Label212.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label212.Location = New System.Drawing.Point(370, 429)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(28, 8)
        Me.Label212.TabIndex = 268
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.White
        Me.Label213.Location = New System.Drawing.Point(330, 424)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(43, 17)
        Me.Label213.TabIndex = 267
        Me.Label213.Text = "-48dB"
        '
        'Label214
        '
        Me.Label214.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label214.Location = New System.Drawing.Point(370, 393)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(28, 8)
        Me.Label214.TabIndex = 266
        '
        'Label215
        '
        Me.Label215.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label215.Location = New System.Drawing.Point(370, 405)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(28, 8)
        Me.Label215.TabIndex = 265
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label216.ForeColor = System.Drawing.Color.White
        Me.Label216.Location = New System.Drawing.Point(330, 400)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(43, 17)
        Me.Label216.TabIndex = 264
        Me.Label216.Text = "-45dB"
        '
        'Label217
        '
        Me.Label217.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label217.Location = New System.Drawing.Point(370, 369)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(28, 8)
        Me.Label217.TabIndex = 263
        '
        'Label218
        '
        Me.Label218.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label218.Location = New System.Drawing.Point(370, 345)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(28, 8)
        Me.Label218.TabIndex = 262
        '
        'Label219
        '
        Me.Label219.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label219.Location = New System.Drawing.Point(370, 381)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(28, 8)
        Me.Label219.TabIndex = 261
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label220.ForeColor = System.Drawing.Color.White
        Me.Label220.Location = New System.Drawing.Point(330, 376)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(43, 17)
        Me.Label220.TabIndex = 260
        Me.Label220.Text = "-42dB"
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label221.Location = New System.Drawing.Point(370, 357)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(28, 8)
        Me.Label221.TabIndex = 259
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label222.ForeColor = System.Drawing.Color.White
        Me.Label222.Location = New System.Drawing.Point(330, 352)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(43, 17)
        Me.Label222.TabIndex = 258
        Me.Label222.Text = "-39dB"
        '
        'Label223
        '
        Me.Label223.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label223.Location = New System.Drawing.Point(370, 321)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(28, 8)
        Me.Label223.TabIndex = 257
        '
        'Label224
        '
        Me.Label224.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label224.Location = New System.Drawing.Point(370, 333)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(28, 8)
        Me.Label224.TabIndex = 256
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label225.ForeColor = System.Drawing.Color.White
        Me.Label225.Location = New System.Drawing.Point(330, 328)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(43, 17)
        Me.Label225.TabIndex = 255
        Me.Label225.Text = "-36dB"
        '
        'Label226
        '
        Me.Label226.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label226.Location = New System.Drawing.Point(370, 297)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(28, 8)
        Me.Label226.TabIndex = 254
        '
        'Label227
        '
        Me.Label227.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label227.Location = New System.Drawing.Point(370, 273)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(28, 8)
        Me.Label227.TabIndex = 253
        '
        'Label228
        '
        Me.Label228.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label228.Location = New System.Drawing.Point(370, 309)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(28, 8)
        Me.Label228.TabIndex = 252
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label229.ForeColor = System.Drawing.Color.White
        Me.Label229.Location = New System.Drawing.Point(330, 304)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(43, 17)
        Me.Label229.TabIndex = 251
        Me.Label229.Text = "-33dB"
        '
        'Label230
        '
        Me.Label230.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label230.Location = New System.Drawing.Point(370, 285)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(28, 8)
        Me.Label230.TabIndex = 250
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label231.ForeColor = System.Drawing.Color.White
        Me.Label231.Location = New System.Drawing.Point(330, 280)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(43, 17)
        Me.Label231.TabIndex = 249
        Me.Label231.Text = "-30dB"
        '
        'Label232
        '
        Me.Label232.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label232.Location = New System.Drawing.Point(370, 248)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(28, 8)
        Me.Label232.TabIndex = 248
        '
        'Label233
        '
        Me.Label233.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label233.Location = New System.Drawing.Point(370, 260)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(28, 8)
        Me.Label233.TabIndex = 247
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label234.ForeColor = System.Drawing.Color.White
        Me.Label234.Location = New System.Drawing.Point(330, 255)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(43, 17)
        Me.Label234.TabIndex = 246
        Me.Label234.Text = "-27dB"
        '
        'Label235
        '
        Me.Label235.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label235.Location = New System.Drawing.Point(370, 224)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(28, 8)
        Me.Label235.TabIndex = 245
        '
        'Label236
        '
        Me.Label236.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label236.Location = New System.Drawing.Point(370, 200)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(28, 8)
        Me.Label236.TabIndex = 244
        '
        'Label237
        '
        Me.Label237.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label237.Location = New System.Drawing.Point(370, 236)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(28, 8)
        Me.Label237.TabIndex = 243
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label238.ForeColor = System.Drawing.Color.White
        Me.Label238.Location = New System.Drawing.Point(330, 231)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(43, 17)
        Me.Label238.TabIndex = 242
        Me.Label238.Text = "-24dB"
        '
        'Label239
        '
        Me.Label239.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label239.Location = New System.Drawing.Point(370, 212)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(28, 8)
        Me.Label239.TabIndex = 241
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label240.ForeColor = System.Drawing.Color.White
        Me.Label240.Location = New System.Drawing.Point(330, 207)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(43, 17)
        Me.Label240.TabIndex = 240
        Me.Label240.Text = "-21dB"
        '
        'Label241
        '
        Me.Label241.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label241.Location = New System.Drawing.Point(370, 176)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(28, 8)
        Me.Label241.TabIndex = 239
        '
        'Label242
        '
        Me.Label242.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label242.Location = New System.Drawing.Point(370, 188)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(28, 8)
        Me.Label242.TabIndex = 238
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label243.ForeColor = System.Drawing.Color.White
        Me.Label243.Location = New System.Drawing.Point(330, 183)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(43, 17)
        Me.Label243.TabIndex = 237
        Me.Label243.Text = "-18dB"
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label168.Location = New System.Drawing.Point(258, 441)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(28, 8)
        Me.Label168.TabIndex = 236
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label169.Location = New System.Drawing.Point(258, 453)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(28, 8)
        Me.Label169.TabIndex = 235
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.White
        Me.Label170.Location = New System.Drawing.Point(233, 448)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(28, 17)
        Me.Label170.TabIndex = 234
        Me.Label170.Text = "SIG"
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label171.Location = New System.Drawing.Point(258, 417)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(28, 8)
        Me.Label171.TabIndex = 233
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label172.Location = New System.Drawing.Point(258, 429)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(28, 8)
        Me.Label172.TabIndex = 232
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.White
        Me.Label173.Location = New System.Drawing.Point(218, 424)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(43, 17)
        Me.Label173.TabIndex = 231
        Me.Label173.Text = "-48dB"
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label174.Location = New System.Drawing.Point(258, 393)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(28, 8)
        Me.Label174.TabIndex = 230
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label175.Location = New System.Drawing.Point(258, 405)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(28, 8)
        Me.Label175.TabIndex = 229
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.White
        Me.Label176.Location = New System.Drawing.Point(218, 400)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(43, 17)
        Me.Label176.TabIndex = 228
        Me.Label176.Text = "-45dB"
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label177.Location = New System.Drawing.Point(258, 369)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(28, 8)
        Me.Label177.TabIndex = 227
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label178.Location = New System.Drawing.Point(258, 345)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(28, 8)
        Me.Label178.TabIndex = 226
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label179.Location = New System.Drawing.Point(258, 381)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(28, 8)
        Me.Label179.TabIndex = 225
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.White
        Me.Label180.Location = New System.Drawing.Point(218, 376)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(43, 17)
        Me.Label180.TabIndex = 224
        Me.Label180.Text = "-42dB"
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label181.Location = New System.Drawing.Point(258, 357)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(28, 8)
        Me.Label181.TabIndex = 223
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.White
        Me.Label182.Location = New System.Drawing.Point(218, 352)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(43, 17)
        Me.Label182.TabIndex = 222
        Me.Label182.Text = "-39dB"
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label183.Location = New System.Drawing.Point(258, 321)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(28, 8)
        Me.Label183.TabIndex = 221
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label184.Location = New System.Drawing.Point(258, 333)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(28, 8)
        Me.Label184.TabIndex = 220
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.White
        Me.Label189.Location = New System.Drawing.Point(218, 328)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(43, 17)
        Me.Label189.TabIndex = 219
        Me.Label189.Text = "-36dB"
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label190.Location = New System.Drawing.Point(258, 297)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(28, 8)
        Me.Label190.TabIndex = 218
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label191.Location = New System.Drawing.Point(258, 273)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(28, 8)
        Me.Label191.TabIndex = 217
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label192.Location = New System.Drawing.Point(258, 309)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(28, 8)
        Me.Label192.TabIndex = 216
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.White
        Me.Label193.Location = New System.Drawing.Point(218, 304)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(43, 17)
        Me.Label193.TabIndex = 215
        Me.Label193.Text = "-33dB"
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label194.Location = New System.Drawing.Point(258, 285)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(28, 8)
        Me.Label194.TabIndex = 214
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label195.ForeColor = System.Drawing.Color.White
        Me.Label195.Location = New System.Drawing.Point(218, 280)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(43, 17)
        Me.Label195.TabIndex = 213
        Me.Label195.Text = "-30dB"
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label196.Location = New System.Drawing.Point(258, 248)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(28, 8)
        Me.Label196.TabIndex = 212
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label197.Location = New System.Drawing.Point(258, 260)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(28, 8)
        Me.Label197.TabIndex = 211
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.White
        Me.Label198.Location = New System.Drawing.Point(218, 255)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(43, 17)
        Me.Label198.TabIndex = 210
        Me.Label198.Text = "-27dB"
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label199.Location = New System.Drawing.Point(258, 224)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(28, 8)
        Me.Label199.TabIndex = 209
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label200.Location = New System.Drawing.Point(258, 200)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(28, 8)
        Me.Label200.TabIndex = 208
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label201.Location = New System.Drawing.Point(258, 236)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(28, 8)
        Me.Label201.TabIndex = 207
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.White
        Me.Label202.Location = New System.Drawing.Point(218, 231)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(43, 17)
        Me.Label202.TabIndex = 206
        Me.Label202.Text = "-24dB"
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label203.Location = New System.Drawing.Point(258, 212)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(28, 8)
        Me.Label203.TabIndex = 205
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.White
        Me.Label204.Location = New System.Drawing.Point(218, 207)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(43, 17)
        Me.Label204.TabIndex = 204
        Me.Label204.Text = "-21dB"
        '
        'Label205
        '
        Me.Label205.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label205.Location = New System.Drawing.Point(258, 176)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(28, 8)
        Me.Label205.TabIndex = 203
        '
        'Label206
        '
        Me.Label206.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label206.Location = New System.Drawing.Point(258, 188)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(28, 8)
        Me.Label206.TabIndex = 202
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.White
        Me.Label207.Location = New System.Drawing.Point(218, 183)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(43, 17)
        Me.Label207.TabIndex = 201
        Me.Label207.Text = "-18dB"
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label132.Location = New System.Drawing.Point(147, 441)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(28, 8)
        Me.Label132.TabIndex = 200
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label133.Location = New System.Drawing.Point(147, 453)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(28, 8)
        Me.Label133.TabIndex = 199
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.Location = New System.Drawing.Point(122, 448)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(28, 17)
        Me.Label134.TabIndex = 198
        Me.Label134.Text = "SIG"
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label135.Location = New System.Drawing.Point(147, 417)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(28, 8)
        Me.Label135.TabIndex = 197
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label136.Location = New System.Drawing.Point(147, 429)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(28, 8)
        Me.Label136.TabIndex = 196
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.White
        Me.Label137.Location = New System.Drawing.Point(107, 424)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(43, 17)
        Me.Label137.TabIndex = 195
        Me.Label137.Text = "-48dB"
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label138.Location = New System.Drawing.Point(147, 393)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(28, 8)
        Me.Label138.TabIndex = 194
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label139.Location = New System.Drawing.Point(147, 405)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(28, 8)
        Me.Label139.TabIndex = 193
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.White
        Me.Label140.Location = New System.Drawing.Point(107, 400)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(43, 17)
        Me.Label140.TabIndex = 192
        Me.Label140.Text = "-45dB"
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label141.Location = New System.Drawing.Point(147, 369)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(28, 8)
        Me.Label141.TabIndex = 191
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label142.Location = New System.Drawing.Point(147, 345)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(28, 8)
        Me.Label142.TabIndex = 190
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label143.Location = New System.Drawing.Point(147, 381)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(28, 8)
        Me.Label143.TabIndex = 189
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.White
        Me.Label144.Location = New System.Drawing.Point(107, 376)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(43, 17)
        Me.Label144.TabIndex = 188
        Me.Label144.Text = "-42dB"
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label145.Location = New System.Drawing.Point(147, 357)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(28, 8)
        Me.Label145.TabIndex = 187
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.White
        Me.Label146.Location = New System.Drawing.Point(107, 352)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(43, 17)
        Me.Label146.TabIndex = 186
        Me.Label146.Text = "-39dB"
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label147.Location = New System.Drawing.Point(147, 321)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(28, 8)
        Me.Label147.TabIndex = 185
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label148.Location = New System.Drawing.Point(147, 333)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(28, 8)
        Me.Label148.TabIndex = 184
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.White
        Me.Label149.Location = New System.Drawing.Point(107, 328)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(43, 17)
        Me.Label149.TabIndex = 183
        Me.Label149.Text = "-36dB"
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label150.Location = New System.Drawing.Point(147, 297)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(28, 8)
        Me.Label150.TabIndex = 182
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label151.Location = New System.Drawing.Point(147, 273)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(28, 8)
        Me.Label151.TabIndex = 181
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label152.Location = New System.Drawing.Point(147, 309)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(28, 8)
        Me.Label152.TabIndex = 180
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.Location = New System.Drawing.Point(107, 304)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(43, 17)
        Me.Label153.TabIndex = 179
        Me.Label153.Text = "-33dB"
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label154.Location = New System.Drawing.Point(147, 285)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(28, 8)
        Me.Label154.TabIndex = 178
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.White
        Me.Label155.Location = New System.Drawing.Point(107, 280)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(43, 17)
        Me.Label155.TabIndex = 177
        Me.Label155.Text = "-30dB"
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label156.Location = New System.Drawing.Point(147, 248)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(28, 8)
        Me.Label156.TabIndex = 176
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.SystemColors.ActiveCaption
    End Sub

End Class
