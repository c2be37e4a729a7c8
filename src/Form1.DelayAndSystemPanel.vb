' Wires the form's designer controls into indexed arrays for eight delay channels, the
' system-panel shortcut buttons, eight link toggles and eight level meters, and handles delay
' entry in three units. Each channel's delay is kept in milliseconds in DelayTimeMs, while its
' NumericUpDown shows milliseconds, metres or feet as chosen in sysDelayUnit. The matching
' DelayLabel text records the current unit so getDelayMs can convert back. Edits are sent through
' SendData only while DelayChangeFlag is 0. Routing state is the FontOn text of the RouteBt
' buttons, which DrawDelayInToOut reads to draw input-to-output lines, so the init routines must
' fill the arrays before any handler or drawing uses them.
Imports System
Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared bounds give eight gain, delay and PEQ shortcut buttons (indexes 0 to 7) and four
    ''' crossover buttons (0 to 3); each array index is the channel or page number the click
    ''' handlers compute from.
    ''' </summary>
    Dim SystemSetGainBt(7), SystemSetDelayBt(7), SystemSetPeqBt(7), SystemSetXoverBt(3) As Button
    Dim DelayValue(7) As NumericUpDown
    Dim DelayLabel(7) As Label
    ''' <summary>
    ''' DelayTimeMs is the unit-independent delay per channel, updated only from user edits.
    ''' VolLevel holds one level per meter, with 0 to 3 for inputs A to D and 4 to 7 for outputs A
    ''' to D.
    ''' </summary>
    Dim DelayTimeMs(7), VolLevel(7) As Single
    ''' <summary>
    ''' Each meter is a column of 35 labels, indexes 0 to 34, handed whole to setVLevel.
    ''' </summary>
    Dim InputALevelLabel(34), InputBLevelLabel(34), InputDLevelLabel(34) As Label
    Dim OutputALevelLabel(34), OutputBLevelLabel(34), OutputDLevelLabel(34) As Label

    ''' <summary>
    ''' Turns on the four routing buttons index, index+4, index+8 and index+12 and zeroes their
    ''' volumes. In DrawDelayInToOut, button k joins left row k mod 4 to right row k \ 4, so these
    ''' four buttons connect one left row to all four right rows. Example: index 1 sets buttons 1,
    ''' 5, 9 and 13. Index must be 0 to 3 to stay within 16 buttons.
    ''' </summary>
    Private Sub RouteSetData(ByVal index As Short)

        ' The FontOn text is the on state itself; DrawDelayInToOut compares against it, so
        ' BackColor alone does not count as on.
        RouteBt(index).Text = FontOn
        RouteBt(index).BackColor = Color.LimeGreen
        RouteVol(index).Value = 0
        RouteBt(index + 4).Text = FontOn
        RouteBt(index + 4).BackColor = Color.LimeGreen
        RouteVol(index + 4).Value = 0
        RouteBt(index + 4 + 4).Text = FontOn
        RouteBt(index + 4 + 4).BackColor = Color.LimeGreen
        RouteVol(index + 4 + 4).Value = 0
        RouteBt(index + 4 + 4 + 4).Text = FontOn
        RouteBt(index + 4 + 4 + 4).BackColor = Color.LimeGreen
        RouteVol(index + 4 + 4 + 4).Value = 0
    End Sub

    ''' <summary>
    ''' Maps the eight delay spinners and unit labels into channel order, starts in the first unit
    ''' and attaches one shared ValueChanged handler. Entries 4 to 7 are taken from the controls in
    ''' descending name order, so the array index, not the control name, is the channel.
    ''' </summary>
    Private Sub initDelay()
        DelayValue(0) = NumericUpDown35
        DelayValue(1) = NumericUpDown36
        DelayValue(2) = NumericUpDown37
        DelayValue(3) = NumericUpDown38
        DelayValue(4) = NumericUpDown42
        DelayValue(5) = NumericUpDown41
        DelayValue(6) = NumericUpDown40
        DelayValue(7) = NumericUpDown39

        DelayLabel(0) = Label35
        DelayLabel(1) = Label38
        DelayLabel(2) = Label40
        DelayLabel(3) = Label42
        DelayLabel(4) = Label50
        DelayLabel(5) = Label48
        DelayLabel(6) = Label46
        DelayLabel(7) = Label44

        ' The first list entry is the one the unit handler treats as milliseconds with a 50
        ' maximum.
        sysDelayUnit.Text = sysDelayUnit.Items(0)

        For i = 0 To UBound(DelayTimeMs)
            DelayTimeMs(i) = 0.0
            ' Handlers are attached only after every DelayTimeMs entry is zeroed, so a change
            ' event never sees an unset channel.
            AddHandler DelayValue(i).ValueChanged, AddressOf DelayValue_ValueChanged
        Next
    End Sub

    ''' <summary>
    ''' Shared handler for all eight spinners. It finds the channel by matching the sender's hash
    ''' code against the array, stopping at the first hit.
    ''' </summary>
    Private Sub DelayValue_ValueChanged(sender As Object, e As EventArgs)

        For i = 0 To UBound(DelayValue)
            If (DelayValue(i).GetHashCode = sender.GetHashCode) Then
                ' While DelayChangeFlag is nonzero, programmatic value rewrites neither overwrite
                ' the stored milliseconds nor reach the device.
                If DelayChangeFlag = 0 Then
                    DelayTimeMs(i) = getDelayMs(i)
                    ' The address is i+&H38 as four hex digits, then " 00 01 " and the millisecond
                    ' value in Single's default text form. Example: channel 2 at 1.5 ms sends
                    ' "003A 00 01 1.5"; channel 7 uses "003F".
                    SendData(String.Format("{0:X4}", i + &H38) & " 00 01 " & DelayTimeMs(i))
                End If
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Re-displays all stored delays in the newly chosen unit. The flag is set to 2 first because
    ''' assigning Maximum and Value raises ValueChanged, and without the flag each converted,
    ''' rounded value would be turned back into milliseconds, stored and sent.
    ''' </summary>
    Private Sub sysDelayUnit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles sysDelayUnit.SelectedIndexChanged
        DelayChangeFlag = 2

        Dim str = sysDelayUnit.Text


        ' Unit is chosen by list position: item 0 is milliseconds, 1 metres, 2 feet. Text matching
        ' none of them changes nothing except the flag.
        If (str = sysDelayUnit.Items(0)) Then
            For i = 0 To UBound(DelayValue)
                DelayValue(i).Maximum = 50
                ' FormatNumber rounds to two decimals and yields a string, which is implicitly
                ' converted to the control's Decimal value. DelayTimeMs keeps full precision
                ' because the flag blocks write-back.
                DelayValue(i).Value = FormatNumber(Me.DelayTimeMs(i), 2)
            Next
            For i = 0 To UBound(DelayLabel)
                ' The label text is what getDelayMs reads to know the unit, so it must change
                ' together with the displayed values.
                DelayLabel(i).Text = FontDelayMs
            Next
        ElseIf (str = sysDelayUnit.Items(1)) Then
            For i = 0 To UBound(DelayValue)
                ' The maximum is 50 ms expressed in the new unit, so every unit allows the same
                ' physical range. Maximum is assigned before Value so the converted value is
                ' checked against the new range.
                DelayValue(i).Maximum = FormatNumber(getMsToMeter(50), 2)
                DelayValue(i).Value = FormatNumber(getMsToMeter(DelayTimeMs(i)), 2)
            Next
            For i = 0 To UBound(DelayLabel)
                DelayLabel(i).Text = FontDelayMetres
            Next
        ElseIf (str = sysDelayUnit.Items(2)) Then
            For i = 0 To UBound(DelayValue)
                DelayValue(i).Maximum = FormatNumber(getMsToFootage(50), 2)
                DelayValue(i).Value = FormatNumber(getMsToFootage(DelayTimeMs(i)), 2)
            Next
            For i = 0 To UBound(DelayLabel)
                DelayLabel(i).Text = FontDelayFeet
            Next
        End If
    End Sub

    ''' <summary>
    ''' Converts a spinner's displayed value back to milliseconds, picking the conversion by the
    ''' channel label's current text. A label matching none of the three unit texts gives 0.0.
    ''' </summary>
    Private Function getDelayMs(ByVal index As Short) As Single
        Dim delayms As Single = 0.0
        Select Case DelayLabel(index).Text
            Case FontDelayMs
                delayms = DelayValue(index).Value
            Case FontDelayMetres
                delayms = getMeterToMs(DelayValue(index).Value)
            Case FontDelayFeet
                delayms = getFootageToMs(DelayValue(index).Value)
        End Select
        Return delayms
    End Function

    ''' <summary>
    ''' Repaints the routing diagram whenever the panel is invalidated, since lines drawn by
    ''' DrawDelayInToOut are not retained.
    ''' </summary>
    Private Sub DelayInToOut_Paint(sender As Object, e As PaintEventArgs) Handles DelayInToOut.Paint
        DrawDelayInToOut()
    End Sub

    ''' <summary>
    ''' Draws the routing diagram from RouteBt states. Button k draws from x=0, y=10+90*(k mod 4) to
    ''' x=150, y=10+90*(k \ 4), with one colour per right-hand row. Example: RouteBt(6) draws green
    ''' from y=190 to y=100. Public so other code can redraw after changing routes.
    ''' </summary>
    Public Sub DrawDelayInToOut()
        Dim myg As Graphics
        ' Draws on a fresh Graphics from CreateGraphics rather than the Paint event's, clearing to
        ' a dark grey so lines from buttons now off disappear.
        myg = DelayInToOut.CreateGraphics()
        myg.Clear(Color.FromArgb(255, 40, 40, 40))


        Dim drawPen As New Pen(Color.Red, 3)
        Dim draw1Pen As New Pen(Color.Green, 3)
        Dim draw2Pen As New Pen(Color.Gray, 3)
        Dim draw3Pen As New Pen(Color.Blue, 3)

        ' Red group, buttons 0 to 3, all ending at the top right point y=10.
        If (RouteBt(0).Text = FontOn) Then myg.DrawLine(drawPen, 0, 10, 150, 10)
        If (RouteBt(1).Text = FontOn) Then myg.DrawLine(drawPen, 0, 100, 150, 10)
        If (RouteBt(2).Text = FontOn) Then myg.DrawLine(drawPen, 0, 190, 150, 10)
        If (RouteBt(3).Text = FontOn) Then myg.DrawLine(drawPen, 0, 280, 150, 10)

        ' Green group, buttons 4 to 7, ending at y=100.
        If (RouteBt(4).Text = FontOn) Then myg.DrawLine(draw1Pen, 0, 10, 150, 100)
        If (RouteBt(5).Text = FontOn) Then myg.DrawLine(draw1Pen, 0, 100, 150, 100)
        If (RouteBt(6).Text = FontOn) Then myg.DrawLine(draw1Pen, 0, 190, 150, 100)
        If (RouteBt(7).Text = FontOn) Then myg.DrawLine(draw1Pen, 0, 280, 150, 100)

        ' Gray group, buttons 8 to 11, ending at y=190.
        If (RouteBt(8).Text = FontOn) Then myg.DrawLine(draw2Pen, 0, 10, 150, 190)
        If (RouteBt(9).Text = FontOn) Then myg.DrawLine(draw2Pen, 0, 100, 150, 190)
        If (RouteBt(10).Text = FontOn) Then myg.DrawLine(draw2Pen, 0, 190, 150, 190)
        If (RouteBt(11).Text = FontOn) Then myg.DrawLine(draw2Pen, 0, 280, 150, 190)

        ' Blue group, buttons 12 to 15, ending at y=280.
        If (RouteBt(12).Text = FontOn) Then myg.DrawLine(draw3Pen, 0, 10, 150, 280)
        If (RouteBt(13).Text = FontOn) Then myg.DrawLine(draw3Pen, 0, 100, 150, 280)
        If (RouteBt(14).Text = FontOn) Then myg.DrawLine(draw3Pen, 0, 190, 150, 280)
        If (RouteBt(15).Text = FontOn) Then myg.DrawLine(draw3Pen, 0, 280, 150, 280)

        ' Graphics and pens are created on every call, so each must be disposed here to avoid
        ' leaking GDI handles on frequent repaints.
        myg.Dispose()
        drawPen.Dispose()
        draw1Pen.Dispose()
        draw2Pen.Dispose()
        draw3Pen.Dispose()

    End Sub


    ''' <summary>
    ''' Maps the link buttons and the gain, delay, PEQ and crossover shortcut buttons into indexed
    ''' arrays, attaches their click handlers and selects the first source and USB/WiFi entries.
    ''' Array position, not control name, decides which channel or page each button serves.
    ''' </summary>
    Private Sub initSystemSet()

        LinkBt(0) = Button67
        LinkBt(1) = Button68
        LinkBt(2) = Button69
        LinkBt(3) = Button70
        LinkBt(4) = Button74
        LinkBt(5) = Button73
        LinkBt(6) = Button72
        LinkBt(7) = Button71

        For i = 0 To UBound(LinkBt)
            AddHandler LinkBt(i).Click, AddressOf LinkBt_click
        Next

        ' Index 0 requires each list to hold at least one item; setting it can raise the lists'
        ' change handlers during init.
        SourceSelect.SelectedIndex = 0
        UsbWiFiSelect.SelectedIndex = 0

        SystemSetGainBt(0) = SysInputChaGainBt
        SystemSetGainBt(1) = Button46
        SystemSetGainBt(2) = Button50
        SystemSetGainBt(3) = Button53
        SystemSetGainBt(4) = Button42
        SystemSetGainBt(5) = Button56
        SystemSetGainBt(6) = Button59
        SystemSetGainBt(7) = Button61

        For i = 0 To UBound(SystemSetGainBt)
            AddHandler SystemSetGainBt(i).Click, AddressOf SystemSetGainBt_click
        Next


        SystemSetDelayBt(0) = Button57
        SystemSetDelayBt(1) = Button43
        SystemSetDelayBt(2) = Button49
        SystemSetDelayBt(3) = Button52
        SystemSetDelayBt(4) = Button40
        SystemSetDelayBt(5) = Button55
        SystemSetDelayBt(6) = Button58
        SystemSetDelayBt(7) = Button60

        For i = 0 To UBound(SystemSetDelayBt)
            AddHandler SystemSetDelayBt(i).Click, AddressOf SystemSetDelayBt_click
        Next


        SystemSetPeqBt(0) = SysInputChaPeqBt
        SystemSetPeqBt(1) = Button47
        SystemSetPeqBt(2) = Button51
        SystemSetPeqBt(3) = Button54
        SystemSetPeqBt(4) = Button38
        SystemSetPeqBt(5) = Button39
        SystemSetPeqBt(6) = Button37
        SystemSetPeqBt(7) = Button63

        For i = 0 To UBound(SystemSetPeqBt)
            AddHandler SystemSetPeqBt(i).Click, AddressOf SystemSetPeqBt_click
        Next

        SystemSetXoverBt(0) = Button45
        SystemSetXoverBt(1) = Button41
        SystemSetXoverBt(2) = Button48
        SystemSetXoverBt(3) = Button62

        For i = 0 To UBound(SystemSetXoverBt)
            AddHandler SystemSetXoverBt(i).Click, AddressOf SystemSetXoverBt_click
        Next

    End Sub

    ''' <summary>
    ''' Opens the page behind Btitle(2) by calling its click handler with that button as sender, as
    ''' if it were clicked.
    ''' </summary>
    Private Sub SysRoute_Click(sender As Object, e As EventArgs) Handles SysRoute.Click
        Btitle_Click(Btitle(2), e)
    End Sub

    ''' <summary>
    ''' Toggles a link button between SystemColors.Highlight and LimeGreen; any other starting
    ''' colour becomes Highlight. The colour is the only link state kept here. Sender is late-bound
    ''' as Object.
    ''' </summary>
    Private Sub LinkBt_click(sender As Object, e As EventArgs)
        If (CType(sender.BackColor, Color) = SystemColors.Highlight) Then
            sender.BackColor = Color.LimeGreen
        Else
            sender.BackColor = SystemColors.Highlight
        End If
    End Sub

    ''' <summary>
    ''' All eight gain buttons open the same page through Btitle(3); the channel is not passed on.
    ''' </summary>
    Private Sub SystemSetGainBt_click(sender As Object, e As EventArgs)
        Btitle_Click(Btitle(3), e)
    End Sub

    ''' <summary>
    ''' All eight delay buttons open the page behind Btitle(4).
    ''' </summary>
    Private Sub SystemSetDelayBt_click(sender As Object, e As EventArgs)
        Btitle_Click(Btitle(4), e)
    End Sub

    ''' <summary>
    ''' PEQ button i opens Btitle(i + 6), so buttons 0 to 7 reach Btitle(6) to Btitle(13). The loop
    ''' does not stop at the match but can only match once.
    ''' </summary>
    Private Sub SystemSetPeqBt_click(sender As Object, e As EventArgs)
        For i = 0 To UBound(SystemSetPeqBt)
            If (SystemSetPeqBt(i).GetHashCode = sender.GetHashCode) Then
                Btitle_Click(Btitle(i + 6), e)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Crossover button i opens Btitle(i + 10), so buttons 0 to 3 reach Btitle(10) to Btitle(13),
    ''' the same targets as PEQ buttons 4 to 7.
    ''' </summary>
    Private Sub SystemSetXoverBt_click(sender As Object, e As EventArgs)
        For i = 0 To UBound(SystemSetXoverBt)
            If (SystemSetXoverBt(i).GetHashCode = sender.GetHashCode) Then
                Btitle_Click(Btitle(i + 10), e)
            End If
        Next


    End Sub

    ''' <summary>
    ''' Fills the eight meter columns, 35 labels each, in the index order setVLevel expects. Control
    ''' names are not sequential, so the index on the left, not the label number, fixes each
    ''' segment's position. Ends by clearing every meter.
    ''' </summary>
    Private Sub initVumeter()
        InputALevelLabel(0) = Label379
        InputALevelLabel(1) = Label507
        InputALevelLabel(2) = Label380
        InputALevelLabel(3) = Label508
        InputALevelLabel(4) = Label382
        InputALevelLabel(5) = Label509
        InputALevelLabel(6) = Label384
        InputALevelLabel(7) = Label510
        InputALevelLabel(8) = Label386
        InputALevelLabel(9) = Label511
        InputALevelLabel(10) = Label388
        InputALevelLabel(11) = Label96
        InputALevelLabel(12) = Label97
        InputALevelLabel(13) = Label103
        InputALevelLabel(14) = Label106
        InputALevelLabel(15) = Label102
        InputALevelLabel(16) = Label104
        InputALevelLabel(17) = Label99
        InputALevelLabel(18) = Label100
        InputALevelLabel(19) = Label121
        InputALevelLabel(20) = Label124
        InputALevelLabel(21) = Label120
        InputALevelLabel(22) = Label122
        InputALevelLabel(23) = Label117
        InputALevelLabel(24) = Label118
        InputALevelLabel(25) = Label112
        InputALevelLabel(26) = Label115
        InputALevelLabel(27) = Label111
        InputALevelLabel(28) = Label113
        InputALevelLabel(29) = Label108
        InputALevelLabel(30) = Label109
        InputALevelLabel(31) = Label126
        InputALevelLabel(32) = Label127
        InputALevelLabel(33) = Label129
        InputALevelLabel(34) = Label130

        InputBLevelLabel(0) = Label405
        InputBLevelLabel(1) = Label394
        InputBLevelLabel(2) = Label403
        InputBLevelLabel(3) = Label393
        InputBLevelLabel(4) = Label401
        InputBLevelLabel(5) = Label392
        InputBLevelLabel(6) = Label399
        InputBLevelLabel(7) = Label391
        InputBLevelLabel(8) = Label397
        InputBLevelLabel(9) = Label390
        InputBLevelLabel(10) = Label395
        InputBLevelLabel(11) = Label165
        InputBLevelLabel(12) = Label166
        InputBLevelLabel(13) = Label160
        InputBLevelLabel(14) = Label163
        InputBLevelLabel(15) = Label159
        InputBLevelLabel(16) = Label161
        InputBLevelLabel(17) = Label156
        InputBLevelLabel(18) = Label157
        InputBLevelLabel(19) = Label151
        InputBLevelLabel(20) = Label154
        InputBLevelLabel(21) = Label150
        InputBLevelLabel(22) = Label152
        InputBLevelLabel(23) = Label147
        InputBLevelLabel(24) = Label148
        InputBLevelLabel(25) = Label142
        InputBLevelLabel(26) = Label145
        InputBLevelLabel(27) = Label141
        InputBLevelLabel(28) = Label143
        InputBLevelLabel(29) = Label138
        InputBLevelLabel(30) = Label139
        InputBLevelLabel(31) = Label135
        InputBLevelLabel(32) = Label136
        InputBLevelLabel(33) = Label132
        InputBLevelLabel(34) = Label133

        InputCLevelLabel(0) = Label467
        InputCLevelLabel(1) = Label411
        InputCLevelLabel(2) = Label465
        InputCLevelLabel(3) = Label410
        InputCLevelLabel(4) = Label418
        InputCLevelLabel(5) = Label409
        InputCLevelLabel(6) = Label416
        InputCLevelLabel(7) = Label408
        InputCLevelLabel(8) = Label414
        InputCLevelLabel(9) = Label407
        InputCLevelLabel(10) = Label412
        InputCLevelLabel(11) = Label205
        InputCLevelLabel(12) = Label206
        InputCLevelLabel(13) = Label200
        InputCLevelLabel(14) = Label203
        InputCLevelLabel(15) = Label199
        InputCLevelLabel(16) = Label201
        InputCLevelLabel(17) = Label196
        InputCLevelLabel(18) = Label197
        InputCLevelLabel(19) = Label191
        InputCLevelLabel(20) = Label194
        InputCLevelLabel(21) = Label190
        InputCLevelLabel(22) = Label192
        InputCLevelLabel(23) = Label183
        InputCLevelLabel(24) = Label184
        InputCLevelLabel(25) = Label178
        InputCLevelLabel(26) = Label181
        InputCLevelLabel(27) = Label177
        InputCLevelLabel(28) = Label179
        InputCLevelLabel(29) = Label174
        InputCLevelLabel(30) = Label175
        InputCLevelLabel(31) = Label171
        InputCLevelLabel(32) = Label172
        InputCLevelLabel(33) = Label168
        InputCLevelLabel(34) = Label169

        InputDLevelLabel(0) = Label501
        InputDLevelLabel(1) = Label490
        InputDLevelLabel(2) = Label499
        InputDLevelLabel(3) = Label489
        InputDLevelLabel(4) = Label497
        InputDLevelLabel(5) = Label488
        InputDLevelLabel(6) = Label495
        InputDLevelLabel(7) = Label487
        InputDLevelLabel(8) = Label493
        InputDLevelLabel(9) = Label486
        InputDLevelLabel(10) = Label491
        InputDLevelLabel(11) = Label241
        InputDLevelLabel(12) = Label242
        InputDLevelLabel(13) = Label236
        InputDLevelLabel(14) = Label239
        InputDLevelLabel(15) = Label235
        InputDLevelLabel(16) = Label237
        InputDLevelLabel(17) = Label232
        InputDLevelLabel(18) = Label233
        InputDLevelLabel(19) = Label227
        InputDLevelLabel(20) = Label230
        InputDLevelLabel(21) = Label226
        InputDLevelLabel(22) = Label228
        InputDLevelLabel(23) = Label223
        InputDLevelLabel(24) = Label224
        InputDLevelLabel(25) = Label218
        InputDLevelLabel(26) = Label221
        InputDLevelLabel(27) = Label217
        InputDLevelLabel(28) = Label219
        InputDLevelLabel(29) = Label214
        InputDLevelLabel(30) = Label215
        InputDLevelLabel(31) = Label211
        InputDLevelLabel(32) = Label212
        InputDLevelLabel(33) = Label208
        InputDLevelLabel(34) = Label209

        OutputALevelLabel(0) = Label561
        OutputALevelLabel(1) = Label550
        OutputALevelLabel(2) = Label559
        OutputALevelLabel(3) = Label549
        OutputALevelLabel(4) = Label557
        OutputALevelLabel(5) = Label548
        OutputALevelLabel(6) = Label555
        OutputALevelLabel(7) = Label547
        OutputALevelLabel(8) = Label553
        OutputALevelLabel(9) = Label546
        OutputALevelLabel(10) = Label551
        OutputALevelLabel(11) = Label469
        OutputALevelLabel(12) = Label470
        OutputALevelLabel(13) = Label460
        OutputALevelLabel(14) = Label463
        OutputALevelLabel(15) = Label459
        OutputALevelLabel(16) = Label461
        OutputALevelLabel(17) = Label456
        OutputALevelLabel(18) = Label457
        OutputALevelLabel(19) = Label451
        OutputALevelLabel(20) = Label454
        OutputALevelLabel(21) = Label450
        OutputALevelLabel(22) = Label452
        OutputALevelLabel(23) = Label447
        OutputALevelLabel(24) = Label448
        OutputALevelLabel(25) = Label442
        OutputALevelLabel(26) = Label445
        OutputALevelLabel(27) = Label441
        OutputALevelLabel(28) = Label443
        OutputALevelLabel(29) = Label438
        OutputALevelLabel(30) = Label439
        OutputALevelLabel(31) = Label435
        OutputALevelLabel(32) = Label436
        OutputALevelLabel(33) = Label432
        OutputALevelLabel(34) = Label433

        OutputBLevelLabel(0) = Label544
        OutputBLevelLabel(1) = Label533
        OutputBLevelLabel(2) = Label542
        OutputBLevelLabel(3) = Label532
        OutputBLevelLabel(4) = Label540
        OutputBLevelLabel(5) = Label531
        OutputBLevelLabel(6) = Label538
        OutputBLevelLabel(7) = Label530
        OutputBLevelLabel(8) = Label536
        OutputBLevelLabel(9) = Label529
        OutputBLevelLabel(10) = Label534
        OutputBLevelLabel(11) = Label429
        OutputBLevelLabel(12) = Label430
        OutputBLevelLabel(13) = Label424
        OutputBLevelLabel(14) = Label427
        OutputBLevelLabel(15) = Label423
        OutputBLevelLabel(16) = Label425
        OutputBLevelLabel(17) = Label420
        OutputBLevelLabel(18) = Label421
        OutputBLevelLabel(19) = Label372
        OutputBLevelLabel(20) = Label376
        OutputBLevelLabel(21) = Label370
        OutputBLevelLabel(22) = Label373
        OutputBLevelLabel(23) = Label367
        OutputBLevelLabel(24) = Label368
        OutputBLevelLabel(25) = Label362
        OutputBLevelLabel(26) = Label365
        OutputBLevelLabel(27) = Label361
        OutputBLevelLabel(28) = Label363
        OutputBLevelLabel(29) = Label358
        OutputBLevelLabel(30) = Label359
        OutputBLevelLabel(31) = Label355
        OutputBLevelLabel(32) = Label356
        OutputBLevelLabel(33) = Label352
        OutputBLevelLabel(34) = Label353

        OutputCLevelLabel(0) = Label527
        OutputCLevelLabel(1) = Label516
        OutputCLevelLabel(2) = Label525
        OutputCLevelLabel(3) = Label515
        OutputCLevelLabel(4) = Label523
        OutputCLevelLabel(5) = Label514
        OutputCLevelLabel(6) = Label521
        OutputCLevelLabel(7) = Label513
        OutputCLevelLabel(8) = Label519
        OutputCLevelLabel(9) = Label512
        OutputCLevelLabel(10) = Label517
        OutputCLevelLabel(11) = Label349
        OutputCLevelLabel(12) = Label350
        OutputCLevelLabel(13) = Label344
        OutputCLevelLabel(14) = Label347
        OutputCLevelLabel(15) = Label343
        OutputCLevelLabel(16) = Label345
        OutputCLevelLabel(17) = Label340
        OutputCLevelLabel(18) = Label341
        OutputCLevelLabel(19) = Label335
        OutputCLevelLabel(20) = Label338
        OutputCLevelLabel(21) = Label334
        OutputCLevelLabel(22) = Label336
        OutputCLevelLabel(23) = Label331
        OutputCLevelLabel(24) = Label332
        OutputCLevelLabel(25) = Label326
        OutputCLevelLabel(26) = Label329
        OutputCLevelLabel(27) = Label325
        OutputCLevelLabel(28) = Label327
        OutputCLevelLabel(29) = Label322
        OutputCLevelLabel(30) = Label323
        OutputCLevelLabel(31) = Label319
        OutputCLevelLabel(32) = Label320
        OutputCLevelLabel(33) = Label316
        OutputCLevelLabel(34) = Label317

        OutputDLevelLabel(0) = Label504
        OutputDLevelLabel(1) = Label476
        OutputDLevelLabel(2) = Label485
        OutputDLevelLabel(3) = Label475
        OutputDLevelLabel(4) = Label483
        OutputDLevelLabel(5) = Label474
        OutputDLevelLabel(6) = Label481
        OutputDLevelLabel(7) = Label473
        OutputDLevelLabel(8) = Label479
        OutputDLevelLabel(9) = Label472
        OutputDLevelLabel(10) = Label477
        OutputDLevelLabel(11) = Label313
        OutputDLevelLabel(12) = Label314
        OutputDLevelLabel(13) = Label308
        OutputDLevelLabel(14) = Label311
        OutputDLevelLabel(15) = Label307
        OutputDLevelLabel(16) = Label309
        OutputDLevelLabel(17) = Label304
        OutputDLevelLabel(18) = Label305
        OutputDLevelLabel(19) = Label299
        OutputDLevelLabel(20) = Label302
        OutputDLevelLabel(21) = Label298
        OutputDLevelLabel(22) = Label300
        OutputDLevelLabel(23) = Label295
        OutputDLevelLabel(24) = Label296
        OutputDLevelLabel(25) = Label273
        OutputDLevelLabel(26) = Label293
        OutputDLevelLabel(27) = Label272
        OutputDLevelLabel(28) = Label274
        OutputDLevelLabel(29) = Label269
        OutputDLevelLabel(30) = Label270
        OutputDLevelLabel(31) = Label261
        OutputDLevelLabel(32) = Label262
        OutputDLevelLabel(33) = Label258
        OutputDLevelLabel(34) = Label259
        ' Must run after all eight arrays are filled, because clearVlevel passes each whole array
        ' to setVLevel.
        clearVlevel()
    End Sub

    ''' <summary>
    ''' Resets every stored level to -100.0 and pushes each to its meter, with VolLevel 0 to 3
    ''' feeding inputs A to D and 4 to 7 feeding outputs A to D.
    ''' </summary>
    Private Sub clearVlevel()
        For i = 0 To UBound(VolLevel)
            VolLevel(i) = -100.0
        Next

        setVLevel(InputALevelLabel, VolLevel(0))
        setVLevel(InputBLevelLabel, VolLevel(1))
        setVLevel(InputCLevelLabel, VolLevel(2))
        setVLevel(InputDLevelLabel, VolLevel(3))
        setVLevel(OutputALevelLabel, VolLevel(4))
        setVLevel(OutputBLevelLabel, VolLevel(5))
        setVLevel(OutputCLevelLabel, VolLevel(6))
        setVLevel(OutputDLevelLabel, VolLevel(7))
    End Sub

End Class
