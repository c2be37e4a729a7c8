''' <summary>
''' Drives the system panel of a form connected to a simulated box, then checks the frames the box
''' reports receiving, private form state read through Field, and settings that outlive a form
''' restart. Most tests run inside Connected, which hands the form and box to a lambda. The
''' WiFi-name and two-channel tests build their own Box and reopen the form. Prompts are answered
''' through UiDialogs with their exact text, so a changed prompt string breaks the test.
''' </summary>
Public Class SystemPanelTests
    <Fact>
    Public Sub ASceneAsksThenIsRecalledAndHighlighted()
        Connected(Sub(f, box)
                      UiDialogs(Sub() f.sysSetPre5.PerformClick(), Message("Set User Pre1？", "Yes"))
                      Assert.True(box.Saw("RX wifi 0368 00 01 4"))
                      ' After the scene is confirmed, the private currentMode must reach 4, the
                      ' same value as the last field of the frame above.
                      Assert.True(WaitFor(Function() CInt(Field(f, "currentMode")) = 4))
                  End Sub)
    End Sub

    <Fact>
    Public Sub PowerOffAsksFirstAndPowerOnDoesNotOverUsb()
        Connected(Sub(f, box)
                      UiDialogs(Sub() f.PowerBt.PerformClick(), Message("Do you need to power off?", "Yes"))
                      Assert.True(box.Saw("RX usb 0602 00 01 0"))
                      Assert.True(WaitFor(Function() CInt(Field(f, "PowerFlag")) = 0))
                      ' Power-on is a plain click with no expected prompt, unlike power-off, and
                      ' it must still send its frame over USB.
                      Ui(Sub() f.PowerBt.PerformClick())
                      Assert.True(box.Saw("RX usb 0602 00 01 1"))
                  End Sub, usb:=True)
    End Sub

    <Fact>
    Public Sub ResetAsksThenTheScreenResyncs()
        Connected(Sub(f, box)
                      ' gain1 reads the second entry of the private GainText array; Preset(&H21,
                      ' -4.5F) below gives the box a value the sync must show before the reset.
                      Dim gain1 = Function() CType(Field(f, "GainText"), TextBox())(1).Text
                      Assert.True(WaitFor(Function() gain1() = "-4.5"))
                      UiDialogs(Sub() f.sysResetBt.PerformClick(), Message("Reset All?", "Yes"))
                      Assert.True(box.Saw("RX wifi 0002 01 01 1"))
                      WaitFor(Function() gain1() = "0.0")
                      Assert.Equal("0.0", Ui(gain1))
                  End Sub, Sub(box) box.Preset(&H21, -4.5F))
    End Sub

    <Fact>
    Public Sub AdvancedModeNeedsItsPasswordAndTellsTheDevice()
        Connected(Sub(f, box)
                      UiDialogs(Sub() f.BtTestMode.PerformClick(),
                                Message("进入高级模式后，请慎用高低切及Bypass选项，否则可能造成扬声器永久损坏！", "Yes"),
                                Message("再次确认是否了解并进入高级模式？", "Yes"))
                      ' The password panel appears only after both warnings are accepted.
                      Assert.True(Ui(Function() f.PanelTestModeSn.Visible))
                      Ui(Sub() f.TextBoxTestModeSn.Text = "wrong")
                      UiDialogs(Sub() f.BtTestModeSnOK.PerformClick(), Message("PassWords Error!"))
                      Ui(Sub()
                             f.TextBoxTestModeSn.Text = "hivipro"
                             f.BtTestModeSnOK.PerformClick()
                         End Sub)
                      Assert.True(box.Saw("RX wifi 0610 00 01 1"))
                      ' A second click on BtTestMode leaves advanced mode without any prompt and
                      ' sends the 0 frame.
                      Ui(Sub() f.BtTestMode.PerformClick())
                      Assert.True(box.Saw("RX wifi 0610 00 01 0"))
                  End Sub)
    End Sub

    <Fact>
    Public Sub TheDeviceWiFiNameGoesOutAndComesBackInTheNextSync()
        FreshFolder()
        Using box As New Box()
            Dim f = OpenForm1()
            Try
                ConnectWiFi(f)
                Ui(Sub()
                       f.WiFiNameText.Text = "Stage"
                       f.WiFiSNText.Text = "12345678"
                   End Sub)
                UiDialogs(Sub() f.sysWiFiChangeBt.PerformClick(), Message("Change machine WiFi name and password?", "Yes"))
                Assert.True(box.Saw("RX wifi 0400 00 05 83 116 97 103 101"))
                Assert.True(box.Saw("RX wifi 0410 00 08 49 50 51 52 53 54 55 56"))
            Finally
                DisposeForm1()
            End Try
            ' The name box is cleared before reconnecting, so Stage showing again must come from
            ' the next sync with the box.
            f = OpenForm1()
            Try
                Ui(Sub() f.WiFiNameText.Text = "")
                ConnectWiFi(f)
                Assert.Equal("Stage", Ui(Function() f.WiFiNameText.Text))
            Finally
                DisposeForm1()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub UsbWiFiSelectGoesToTheDevice()
        Connected(Sub(f, box)
                      ' Changing SelectedIndex alone, with no button press, is enough to send the
                      ' frame.
                      Ui(Sub() f.UsbWiFiSelect.SelectedIndex = 1)
                      Assert.True(box.Saw("RX wifi 0605 00 01 1"))
                  End Sub)
    End Sub

    <Fact>
    Public Sub TheTwoChannelDeviceIsShownSentAndKept()
        FreshFolder()
        Using box As New Box()
            Dim f = OpenForm1()
            ConnectWiFi(f)
            Ui(Sub() f.Device1.PerformClick())
            Assert.False(Ui(Function() f.BtInputC.Visible))
            Assert.True(box.Saw("RX wifi 0600 00 01 0"))
            ' Closing and reopening inside the same Box means Device1 checked and BtInputC hidden
            ' must come from the saved settings.
            DisposeForm1()
            f = OpenForm1()
            Try
                Assert.True(Ui(Function() f.Device1.Checked))
                Assert.False(Ui(Function() f.BtInputC.Visible))
            Finally
                DisposeForm1()
            End Try
        End Using
    End Sub
End Class
