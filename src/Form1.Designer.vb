<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        MenuStrip1 = New MenuStrip()
        FileToolStripMenuItem = New ToolStripMenuItem()
        OpenToolStripMenuItem = New ToolStripMenuItem()
        SaveToolStripMenuItem = New ToolStripMenuItem()
        saveToDeviceToolStripTextBox = New ToolStripMenuItem()
        saveToMcu1 = New ToolStripMenuItem()
        saveToMcu2 = New ToolStripMenuItem()
        saveToMcu3 = New ToolStripMenuItem()
        saveToMcu4 = New ToolStripMenuItem()
        saveToMcu5 = New ToolStripMenuItem()
        saveToMcu6 = New ToolStripMenuItem()
        saveToMcu7 = New ToolStripMenuItem()
        saveToMcu8 = New ToolStripMenuItem()
        saveToMcu9 = New ToolStripMenuItem()
        saveToMcu10 = New ToolStripMenuItem()
        saveToMcu11 = New ToolStripMenuItem()
        saveToMcu12 = New ToolStripMenuItem()
        saveToMcu13 = New ToolStripMenuItem()
        saveToMcu14 = New ToolStripMenuItem()
        saveToMcu15 = New ToolStripMenuItem()
        saveToMcu16 = New ToolStripMenuItem()
        ToolStripSeparator2 = New ToolStripSeparator()
        ExitToolStripMenuItem = New ToolStripMenuItem()
        SetToolStripMenuItem = New ToolStripMenuItem()
        MenuSetUSB = New ToolStripMenuItem()
        MenuSetWiFi = New ToolStripMenuItem()
        DeviceToolStripMenuItem = New ToolStripMenuItem()
        Device0 = New ToolStripMenuItem()
        Device1 = New ToolStripMenuItem()
        SpeakerToolStripMenuItem = New ToolStripMenuItem()
        HQSeriesToolStripMenuItem = New ToolStripMenuItem()
        HQ2ToolStripMenuItem = New ToolStripMenuItem()
        HQ3ToolStripMenuItem = New ToolStripMenuItem()
        HVSSeriesToolStripMenuItem = New ToolStripMenuItem()
        HV15SToolStripMenuItem = New ToolStripMenuItem()
        HV18SToolStripMenuItem = New ToolStripMenuItem()
        HV218SToolStripMenuItem = New ToolStripMenuItem()
        PRSeriesToolStripMenuItem = New ToolStripMenuItem()
        PR1ToolStripMenuItem = New ToolStripMenuItem()
        PR1PlusToolStripMenuItem = New ToolStripMenuItem()
        PR2ToolStripMenuItem = New ToolStripMenuItem()
        PR3ToolStripMenuItem = New ToolStripMenuItem()
        PR3MToolStripMenuItem = New ToolStripMenuItem()
        PR5ToolStripMenuItem = New ToolStripMenuItem()
        PR5MToolStripMenuItem = New ToolStripMenuItem()
        PR52ToolStripMenuItem = New ToolStripMenuItem()
        QSeriesToolStripMenuItem = New ToolStripMenuItem()
        Q10ToolStripMenuItem = New ToolStripMenuItem()
        Q12ToolStripMenuItem = New ToolStripMenuItem()
        TSeriesToolStripMenuItem = New ToolStripMenuItem()
        T3AToolStripMenuItem = New ToolStripMenuItem()
        T3BToolStripMenuItem = New ToolStripMenuItem()
        T3SToolStripMenuItem = New ToolStripMenuItem()
        T5ToolStripMenuItem = New ToolStripMenuItem()
        T6AToolStripMenuItem = New ToolStripMenuItem()
        T6BToolStripMenuItem = New ToolStripMenuItem()
        T8AToolStripMenuItem = New ToolStripMenuItem()
        T8BToolStripMenuItem = New ToolStripMenuItem()
        A28ToolStripMenuItem = New ToolStripMenuItem()
        LanguageToolStripMenuItem = New ToolStripMenuItem()
        LanguageEng = New ToolStripMenuItem()
        LanguageChn = New ToolStripMenuItem()
        HelpToolStripMenuItem = New ToolStripMenuItem()
        AboutToolStripMenuItem = New ToolStripMenuItem()
        ReadmeToolStripMenuItem = New ToolStripMenuItem()
        GroupBox1 = New GroupBox()
        LabelMsg = New Label()
        GroupBoxMatrix = New GroupBox()
        Label579 = New Label()
        Label578 = New Label()
        Button77 = New Button()
        Button75 = New Button()
        ButtonCDbridge = New Button()
        ButtonABbridge = New Button()
        NumericUpDown31 = New NumericUpDown()
        NumericUpDown27 = New NumericUpDown()
        NumericUpDown23 = New NumericUpDown()
        NumericUpDown24 = New NumericUpDown()
        NumericUpDown28 = New NumericUpDown()
        NumericUpDown32 = New NumericUpDown()
        NumericUpDown33 = New NumericUpDown()
        NumericUpDown29 = New NumericUpDown()
        NumericUpDown25 = New NumericUpDown()
        NumericUpDown26 = New NumericUpDown()
        NumericUpDown30 = New NumericUpDown()
        NumericUpDown34 = New NumericUpDown()
        Label78 = New Label()
        Label79 = New Label()
        Label84 = New Label()
        Label85 = New Label()
        Label74 = New Label()
        Label75 = New Label()
        Label76 = New Label()
        Label77 = New Label()
        Label67 = New Label()
        Label69 = New Label()
        Label70 = New Label()
        Label71 = New Label()
        NumericUpDown22 = New NumericUpDown()
        Label66 = New Label()
        Label65 = New Label()
        NumericUpDown20 = New NumericUpDown()
        Label64 = New Label()
        NumericUpDown19 = New NumericUpDown()
        Label63 = New Label()
        Button80 = New Button()
        Button78 = New Button()
        Label8 = New Label()
        Button12 = New Button()
        Button13 = New Button()
        Button14 = New Button()
        Button15 = New Button()
        Panel10 = New Panel()
        Label6 = New Label()
        Button8 = New Button()
        Button9 = New Button()
        Button10 = New Button()
        Button11 = New Button()
        Panel9 = New Panel()
        Label4 = New Label()
        Button4 = New Button()
        Button5 = New Button()
        Button6 = New Button()
        Button7 = New Button()
        Panel8 = New Panel()
        Label1 = New Label()
        Button3 = New Button()
        Button2 = New Button()
        NumericUpDown21 = New NumericUpDown()
        Button1 = New Button()
        Button0 = New Button()
        Label7 = New Label()
        Label5 = New Label()
        Label3 = New Label()
        Label2 = New Label()
        Panel3 = New Panel()
        Panel5 = New Panel()
        Panel11 = New Panel()
        Panel12 = New Panel()
        Panel13 = New Panel()
        PanelBridgeAB = New Panel()
        PanelBridgeCD = New Panel()
        Button79 = New Button()
        Button76 = New Button()
        BtPanel = New Button()
        BtSystemset = New Button()
        BtRoute = New Button()
        BtGain = New Button()
        BtDelay = New Button()
        BtInputA = New Button()
        BtInputB = New Button()
        BtInputC = New Button()
        BtInputD = New Button()
        BtOutputA = New Button()
        BtOutputB = New Button()
        BtOutputC = New Button()
        BtOutputD = New Button()
        BtTest = New Button()
        Button44 = New Button()
        GroupBoxEq = New GroupBox()
        GroupLimiter = New GroupBox()
        NumericUpDown52 = New NumericUpDown()
        Label188 = New Label()
        NumericUpDown51 = New NumericUpDown()
        Label187 = New Label()
        NumericUpDown50 = New NumericUpDown()
        Label185 = New Label()
        Label186 = New Label()
        GroupBox28 = New GroupBox()
        Label86 = New Label()
        Button104 = New Button()
        Panel41 = New Panel()
        ComboBox18 = New ComboBox()
        ComboBox17 = New ComboBox()
        ComboBox16 = New ComboBox()
        ComboBox15 = New ComboBox()
        ComboBox14 = New ComboBox()
        ComboBox13 = New ComboBox()
        ComboBox12 = New ComboBox()
        ComboBox11 = New ComboBox()
        ComboBox10 = New ComboBox()
        ComboBox9 = New ComboBox()
        ComboBox8 = New ComboBox()
        ComboBox7 = New ComboBox()
        ComboBox4 = New ComboBox()
        ComboBox3 = New ComboBox()
        ComboBox2 = New ComboBox()
        ComboBox1 = New ComboBox()
        CheckBox12 = New CheckBox()
        CheckBox13 = New CheckBox()
        Label14 = New Label()
        NumericUpDown16 = New NumericUpDown()
        NumericUpDown17 = New NumericUpDown()
        NumericUpDown18 = New NumericUpDown()
        CheckBox9 = New CheckBox()
        CheckBox10 = New CheckBox()
        Label13 = New Label()
        NumericUpDown13 = New NumericUpDown()
        NumericUpDown14 = New NumericUpDown()
        NumericUpDown15 = New NumericUpDown()
        CheckBox7 = New CheckBox()
        CheckBox8 = New CheckBox()
        Label12 = New Label()
        NumericUpDown10 = New NumericUpDown()
        NumericUpDown11 = New NumericUpDown()
        NumericUpDown12 = New NumericUpDown()
        CheckBox5 = New CheckBox()
        CheckBox6 = New CheckBox()
        Label11 = New Label()
        NumericUpDown7 = New NumericUpDown()
        NumericUpDown8 = New NumericUpDown()
        NumericUpDown9 = New NumericUpDown()
        CheckBox3 = New CheckBox()
        CheckBox4 = New CheckBox()
        Label10 = New Label()
        NumericUpDown4 = New NumericUpDown()
        NumericUpDown5 = New NumericUpDown()
        NumericUpDown6 = New NumericUpDown()
        CheckBox1 = New CheckBox()
        CheckBox2 = New CheckBox()
        Label9 = New Label()
        NumericUpDown1 = New NumericUpDown()
        NumericUpDown2 = New NumericUpDown()
        NumericUpDown3 = New NumericUpDown()
        CheckBox11 = New CheckBox()
        CheckBox72 = New CheckBox()
        CheckBox73 = New CheckBox()
        CheckBox74 = New CheckBox()
        CheckBox75 = New CheckBox()
        CheckBox76 = New CheckBox()
        CheckBox77 = New CheckBox()
        CheckBox78 = New CheckBox()
        CheckBox79 = New CheckBox()
        CheckBox80 = New CheckBox()
        CheckBox81 = New CheckBox()
        CheckBox82 = New CheckBox()
        CheckBox83 = New CheckBox()
        CheckBox84 = New CheckBox()
        CheckBox85 = New CheckBox()
        CheckBox86 = New CheckBox()
        CheckBox87 = New CheckBox()
        CheckBox88 = New CheckBox()
        CheckBox89 = New CheckBox()
        CheckBox90 = New CheckBox()
        Label245 = New Label()
        Label246 = New Label()
        Label247 = New Label()
        Label248 = New Label()
        Label249 = New Label()
        Label250 = New Label()
        Label251 = New Label()
        Label252 = New Label()
        Label253 = New Label()
        Label254 = New Label()
        NumericUpDown104 = New NumericUpDown()
        NumericUpDown105 = New NumericUpDown()
        NumericUpDown106 = New NumericUpDown()
        NumericUpDown107 = New NumericUpDown()
        NumericUpDown108 = New NumericUpDown()
        NumericUpDown109 = New NumericUpDown()
        NumericUpDown110 = New NumericUpDown()
        NumericUpDown111 = New NumericUpDown()
        NumericUpDown112 = New NumericUpDown()
        NumericUpDown113 = New NumericUpDown()
        NumericUpDown114 = New NumericUpDown()
        NumericUpDown115 = New NumericUpDown()
        NumericUpDown116 = New NumericUpDown()
        NumericUpDown117 = New NumericUpDown()
        NumericUpDown118 = New NumericUpDown()
        NumericUpDown119 = New NumericUpDown()
        NumericUpDown120 = New NumericUpDown()
        NumericUpDown121 = New NumericUpDown()
        NumericUpDown122 = New NumericUpDown()
        NumericUpDown123 = New NumericUpDown()
        NumericUpDown124 = New NumericUpDown()
        NumericUpDown125 = New NumericUpDown()
        NumericUpDown126 = New NumericUpDown()
        NumericUpDown127 = New NumericUpDown()
        NumericUpDown128 = New NumericUpDown()
        NumericUpDown129 = New NumericUpDown()
        NumericUpDown130 = New NumericUpDown()
        NumericUpDown131 = New NumericUpDown()
        NumericUpDown132 = New NumericUpDown()
        NumericUpDown133 = New NumericUpDown()
        Button105 = New Button()
        Label264 = New Label()
        Label265 = New Label()
        Label266 = New Label()
        GroupBoxHLP = New GroupBox()
        ComboBox6 = New ComboBox()
        ComboBox5 = New ComboBox()
        NumericUpDown134 = New NumericUpDown()
        Label267 = New Label()
        NumericUpDown135 = New NumericUpDown()
        Label268 = New Label()
        Panel42 = New Panel()
        Label275 = New Label()
        Label276 = New Label()
        Label277 = New Label()
        Label278 = New Label()
        Label279 = New Label()
        Label280 = New Label()
        Label281 = New Label()
        Label282 = New Label()
        Label283 = New Label()
        Label284 = New Label()
        Label285 = New Label()
        Label286 = New Label()
        Label287 = New Label()
        Label288 = New Label()
        Label289 = New Label()
        Label290 = New Label()
        Label291 = New Label()
        PictureBox18 = New PictureBox()
        Panel33 = New Panel()
        EqTiShi = New Label()
        LabelStatus = New Label()
        GroupBoxTest = New GroupBox()
        BtClearAll = New Button()
        Button81 = New Button()
        Test1 = New TextBox()
        Button82 = New Button()
        Test0 = New TextBox()
        BtClear = New Button()
        Test = New TextBox()
        AlwaysSendCheckBox = New CheckBox()
        TestText = New TextBox()
        TimerSend = New Timer(components)
        GroupBoxSystem = New GroupBox()
        PanelTestModeSn = New Panel()
        Label702 = New Label()
        BtTestModeSnCancle = New Button()
        BtTestModeSnOK = New Button()
        TextBoxTestModeSn = New TextBox()
        BtTestMode = New Button()
        Label577 = New Label()
        UsbWiFiSelect = New ComboBox()
        WiFiSNText = New TextBox()
        WiFiNameText = New TextBox()
        Label575 = New Label()
        Label576 = New Label()
        sysWiFiChangeBt = New Button()
        GroupBox56 = New GroupBox()
        sysSetPre16 = New Button()
        ReNameContextMenuStripPre16 = New ContextMenuStrip(components)
        ReNamePre16 = New ToolStripMenuItem()
        sysSetPre13 = New Button()
        ReNameContextMenuStripPre13 = New ContextMenuStrip(components)
        ReNamePre13 = New ToolStripMenuItem()
        sysSetPre14 = New Button()
        ReNameContextMenuStripPre14 = New ContextMenuStrip(components)
        ReNamePre14 = New ToolStripMenuItem()
        sysSetPre15 = New Button()
        ReNameContextMenuStripPre15 = New ContextMenuStrip(components)
        ReNamePre15 = New ToolStripMenuItem()
        sysSetPre7 = New Button()
        ReNameContextMenuStripPre7 = New ContextMenuStrip(components)
        ReNamePre7 = New ToolStripMenuItem()
        sysSetPre8 = New Button()
        ReNameContextMenuStripPre8 = New ContextMenuStrip(components)
        ReNamePre8 = New ToolStripMenuItem()
        sysSetPre9 = New Button()
        ReNameContextMenuStripPre9 = New ContextMenuStrip(components)
        ReNamePre9 = New ToolStripMenuItem()
        sysSetPre10 = New Button()
        ReNameContextMenuStripPre10 = New ContextMenuStrip(components)
        ReNamePre10 = New ToolStripMenuItem()
        sysSetPre11 = New Button()
        ReNameContextMenuStripPre11 = New ContextMenuStrip(components)
        ReNamePre11 = New ToolStripMenuItem()
        sysSetPre12 = New Button()
        ReNameContextMenuStripPre12 = New ContextMenuStrip(components)
        ReNamePre12 = New ToolStripMenuItem()
        sysSetPre5 = New Button()
        ReNameContextMenuStripPre5 = New ContextMenuStrip(components)
        ReNamePre5 = New ToolStripMenuItem()
        sysSetPre6 = New Button()
        ReNameContextMenuStripPre6 = New ContextMenuStrip(components)
        ReNamePre6 = New ToolStripMenuItem()
        PowerBt = New Button()
        sysLockBt = New Button()
        SourceSelect = New ComboBox()
        Label244 = New Label()
        GroupBox61 = New GroupBox()
        sysSetPre1 = New Button()
        sysSetPre3 = New Button()
        sysSetPre2 = New Button()
        sysSetPre4 = New Button()
        Button71 = New Button()
        Button72 = New Button()
        Button73 = New Button()
        Button74 = New Button()
        Label62 = New Label()
        Button70 = New Button()
        Button69 = New Button()
        Button68 = New Button()
        Button67 = New Button()
        Label60 = New Label()
        sysResetBt = New Button()
        Panel1 = New Panel()
        Label15 = New Label()
        Panel2 = New Panel()
        Label16 = New Label()
        Panel4 = New Panel()
        Label51 = New Label()
        Panel6 = New Panel()
        Label52 = New Label()
        Label53 = New Label()
        Label55 = New Label()
        Label56 = New Label()
        Label57 = New Label()
        Label18 = New Label()
        Label17 = New Label()
        Button62 = New Button()
        Button63 = New Button()
        Button60 = New Button()
        Button61 = New Button()
        Button58 = New Button()
        Button59 = New Button()
        Button55 = New Button()
        Button56 = New Button()
        Button52 = New Button()
        Button53 = New Button()
        Button54 = New Button()
        Button49 = New Button()
        Button50 = New Button()
        Button51 = New Button()
        Button43 = New Button()
        Button46 = New Button()
        Button47 = New Button()
        Button40 = New Button()
        Button42 = New Button()
        Panel48 = New Panel()
        Label82 = New Label()
        Panel27 = New Panel()
        Label80 = New Label()
        Panel22 = New Panel()
        Label27 = New Label()
        Panel17 = New Panel()
        Label73 = New Label()
        Button45 = New Button()
        Label83 = New Label()
        Button48 = New Button()
        Button41 = New Button()
        Button37 = New Button()
        Label26 = New Label()
        Button38 = New Button()
        Button39 = New Button()
        Label81 = New Label()
        Label72 = New Label()
        SysRoute = New Button()
        Button57 = New Button()
        SysInputChaGainBt = New Button()
        SysInputChaPeqBt = New Button()
        Panel37 = New Panel()
        Panel20 = New Panel()
        Panel34 = New Panel()
        Panel25 = New Panel()
        GroupBox2 = New GroupBox()
        GroupBox3 = New GroupBox()
        GroupBoxGain = New GroupBox()
        GainVolMaxBtAll = New Button()
        GainVolMaxNumAll = New NumericUpDown()
        Label255 = New Label()
        GroupBox14 = New GroupBox()
        GainBtAll = New Button()
        Panel39 = New Panel()
        Label256 = New Label()
        GainPictureBoxAll = New PictureBox()
        GainTextAll = New TextBox()
        GainMuteBtAll = New Button()
        Label257 = New Label()
        GroupBox13 = New GroupBox()
        GroupBox9 = New GroupBox()
        Button34 = New Button()
        Panel21 = New Panel()
        Label31 = New Label()
        Button35 = New Button()
        PictureBox7 = New PictureBox()
        TextBox6 = New TextBox()
        Button36 = New Button()
        Label32 = New Label()
        Button89 = New Button()
        NumericUpDown49 = New NumericUpDown()
        Label95 = New Label()
        Button88 = New Button()
        NumericUpDown48 = New NumericUpDown()
        Label94 = New Label()
        Button87 = New Button()
        NumericUpDown47 = New NumericUpDown()
        Label93 = New Label()
        Button86 = New Button()
        NumericUpDown46 = New NumericUpDown()
        Label92 = New Label()
        Panel38 = New Panel()
        Label88 = New Label()
        GroupBox10 = New GroupBox()
        Button64 = New Button()
        Panel23 = New Panel()
        Label33 = New Label()
        Button65 = New Button()
        PictureBox8 = New PictureBox()
        TextBox7 = New TextBox()
        Button66 = New Button()
        Label34 = New Label()
        GroupBox7 = New GroupBox()
        Button28 = New Button()
        Panel18 = New Panel()
        Label25 = New Label()
        Button29 = New Button()
        PictureBox4 = New PictureBox()
        TextBox4 = New TextBox()
        Button30 = New Button()
        Label28 = New Label()
        GroupBox8 = New GroupBox()
        Button31 = New Button()
        Panel19 = New Panel()
        Label29 = New Label()
        Button32 = New Button()
        PictureBox5 = New PictureBox()
        TextBox5 = New TextBox()
        Button33 = New Button()
        Label30 = New Label()
        GroupBox11 = New GroupBox()
        Button83 = New Button()
        NumericUpDown43 = New NumericUpDown()
        InputVolMaxButton = New Button()
        Label87 = New Label()
        InputVolMax = New NumericUpDown()
        Button85 = New Button()
        Label374 = New Label()
        NumericUpDown45 = New NumericUpDown()
        Label91 = New Label()
        Button84 = New Button()
        NumericUpDown44 = New NumericUpDown()
        Label90 = New Label()
        Panel36 = New Panel()
        Label89 = New Label()
        GroupBox4 = New GroupBox()
        Button16 = New Button()
        Panel14 = New Panel()
        Label19 = New Label()
        Button17 = New Button()
        PictureBox1 = New PictureBox()
        TextBox1 = New TextBox()
        Label20 = New Label()
        Button18 = New Button()
        GroupBox12 = New GroupBox()
        Button19 = New Button()
        Panel94 = New Panel()
        Label54 = New Label()
        Button24 = New Button()
        PictureBox6 = New PictureBox()
        TextBox11 = New TextBox()
        Label68 = New Label()
        Button20 = New Button()
        GroupBox5 = New GroupBox()
        Button21 = New Button()
        Panel15 = New Panel()
        Label21 = New Label()
        Button22 = New Button()
        PictureBox2 = New PictureBox()
        TextBox2 = New TextBox()
        Button23 = New Button()
        Label22 = New Label()
        GroupBox6 = New GroupBox()
        Button25 = New Button()
        Panel16 = New Panel()
        Label23 = New Label()
        Button26 = New Button()
        PictureBox3 = New PictureBox()
        TextBox3 = New TextBox()
        Button27 = New Button()
        Label24 = New Label()
        GroupBoxDelay = New GroupBox()
        Panel30 = New Panel()
        Label43 = New Label()
        Label44 = New Label()
        NumericUpDown39 = New NumericUpDown()
        Panel31 = New Panel()
        Label45 = New Label()
        Label46 = New Label()
        NumericUpDown40 = New NumericUpDown()
        Panel32 = New Panel()
        Label47 = New Label()
        Label48 = New Label()
        NumericUpDown41 = New NumericUpDown()
        Panel35 = New Panel()
        Label49 = New Label()
        Label50 = New Label()
        NumericUpDown42 = New NumericUpDown()
        Panel29 = New Panel()
        Label41 = New Label()
        Label42 = New Label()
        NumericUpDown38 = New NumericUpDown()
        Panel28 = New Panel()
        Label39 = New Label()
        Label40 = New Label()
        NumericUpDown37 = New NumericUpDown()
        Panel26 = New Panel()
        Label37 = New Label()
        Label38 = New Label()
        NumericUpDown36 = New NumericUpDown()
        Panel24 = New Panel()
        Label36 = New Label()
        GroupBox55 = New GroupBox()
        Panel7 = New Panel()
        Label564 = New Label()
        sysDelayUnit = New ComboBox()
        Label35 = New Label()
        NumericUpDown35 = New NumericUpDown()
        DelayInToOut = New Panel()
        GroupBoxPanel = New GroupBox()
        BtVumeter = New Button()
        GroupBoxVumeter = New GroupBox()
        GroupBox15 = New GroupBox()
        Label476 = New Label()
        Label516 = New Label()
        Label533 = New Label()
        Label550 = New Label()
        Label574 = New Label()
        Label573 = New Label()
        Label572 = New Label()
        Label571 = New Label()
        Label258 = New Label()
        Label259 = New Label()
        Label260 = New Label()
        Label261 = New Label()
        Label262 = New Label()
        Label263 = New Label()
        Label269 = New Label()
        Label270 = New Label()
        Label271 = New Label()
        Label272 = New Label()
        Label273 = New Label()
        Label274 = New Label()
        Label292 = New Label()
        Label293 = New Label()
        Label294 = New Label()
        Label295 = New Label()
        Label296 = New Label()
        Label297 = New Label()
        Label298 = New Label()
        Label299 = New Label()
        Label300 = New Label()
        Label301 = New Label()
        Label302 = New Label()
        Label303 = New Label()
        Label304 = New Label()
        Label305 = New Label()
        Label306 = New Label()
        Label307 = New Label()
        Label308 = New Label()
        Label309 = New Label()
        Label310 = New Label()
        Label311 = New Label()
        Label312 = New Label()
        Label313 = New Label()
        Label314 = New Label()
        Label315 = New Label()
        Label316 = New Label()
        Label317 = New Label()
        Label318 = New Label()
        Label319 = New Label()
        Label320 = New Label()
        Label321 = New Label()
        Label322 = New Label()
        Label323 = New Label()
        Label324 = New Label()
        Label325 = New Label()
        Label326 = New Label()
        Label327 = New Label()
        Label328 = New Label()
        Label329 = New Label()
        Label330 = New Label()
        Label331 = New Label()
        Label332 = New Label()
        Label333 = New Label()
        Label334 = New Label()
        Label335 = New Label()
        Label336 = New Label()
        Label337 = New Label()
        Label338 = New Label()
        Label339 = New Label()
        Label340 = New Label()
        Label341 = New Label()
        Label342 = New Label()
        Label343 = New Label()
        Label344 = New Label()
        Label345 = New Label()
        Label346 = New Label()
        Label347 = New Label()
        Label348 = New Label()
        Label349 = New Label()
        Label350 = New Label()
        Label351 = New Label()
        Label352 = New Label()
        Label353 = New Label()
        Label354 = New Label()
        Label355 = New Label()
        Label356 = New Label()
        Label357 = New Label()
        Label358 = New Label()
        Label359 = New Label()
        Label360 = New Label()
        Label361 = New Label()
        Label362 = New Label()
        Label363 = New Label()
        Label364 = New Label()
        Label365 = New Label()
        Label366 = New Label()
        Label367 = New Label()
        Label368 = New Label()
        Label369 = New Label()
        Label370 = New Label()
        Label372 = New Label()
        Label373 = New Label()
        Label375 = New Label()
        Label376 = New Label()
        Label377 = New Label()
        Label420 = New Label()
        Label421 = New Label()
        Label422 = New Label()
        Label423 = New Label()
        Label424 = New Label()
        Label425 = New Label()
        Label426 = New Label()
        Label427 = New Label()
        Label428 = New Label()
        Label429 = New Label()
        Label430 = New Label()
        Label431 = New Label()
        Label432 = New Label()
        Label433 = New Label()
        Label434 = New Label()
        Label435 = New Label()
        Label436 = New Label()
        Label437 = New Label()
        Label438 = New Label()
        Label439 = New Label()
        Label440 = New Label()
        Label441 = New Label()
        Label442 = New Label()
        Label443 = New Label()
        Label444 = New Label()
        Label445 = New Label()
        Label446 = New Label()
        Label447 = New Label()
        Label448 = New Label()
        Label449 = New Label()
        Label450 = New Label()
        Label451 = New Label()
        Label452 = New Label()
        Label453 = New Label()
        Label454 = New Label()
        Label455 = New Label()
        Label456 = New Label()
        Label457 = New Label()
        Label458 = New Label()
        Label459 = New Label()
        Label460 = New Label()
        Label461 = New Label()
        Label462 = New Label()
        Label463 = New Label()
        Label464 = New Label()
        Label469 = New Label()
        Label470 = New Label()
        Label471 = New Label()
        Label472 = New Label()
        Label473 = New Label()
        Label474 = New Label()
        Label475 = New Label()
        Label477 = New Label()
        Label478 = New Label()
        Label479 = New Label()
        Label480 = New Label()
        Label481 = New Label()
        Label482 = New Label()
        Label483 = New Label()
        Label484 = New Label()
        Label485 = New Label()
        Label503 = New Label()
        Label504 = New Label()
        Label505 = New Label()
        Label506 = New Label()
        Label512 = New Label()
        Label513 = New Label()
        Label514 = New Label()
        Label515 = New Label()
        Label517 = New Label()
        Label518 = New Label()
        Label519 = New Label()
        Label520 = New Label()
        Label521 = New Label()
        Label522 = New Label()
        Label523 = New Label()
        Label524 = New Label()
        Label525 = New Label()
        Label526 = New Label()
        Label527 = New Label()
        Label528 = New Label()
        Label529 = New Label()
        Label530 = New Label()
        Label531 = New Label()
        Label532 = New Label()
        Label534 = New Label()
        Label535 = New Label()
        Label536 = New Label()
        Label537 = New Label()
        Label538 = New Label()
        Label539 = New Label()
        Label540 = New Label()
        Label541 = New Label()
        Label542 = New Label()
        Label543 = New Label()
        Label544 = New Label()
        Label545 = New Label()
        Label546 = New Label()
        Label547 = New Label()
        Label548 = New Label()
        Label549 = New Label()
        Label551 = New Label()
        Label552 = New Label()
        Label553 = New Label()
        Label554 = New Label()
        Label555 = New Label()
        Label556 = New Label()
        Label557 = New Label()
        Label558 = New Label()
        Label559 = New Label()
        Label560 = New Label()
        Label561 = New Label()
        Label562 = New Label()
        Label563 = New Label()
        Label565 = New Label()
        Label566 = New Label()
        TabPageVmeterGroupBoxInput = New GroupBox()
        Label490 = New Label()
        Label411 = New Label()
        Label570 = New Label()
        Label569 = New Label()
        Label394 = New Label()
        Label507 = New Label()
        Label568 = New Label()
        Label567 = New Label()
        Label208 = New Label()
        Label209 = New Label()
        Label210 = New Label()
        Label211 = New Label()
        Label212 = New Label()
        Label213 = New Label()
        Label214 = New Label()
        Label215 = New Label()
        Label216 = New Label()
        Label217 = New Label()
        Label218 = New Label()
        Label219 = New Label()
        Label220 = New Label()
        Label221 = New Label()
        Label222 = New Label()
        Label223 = New Label()
        Label224 = New Label()
        Label225 = New Label()
        Label226 = New Label()
        Label227 = New Label()
        Label228 = New Label()
        Label229 = New Label()
        Label230 = New Label()
        Label231 = New Label()
        Label232 = New Label()
        Label233 = New Label()
        Label234 = New Label()
        Label235 = New Label()
        Label236 = New Label()
        Label237 = New Label()
        Label238 = New Label()
        Label239 = New Label()
        Label240 = New Label()
        Label241 = New Label()
        Label242 = New Label()
        Label243 = New Label()
        Label168 = New Label()
        Label169 = New Label()
        Label170 = New Label()
        Label171 = New Label()
        Label172 = New Label()
        Label173 = New Label()
        Label174 = New Label()
        Label175 = New Label()
        Label176 = New Label()
        Label177 = New Label()
        Label178 = New Label()
        Label179 = New Label()
        Label180 = New Label()
        Label181 = New Label()
        Label182 = New Label()
        Label183 = New Label()
        Label184 = New Label()
        Label189 = New Label()
        Label190 = New Label()
        Label191 = New Label()
        Label192 = New Label()
        Label193 = New Label()
        Label194 = New Label()
        Label195 = New Label()
        Label196 = New Label()
        Label197 = New Label()
        Label198 = New Label()
        Label199 = New Label()
        Label200 = New Label()
        Label201 = New Label()
        Label202 = New Label()
        Label203 = New Label()
        Label204 = New Label()
        Label205 = New Label()
        Label206 = New Label()
        Label207 = New Label()
        Label132 = New Label()
        Label133 = New Label()
        Label134 = New Label()
        Label135 = New Label()
        Label136 = New Label()
        Label137 = New Label()
        Label138 = New Label()
        Label139 = New Label()
        Label140 = New Label()
        Label141 = New Label()
        Label142 = New Label()
        Label143 = New Label()
        Label144 = New Label()
        Label145 = New Label()
        Label146 = New Label()
        Label147 = New Label()
        Label148 = New Label()
        Label149 = New Label()
        Label150 = New Label()
        Label151 = New Label()
        Label152 = New Label()
        Label153 = New Label()
        Label154 = New Label()
        Label155 = New Label()
        Label156 = New Label()
        Label157 = New Label()
        Label158 = New Label()
        Label159 = New Label()
        Label160 = New Label()
        Label161 = New Label()
        Label162 = New Label()
        Label163 = New Label()
        Label164 = New Label()
        Label165 = New Label()
        Label166 = New Label()
        Label167 = New Label()
        Label129 = New Label()
        Label130 = New Label()
        Label131 = New Label()
        Label126 = New Label()
        Label127 = New Label()
        Label128 = New Label()
        Label108 = New Label()
        Label109 = New Label()
        Label110 = New Label()
        Label111 = New Label()
        Label112 = New Label()
        Label113 = New Label()
        Label114 = New Label()
        Label115 = New Label()
        Label116 = New Label()
        Label117 = New Label()
        Label118 = New Label()
        Label119 = New Label()
        Label120 = New Label()
        Label121 = New Label()
        Label122 = New Label()
        Label123 = New Label()
        Label124 = New Label()
        Label125 = New Label()
        Label99 = New Label()
        Label100 = New Label()
        Label101 = New Label()
        Label102 = New Label()
        Label103 = New Label()
        Label104 = New Label()
        Label105 = New Label()
        Label106 = New Label()
        Label107 = New Label()
        Label96 = New Label()
        Label97 = New Label()
        Label98 = New Label()
        Label486 = New Label()
        Label487 = New Label()
        Label488 = New Label()
        Label489 = New Label()
        Label491 = New Label()
        Label492 = New Label()
        Label493 = New Label()
        Label494 = New Label()
        Label495 = New Label()
        Label496 = New Label()
        Label497 = New Label()
        Label498 = New Label()
        Label499 = New Label()
        Label500 = New Label()
        Label501 = New Label()
        Label502 = New Label()
        Label61 = New Label()
        Label407 = New Label()
        Label408 = New Label()
        Label409 = New Label()
        Label410 = New Label()
        Label412 = New Label()
        Label413 = New Label()
        Label414 = New Label()
        Label415 = New Label()
        Label416 = New Label()
        Label417 = New Label()
        Label418 = New Label()
        Label419 = New Label()
        Label465 = New Label()
        Label466 = New Label()
        Label467 = New Label()
        Label468 = New Label()
        Label390 = New Label()
        Label391 = New Label()
        Label392 = New Label()
        Label393 = New Label()
        Label395 = New Label()
        Label396 = New Label()
        Label397 = New Label()
        Label398 = New Label()
        Label399 = New Label()
        Label400 = New Label()
        Label401 = New Label()
        Label402 = New Label()
        Label403 = New Label()
        Label404 = New Label()
        Label405 = New Label()
        Label406 = New Label()
        Label511 = New Label()
        Label510 = New Label()
        Label509 = New Label()
        Label508 = New Label()
        Label388 = New Label()
        Label389 = New Label()
        Label386 = New Label()
        Label387 = New Label()
        Label384 = New Label()
        Label385 = New Label()
        Label382 = New Label()
        Label383 = New Label()
        Label380 = New Label()
        Label381 = New Label()
        Label379 = New Label()
        Label378 = New Label()
        Label371 = New Label()
        Label58 = New Label()
        Label59 = New Label()
        TimerV = New Timer(components)
        TimerAll = New Timer(components)
        zOpenFile = New OpenFileDialog()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()

    End Sub

    Friend WithEvents Label14 As Label
    Friend WithEvents NumericUpDown16 As NumericUpDown
    Friend WithEvents NumericUpDown17 As NumericUpDown
    Friend WithEvents NumericUpDown18 As NumericUpDown
    Friend WithEvents CheckBox9 As CheckBox
    Friend WithEvents CheckBox10 As CheckBox
    Friend WithEvents Label13 As Label
    Friend WithEvents NumericUpDown13 As NumericUpDown
    Friend WithEvents NumericUpDown14 As NumericUpDown
    Friend WithEvents NumericUpDown15 As NumericUpDown
    Friend WithEvents CheckBox7 As CheckBox
    Friend WithEvents CheckBox8 As CheckBox
    Friend WithEvents Label12 As Label
    Friend WithEvents NumericUpDown10 As NumericUpDown
    Friend WithEvents NumericUpDown11 As NumericUpDown
    Friend WithEvents NumericUpDown12 As NumericUpDown
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents Label11 As Label
    Friend WithEvents NumericUpDown7 As NumericUpDown
    Friend WithEvents NumericUpDown8 As NumericUpDown
    Friend WithEvents NumericUpDown9 As NumericUpDown
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents Label10 As Label
    Friend WithEvents NumericUpDown4 As NumericUpDown
    Friend WithEvents NumericUpDown5 As NumericUpDown
    Friend WithEvents NumericUpDown6 As NumericUpDown
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents Label9 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents NumericUpDown3 As NumericUpDown
    Friend WithEvents Button62 As Button
    Friend WithEvents Button63 As Button
    Friend WithEvents Button60 As Button
    Friend WithEvents Button61 As Button
    Friend WithEvents Button55 As Button
    Friend WithEvents Button56 As Button
    Friend WithEvents Button52 As Button
    Friend WithEvents Button53 As Button
    Friend WithEvents Button54 As Button
    Friend WithEvents Button40 As Button
    Friend WithEvents Button42 As Button
    Friend WithEvents Panel48 As Panel
    Friend WithEvents Panel22 As Panel
    Friend WithEvents Label27 As Label
    Friend WithEvents Panel17 As Panel
    Friend WithEvents Label73 As Label
    Friend WithEvents Button45 As Button
    Friend WithEvents Label83 As Label
    Friend WithEvents Button41 As Button
    Friend WithEvents Label26 As Label
    Friend WithEvents Button38 As Button
    Friend WithEvents Button39 As Button
    Friend WithEvents Label81 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents SysRoute As Button
    Friend WithEvents Button57 As Button
    Friend WithEvents SysInputChaGainBt As Button
    Friend WithEvents SysInputChaPeqBt As Button
    Friend WithEvents Panel37 As Panel
    Friend WithEvents Panel20 As Panel
    Friend WithEvents Panel25 As Panel
    Friend WithEvents GroupBox13 As GroupBox
    Friend WithEvents Button89 As Button
    Friend WithEvents NumericUpDown49 As NumericUpDown
    Friend WithEvents Label95 As Label
    Friend WithEvents Button87 As Button
    Friend WithEvents NumericUpDown47 As NumericUpDown
    Friend WithEvents Label93 As Label
    Friend WithEvents Button86 As Button
    Friend WithEvents NumericUpDown46 As NumericUpDown
    Friend WithEvents Label92 As Label
    Friend WithEvents Panel38 As Panel
    Friend WithEvents Label88 As Label
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents Button83 As Button
    Friend WithEvents NumericUpDown43 As NumericUpDown
    Friend WithEvents InputVolMaxButton As Button
    Friend WithEvents Label87 As Label
    Friend WithEvents InputVolMax As NumericUpDown
    Friend WithEvents Button85 As Button
    Friend WithEvents Label374 As Label
    Friend WithEvents NumericUpDown45 As NumericUpDown
    Friend WithEvents Label91 As Label
    Friend WithEvents Panel36 As Panel
    Friend WithEvents Label89 As Label
    Friend WithEvents Label208 As Label
    Friend WithEvents Label209 As Label
    Friend WithEvents Label210 As Label
    Friend WithEvents Label211 As Label
    Friend WithEvents Label212 As Label
    Friend WithEvents Label213 As Label
    Friend WithEvents Label214 As Label
    Friend WithEvents Label215 As Label
    Friend WithEvents Label216 As Label
    Friend WithEvents Label217 As Label
    Friend WithEvents Label218 As Label
    Friend WithEvents Label219 As Label
    Friend WithEvents Label220 As Label
    Friend WithEvents Label221 As Label
    Friend WithEvents Label222 As Label
    Friend WithEvents Label223 As Label
    Friend WithEvents Label224 As Label
    Friend WithEvents Label225 As Label
    Friend WithEvents Label226 As Label
    Friend WithEvents Label227 As Label
    Friend WithEvents Label228 As Label
    Friend WithEvents Label229 As Label
    Friend WithEvents Label230 As Label
    Friend WithEvents Label231 As Label
    Friend WithEvents Label232 As Label
    Friend WithEvents Label233 As Label
    Friend WithEvents Label234 As Label
    Friend WithEvents Label235 As Label
    Friend WithEvents Label236 As Label
    Friend WithEvents Label237 As Label
    Friend WithEvents Label238 As Label
    Friend WithEvents Label239 As Label
    Friend WithEvents Label240 As Label
    Friend WithEvents Label241 As Label
    Friend WithEvents Label242 As Label
    Friend WithEvents Label243 As Label
    Friend WithEvents Label168 As Label
    Friend WithEvents Label169 As Label
    Friend WithEvents Label171 As Label
    Friend WithEvents Label172 As Label
    Friend WithEvents Label174 As Label
    Friend WithEvents Label175 As Label
    Friend WithEvents Label177 As Label
    Friend WithEvents Label178 As Label
    Friend WithEvents Label179 As Label
    Friend WithEvents Label181 As Label
    Friend WithEvents Label183 As Label
    Friend WithEvents Label184 As Label
    Friend WithEvents Label190 As Label
    Friend WithEvents Label191 As Label
    Friend WithEvents Label192 As Label
    Friend WithEvents Label194 As Label
    Friend WithEvents Label196 As Label
    Friend WithEvents Label197 As Label
    Friend WithEvents Label199 As Label
    Friend WithEvents Label200 As Label
    Friend WithEvents Label201 As Label
    Friend WithEvents Label203 As Label
    Friend WithEvents Label205 As Label
    Friend WithEvents Label206 As Label
    Friend WithEvents Label132 As Label
    Friend WithEvents Label133 As Label
    Friend WithEvents Label134 As Label
    Friend WithEvents Label135 As Label
    Friend WithEvents Label136 As Label
    Friend WithEvents Label137 As Label
    Friend WithEvents Label138 As Label
    Friend WithEvents Label139 As Label
    Friend WithEvents Label140 As Label
    Friend WithEvents Label141 As Label
    Friend WithEvents Label142 As Label
    Friend WithEvents Label143 As Label
    Friend WithEvents Label144 As Label
    Friend WithEvents Label145 As Label
    Friend WithEvents Label146 As Label
    Friend WithEvents Label147 As Label
    Friend WithEvents Label148 As Label
    Friend WithEvents Label149 As Label
    Friend WithEvents Label150 As Label
    Friend WithEvents Label151 As Label
    Friend WithEvents Label152 As Label
    Friend WithEvents Label153 As Label
    Friend WithEvents Label154 As Label
    Friend WithEvents Label155 As Label
    Friend WithEvents Label156 As Label
    Friend WithEvents Label157 As Label
    Friend WithEvents Label158 As Label
    Friend WithEvents Label159 As Label
    Friend WithEvents Label160 As Label
    Friend WithEvents Label161 As Label
    Friend WithEvents Label162 As Label
    Friend WithEvents Label163 As Label
    Friend WithEvents Label164 As Label
    Friend WithEvents Label165 As Label
    Friend WithEvents Label166 As Label
    Friend WithEvents Label167 As Label
    Friend WithEvents Label129 As Label
    Friend WithEvents Label130 As Label
    Friend WithEvents Label131 As Label
    Friend WithEvents Label126 As Label
    Friend WithEvents Label127 As Label
    Friend WithEvents Label128 As Label
    Friend WithEvents Label108 As Label
    Friend WithEvents Label109 As Label
    Friend WithEvents Label110 As Label
    Friend WithEvents Label111 As Label
    Friend WithEvents Label112 As Label
    Friend WithEvents Label113 As Label
    Friend WithEvents Label114 As Label
    Friend WithEvents Label115 As Label
    Friend WithEvents Label116 As Label
    Friend WithEvents Label117 As Label
    Friend WithEvents Label118 As Label
    Friend WithEvents Label119 As Label
    Friend WithEvents Label120 As Label
    Friend WithEvents Label121 As Label
    Friend WithEvents Label122 As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents saveToDeviceToolStripTextBox As ToolStripMenuItem
    Friend WithEvents saveToMcu1 As ToolStripMenuItem
    Friend WithEvents saveToMcu2 As ToolStripMenuItem
    Friend WithEvents saveToMcu3 As ToolStripMenuItem
    Friend WithEvents saveToMcu4 As ToolStripMenuItem
    Friend WithEvents saveToMcu5 As ToolStripMenuItem
    Friend WithEvents saveToMcu6 As ToolStripMenuItem
    Friend WithEvents saveToMcu7 As ToolStripMenuItem
    Friend WithEvents saveToMcu8 As ToolStripMenuItem
    Friend WithEvents saveToMcu9 As ToolStripMenuItem
    Friend WithEvents saveToMcu10 As ToolStripMenuItem
    Friend WithEvents saveToMcu11 As ToolStripMenuItem
    Friend WithEvents saveToMcu12 As ToolStripMenuItem
    Friend WithEvents saveToMcu13 As ToolStripMenuItem
    Friend WithEvents saveToMcu14 As ToolStripMenuItem
    Friend WithEvents saveToMcu15 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SetToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuSetUSB As ToolStripMenuItem
    Friend WithEvents DeviceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Device0 As ToolStripMenuItem
    Friend WithEvents Device1 As ToolStripMenuItem
    Friend WithEvents LanguageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LanguageEng As ToolStripMenuItem
    Friend WithEvents LanguageChn As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LabelMsg As Label
    Friend WithEvents GroupBoxMatrix As GroupBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents BtPanel As Button
    Friend WithEvents BtSystemset As Button
    Friend WithEvents BtRoute As Button
    Friend WithEvents BtGain As Button
    Friend WithEvents BtDelay As Button
    Friend WithEvents BtInputA As Button
    Friend WithEvents BtInputB As Button
    Friend WithEvents BtInputC As Button
    Friend WithEvents BtInputD As Button
    Friend WithEvents BtOutputA As Button
    Friend WithEvents BtOutputB As Button
    Friend WithEvents BtOutputC As Button
    Friend WithEvents BtOutputD As Button
    Friend WithEvents BtTest As Button
    Friend WithEvents Button44 As Button
    Friend WithEvents GroupBoxEq As GroupBox
    Friend WithEvents GroupBox28 As GroupBox
    Friend WithEvents Button104 As Button
    Friend WithEvents Panel41 As Panel
    Friend WithEvents CheckBox11 As CheckBox
    Friend WithEvents CheckBox72 As CheckBox
    Friend WithEvents CheckBox73 As CheckBox
    Friend WithEvents CheckBox74 As CheckBox
    Friend WithEvents CheckBox75 As CheckBox
    Friend WithEvents CheckBox76 As CheckBox
    Friend WithEvents CheckBox77 As CheckBox
    Friend WithEvents CheckBox78 As CheckBox
    Friend WithEvents CheckBox79 As CheckBox
    Friend WithEvents CheckBox80 As CheckBox
    Friend WithEvents CheckBox81 As CheckBox
    Friend WithEvents CheckBox82 As CheckBox
    Friend WithEvents CheckBox83 As CheckBox
    Friend WithEvents CheckBox84 As CheckBox
    Friend WithEvents CheckBox85 As CheckBox
    Friend WithEvents CheckBox86 As CheckBox
    Friend WithEvents CheckBox87 As CheckBox
    Friend WithEvents CheckBox88 As CheckBox
    Friend WithEvents CheckBox89 As CheckBox
    Friend WithEvents CheckBox90 As CheckBox
    Friend WithEvents Label245 As Label
    Friend WithEvents Label246 As Label
    Friend WithEvents Label247 As Label
    Friend WithEvents Label248 As Label
    Friend WithEvents Label249 As Label
    Friend WithEvents Label250 As Label
    Friend WithEvents Label251 As Label
    Friend WithEvents Label252 As Label
    Friend WithEvents Label253 As Label
    Friend WithEvents Label254 As Label
    Friend WithEvents NumericUpDown104 As NumericUpDown
    Friend WithEvents NumericUpDown105 As NumericUpDown
    Friend WithEvents NumericUpDown106 As NumericUpDown
    Friend WithEvents NumericUpDown107 As NumericUpDown
    Friend WithEvents NumericUpDown108 As NumericUpDown
    Friend WithEvents NumericUpDown109 As NumericUpDown
    Friend WithEvents NumericUpDown110 As NumericUpDown
    Friend WithEvents NumericUpDown111 As NumericUpDown
    Friend WithEvents NumericUpDown112 As NumericUpDown
    Friend WithEvents NumericUpDown113 As NumericUpDown
    Friend WithEvents NumericUpDown114 As NumericUpDown
    Friend WithEvents NumericUpDown115 As NumericUpDown
    Friend WithEvents NumericUpDown116 As NumericUpDown
    Friend WithEvents NumericUpDown117 As NumericUpDown
    Friend WithEvents NumericUpDown118 As NumericUpDown
    Friend WithEvents NumericUpDown119 As NumericUpDown
    Friend WithEvents NumericUpDown120 As NumericUpDown
    Friend WithEvents NumericUpDown121 As NumericUpDown
    Friend WithEvents NumericUpDown122 As NumericUpDown
    Friend WithEvents NumericUpDown123 As NumericUpDown
    Friend WithEvents NumericUpDown124 As NumericUpDown
    Friend WithEvents NumericUpDown125 As NumericUpDown
    Friend WithEvents NumericUpDown126 As NumericUpDown
    Friend WithEvents NumericUpDown127 As NumericUpDown
    Friend WithEvents NumericUpDown128 As NumericUpDown
    Friend WithEvents NumericUpDown129 As NumericUpDown
    Friend WithEvents NumericUpDown130 As NumericUpDown
    Friend WithEvents NumericUpDown131 As NumericUpDown
    Friend WithEvents NumericUpDown132 As NumericUpDown
    Friend WithEvents NumericUpDown133 As NumericUpDown
    Friend WithEvents Button105 As Button
    Friend WithEvents Label264 As Label
    Friend WithEvents Label265 As Label
    Friend WithEvents Label266 As Label
    Friend WithEvents GroupBoxHLP As Windows.Forms.GroupBox
    Friend WithEvents ComboBox6 As Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown134 As Windows.Forms.NumericUpDown
    Friend WithEvents Label267 As Windows.Forms.Label
    Friend WithEvents NumericUpDown135 As Windows.Forms.NumericUpDown
    Friend WithEvents Label268 As Windows.Forms.Label
    Friend WithEvents Panel42 As Windows.Forms.Panel
    Friend WithEvents Label275 As Windows.Forms.Label
    Friend WithEvents Label276 As Windows.Forms.Label
    Friend WithEvents Label277 As Windows.Forms.Label
    Friend WithEvents Label278 As Windows.Forms.Label
    Friend WithEvents Label279 As Windows.Forms.Label
    Friend WithEvents Label280 As Windows.Forms.Label
    Friend WithEvents Label281 As Windows.Forms.Label
    Friend WithEvents Label282 As Windows.Forms.Label
    Friend WithEvents Label283 As Windows.Forms.Label
    Friend WithEvents Label284 As Windows.Forms.Label
    Friend WithEvents Label285 As Windows.Forms.Label
    Friend WithEvents Label286 As Windows.Forms.Label
    Friend WithEvents Label287 As Windows.Forms.Label
    Friend WithEvents Label288 As Windows.Forms.Label
    Friend WithEvents Label289 As Windows.Forms.Label
    Friend WithEvents Label290 As Windows.Forms.Label
    Friend WithEvents Label291 As Windows.Forms.Label
    Friend WithEvents PictureBox18 As Windows.Forms.PictureBox
    Friend WithEvents Panel33 As Windows.Forms.Panel
    Friend WithEvents EqTiShi As Windows.Forms.Label
    Friend WithEvents LabelStatus As Windows.Forms.Label
    Friend WithEvents GroupBoxTest As Windows.Forms.GroupBox
    Friend WithEvents CheckBox12 As Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As Windows.Forms.CheckBox
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TestText As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxPanel As System.Windows.Forms.GroupBox
    Friend WithEvents Button0 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown22 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown21 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown20 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown31 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown32 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown33 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown34 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown27 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown28 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown29 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown30 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown23 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown24 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown25 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown26 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Panel23 As Panel
    Friend WithEvents Label33 As Label
    Friend WithEvents Button65 As Button
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents Button66 As Button
    Friend WithEvents Label34 As Label
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Button25 As Button
    Friend WithEvents Panel16 As Panel
    Friend WithEvents Label23 As Label
    Friend WithEvents Button26 As Button
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Button27 As Button
    Friend WithEvents Label24 As Label
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Button21 As Button
    Friend WithEvents Panel15 As Panel
    Friend WithEvents Label21 As Label
    Friend WithEvents Button22 As Button
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Button23 As Button
    Friend WithEvents Label22 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Button16 As Button
    Friend WithEvents Panel14 As Panel
    Friend WithEvents Label19 As Label
    Friend WithEvents Button17 As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button18 As Button
    Friend WithEvents Label20 As Label
    Friend WithEvents GroupBox12 As GroupBox
    Friend WithEvents Button19 As Button
    Friend WithEvents Panel94 As Panel
    Friend WithEvents Label54 As Label
    Friend WithEvents Button24 As Button
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents Button20 As Button
    Friend WithEvents Label68 As Label
    Friend WithEvents NumericUpDown35 As NumericUpDown
    Friend WithEvents Label35 As Label
    Friend WithEvents Panel30 As Panel
    Friend WithEvents Label43 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents NumericUpDown39 As NumericUpDown
    Friend WithEvents Panel31 As Panel
    Friend WithEvents Label45 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents NumericUpDown40 As NumericUpDown
    Friend WithEvents Panel32 As Panel
    Friend WithEvents Label47 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents NumericUpDown41 As NumericUpDown
    Friend WithEvents Panel35 As Panel
    Friend WithEvents Label49 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents NumericUpDown42 As NumericUpDown
    Friend WithEvents Panel29 As Panel
    Friend WithEvents Label41 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents NumericUpDown38 As NumericUpDown
    Friend WithEvents Panel28 As Panel
    Friend WithEvents Label39 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents NumericUpDown37 As NumericUpDown
    Friend WithEvents Panel26 As Panel
    Friend WithEvents Label37 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents NumericUpDown36 As NumericUpDown
    Friend WithEvents Panel24 As Panel
    Friend WithEvents Label36 As Label
    Friend WithEvents GroupBox55 As GroupBox
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Label564 As Label
    Friend WithEvents sysDelayUnit As ComboBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label15 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents BtVumeter As System.Windows.Forms.Button
    Friend WithEvents GroupBoxVumeter As System.Windows.Forms.GroupBox
    Friend WithEvents TabPageVmeterGroupBoxInput As System.Windows.Forms.GroupBox
    Friend WithEvents Label407 As System.Windows.Forms.Label
    Friend WithEvents Label408 As System.Windows.Forms.Label
    Friend WithEvents Label409 As System.Windows.Forms.Label
    Friend WithEvents Label410 As System.Windows.Forms.Label
    Friend WithEvents Label411 As System.Windows.Forms.Label
    Friend WithEvents Label412 As System.Windows.Forms.Label
    Friend WithEvents Label413 As System.Windows.Forms.Label
    Friend WithEvents Label414 As System.Windows.Forms.Label
    Friend WithEvents Label415 As System.Windows.Forms.Label
    Friend WithEvents Label416 As System.Windows.Forms.Label
    Friend WithEvents Label417 As System.Windows.Forms.Label
    Friend WithEvents Label418 As System.Windows.Forms.Label
    Friend WithEvents Label419 As System.Windows.Forms.Label
    Friend WithEvents Label465 As System.Windows.Forms.Label
    Friend WithEvents Label466 As System.Windows.Forms.Label
    Friend WithEvents Label467 As System.Windows.Forms.Label
    Friend WithEvents Label468 As System.Windows.Forms.Label
    Friend WithEvents Label390 As System.Windows.Forms.Label
    Friend WithEvents Label391 As System.Windows.Forms.Label
    Friend WithEvents Label392 As System.Windows.Forms.Label
    Friend WithEvents Label393 As System.Windows.Forms.Label
    Friend WithEvents Label394 As System.Windows.Forms.Label
    Friend WithEvents Label395 As System.Windows.Forms.Label
    Friend WithEvents Label396 As System.Windows.Forms.Label
    Friend WithEvents Label397 As System.Windows.Forms.Label
    Friend WithEvents Label398 As System.Windows.Forms.Label
    Friend WithEvents Label399 As System.Windows.Forms.Label
    Friend WithEvents Label400 As System.Windows.Forms.Label
    Friend WithEvents Label401 As System.Windows.Forms.Label
    Friend WithEvents Label402 As System.Windows.Forms.Label
    Friend WithEvents Label403 As System.Windows.Forms.Label
    Friend WithEvents Label404 As System.Windows.Forms.Label
    Friend WithEvents Label405 As System.Windows.Forms.Label
    Friend WithEvents Label406 As System.Windows.Forms.Label
    Friend WithEvents Label511 As System.Windows.Forms.Label
    Friend WithEvents Label510 As System.Windows.Forms.Label
    Friend WithEvents Label509 As System.Windows.Forms.Label
    Friend WithEvents Label508 As System.Windows.Forms.Label
    Friend WithEvents Label507 As System.Windows.Forms.Label
    Friend WithEvents Label388 As System.Windows.Forms.Label
    Friend WithEvents Label389 As System.Windows.Forms.Label
    Friend WithEvents Label386 As System.Windows.Forms.Label
    Friend WithEvents Label387 As System.Windows.Forms.Label
    Friend WithEvents Label384 As System.Windows.Forms.Label
    Friend WithEvents Label385 As System.Windows.Forms.Label
    Friend WithEvents Label382 As System.Windows.Forms.Label
    Friend WithEvents Label383 As System.Windows.Forms.Label
    Friend WithEvents Label380 As System.Windows.Forms.Label
    Friend WithEvents Label381 As System.Windows.Forms.Label
    Friend WithEvents Label379 As System.Windows.Forms.Label
    Friend WithEvents Label378 As System.Windows.Forms.Label
    Friend WithEvents Label371 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label486 As System.Windows.Forms.Label
    Friend WithEvents Label487 As System.Windows.Forms.Label
    Friend WithEvents Label488 As System.Windows.Forms.Label
    Friend WithEvents Label489 As System.Windows.Forms.Label
    Friend WithEvents Label490 As System.Windows.Forms.Label
    Friend WithEvents Label491 As System.Windows.Forms.Label
    Friend WithEvents Label492 As System.Windows.Forms.Label
    Friend WithEvents Label493 As System.Windows.Forms.Label
    Friend WithEvents Label494 As System.Windows.Forms.Label
    Friend WithEvents Label495 As System.Windows.Forms.Label
    Friend WithEvents Label496 As System.Windows.Forms.Label
    Friend WithEvents Label497 As System.Windows.Forms.Label
    Friend WithEvents Label498 As System.Windows.Forms.Label
    Friend WithEvents Label499 As System.Windows.Forms.Label
    Friend WithEvents Label500 As System.Windows.Forms.Label
    Friend WithEvents Label501 As System.Windows.Forms.Label
    Friend WithEvents Label502 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents GroupBox56 As System.Windows.Forms.GroupBox
    Friend WithEvents sysSetPre13 As Button
    Friend WithEvents sysSetPre14 As Button
    Friend WithEvents sysSetPre15 As Button
    Friend WithEvents sysSetPre7 As Button
    Friend WithEvents sysSetPre8 As Button
    Friend WithEvents sysSetPre9 As Button
    Friend WithEvents sysSetPre10 As Button
    Friend WithEvents sysSetPre11 As Button
    Friend WithEvents sysSetPre12 As Button
    Friend WithEvents sysSetPre4 As Button
    Friend WithEvents sysSetPre5 As Button
    Friend WithEvents sysSetPre6 As Button
    Friend WithEvents sysSetPre1 As Button
    Friend WithEvents sysSetPre2 As Button
    Friend WithEvents sysSetPre3 As Button
    Friend WithEvents sysResetBt As Button
    Friend WithEvents Button71 As Button
    Friend WithEvents Button72 As Button
    Friend WithEvents Button73 As Button
    Friend WithEvents Button74 As Button
    Friend WithEvents Label62 As Label
    Friend WithEvents Button70 As Button
    Friend WithEvents Button69 As Button
    Friend WithEvents Button68 As Button
    Friend WithEvents Button67 As Button
    Friend WithEvents Label60 As Label
    Friend WithEvents MenuSetWiFi As ToolStripMenuItem
    Friend WithEvents Button78 As Button
    Friend WithEvents Button77 As Button
    Friend WithEvents Button76 As Button
    Friend WithEvents Button75 As Button
    Friend WithEvents Button80 As Button
    Friend WithEvents Button79 As Button
    Friend WithEvents Label63 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents Label84 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents Label77 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents Label71 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents AlwaysSendCheckBox As CheckBox
    Friend WithEvents TimerV As Windows.Forms.Timer
    Public WithEvents BtClearAll As Button
    Public WithEvents Button81 As Button
    Friend WithEvents Test1 As TextBox
    Public WithEvents Button82 As Button
    Friend WithEvents Test0 As TextBox
    Public WithEvents BtClear As Button
    Friend WithEvents Test As TextBox
    Friend WithEvents TimerAll As Windows.Forms.Timer
    Friend WithEvents Label86 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents ComboBox18 As ComboBox
    Friend WithEvents ComboBox17 As ComboBox
    Friend WithEvents ComboBox16 As ComboBox
    Friend WithEvents ComboBox15 As ComboBox
    Friend WithEvents ComboBox14 As ComboBox
    Friend WithEvents ComboBox13 As ComboBox
    Friend WithEvents ComboBox12 As ComboBox
    Friend WithEvents ComboBox11 As ComboBox
    Friend WithEvents ComboBox10 As ComboBox
    Friend WithEvents ComboBox9 As ComboBox
    Friend WithEvents ComboBox8 As ComboBox
    Friend WithEvents ComboBox7 As ComboBox
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents GroupLimiter As GroupBox
    Friend WithEvents Label123 As Label
    Friend WithEvents Label124 As Label
    Friend WithEvents Label125 As Label
    Friend WithEvents Label99 As Label
    Friend WithEvents Label100 As Label
    Friend WithEvents Label101 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents Label105 As Label
    Friend WithEvents Label106 As Label
    Friend WithEvents Label107 As Label
    Friend WithEvents Label96 As Label
    Friend WithEvents Label97 As Label
    Friend WithEvents Label98 As Label
    Friend WithEvents DelayInToOut As Panel
    Friend WithEvents zOpenFile As OpenFileDialog
    Friend WithEvents zSaveFile As SaveFileDialog
    Friend WithEvents GroupBox61 As GroupBox
    Friend WithEvents sysSetPre16 As Button
    Friend WithEvents saveToMcu16 As ToolStripMenuItem
    Friend WithEvents ReNameContextMenuStripPre16 As ContextMenuStrip
    Friend WithEvents ReNamePre16 As ToolStripMenuItem
    Friend WithEvents ReNameContextMenuStripPre13 As ContextMenuStrip
    Friend WithEvents ReNamePre13 As ToolStripMenuItem
    Friend WithEvents ReNameContextMenuStripPre14 As ContextMenuStrip
    Friend WithEvents ReNamePre14 As ToolStripMenuItem
    Friend WithEvents ReNameContextMenuStripPre15 As ContextMenuStrip
    Friend WithEvents ReNamePre15 As ToolStripMenuItem
    Friend WithEvents ReNameContextMenuStripPre7 As ContextMenuStrip
    Friend WithEvents ReNamePre7 As ToolStripMenuItem
    Friend WithEvents ReNameContextMenuStripPre8 As ContextMenuStrip
    Friend WithEvents ReNamePre8 As ToolStripMenuItem
    Friend WithEvents ReNameContextMenuStripPre9 As ContextMenuStrip
    Friend WithEvents ReNamePre9 As ToolStripMenuItem
    Friend WithEvents ReNameContextMenuStripPre10 As ContextMenuStrip
    Friend WithEvents ReNamePre10 As ToolStripMenuItem
    Friend WithEvents ReNameContextMenuStripPre11 As ContextMenuStrip
    Friend WithEvents ReNamePre11 As ToolStripMenuItem
    Friend WithEvents ReNameContextMenuStripPre12 As ContextMenuStrip
    Friend WithEvents ReNamePre12 As ToolStripMenuItem
    Friend WithEvents ReNameContextMenuStripPre5 As ContextMenuStrip
    Friend WithEvents ReNamePre5 As ToolStripMenuItem
    Friend WithEvents ReNameContextMenuStripPre6 As ContextMenuStrip
    Friend WithEvents ReNamePre6 As ToolStripMenuItem
    Friend WithEvents ReNameContextMenuStripPre1 As ContextMenuStrip
    Friend WithEvents ReNamePre1 As ToolStripMenuItem
    Friend WithEvents ReNameContextMenuStripPre2 As ContextMenuStrip
    Friend WithEvents ReNamePre2 As ToolStripMenuItem
    Friend WithEvents ReNameContextMenuStripPre3 As ContextMenuStrip
    Friend WithEvents ReNamePre3 As ToolStripMenuItem
    Friend WithEvents ReNameContextMenuStripPre4 As ContextMenuStrip
    Friend WithEvents ReNamePre4 As ToolStripMenuItem
    Friend WithEvents Label244 As Label
    Friend WithEvents SourceSelect As ComboBox
    Friend WithEvents GainVolMaxBtAll As Button
    Friend WithEvents GainVolMaxNumAll As NumericUpDown
    Friend WithEvents Label255 As Label
    Friend WithEvents GroupBox14 As GroupBox
    Friend WithEvents GainBtAll As Button
    Friend WithEvents Panel39 As Panel
    Friend WithEvents Label256 As Label
    Friend WithEvents GainPictureBoxAll As PictureBox
    Friend WithEvents GainTextAll As TextBox
    Friend WithEvents GainMuteBtAll As Button
    Friend WithEvents Label257 As Label
    Friend WithEvents sysLockBt As Button
    Friend WithEvents PowerBt As Button
    Friend WithEvents GroupBox15 As GroupBox
    Friend WithEvents Label258 As Label
    Friend WithEvents Label259 As Label
    Friend WithEvents Label260 As Label
    Friend WithEvents Label261 As Label
    Friend WithEvents Label262 As Label
    Friend WithEvents Label263 As Label
    Friend WithEvents Label269 As Label
    Friend WithEvents Label270 As Label
    Friend WithEvents Label271 As Label
    Friend WithEvents Label272 As Label
    Friend WithEvents Label273 As Label
    Friend WithEvents Label274 As Label
    Friend WithEvents Label292 As Label
    Friend WithEvents Label293 As Label
    Friend WithEvents Label294 As Label
    Friend WithEvents Label295 As Label
    Friend WithEvents Label296 As Label
    Friend WithEvents Label297 As Label
    Friend WithEvents Label298 As Label
    Friend WithEvents Label299 As Label
    Friend WithEvents Label300 As Label
    Friend WithEvents Label301 As Label
    Friend WithEvents Label302 As Label
    Friend WithEvents Label303 As Label
    Friend WithEvents Label304 As Label
    Friend WithEvents Label305 As Label
    Friend WithEvents Label306 As Label
    Friend WithEvents Label307 As Label
    Friend WithEvents Label308 As Label
    Friend WithEvents Label309 As Label
    Friend WithEvents Label310 As Label
    Friend WithEvents Label311 As Label
    Friend WithEvents Label312 As Label
    Friend WithEvents Label313 As Label
    Friend WithEvents Label314 As Label
    Friend WithEvents Label315 As Label
    Friend WithEvents Label316 As Label
    Friend WithEvents Label317 As Label
    Friend WithEvents Label318 As Label
    Friend WithEvents Label319 As Label
    Friend WithEvents Label320 As Label
    Friend WithEvents Label321 As Label
    Friend WithEvents Label322 As Label
    Friend WithEvents Label323 As Label
    Friend WithEvents Label324 As Label
    Friend WithEvents Label325 As Label
    Friend WithEvents Label326 As Label
    Friend WithEvents Label327 As Label
    Friend WithEvents Label328 As Label
    Friend WithEvents Label329 As Label
    Friend WithEvents Label330 As Label
    Friend WithEvents Label331 As Label
    Friend WithEvents Label332 As Label
    Friend WithEvents Label333 As Label
    Friend WithEvents Label334 As Label
    Friend WithEvents Label335 As Label
    Friend WithEvents Label336 As Label
    Friend WithEvents Label337 As Label
    Friend WithEvents Label338 As Label
    Friend WithEvents Label339 As Label
    Friend WithEvents Label340 As Label
    Friend WithEvents Label341 As Label
    Friend WithEvents Label342 As Label
    Friend WithEvents Label343 As Label
    Friend WithEvents Label344 As Label
    Friend WithEvents Label345 As Label
    Friend WithEvents Label346 As Label
    Friend WithEvents Label347 As Label
    Friend WithEvents Label348 As Label
    Friend WithEvents Label349 As Label
    Friend WithEvents Label350 As Label
    Friend WithEvents Label351 As Label
    Friend WithEvents Label352 As Label
    Friend WithEvents Label353 As Label
    Friend WithEvents Label354 As Label
    Friend WithEvents Label355 As Label
    Friend WithEvents Label356 As Label
    Friend WithEvents Label357 As Label
    Friend WithEvents Label358 As Label
    Friend WithEvents Label359 As Label
    Friend WithEvents Label360 As Label
    Friend WithEvents Label361 As Label
    Friend WithEvents Label362 As Label
    Friend WithEvents Label363 As Label
    Friend WithEvents Label364 As Label
    Friend WithEvents Label365 As Label
    Friend WithEvents Label366 As Label
    Friend WithEvents Label367 As Label
    Friend WithEvents Label368 As Label
    Friend WithEvents Label369 As System.Windows.Forms.Label
    Friend WithEvents Label370 As System.Windows.Forms.Label
    Friend WithEvents Label372 As System.Windows.Forms.Label
    Friend WithEvents Label373 As System.Windows.Forms.Label
    Friend WithEvents Label375 As System.Windows.Forms.Label
    Friend WithEvents Label376 As System.Windows.Forms.Label
    Friend WithEvents Label377 As System.Windows.Forms.Label
    Friend WithEvents Label420 As System.Windows.Forms.Label
    Friend WithEvents Label421 As System.Windows.Forms.Label
    Friend WithEvents Label422 As System.Windows.Forms.Label
    Friend WithEvents Label423 As System.Windows.Forms.Label
    Friend WithEvents Label424 As System.Windows.Forms.Label
    Friend WithEvents Label425 As System.Windows.Forms.Label
    Friend WithEvents Label426 As System.Windows.Forms.Label
    Friend WithEvents Label427 As System.Windows.Forms.Label
    Friend WithEvents Label428 As System.Windows.Forms.Label
    Friend WithEvents Label429 As System.Windows.Forms.Label
    Friend WithEvents Label430 As System.Windows.Forms.Label
    Friend WithEvents Label431 As System.Windows.Forms.Label
    Friend WithEvents Label432 As System.Windows.Forms.Label
    Friend WithEvents Label433 As System.Windows.Forms.Label
    Friend WithEvents Label434 As System.Windows.Forms.Label
    Friend WithEvents Label435 As System.Windows.Forms.Label
    Friend WithEvents Label436 As System.Windows.Forms.Label
    Friend WithEvents Label437 As System.Windows.Forms.Label
    Friend WithEvents Label438 As System.Windows.Forms.Label
    Friend WithEvents Label439 As System.Windows.Forms.Label
    Friend WithEvents Label440 As System.Windows.Forms.Label
    Friend WithEvents Label441 As System.Windows.Forms.Label
    Friend WithEvents Label442 As System.Windows.Forms.Label
    Friend WithEvents Label443 As System.Windows.Forms.Label
    Friend WithEvents Label444 As System.Windows.Forms.Label
    Friend WithEvents Label445 As System.Windows.Forms.Label
    Friend WithEvents Label446 As System.Windows.Forms.Label
    Friend WithEvents Label447 As System.Windows.Forms.Label
    Friend WithEvents Label448 As System.Windows.Forms.Label
    Friend WithEvents Label449 As System.Windows.Forms.Label
    Friend WithEvents Label450 As System.Windows.Forms.Label
    Friend WithEvents Label451 As System.Windows.Forms.Label
    Friend WithEvents Label452 As System.Windows.Forms.Label
    Friend WithEvents Label453 As System.Windows.Forms.Label
    Friend WithEvents Label454 As System.Windows.Forms.Label
    Friend WithEvents Label455 As System.Windows.Forms.Label
    Friend WithEvents Label456 As System.Windows.Forms.Label
    Friend WithEvents Label457 As System.Windows.Forms.Label
    Friend WithEvents Label458 As System.Windows.Forms.Label
    Friend WithEvents Label459 As System.Windows.Forms.Label
    Friend WithEvents Label460 As System.Windows.Forms.Label
    Friend WithEvents Label461 As System.Windows.Forms.Label
    Friend WithEvents Label462 As System.Windows.Forms.Label
    Friend WithEvents Label463 As System.Windows.Forms.Label
    Friend WithEvents Label464 As System.Windows.Forms.Label
    Friend WithEvents Label469 As System.Windows.Forms.Label
    Friend WithEvents Label470 As System.Windows.Forms.Label
    Friend WithEvents Label471 As System.Windows.Forms.Label
    Friend WithEvents Label472 As System.Windows.Forms.Label
    Friend WithEvents Label473 As System.Windows.Forms.Label
    Friend WithEvents Label474 As System.Windows.Forms.Label
    Friend WithEvents Label475 As System.Windows.Forms.Label
    Friend WithEvents Label476 As System.Windows.Forms.Label
    Friend WithEvents Label477 As System.Windows.Forms.Label
    Friend WithEvents Label478 As System.Windows.Forms.Label
    Friend WithEvents Label479 As System.Windows.Forms.Label
    Friend WithEvents Label480 As System.Windows.Forms.Label
    Friend WithEvents Label481 As System.Windows.Forms.Label
    Friend WithEvents Label482 As System.Windows.Forms.Label
    Friend WithEvents Label483 As System.Windows.Forms.Label
    Friend WithEvents Label484 As System.Windows.Forms.Label
    Friend WithEvents Label485 As System.Windows.Forms.Label
    Friend WithEvents Label503 As System.Windows.Forms.Label
    Friend WithEvents Label504 As System.Windows.Forms.Label
    Friend WithEvents Label505 As System.Windows.Forms.Label
    Friend WithEvents Label506 As System.Windows.Forms.Label
    Friend WithEvents Label512 As System.Windows.Forms.Label
    Friend WithEvents Label513 As System.Windows.Forms.Label
    Friend WithEvents Label514 As System.Windows.Forms.Label
    Friend WithEvents Label515 As System.Windows.Forms.Label
    Friend WithEvents Label516 As System.Windows.Forms.Label
    Friend WithEvents Label517 As System.Windows.Forms.Label
    Friend WithEvents Label518 As System.Windows.Forms.Label
    Friend WithEvents Label519 As System.Windows.Forms.Label
    Friend WithEvents Label520 As System.Windows.Forms.Label
    Friend WithEvents Label521 As System.Windows.Forms.Label
    Friend WithEvents Label522 As System.Windows.Forms.Label
    Friend WithEvents Label523 As System.Windows.Forms.Label
    Friend WithEvents Label524 As System.Windows.Forms.Label
    Friend WithEvents Label525 As System.Windows.Forms.Label
    Friend WithEvents Label526 As System.Windows.Forms.Label
    Friend WithEvents Label527 As System.Windows.Forms.Label
    Friend WithEvents Label528 As System.Windows.Forms.Label
    Friend WithEvents Label529 As System.Windows.Forms.Label
    Friend WithEvents Label530 As System.Windows.Forms.Label
    Friend WithEvents Label531 As System.Windows.Forms.Label
    Friend WithEvents Label532 As System.Windows.Forms.Label
    Friend WithEvents Label533 As System.Windows.Forms.Label
    Friend WithEvents Label534 As System.Windows.Forms.Label
    Friend WithEvents Label535 As System.Windows.Forms.Label
    Friend WithEvents Label536 As System.Windows.Forms.Label
    Friend WithEvents Label537 As System.Windows.Forms.Label
    Friend WithEvents Label538 As System.Windows.Forms.Label
    Friend WithEvents Label539 As System.Windows.Forms.Label
    Friend WithEvents Label540 As System.Windows.Forms.Label
    Friend WithEvents Label541 As System.Windows.Forms.Label
    Friend WithEvents Label542 As System.Windows.Forms.Label
    Friend WithEvents Label543 As System.Windows.Forms.Label
    Friend WithEvents Label544 As System.Windows.Forms.Label
    Friend WithEvents Label545 As System.Windows.Forms.Label
    Friend WithEvents Label546 As System.Windows.Forms.Label
    Friend WithEvents Label547 As System.Windows.Forms.Label
    Friend WithEvents Label548 As System.Windows.Forms.Label
    Friend WithEvents Label549 As System.Windows.Forms.Label
    Friend WithEvents Label550 As System.Windows.Forms.Label
    Friend WithEvents Label551 As System.Windows.Forms.Label
    Friend WithEvents Label552 As System.Windows.Forms.Label
    Friend WithEvents Label553 As System.Windows.Forms.Label
    Friend WithEvents Label554 As System.Windows.Forms.Label
    Friend WithEvents Label555 As System.Windows.Forms.Label
    Friend WithEvents Label556 As System.Windows.Forms.Label
    Friend WithEvents Label557 As System.Windows.Forms.Label
    Friend WithEvents Label558 As System.Windows.Forms.Label
    Friend WithEvents Label559 As System.Windows.Forms.Label
    Friend WithEvents Label560 As System.Windows.Forms.Label
    Friend WithEvents Label561 As System.Windows.Forms.Label
    Friend WithEvents Label562 As System.Windows.Forms.Label
    Friend WithEvents Label563 As System.Windows.Forms.Label
    Friend WithEvents Label565 As System.Windows.Forms.Label
    Friend WithEvents Label566 As System.Windows.Forms.Label
    Friend WithEvents ReadmeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonCDbridge As System.Windows.Forms.Button
    Friend WithEvents ButtonABbridge As System.Windows.Forms.Button
    Friend WithEvents PanelBridgeCD As System.Windows.Forms.Panel
    Friend WithEvents PanelBridgeAB As System.Windows.Forms.Panel
    Friend WithEvents Label567 As System.Windows.Forms.Label
    Friend WithEvents Label574 As System.Windows.Forms.Label
    Friend WithEvents Label573 As System.Windows.Forms.Label
    Friend WithEvents Label572 As System.Windows.Forms.Label
    Friend WithEvents Label571 As System.Windows.Forms.Label
    Friend WithEvents Label570 As System.Windows.Forms.Label
    Friend WithEvents Label569 As System.Windows.Forms.Label
    Friend WithEvents Label568 As System.Windows.Forms.Label
    Friend WithEvents TimerForWiFi As System.Windows.Forms.Timer
    Friend WithEvents SpeakerToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents HQSeriesToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents HQ2ToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents HQ3ToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents HVSSeriesToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents HV15SToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents HV18SToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents HV218SToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents PRSeriesToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents PR1ToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents PR1PlusToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents PR2ToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents PR3ToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents PR3MToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents PR5ToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents PR5MToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents PR52ToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents QSeriesToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents Q10ToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents Q12ToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label575 As Label
    Friend WithEvents Label576 As Label
    Friend WithEvents sysWiFiChangeBt As Button
    Friend WithEvents DeviceInfo As Label
    Friend WithEvents Label577 As Label
    Friend WithEvents Label702 As Label
    Friend WithEvents BtTestModeSnCancle As Button
End Class
