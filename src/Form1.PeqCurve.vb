' Links the PEQ picture box to the equalizer's numeric controls. setDataFc and getDataFc convert
' between hertz and pixel X on a piecewise-linear log axis, and gain maps linearly onto a 36 dB
' span of Y. PeqEqN picks the point being edited: indexes up to UBound(PeqEqP) are PEQ bands,
' UBound+1 is the high-pass point and UBound+2 the low-pass point. Mouse moves write frequency,
' gain or Q into those controls, and PeqEqDataFc_ValueChanged, when raised, calls PeqDrawUpdate.
' The reset and bypass handlers change state before calling TimerSendStart, and mathY2 and
' setHLpY* draw their curves relative to the shared baseline poY.
Imports VB = Microsoft.VisualBasic
Imports System.Runtime.InteropServices
Imports System.IO.Ports
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Baseline Y shared by mathY2, setHLpYLeft and setHLpYRight; none of them sets it, so it must
    ''' be assigned before they are called.
    ''' </summary>
    Dim poY As Single
    ''' <summary>
    ''' Bypass flag that PeqBtBypass_Click flips between 0 and 1; any value other than 1 becomes 1
    ''' on the next click.
    ''' </summary>
    Dim Peqbypass As Short
    ''' <summary>
    ''' Does one of three things, chosen by PeqEqMouseDownLR: 1 drags the selected point, 2 changes
    ''' the selected band's Q by horizontal motion, and any other value only updates the cursor by
    ''' hit-testing.
    ''' </summary>
    Private Sub TabPagePeqPictureBox_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim p1X, p2X As Decimal
        p1X = 69
        p2X = 753
        ' The drag limits come from the selected control's Minimum and Maximum passed through
        ' setDataFc, so a dragged point can never leave the control's range. For example, a band
        ' limited to 20..20000 Hz is bounded to pixels 69..753.
        If (PeqEqN = UBound(PeqEqP) + 1) Then
            p1X = setDataFc(PeqEqDataHPFc.Minimum)
            p2X = setDataFc(PeqEqDataHPFc.Maximum)
        ElseIf (PeqEqN = UBound(PeqEqP) + 2) Then
            p1X = setDataFc(PeqEqDataLPFc.Minimum)
            p2X = setDataFc(PeqEqDataLPFc.Maximum)
        Else
            p1X = setDataFc(PeqEqDataFc(0).Minimum)
            p2X = setDataFc(PeqEqDataFc(0).Maximum)
        End If
        Dim p As PointF
        p = e.Location
        If (PeqEqMouseDownLR = 1) Then
            ' When X is clamped at either edge of a PEQ band, the status label is refreshed with
            ' that band's frequency control. The high-pass and low-pass points are clamped without
            ' a status update.
            If (p.X < p1X) Then
                p.X = p1X
                If (PeqEqN < UBound(PeqEqP) + 1) Then LabelStatusShow(PeqEqDataFc(PeqEqN))
            ElseIf (p.X > p2X) Then
                p.X = CDec(p2X)
                If (PeqEqN < UBound(PeqEqP) + 1) Then LabelStatusShow(PeqEqDataFc(PeqEqN))
            End If

            ' H is the plot height the curve is drawn with (initPeq). Clamping Y keeps the derived
            ' gain within plus or minus 18 dB.
            If (p.Y < 0) Then
                p.Y = 0
            ElseIf (p.Y > H) Then
                p.Y = H
            End If
            Dim tempYg As String
            If (PeqEqN < UBound(PeqEqP) + 1) Then
                ' Y 0..H maps linearly to +18..-18 dB, rounded to one decimal. For example, with
                ' H = 312, Y=78 gives 18 - 9 = 9.0 dB and Y=156 gives 0 dB.
                tempYg = FormatNumber(18 - ((36 * p.Y) / H), 1)
                ' The gain text is clamped to the band's own control range, which may be narrower
                ' than ±18 dB, before it is assigned.
                If (CDbl(tempYg) > PeqEqDataGain(PeqEqN).Maximum) Then
                    tempYg = PeqEqDataGain(PeqEqN).Maximum
                ElseIf (CDbl(tempYg) < PeqEqDataGain(PeqEqN).Minimum) Then
                    tempYg = PeqEqDataGain(PeqEqN).Minimum
                End If
                PeqEqDataGain(PeqEqN).Value = tempYg
            End If
            ' Pixel X is turned back into hertz by getDataFc and routed to the high-pass, low-pass
            ' or band control by the same index rule used for the limits. Only bands get a gain;
            ' the filter points move in frequency only.
            Dim tempX As Decimal = getDataFc(p.X)
            If (PeqEqN = UBound(PeqEqP) + 1) Then
                PeqEqDataHPFc.Value = tempX
            ElseIf (PeqEqN = UBound(PeqEqP) + 2) Then
                PeqEqDataLPFc.Value = tempX
            Else
                PeqEqDataFc(PeqEqN).Value = tempX
            End If
        ElseIf (PeqEqMouseDownLR = 2) Then
            If (PeqEqN < UBound(PeqEqP) + 1) Then
                ' The Q step per pixel depends on the filter type: 1/10 for type index 0 and 1/100
                ' otherwise. Dragging right lowers Q; for example, 20 px right with type 0 and Q 5
                ' gives 3, then clamped to the control range.
                Dim tempQ As Decimal
                If (PeqEqType(PeqEqN).SelectedIndex = 0) Then
                    tempQ = CSng(PeqEqDataQ(PeqEqN).Value) - (p.X - startP.X) / 10
                Else
                    tempQ = CSng(PeqEqDataQ(PeqEqN).Value) - (p.X - startP.X) / 100
                End If
                If (tempQ < PeqEqDataQ(PeqEqN).Minimum) Then
                    tempQ = PeqEqDataQ(PeqEqN).Minimum
                ElseIf (tempQ > PeqEqDataQ(PeqEqN).Maximum) Then
                    tempQ = PeqEqDataQ(PeqEqN).Maximum
                End If
                PeqEqDataQ(PeqEqN).Value = tempQ
                ' startP is moved to the current point, so each event applies only the motion
                ' since the previous event rather than since the button went down.
                startP = p
            End If
        Else
            ' The hit box runs from 2*PrecisionNum before the point to PrecisionNum after it on
            ' each axis. It is tested for the high-pass point first, then the low-pass point.
            If ((e.X > PeqHpP.X - PrecisionNum - PrecisionNum And e.X < PeqHpP.X + PrecisionNum) And (e.Y > PeqHpP.Y - PrecisionNum - PrecisionNum And e.Y < PeqHpP.Y + PrecisionNum)) Then
                TabPagePeqPictureBox.Cursor = myCursorStyle1
            ElseIf ((e.X > PeqLpP.X - PrecisionNum - PrecisionNum And e.X < PeqLpP.X + PrecisionNum) And (e.Y > PeqLpP.Y - PrecisionNum - PrecisionNum And e.Y < PeqLpP.Y + PrecisionNum)) Then
                TabPagePeqPictureBox.Cursor = myCursorStyle1
            Else
                Dim i As Integer
                ' Only checked bands are tested. The first hit sets the hand cursor and stops,
                ' while each checked miss sets the default cursor, so the last checked band
                ' decides when nothing is hit.
                For i = 0 To UBound(PeqEqP)
                    If (PeqEqCheckBox(i).Checked = True) Then
                        If ((e.X > PeqEqP(i).X - PrecisionNum - PrecisionNum And e.X < PeqEqP(i).X + PrecisionNum) And (e.Y > PeqEqP(i).Y - PrecisionNum - PrecisionNum And e.Y < PeqEqP(i).Y + PrecisionNum)) Then
                            TabPagePeqPictureBox.Cursor = myCursorStyle1
                            Exit For
                        Else
                            TabPagePeqPictureBox.Cursor = myCursorStyle0
                        End If
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation and, only on Yes, resets all bands and then calls TimerSendStart(2);
    ''' on any other answer nothing changes.
    ''' </summary>
    Private Sub PeqBtResetAllPeq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim motion As Object
        ' Style 292 is YesNo (4) + Question icon (32) + second button default (256), so No is the
        ' default answer.
        motion = MsgBox(BtResetAllPeqMsgBoxMsg, 292, BtResetAllPeqMsgBoxTitle)
        If motion = MsgBoxResult.Yes Then
            PeqResetAllPeq()
            TimerSendStart(2)
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Resets every point through PeqsetEqPxyTemp, moving PeqEqN through each index as it goes;
    ''' PeqEqN is left at the last band index afterward.
    ''' </summary>
    Private Sub PeqResetAllPeq()
        Dim cw, ch As Integer
        cw = TabPagePeqPictureBox.ClientSize.Width - 1
        ch = TabPagePeqPictureBox.ClientSize.Height - 1
        Dim startPointY As PointF
        startPointY.X = 0
        startPointY.Y = ch / 2

        ' The high-pass and low-pass points are passed zeros for frequency, Q, gain and type.
        PeqEqN = UBound(PeqEqP) + 1
        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
        PeqEqN = UBound(PeqEqP) + 2
        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)

        Dim i As Integer
        For i = 0 To UBound(PeqEqP)
            PeqEqN = i
            ' Each band is passed its current frequency, Q and type. Bands whose PeqEqPingZhiCheck
            ' is checked get gain 0; the others get their present gain.
            If (PeqEqPingZhiCheck(i).Checked) Then
                PeqsetEqPxyTemp(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, 0, PeqEqType(PeqEqN).SelectedIndex)
            Else
                PeqsetEqPxyTemp(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, PeqEqDataGain(PeqEqN).Value, PeqEqType(PeqEqN).SelectedIndex)
            End If
            ' The type and gain controls are zeroed only after PeqsetEqPxyTemp has received the
            ' old values, so the call sees the pre-reset settings.
            PeqEqType(i).SelectedIndex = 0
            PeqEqDataGain(PeqEqN).Value = 0
        Next

    End Sub

    ''' <summary>
    ''' Toggles Peqbypass, redraws with PeqDrawUpdate, then calls TimerSendStart(3).
    ''' </summary>
    Private Sub PeqBtBypass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (Peqbypass = 1) Then
            Peqbypass = 0
        Else
            Peqbypass = 1
        End If
        PeqDrawUpdate()
        TimerSendStart(3)
    End Sub
    Private Sub PeqEqDataFc_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This handler is shared by several frequency controls; comparing hash codes is how it
        ' tells the high-pass and low-pass controls apart, and only those two update the status
        ' label.
        If (sender.GetHashCode = PeqEqDataHPFc.GetHashCode Or sender.GetHashCode = PeqEqDataLPFc.GetHashCode) Then
            LabelStatusShow(sender)
        End If
        PeqDrawUpdate()
    End Sub
    ''' <summary>
    ''' Places every point from the current control values. X comes from setDataFc, and Y puts 0 dB
    ''' at the vertical middle.
    ''' </summary>
    Private Sub PeqInitEqPxy()
        Dim cw, ch As Integer
        cw = TabPagePeqPictureBox.ClientSize.Width - 1
        ch = TabPagePeqPictureBox.ClientSize.Height - 1
        Dim startPointY As PointF
        startPointY.X = 0
        startPointY.Y = ch / 2

        Dim i As Integer
        For i = 0 To UBound(PeqEqP)
            PeqEqP(i).X = setDataFc(PeqEqDataFc(i).Value)
            ' ch/36 is pixels per dB, so positive gain moves up. For example, with ch = 360 and
            ' gain 6 dB, Y = 180 - 60 = 120.
            PeqEqP(i).Y = startPointY.Y - (ch / 36) * PeqEqDataGain(i).Value
        Next
        ' The high-pass and low-pass points have no gain control, so they always sit on the 0 dB
        ' centre line.
        PeqHpP.X = setDataFc(PeqEqDataHPFc.Value)
        PeqHpP.Y = startPointY.Y

        PeqLpP.X = setDataFc(PeqEqDataLPFc.Value)
        PeqLpP.Y = startPointY.Y

    End Sub
    Public Sub zDebug(ByVal s As String)
        Debug.WriteLine(s)
    End Sub
    ''' <summary>
    ''' Returns newValue + OldValue*(1-a); newValue is not scaled by a. For example, new 2, a 0.25
    ''' and old 4 give 2 + 3 = 5.
    ''' </summary>
    Public Function firstLFilter(ByVal newValue As Single, ByVal a As Single, ByVal OldValue As Single) As Single
        Dim y0, x0, A0 As Single
        A0 = a
        x0 = newValue
        y0 = OldValue
        firstLFilter = x0 + y0 * (1 - A0)
    End Function
    ''' <summary>
    ''' Subtracts a Gaussian bump of height a, centre b and width c from poY, so a positive a draws
    ''' upward on screen. At x = b the result is poY - a.
    ''' </summary>
    Private Function mathY2(ByVal x As Single, ByVal a As Single, ByVal b As Single, ByVal c As Single) As Single
        Dim y1, y2 As Single
        y1 = a * (Math.Exp(-((x - b) ^ 2 / (2 * c ^ 2))))
        y2 = poY - y1
        mathY2 = y2
    End Function
    ''' <summary>
    ''' The normal probability density with mean u and standard deviation a; its peak at x = u is
    ''' about 0.399/a.
    ''' </summary>
    Private Function mathY(ByVal x As Single, ByVal u As Single, ByVal a As Single) As Single
        Dim y As Single
        y = 1 / ((Math.Sqrt(2 * Math.PI)) * a) * (Math.Exp(-((x - u) ^ 2) / (2 * (a ^ 2))))
        mathY = y
    End Function
    ''' <summary>
    ''' Maps hertz to pixel X with 228 pixels per decade from 10 Hz, split into nine steps of 69,
    ''' 40, 28, 22, 18, 16, 13, 12 and 10 px, so 10, 100, 1000 and 10000 Hz land on 0, 228, 456 and
    ''' 684.
    ''' </summary>
    Public Function setDataFc(ByVal daFc As Single) As Single
        Dim Fc As Single = daFc
        ' Each branch adds the finished steps and interpolates inside the current one. For
        ' example, 250 Hz gives 228 + 69 + 40*50/100 = 317, and 30000 Hz reaches 793.
        If (Fc >= 10 And Fc <= 20) Then
            Fc = (69 * (daFc - 10) / (20 - 10))
        ElseIf (Fc > 20 And Fc <= 30) Then
            Fc = (69 + 40 * (daFc - 20) / (30 - 20))
        ElseIf (Fc > 30 And Fc <= 40) Then
            Fc = (69 + 40 + 28 * (daFc - 30) / (40 - 30))
        ElseIf (Fc > 40 And Fc <= 50) Then
            Fc = (69 + 40 + 28 + 22 * (daFc - 40) / (50 - 40))
        ElseIf (Fc > 50 And Fc <= 60) Then
            Fc = (69 + 40 + 28 + 22 + 18 * (daFc - 50) / (60 - 50))
        ElseIf (Fc > 60 And Fc <= 70) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 * (daFc - 60) / (70 - 60))
        ElseIf (Fc > 70 And Fc <= 80) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 * (daFc - 70) / (80 - 70))
        ElseIf (Fc > 80 And Fc <= 90) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 * (daFc - 80) / (90 - 80))
        ElseIf (Fc > 90 And Fc <= 100) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 * (daFc - 90) / (100 - 90))
        ElseIf (Fc > 100 And Fc <= 200) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 * (daFc - 100) / (200 - 100))
        ElseIf (Fc > 200 And Fc <= 300) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 * (daFc - 200) / (300 - 200))
        ElseIf (Fc > 300 And Fc <= 400) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 * (daFc - 300) / (400 - 300))
        ElseIf (Fc > 400 And Fc <= 500) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 * (daFc - 400) / (500 - 400))
        ElseIf (Fc > 500 And Fc <= 600) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 * (daFc - 500) / (600 - 500))
        ElseIf (Fc > 600 And Fc <= 700) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 * (daFc - 600) / (700 - 600))
        ElseIf (Fc > 700 And Fc <= 800) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 * (daFc - 700) / (800 - 700))
        ElseIf (Fc > 800 And Fc <= 900) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 * (daFc - 800) / (900 - 800))
        ElseIf (Fc > 900 And Fc <= 1000) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 * (daFc - 900) / (1000 - 900))
        ElseIf (Fc > 1000 And Fc <= 2000) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 * (daFc - 1000) / (2000 - 1000))
        ElseIf (Fc > 2000 And Fc <= 3000) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 * (daFc - 2000) / (3000 - 2000))
        ElseIf (Fc > 3000 And Fc <= 4000) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 * (daFc - 3000) / (4000 - 3000))
        ElseIf (Fc > 4000 And Fc <= 5000) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 * (daFc - 4000) / (5000 - 4000))
        ElseIf (Fc > 5000 And Fc <= 6000) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 * (daFc - 5000) / (6000 - 5000))
        ElseIf (Fc > 6000 And Fc <= 7000) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 * (daFc - 6000) / (7000 - 6000))
        ElseIf (Fc > 7000 And Fc <= 8000) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 * (daFc - 7000) / (8000 - 7000))
        ElseIf (Fc > 8000 And Fc <= 9000) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 * (daFc - 8000) / (9000 - 8000))
        ElseIf (Fc > 9000 And Fc <= 10000) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 * (daFc - 9000) / (10000 - 9000))
        ElseIf (Fc > 10000 And Fc <= 20000) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 * (daFc - 10000) / (20000 - 10000))
        ElseIf (Fc > 20000 And Fc <= 30000) Then
            Fc = (69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12 + 10 + 69 + 40 * (daFc - 20000) / (30000 - 20000))
        End If
        ' Input below 10 or above 30000 matches no branch and is returned unchanged, not as a
        ' pixel position.
        setDataFc = Fc
    End Function
    ''' <summary>
    ''' Table lookup with no interpolation: daQ 0.1 selects entry 0 (128) and daQ 1.0 selects entry
    ''' 9 (36).
    ''' </summary>
    Public Function setDataQ(ByVal daQ As Single) As Single
        Dim rB As Single
        Dim Q2368() As Single
        Q2368 = {128, 108, 102, 96, 89, 77, 65, 50, 40, 36, 34, 30, 28, 27, 26, 25, 24, 23, 22, 21, 20, 19, 18.5F, 18, 17, 16.5F, 16, 15, 14.5F, 14, 13.5F, 13, 12.5F, 12, 11.5F, 11, 10.5F, 10, 9.95F, 9.9F, 9.85F, 9.8F, 9.766F, 9.733F, 9.7F, 9.666F, 9.633F, 9.6F, 9.55F, 9.5F, 9.34F, 9.17F, 9, 8.875F, 8.75F, 8.625F, 8.5F, 8.33F, 8.17F, 8, 7.87F, 7.73F, 7.6F, 7.475F, 7.35F, 7.225F, 7.1F, 7, 6.9F, 6.8F, 6.7F, 6.62F, 6.54F, 6.46F, 6.38F, 6.3F, 6.225F, 6.15F, 6.075F, 6, 5.94F, 5.88F, 5.82F, 5.76F, 5.7F, 5.62F, 5.54F, 5.46F, 5.38F, 5.3F, 5.24F, 5.18F, 5.12F, 5.06F, 5, 4.97F, 4.93F, 4.9F, 4.87F, 4.83F, 4.8F, 4.75F, 4.7F, 4.65F, 4.6F, 4.55F, 4.5F, 4.45F, 4.4F, 4.35F, 4.3F, 4.25F, 4.2F, 4.171F, 4.143F, 4.114F, 4.086F, 4.057F, 4.028F, 4, 3.971F, 3.943F, 3.914F, 3.886F, 3.857F, 3.8283F, 3.8F, 3.775F, 3.75F, 3.725F, 3.7F, 3.675F, 3.65F, 3.625F, 3.6F, 3.56F, 3.52F, 3.48F, 3.44F, 3.4F, _
                            3.38F, 3.36F, 3.34F, 3.32F, 3.3F, 3.28F, 3.26F, 3.24F, 3.22F, 3.2F, 3.18F, 3.16F, 3.14F, 3.12F, 3.1F, 3.08F, 3.06F, 3.04F, 3.02F, 3, 2.97F, 2.94F, 2.91F, 2.88F, 2.85F, 2.83F, 2.8F, 2.77F, 2.74F, 2.71F, 2.68F, 2.65F, 2.62F, 2.6F, 2.57F, 2.54F, 2.51F, 2.48F, 2.45F, 2.42F, 2.4F, 2.37F, 2.34F, 2.31F, 2.28F, 2.25F, 2.23F, 2.2F, 2.17F, 2.14F, 2.11F, 2.08F, 2.05F, 2.02F, 2, 2, 2, 2, 2, 2}
        ' Converting to Short rounds to the nearest integer, which absorbs float error in daQ*10.
        ' Values outside the table's span throw IndexOutOfRangeException.
        Dim index As Short = (daQ * 10 - 1)
        rB = Q2368(index)
        setDataQ = rB
    End Function
    ''' <summary>
    ''' Finds daQ's bracket in the descending first table, mirrors that position (UBound - i), and
    ''' returns the second table's entry there; both tables have 101 entries.
    ''' </summary>
    Public Function setDataQ1(ByVal daQ As Single) As Single
        Dim rB As Single
        Dim Q2368(), Q23() As Single
        Q2368 = {128, 121, 114, 108, 102, 96, 91, 85, 81, 76, 72, 68, 64, 60, 57, 54, 51, 48, 45, 43, 40, 38, 36, 34, 32, 30, 29, 27, 25, 24, 23, 21, 20, 19, 18, 17, 16, 15, 14, 13.5F, 12.7F, 12, 11.3F, 10.7F, 10.1F, 9.5F, 9, 8.5F, 8, 7.6F, 7.1F, 6.7F, 6.3F, 6, 5.7F, 5.3F, 5, 4.8F, 4.5F, 4.2F, 4, 3.8F, 3.6F, 3.4F, 3.2F, 3, 2.8F, 2.7F, 2.5F, 2.4F, 2.2F, 2.1F, 2, 1.9F, 1.8F, 1.7F, 1.6F, 1.5F, 1.4F, 1.3F, 1.26F, 1.19F, 1.12F, 1.06F, 1, 0.94F, 0.89F, 0.84F, 0.79F, 0.75F, 0.71F, 0.67F, 0.63F, 0.59F, 0.56F, 0.5F, 0.4F, 0.3F, 0.2F, 0.1F, 0}
        Q23 = {128, 120, 113, 107, 101, 95, 89, 83, 77, 71, 65, 60, 55, 50, 45, 40, 38, 36, 34, 32, 30, 29, 28, 27, 26, 25, 24, 23, 22, 21, 20, 19, 18, 17, 16, 15, 14, 13, 12, 11, 10, 9.9F, 9.8F, 9.7F, 9.6F, 9.5F, 9, 8.5F, 8, 7.6F, 7.1F, 6.7F, 6.3F, 6, 5.7F, 5.3F, 5, 4.8F, 4.5F, 4.2F, 4, 3.8F, 3.6F, 3.4F, 3.2F, 3, 2.8F, 2.7F, 2.5F, 2.4F, 2.2F, 2.1F, 2, 1.9F, 1.8F, 1.7F, 1.6F, 1.5F, 1.4F, 1.3F, 1.26F, 1.19F, 1.12F, 1.06F, 1, 0.94F, 0.89F, 0.84F, 0.79F, 0.75F, 0.71F, 0.67F, 0.63F, 0.59F, 0.56F, 0.53F, 0.5F, 0.47F, 0.45F, 0.42F, 0.4F}

        Dim i As Integer
        Dim index As Short = 0
        ' The first bracket that holds daQ wins. For example, daQ 1 first matches at i = 83 (1.06
        ' and 1), which gives index 17 and returns 36.
        For i = 0 To UBound(Q2368) - 1
            If (Q2368(i) >= daQ And Q2368(i + 1) <= daQ) Then
                index = UBound(Q2368) - i
                Exit For
            End If
        Next
        ' If no bracket holds daQ (above 128 or below 0), index stays 0 and 128 is returned.
        rB = Q23(index)
        setDataQ1 = rB
    End Function
    ''' <summary>
    ''' Uses only the first 30 literal entries; entries 30..100 are rebuilt below as a ramp, then
    ''' daQ 0..16 is scaled onto indexes 0..100.
    ''' </summary>
    Public Function setDataQ0(ByVal daQ As Single) As Single
        Dim rB As Single
        Dim Q2368() As Single
        Q2368 = {128, 120, 113, 107, 101, 95, 89, 83, 77, 71, 65, 60, 55, 50, 45, 40, 35, 30, 25, 20, 16, 13, 11, 10, 9.5F, 9.1F, 8.8F, 8.6F, 8.5F, 8.4F, 8.41F, 8.38F, 8.36F, 8.34F, 18, 17, 16, 15, 14, 13.5F, 12.7F, 12, 11.3F, 10.7F, 10.1F, 9.5F, 9, 8.5F, 8, 7.6F, 7.1F, 6.7F, 6.3F, 6, 5.7F, 5.3F, 5, 4.8F, 4.5F, 4.2F, 4, 3.8F, 3.6F, 3.4F, 3.2F, 3, 2.8F, 2.7F, 2.5F, 2.4F, 2.2F, 2.1F, 2, 1.9F, 1.8F, 1.7F, 1.6F, 1.5F, 1.4F, 1.3F, 1.26F, 1.19F, 1.12F, 1.06F, 1, 0.94F, 0.89F, 0.84F, 0.79F, 0.75F, 0.71F, 0.67F, 0.63F, 0.59F, 0.56F, 0.53F, 0.5F, 0.47F, 0.45F, 0.42F, 0.4F}
        Dim i As Integer
        ' Each rebuilt entry is 0.1 below the one before, starting from entry 29 (8.4), so entry
        ' 50 becomes 6.3 and entry 100 becomes about 1.3.
        For i = 30 To 100
            Q2368(i) = Q2368(i - 1) - 0.1  '因为没有定义到这里，所以滤波了;
        Next
        Dim index As Short = 0
        ' For example, daQ 8 gives index 50 and returns 6.3, and daQ 1.6 gives index 10 and
        ' returns 65. The index is rounded by the Short conversion, and daQ much beyond 16
        ' overruns the table.
        index = (100 * daQ / 16)
        rB = Q2368(index)
        setDataQ0 = rB
    End Function

    ''' <summary>
    ''' A linear map from daQ 0.26..1 onto 0.01..0.026. For example, daQ 0.63 gives 0.37*0.016/0.74
    ''' + 0.01 = 0.018; inputs outside that span extrapolate.
    ''' </summary>
    Public Function setDataLowShelfQ(ByVal daQ As Single) As Single
        Dim setQ As Single
        setQ = ((daQ - 0.26) * (0.026 - 0.01)) / (1 - 0.26) + 0.01
        setDataLowShelfQ = setQ
    End Function
    ''' <summary>
    ''' Stretches PtY's offset from baseline poY by (1+daQ). For example, poY 150, PtY 100 and daQ
    ''' 0.2 give 90.
    ''' </summary>
    Public Function setHLpYLeft(ByVal PtY As Single, ByVal daQ As Single) As Single
        setHLpYLeft = poY + (PtY - poY) * (1 + daQ)
    End Function
    ''' <summary>
    ''' The mirror of setHLpYLeft: it shrinks the offset by (1-daQ), so the same example gives 110.
    ''' </summary>
    Public Function setHLpYRight(ByVal PtY As Single, ByVal daQ As Single) As Single
        setHLpYRight = poY + (PtY - poY) * (1 - daQ)
    End Function
    ''' <summary>
    ''' Moves PmainY by however far the point went from PmainTempY to PtY. For example, 100, 120 and
    ''' 110 give 90.
    ''' </summary>
    Public Function setPMainY(ByVal PmainY As Single, ByVal PmainTempY As Single, ByVal PtY As Single) As Single
        setPMainY = PmainY - (PmainTempY - PtY)
    End Function
    ''' <summary>
    ''' The inverse of setDataFc: it finds which 69/40/28/22/18/16/13/12/10 px step pX falls in and
    ''' interpolates hertz inside it.
    ''' </summary>
    Public Function getDataFc(ByVal pX As Single) As Single
        Dim rB As Decimal
        Dim pXX As Single = pX
        If (pXX >= 0 And pXX <= 69) Then
            rB = 10 + (10 * pXX / 69)
        ElseIf (pXX > 69 And pXX <= 109) Then
            rB = 20 + (10 * (pXX - 69) / 40)
        ElseIf (pXX > 109 And pXX <= 137) Then
            rB = 30 + (10 * (pXX - 69 - 40) / 28)
        ElseIf (pXX > 137 And pXX <= 159) Then
            rB = 40 + (10 * (pXX - 69 - 40 - 28) / 22)
        ElseIf (pXX > 159 And pXX <= 177) Then
            rB = 50 + (10 * (pXX - 69 - 40 - 28 - 22) / 18)
        ElseIf (pXX > 177 And pXX <= 193) Then
            rB = 60 + (10 * (pXX - 69 - 40 - 28 - 22 - 18) / 16)
        ElseIf (pXX > 193 And pXX <= 206) Then
            rB = 70 + (10 * (pXX - 69 - 40 - 28 - 22 - 18 - 16) / 13)
        ElseIf (pXX > 206 And pXX <= 218) Then
            rB = 80 + (10 * (pXX - 69 - 40 - 28 - 22 - 18 - 16 - 13) / 12)
        ElseIf (pXX > 218 And pXX <= 228) Then
            rB = 90 + (10 * (pXX - 69 - 40 - 28 - 22 - 18 - 16 - 13 - 12) / 10)
        ElseIf (pXX > 228 And pXX <= 297) Then
            ' From 100 Hz the same step widths repeat with ten times the hertz per pixel. For
            ' example, pX 400 falls in 387..405 and gives 500 + 100*13/18 ≈ 572.2.
            rB = 100 + 100 * (pXX - 228) / 69
        ElseIf (pXX > 297 And pXX <= 337) Then
            rB = 200 + 100 * (pXX - 228 - 69) / 40
        ElseIf (pXX > 337 And pXX <= 365) Then
            rB = 300 + 100 * (pXX - 228 - 69 - 40) / 28
        ElseIf (pXX > 365 And pXX <= 387) Then
            rB = 400 + 100 * (pXX - 228 - 69 - 40 - 28) / 22
        ElseIf (pXX > 387 And pXX <= 405) Then
            rB = 500 + 100 * (pXX - 228 - 69 - 40 - 28 - 22) / 18
        ElseIf (pXX > 405 And pXX <= 421) Then
            rB = 600 + 100 * (pXX - 228 - 69 - 40 - 28 - 22 - 18) / 16
        ElseIf (pXX > 421 And pXX <= 434) Then
            rB = 700 + 100 * (pXX - 228 - 69 - 40 - 28 - 22 - 18 - 16) / 13
        ElseIf (pXX > 434 And pXX <= 446) Then
            rB = 800 + 100 * (pXX - 228 - 69 - 40 - 28 - 22 - 18 - 16 - 13) / 12
        ElseIf (pXX > 446 And pXX <= 456) Then
            rB = 900 + 100 * (pXX - 228 - 69 - 40 - 28 - 22 - 18 - 16 - 13 - 12) / 10
        ElseIf (pXX > 456 And pXX <= 525) Then
            rB = 1000 + 1000 * (pXX - 228 - 228) / 69
        ElseIf (pXX > 525 And pXX <= 565) Then
            rB = 2000 + 1000 * (pXX - 228 - 228 - 69) / 40
        ElseIf (pXX > 565 And pXX <= 593) Then
            rB = 3000 + 1000 * (pXX - 228 - 228 - 69 - 40) / 28
        ElseIf (pXX > 593 And pXX <= 615) Then
            rB = 4000 + 1000 * (pXX - 228 - 228 - 69 - 40 - 28) / 22
        ElseIf (pXX > 615 And pXX <= 633) Then
            rB = 5000 + 1000 * (pXX - 228 - 228 - 69 - 40 - 28 - 22) / 18
        ElseIf (pXX > 633 And pXX <= 649) Then
            rB = 6000 + 1000 * (pXX - 228 - 228 - 69 - 40 - 28 - 22 - 18) / 16
        ElseIf (pXX > 649 And pXX <= 662) Then
            rB = 7000 + 1000 * (pXX - 228 - 228 - 69 - 40 - 28 - 22 - 18 - 16) / 13
        ElseIf (pXX > 662 And pXX <= 674) Then
            rB = 8000 + 1000 * (pXX - 228 - 228 - 69 - 40 - 28 - 22 - 18 - 16 - 13) / 12
        ElseIf (pXX > 674 And pXX <= 684) Then
            rB = 9000 + 1000 * (pXX - 228 - 228 - 69 - 40 - 28 - 22 - 18 - 16 - 13 - 12) / 10
        ElseIf (pXX > 684 And pXX <= 753) Then
            rB = 10000 + 10000 * (pXX - 228 - 228 - 228) / 69
        ElseIf (pXX > 753 And pXX <= 793) Then
            rB = 20000 + 10000 * (pXX - 228 - 228 - 228 - 69) / 40
        End If
        ' A pX below 0 or above 793 matches no branch, and the Decimal default 0 is returned.
        getDataFc = rB
    End Function

End Class
