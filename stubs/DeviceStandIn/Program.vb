' DeviceStandIn: a stand-in for the SWAN HFSeries DSP box, which these machines lack. It listens on
' loopback (127.0.0.1) only: the WiFi link on port 8060 (as TelmeMex connects to the box) and a
' USB report channel on port 8061 for the native HID stand-in (64-byte HID reports without the
' report-id byte). It keeps a register table, stores writes and answers requests from that table.
' Every request is printed on one line to stdout.
'
' Usage: mono DeviceStandIn.exe [--model N] [--firmware N] [--port N] [--usb-port N]
Imports System.Collections.Generic
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Const NREG As Integer = &H620          ' registers 0 .. &H61F (ReDataExe goes up to &H610)
    Const MAXVALS As Integer = 15          ' values per reply frame: 4 + 15 * 4 = 64 bytes
    Const WIFI_GROUP As Integer = 1000     ' bytes per WiFi Send (the program reads 4097 at most)
    Const SYNC_END_PAUSE As Integer = 400  ' ms before the WiFi "sync finished" frame

    Dim model As Integer = 12
    Dim firmware As Integer = 102
    Dim regs() As Single
    ReadOnly slots As New Dictionary(Of Integer, Single())
    ReadOnly gate As New Object()
    ReadOnly rnd As New Random()

    Function Main(args() As String) As Integer
        Dim wifiPort As Integer = 8060, usbPort As Integer = 8061
        Try
            For i As Integer = 0 To args.Length - 1 Step 2
                Dim n As Integer = Integer.Parse(args(i + 1), CultureInfo.InvariantCulture)
                Select Case args(i)
                    Case "--model" : model = n
                    Case "--firmware" : firmware = n
                    Case "--port" : wifiPort = n
                    Case "--usb-port" : usbPort = n
                    Case Else : Throw New ArgumentException(args(i))
                End Select
            Next
        Catch ex As Exception
            Console.Error.WriteLine("usage: DeviceStandIn.exe [--model N] [--firmware N] [--port N] [--usb-port N]")
            Return 2
        End Try
        regs = Defaults()
        Dim wifi As TcpListener = Listen(wifiPort), usb As TcpListener = Listen(usbPort)
        Say(String.Format("listening wifi 127.0.0.1:{0} usb 127.0.0.1:{1} model {2} firmware {3}", wifiPort, usbPort, model, firmware))
        Dim t1 As New Thread(Sub() Serve(wifi, "wifi"))
        Dim t2 As New Thread(Sub() Serve(usb, "usb"))
        t1.Start() : t2.Start()
        t1.Join()
        Return 0
    End Function

    ' ---- the box's defaults, as the program's own init code sets them (initOut, initPeq,
    ' initLimiter, the route presets) ----
    Function Defaults() As Single()
        Dim r(NREG - 1) As Single
        Dim hf2380 As Boolean = (model = 13)
        For i As Integer = 0 To 15                          ' route matrix: diagonal on at 0 dB
            Dim diag As Boolean = (i Mod 5 = 0)
            r(i) = If(diag, 0, -60)
            r(16 + i) = If(diag, 1, 0)
        Next
        ' 32..39 gains 0 dB, 40..47 mutes off, 48..55 phase normal, 56..63 delay 0 ms: all zero
        For ch As Integer = 4 To 7
            r(68 + (ch - 4) * 3) = 15                       ' limiter threshold, attack, release
            r(69 + (ch - 4) * 3) = 10
            r(70 + (ch - 4) * 3) = 1
            Dim b As Integer = 80 + (ch - 4) * 4            ' HP Fc, HP filter, LP Fc, LP filter
            r(b) = 20 : r(b + 1) = 0 : r(b + 2) = 20000 : r(b + 3) = 0
        Next
        r(84) = If(hf2380, 800, 1000) : r(85) = 6            ' channel 5: high-pass
        r(88) = 200 : r(89) = 6 : r(90) = 3000 : r(91) = 6   ' channel 6: band 200..3000
        r(94) = If(hf2380, 2000, 800) : r(95) = 6            ' channel 7: low-pass
        For ch As Integer = 0 To 7
            FlatPeq(r, ch)
        Next
        ' 864..871 PEQ bypass off, 872 scene 0, 873 master gain 0, 874 master mute off, 875 source 0
        Dim lv() As Single = {-30, -27, -33, -36, -24, -21, -26, -29}
        Array.Copy(lv, 0, r, 880, 8)                         ' level meters, dB
        PutText(r, &H400, "HFSeries")                        ' WiFi name
        PutText(r, &H410, "12345678")                        ' WiFi password
        r(&H600) = model : r(&H601) = firmware : r(&H602) = 1 ' power on
        ' &H604 bridge, &H605 USB/WiFi, &H610 advanced mode: 0
        Return r
    End Function

    ' PEQ of channel ch as initOut sets it: 16 bands spread over the channel's range on the
    ' program's frequency scale, Q 1.5, gain 0, type 0, pingzhi off; channels 0..3 have band 16 off.
    Sub FlatPeq(r() As Single, ch As Integer)
        Dim lo As Single = 20, hi As Single = 20000
        If ch = 5 Then lo = If(model = 13, 800, 1000)
        If ch = 6 Then lo = 200 : hi = 3000
        If ch = 7 Then hi = If(model = 13, 2000, 800)
        For band As Integer = 0 To 15
            Dim a As Integer = ch * 96 + band * 6 + 96
            Dim px As Single = FcToPx(lo) + (FcToPx(hi) - FcToPx(lo)) / 17 * (band + 1)
            r(a) = If(band = 15 And ch < 4, 0, 1)
            r(a + 1) = CSng(Math.Round(PxToFc(px), 1))
            r(a + 2) = 1.5F : r(a + 3) = 0 : r(a + 4) = 0 : r(a + 5) = 0
        Next
    End Sub

    ' The program's frequency scale (Form1.PeqCurve.vb setDataFc/getDataFc): 228 px per decade
    ' from 10 Hz.
    ReadOnly steps() As Integer = {69, 40, 28, 22, 18, 16, 13, 12, 10}
    Function FcToPx(f As Single) As Single
        Dim base As Single = 10, d As Integer = 0
        While f > base * 10 And d < 3
            base *= 10 : d += 1
        End While
        Dim k As Integer = Math.Max(1, Math.Min(9, CInt(Math.Ceiling(f / base)) - 1))
        Dim acc As Integer = 0
        For i As Integer = 0 To k - 2 : acc += steps(i) : Next
        Return 228 * d + acc + steps(k - 1) * (f - k * base) / base
    End Function
    Function PxToFc(px As Single) As Single
        Dim d As Integer = 0
        While px > 228 * (d + 1) And d < 3 : d += 1 : End While
        Dim remain As Single = px - 228 * d, acc As Integer = 0, k As Integer = 1
        While k < 9 And remain > acc + steps(k - 1)
            acc += steps(k - 1) : k += 1
        End While
        Dim base As Single = CSng(10 ^ (d + 1))
        Return k * base + base * (remain - acc) / steps(k - 1)
    End Function

    Sub PutText(r() As Single, addr As Integer, s As String)
        For i As Integer = 0 To 15
            r(addr + i) = If(i < s.Length, AscW(s(i)), 0)
        Next
    End Sub

    ' ---- requests ----
    ' Applies one request to the table and returns the reply frames (type 0 frames unless noted).
    Function Handle(addr As Integer, type As Integer, v() As Single) As List(Of Byte())
        Dim out As New List(Of Byte())
        Dim first As Single = If(v.Length > 0, v(0), 0)
        Dim n As Integer = CInt(first)
        SyncLock gate
            If type = 0 Then
                Select Case addr
                    Case &H600                               ' device select: model, firmware, power
                        out.AddRange(Frames(&H600, 3))
                    Case &H602                               ' power: answered as a device select is
                        regs(&H602) = first
                        out.AddRange(Frames(&H600, 3))
                    Case &H611                               ' route preset: the box sets the switches
                        regs(&H611) = first                  ' as RouteSetPre/RouteSetData set the buttons
                        For i As Integer = 0 To 15           ' 1 = 3In3Out (diagonal), 0 = 1In3Out (column 1)
                            regs(16 + i) = If(If(n = 1, i Mod 5 = 0, i Mod 4 = 1), 1, 0)
                        Next
                    Case &H368                               ' recall scene n
                        If slots.ContainsKey(n) Then Array.Copy(slots(n), regs, &H400)
                        regs(&H368) = n
                        out.AddRange(Frames(&H368, 1))
                        out.Add(Frame(&H500, 0, {0.0F}))     ' 0 = loaded; the program then asks for a sync
                    Case Else
                        ' The program sends a whole WiFi name/password starting at 0400/0410.
                        If addr = &H400 Or addr = &H410 Then PutText(regs, addr, "")
                        For i As Integer = 0 To v.Length - 1
                            If addr + i < NREG Then regs(addr + i) = v(i)
                        Next
                End Select
            Else
                Select Case addr
                    Case 0
                        If n = 1 Then
                            out.AddRange(FullSync())
                        Else                                 ' poll: the level meters
                            For i As Integer = 880 To 887
                                regs(i) = Math.Max(-51, Math.Min(0, regs(i) + CSng(rnd.Next(-20, 21) / 10)))
                            Next
                            out.AddRange(Frames(880, 8))
                        End If
                    Case 1                                   ' store current settings to slot n
                        slots(n) = CType(regs.Clone(), Single())
                    Case 2                                   ' reset to defaults, then sync
                        regs = Defaults()
                        out.AddRange(FullSync())
                    Case 3                                   ' flatten the PEQ of channel n
                        If n >= 0 And n <= 7 Then FlatPeq(regs, n)
                End Select
            End If
        End SyncLock
        Return out
    End Function

    ' Every register ReDataExe knows, then "sync finished" (address 0, type 1, value 2). The WiFi
    ' name and password are sent up to their first zero character, as the program appends Chr(v)
    ' for each one.
    Function FullSync() As List(Of Byte())
        Dim out As New List(Of Byte())
        out.AddRange(Frames(&H600, 3))
        out.AddRange(Frames(0, 64))                          ' route, gain, mute, phase, delay
        out.AddRange(Frames(68, 28))                         ' limiter, high/low-pass
        out.AddRange(Frames(96, 768))                        ' PEQ 8 channels x 16 bands x 6
        out.AddRange(Frames(864, 12))                        ' bypass, scene, master gain/mute, source
        out.AddRange(Frames(880, 8))                         ' levels
        For Each a As Integer In {&H400, &H410}
            Dim len As Integer = 0
            While len < 16 AndAlso regs(a + len) <> 0 : len += 1 : End While
            out.AddRange(Frames(a, len))
        Next
        out.AddRange(Frames(&H604, 2))                       ' bridge, USB/WiFi select
        out.AddRange(Frames(&H610, 1))                       ' advanced mode
        out.Add(Frame(0, 1, {2.0F}))
        Return out
    End Function

    Function Frames(addr As Integer, count As Integer) As List(Of Byte())
        Dim out As New List(Of Byte())
        For start As Integer = 0 To count - 1 Step MAXVALS
            Dim vals(Math.Min(MAXVALS, count - start) - 1) As Single
            Array.Copy(regs, addr + start, vals, 0, vals.Length)
            out.Add(Frame(addr + start, 0, vals))
        Next
        Return out
    End Function

    Function Frame(addr As Integer, type As Integer, vals() As Single) As Byte()
        Dim b(4 + 4 * vals.Length - 1) As Byte
        b(0) = CByte(addr >> 8) : b(1) = CByte(addr And &HFF) : b(2) = CByte(type) : b(3) = CByte(vals.Length)
        For i As Integer = 0 To vals.Length - 1
            BitConverter.GetBytes(vals(i)).CopyTo(b, 4 + 4 * i)
        Next
        Return b
    End Function

    ' ---- links ----
    Function Listen(port As Integer) As TcpListener
        Dim l As New TcpListener(IPAddress.Loopback, port)
        l.Server.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)
        l.Start()
        Return l
    End Function

    Sub Serve(l As TcpListener, link As String)
        While True
            Using c As TcpClient = l.AcceptTcpClient()
                c.NoDelay = True
                Say("connect " & link)
                Try
                    If link = "wifi" Then ServeWiFi(c.GetStream()) Else ServeUsb(c.GetStream())
                Catch ex As IOException
                Catch ex As Exception
                    Say("error " & link & ": " & ex.Message)
                End Try
                Say("disconnect " & link)
            End Using
        End While
    End Sub

    ' WiFi: addrH addrL type count, count float32 LE, 0D 0A. Replies are back-to-back frames with no
    ' terminator, in Sends of whole frames up to WIFI_GROUP bytes with a short pause between, because
    ' the program's receive loop cannot join a frame split across two receives.
    Sub ServeWiFi(s As NetworkStream)
        Dim head(3) As Byte, crlf(1) As Byte
        While ReadExact(s, head)
            Dim data(head(3) * 4 - 1) As Byte
            If Not ReadExact(s, data) OrElse Not ReadExact(s, crlf) Then Exit While
            Dim v() As Single = Values(data, 0, head(3))
            Dim addr As Integer = head(0) * 256 + head(1)
            Log("wifi", addr, head(2), v)
            Dim group As New MemoryStream()
            For Each f As Byte() In Handle(addr, head(2), v)
                ' "Sync finished" comes after a pause, as from the box, so the program's
                ' Synchronizing window (opened by its 100 ms timer) is up for a moment.
                Dim syncEnd As Boolean = (f(2) <> 0)
                If syncEnd Or group.Length + f.Length > WIFI_GROUP Then
                    s.Write(group.ToArray(), 0, CInt(group.Length)) : group.SetLength(0)
                    Thread.Sleep(If(syncEnd, SYNC_END_PAUSE, 15))
                End If
                group.Write(f, 0, f.Length)
            Next
            If group.Length > 0 Then s.Write(group.ToArray(), 0, CInt(group.Length))
        End While
    End Sub

    ' USB: 64-byte reports (no report id) both ways, one frame per report. The program reads one
    ' report per request and its send queue waits for that reply (Form1.Usb.vb usbSendData /
    ' showRdataTure), so every request must leave at least one report to read: a request with no
    ' reply gets its own report back (the program drops it as an echo). Replies are counted against
    ' requests, so a poll made while earlier replies are still unread adds no level report.
    Sub ServeUsb(s As NetworkStream)
        Dim rep(63) As Byte
        Dim requests As Long = 0, sent As Long = 0
        While ReadExact(s, rep)
            Dim addr As Integer = rep(0) * 256 + rep(1)
            Dim v() As Single = Values(rep, 4, Math.Min(CInt(rep(3)), 15))
            Log("usb", addr, rep(2), v)
            requests += 1
            Dim isPoll As Boolean = (addr = 0 And rep(2) <> 0 And v.Length > 0 AndAlso v(0) = 0)
            If isPoll And sent >= requests Then Continue While
            Dim replies = Handle(addr, rep(2), v)
            If replies.Count = 0 And sent < requests Then replies.Add(CType(rep.Clone(), Byte()))
            For Each f As Byte() In replies
                Dim msg(63) As Byte
                Array.Copy(f, msg, f.Length)
                s.Write(msg, 0, 64)
            Next
            sent += replies.Count
        End While
    End Sub

    Function ReadExact(s As Stream, buf() As Byte) As Boolean
        Dim got As Integer = 0
        While got < buf.Length
            Dim n As Integer = s.Read(buf, got, buf.Length - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    Function Values(b() As Byte, offset As Integer, count As Integer) As Single()
        Dim v(count - 1) As Single
        For i As Integer = 0 To count - 1
            v(i) = BitConverter.ToSingle(b, offset + 4 * i)
        Next
        Return v
    End Function

    Sub Log(link As String, addr As Integer, type As Integer, v() As Single)
        Dim parts As New List(Of String)
        For Each x As Single In v
            parts.Add(x.ToString(CultureInfo.InvariantCulture))
        Next
        Say(String.Format("RX {0} {1:X4} {2:X2} {3:X2} {4}", link, addr, type, v.Length, String.Join(" ", parts)).TrimEnd())
    End Sub

    Sub Say(line As String)
        SyncLock Console.Out
            Console.Out.WriteLine(line)
            Console.Out.Flush()
        End SyncLock
    End Sub
End Module
