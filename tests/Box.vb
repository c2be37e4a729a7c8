Imports System.Net.Sockets

''' <summary>
''' Runs the device stand-in (stubs/DeviceStandIn) for one test and keeps the requests it prints.
''' </summary>
Public Class Box
    Implements IDisposable

    Private ReadOnly proc As Process
    Private ReadOnly lines As New List(Of String)

    ''' <param name="args">stand-in options; its USB channel is moved off the HID stub's port unless usb is set</param>
    Public Sub New(Optional usb As Boolean = False, Optional args As String = "")
        Dim root = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
        Dim exe = Path.Combine(root, "stubs", "DeviceStandIn", "bin", "Debug", "net48", "DeviceStandIn.exe")
        If Not usb Then args &= " --usb-port 18061"
        proc = New Process()
        proc.StartInfo = New ProcessStartInfo("mono", """" & exe & """ " & args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        AddHandler proc.OutputDataReceived, Sub(s, e)
                                                If e.Data IsNot Nothing Then SyncLock lines : lines.Add(e.Data) : End SyncLock
                                            End Sub
        proc.Start()
        proc.BeginOutputReadLine()
        Assert.True(Saw("listening"), "the device stand-in did not start")
    End Sub

    ''' <summary>Waits until the stand-in has printed a line containing text.</summary>
    Public Function Saw(text As String, Optional seconds As Double = 10) As Boolean
        Dim until = DateTime.Now.AddSeconds(seconds)
        Do
            SyncLock lines
                If lines.Any(Function(l) l.Contains(text)) Then Return True
            End SyncLock
            Threading.Thread.Sleep(100)
        Loop While DateTime.Now < until
        Return False
    End Function

    ''' <summary>Stores values in the box's registers from address on, over its WiFi link, as a write would.</summary>
    Public Sub Preset(address As Integer, ParamArray values As Single())
        Using c As New TcpClient("127.0.0.1", 8060)
            Dim frame As New List(Of Byte) From {CByte(address >> 8), CByte(address And &HFF), 0, CByte(values.Length)}
            For Each v In values
                frame.AddRange(BitConverter.GetBytes(v))
            Next
            frame.AddRange({13, 10})
            c.GetStream().Write(frame.ToArray(), 0, frame.Count)
            Assert.True(Saw(String.Format("RX wifi {0:X4} 00", address)))
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Environment.GetEnvironmentVariable("BOX_LOG") IsNot Nothing Then SyncLock lines : File.AppendAllLines("/tmp/box.log", lines.Where(Function(l) Not l.Contains("0000 01 01 0"))) : End SyncLock
        If Not proc.HasExited Then proc.Kill()
        proc.WaitForExit()
    End Sub
End Class
