' Runs the USB HID link between this form and the device, and writes the default bilingual
' settings file. initUsb starts the HID layer and a search thread. When the search finds the
' device, showDataLabelMsg starts usbSendData, which drains the usbToMcuData queue that SendData
' fills. Each frame goes through SendData1, which packs the text into the output report and starts
' readFuc to wait on the transfer state. A reply reaches showRdataTure on the UI thread, which
' passes its values to ReDataExe or ReDataCmdExe. These threads share SendDataOkFlag as a
' handshake to pace frames, and showTongBuSw together with the TongBu window tracks a device sync.
Imports System.IO
Imports System.Threading
Imports System.Net.Sockets
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Texts for message boxes and labels; initSaveFile writes their default English/Chinese pairs
    ''' under keys with the same names.
    ''' </summary>
    Dim BtResetAllPeqMsgBoxMsg, BtResetAllPeqMsgBoxTitle As String
    Dim FontValueMax, FontValueMin As String '范围限制提示
    Dim FontDelayMs, FontDelayMetres, FontDelayFeet As String
    Dim setResetMsgBoxTitle, setResetMsgBoxMsg As String
    Dim setWiFiMsgBoxTitle, setWiFiMsgBoxMsg As String
    Dim setPowerMsgBoxTitle, setPowerMsgBoxMsg As String
    Dim setPreMsgBoxTitle, setPreMsgBoxMsg As String
    Dim setRoutePreMsgBoxTitle, setRoutePreMsgBoxMsg As String
    ''' <summary>
    ''' These hold 'ON' and 'OFF' until replaced; initSaveFile stores ON/开 and OFF/关 under these
    ''' keys.
    ''' </summary>
    Dim FontOn As String = "ON", FontOff As String = "OFF"   '打开关闭
    Dim FontDeviceStatusSuccess, FontDeviceStatusError, FontDeviceStatusSearch As String  '连接状态的3个
    Public FontTongBu As String '正在同步
    Dim H As Integer  '计数器//改善刷新速度
    ''' <summary>
    ''' Shared HID connection used throughout. Its myDeviceDetected, transferInProgress and report
    ''' buffers drive the send and read threads.
    ''' </summary>
    Public HID As New USBHid
    Friend FrmMy As Form1
    Dim usbSearchDeviceThread As Thread
    Dim mySocket As Socket
    ''' <summary>
    ''' When True, SendData skips the WiFi path even if a socket exists.
    ''' </summary>
    Dim RxStop As Boolean 'wifi状态


    ''' <summary>
    ''' usbSearchDevice calls FindTheHid only when this is zero and then sets it to 10; that loop
    ''' never lowers it again.
    ''' </summary>
    Dim searchCount As Short   '搜索usb设备时间=100=1秒
    Dim countForMsgFlash As Short   '闪烁计数器
    ''' <summary>
    ''' usbSendData acts only on passes where this is zero, then reloads it from usbToMcuRate, which
    ''' showDataLabelMsg sets to 1. The sender loop itself never counts it down.
    ''' </summary>
    Dim usbToMcuCount As Short
    Dim usbToMcuRate As Short
    ''' <summary>
    ''' FIFO of text frames waiting for USB. SendData appends and usbSendData removes the head, both
    ''' under SyncLock on this list because they run on different threads.
    ''' </summary>
    Dim usbToMcuData As New ArrayList '上发送的数据
    ''' <summary>
    ''' A value of 1 means the sender may pass the next frame to SendData1; 0 means a frame is
    ''' waiting for its reply or timeout.
    ''' </summary>
    Dim SendDataOkFlag As Short '上一帧数据发送完毕才能发送下一帧数据
    Dim sendDataTemp As String
    Dim sysSetPre(15) As Button
    ''' <summary>
    ''' Set to 1 when a connection comes up (only from 0) and to 2 when the sync window should
    ''' close. ReDataCmdExe drops 1 back to 0 when a sync ends first.
    ''' </summary>
    Dim showTongBuSw As Short  '显示同步窗口 1显示 2不显示

    Friend WithEvents Label188 As Label
    Friend WithEvents Label187 As Label
    Friend WithEvents Label185 As Label
    Friend WithEvents Label186 As Label
    Friend WithEvents TSeriesToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' Creates or overwrites Resources/save.save, relative to the working directory, with one
    ''' Key=Value line per entry. Most values hold an English and a Chinese text split by '/'. Mode
    ''' selects, serial fields and Test hold plain values. Any IO error is only logged.
    ''' </summary>
    Private Sub initSaveFile()
        '由于升级多国语言，旧的保存文件作废，从新写一个新若没有保存文件。
        Try
            Using writer As New System.IO.StreamWriter("Resources/save.save")
                writer.WriteLine("Language=English")
                writer.WriteLine("sysSetPre1.Text=Meeting/会议") '增加预设“Meeting/会议”
                writer.WriteLine("sysSetPre2.Text=Perform/商演")
                writer.WriteLine("sysSetPre3.Text=Music/音乐")
                writer.WriteLine("sysSetPre4.Text=KTV/KTV")
                ' Presets 5 to 16 are user slots. For i = 4 it writes sysSetPre5.Text=User
                ' Pre1/用户预设1, and for i = 15 it writes sysSetPre16 with User Pre12, so the count
                ' follows the size of sysSetPre.
                For i As Integer = 4 To UBound(sysSetPre)
                    writer.WriteLine("sysSetPre" & i + 1 & ".Text=User Pre" & i - 3 & "/用户预设" & i - 3)
                Next
                writer.WriteLine("sysResetBt.Text=RESET/复位")

                writer.WriteLine("FileToolStripMenuItem.Text=File(&F)/文件(&F)")
                writer.WriteLine("OpenToolStripMenuItem.Text=Open/打开")
                writer.WriteLine("SaveToolStripMenuItem.Text=Save To PC/保存到电脑")
                writer.WriteLine("saveToDeviceToolStripTextBox.Text=Save To Device/保存到设备")
                writer.WriteLine("ExitToolStripMenuItem.Text=Exit/退出")

                writer.WriteLine("SetToolStripMenuItem.Text=Setting(&S)/设置(&S)")
                writer.WriteLine("SetConnectModeSelect=0")
                writer.WriteLine("DeviceToolStripMenuItem.Text=Devices(&D)/设备选择(&D)")
                writer.WriteLine("BtDeviceSelect=0")
                writer.WriteLine("SpeakerToolStripMenuItem.Text=Speakers(&Y)/音箱选择(&Y)")
                writer.WriteLine("HQSeriesToolStripMenuItem.Text=HQ Series/HQ系列")
                writer.WriteLine("HVSSeriesToolStripMenuItem.Text=HVS Series/HVS系列")
                writer.WriteLine("PRSeriesToolStripMenuItem.Text=PR Series/PR系列")
                writer.WriteLine("QSeriesToolStripMenuItem.Text=Q Series/Q系列")
                writer.WriteLine("TSeriesToolStripMenuItem.Text=T Series/T系列")
                writer.WriteLine("LanguageToolStripMenuItem.Text=Language(&L)/语言(&L)")
                writer.WriteLine("LanguageEng.Text=English/英文")
                writer.WriteLine("LanguageChn.Text=Chinese/中文")
                writer.WriteLine("HelpToolStripMenuItem.Text=Help(&H)/帮助(&H)")
                writer.WriteLine("AboutToolStripMenuItem.Text=About/关于")

                writer.WriteLine("GroupBox1.Text=Connected Status/连接状态")
                writer.WriteLine("FontDeviceStatusSuccess=Connect Success/设备连接成功")
                writer.WriteLine("FontDeviceStatusError=The product model you selected does not match the software name!/您选择的产品型号与软件名称不一致！")
                writer.WriteLine("FontDeviceStatusSearch=Searching Device.../正在搜索设备...")

                writer.WriteLine("BtPanel.Text=Panel/面板")
                writer.WriteLine("BtSystemset.Text=System/系统设置")
                writer.WriteLine("BtRoute.Text=Route/路由")
                writer.WriteLine("BtGain.Text=Gain/增益")
                writer.WriteLine("BtDelay.Text=Delay/延时")
                writer.WriteLine("BtVumeter.Text=Vumeter/电平监控")
                writer.WriteLine("Label60.Text=Input Link：/Input同步设置：")
                writer.WriteLine("Label62.Text=Output Link：/Output同步设置：")
                writer.WriteLine("EqTiShi.Text=Left key: frequency/gain, Right Key: Q/按住左键调频率和增益，按住右键调Q值")
                writer.WriteLine("GroupBox61.Text=Situational Model/情景模式")
                writer.WriteLine("GroupBox56.Text=User Defined/自定义")

                writer.WriteLine("FontOn=ON/开")
                writer.WriteLine("FontOff=OFF/关")
                writer.WriteLine("FontValueMax=Already Max/已是最大")
                writer.WriteLine("FontValueMin=Already Min/已是最小")

                writer.WriteLine("Label564.Text=Delay Unit/延时单位")
                writer.WriteLine("FontDelayMs=(ms)/(毫秒)")
                writer.WriteLine("FontDelayMetres=(m)/(米)")
                writer.WriteLine("FontDelayFeet=(ft)/(英尺)")
                writer.WriteLine("sysDelayUnit.Items(0)=Millisecond/时间(毫秒)")
                writer.WriteLine("sysDelayUnit.Items(1)=Metres/距离(米)")
                writer.WriteLine("sysDelayUnit.Items(2)=Feet/距离(英尺)")

                writer.WriteLine("Label268.Text=Highpass Filter/高通(低切)")
                writer.WriteLine("Label267.Text=Lowpass Filter/低通(高切)")
                writer.WriteLine("Label264.Text=Frequency/中心频率(Hz)")
                writer.WriteLine("Label265.Text=Q/Q值")
                writer.WriteLine("Label266.Text=Gain/增益(dB)")
                writer.WriteLine("Label86.Text=Type/类型")
                writer.WriteLine("PeqEqPingZhiCheckText=Bypass/平直")
                writer.WriteLine("Button105.Text=Reset All PEQs/复位所有均衡")
                writer.WriteLine("Button104.Text=All PEQs Bypass/全部均衡平直")
                writer.WriteLine("Label186.Text=Limiter/限幅器")
                writer.WriteLine("Label185.Text=Threshold(dBu)/门限值(dBu)")
                writer.WriteLine("Label187.Text=Attack Time(ms)/启动时间(ms)")
                writer.WriteLine("Label188.Text=Release(s)/释放时间(s)")

                writer.WriteLine("BtResetAllPeqMsgBoxMsg=Reset All PEQs to Flat?/拉平所有的均衡段？")
                writer.WriteLine("BtResetAllPeqMsgBoxTitle=Message/消息")
                writer.WriteLine("setResetMsgBoxTitle=Message/消息")
                writer.WriteLine("setResetMsgBoxMsg=Reset All?/设置机器复位？")
                writer.WriteLine("setWiFiMsgBoxTitle=Message/消息")
                writer.WriteLine("setWiFiMsgBoxMsg=Change machine WiFi name and password?/修改机器WiFi名称和密码？")
                writer.WriteLine("setPowerMsgBoxTitle=Message/消息")
                writer.WriteLine("setPowerMsgBoxMsg=Do you need to power off?/是否需要关机？")
                writer.WriteLine("setPreMsgBoxTitle=Message/消息")
                writer.WriteLine("setPreMsgBoxMsg=Set /设置")
                writer.WriteLine("setRoutePreMsgBoxTitle=Warning/警告")
                writer.WriteLine("setRoutePreMsgBoxMsg=Apply matrix changes?/是否应用矩阵更改？")

                writer.WriteLine("FontTongBu=Synchronizing....../正在同步......")

                writer.WriteLine("FontReName=ReName/重命名")
                writer.WriteLine("ReName.Text=ReName/重命名")
                writer.WriteLine("ReName.ButtonOk.Text=OK/确定")
                writer.WriteLine("ReName.ButtonCance.Text=Cancel/取消")

                writer.WriteLine("closeWindow.Label2.Text=Auto Save?/自动保存？")
                writer.WriteLine("closeWindow.ButtonOk.Text=OK/确定")
                writer.WriteLine("closeWindow.ButtonCance.Text=Cancel/取消")

                writer.WriteLine("Lock.Label1Text0=Please enter 4 bit passwords:/请输入4位密码：")
                writer.WriteLine("Lock.Label1Text1=Locked,Please enter passwords:/已锁定，请输入密码解锁：")
                writer.WriteLine("Lock.ChangePassWordBtText=Change PassWord/修改密码")
                writer.WriteLine("Lock.Label2Text=Please enter old passwords:/请输入原密码：")
                writer.WriteLine("Lock.Label3Text=Please enter new passwords:/请输入新密码：")

                writer.WriteLine("ButtonABbridge.Text=Bridge/桥接")
                writer.WriteLine("ButtonCDbridge.Text=Bridge/桥接")

                writer.WriteLine("userSn=NullNull")
                writer.WriteLine("testModeSn=hivipro")

                writer.WriteLine("Test=Off")

            End Using
        Catch ex As Exception
            zDebug("initWriteSaveData异常:" & ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Does anything only while the link is running. Clearing usbRunStatus lets the search loop
    ''' exit. The HID handle is closed, the status text returns to searching, saving to the device
    ''' is disabled and the search thread is aborted. A second call after stopping does nothing.
    ''' </summary>
    Private Sub usbClose()
        Try
            If usbRunStatus = True Then
                TimerV.Stop()
                usbRunStatus = False '线程退出
                HID.CloseCommunications()
                LabelMsg.Text = FontDeviceStatusSearch
                LabelMsg.ForeColor = Color.Black
                saveToDeviceToolStripTextBox.Enabled = False
                If usbSearchDeviceThread IsNot Nothing Then usbSearchDeviceThread.Abort()
            End If
        Catch ex As Exception
            zDebug("usbClose异常：" & ex.ToString)

        End Try

    End Sub
    ''' <summary>
    ''' Gives HID the form's handle and this form as its ISynchronizeInvoke target, and sets the IDs
    ''' before Startup. It then marks the link running so the search thread's loop runs. If Startup
    ''' throws, the error is logged and no thread is started.
    ''' </summary>
    Private Sub initUsb()
        Try
            FrmMy = Me '指定父窗口
            HID.FrmMyHandle = Me.Handle '指定句柄
            HID.MeISynchronizeInvoke = Me
            HID.VenderID = "0483"
            HID.ProductID = "5750"
            HID.Startup()
            usbRunStatus = True
            usbSearchDeviceThread = New Thread(AddressOf usbSearchDevice)  '创建一个进程
            usbSearchDeviceThread.Start() '开始进程

        Catch ex As Exception
            zDebug("异常：" & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on its own thread until usbClose clears usbRunStatus. Each time searchCount is zero and
    ''' no device is detected, it stops TimerV and tries FindTheHid. It then marshals the status
    ''' text to showDataLabelMsg through Invoke, so label changes happen on the form's thread. A
    ''' failed search also clears the level display.
    ''' </summary>
    Private Sub usbSearchDevice()
        While usbRunStatus = True
            If HID.myDeviceDetected = False Then
                If searchCount = 0 Then
                    searchCount = 10
                    TimerV.Stop()
                    If HID.FindTheHid() Then
                        Me.Invoke(New showStrData(AddressOf showDataLabelMsg), FontDeviceStatusSuccess)

                    Else
                        Me.Invoke(New showStrData(AddressOf showDataLabelMsg), FontDeviceStatusSearch)
                        clearVlevel()
                    End If
                End If
            End If
        End While

    End Sub
    Private Sub showDataLabelMsg(ByRef msg As String)
        LabelMsg.Text = msg
        zDebug("设备状态" & msg)

        ' Success is decided by comparing msg with FontDeviceStatusSuccess, so that text must
        ' differ from the searching text.
        If msg = FontDeviceStatusSuccess Then
            LabelMsg.ForeColor = Color.LimeGreen
            ' On connect it starts a fresh sender thread, queues the initial frame (if FormOn is
            ' 1), opens the handshake and restarts TimerV. The frame is already queued when
            ' SendDataOkFlag becomes 1, so the sender takes it first.
            Dim tRead1 As Thread
            tRead1 = New Thread(AddressOf Me.usbSendData)
            tRead1.Start() '开始进程
            SendData("0000 01 01 1")
            If showTongBuSw = 0 Then showTongBuSw = 1
            SendDataOkFlag = 1
            usbToMcuRate = 1
            usbToMcuCount = 0
            TimerV.Start()
            saveToDeviceToolStripTextBox.Enabled = True
        Else
            ' Called on every failed search, so the colour alternates: calls 1, 2, 3, 4 give
            ' black, red, black, red.
            countForMsgFlash += 1
            If countForMsgFlash = 2 Then
                countForMsgFlash = 0
                LabelMsg.ForeColor = Color.Red
            Else
                LabelMsg.ForeColor = Color.Black
            End If
            saveToDeviceToolStripTextBox.Enabled = False
            ' Once the device is lost, an open TongBu window is closed here: under Mono,
            ' TimerForWiFi does not tick while it shows that window, so showTongBuSw = 2 alone
            ' would not close it.
            If My.Application.OpenForms.Item("TongBu") IsNot Nothing Then
                zDebug("TongBu已经打开，马上关闭")
                showTongBuSw = 2
                closeTongBu()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Sender thread started for each connection, running while the device stays detected. With an
    ''' empty queue it lets a finished file sync close TongBu by setting showTongBuSw to 2. If
    ''' AlwaysSendCheckBox is ticked, it also sends '0000 01 01 00' straight through SendData1
    ''' whenever the handshake is free. Once the device is lost the loop ends and TimerV stops.
    ''' </summary>
    Private Sub usbSendData()
        While HID.myDeviceDetected = True
            If usbToMcuCount = 0 Then
                usbToMcuCount = usbToMcuRate
                If usbToMcuData.Count = 0 Then
                    If My.Application.OpenForms.Item("TongBu") IsNot Nothing Then
                        If openFileTongBu = 1 Then
                            openFileTongBu = 0
                            showTongBuSw = 2
                        End If
                    Else

                    End If
                    If AlwaysSendCheckBox.Checked = True Then
                        If SendDataOkFlag = 1 Then
                            SendDataOkFlag = 0
                            SendData1("0000 01 01 00")
                        End If

                    End If
                Else
                    ' Only one frame is in flight at a time. The flag drops to 0 here, and
                    ' showRdataTure sets it back to 1 after a reply, readFuc after a read timeout.
                    If SendDataOkFlag = 1 Then
                        SendDataOkFlag = 0
                        Dim frame As String
                        ' Taking and removing the head inside one lock keeps SendData from adding
                        ' between the two steps.
                        SyncLock usbToMcuData
                            frame = usbToMcuData(0)
                            usbToMcuData.RemoveAt(0)
                        End SyncLock
                        SendData1(frame)
                    End If
                End If
            End If
        End While
        TimerV.Stop()
    End Sub
    Private Sub OpenMsgBox()
        MsgBox(FontDeviceStatusError)
    End Sub
    ''' <summary>
    ''' ShowDialog blocks the calling thread until TongBu closes; the open-forms check keeps a
    ''' second dialog from appearing while one is up.
    ''' </summary>
    Private Sub OpenTongBu()
        Try
            If My.Application.OpenForms.Item("TongBu") IsNot Nothing Then

                zDebug("TongBu已经打开")


            Else
                zDebug("TongBu没有打开")
                TongBu.ShowDialog()
            End If

        Catch ex As Exception
            zDebug("OpenTongBu异常:" & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Errors from closing are only logged.
    ''' </summary>
    Private Sub closeTongBu()
        Try
            TongBu.Close()
        Catch ex As Exception
            zDebug("closeTongBu异常:" & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Public entry for outgoing frames. Nothing goes out until FormOn is 1. Frames are queued for
    ''' USB only while a device is detected; otherwise the USB copy is dropped. The same text also
    ''' goes to WiFi when a socket exists and RxStop is False, followed by a 50 ms pause on the
    ''' calling thread.
    ''' </summary>
    Public Sub SendData(ByVal s As String)
        zDebug("SendData:" & s)
        If Me.FormOn <> 1 Then Exit Sub '动画加载完再发送
        If HID.myDeviceDetected = True Then
            SyncLock usbToMcuData
                usbToMcuData.Add(s) '加入到队列等待发送
            End SyncLock
        End If
        If mySocket Is Nothing Then Exit Sub
        If RxStop = False Then
            SendWiFiData(s)
            Thread.Sleep(50)
        End If
    End Sub

    ''' <summary>
    ''' Thread body that sends the frame left in sendDataTemp.
    ''' </summary>
    Private Sub writeFuc()
        '写数据线程程序，
        SendData1(sendDataTemp)

    End Sub
    Private Sub showWdataTest(ByRef msg As String)
        Test1.Text = msg
    End Sub
    Private Sub showSendText(ByRef msg As String)
        Test1.Text = msg
    End Sub
    ''' <summary>
    ''' Packs one space-separated text frame into HID.outputReportBuffer, writes it, then starts
    ''' readFuc to follow the transfer. It runs on the sender thread, so the text boxes are updated
    ''' through Invoke. An exception reopens SendDataOkFlag so the queue does not stall.
    ''' </summary>
    Public Sub SendData1(ByVal data As String)
        '空格分隔
        Try
            Dim ts As Thread

            If HID.myDeviceDetected = True Then

                If AlwaysSendCheckBox.Checked = False Then
                    zDebug("PC发送的数据是：" & data)
                    Me.Invoke(New showWdata(AddressOf showSendText), data)
                End If

                Dim strTemp() As String
                Dim fValue As Single
                Dim byteArray() As Byte
                strTemp = Split(data, " ")
                ' The buffer is zeroed first, so any byte a short frame does not reach is 0. This
                ' matters when showRdataTure compares the reply with it. Byte 0 is never set.
                For i = 0 To UBound(HID.outputReportBuffer)
                    HID.outputReportBuffer(i) = 0
                Next
                ' The first token must be four hex digits, e.g. '1A2B' gives byte 1 = &H1A and
                ' byte 2 = &H2B.
                HID.outputReportBuffer(1) = Convert.ToByte(Mid(strTemp(0), 1, 2), 16) '地址 H 
                HID.outputReportBuffer(2) = Convert.ToByte(Mid(strTemp(0), 3, 2), 16) '地址L
                HID.outputReportBuffer(3) = Convert.ToByte(strTemp(1), 16) '读/写
                HID.outputReportBuffer(4) = Convert.ToByte(strTemp(2), 16) '数据个数
                ' Values start at byte 5, four bytes each in BitConverter order. So "0000 01 01 1"
                ' fills bytes 1-4 with 00 00 01 01 and bytes 5-8 with 00 00 80 3F, which is the
                ' single 1.0 on little-endian Windows. The count is hex, so "10" means 16 values.
                ' If a frame needs more bytes than the buffer holds, or has fewer value tokens
                ' than its count, it throws here and is logged without being sent, and the next
                ' frame may go.
                For i = 0 To HID.outputReportBuffer(4) - 1
                    fValue = strTemp(3 + i)
                    byteArray = BitConverter.GetBytes(fValue)
                    For j = 0 To UBound(byteArray)
                        HID.outputReportBuffer(5 + 4 * i + j) = byteArray(j)
                    Next
                Next
                If AlwaysSendCheckBox.Checked = False Then    '自动上报的数据不显示
                    Dim strLog As String
                    strLog = ""
                    For i = 1 To UBound(HID.outputReportBuffer)
                        strLog = strLog & i & ": " & HID.outputReportBuffer(i).ToString & vbNewLine
                    Next
                    Me.Invoke(New showWdata(AddressOf showWdataTest), strLog)
                End If
                HID.WriteAndReadReports() '把 outputReportBuffer数据发送到设备
                ' readFuc runs on its own thread so this method can return; the handshake stays
                ' closed until that read ends.
                ts = New Thread(AddressOf readFuc)
                ts.Start() '开始进程
            End If

        Catch ex As Exception
            SendDataOkFlag = 1
            zDebug("SendData1异常：" & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Polls HID.transferInProgress until it reaches 0. State 1 becomes 100, which no case handles,
    ''' so polling continues until the HID side moves it on. A reply (2) goes to showRdataTure on
    ''' the UI thread, and a timeout (3) reopens the handshake. State 4 tears down the USB link,
    ''' closes TongBu and shows the model error message.
    ''' </summary>
    Private Sub readFuc()
        Try
            While HID.transferInProgress <> 0
                ' A lost device forces state 0. No case matches 0, so the loop then ends without
                ' reopening the handshake.
                If HID.myDeviceDetected = False Then
                    HID.transferInProgress = 0
                    zDebug("HID.myDeviceDetected = False没有读")

                End If
                Select Case HID.transferInProgress
                    Case 1 '/* 刚发出读取请求 1 */
                        HID.transferInProgress = 100

                    Case 2 '/* 读取成功 2 */
                        HID.transferInProgress = 0
                        Me.Invoke(New showRdata(AddressOf showRdataTure)) '显示读取的数据
                    Case 3 '/* 读取超时，未读取到数据 3 */
                        HID.transferInProgress = 0
                        zDebug("读取超时")
                        SendDataOkFlag = 1
                    Case 4 '调用 MyDeviceRemoved 退出 CloseCommunications函数
                        HID.transferInProgress = 0
                        zDebug("异常")
                        LabelMsg.Text = FontDeviceStatusError
                        MenuSetUSB.Checked = False
                        usbClose()
                        showTongBuSw = 2
                        ' Closed here: under Mono, TimerForWiFi does not tick while it shows the
                        ' window.
                        Me.Invoke(New showData(AddressOf closeTongBu))
                        Me.Invoke(New showData(AddressOf OpenMsgBox))
                End Select
            End While

        Catch ex As Exception
            zDebug("readFuc异常：" & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread for each reply. It reads the start address from bytes 1-2, the type
    ''' from byte 3, the count from byte 4 and Single values from byte 5 onward, then passes value i
    ''' to address baddr + i. SendDataOkFlag is set to 1 at the end, even after an exception, so the
    ''' sender can move on.
    ''' </summary>
    Private Sub showRdataTure()
        Dim baddr As UShort
        Dim dArrayVaule() As Single
        Dim value As Byte
        Try
            '显示读取的数据
            If AlwaysSendCheckBox.Checked = False Then
                Test.Text = ""
                Test0.Text = ""
                For i = 1 To UBound(HID.inputReportBuffer)
                    Test0.Text = Test0.Text & i & ": " & HID.inputReportBuffer(i).ToString & vbNewLine
                    Test.Text = Test.Text & i & ": " & Chr(HID.inputReportBuffer(i)) & vbNewLine
                Next
            End If
            '写命令
            baddr = CUShort("&H" + String.Format("{0:X2}", HID.inputReportBuffer(1)) + String.Format("{0:X2}", HID.inputReportBuffer(2)))
            ' ReDim with the count makes count + 1 elements, of which only the first count are
            ' filled; count 3 fills indices 0-2.
            ReDim dArrayVaule(HID.inputReportBuffer(4))
            For i = 0 To HID.inputReportBuffer(4) - 1
                dArrayVaule(i) = BitConverter.ToSingle(HID.inputReportBuffer, 5 + 4 * i)
            Next
            ' A reply equal byte for byte to the frame just sent counts as an echo and is ignored.
            ' Any difference sets value to 1 and the reply is processed.
            value = 0
            For i = 0 To UBound(HID.inputReportBuffer)
                If HID.outputReportBuffer(i) <> HID.inputReportBuffer(i) Then
                    value = 1
                    Exit For
                End If
            Next
            If value = 1 Then '有相同的数据要过滤（自己将要发送的命令数据，不处理。把发送数组改成10或20-7F这些命令不用的，用于心跳包目的。
                For i = 0 To HID.inputReportBuffer(4) - 1 '数据个数
                    ' A byte 3 of 0 sends each value to ReDataExe; any other byte 3 sends it to
                    ' ReDataCmdExe.
                    If HID.inputReportBuffer(3) = 0 Then
                        ReDataExe(baddr + i, dArrayVaule(i))
                    Else
                        ReDataCmdExe(baddr + i, dArrayVaule(i))
                    End If
                Next
            Else
                zDebug("自己发送的数据,不处理")
            End If
        Catch ex As Exception
            zDebug("showRdataTure异常：" & ex.ToString)
        End Try
        SendDataOkFlag = 1
    End Sub

    ''' <summary>
    ''' Handles command replies by address. The Single value arrives converted to String, so a reply
    ''' value of 2.0 becomes '2' and matches the comparison with 2. Only address 0 acts; addresses 1
    ''' to 4 and any others do nothing.
    ''' </summary>
    Private Sub ReDataCmdExe(ByVal addr As UShort, ByVal s As String)
        zDebug("ReDataCmdExe:" & String.Format("{0:X4} ", addr) & s)
        Try
            Select Case addr
                Case &H0
                    ' Address 0 with value 2 ends a sync: TongBu closes and selectPeq is called
                    ' again with the channel kept in PeqChN. A sync that ends before TimerForWiFi
                    ' has opened TongBu cancels the open, or the window would stay up for good.
                    If s = 2 Then
                        If showTongBuSw = 1 Then showTongBuSw = 0
                        TongBu.Close()
                        ' selectPeq is called only when PeqChN is within PeqChNMax.
                        If PeqChN <= PeqChNMax Then selectPeq(PeqChN)
                    End If
                Case &H1

                Case &H2


                Case &H3

                Case &H4

            End Select
        Catch ex As Exception
            zDebug("ReDataCmdExe异常：" & ex.ToString)
        End Try
    End Sub

End Class
