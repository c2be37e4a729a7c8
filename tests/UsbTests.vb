Imports System.Net
Imports System.Net.Sockets

Public Class UsbTests
    <Fact>
    Public Sub ConnectsSyncsSendsAGainMuteAndClosesAgain()
        FreshFolder()
        Using box As New Box(usb:=True)
            box.Preset(&H21, -4.5F)
            ' USB is the connection mode a first start writes, so the link opens at once.
            Dim f = OpenForm1()
            Try
                Assert.True(WaitFor(Function() f.LabelMsg.Text = "Connect Success", 20))
                Assert.True(box.Saw("RX usb 0000 01 01 1"))
                Assert.True(WaitFor(Function() CType(Field(f, "GainText"), TextBox())(1).Text = "-4.5", 20))
                Assert.True(box.Saw("RX usb 0000 01 01 0"))
                ' The polls bring in the rest of the sync, which then closes its window.
                Assert.True(WaitFor(Function() SyncDone(f), 60))
                Ui(Sub()
                       f.BtGain.PerformClick()
                       f.Button18.PerformClick()
                   End Sub)
                Assert.True(box.Saw("RX usb 0029 00 01 1"))
                Ui(Sub() f.MenuSetUSB.PerformClick())
                Assert.True(box.Saw("disconnect usb"))
                Assert.Equal("Searching Device...", Ui(Function() f.LabelMsg.Text))
            Finally
                DisposeForm1()
            End Try
        End Using
    End Sub
End Class

Public Class SilentUsbDeviceTests
    <Fact>
    Public Sub ADeviceThatNeverAnswersTimesOutAndTheLinkGoesOn()
        FreshFolder()
        ' A device that takes every report and answers none.
        Dim device As New TcpListener(IPAddress.Loopback, 8061)
        device.Start()
        Dim f = OpenForm1()
        Try
            Using link = device.AcceptTcpClient()
                Dim report(63) As Byte, reports = 0
                ' The sync request times out after a second; the next frame still goes out.
                While reports < 2 AndAlso link.Client.Poll(5000000, SelectMode.SelectRead)
                    Dim got = 0
                    While got < 64
                        got += link.GetStream().Read(report, got, 64 - got)
                    End While
                    reports += 1
                End While
                Assert.Equal(2, reports)
                Assert.Equal("Connect Success", Ui(Function() f.LabelMsg.Text))
                ' The sync window waits for an answer that never comes, until the device goes away.
                Assert.True(WaitFor(Function() TelmeMex.My.MyProject.Forms.TongBu.Visible))
                UiDialogs(Sub() link.Close(), Message("The product model you selected does not match the software name!"))
            End Using
            Assert.True(WaitFor(Function() SyncDone(f)))
        Finally
            device.Stop()
            DisposeForm1()
        End Try
    End Sub
End Class
