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
                      ' The box sets the preset's switches itself (cells 1, 5, 9, 13): the next connection's sync shows them.
                      Ui(Sub() f.MenuSetWiFi.PerformClick())
                      Threading.Thread.Sleep(1000)
                      ConnectWiFi(f)
                      Assert.Equal({"ON", "OFF"}, Ui(Function() {f.Button10.Text, f.Button9.Text}))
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
    Public Sub GainTypedWithTheKeyboardGoesOutAsTypedAndAnEmptyBoxIsRefused()
        Connected(Sub(f, box)
                      Dim gains = CType(Field(f, "GainText"), TextBox())
                      Ui(Sub() f.BtGain.PerformClick())
                      ' The box used last (channel 2) holds "-3.0": that does not stop a sign or a dot typed in channel 1.
                      TypeInto(gains(2), "ctrl+a minus 3 Return")
                      Assert.True(box.Saw("RX wifi 0022 00 01 -3"))
                      TypeInto(gains(1), "ctrl+a minus 1 2 period 5 Return")
                      Assert.True(box.Saw("RX wifi 0021 00 01 -12.5"))
                      ' Enter selects the value, so the next one typed replaces it, sign and all.
                      Xdo("key minus 7 Return")
                      Assert.True(box.Saw("RX wifi 0021 00 01 -7"))
                      UiDialogs(Sub() Xdo("key BackSpace Return"), Message("Error Data："))
                      Assert.Equal("-7.0", Ui(Function() gains(1).Text))
                      ' A lone sign is refused on Enter, and the wheel over it steps from the last value.
                      UiDialogs(Sub() TypeInto(gains(1), "ctrl+a minus Return"), Message("Error Data：-"))
                      Assert.Equal("-7.0", Ui(Function() gains(1).Text))
                      TypeInto(gains(1), "ctrl+a minus")
                      UiDialogs(Sub() Xdo("click 4"), Message("Error Data：-"))
                      Assert.True(box.Saw("RX wifi 0021 00 01 -6.9"))
                  End Sub)
    End Sub

    <Fact>
    Public Sub GainKnobDragWheelAndAllReachTheDevice()
        Connected(Sub(f, box)
                      ' Dragging input B's knob 20 px down lowers its gain; the value goes out on release.
                      Dim dragged = Ui(Function()
                                           f.BtGain.PerformClick()
                                           CallPrivate(f.Button16, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                                           CallPrivate(f.Button16, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 5, 25, 0))
                                           CallPrivate(f.Button16, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 25, 0))
                                           Return f.TextBox1.Text
                                       End Function)
                      Assert.True(CSng(dragged) < 0)
                      Assert.True(box.Saw("RX wifi 0021 00 01 " & dragged))
                      ' All shows the device's -7 dB; a click on its knob then the wheel steps it by 0.1.
                      Assert.Equal("-7.0", Ui(Function() f.GainTextAll.Text))
                      Ui(Sub()
                             CallPrivate(f.GainBtAll, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                             CallPrivate(f.GainBtAll, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                             CallPrivate(f.GainBtAll, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 5, 5, -120))
                         End Sub)
                      Assert.True(box.Saw("RX wifi 0369 00 01 -7.1"))
                      ' A sign typed in its box and not entered is refused before the knob's wheel steps.
                      UiDialogs(Sub()
                                    f.GainTextAll.Text = "-"
                                    CallPrivate(f.GainBtAll, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 5, 5, -120))
                                End Sub, Message("Error Data：-"))
                      Assert.True(box.Saw("RX wifi 0369 00 01 -7.2"))
                      Ui(Sub() f.GainMuteBtAll.PerformClick())
                      Assert.True(box.Saw("RX wifi 036A 00 01 1"))
                  End Sub, Sub(box) box.Preset(&H369, -7))
    End Sub

    <Fact>
    Public Sub DelayIsSentInMillisecondsWhateverTheUnit()
        Connected(Sub(f, box)
                      ' Delays shown from the device are not sent back; edits count once that has settled.
                      Assert.True(WaitFor(Function() CInt(Field(f, "DelayChangeFlag")) = 0))
                      Ui(Sub()
                             f.BtDelay.PerformClick()
                             f.NumericUpDown36.Value = 12.5D
                         End Sub)
                      Assert.True(box.Saw("RX wifi 0039 00 01 12.5"))
                      Assert.Equal(20D, Ui(Function() f.NumericUpDown37.Value))
                      ' Metres: the shown value is rescaled without a send, and a value in metres goes out in ms.
                      Ui(Sub() f.sysDelayUnit.SelectedIndex = 1)
                      Assert.Equal(4.26D, Ui(Function() f.NumericUpDown36.Value))
                      Assert.True(WaitFor(Function() CInt(Field(f, "DelayChangeFlag")) = 0))
                      Ui(Sub() f.NumericUpDown36.Value = 3.41D)
                      Assert.True(box.Saw("RX wifi 0039 00 01 10"))
                      ' Feet: the delay the device reported (20 ms) is shown as 22.38 ft.
                      Ui(Sub() f.sysDelayUnit.SelectedIndex = 2)
                      Assert.Equal(22.38D, Ui(Function() f.NumericUpDown37.Value))
                      Assert.True(WaitFor(Function() CInt(Field(f, "DelayChangeFlag")) = 0))
                      Ui(Sub() f.NumericUpDown36.Value = 22.38D)
                      Assert.True(box.Saw("RX wifi 0039 00 01 20.004"))
                  End Sub, Sub(box) box.Preset(&H3A, 20))
    End Sub

    <Fact>
    Public Sub PeqBandGoesToItsChannelAndToTheLinkedOne()
        Connected(Sub(f, box)
                      ' Input B is channel 1; band 0 of channel c is at 96 * c + 96, six values.
                      SelectPeqChannel(f, f.BtInputB)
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
    <Fact>
    Public Sub PeqCurveDragSetsFrequencyGainAndQ()
        Connected(Sub(f, box)
                      ' Output B is channel 5: band 0 at 5 * 96 + 96 (0240), as the device reported it.
                      SelectPeqChannel(f, f.BtOutputB)
                      Assert.Equal({1500D, 2D, 3D}, Ui(Function() {f.NumericUpDown129.Value, f.NumericUpDown127.Value, f.NumericUpDown132.Value}))
                      Dim before = Ui(Function() New Drawing.Bitmap(f.PictureBox18.Image))
                      Dim start = Ui(Function() CType(Field(f, "PeqEqP"), Drawing.PointF())(0))
                      ' Left drag: right and up raises Fc and gain.
                      Drag(f, 1, 40, -30)
                      Dim fc = Ui(Function() f.NumericUpDown129.Value)
                      Dim gain = Ui(Function() f.NumericUpDown132.Value)
                      Assert.True(fc > 1500 And gain > 3)
                      Assert.True(box.Saw("RX wifi 0240 00 06 1 " & fc & " 2 " & gain & " 0 0"))
                      ' The curve is redrawn with the band's point where it now is, under the mouse.
                      Dim p = Ui(Function() CType(Field(f, "PeqEqP"), Drawing.PointF())(0))
                      Assert.InRange(p.Y, CInt(start.Y) - 31, CInt(start.Y) - 29)
                      Assert.NotEqual(before.GetPixel(CInt(p.X), CInt(p.Y)), Ui(Function() CType(f.PictureBox18.Image, Drawing.Bitmap).GetPixel(CInt(p.X), CInt(p.Y))))
                      ' Right drag: 5 px left raises Q by 0.5.
                      Drag(f, 3, -5, 0)
                      Assert.True(box.Saw("RX wifi 0240 00 06 1 " & fc & " 2.5 " & gain & " 0 0"))
                  End Sub, Sub(box) box.Preset(&H240, 1, 1500, 2, 3, 0, 0))
    End Sub

    ' Shows the channel's PEQ; loading its values is the first change and is not sent, so this waits until that has passed.
    Private Sub SelectPeqChannel(f As TelmeMex.Form1, channel As Button)
        Ui(Sub() channel.PerformClick())
        Assert.True(WaitFor(Function() Not CBool(Field(f, "selectPeqChInitFlag"))))
    End Sub

    ' Presses the mouse button on band 0's point of the PEQ curve and moves it by dx, dy, as a user does.
    Private Sub Drag(f As TelmeMex.Form1, button As Integer, dx As Integer, dy As Integer)
        Dim p = Ui(Function()
                       Dim q = CType(Field(f, "PeqEqP"), Drawing.PointF())(0)
                       Return f.PictureBox18.PointToScreen(New Drawing.Point(CInt(q.X), CInt(q.Y)))
                   End Function)
        Xdo("mousemove " & p.X & " " & p.Y, "mousedown " & button, "mousemove " & (p.X + dx) & " " & (p.Y + dy), "mouseup " & button)
    End Sub

    ' Clicks into the box and presses keys (xdotool key names), as a user does.
    Private Sub TypeInto(box As TextBox, keys As String)
        Dim p = Ui(Function() box.PointToScreen(New Drawing.Point(box.Width \ 2, box.Height \ 2)))
        Xdo("mousemove " & p.X & " " & p.Y, "click 1", "key --delay 100 " & keys)
    End Sub

    Private Sub Xdo(ParamArray commands As String())
        For Each args In commands
            Process.Start("xdotool", args).WaitForExit()
            Threading.Thread.Sleep(300)
        Next
    End Sub

    <Fact>
    Public Sub HighPassBypassAndResetAllPeqs()
        Connected(Sub(f, box)
                      ' Output B's high-pass is at (5 - 4) * 4 + 80 (0054): frequency and slope.
                      SelectPeqChannel(f, f.BtOutputB)
                      Assert.Equal({1200D, 2D}, Ui(Function() {f.NumericUpDown135.Value, CDec(f.ComboBox5.SelectedIndex)}))
                      Ui(Sub()
                             f.NumericUpDown135.Focus()
                             f.NumericUpDown135.Value = 2000
                         End Sub)
                      Assert.True(box.Saw("RX wifi 0054 00 02 2000 2"))
                      Ui(Sub() f.ComboBox5.SelectedIndex = 1)
                      Assert.True(box.Saw("RX wifi 0054 00 02 2000 1"))
                      Ui(Sub() f.Button104.PerformClick())
                      Assert.True(box.Saw("RX wifi 0365 00 01 1"))
                      ' Reset All PEQs asks first, flattens the bands on screen and tells the device.
                      Ui(Sub() f.NumericUpDown132.Value = 5)
                      UiDialogs(Sub() f.Button105.PerformClick(), Message("Reset All PEQs to Flat?", "Yes"))
                      Assert.True(box.Saw("RX wifi 0003 01 01 5"))
                      Assert.Equal(0D, Ui(Function() f.NumericUpDown132.Value))
                  End Sub, Sub(box) box.Preset(&H54, 1200, 2))
    End Sub

    <Fact>
    Public Sub BridgeReportedByTheDeviceLocksTheMatrix()
        Connected(Sub(f, box)
                      ' Bridged A/B keeps cells 0, 4, 9 and 13 on; the others are switched off and locked.
                      Ui(Sub() f.BtRoute.PerformClick())
                      Assert.Equal({"ON", "OFF"}, Ui(Function() {f.Button7.Text, f.Button6.Text}))
                      Assert.False(Ui(Function() f.Button6.Enabled))
                      ' Reset All brings the device, and its next sync, back to unbridged: the matrix is free again.
                      UiDialogs(Sub()
                                    f.BtSystemset.PerformClick()
                                    f.sysResetBt.PerformClick()
                                End Sub, Message("Reset All?", "Yes"))
                      Assert.True(WaitFor(Function() f.Button6.Enabled))
                  End Sub, Sub(box) box.Preset(&H604, 1))
    End Sub
End Class
