Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.zSaveFile = New System.Windows.Forms.SaveFileDialog()
        Me.ReNameContextMenuStripPre1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReNamePre1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReNameContextMenuStripPre2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReNamePre2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReNameContextMenuStripPre3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReNamePre3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReNameContextMenuStripPre4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReNamePre4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimerForWiFi = New System.Windows.Forms.Timer(Me.components)
        Me.DeviceInfo = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBoxMatrix.SuspendLayout()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxEq.SuspendLayout()
        Me.GroupLimiter.SuspendLayout()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        Me.Panel41.SuspendLayout()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown133, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxHLP.SuspendLayout()
        CType(Me.NumericUpDown134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown135, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel42.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel33.SuspendLayout()
        Me.GroupBoxTest.SuspendLayout()
        Me.GroupBoxSystem.SuspendLayout()
        Me.PanelTestModeSn.SuspendLayout()
        Me.GroupBox56.SuspendLayout()
        Me.ReNameContextMenuStripPre16.SuspendLayout()
        Me.ReNameContextMenuStripPre13.SuspendLayout()
        Me.ReNameContextMenuStripPre14.SuspendLayout()
        Me.ReNameContextMenuStripPre15.SuspendLayout()
        Me.ReNameContextMenuStripPre7.SuspendLayout()
        Me.ReNameContextMenuStripPre8.SuspendLayout()
        Me.ReNameContextMenuStripPre9.SuspendLayout()
        Me.ReNameContextMenuStripPre10.SuspendLayout()
        Me.ReNameContextMenuStripPre11.SuspendLayout()
        Me.ReNameContextMenuStripPre12.SuspendLayout()
        Me.ReNameContextMenuStripPre5.SuspendLayout()
        Me.ReNameContextMenuStripPre6.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.GroupBoxGain.SuspendLayout()
        CType(Me.GainVolMaxNumAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        Me.Panel39.SuspendLayout()
        CType(Me.GainPictureBoxAll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Panel21.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel38.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Panel23.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.Panel18.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.Panel19.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InputVolMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel36.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.Panel94.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxDelay.SuspendLayout()
        Me.Panel30.SuspendLayout()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel31.SuspendLayout()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel32.SuspendLayout()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel35.SuspendLayout()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel29.SuspendLayout()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel28.SuspendLayout()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel26.SuspendLayout()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel24.SuspendLayout()
        Me.GroupBox55.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxVumeter.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.TabPageVmeterGroupBoxInput.SuspendLayout()
        Me.ReNameContextMenuStripPre1.SuspendLayout()
        Me.ReNameContextMenuStripPre2.SuspendLayout()
        Me.ReNameContextMenuStripPre3.SuspendLayout()
        Me.ReNameContextMenuStripPre4.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = false
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(50, 50, 50)
        Me.MenuStrip1.Font = new System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.SetToolStripMenuItem, Me.DeviceToolStripMenuItem, Me.SpeakerToolStripMenuItem, Me.LanguageToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(1008, 20)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(50, 50, 50)
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.saveToDeviceToolStripTextBox, Me.ToolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.FileToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F),System.Windows.Forms.Keys)
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.FileToolStripMenuItem.Text = "文件(&F)"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(50, 50, 50)
        Me.OpenToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O),System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.OpenToolStripMenuItem.Text = "打开"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(50, 50, 50)
        Me.SaveToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S),System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.SaveToolStripMenuItem.Text = "保存到电脑"
        '
        'saveToDeviceToolStripTextBox
        '
        Me.saveToDeviceToolStripTextBox.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.saveToMcu1, Me.saveToMcu2, Me.saveToMcu3, Me.saveToMcu4, Me.saveToMcu5, Me.saveToMcu6, Me.saveToMcu7, Me.saveToMcu8, Me.saveToMcu9, Me.saveToMcu10, Me.saveToMcu11, Me.saveToMcu12, Me.saveToMcu13, Me.saveToMcu14, Me.saveToMcu15, Me.saveToMcu16})
        Me.saveToDeviceToolStripTextBox.Name = "saveToDeviceToolStripTextBox"
        Me.saveToDeviceToolStripTextBox.Size = New System.Drawing.Size(171, 22)
        Me.saveToDeviceToolStripTextBox.Text = "保存到设备"
        '
        'saveToMcu1
        '
        Me.saveToMcu1.Name = "saveToMcu1"
        Me.saveToMcu1.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu1.Text = "出厂预设1"
        '
        'saveToMcu2
        '
        Me.saveToMcu2.Name = "saveToMcu2"
        Me.saveToMcu2.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu2.Text = "出厂预设2"
        '
        'saveToMcu3
        '
        Me.saveToMcu3.Name = "saveToMcu3"
        Me.saveToMcu3.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu3.Text = "出厂预设3"
        '
        'saveToMcu4
        '
        Me.saveToMcu4.Name = "saveToMcu4"
        Me.saveToMcu4.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu4.Text = "出厂预设4"
        '
        'saveToMcu5
        '
        Me.saveToMcu5.Name = "saveToMcu5"
        Me.saveToMcu5.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu5.Text = "用户预设1"
        '
        'saveToMcu6
        '
        Me.saveToMcu6.Name = "saveToMcu6"
        Me.saveToMcu6.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu6.Text = "用户预设2"
        '
        'saveToMcu7
        '
        Me.saveToMcu7.Name = "saveToMcu7"
        Me.saveToMcu7.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu7.Text = "用户预设3"
        '
        'saveToMcu8
        '
        Me.saveToMcu8.Name = "saveToMcu8"
        Me.saveToMcu8.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu8.Text = "用户预设4"
        '
        'saveToMcu9
        '
        Me.saveToMcu9.Name = "saveToMcu9"
        Me.saveToMcu9.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu9.Text = "用户预设5"
        '
        'saveToMcu10
        '
        Me.saveToMcu10.Name = "saveToMcu10"
        Me.saveToMcu10.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu10.Text = "用户预设6"
        '
        'saveToMcu11
        '
        Me.saveToMcu11.Name = "saveToMcu11"
        Me.saveToMcu11.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu11.Text = "用户预设7"
        '
        'saveToMcu12
        '
        Me.saveToMcu12.Name = "saveToMcu12"
        Me.saveToMcu12.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu12.Text = "用户预设8"
        '
        'saveToMcu13
        '
        Me.saveToMcu13.Name = "saveToMcu13"
        Me.saveToMcu13.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu13.Text = "用户预设9"
        '
        'saveToMcu14
        '
        Me.saveToMcu14.Name = "saveToMcu14"
        Me.saveToMcu14.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu14.Text = "用户预设10"
        '
        'saveToMcu15
        '
        Me.saveToMcu15.Name = "saveToMcu15"
        Me.saveToMcu15.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu15.Text = "用户预设11"
        '
        'saveToMcu16
        '
        Me.saveToMcu16.Name = "saveToMcu16"
        Me.saveToMcu16.Size = New System.Drawing.Size(130, 22)
        Me.saveToMcu16.Text = "用户预设12"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.BackColor = System.Drawing.Color.FromArgb(50, 50, 50)
        Me.ToolStripSeparator2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(168, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(50, 50, 50)
        Me.ExitToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4),System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ExitToolStripMenuItem.Text = "退出"
        '
        'SetToolStripMenuItem
        '
        Me.SetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuSetUSB, Me.MenuSetWiFi})
        Me.SetToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SetToolStripMenuItem.Name = "SetToolStripMenuItem"
        Me.SetToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.SetToolStripMenuItem.Text = "设置(&S)"
        '
        'MenuSetUSB
        '
        Me.MenuSetUSB.BackColor = System.Drawing.Color.Black
        Me.MenuSetUSB.Checked = true
        Me.MenuSetUSB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuSetUSB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MenuSetUSB.Name = "MenuSetUSB"
        Me.MenuSetUSB.Size = New System.Drawing.Size(94, 22)
        Me.MenuSetUSB.Text = "USB"
        '
        'MenuSetWiFi
        '
        Me.MenuSetWiFi.Name = "MenuSetWiFi"
        Me.MenuSetWiFi.Size = New System.Drawing.Size(94, 22)
        Me.MenuSetWiFi.Text = "WiFi"
        '
        'DeviceToolStripMenuItem
        '
        Me.DeviceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Device0, Me.Device1})
        Me.DeviceToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DeviceToolStripMenuItem.Name = "DeviceToolStripMenuItem"
        Me.DeviceToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.DeviceToolStripMenuItem.Text = "设备选择(&D)"
        '
        'Device0
        '
        Me.Device0.BackColor = System.Drawing.Color.Black
        Me.Device0.Checked = true
        Me.Device0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Device0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Device0.Name = "Device0"
        Me.Device0.Size = New System.Drawing.Size(112, 22)
        Me.Device0.Text = "HF3380d"
        '
        'Device1
        '
        Me.Device1.Name = "Device1"
        Me.Device1.Size = New System.Drawing.Size(112, 22)
        Me.Device1.Text = "HF2380d"
        '
        'SpeakerToolStripMenuItem
        '
        Me.SpeakerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HQSeriesToolStripMenuItem, Me.HVSSeriesToolStripMenuItem, Me.PRSeriesToolStripMenuItem, Me.QSeriesToolStripMenuItem, Me.TSeriesToolStripMenuItem, Me.A28ToolStripMenuItem})
        Me.SpeakerToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SpeakerToolStripMenuItem.Name = "SpeakerToolStripMenuItem"
        Me.SpeakerToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.SpeakerToolStripMenuItem.Text = "音箱选择(&Y)"
        '
        'HQSeriesToolStripMenuItem
        '
        Me.HQSeriesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HQ2ToolStripMenuItem, Me.HQ3ToolStripMenuItem})
        Me.HQSeriesToolStripMenuItem.Name = "HQSeriesToolStripMenuItem"
        Me.HQSeriesToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.HQSeriesToolStripMenuItem.Text = "HQ系列"
        Me.HQSeriesToolStripMenuItem.Visible = false
        '
        'HQ2ToolStripMenuItem
        '
        Me.HQ2ToolStripMenuItem.Name = "HQ2ToolStripMenuItem"
        Me.HQ2ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.HQ2ToolStripMenuItem.Text = "HQ2"
        '
        'HQ3ToolStripMenuItem
        '
        Me.HQ3ToolStripMenuItem.Name = "HQ3ToolStripMenuItem"
        Me.HQ3ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.HQ3ToolStripMenuItem.Text = "HQ3"
        '
        'HVSSeriesToolStripMenuItem
        '
        Me.HVSSeriesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HV15SToolStripMenuItem, Me.HV18SToolStripMenuItem, Me.HV218SToolStripMenuItem})
        Me.HVSSeriesToolStripMenuItem.Name = "HVSSeriesToolStripMenuItem"
        Me.HVSSeriesToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.HVSSeriesToolStripMenuItem.Text = "HVS系列"
        Me.HVSSeriesToolStripMenuItem.Visible = false
        '
        'HV15SToolStripMenuItem
        '
        Me.HV15SToolStripMenuItem.Name = "HV15SToolStripMenuItem"
        Me.HV15SToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.HV15SToolStripMenuItem.Text = "HV15S"
        '
        'HV18SToolStripMenuItem
        '
        Me.HV18SToolStripMenuItem.Name = "HV18SToolStripMenuItem"
        Me.HV18SToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.HV18SToolStripMenuItem.Text = "HV18S"
        '
        'HV218SToolStripMenuItem
        '
        Me.HV218SToolStripMenuItem.Name = "HV218SToolStripMenuItem"
        Me.HV218SToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.HV218SToolStripMenuItem.Text = "HV218S"
        '
        'PRSeriesToolStripMenuItem
        '
        Me.PRSeriesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PR1ToolStripMenuItem, Me.PR1PlusToolStripMenuItem, Me.PR2ToolStripMenuItem, Me.PR3ToolStripMenuItem, Me.PR3MToolStripMenuItem, Me.PR5ToolStripMenuItem, Me.PR5MToolStripMenuItem, Me.PR52ToolStripMenuItem})
        Me.PRSeriesToolStripMenuItem.Name = "PRSeriesToolStripMenuItem"
        Me.PRSeriesToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.PRSeriesToolStripMenuItem.Text = "PR系列"
        Me.PRSeriesToolStripMenuItem.Visible = false
        '
        'PR1ToolStripMenuItem
        '
        Me.PR1ToolStripMenuItem.Name = "PR1ToolStripMenuItem"
        Me.PR1ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.PR1ToolStripMenuItem.Text = "PR1"
        '
        'PR1PlusToolStripMenuItem
        '
        Me.PR1PlusToolStripMenuItem.Name = "PR1PlusToolStripMenuItem"
        Me.PR1PlusToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.PR1PlusToolStripMenuItem.Text = "PR1+"
        '
        'PR2ToolStripMenuItem
        '
        Me.PR2ToolStripMenuItem.Name = "PR2ToolStripMenuItem"
        Me.PR2ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.PR2ToolStripMenuItem.Text = "PR2"
        '
        'PR3ToolStripMenuItem
        '
        Me.PR3ToolStripMenuItem.Name = "PR3ToolStripMenuItem"
        Me.PR3ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.PR3ToolStripMenuItem.Text = "PR3"
        '
        'PR3MToolStripMenuItem
        '
        Me.PR3MToolStripMenuItem.Name = "PR3MToolStripMenuItem"
        Me.PR3MToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.PR3MToolStripMenuItem.Text = "PR3M"
        '
        'PR5ToolStripMenuItem
        '
        Me.PR5ToolStripMenuItem.Name = "PR5ToolStripMenuItem"
        Me.PR5ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.PR5ToolStripMenuItem.Text = "PR5"
        '
        'PR5MToolStripMenuItem
        '
        Me.PR5MToolStripMenuItem.Name = "PR5MToolStripMenuItem"
        Me.PR5MToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.PR5MToolStripMenuItem.Text = "PR5M"
        '
        'PR52ToolStripMenuItem
        '
        Me.PR52ToolStripMenuItem.Name = "PR52ToolStripMenuItem"
        Me.PR52ToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.PR52ToolStripMenuItem.Text = "PR52"
        '
        'QSeriesToolStripMenuItem
        '
        Me.QSeriesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Q10ToolStripMenuItem, Me.Q12ToolStripMenuItem})
        Me.QSeriesToolStripMenuItem.Name = "QSeriesToolStripMenuItem"
        Me.QSeriesToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.QSeriesToolStripMenuItem.Text = "Q系列"
        Me.QSeriesToolStripMenuItem.Visible = false
        '
        'Q10ToolStripMenuItem
        '
        Me.Q10ToolStripMenuItem.Name = "Q10ToolStripMenuItem"
        Me.Q10ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.Q10ToolStripMenuItem.Text = "Q10"
        '
        'Q12ToolStripMenuItem
        '
        Me.Q12ToolStripMenuItem.Name = "Q12ToolStripMenuItem"
        Me.Q12ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.Q12ToolStripMenuItem.Text = "Q12"
        '
        'TSeriesToolStripMenuItem
        '
        Me.TSeriesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.T3AToolStripMenuItem, Me.T3BToolStripMenuItem, Me.T3SToolStripMenuItem, Me.T5ToolStripMenuItem, Me.T6AToolStripMenuItem, Me.T6BToolStripMenuItem, Me.T8AToolStripMenuItem, Me.T8BToolStripMenuItem})
        Me.TSeriesToolStripMenuItem.Name = "TSeriesToolStripMenuItem"
        Me.TSeriesToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.TSeriesToolStripMenuItem.Text = "T系列"
        Me.TSeriesToolStripMenuItem.Visible = false
        '
        'T3AToolStripMenuItem
        '
        Me.T3AToolStripMenuItem.Name = "T3AToolStripMenuItem"
        Me.T3AToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.T3AToolStripMenuItem.Text = "T3A"
        '
        'T3BToolStripMenuItem
        '
        Me.T3BToolStripMenuItem.Name = "T3BToolStripMenuItem"
        Me.T3BToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.T3BToolStripMenuItem.Text = "T3B"
        '
        'T3SToolStripMenuItem
        '
        Me.T3SToolStripMenuItem.Name = "T3SToolStripMenuItem"
        Me.T3SToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.T3SToolStripMenuItem.Text = "T3S"
        '
        'T5ToolStripMenuItem
        '
        Me.T5ToolStripMenuItem.Name = "T5ToolStripMenuItem"
        Me.T5ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.T5ToolStripMenuItem.Text = "T5"
        '
        'T6AToolStripMenuItem
        '
        Me.T6AToolStripMenuItem.Name = "T6AToolStripMenuItem"
        Me.T6AToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.T6AToolStripMenuItem.Text = "T6A"
        '
        'T6BToolStripMenuItem
        '
        Me.T6BToolStripMenuItem.Name = "T6BToolStripMenuItem"
        Me.T6BToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.T6BToolStripMenuItem.Text = "T6B"
        '
        'T8AToolStripMenuItem
        '
        Me.T8AToolStripMenuItem.Name = "T8AToolStripMenuItem"
        Me.T8AToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.T8AToolStripMenuItem.Text = "T8A"
        '
        'T8BToolStripMenuItem
        '
        Me.T8BToolStripMenuItem.Name = "T8BToolStripMenuItem"
        Me.T8BToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.T8BToolStripMenuItem.Text = "T8B"
        '
        'A28ToolStripMenuItem
        '
        Me.A28ToolStripMenuItem.Name = "A28ToolStripMenuItem"
        Me.A28ToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.A28ToolStripMenuItem.Text = "A2.8"
        '
        'LanguageToolStripMenuItem
        '
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LanguageEng, Me.LanguageChn})
        Me.LanguageToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        Me.LanguageToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.LanguageToolStripMenuItem.Text = "语言(&L)"
        '
        'LanguageEng
        '
        Me.LanguageEng.Name = "LanguageEng"
        Me.LanguageEng.Size = New System.Drawing.Size(94, 22)
        Me.LanguageEng.Text = "英文"
        '
        'LanguageChn
        '
        Me.LanguageChn.Checked = true
        Me.LanguageChn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LanguageChn.Name = "LanguageChn"
        Me.LanguageChn.Size = New System.Drawing.Size(94, 22)
        Me.LanguageChn.Text = "中文"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ReadmeToolStripMenuItem})
        Me.HelpToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.HelpToolStripMenuItem.Text = "帮助(&H)"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1),System.Windows.Forms.Keys)
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.AboutToolStripMenuItem.Text = "关于"
        '
        'ReadmeToolStripMenuItem
        '
        Me.ReadmeToolStripMenuItem.Name = "ReadmeToolStripMenuItem"
        Me.ReadmeToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.ReadmeToolStripMenuItem.Text = "使用说明"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(50, 50, 50)
        Me.GroupBox1.Controls.Add(Me.LabelMsg)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(2, 26)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(824, 38)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "连接状态"
        '
        'LabelMsg
        '
        Me.LabelMsg.BackColor = System.Drawing.Color.Transparent
        Me.LabelMsg.ForeColor = System.Drawing.Color.Red
        Me.LabelMsg.Location = New System.Drawing.Point(94, 14)
        Me.LabelMsg.Name = "LabelMsg"
        Me.LabelMsg.Size = New System.Drawing.Size(677, 17)
        Me.LabelMsg.TabIndex = 2
        Me.LabelMsg.Text = "正在搜索设备..."
        Me.LabelMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxMatrix
        '
        Me.GroupBoxMatrix.BackColor = System.Drawing.Color.FromArgb(40, 40, 40)
        Me.GroupBoxMatrix.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBoxMatrix.Controls.Add(Me.Label579)
        Me.GroupBoxMatrix.Controls.Add(Me.Label578)
        Me.GroupBoxMatrix.Controls.Add(Me.Button77)
        Me.GroupBoxMatrix.Controls.Add(Me.Button75)
        Me.GroupBoxMatrix.Controls.Add(Me.ButtonCDbridge)
        Me.GroupBoxMatrix.Controls.Add(Me.ButtonABbridge)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown31)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown27)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown23)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown24)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown28)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown32)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown33)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown29)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown25)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown26)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown30)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown34)
        Me.GroupBoxMatrix.Controls.Add(Me.Label78)
        Me.GroupBoxMatrix.Controls.Add(Me.Label79)
        Me.GroupBoxMatrix.Controls.Add(Me.Label84)
        Me.GroupBoxMatrix.Controls.Add(Me.Label85)
        Me.GroupBoxMatrix.Controls.Add(Me.Label74)
        Me.GroupBoxMatrix.Controls.Add(Me.Label75)
        Me.GroupBoxMatrix.Controls.Add(Me.Label76)
        Me.GroupBoxMatrix.Controls.Add(Me.Label77)
        Me.GroupBoxMatrix.Controls.Add(Me.Label67)
        Me.GroupBoxMatrix.Controls.Add(Me.Label69)
        Me.GroupBoxMatrix.Controls.Add(Me.Label70)
        Me.GroupBoxMatrix.Controls.Add(Me.Label71)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown22)
        Me.GroupBoxMatrix.Controls.Add(Me.Label66)
        Me.GroupBoxMatrix.Controls.Add(Me.Label65)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown20)
        Me.GroupBoxMatrix.Controls.Add(Me.Label64)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown19)
        Me.GroupBoxMatrix.Controls.Add(Me.Label63)
        Me.GroupBoxMatrix.Controls.Add(Me.Button80)
        Me.GroupBoxMatrix.Controls.Add(Me.Button78)
        Me.GroupBoxMatrix.Controls.Add(Me.Label8)
        Me.GroupBoxMatrix.Controls.Add(Me.Button12)
        Me.GroupBoxMatrix.Controls.Add(Me.Button13)
        Me.GroupBoxMatrix.Controls.Add(Me.Button14)
        Me.GroupBoxMatrix.Controls.Add(Me.Button15)
        Me.GroupBoxMatrix.Controls.Add(Me.Panel10)
        Me.GroupBoxMatrix.Controls.Add(Me.Label6)
        Me.GroupBoxMatrix.Controls.Add(Me.Button8)
        Me.GroupBoxMatrix.Controls.Add(Me.Button9)
        Me.GroupBoxMatrix.Controls.Add(Me.Button10)
        Me.GroupBoxMatrix.Controls.Add(Me.Button11)
        Me.GroupBoxMatrix.Controls.Add(Me.Panel9)
        Me.GroupBoxMatrix.Controls.Add(Me.Label4)
        Me.GroupBoxMatrix.Controls.Add(Me.Button4)
        Me.GroupBoxMatrix.Controls.Add(Me.Button5)
        Me.GroupBoxMatrix.Controls.Add(Me.Button6)
        Me.GroupBoxMatrix.Controls.Add(Me.Button7)
        Me.GroupBoxMatrix.Controls.Add(Me.Panel8)
        Me.GroupBoxMatrix.Controls.Add(Me.Label1)
        Me.GroupBoxMatrix.Controls.Add(Me.Button3)
        Me.GroupBoxMatrix.Controls.Add(Me.Button2)
        Me.GroupBoxMatrix.Controls.Add(Me.NumericUpDown21)
        Me.GroupBoxMatrix.Controls.Add(Me.Button1)
        Me.GroupBoxMatrix.Controls.Add(Me.Button0)
        Me.GroupBoxMatrix.Controls.Add(Me.Label7)
        Me.GroupBoxMatrix.Controls.Add(Me.Label5)
        Me.GroupBoxMatrix.Controls.Add(Me.Label3)
        Me.GroupBoxMatrix.Controls.Add(Me.Label2)
        Me.GroupBoxMatrix.Controls.Add(Me.Panel3)
        Me.GroupBoxMatrix.Controls.Add(Me.Panel5)
        Me.GroupBoxMatrix.Controls.Add(Me.Panel11)
        Me.GroupBoxMatrix.Controls.Add(Me.Panel12)
        Me.GroupBoxMatrix.Controls.Add(Me.Panel13)
        Me.GroupBoxMatrix.Controls.Add(Me.PanelBridgeAB)
        Me.GroupBoxMatrix.Controls.Add(Me.PanelBridgeCD)
        Me.GroupBoxMatrix.Controls.Add(Me.Button79)
        Me.GroupBoxMatrix.Controls.Add(Me.Button76)
        Me.GroupBoxMatrix.Location = New System.Drawing.Point(2, 90)
        Me.GroupBoxMatrix.Name = "GroupBoxMatrix"
        Me.GroupBoxMatrix.Size = New System.Drawing.Size(1004, 552)
        Me.GroupBoxMatrix.TabIndex = 18
        Me.GroupBoxMatrix.TabStop = false
        '
        'Label579
        '
        Me.Label579.AutoSize = true
        Me.Label579.ForeColor = System.Drawing.SystemColors.Control
        Me.Label579.Location = New System.Drawing.Point(609, 516)
        Me.Label579.Name = "Label579"
        Me.Label579.Size = New System.Drawing.Size(47, 12)
        Me.Label579.TabIndex = 165
        Me.Label579.Text = "3In3Out"
        '
        'Label578
        '
        Me.Label578.AutoSize = true
        Me.Label578.ForeColor = System.Drawing.SystemColors.Control
        Me.Label578.Location = New System.Drawing.Point(304, 516)
        Me.Label578.Name = "Label578"
        Me.Label578.Size = New System.Drawing.Size(47, 12)
        Me.Label578.TabIndex = 164
        Me.Label578.Text = "1In3Out"
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.DimGray
        Me.Button77.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button77.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button77.Font = new System.Drawing.Font("宋体", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.Button77.ForeColor = System.Drawing.Color.Lime
        Me.Button77.Location = New System.Drawing.Point(286, 422)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(90, 90)
        Me.Button77.TabIndex = 140
        Me.Button77.Text = "●○○"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"●○○"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"●○○"
        Me.ToolTip1.SetToolTip(Me.Button77, "1Input 3Output")
        Me.Button77.UseVisualStyleBackColor = false
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.DimGray
        Me.Button75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button75.Enabled = false
        Me.Button75.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button75.Font = new System.Drawing.Font("宋体", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.Button75.ForeColor = System.Drawing.Color.Lime
        Me.Button75.Location = New System.Drawing.Point(585, 422)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(90, 90)
        Me.Button75.TabIndex = 138
        Me.Button75.Text = "●○○"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"○●○"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"○○●"
        Me.ToolTip1.SetToolTip(Me.Button75, "3Input 3Output")
        Me.Button75.UseVisualStyleBackColor = false
        '
        'ButtonCDbridge
        '
        Me.ButtonCDbridge.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonCDbridge.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonCDbridge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonCDbridge.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonCDbridge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCDbridge.Font = new System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.ButtonCDbridge.ForeColor = System.Drawing.Color.White
        Me.ButtonCDbridge.Location = New System.Drawing.Point(716, 292)
        Me.ButtonCDbridge.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonCDbridge.Name = "ButtonCDbridge"
        Me.ButtonCDbridge.Size = New System.Drawing.Size(60, 23)
        Me.ButtonCDbridge.TabIndex = 161
        Me.ButtonCDbridge.Text = "桥接"
        Me.ButtonCDbridge.UseVisualStyleBackColor = false
        Me.ButtonCDbridge.Visible = false
        '
        'ButtonABbridge
        '
        Me.ButtonABbridge.BackColor = System.Drawing.SystemColors.Highlight
        Me.ButtonABbridge.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonABbridge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonABbridge.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonABbridge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonABbridge.Font = new System.Drawing.Font("宋体", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.ButtonABbridge.ForeColor = System.Drawing.Color.White
        Me.ButtonABbridge.Location = New System.Drawing.Point(716, 216)
        Me.ButtonABbridge.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonABbridge.Name = "ButtonABbridge"
        Me.ButtonABbridge.Size = New System.Drawing.Size(60, 23)
        Me.ButtonABbridge.TabIndex = 160
        Me.ButtonABbridge.Text = "桥接"
        Me.ButtonABbridge.UseVisualStyleBackColor = false
        Me.ButtonABbridge.Visible = false
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.BackColor = System.Drawing.Color.FromArgb(20, 20, 20)
        Me.NumericUpDown31.DecimalPlaces = 1
        Me.NumericUpDown31.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown31.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown31.Location = New System.Drawing.Point(621, 332)
        Me.NumericUpDown31.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown31.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown31.TabIndex = 131
        Me.NumericUpDown31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.BackColor = System.Drawing.Color.FromArgb(20, 20, 20)
        Me.NumericUpDown27.DecimalPlaces = 1
        Me.NumericUpDown27.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown27.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown27.Location = New System.Drawing.Point(621, 256)
        Me.NumericUpDown27.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown27.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown27.TabIndex = 121
        Me.NumericUpDown27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.BackColor = System.Drawing.Color.FromArgb(20, 20, 20)
        Me.NumericUpDown23.DecimalPlaces = 1
        Me.NumericUpDown23.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown23.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown23.Location = New System.Drawing.Point(621, 182)
        Me.NumericUpDown23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown23.TabIndex = 111
        Me.NumericUpDown23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.BackColor = System.Drawing.Color.FromArgb(20, 20, 20)
        Me.NumericUpDown24.DecimalPlaces = 1
        Me.NumericUpDown24.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown24.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown24.Location = New System.Drawing.Point(471, 182)
        Me.NumericUpDown24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown24.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown24.TabIndex = 109
        Me.NumericUpDown24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.BackColor = System.Drawing.Color.FromArgb(20, 20, 20)
        Me.NumericUpDown28.DecimalPlaces = 1
        Me.NumericUpDown28.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown28.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown28.Location = New System.Drawing.Point(471, 256)
        Me.NumericUpDown28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown28.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown28.TabIndex = 119
        Me.NumericUpDown28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.BackColor = System.Drawing.Color.FromArgb(20, 20, 20)
        Me.NumericUpDown32.DecimalPlaces = 1
        Me.NumericUpDown32.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown32.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown32.Location = New System.Drawing.Point(471, 332)
        Me.NumericUpDown32.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown32.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown32.TabIndex = 129
        Me.NumericUpDown32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.BackColor = System.Drawing.Color.FromArgb(20, 20, 20)
        Me.NumericUpDown33.DecimalPlaces = 1
        Me.NumericUpDown33.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown33.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown33.Location = New System.Drawing.Point(321, 332)
        Me.NumericUpDown33.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown33.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown33.TabIndex = 127
        Me.NumericUpDown33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.BackColor = System.Drawing.Color.FromArgb(20, 20, 20)
        Me.NumericUpDown29.DecimalPlaces = 1
        Me.NumericUpDown29.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown29.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown29.Location = New System.Drawing.Point(321, 256)
        Me.NumericUpDown29.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown29.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown29.TabIndex = 117
        Me.NumericUpDown29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.BackColor = System.Drawing.Color.FromArgb(20, 20, 20)
        Me.NumericUpDown25.DecimalPlaces = 1
        Me.NumericUpDown25.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown25.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown25.Location = New System.Drawing.Point(321, 182)
        Me.NumericUpDown25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown25.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown25.TabIndex = 107
        Me.NumericUpDown25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.BackColor = System.Drawing.Color.FromArgb(20, 20, 20)
        Me.NumericUpDown26.DecimalPlaces = 1
        Me.NumericUpDown26.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown26.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown26.Location = New System.Drawing.Point(171, 182)
        Me.NumericUpDown26.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown26.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown26.TabIndex = 105
        Me.NumericUpDown26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown26.Visible = false
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.BackColor = System.Drawing.Color.FromArgb(20, 20, 20)
        Me.NumericUpDown30.DecimalPlaces = 1
        Me.NumericUpDown30.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown30.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown30.Location = New System.Drawing.Point(171, 256)
        Me.NumericUpDown30.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown30.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown30.TabIndex = 115
        Me.NumericUpDown30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown30.Visible = false
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.BackColor = System.Drawing.Color.FromArgb(20, 20, 20)
        Me.NumericUpDown34.DecimalPlaces = 1
        Me.NumericUpDown34.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown34.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown34.Location = New System.Drawing.Point(171, 332)
        Me.NumericUpDown34.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown34.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown34.TabIndex = 125
        Me.NumericUpDown34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown34.Visible = false
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(684, 330)
        Me.Label78.Margin = New System.Windows.Forms.Padding(0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(17, 21)
        Me.Label78.TabIndex = 159
        Me.Label78.Text = "dB"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(534, 330)
        Me.Label79.Margin = New System.Windows.Forms.Padding(0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(17, 21)
        Me.Label79.TabIndex = 158
        Me.Label79.Text = "dB"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(384, 330)
        Me.Label84.Margin = New System.Windows.Forms.Padding(0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(17, 21)
        Me.Label84.TabIndex = 157
        Me.Label84.Text = "dB"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(234, 330)
        Me.Label85.Margin = New System.Windows.Forms.Padding(0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(17, 21)
        Me.Label85.TabIndex = 156
        Me.Label85.Text = "dB"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label85.Visible = false
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(684, 256)
        Me.Label74.Margin = New System.Windows.Forms.Padding(0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(17, 21)
        Me.Label74.TabIndex = 155
        Me.Label74.Text = "dB"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(534, 256)
        Me.Label75.Margin = New System.Windows.Forms.Padding(0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(17, 21)
        Me.Label75.TabIndex = 154
        Me.Label75.Text = "dB"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(384, 256)
        Me.Label76.Margin = New System.Windows.Forms.Padding(0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(17, 21)
        Me.Label76.TabIndex = 153
        Me.Label76.Text = "dB"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(234, 256)
        Me.Label77.Margin = New System.Windows.Forms.Padding(0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(17, 21)
        Me.Label77.TabIndex = 152
        Me.Label77.Text = "dB"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label77.Visible = false
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(684, 182)
        Me.Label67.Margin = New System.Windows.Forms.Padding(0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(17, 21)
        Me.Label67.TabIndex = 151
        Me.Label67.Text = "dB"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(534, 182)
        Me.Label69.Margin = New System.Windows.Forms.Padding(0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(17, 21)
        Me.Label69.TabIndex = 150
        Me.Label69.Text = "dB"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(384, 182)
        Me.Label70.Margin = New System.Windows.Forms.Padding(0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(17, 21)
        Me.Label70.TabIndex = 149
        Me.Label70.Text = "dB"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(234, 182)
        Me.Label71.Margin = New System.Windows.Forms.Padding(0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(17, 21)
        Me.Label71.TabIndex = 148
        Me.Label71.Text = "dB"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label71.Visible = false
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.BackColor = System.Drawing.Color.FromArgb(20, 20, 20)
        Me.NumericUpDown22.DecimalPlaces = 1
        Me.NumericUpDown22.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown22.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown22.Location = New System.Drawing.Point(621, 106)
        Me.NumericUpDown22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown22.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown22.TabIndex = 100
        Me.NumericUpDown22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown22.Visible = false
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(684, 106)
        Me.Label66.Margin = New System.Windows.Forms.Padding(0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(17, 21)
        Me.Label66.TabIndex = 147
        Me.Label66.Text = "dB"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label66.Visible = false
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(534, 106)
        Me.Label65.Margin = New System.Windows.Forms.Padding(0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(17, 21)
        Me.Label65.TabIndex = 146
        Me.Label65.Text = "dB"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label65.Visible = false
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.BackColor = System.Drawing.Color.FromArgb(20, 20, 20)
        Me.NumericUpDown20.DecimalPlaces = 1
        Me.NumericUpDown20.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown20.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown20.Location = New System.Drawing.Point(321, 106)
        Me.NumericUpDown20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown20.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown20.TabIndex = 96
        Me.NumericUpDown20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown20.Visible = false
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(384, 106)
        Me.Label64.Margin = New System.Windows.Forms.Padding(0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(17, 21)
        Me.Label64.TabIndex = 145
        Me.Label64.Text = "dB"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label64.Visible = false
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.BackColor = System.Drawing.Color.FromArgb(20, 20, 20)
        Me.NumericUpDown19.DecimalPlaces = 1
        Me.NumericUpDown19.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown19.Location = New System.Drawing.Point(171, 106)
        Me.NumericUpDown19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NumericUpDown19.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDown19.TabIndex = 62
        Me.NumericUpDown19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown19.Visible = false
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(234, 106)
        Me.Label63.Margin = New System.Windows.Forms.Padding(0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(17, 21)
        Me.Label63.TabIndex = 144
        Me.Label63.Text = "dB"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label63.Visible = false
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.DimGray
        Me.Button80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button80.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button80.Font = new System.Drawing.Font("宋体", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134,Byte))
        Me.Button80.ForeColor = System.Drawing.Color.Lime
        Me.Button80.Location = New System.Drawing.Point(615, 422)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(90, 90)
        Me.Button80.TabIndex = 143
        Me.Button80.Text = "○○○●"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"○○○●"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"○○○●"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"○○○●"
        Me.Button80.UseVisualStyleBackColor = false
        Me.Button80.Visible = false
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.DimGray
        Me.Button78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button78.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    End Sub

End Class
