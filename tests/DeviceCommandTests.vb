Public Class DeviceCommandTests
    <Fact>
    Public Sub ABlankWiFiNameOrAShortPasswordIsRefused()
        FreshFolder()
        Dim f = OpenForm1()
        Try
            Ui(Sub() f.WiFiNameText.Text = " ")
            UiDialogs(Sub() f.sysWiFiChangeBt.PerformClick(), Message("Error:WiFi Name is Null"))
            Ui(Sub()
                   f.WiFiNameText.Text = "Stage"
                   f.WiFiSNText.Text = "1234567"
               End Sub)
            UiDialogs(Sub() f.sysWiFiChangeBt.PerformClick(), Message("Error:WiFi SN Length:8-16"))
        Finally
            DisposeForm1()
        End Try
    End Sub

    <Fact>
    Public Sub ASpeakerPresetLoadsAndReachesTheDevice()
        Connected(Sub(f, box)
                      UiDialogs(Sub() f.HQ2ToolStripMenuItem.PerformClick(), Message("Set HQ2？", "Yes"))
                      Assert.True(box.Saw("RX wifi 0044 00 03 15 10 1"))
                      ' Each output's crossover is within its own range, so the box and the screen agree (output D is channel 7).
                      Assert.True(box.Saw("RX wifi 005C 00 04 20 0 800 6"))
                      Ui(Sub() f.BtOutputD.PerformClick())
                      Assert.Equal({20D, 800D}, Ui(Function() {f.NumericUpDown135.Value, f.NumericUpDown134.Value}))
                  End Sub, Sub(box)
                               Dim exeDir = Path.GetDirectoryName(GetType(TelmeMex.Form1).Assembly.Location)
                               Directory.CreateDirectory("Resources")
                               File.Copy(Path.Combine(exeDir, "Resources", "HQ2.speaker"), "Resources/HQ2.speaker")
                           End Sub)
    End Sub
End Class
