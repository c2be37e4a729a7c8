' Links the form to the device over TCP: a worker thread connects and then reads packets, handing
' each buffer to the UI thread. Each packet is split into records, and each float in a record goes
' to ReDataExe or ReDataCmdExe at consecutive addresses. Outgoing commands are space-separated
' text encoded by SendWiFiData into the same binary layout, ending in CR LF. TimerForWiFi_Tick
' drives the connect timeout, periodic polling and opening or closing the sync window through
' shared counters and flags. WiFiClose is the single teardown path, and RxStop tells the receive
' loop to stop.
Imports System.Threading
Imports System.IO
Imports System.Net.Sockets
Imports System.Net

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDown51 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown50 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Its SelectedIndex is sent to the device as a decimal value whenever the selection changes.
    ''' </summary>
    Friend WithEvents UsbWiFiSelect As System.Windows.Forms.ComboBox

    '设置WiFi
    Friend WithEvents WiFiSNText As Global.System.Windows.Forms.TextBox
    Friend WithEvents WiFiNameText As Global.System.Windows.Forms.TextBox

    ''' <summary>
    ''' Returns a vertical drawing position, not a gain. Link/Riley filters sit 6/36 of H below poY
    ''' and the other named filters 3/36 below. With H = 360, Link/Riley gives poY + 60 and
    ''' Butterworth 24dB gives poY + 30. Bypass and unknown names return poY, and unknown names are
    ''' also logged.
    ''' </summary>
    Public Function setDataHLFGain(ByVal filter As String) As Single
        Select Case filter
            Case "Bypass"
                Return poY
            Case "1stOrder 6dB"
                Return poY + H / 36 * 3
            Case "Bessel 12dB", "Butterworth 12dB"
                Return poY + H / 36 * 3
            Case "Link/Riley 12dB"
                Return poY + H / 36 * 6
            Case "Bessel 18dB", "Butterworth 18dB"
                Return poY + H / 36 * 3
            Case "Bessel 24dB", "Butterworth 24dB"
                Return poY + H / 36 * 3
            Case "Link/Riley 24dB"
                Return poY + H / 36 * 6
            Case "Bessel 36dB", "Butterworth 36dB"
                Return poY + H / 36 * 3
            Case "Link/Riley 36dB"
                Return poY + H / 36 * 6
            Case "Bessel 48dB", "Butterworth 48dB"
                Return poY + H / 36 * 3
            Case "Link/Riley 48dB"
                Return poY + H / 36 * 6
            Case Else
                zDebug("setDataHLFGain: Error ")
                Return poY
        End Select
    End Function

    ''' <summary>
    ''' Returns a fixed per-filter constant, so each order and family has its own value. Bypass and
    ''' unrecognised names return 0, and unrecognised names are logged under the setDataHLFGain
    ''' label.
    ''' </summary>
    Public Function setDataHLFQ(ByVal filter As String) As Single
        Select Case filter
            Case "Bypass"
                Return 0
            Case "1stOrder 6dB"
                Return 0.0125
            Case "Bessel 12dB"
                Return 0.0175
            Case "Butterworth 12dB"
                Return 0.021
            Case "Link/Riley 12dB"
                Return 0.012
            Case "Bessel 18dB"
                Return 0.0202
            Case "Butterworth 18dB"
                Return 0.027
            Case "Bessel 24dB"
                Return 0.0225
            Case "Butterworth 24dB"
                Return 0.036
            Case "Link/Riley 24dB"
                Return 0.023
            Case "Bessel 36dB"
                Return 0.0228
            Case "Butterworth 36dB"
                Return 0.055
            Case "Link/Riley 36dB"
                Return 0.035
            Case "Bessel 48dB"
                Return 0.023
            Case "Butterworth 48dB"
                Return 0.065
            Case "Link/Riley 48dB"
                Return 0.045
            Case Else
                zDebug("setDataHLFGain: Error ")
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Moves lY by the offset between pY and sY. For example, lY = 100, pY = 50 and sY = 40 give
    ''' 110.
    ''' </summary>
    Public Function getGainPy(ByVal lY As Integer, ByVal pY As Integer, ByVal sY As Integer) As Single
        Return lY + (pY - sY)
    End Function

    Private Sub TimerV_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerV.Tick
        ' The zero check makes usbToMcuCount stop at 0 instead of going negative on later ticks.
        If (Me.usbToMcuCount <> 0) Then
            Me.usbToMcuCount -= 1
        End If
    End Sub

    ''' <summary>
    ''' A countdown that TimerAll_Tick decreases by one per tick until it reaches 0.
    ''' </summary>
    Private DelayChangeFlag As Short

    Private Sub TimerAll_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerAll.Tick
        If (Me.searchCount <> 0) Then
            Me.searchCount -= 1
        End If

        If (Me.DelayChangeFlag <> 0) Then
            Me.DelayChangeFlag -= 1
        End If
    End Sub

    ''' <summary>
    ''' Eight slots, indexed by the PEQ channel number PeqChN.
    ''' </summary>
    Private LimiterThresholdValue(7) As Decimal
    Private LimiterAttackTimeValue(7) As Decimal
    Private LimiterReleaseValue(7) As Decimal

    Private Sub initLimiter()
        ' The loop runs to PeqChNMax, so PeqChNMax must not exceed 7 or the arrays overflow.
        For i = 0 To PeqChNMax
            LimiterThresholdValue(i) = 15             'Limiter变量初始化
            LimiterAttackTimeValue(i) = 10
            LimiterReleaseValue(i) = 1
        Next
    End Sub

    Private Sub NumericUpDown50_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown50.ValueChanged
        LabelStatusShow(sender)
        ' Stores the value only for the channel selected at that moment. Code 4 tells
        ' TimerSendStart which parameter changed.
        LimiterThresholdValue(PeqChN) = Me.NumericUpDown50.Value
        TimerSendStart(4)
    End Sub

    Private Sub BtClearAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtClearAll.Click
        Me.Test.Text = ""
        Me.Test0.Text = ""
        Me.Test1.Text = ""
    End Sub

    Private Sub Button81_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button81.Click
        Me.Test1.Text = ""
    End Sub

    Private Sub Button82_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button82.Click
        Me.Test0.Text = ""
    End Sub

    Private Sub BtClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtClear.Click
        Me.Test.Text = ""
    End Sub

    Private Sub SourceSelect_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SourceSelect.SelectedIndexChanged
        Try
            ' The source index is sent only while the TongBu form is closed, so selection changes
            ' made during a sync are not echoed back to the device.
            If My.Application.OpenForms.Item("TongBu") Is Nothing Then
                zDebug("SourceSelect TongBu没有打开")
                SendData("036B 00 01 " & Me.SourceSelect.SelectedIndex)
            Else
                zDebug("SourceSelect TongBu已经打开")
            End If
        Catch exception As Exception
            zDebug("OpenTongBu异常:" & exception.ToString)
        End Try
    End Sub

    Private Sub UsbWiFiSelect_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UsbWiFiSelect.SelectedIndexChanged
        Try
            SendData("0605 00 01 " & Me.UsbWiFiSelect.SelectedIndex)
        Catch exception As Exception
            zDebug("OpenTongBu异常:" & exception.ToString)
        End Try
    End Sub

    Private Sub sysLockBt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles sysLockBt.Click
        Lock.ShowDialog()
    End Sub

    Private Sub WiFiClose()
        Try
            ' Invoke is used because this runs on the receive thread as well as on the UI thread,
            ' and controls must be touched on the UI thread.
            Me.Invoke(New showStrData(AddressOf showWiFiDataLabelMsg), FontDeviceStatusSearch)
            Me.Invoke(New showData(AddressOf closeTongBu))
            Me.Invoke(New showData(AddressOf MenuSetWiFiData))
            ' Stops the polling in TimerForWiFi_Tick.
            WiFiPollingSendSw = 0
            If mySocket IsNot Nothing Then
                ' Closing the socket makes the blocking Receive throw, and that handler calls
                ' WiFiClose again. The Nothing check stops a second Close, but the UI calls above
                ' still repeat.
                RxStop = True                       '停止接收线程
                mySocket.Close()
                zDebug("WiFiClose断开Socket!")
                mySocket = Nothing
            End If
        Catch exception As Exception
            zDebug("WiFiClose异常：" & exception.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Connect timeout in TimerForWiFi ticks. It stays at 0 when no connection attempt is pending.
    ''' </summary>
    Private WiFiConnectCount As Integer
    ''' <summary>
    ''' Runs on the thread started by initWiFi, so the blocking Connect does not freeze the form.
    ''' Any existing socket means nothing is done.
    ''' </summary>
    Private Sub StartConnection()            '连接信号，接收用
        If (mySocket Is Nothing) Then
            Try
                zDebug("正在连接到192.168.4.1:8060......")
                mySocket = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
                ' The host comes from the WiFiAddress app setting when it exists, otherwise from a
                ' fixed default.
                mySocket.Connect(New IPEndPoint(IPAddress.Parse(If(Global.System.Configuration.ConfigurationManager.AppSettings("WiFiAddress"), "192.168.4.1")), 8060))
                zDebug("WiFi连接成功")
                Dim T As Thread
                ' The receive loop gets its own background thread so it cannot keep the process
                ' alive after the form closes.
                T = New Thread(AddressOf Received)
                T.IsBackground = True
                T.Start()
                SendWiFiData("0600 00 01 0")
                ' Arms the timeout only after a successful connect and the first command.
                WiFiConnectCount = 100              '设置超时时间：100*0.1S
            Catch exception As SocketException
                zDebug("WiFi连接失败：" & exception.ToString)
                ' Clearing the half-built socket lets a later StartConnection try again, because
                ' the method only connects when mySocket is Nothing.
                If mySocket IsNot Nothing Then mySocket.Close()
                mySocket = Nothing
                WiFiPollingSendSw = 0
                MessageBox.Show("WiFi连接失败!请连接WiFi:HFSeries并重试")
                Me.Invoke(New showData(AddressOf MenuSetWiFiData))
                Me.Invoke(New showData(AddressOf closeTongBu))
            End Try
        Else
            zDebug("WiFi已经连接")
        End If
    End Sub

    Private Sub MenuSetWiFiData()
        MenuSetWiFi.Checked = False
    End Sub

    ''' <summary>
    ''' The success text turns the label green and enables saving to the device. Any other text
    ''' turns it red and disables saving.
    ''' </summary>
    Private Sub showWiFiDataLabelMsg(ByRef msg As String)
        LabelMsg.Text = msg
        zDebug("设备状态" & msg)
        If msg = FontDeviceStatusSuccess Then
            Me.LabelMsg.ForeColor = System.Drawing.Color.LimeGreen
            Me.saveToDeviceToolStripTextBox.Enabled = True
        Else
            Me.LabelMsg.ForeColor = System.Drawing.Color.Red
            Me.saveToDeviceToolStripTextBox.Enabled = False
        End If
    End Sub

    Private Sub showRdataTureWiFiSub(ByRef buffer As Byte())
        Try
            Dim addrStart As UInt16

            ' Builds the big-endian address from the first two bytes as a hex literal. Bytes 06
            ' and 05 give "&H0605", which is 1541.
            addrStart = "&H" & String.Format("{0:X2}", buffer(0)) & String.Format("{0:X2}", buffer(1))
            zDebug("addrStart = " & String.Format("{0:X4} ", addrStart))

            ' Byte 3 is the float count N, and the floats start at offset 4, four bytes each. The
            ' array is one slot longer than N.
            Dim tmp(buffer(3)) As Single
            For i = 0 To buffer(3) - 1
                tmp(i) = BitConverter.ToSingle(buffer, 4 + 4 * i)
            Next

            For D = 0 To buffer(3) - 1
                ' Byte 2 chooses the handler: 0 sends values to ReDataExe, and any other value
                ' sends them to ReDataCmdExe. Value D goes to address addrStart + D.
                If buffer(2) = 0 Then
                    ReDataExe(addrStart + D, tmp(D))
                Else
                    ReDataCmdExe(addrStart + D, tmp(D))
                End If
            Next
        Catch e As Exception
            Debug.Write("showRdataTureWiFiSub异常：" & e.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Splits one received buffer that may hold several records joined together. Each record is 4
    ''' header bytes plus 4 bytes per float.
    ''' </summary>
    Private Sub showRdataTureWiFi(ByRef buffer() As Byte, ByRef len As Integer)    '接收处理（WiFi接收专用）。不采用线程，所以PEQ等调节无法停止过来，但不会造成刷新，HPEQ函数调取及时
        Try
            Dim tmp(len) As Byte
            Dim pstr As String = ""
            Dim i, k, j As Integer
            For i = 0 To tmp.Length - 1
                tmp(i) = 0
            Next

            k = 0 : j = 0

            ' Bytes are copied into tmp until j reaches the record length, which comes from byte 3
            ' of the current record at offset k. Two records with count 1 are 8 bytes each: the
            ' first is dispatched at i = 7, and k becomes 8, so the second length is read from
            ' buffer(11).
            For i = 0 To len     '连包不掉
                tmp(j) = buffer(i)
                j += 1
                ' The record length is read only once its count byte lies inside the received
                ' length.
                If len > 3 + k Then
                    If j = buffer(3 + k) * 4 + 4 Then
                        showRdataTureWiFiSub(tmp)
                        k = i + 1
                        j = 0
                    End If
                End If
            Next
        Catch e As Exception
            Debug.Write("showRdataTureWiFi异常：" & e.ToString())
            WiFiClose()
        End Try
    End Sub

    ''' <summary>
    ''' Decodes a buffer as exactly one record, using the same layout and dispatch as
    ''' showRdataTureWiFiSub. Any bytes after that record are ignored.
    ''' </summary>
    Private Sub showRdataTureWiFiOnePacket(ByRef buffer() As Byte, ByRef len As Integer)
        Try
            Dim msgTest = ""
            For k = 0 To len
                msgTest &= k & ": " & buffer(k).ToString() & vbCrLf
            Next

            Dim addr As UInt16
            Dim Value(buffer(3)) As Single
            addr = "&H" & String.Format("{0:X2}", buffer(0)) & String.Format("{0:X2}", buffer(1))
            For i = 0 To buffer(3) - 1
                Value(i) = BitConverter.ToSingle(buffer, 4 + 4 * i)
            Next

            For D = 0 To buffer(3) - 1
                If buffer(2) = 0 Then
                    ReDataExe(addr + D, Value(D))
                Else
                    ReDataCmdExe(addr + D, Value(D))
                End If
            Next

        Catch e As Exception
            Debug.Write("showRdataTureWiFi异常：" & e.ToString())
            WiFiClose()
        End Try
    End Sub

    Private Sub Received()
        ' Reset here so that the flag set by an earlier WiFiClose does not stop this new loop
        ' straight away.
        RxStop = False
        While RxStop <> True
            Try
                Dim len As Integer
                ' Holds 4097 bytes. A fresh buffer for each read keeps data already passed to the
                ' UI thread from being overwritten.
                Dim buffer(4096) As Byte
                ' 每次从套节字中接收 4K 字节   receiveBytes.Length 是 4K字节
                len = mySocket.Receive(buffer)

                ' Zero bytes means the device closed the connection, so the link is closed through
                ' WiFiClose and the thread ends.
                If len = 0 Then
                    WiFiClose()
                    Return
                End If

                ' Invoke waits until the UI thread has processed the buffer, so the next Receive
                ' does not start before then.
                Me.Invoke(New showStrWiFiData(AddressOf showRdataTureWiFi), buffer, len)

                ' Restarts the polling countdown after incoming data, but only while the interval
                ' is 300.
                If TimerForWiFiInterval = 300 Then WiFiCount = 0
            Catch e As Exception
                Debug.Write("Received异常：" & e.ToString())
                WiFiClose()
            End Try
        End While
    End Sub

    ''' <summary>
    ''' The text form is "AAAA CC NN v1 v2 ...". AAAA is a four-hex-digit address, CC is a hex byte,
    ''' NN is the hex float count, and the values are parsed with CSng. "0600 00 01 0" becomes 06 00
    ''' 00 01, then four bytes for 0.0, then 13 and 10, ten bytes in all.
    ''' </summary>
    Public Sub SendWiFiData(ByVal data As String)         '发送数据，A1协议
        If mySocket Is Nothing Then
            Exit Sub
        End If

        Dim i As Integer = 0
        Dim j As Integer = 0

        Try
            Dim tmp2 As String()
            tmp2 = Split(data, " ")
            Dim len As Short
            len = Convert.ToByte(tmp2(2), 16)

            ' Holds 6 + 4N bytes: the header, N floats, then CR LF. Because NN comes from a hex
            ' byte, N is limited to 0–255.
            Dim tmp(5 + len * 4) As Byte
            For i = 0 To UBound(tmp) - 1
                tmp(i) = Convert.ToByte(0)
            Next

            tmp(0) = Convert.ToByte(Mid(tmp2(0), 1, 2), 16)
            tmp(1) = Convert.ToByte(Mid(tmp2(0), 3, 2), 16)
            tmp(2) = Convert.ToByte(tmp2(1), 16)
            tmp(3) = len

            For i = 0 To tmp(3) - 1
                Dim bb As Byte()
                Dim ss As Single
                ss = CSng(tmp2(3 + i))
                bb = BitConverter.GetBytes(ss)
                For j = 0 To UBound(bb)
                    tmp(4 + 4 * i + j) = bb(j)
                Next
            Next

            tmp(4 + tmp(3) * 4) = 13 ' "\r"
            tmp(5 + tmp(3) * 4) = 10

            Dim sendBytes As Long
            sendBytes = mySocket.Send(tmp)

            Dim test As String = ""
            For i = 0 To UBound(tmp)
                test = test & i & ": " & String.Format("{0:X2} ", tmp(i)) & vbCrLf
            Next
        Catch e As Exception
            zDebug("SendData异常：" & e.ToString)
            WiFiClose()
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the click or menu handler responsive. Connection errors are reported by
    ''' StartConnection on its own thread.
    ''' </summary>
    Private Sub initWiFi()      'WiFi连接初始化
        Try
            Dim t As New Thread(AddressOf StartConnection)
            t.Start()
        Catch exception As Exception
            zDebug("initWiFi异常：" & exception.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' WiFiPollingSendSw turns polling on or off. WiFiCount counts ticks up to
    ''' TimerForWiFiInterval.
    ''' </summary>
    Private WiFiPollingSendSw, WiFiCount, TimerForWiFiInterval As Short

    Private Sub TimerForWiFi_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerForWiFi.Tick
        '超时
        If WiFiConnectCount > 0 Then
            WiFiConnectCount -= 1
            If WiFiConnectCount = 0 Then
                MessageBox.Show("WiFi连接失败：连接超时，机器设置WiFi后重试")
                WiFiClose()
            End If
        End If


        '轮询
        If WiFiPollingSendSw <> 0 Then    '启动计时器进行查询
            ' A poll is sent once WiFiCount reaches the interval, so polls go out every Interval +
            ' 1 ticks. With Interval 3, ticks 1–3 count and tick 4 sends.
            If WiFiCount < TimerForWiFiInterval Then
                WiFiCount += 1
            Else
                WiFiCount = 0
                SendWiFiData("0000 01 01 0")
            End If
        End If

        '刷新同步窗口
        If (showTongBuSw = 1) Then
            showTongBuSw = 0
            Me.Invoke(New showData(AddressOf OpenTongBu))
        ElseIf (showTongBuSw = 2) Then
            showTongBuSw = 0
            Me.Invoke(New showData(AddressOf closeTongBu))
            zDebug("同步完成，更新曲线")
            ' After a sync the curve for the current channel is redrawn, but only when PeqChN is a
            ' valid PEQ channel.
            If PeqChN <= PeqChNMax Then selectPeq(PeqChN)
        End If
    End Sub

    Private Sub sysWiFiChangeBt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles sysWiFiChangeBt.Click
        If Trim(WiFiNameText.Text).Length = 0 Then
            MsgBox("Error:WiFi Name is Null")
            Exit Sub
        End If
        ' Only the minimum SN length is enforced here.
        If WiFiSNText.Text.Length < 8 Then
            MsgBox("Error:WiFi SN Length:8-16")
            Exit Sub
        End If
        setWiFiNameSn()             '设置WiFi  name  sn
    End Sub

    ''' <summary>
    ''' After the user confirms, every character is sent as its decimal Asc code in chunks of 8. The
    ''' name uses address 0400 and then 0408, and the SN uses 0410 and then 0418. A 10-character
    ''' name "ABCDEFGHIJ" becomes "0400 0 8 65 … 72" followed by "0408 0 2 73 74".
    ''' </summary>
    Private Sub setWiFiNameSn()
        Dim rp As Object, msg As Object, style As Object, title As Object
        Dim ii As Integer
        Dim s As String = "", s2 As String = ""
        msg = setWiFiMsgBoxMsg
        style = MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2
        title = setWiFiMsgBoxTitle
        rp = MsgBox(msg, style, title)
        If (rp = MsgBoxResult.Yes) Then
            '--------------------------
            For ii = 1 To WiFiNameText.Text.Length
                If ii < 9 Then
                    s = s & " " & Asc(Mid(WiFiNameText.Text, ii, 1)).ToString
                Else
                    s2 = s2 & " " & Asc(Mid(WiFiNameText.Text, ii, 1)).ToString
                End If
            Next ii
            If (WiFiNameText.Text.Length < 9) Then
                SendData("0400 0 " & WiFiNameText.Text.Length & s)
            Else
                SendData("0400 0 8" & s)
                SendData("0408 0 " & (WiFiNameText.Text.Length - 8) & s2)
            End If
            '------------------------------------
            s = ""
            s2 = ""
            For ii = 1 To WiFiSNText.Text.Length
                If ii < 9 Then
                    s = s & " " & Asc(Mid(WiFiSNText.Text, ii, 1)).ToString
                Else
                    s2 = s2 & " " & Asc(Mid(WiFiSNText.Text, ii, 1)).ToString
                End If
            Next ii
            If (WiFiSNText.Text.Length < 9) Then
                SendData("0410 0 " & WiFiSNText.Text.Length & s)
            Else
                SendData("0410 0 8" & s)
                SendData("0418 0 " & (WiFiSNText.Text.Length - 8) & s2)
            End If
        End If
    End Sub

    Private Sub WiFiNameText_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles WiFiNameText.TextChanged
        Dim s As String = ""
        Try
            Dim temp As Integer
            For i = 1 To WiFiNameText.Text.Length
                temp = Asc(Mid(WiFiNameText.Text, i, 1))
                ' Characters with codes 32–122 are accepted. The text is cut at the first other
                ' character, and setting Text fires this handler again, now with valid text.
                If temp > 31 And temp < 123 Then
                    s = s & Mid(WiFiNameText.Text, i, 1)
                Else
                    ' A message box is shown only when the box is visible. Changes made in code
                    ' while it is hidden are just logged.
                    If Me.WiFiNameText.Visible Then
                        MsgBox("Error:A-Z/a-z/0-9")
                    Else
                        zDebug("Error:A-Z/a-z/0-9:" & s)
                    End If
                    WiFiNameText.Text = s
                    Exit For
                End If
            Next
        Catch exception As Exception
            zDebug("Exception:" & exception.ToString)
            WiFiNameText.Text = s
        End Try
    End Sub

    Private Sub WiFiSNText_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles WiFiSNText.TextChanged
        Dim s As String = ""
        Try
            Dim temp As Integer
            For i = 1 To WiFiSNText.Text.Length
                temp = Asc(Mid(WiFiSNText.Text, i, 1))
                ' Same rule as for the name: codes 32–122 are kept, and the text is cut at the
                ' first other character.
                If temp > 31 And temp < 123 Then
                    s = s & Mid(WiFiSNText.Text, i, 1)
                Else
                    If Me.WiFiSNText.Visible Then
                        MsgBox("Error:A-Z/a-z/0-9")
                    Else
                        zDebug("Error:A-Z/a-z/0-9:" & s)
                    End If
                    WiFiSNText.Text = s
                    Exit For
                End If
            Next
        Catch exception As Exception
            zDebug("Exception:" & exception.ToString)
            WiFiSNText.Text = s
        End Try
    End Sub

    Private Sub NumericUpDown51_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown51.ValueChanged
        LabelStatusShow(sender)
        ' Stores the attack time for the current channel only. Code 5 tells TimerSendStart which
        ' parameter changed.
        LimiterAttackTimeValue(PeqChN) = Me.NumericUpDown51.Value
        TimerSendStart(5)
    End Sub
End Class
