' Main window that edits a connected device's parameters, saves them to text files and loads them
' back. On load it wires the menu and panel arrays, then opens USB or WiFi according to the mode
' stored in the save file. A parameter file holds lines of the form "HHHH = v1 v2 ...", where the
' key is a hex start address and each later value belongs to the next address. zPrintFile writes
' these lines; OpenFilePress reads each one back, applies it through ReDataExe and resends it with
' SendData. Saving and opening both use VB file number 1, so the two must never overlap.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to 1 only after every init call in Form1_Load has run.
    ''' </summary>
    Dim FormOn As Byte
    Dim usbRunStatus As Boolean = True
    ''' <summary>
    ''' Set to 1 just before the TongBu dialog opens after a file has loaded over a detected HID
    ''' device.
    ''' </summary>
    Dim openFileTongBu As Byte = 0
    ''' <summary>
    ''' Public so CloseWindow can change it; Form1_Closing sets it to 5 and saves only if it reads 0
    ''' after the dialog returns.
    ''' </summary>
    Public closeTime As Integer
    Public reN As String
    Dim DeviceName, softVer As String
    ''' <summary>
    ''' OpenFilePress sets openFileFlag to 1 when the file's title or device check fails, which
    ''' stops OpenFileFuc's read loop; currentMode is saved under key 872.
    ''' </summary>
    Dim openFileFlag, currentMode, PowerFlag As Short
    Enum eTEST_t
        TEST_NONE = 0
    End Enum

    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        SendData(TestText.Text)
    End Sub

    Private Sub Form1_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' Any value other than 0 still present after the modal dialog means the form closes
            ' without saving.
            closeTime = 5
            CloseWindow.ShowDialog()

            ' Example with DeviceName "A": the first choice is "user/A.dat"; if it exists the loop
            ' tries "user/A0.dat", then "user/A1.dat", until a free name is found.
            Dim fileName1 As String = "user/" & DeviceName & ".dat" 'save path
            '保存的文件名，防止文件名相同
            If closeTime = 0 Then
                ' The relative "user" folder has to exist before saveMain opens the file for
                ' output.
                If (System.IO.Directory.Exists("user") = False) Then
                    zDebug("目录user不存在，马上创建")
                    System.IO.Directory.CreateDirectory("user") '创建目录
                End If
                Dim m As Short = 0
                While My.Computer.FileSystem.FileExists(fileName1)
                    fileName1 = "user/" & DeviceName & m & ".dat"
                    m += 1
                End While
                zDebug("文件已经保存")

                saveMain(fileName1)
            Else
                zDebug("没有保存")
            End If
        Catch ex As Exception
            zDebug("Form1_Closing异常：" & ex.ToString)
        End Try
    End Sub

    Private Sub Form1_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' Runs after Closing, so any auto-save finishes before the USB link closes.
        usbClose()    '关闭usb
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TimerAll.Start() '打开定时器
        initSet()
        initDeviceSelect()
        initSpeakersSelect()
        initLanguage()
        initBtitle()
        initSystemSet()
        initSaveToMcu()
        initPreData()
        initReNamePre()
        initRoute()

        initBtBackgroundImage()
        initGain()
        initDelay()
        initVumeter()

        initPeq()
        initLimiter()

        ' Marks that every control array has been built.
        FormOn = 1

        ' Called before ReadSaveFile, which reads "SetConnectModeSelect" from this save file.
        checkFile("Resources/save.save")
        initOut()

        ' Only "0" (USB) and "1" (WiFi) open a link; "100", which BtSet_Click writes on uncheck,
        ' or any other value leaves both closed.
        Select Case ReadSaveFile("SetConnectModeSelect")
            Case "0"
                initUsb()
            Case "1"
                initWiFi()
        End Select
    End Sub


    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        ' 文件过滤
        zOpenFile.Filter = "dat Documents(*.dat)|*.dat|txt Documents(*.txt)|*.txt|rpc Documents(*.rpc)|*.rpc|RTF Documents(*.rtf)|*.rtf|All Files(*.*)|*.*"
        zOpenFile.ShowDialog()
    End Sub

    Private Sub zOpenFile_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles zOpenFile.FileOk
        OpenFileFuc(zOpenFile.FileName)
    End Sub

    Private Sub OpenFileFuc(ByVal FileName As String)
        Try
            ' Before parsing, highlights tab 1, shows its group box and draws every other tab
            ' button in dark grey.
            Dim b1 As Integer = UBound(Btitle)
            For i3 As Integer = 0 To b1
                If i3 = 1 Then
                    Btitle(i3).BackColor = Color.FromKnownColor(KnownColor.Highlight)
                    showGroupBoxMain(i3)
                Else
                    Btitle(i3).BackColor = Color.FromArgb(255, 50, 50, 50)
                End If
            Next
            ' Each line is trimmed and passed to OpenFilePress until EOF or until openFileFlag
            ' becomes 1, which closes the file and returns early with no sync step.
            FileOpen(1, FileName, OpenMode.Input) ' Open file for input.
            usbToMcuRate = 1
            openFileFlag = 0
            Do While Not EOF(1)

                If openFileFlag = 0 Then
                    OpenFilePress(Trim(LineInput(1)))
                Else
                    FileClose(1)
                    Exit Sub
                End If
            Loop
            FileClose(1) ' Close file.
            ' The sync dialog runs only when an HID device is present; with a socket open,
            ' showTongBuSw = 2 is set instead.
            If HID.myDeviceDetected Then
                openFileTongBu = 1
                TongBu.ShowDialog()
            End If

            If (mySocket IsNot Nothing) Then
                showTongBuSw = 2
            End If

        Catch ex As Exception
            ' Releases file number 1 after any exception so later opens or saves can reuse it.
            FileClose(1)
            zDebug("zOpenFile_FileOk异常：" & ex.ToString)
        End Try

    End Sub

    Private Sub OpenFilePress(ByVal data As String)
        If data = "" Then
            zDebug("此行data是空")
            Exit Sub
        End If
        ' Splitting on "=" gives the key in element 0 and the values in element 1; a third part,
        ' such as the time after the 1000 line's device number, is ignored.
        Dim bytes1 As String() = Split(data, "=")
        Try
            ' The key is parsed as hex, so "2000" becomes 8192, "1000" becomes 4096 and "0038"
            ' becomes 56.
            Dim strHex28 As UInt16 = CType("&H" & Trim(bytes1(0)), UInt16)
            Dim StrData2 As String = Trim(bytes1(1))
            zDebug(CType(strHex28, String) & ":" & StrData2)
            Select Case strHex28
                Case 8192
                    ' Key 2000 must match the window title written by zPrintFile; any other title
                    ' rejects the file.
                    If StrData2 = Text Then
                    Else
                        openFileFlag = 1
                        MsgBox("Error File!")
                        Exit Sub
                    End If
                Case 4096
                    If StrData2 = getDeviceNum() Then
                    Else
                        openFileFlag = 1
                        MsgBox("Device Error!")
                        Exit Sub
                    End If
                Case 4097
                    Dim b1 As Integer = UBound(BtSet)
                    For index As Integer = 0 To b1
                        If index = StrData2 Then
                            Continue For
                        End If
                    Next
                ' Keys 1010 to 1017 hex fill GainVolMaxNum from index 0, whatever the exact key;
                ' zPrintFile writes a single line under 1010.
                Case 4112 To 4119
                    Dim bytes2 As String() = Split(StrData2)
                    Dim b1 As Integer = UBound(bytes2)
                    For i3 As Integer = 0 To b1
                        GainVolMaxNum(i3).Value = Trim(bytes2(i3))
                    Next
                Case 4120 To 4127
                    Dim bytes2 As String() = Split(StrData2)
                    Dim b1 As Integer = UBound(bytes2)
                    For i3 As Integer = 0 To b1
                        ' "1" shows the button as on (lime, FontOn); any other value shows it as
                        ' off.
                        If Trim(bytes2(i3)) = "1" Then
                            GainVolMaxBt(i3).BackColor = Color.LimeGreen
                            GainVolMaxBt(i3).Text = FontOn
                        Else
                            GainVolMaxBt(i3).BackColor = Color.FromKnownColor(KnownColor.Highlight)
                            GainVolMaxBt(i3).Text = FontOff
                        End If
                    Next
                ' Example "0038 = 1 2": ReDataExe receives (56,"1") and (57,"2"), then SendData
                ' sends "0038 00 2 1 2", meaning address, 00, value count in hex, and the values.
                Case 0 To 1903
                    Dim sp1 As String() = Split(StrData2)
                    Dim b1 As Integer = UBound(sp1)
                    For i4 As Integer = 0 To b1
                        ReDataExe(CUShort(strHex28 + i4), Trim(sp1(i4)))
                    Next
                    ' Key 872 (display mode) is applied locally but never sent to the device.
                    If strHex28 = 872 Then

                    Else
                        SendData(String.Format("{0:X4}", strHex28) & " " & "00 " & Hex(sp1.Length) & " " & StrData2)
                    End If
            End Select
        Catch ex As Exception
            zDebug("OpenFilePress异常：" & ex.ToString)
        End Try
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        '文件过滤
        zSaveFile.Filter = "dat Documents(*.dat)|*.dat|txt Documents (*.txt)|*.txt|rpc Documents(*.rpc)|*.rpc|RTF Documents(*.rtf)|*.rtf|Others(*.*)|*.*"
        zSaveFile.FileName = DeviceName
        zSaveFile.ShowDialog()
    End Sub

    Private Sub zSaveFile_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles zSaveFile.FileOk
        saveMain(zSaveFile.FileName)
    End Sub

    Private Sub saveMain(ByVal FileName As String)
        ' Output mode replaces any existing file; the caller is responsible for choosing a unique
        ' name.
        FileOpen(1, FileName, OpenMode.Output)
        zPrintFile()
        FileClose(1)
    End Sub

    Private Sub zPrintFile()
        ' Writes the title and device-number lines first, since OpenFilePress checks them before
        ' applying any value.
        PrintLine(1, "2000 = " & Me.Text)
        PrintLine(1, "1000 = " & DeviceNum.ToString & " = " & Now)

        Dim temp As String

        'GainVolMax
        temp = " ="
        ' The loop counters mirror the addresses, and subtracting the start address gives the
        ' control index, e.g. 4113 gives GainVolMaxNum(1).
        For i = 4112 To 4119
            temp = temp & " " & GainVolMaxNum(i - 4112).Value.ToString
        Next
        PrintLine(1, String.Format("{0:X4}", 4112) & temp)

        'GainVolMaxBt
        temp = " ="
        For i = 4120 To 4127
            If GainVolMaxBt(i - 4120).BackColor = Color.LimeGreen Then
                temp = temp & " 1"
            Else
                temp = temp & " 0"
            End If
        Next
        PrintLine(1, String.Format("{0:X4}", 4120) & temp)

        'RouteBt
        temp = " ="
        For i = 0 To 7
            temp = temp & " " & RouteVol(i).Value.ToString
        Next
        PrintLine(1, String.Format("{0:X4}", 0) & temp)
        temp = " ="
        For i = 8 To 15
            temp = temp & " " & RouteVol(i).Value.ToString
        Next
        PrintLine(1, String.Format("{0:X4}", 8) & temp)

        temp = " ="
        For i = 16 To 23
            If RouteBt(i - 16).Text = FontOff Then
                temp = temp & " 0"
            Else
                temp = temp & " 1"
            End If
        Next
        PrintLine(1, String.Format("{0:X4}", 16) & temp)
        temp = " ="
        For i = 24 To 31
            ' i runs 24 to 31, so RouteBt indexes 8 to 15 continue straight on from the previous
            ' block.
            If RouteBt(i - 16).Text = FontOff Then
                temp = temp & " 0"
            Else
                temp = temp & " 1"
            End If
        Next
        PrintLine(1, String.Format("{0:X4}", 24) & temp)

        'Gain Data
        temp = " ="
        For i = 32 To 39
            temp = temp & " " & GainText(i - 32).Text
        Next
        PrintLine(1, String.Format("{0:X4}", 32) & temp)
        ' The ninth gain and mute values are stored at separate addresses, 873 and 874.
        PrintLine(1, String.Format("{0:X4}", 873) & " = " & GainText(8).Text)

        'Gain Mute
        temp = " ="
        For i = 40 To 47
            If GainMuteBt(i - 40).BackColor = Color.LimeGreen Then
                temp = temp & " 1"
            Else
                temp = temp & " 0"
            End If
        Next
        PrintLine(1, String.Format("{0:X4}", 40) & temp)
        temp = " ="
        If GainMuteBt(8).BackColor = Color.LimeGreen Then
            temp = temp & " 1"
        Else
            temp = temp & " 0"
        End If
        PrintLine(1, String.Format("{0:X4}", 874) & temp)

        'Gain Phase
        temp = " ="
        For i = 48 To 55
            If GainOutPhase(i - 48).BackColor = Color.LimeGreen Then
                temp = temp & " 1"
            Else
                temp = temp & " 0"
            End If
        Next
        PrintLine(1, String.Format("{0:X4}", 48) & temp)

        'Delay
        temp = " ="
        For i = 56 To 63
            temp = temp & " " & DelayTimeMs(i - 56).ToString
        Next
        PrintLine(1, String.Format("{0:X4}", 56) & temp)

        'Vol Level
        temp = " ="
        For i = 880 To 887
            temp = temp & " " & VolLevel(i - 880).ToString
        Next
        PrintLine(1, String.Format("{0:X4}", 880) & temp)

        'Limiter Value
        For i = 4 To 7
            temp = " = " & LimiterThresholdValue(i).ToString & " " & LimiterAttackTimeValue(i).ToString & " " & LimiterReleaseValue(i).ToString
            ' Channels 4 to 7 each take three addresses: 68, 71, 74 and 77 (hex 0044, 0047, 004A,
            ' 004D).
            PrintLine(1, String.Format("{0:X4}", (i - 4) * 3 + 68) & temp)
        Next

        'Hp_value[OUTPUT_PORT],Lp_value[OUTPUT_PORT];
        For i = 4 To 7
            temp = " = " & OutPeqDataHPFc(i).ToString & " " & OutPeqDataHPFilterNum(i).ToString & " " & OutPeqDataLPFc(i).ToString & " " & OutPeqDataLPFilterNum(i).ToString
            ' Channels 4 to 7 each take four addresses: 80, 84, 88 and 92 (hex 0050 to 005C).
            PrintLine(1, String.Format("{0:X4}", (i - 4) * 4 + 80) & temp)
        Next

        'PEQ
        temp = " ="
        Dim PeqCount As Short = 0, chCount, eqCount As Short
        ' 768 values: 8 channels × 16 bands × 6 fields. Example i=200 gives offset 104, so channel
        ' 1, band (104-96)\6 = 1, field 104 Mod 6 = 2 (Q).
        For i = 96 To 863
            chCount = (i - 96) \ 96
            eqCount = ((i - 96) - chCount * 96) \ 6
            Select Case (i - 96) Mod 6
                Case 0
                    If OutPeqCheckBox(chCount, eqCount) Then
                        temp = temp & " 1"
                    Else
                        temp = temp & " 0"
                    End If
                Case 1
                    temp = temp & " " & OutPeqDataFc(chCount, eqCount).ToString
                Case 2
                    temp = temp & " " & OutPeqDataQ(chCount, eqCount).ToString
                Case 3
                    temp = temp & " " & OutPeqDataGain(chCount, eqCount).ToString
                Case 4
                    temp = temp & " " & OutPeqEqType(chCount, eqCount).ToString
                Case 5
                    If OutPeqDataPingZhi(chCount, eqCount) Then
                        temp = temp & " 1"
                    Else
                        temp = temp & " 0"
                    End If
            End Select
            PeqCount = PeqCount + 1
            ' Lines hold 15 values each: 51 full lines plus a final 3-value line at i=863. The key
            ' is the chunk's first address, e.g. the first line is 0060.
            If PeqCount = 15 Or i = 863 Then
                PrintLine(1, String.Format("{0:X4}", i - PeqCount + 1) & temp)
                PeqCount = 0
                temp = " ="
            End If
        Next

        'Bypass
        temp = " ="
        For i = 864 To 871
            temp = temp & " " & OutPeqBypass(i - 864).ToString
        Next
        PrintLine(1, String.Format("{0:X4}", 864) & temp)

        '系统设置-显示模式
        temp = " = " & currentMode.ToString
        PrintLine(1, String.Format("{0:X4}", 872) & temp)

        'Matrix 信号源选择
        PrintLine(1, String.Format("{0:X4}", 875) & " = " & SourceSelect.SelectedIndex.ToString)

        'USB/WiFi 选择
        PrintLine(1, String.Format("{0:X4}", 1541) & " = " & UsbWiFiSelect.SelectedIndex.ToString)

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    '=============设置======================
    'BtSet          btSet_Click
    Dim BtSet(1) As ToolStripMenuItem
    ''' <summary>
    ''' Must run before Form1_Load reads the connect mode, because BtSet_Click relies on this array.
    ''' </summary>
    Private Sub initSet()
        BtSet(0) = MenuSetUSB
        BtSet(1) = MenuSetWiFi
        Dim b1 As Integer = UBound(BtSet)
        For i3 As Integer = 0 To b1
            AddHandler BtSet(i3).Click, AddressOf BtSet_Click
        Next
    End Sub

    Private Sub BtSet_Click(sender As Object, e As EventArgs)
        Dim b1 As Integer = UBound(BtSet)
        For i3 As Integer = 0 To b1
            ' The clicked item is matched to its array slot by hash code; every non-matching item
            ' is unchecked, so at most one stays checked.
            If sender.GetHashCode = BtSet(i3).GetHashCode Then
                ' Clicking the checked item unchecks it, stores "100" and closes its link.
                ' Clicking an unchecked item stores its index, closes the other link and opens its
                ' own.
                If BtSet(i3).Checked Then
                    BtSet(i3).Checked = False
                    WriteSaveFile("SetConnectModeSelect", "100")
                    If i3 = 0 Then
                        usbClose()
                    Else
                        WiFiClose()
                    End If
                Else
                    BtSet(i3).Checked = True
                    WriteSaveFile("SetConnectModeSelect", i3.ToString)
                    If i3 = 0 Then
                        WiFiClose()
                        initUsb()
                    Else
                        usbClose()
                        initWiFi()
                    End If
                End If
            Else
                BtSet(i3).Checked = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns the first checked index, or 0 when none is checked, so "none" cannot be told apart
    ''' from USB.
    ''' </summary>
    Private Function getSetNum()
        Dim Num As Int16 = 0
        Dim b1 As Integer = UBound(BtSet)
        For i As Integer = 0 To b1
            If BtSet(i).Checked Then
                Num = i
                Exit For
            End If
        Next
        Return Num
    End Function

    '=============设置======================
    'device select
    Dim BtDevice(1) As ToolStripMenuItem
    Private Sub initDeviceSelect()
        BtDevice(0) = Device0
        BtDevice(1) = Device1
        Dim b1 As Integer = UBound(BtDevice)
        For i As Integer = 0 To b1
            AddHandler BtDevice(i).Click, AddressOf BtDevice_Click
        Next
    End Sub

    Private Sub BtDevice_Click(sender As Object, e As EventArgs)
        Dim b1 As Integer = UBound(BtDevice)
        For i As Integer = 0 To b1
            ' Unlike BtSet_Click, clicking always checks the item, stores its index, switches
            ' hardware through SelectDeviceHD and sends "0600 00 01 0" in the same
            ' address/00/count/value format.
            If sender.GetHashCode = BtDevice(i).GetHashCode Then
                BtDevice(i).Checked = True
                WriteSaveFile("BtDeviceSelect", i.ToString)
                SelectDeviceHD(i)
                SendData("0600 00 01 0")
            Else
                BtDevice(i).Checked = False
            End If
        Next
    End Sub
End Class
