' Applies one value reported by the device to the form. ReDataExe takes a numeric address and the
' value as text, and a Select Case on the address picks which stored array entry, control or
' connection step to update. Limiter, filter, EQ and bypass values are stored for every channel,
' but their on-screen controls are written only when the address belongs to the channel in PeqChN,
' so the arrays keep all channels' state. The model, version and power addresses drive the
' connection flow: they close USB or WiFi and stop syncing when the device is refused. Any
' conversion failure is caught and logged, which drops only that one update.
Imports System.Data.SqlTypes
Imports System.Threading
Imports System.Resources
Imports System.Threading.Thread
Imports System.Net.Sockets

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' addr selects the parameter and s carries its value as text; most cases convert s with
    ''' CShort, CSng, CDec or CInt. Select Case takes the first matching arm, and the address ranges
    ''' below do not overlap, so the order of the arms does not change the result.
    ''' </summary>
    Private Sub ReDataExe(ByVal addr As UInt16, ByVal s As String)
        ' Adds a trace for this single address on top of the per-case traces below, whatever
        ' branch it then takes.
        If addr = 859 Then zDebug("ReDataExe:" + String.Format("{0:X4}", addr) + " " + s)
        Try
            Select Case addr
                Case 1552
                    zDebug("ReDataExe:" + String.Format("{0:X4} ", addr) + " " + s)
                    ' The reported value is inverted before it is stored: 0 becomes 1 and any
                    ' other number becomes 0. setTestMode then applies the stored value.
                    TestModeForYongHu = CShort(s)
                    If TestModeForYongHu = 0 Then
                        TestModeForYongHu = 1
                    Else
                        TestModeForYongHu = 0
                    End If
                    setTestMode()
                Case 1538, 1539
                    PowerFlag = CShort(s)
                    ' s is a string compared with a number, so VB converts it numerically: "1"
                    ' shows the green power image, and any other number shows red.
                    If (s = 1) Then
                        PowerBt.BackgroundImage = My.Resources.Resources.PowerGreen
                    Else
                        PowerBt.BackgroundImage = My.Resources.Resources.PowerRed
                    End If
                Case 1537
                    zDebug("ReDataExe:" + String.Format("{0:X4} ", addr) + " " + s)
                    ' Builds the version text from the first digit and the rest, so s = "102"
                    ' gives a new line followed by "V1.02". Case 1536 reuses softVer when it
                    ' rebuilds DeviceInfo.
                    softVer = vbCrLf + "V" + Mid(s, 1, 1) + "." + Mid(s, 2)
                    DeviceInfo.Text = DeviceName + softVer
                    ' Values below 101 (for example "100") refuse the device. The code closes
                    ' whichever link is open (USB when mySocket is Nothing, otherwise WiFi), then
                    ' stops sync, warns the user and closes the form.
                    If (s < 101) Then
                        LabelMsg.Text = FontDeviceStatusSearch

                        saveToDeviceToolStripTextBox.Enabled = False
                        If mySocket Is Nothing Then
                            MenuSetUSB.Checked = False
                            usbClose()
                        Else
                            WiFiClose()
                        End If
                        showTongBuSw = 2
                        ' Closed here: under Mono, TimerForWiFi does not tick while it shows the
                        ' window (as on the model refusal below).
                        closeTongBu()
                        MsgBox("Please Update Soft, Your soft is old version!")
                        Me.Close()
                    End If
                Case 1536
                    zDebug("ReDataExe:" + String.Format("{0:X4} ", addr) + " " + s)
                    ' DeviceNum keeps the numeric model even when no name below matches; in that
                    ' case DeviceName keeps its previous value.
                    DeviceNum = CShort(s)
                    Select Case s
                        Case "0"
                            DeviceName = "T3S-A"
                        Case "1"
                            DeviceName = "QADante"
                        Case "2"
                            DeviceName = "QADsp"
                        Case "3"
                            DeviceName = "TR600Se"
                        Case "4"
                            DeviceName = "TR600Sd"
                        Case "5"
                            DeviceName = "TR800Se"
                        Case "6"
                            DeviceName = "TR800Sd"
                        Case "7"
                            DeviceName = "TR1000Se"
                        Case "8"
                            DeviceName = "TR1000Sd"
                        Case "9"
                            DeviceName = "TR8000Se"
                        Case "10"
                            DeviceName = "TR8000Sd"
                        Case "11"
                            DeviceName = "K1+"
                        Case "12"
                            DeviceName = "HF3380d"
                        Case "13"
                            DeviceName = "HF2380d"
                    End Select
                    '界面显示设备名称
                    DeviceInfo.Text = DeviceName + softVer
                    ' The source selector is enabled only for models 1, 3, 5, 7 and 9. For every
                    ' other model it is disabled and reset to index 0.
                    If (DeviceNum = 1) Or (DeviceNum = 3) Or (DeviceNum = 5) Or (DeviceNum = 7) Or (DeviceNum = 9) Then
                        SourceSelect.Enabled = True
                    Else
                        SourceSelect.Enabled = False
                        SourceSelect.SelectedIndex = 0
                    End If

                    ' Accepted models are 1 and 2 unconditionally, 12 only while BtDevice(0) is
                    ' checked, and 13 only while BtDevice(1) is checked. For example, model 12
                    ' with BtDevice(1) checked falls to the refusal branch.
                    If ((DeviceNum > 0) And (DeviceNum < 3)) Or ((DeviceNum = 12) And (BtDevice(0).Checked = True)) Or ((DeviceNum = 13) And (BtDevice(1).Checked = True)) Then
                        LabelMsg.Text = FontDeviceStatusSuccess
                        LabelMsg.ForeColor = Color.LimeGreen
                        saveToDeviceToolStripTextBox.Enabled = True
                        If mySocket Is Nothing Then
                        Else
                            ' WiFiPollingSendSw makes this run once per connection: the first
                            ' acceptance resets the retry count, sends the request string and
                            ' starts polling. Later model reports leave polling alone.
                            ' showTongBuSw is raised from 0 to 1 but never lowered here.
                            If (WiFiPollingSendSw = 0) Then
                                WiFiConnectCount = 0
                                SendWiFiData("0000 01 01 1")
                                TimerForWiFiInterval = 0
                                WiFiPollingSendSw = 1
                                If (showTongBuSw = 0) Then showTongBuSw = 1
                            End If
                        End If
                    Else
                        LabelMsg.Text = FontDeviceStatusError
                        saveToDeviceToolStripTextBox.Enabled = False
                        ' On a refused USB device the code closes USB and sets showTongBuSw to 2
                        ' before closeTongBu. On WiFi it only closes the socket. Both paths then
                        ' open the message box through Invoke.
                        If mySocket Is Nothing Then
                            MenuSetUSB.Checked = False
                            usbClose()
                            showTongBuSw = 2
                            closeTongBu()
                        Else
                            WiFiClose()
                        End If
                        Me.Invoke(New showData(AddressOf OpenMsgBox))

                    End If

                Case 0 To 15
                    ' Addresses 0 to 15 map directly to the route volume controls by index.
                    RouteVol(addr).Value = CDec(s)
                Case 16 To 31
                    ' Addresses 16 to 31 are the route switches, with index addr - 16, so address
                    ' 20 drives RouteBt(4). A value of 0 shows Off, and any other number shows On.
                    If s = 0 Then
                        RouteBt(addr - 16).Text = FontOff
                        RouteBt(addr - 16).BackColor = SystemColors.Highlight
                    Else
                        RouteBt(addr - 16).Text = FontOn
                        RouteBt(addr - 16).BackColor = Color.LimeGreen
                    End If

                Case 32 To 39
                    ' Output gains use addresses 32 to 39, giving GainNum 0 to 7; address &H369
                    ' below fills the extra slot 8. GainNum is shared, and setPbGain runs after it
                    ' is set.
                    GainNum = addr - &H20
                    GainText(GainNum).Text = s
                    setPbGain()
                Case &H369
                    GainNum = 8
                    GainText(GainNum).Text = s
                    setPbGain()
                Case 40 To 47
                    ' Mutes use addresses 40 to 47 for slots 0 to 7, and &H36A below uses slot 8.
                    ' Only the exact text "1" shows the muted colour.
                    If s = "1" Then
                        GainMuteBt(addr - &H28).BackColor = Color.LimeGreen
                    Else
                        GainMuteBt(addr - &H28).BackColor = SystemColors.Highlight
                    End If
                Case &H36A
                    If s = "1" Then
                        GainMuteBt(8).BackColor = Color.LimeGreen
                    Else
                        GainMuteBt(8).BackColor = SystemColors.Highlight
                    End If

                Case 48 To 55
                    If s = "1" Then
                        ' Phase for outputs 0 to 7: address 48 drives GainOutPhase(0) and address
                        ' 55 drives GainOutPhase(7).
                        GainOutPhase(addr - &H30).BackColor = Color.LimeGreen
                    Else
                        GainOutPhase(addr - &H30).BackColor = SystemColors.Highlight
                    End If
                Case 56 To 63 'Out Delay
                    ' The delay is always stored in milliseconds in DelayTimeMs. The displayed
                    ' value is converted to the unit picked in sysDelayUnit (the stored value
                    ' itself, or via getMsToMeter or getMsToFootage) and rounded to 2 decimals.
                    DelayTimeMs(addr - &H38) = CDec(s)
                    ' DelayChangeFlag is set to 2 before the control value changes.
                    DelayChangeFlag = 2
                    Select Case sysDelayUnit.Text
                        Case sysDelayUnit.Items(0)
                            DelayValue(addr - &H38).Value = FormatNumber(DelayTimeMs(addr - &H38), 2)
                        Case sysDelayUnit.Items(1)
                            DelayValue(addr - &H38).Value = FormatNumber(getMsToMeter(DelayTimeMs(addr - &H38)), 2)
                        Case sysDelayUnit.Items(2)
                            DelayValue(addr - &H38).Value = FormatNumber(getMsToFootage(DelayTimeMs(addr - &H38)), 2)
                    End Select

                Case 880 'Input A Level value
                    ' Addresses 880 to 887 fill VolLevel 0 to 7: the four inputs first, then the
                    ' four outputs. Each value goes both into the array and to its level label.
                    VolLevel(0) = CSng(s)
                    setVLevel(InputALevelLabel, CSng(s))

                Case 881 'Input B Level value
                    VolLevel(1) = CSng(s)
                    setVLevel(InputBLevelLabel, CSng(s))
                Case 882 'Input C Level value
                    VolLevel(2) = CSng(s)
                    setVLevel(InputCLevelLabel, CSng(s))
                Case 883 'Input D Level value
                    VolLevel(3) = CSng(s)
                    setVLevel(InputDLevelLabel, CSng(s))
                Case 884 'Output A Level value
                    VolLevel(4) = CSng(s)
                    setVLevel(OutputALevelLabel, CSng(s))
                Case 885 'Output B Level value
                    VolLevel(5) = CSng(s)
                    setVLevel(OutputBLevelLabel, CSng(s))
                Case 886 'Output C Level value
                    VolLevel(6) = CSng(s)
                    setVLevel(OutputCLevelLabel, CSng(s))
                Case 887 'Output D Level value
                    VolLevel(7) = CSng(s)
                    setVLevel(OutputDLevelLabel, CSng(s))

                Case &H44, 71, 74, 77
                    ' Limiter addresses come in steps of 3 per channel starting at &H44 (68). For
                    ' example, 71 gives (71 - 68) / 3 + 4 = 5, so these cover output channels 4 to
                    ' 7 only. The next two cases use the same layout shifted by 1 and 2.
                    Dim PeqChNTemp As Short = CShort(((addr - &H44) / 3) + 4)
                    LimiterThresholdValue(PeqChNTemp) = CDec(s)
                    If PeqChN = PeqChNTemp Then NumericUpDown50.Value = CDec(s)

                Case &H45, 72, 75, 78
                    Dim PeqChNTemp As Short = CShort(((addr - &H45) / 3) + 4)
                    LimiterAttackTimeValue(PeqChNTemp) = CDec(s)
                    If PeqChN = PeqChNTemp Then NumericUpDown51.Value = CDec(s)
                Case &H46, 73, 76, 79
                    Dim PeqChNTemp As Short = CShort(((addr - &H46) / 3) + 4)
                    LimiterReleaseValue(PeqChNTemp) = CDec(s)
                    If PeqChN = PeqChNTemp Then NumericUpDown52.Value = CDec(s)

                Case &H50, 84, 88, 92
                    ' Filter addresses come in steps of 4 per channel from &H50 (80): high-pass
                    ' frequency, high-pass type, low-pass frequency and low-pass type. For
                    ' example, 88 gives (88 - 80) / 4 + 4 = 6.
                    Dim PeqChNTemp As Short = CShort(((addr - &H50) / 4) + 4)
                    OutPeqDataHPFc(PeqChNTemp) = CSng(s)
                    If PeqChN = PeqChNTemp Then
                        PeqEqDataHPFc.Value = OutPeqDataHPFc(PeqChNTemp)
                        ' The high-pass point is addressed as the index just past the last EQ
                        ' band, UBound(PeqEqP) + 1. The low-pass cases below use + 2. The curve is
                        ' then rebuilt for that point and redrawn.
                        PeqEqN = UBound(PeqEqP) + 1
                        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
                        PeqDrawUpdate()
                    End If

                Case &H51, 85, 89, 93
                    Dim PeqChNTemp As Short = CShort(((addr - &H51) / 4) + 4)
                    OutPeqDataHPFilterNum(PeqChNTemp) = CShort(s)
                    If PeqChN = PeqChNTemp Then
                        PeqEqDataHPFilter.SelectedIndex = OutPeqDataHPFilterNum(PeqChNTemp)
                        PeqEqN = UBound(PeqEqP) + 1
                        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
                        PeqDrawUpdate()
                    End If

                Case &H52, 86, 90, 94
                    Dim PeqChNTemp As Short = CShort(((addr - &H52) / 4) + 4)
                    OutPeqDataLPFc(PeqChNTemp) = CSng(s)
                    If PeqChN = PeqChNTemp Then
                        PeqEqDataLPFc.Value = OutPeqDataLPFc(PeqChNTemp)
                        PeqEqN = UBound(PeqEqP) + 2
                        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
                        PeqDrawUpdate()
                    End If

                Case &H53, 87, 91, 95
                    Dim PeqChNTemp As Short = CShort(((addr - &H53) / 4) + 4)
                    OutPeqDataLPFilterNum(PeqChNTemp) = CShort(s)
                    If PeqChN = PeqChNTemp Then
                        PeqEqDataLPFilter.SelectedIndex = OutPeqDataLPFilterNum(PeqChNTemp)
                        PeqEqN = UBound(PeqEqP) + 2
                        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
                        PeqDrawUpdate()
                    End If

                Case &H60 To &H35F 'PreEQuilization

                    ' EQ block: 768 addresses, 8 channels of 16 bands with 6 parameters each. For
                    ' example, addr 300 gives offset 204, channel 204 \ 96 = 2, band (204 - 192) \
                    ' 6 = 2, and 204 Mod 6 = 0, which is the band's enable flag. Because 96 is a
                    ' multiple of 6, the offset Mod 6 equals the parameter within the band.
                    Dim PeqChNTemp As Short = addr - &H60
                    Dim PeqChNmTemp As Short = PeqChNTemp \ 96
                    Dim PeqEqNTemp As Short = (PeqChNTemp - PeqChNmTemp * 96) \ 6
                    Select Case PeqChNTemp Mod 6
                        Case 0
                            If s = "1" Then
                                OutPeqCheckBox(PeqChNmTemp, PeqEqNTemp) = True
                            Else
                                OutPeqCheckBox(PeqChNmTemp, PeqEqNTemp) = False
                            End If
                            If (PeqChN = PeqChNmTemp) Then
                                ' PeqEqN is moved to the band just updated, but only when that
                                ' channel is on screen; for other channels only the array changes.
                                PeqEqN = PeqEqNTemp
                                PeqEqCheckBox(PeqEqNTemp).Checked = OutPeqCheckBox(PeqChNmTemp, PeqEqNTemp)
                            End If
                        Case 1
                            OutPeqDataFc(PeqChNmTemp, PeqEqNTemp) = CSng(s)
                            If (PeqChN = PeqChNmTemp) Then
                                PeqEqN = PeqEqNTemp
                                PeqEqDataFc(PeqEqNTemp).Value = OutPeqDataFc(PeqChNmTemp, PeqEqNTemp)
                            End If
                        Case 2
                            OutPeqDataQ(PeqChNmTemp, PeqEqNTemp) = CSng(s)
                            If (PeqChN = PeqChNmTemp) Then
                                PeqEqN = PeqEqNTemp
                                PeqEqDataQ(PeqEqNTemp).Value = OutPeqDataQ(PeqChNmTemp, PeqEqNTemp)
                            End If
                        Case 3
                            OutPeqDataGain(PeqChNmTemp, PeqEqNTemp) = CSng(s)
                            If (PeqChN = PeqChNmTemp) Then
                                PeqEqN = PeqEqNTemp
                                PeqEqDataGain(PeqEqNTemp).Value = OutPeqDataGain(PeqChNmTemp, PeqEqNTemp)
                            End If
                        Case 4
                            OutPeqEqType(PeqChNmTemp, PeqEqNTemp) = CShort(s)
                            If (PeqChN = PeqChNmTemp) Then
                                PeqEqN = PeqEqNTemp
                                PeqEqType(PeqEqNTemp).SelectedIndex = OutPeqEqType(PeqChNmTemp, PeqEqNTemp)
                            End If
                        Case 5
                            If s = "1" Then
                                OutPeqDataPingZhi(PeqChNmTemp, PeqEqNTemp) = True
                            Else
                                OutPeqDataPingZhi(PeqChNmTemp, PeqEqNTemp) = False
                            End If
                            If (PeqChN = PeqChNmTemp) Then
                                PeqEqN = PeqEqNTemp
                                PeqEqPingZhiCheck(PeqEqNTemp).Checked = OutPeqDataPingZhi(PeqChNmTemp, PeqEqNTemp)
                            End If

                    End Select
                Case &H360 To &H367 'PreEQuilizationBypass
                    ' Addresses &H360 to &H367 hold the bypass for channels 0 to 7. initBypassData
                    ' runs only for the channel currently shown.
                    Dim PeqChNTemp As Short = addr - &H360
                    OutPeqBypass(PeqChNTemp) = CShort(s)
                    If (PeqChN = PeqChNTemp) Then
                        initBypassData(OutPeqBypass(PeqChNTemp))
                    End If

                Case 872

                    ' currentMode marks one preset button green and resets all the others. A value
                    ' outside 0 to UBound(sysSetPre) leaves every button in the plain image.
                    currentMode = CShort(s)
                    For i As Integer = 0 To UBound(sysSetPre)
                        If (i = currentMode) Then
                            sysSetPre(i).BackgroundImage = My.Resources.PreReset0Green
                        Else
                            sysSetPre(i).BackgroundImage = My.Resources.PreReset0
                        End If

                    Next

                Case &H400 To &H40F
                    zDebug("ReDataExe0400 OK-----------:" + String.Format("{0:X4} ", addr) + " " + s)
                    ' Each address carries one character code, and the first address (1024)
                    ' restarts the text. The reports must arrive in address order: 1024 "65" then
                    ' 1025 "66" gives "AB". The serial number at 1040 and up follows the same
                    ' rule.
                    If addr = 1024 Then
                        WiFiNameText.Text = Chr(CInt(s))
                    Else
                        WiFiNameText.Text += Chr(CInt(s))
                    End If

                Case &H410 To &H41F
                    zDebug("ReDataExe0410 OK-----------:" + String.Format("{0:X4} ", addr) + " " + s)
                    If addr = 1040 Then
                        WiFiSNText.Text = Chr(CInt(s))
                    Else
                        WiFiSNText.Text += Chr(CInt(s))
                    End If

                Case 1280 'Loading the data conversion in the ar, in the preset speakers and NVRAM. When loading successful, 
                    ' "0" means loading succeeded. After a 500 ms pause on the calling thread the
                    ' code sends the same request string used on connect. Over WiFi it also resets
                    ' the timer interval and raises showTongBuSw. Any other value reports that no
                    ' saved data exists.
                    If s = "0" Then
                        Thread.Sleep(500)
                        SendData("0000 01 01 1")


                        If mySocket Is Nothing Then
                        Else
                            TimerForWiFiInterval = 0
                            If (showTongBuSw = 0) Then showTongBuSw = 1
                        End If
                    Else
                        MsgBox("No Save Data")

                    End If
                Case &H36B
                    ' CInt(s) is used as the list index directly, so a value outside the list's
                    ' range raises and is caught below.
                    SourceSelect.SelectedIndex = CInt(s)
                Case &H605
                    UsbWiFiSelect.SelectedIndex = CInt(s)
                Case &H604
                    ' Turning the bridge off re-enables all 16 route buttons but leaves their text
                    ' and colour as they were. Later route reports restore those.
                    If (s = "0") Then
                        ButtonABbridge.BackColor = SystemColors.Highlight
                        PanelBridgeAB.Visible = False
                        PanelBridgeCD.Visible = False
                        For i As Integer = 0 To 15
                            RouteBt(i).Enabled = True
                        Next
                    Else
                        ButtonABbridge.BackColor = Color.LimeGreen
                        PanelBridgeAB.Visible = True
                        PanelBridgeCD.Visible = True

                        For i As Integer = 0 To 15

                            ' In bridge mode only routes 0, 4, 9 and 13 stay on at volume 0. The
                            ' other twelve are disabled, shown Off and set to -60.
                            If (i = 0) Or (i = 4) Or (i = 9) Or (i = 13) Then
                                RouteBt(i).Text = FontOn
                                RouteBt(i).BackColor = Color.LimeGreen
                                RouteVol(i).Value = 0
                            Else
                                RouteBt(i).Enabled = False
                                RouteBt(i).Text = FontOff
                                RouteBt(i).BackColor = SystemColors.Highlight
                                RouteVol(i).Value = -60
                            End If
                        Next

                    End If
            End Select

        Catch ex As Exception

            ' Any failure inside a case, such as a non-numeric s or an out-of-range index, is only
            ' logged. Steps the case completed before the failure are kept.
            zDebug("ReDataExe异常：" + ex.ToString())
        End Try

    End Sub


End Class
