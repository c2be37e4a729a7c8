Public Class PanelTests
    <Fact>
    Public Sub RouteSwitchLevelAndPresetReachTheDevice()
        Connected(Sub(f, box)
                      Dim shown = Ui(Function()
                                         f.BtRoute.PerformClick()
                                         f.Button5.PerformClick()
                                         f.NumericUpDown24.Value = -10
                                         Return f.Button5.Text
                                     End Function)
                      ' Button5 is the switch RouteBt(6), level NumericUpDown24 its cell.
                      Assert.True(box.Saw("RX wifi 0016 00 01 " & If(shown = "ON", "1", "0")))
                      Assert.True(box.Saw("RX wifi 0006 00 01 -10"))
                      UiDialogs(Sub() f.Button77.PerformClick(), Message("Apply matrix changes?", "Yes"))
                      Assert.True(box.Saw("RX wifi 0611 00 01 0"))
                  End Sub)
    End Sub

    <Fact>
    Public Sub GainTextIsCappedAtTheLimitAndPhaseIsSent()
        Connected(Sub(f, box)
                      Ui(Sub()
                             f.BtGain.PerformClick()
                             f.TextBox1.Text = "9"
                             CallPrivate(f.TextBox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                             f.Button17.PerformClick()
                         End Sub)
                      Assert.True(box.Saw("RX wifi 0021 00 01 6"))
                      Assert.Equal("6.0", Ui(Function() f.TextBox1.Text))
                      Assert.True(box.Saw("RX wifi 0031 00 01 1"))
                  End Sub)
    End Sub

    <Fact>
    Public Sub DelayIsSentInMillisecondsWhateverTheUnit()
        Connected(Sub(f, box)
                      Ui(Sub()
                             f.BtDelay.PerformClick()
                             f.NumericUpDown36.Value = 12.5D
                         End Sub)
                      Assert.True(box.Saw("RX wifi 0039 00 01 12.5"))
                      ' Metres: the shown value is rescaled without a send, and a value in metres goes out in ms.
                      Ui(Sub() f.sysDelayUnit.SelectedIndex = 1)
                      Assert.Equal(4.26D, Ui(Function() f.NumericUpDown36.Value))
                      Assert.True(WaitFor(Function() CInt(Field(f, "DelayChangeFlag")) = 0))
                      Ui(Sub() f.NumericUpDown36.Value = 3.41D)
                      Assert.True(box.Saw("RX wifi 0039 00 01 10"))
                  End Sub)
    End Sub

    <Fact>
    Public Sub PeqBandGoesToItsChannelAndToTheLinkedOne()
        Connected(Sub(f, box)
                      ' Input B is channel 1; band 0 of channel c is at 96 * c + 96, six values.
                      Ui(Sub() f.BtInputB.PerformClick())
                      ' Loading the channel's values is the first change, and is not sent.
                      Assert.True(WaitFor(Function() Not CBool(Field(f, "selectPeqChInitFlag"))))
                      Ui(Sub() f.NumericUpDown129.Value = 1000)
                      Assert.True(box.Saw("RX wifi 00C0 00 06 1 1000"))
                      ' Linking channels 1 and 2 (same group) sends an edit to both; channel 3 stays unlinked.
                      Ui(Sub()
                             f.BtSystemset.PerformClick()
                             f.Button68.PerformClick()
                             f.Button69.PerformClick()
                             f.BtInputB.PerformClick()
                         End Sub)
                      Ui(Sub() f.NumericUpDown129.Value = 2000)
                      Assert.True(box.Saw("RX wifi 0120 00 06 1 2000"))
                      Assert.True(box.Saw("RX wifi 00C0 00 06 1 2000"))
                      Assert.False(box.Saw("RX wifi 0180 00 06 1 2000", 1))
                  End Sub)
    End Sub

    <Fact>
    Public Sub LimiterAndMetersFollowTheChannel()
        Connected(Sub(f, box)
                      Ui(Sub()
                             f.BtOutputB.PerformClick()
                             f.NumericUpDown50.Value = 3
                         End Sub)
                      ' Output B is channel 5: limiter address (5 - 4) * 3 + 68.
                      Assert.True(box.Saw("RX wifi 0047 00 03 3 "))
                      Assert.True(WaitFor(Function() CType(Field(f, "VolLevel"), Single())(1) > -20))
                  End Sub, Sub(box) box.Preset(881, -10))
    End Sub
End Class
