''' <summary>
''' Checks a WiFi connection to a simulated box: the frames sent while connecting, the green status
''' label, the device info text, and a gain value seeded by Preset that the sync must show.
''' </summary>
Public Class WiFiTests
    <Fact>
    Public Sub ConnectsSyncsAndShowsTheBoxValues()
        Connected(Sub(f, box)
                      Assert.True(box.Saw("RX wifi 0600 00 01 0"))
                      Assert.True(box.Saw("RX wifi 0000 01 01 1"))
                      Assert.Equal(Drawing.Color.LimeGreen, Ui(Function() f.LabelMsg.ForeColor))
                      Assert.Contains("HF3380d", Ui(Function() f.DeviceInfo.Text))
                      Assert.True(WaitFor(Function() CType(Field(f, "GainText"), TextBox())(0).Text = "-7.5"))
                      Assert.True(box.Saw("RX wifi 0000 01 01 0"))
                  End Sub, Sub(box) box.Preset(&H20, -7.5F))
    End Sub
End Class

''' <summary>
''' Box args make the simulated box report a model the program refuses or old firmware; the link
''' must close without the sync frame, and in the old-firmware case the form closes and leaves no
''' user folder.
''' </summary>
Public Class RefusedDeviceTests
    <Fact>
    Public Sub AModelTheProgramRefusesShowsTheErrorAndClosesTheLink()
        FreshFolder()
        Using box As New Box(args:="--model 5")
            Dim f = OpenForm1()
            Try
                UiDialogs(Sub() f.MenuSetWiFi.PerformClick(),
                          Message("The product model you selected does not match the software name!"))
                ' mySocket becoming Nothing is how the test sees the link closed.
                Assert.True(WaitFor(Function() Field(f, "mySocket") Is Nothing))
                Assert.False(box.Saw("RX wifi 0000 01 01 1", 1))
            Finally
                DisposeForm1()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub OldFirmwareSaysToUpdateAndCloses()
        FreshFolder()
        Using box As New Box(args:="--firmware 100")
            Dim f = OpenForm1()
            UiDialogs(Sub() f.MenuSetWiFi.PerformClick(),
                      Message("Please Update Soft, Your soft is old version!"), Click("Cancel"))
            Assert.True(WaitFor(Function() f.IsDisposed))
            CloseLinks(f)
            Assert.False(Directory.Exists("user"))
        End Using
    End Sub
End Class
