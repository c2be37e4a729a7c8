' Runs the parametric EQ panel: initPeq maps the designer controls into per-band arrays indexed 0
' to 15, sets their ranges and defaults, sizes the curve point buffers from the picture box width
' and attaches shared event handlers. selectPeq loads one stored channel from the OutPeq* tables
' by resetting everything with PeqReset, then writing each band through initEqData, then the
' high-pass, low-pass and limiter values for channels 4 and up, and finally applying per-channel
' frequency ranges, bypass state and TimerSendStart. PeqEqN is the shared "current band" slot that
' every loader sets before drawing, and Peqsw is held at 0 during bulk writes and set back to 1
' before the final redraw.
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Backing bitmap for the curve picture box; every drawing through PeqG lands in this image.
    ''' </summary>
    Dim PeqbgImage As Bitmap
    Dim PeqG As Graphics
    ''' <summary>
    ''' Curve points, PeqN + 1 of them; X advances by 1/Peqz per point and Y starts on the centre
    ''' line.
    ''' </summary>
    Dim PeqPmain() As PointF
    ''' <summary>
    ''' Set to 0 while controls are being filled in bulk and to 1 once loading is finished.
    ''' </summary>
    Dim Peqsw As Short
    Dim PeqBtResetAllPeq, PeqBtBypass As Button

    ''' <summary>
    ''' Must run before PeqReset or selectPeq, because it creates PeqPmain, PeqPmainTemp and PeqG
    ''' and stores poY and H, which those methods reuse.
    ''' </summary>
    Private Sub initPeq()
        TabPagePeqPictureBox = PictureBox18
        PeqBtResetAllPeq = Button105
        PeqBtBypass = Button104
        PeqEqDataHPFc = NumericUpDown135
        PeqEqDataLPFc = NumericUpDown134
        PeqEqDataHPFilter = ComboBox5
        PeqEqDataLPFilter = ComboBox6
        Peqsw = 0
        PeqEqMouseDownLR = 0
        Peqbypass = 0
        ' w and h are the last pixel indexes, not the sizes; for a 401 x 201 client area w = 400,
        ' h = 200 and the flat line sits at Y = 100.
        Dim w As Integer = TabPagePeqPictureBox.ClientSize.Width - 1
        Dim h As Integer = TabPagePeqPictureBox.ClientSize.Height - 1
        zDebug("W=" & w & " H=" & h)
        Dim PoInit As PointF
        PoInit.X = 0
        PoInit.Y = h / 2
        poY = PoInit.Y
        Me.H = h
        ' ReDim uses an inclusive upper bound, so each buffer gets PeqN + 1 points, which the loop
        ' below fills from 0 to PeqN.
        PeqN = w * Peqz
        ReDim PeqPmain(PeqN), PeqPmainTemp(PeqN)
        Dim x As Single = 0
        Dim i As Integer
        Dim y As Integer
        For i = 0 To PeqN
            ' x is incremented before it is stored, so the first point is at 1/Peqz rather than 0
            ' and the last at (w*Peqz + 1)/Peqz = w + 1/Peqz.
            x = x + 1 / Peqz
            PeqPmain(i).X = x
            PeqPmain(i).Y = PoInit.Y
            ' The temp buffer starts as an exact copy of the flat curve.
            PeqPmainTemp(i) = PeqPmain(i)
        Next

        ' The bitmap uses the full control Width and Height, while the point grid above uses the
        ' client size minus one.
        PeqbgImage = New Bitmap(TabPagePeqPictureBox.Width, TabPagePeqPictureBox.Height)
        PeqG = Graphics.FromImage(PeqbgImage)
        PeqG.SmoothingMode = SmoothingMode.HighQuality
        TabPagePeqPictureBox.Image = PeqbgImage

        ' The designer control numbers are not in band order; the array index is the band number
        ' used by every method below.
        PeqEqCheckBox(0) = CheckBox90
        PeqEqCheckBox(1) = CheckBox89
        PeqEqCheckBox(2) = CheckBox88
        PeqEqCheckBox(3) = CheckBox87
        PeqEqCheckBox(4) = CheckBox86
        PeqEqCheckBox(5) = CheckBox85
        PeqEqCheckBox(6) = CheckBox84
        PeqEqCheckBox(7) = CheckBox83
        PeqEqCheckBox(8) = CheckBox82
        PeqEqCheckBox(9) = CheckBox81
        PeqEqCheckBox(10) = CheckBox2
        PeqEqCheckBox(11) = CheckBox4
        PeqEqCheckBox(12) = CheckBox6
        PeqEqCheckBox(13) = CheckBox8
        PeqEqCheckBox(14) = CheckBox10
        PeqEqCheckBox(15) = CheckBox13

        PeqEqDataFc(0) = NumericUpDown129
        PeqEqDataFc(1) = NumericUpDown131
        PeqEqDataFc(2) = NumericUpDown126
        PeqEqDataFc(3) = NumericUpDown123
        PeqEqDataFc(4) = NumericUpDown120
        PeqEqDataFc(5) = NumericUpDown115
        PeqEqDataFc(6) = NumericUpDown117
        PeqEqDataFc(7) = NumericUpDown112
        PeqEqDataFc(8) = NumericUpDown109
        PeqEqDataFc(9) = NumericUpDown106
        PeqEqDataFc(10) = NumericUpDown3
        PeqEqDataFc(11) = NumericUpDown6
        PeqEqDataFc(12) = NumericUpDown9
        PeqEqDataFc(13) = NumericUpDown12
        PeqEqDataFc(14) = NumericUpDown15
        PeqEqDataFc(15) = NumericUpDown18

        PeqEqDataQ(0) = NumericUpDown127
        PeqEqDataQ(1) = NumericUpDown130
        PeqEqDataQ(2) = NumericUpDown125
        PeqEqDataQ(3) = NumericUpDown122
        PeqEqDataQ(4) = NumericUpDown119
        PeqEqDataQ(5) = NumericUpDown113
        PeqEqDataQ(6) = NumericUpDown116
        PeqEqDataQ(7) = NumericUpDown111
        PeqEqDataQ(8) = NumericUpDown108
        PeqEqDataQ(9) = NumericUpDown105
        PeqEqDataQ(10) = NumericUpDown2
        PeqEqDataQ(11) = NumericUpDown5
        PeqEqDataQ(12) = NumericUpDown8
        PeqEqDataQ(13) = NumericUpDown11
        PeqEqDataQ(14) = NumericUpDown14
        PeqEqDataQ(15) = NumericUpDown17

        PeqEqDataGain(0) = NumericUpDown132
        PeqEqDataGain(1) = NumericUpDown128
        PeqEqDataGain(2) = NumericUpDown124
        PeqEqDataGain(3) = NumericUpDown121
        PeqEqDataGain(4) = NumericUpDown118
        PeqEqDataGain(5) = NumericUpDown133
        PeqEqDataGain(6) = NumericUpDown114
        PeqEqDataGain(7) = NumericUpDown110
        PeqEqDataGain(8) = NumericUpDown107
        PeqEqDataGain(9) = NumericUpDown104
        PeqEqDataGain(10) = NumericUpDown1
        PeqEqDataGain(11) = NumericUpDown4
        PeqEqDataGain(12) = NumericUpDown7
        PeqEqDataGain(13) = NumericUpDown10
        PeqEqDataGain(14) = NumericUpDown13
        PeqEqDataGain(15) = NumericUpDown16

        PeqEqType(0) = ComboBox1
        PeqEqType(1) = ComboBox2
        PeqEqType(2) = ComboBox3
        PeqEqType(3) = ComboBox4
        PeqEqType(4) = ComboBox7
        PeqEqType(5) = ComboBox8
        PeqEqType(6) = ComboBox9
        PeqEqType(7) = ComboBox10
        PeqEqType(8) = ComboBox11
        PeqEqType(9) = ComboBox12
        PeqEqType(10) = ComboBox13
        PeqEqType(11) = ComboBox14
        PeqEqType(12) = ComboBox15
        PeqEqType(13) = ComboBox16
        PeqEqType(14) = ComboBox17
        PeqEqType(15) = ComboBox18

        ' When a band's PingZhi box is checked, initEqData hands gain 0 to PeqsetEqPxyTemp instead
        ' of the gain control's value.
        PeqEqPingZhiCheck(0) = CheckBox80
        PeqEqPingZhiCheck(1) = CheckBox79
        PeqEqPingZhiCheck(2) = CheckBox78
        PeqEqPingZhiCheck(3) = CheckBox77
        PeqEqPingZhiCheck(4) = CheckBox76
        PeqEqPingZhiCheck(5) = CheckBox75
        PeqEqPingZhiCheck(6) = CheckBox74
        PeqEqPingZhiCheck(7) = CheckBox73
        PeqEqPingZhiCheck(8) = CheckBox72
        PeqEqPingZhiCheck(9) = CheckBox11
        PeqEqPingZhiCheck(10) = CheckBox1
        PeqEqPingZhiCheck(11) = CheckBox3
        PeqEqPingZhiCheck(12) = CheckBox5
        PeqEqPingZhiCheck(13) = CheckBox7
        PeqEqPingZhiCheck(14) = CheckBox9
        PeqEqPingZhiCheck(15) = CheckBox12

        ' Frequency limits in Hz used for every band and for both pass filters.
        Dim minF As Integer = 20
        Dim maxF As Integer = 20000
        For y = 0 To UBound(PeqEqP)
            PeqEqDataFc(y).Minimum = minF
            PeqEqDataFc(y).Maximum = maxF
            ' Default centres are spread evenly in setDataFc space: the span is cut into
            ' UBound(PeqEqP) + 2 steps and band y takes step y + 1, so no band sits on an
            ' endpoint. With UBound 15 there are 17 steps, band 0 lands at 1/17 of the span and
            ' band 15 at 16/17, then getDataFc maps the result back to Hz.
            PeqEqDataFc(y).Value = getDataFc(setDataFc(minF) + (setDataFc(maxF) - setDataFc(minF)) / (UBound(PeqEqP) + 2) * (y + 1))
            ' Index 0 survives the item removals below, so this selection stays valid.
            PeqEqType(y).SelectedIndex = 0
        Next
        PeqEqDataHPFc.Minimum = minF
        PeqEqDataHPFc.Maximum = maxF
        ' High-pass at the minimum and low-pass at the maximum give the widest pass band.
        PeqEqDataHPFc.Value = minF
        PeqEqDataLPFc.Minimum = minF
        PeqEqDataLPFc.Maximum = maxF
        PeqEqDataLPFc.Value = maxF

        For y = 0 To UBound(PeqEqP)
            ' Same Q range and default as type 0 in setPeqEqDataQMaxMin, which matches the type
            ' index 0 chosen above.
            PeqEqDataQ(y).Minimum = 0.1
            PeqEqDataQ(y).Maximum = 16
            PeqEqDataQ(y).DecimalPlaces = 1
            PeqEqDataQ(y).Increment = 0.1
            PeqEqDataQ(y).Value = 1.5
            PeqEqDataGain(y).Minimum = -15
            PeqEqDataGain(y).Maximum = 15
            ' Items are removed from the highest index down so each removal does not shift the
            ' ones still to go; only indexes 0 to 2 remain, the same cases setPeqEqDataQMaxMin
            ' handles. Each combo needs at least eight items, or RemoveAt throws.
            PeqEqType(y).Items.RemoveAt(7)
            PeqEqType(y).Items.RemoveAt(6)
            PeqEqType(y).Items.RemoveAt(5)
            PeqEqType(y).Items.RemoveAt(4)
            PeqEqType(y).Items.RemoveAt(3)

            ' The enable box, frequency and Q all feed one shared handler, while gain has its own
            ' ValueChanged handler.
            AddHandler PeqEqCheckBox(y).CheckedChanged, AddressOf PeqEqCheckBox_CheckedChanged
            AddHandler PeqEqDataFc(y).ValueChanged, AddressOf PeqEqCheckBox_CheckedChanged
            AddHandler PeqEqDataQ(y).ValueChanged, AddressOf PeqEqCheckBox_CheckedChanged
            AddHandler PeqEqDataFc(y).MouseWheel, AddressOf PeqEqDataFc_MouseWheel
            AddHandler PeqEqDataQ(y).MouseWheel, AddressOf PeqEqDataFc_MouseWheel
            AddHandler PeqEqDataGain(y).MouseWheel, AddressOf PeqEqDataFc_MouseWheel
            AddHandler PeqEqDataGain(y).ValueChanged, AddressOf PeqEqDataGain_ValueChanged
            AddHandler PeqEqCheckBox(y).GotFocus, AddressOf PeqEqDataFc_GotFocus
            AddHandler PeqEqDataFc(y).GotFocus, AddressOf PeqEqDataFc_GotFocus
            AddHandler PeqEqDataQ(y).GotFocus, AddressOf PeqEqDataFc_GotFocus
            AddHandler PeqEqDataGain(y).GotFocus, AddressOf PeqEqDataFc_GotFocus

            AddHandler PeqEqPingZhiCheck(y).CheckedChanged, AddressOf PeqEqPingZhiCheck_CheckedChanged
            AddHandler PeqEqType(y).SelectedIndexChanged, AddressOf PeqEqType_SelectedIndexChanged
            AddHandler PeqEqType(y).GotFocus, AddressOf PeqEqDataFc_GotFocus
        Next

        AddHandler TabPagePeqPictureBox.MouseDown, AddressOf TabPagePeqPictureBox_MouseDown
        AddHandler TabPagePeqPictureBox.MouseUp, AddressOf TabPagePeqPictureBox_MouseUp
        AddHandler TabPagePeqPictureBox.MouseMove, AddressOf TabPagePeqPictureBox_MouseMove
        AddHandler PeqBtResetAllPeq.Click, AddressOf PeqBtResetAllPeq_Click
        AddHandler PeqBtBypass.Click, AddressOf PeqBtBypass_Click

        ' Both cutoff values and both filter-type combos are routed to one handler.
        AddHandler PeqEqDataHPFc.ValueChanged, AddressOf PeqEqDataFc_ValueChanged
        AddHandler PeqEqDataLPFc.ValueChanged, AddressOf PeqEqDataFc_ValueChanged
        AddHandler PeqEqDataHPFc.GotFocus, AddressOf PeqEqDataFc_GotFocus
        AddHandler PeqEqDataLPFc.GotFocus, AddressOf PeqEqDataFc_GotFocus
        AddHandler PeqEqDataHPFilter.SelectedIndexChanged, AddressOf PeqEqDataFc_ValueChanged
        AddHandler PeqEqDataLPFilter.SelectedIndexChanged, AddressOf PeqEqDataFc_ValueChanged
        AddHandler PeqEqDataHPFilter.GotFocus, AddressOf PeqEqDataFc_GotFocus
        AddHandler PeqEqDataLPFilter.GotFocus, AddressOf PeqEqDataFc_GotFocus

        AddHandler PeqEqDataHPFc.MouseWheel, AddressOf PeqEqDataFc_MouseWheel
        AddHandler PeqEqDataLPFc.MouseWheel, AddressOf PeqEqDataFc_MouseWheel
        AddHandler PeqEqDataHPFilter.MouseWheel, AddressOf PeqEqDataFc_MouseWheel
        AddHandler PeqEqDataLPFilter.MouseWheel, AddressOf PeqEqDataFc_MouseWheel
        ' Selects the first entry of each filter list by matching its text.
        PeqEqDataHPFilter.Text = PeqEqDataHPFilter.Items(0)
        PeqEqDataLPFilter.Text = PeqEqDataLPFilter.Items(0)
        ' The curve is drawn only once every control holds its final value, with Peqsw set back to
        ' 1 just before the draw.
        PeqInitEqPxy()
        Peqsw = 1
        PeqEqN = 0
        Peqdraw(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, PeqEqDataGain(PeqEqN).Value, PeqEqType(PeqEqN).SelectedIndex, True)
    End Sub
    ''' <summary>
    ''' Type 0 gets a wide Q range (0.1 to 16, default 1.5), types 1 and 2 a narrow one (0.01 to 2,
    ''' default 0.71), and any other type leaves the range and value alone. Each call overwrites the
    ''' band's Q with the default, so a type change discards the previous Q.
    ''' </summary>
    Private Sub setPeqEqDataQMaxMin(EqNum As Short, TypeNum As Short)
        Select Case TypeNum
            Case 0
                PeqEqDataQ(EqNum).Minimum = 0.1
                PeqEqDataQ(EqNum).Maximum = 16
                PeqEqDataQ(EqNum).DecimalPlaces = 1
                PeqEqDataQ(EqNum).Increment = 0.1
                PeqEqDataQ(EqNum).Value = 1.5
            Case 1, 2
                PeqEqDataQ(EqNum).Minimum = 0.01
                PeqEqDataQ(EqNum).Maximum = 2
                PeqEqDataQ(EqNum).DecimalPlaces = 2
                PeqEqDataQ(EqNum).Increment = 0.01
                PeqEqDataQ(EqNum).Value = 0.71
        End Select
    End Sub
    ''' <summary>
    ''' Finds which band's combo raised the event by comparing hash codes against each PeqEqType
    ''' entry; if none matches, PeqEqN keeps its previous value. The loop does not stop early, so
    ''' the last match wins.
    ''' </summary>
    Private Sub PeqEqType_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        For defI = 0 To UBound(PeqEqP)
            If sender.GetHashCode = PeqEqType(defI).GetHashCode Then
                PeqEqN = defI
            End If
        Next defI
        ' Applies the new type's Q range and default to that band, then redraws.
        setPeqEqDataQMaxMin(PeqEqN, PeqEqType(PeqEqN).SelectedIndex)
        PeqDrawUpdate()
    End Sub
    ''' <summary>
    ''' Uses poY from initPeq to flatten both point buffers, then returns every band to its default
    ''' frequency, gain 0, PingZhi off, type 0 and type-0 Q.
    ''' </summary>
    Private Sub PeqReset(index As Int16)
        Peqsw = 0
        Dim x As Single = 0
        Dim i As Integer
        For i = 0 To PeqN
            x = x + 1 / Peqz
            PeqPmain(i).X = x
            PeqPmain(i).Y = poY
            PeqPmainTemp(i) = PeqPmain(i)
        Next
        For y = 0 To UBound(PeqEqP)
            PeqEqDataFc(y).Minimum = 20
            PeqEqDataFc(y).Maximum = 20000
            ' Same even spread as in initPeq, computed from the limits set on the two lines above.
            PeqEqDataFc(y).Value = getDataFc(setDataFc(PeqEqDataFc(y).Minimum) + (setDataFc(PeqEqDataFc(y).Maximum) - setDataFc(PeqEqDataFc(y).Minimum)) / (UBound(PeqEqP) + 2) * (y + 1))
            PeqEqPingZhiCheck(y).Checked = False
            PeqEqDataGain(y).Value = 0
            PeqEqType(y).SelectedIndex = 0
            ' Called directly because setting SelectedIndex to a value it already has raises no
            ' SelectedIndexChanged, so the handler would not reset Q.
            setPeqEqDataQMaxMin(y, PeqEqType(y).SelectedIndex)
        Next
        ' Ranges are widened before the values are written, so 20 and 20000 are accepted even
        ' after selectPeq has narrowed them for another channel.
        PeqEqDataHPFc.Minimum = 20
        PeqEqDataHPFc.Maximum = 20000
        PeqEqDataLPFc.Minimum = 20
        PeqEqDataLPFc.Maximum = 20000
        PeqEqDataHPFc.Value = 20
        PeqEqDataHPFilter.Text = PeqEqDataHPFilter.Items(0)
        PeqEqDataLPFc.Value = 20000
        PeqEqDataLPFilter.Text = PeqEqDataLPFilter.Items(0)

        PeqInitEqPxy()
        Peqsw = 1
        PeqEqN = 0
        Peqdraw(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, PeqEqDataGain(PeqEqN).Value, PeqEqType(PeqEqN).SelectedIndex, True)
    End Sub
    ''' <summary>
    ''' Loads channel index into the panel. Channels 0 to 3 show only the bands and hide the
    ''' pass-filter and limiter groups; channels 4 and up also load high-pass, low-pass and limiter
    ''' settings.
    ''' </summary>
    Private Sub selectPeq(index As Int16)
        selectPeqChInitFlag = True
        PeqReset(index)
        ' Band 15 is hidden for channels below 4 only when TestMode is 0; in test mode its
        ' visibility is left as it was.
        If index < 4 Then
            If TestMode = 0 Then
                Label14.Visible = False
                PeqEqCheckBox(15).Visible = False
                PeqEqDataFc(15).Visible = False
                PeqEqDataQ(15).Visible = False
                PeqEqDataGain(15).Visible = False
                PeqEqType(15).Visible = False
                PeqEqPingZhiCheck(15).Visible = False
            End If
            GroupBoxHLP.Visible = False
            GroupLimiter.Visible = False
        Else
            Label14.Visible = True
            PeqEqCheckBox(15).Visible = True
            PeqEqDataFc(15).Visible = True
            PeqEqDataQ(15).Visible = True
            PeqEqDataGain(15).Visible = True
            PeqEqType(15).Visible = True
            PeqEqPingZhiCheck(15).Visible = True
            GroupBoxHLP.Visible = True
            GroupLimiter.Visible = True
        End If
        For y = 0 To UBound(PeqEqP)
            ' The stored frequency is written before the ranges below are applied. It must fit the
            ' 20 to 20000 range left by PeqReset or the control throws. If a narrower range is
            ' applied afterwards, NumericUpDown clamps the value: 500 Hz on channel 5 becomes 1000
            ' Hz when BtDevice(1) is unchecked.
            initEqData(y, OutPeqCheckBox(index, y), OutPeqDataFc(index, y), OutPeqDataQ(index, y), OutPeqDataGain(index, y), OutPeqEqType(index, y), OutPeqDataPingZhi(index, y))
            If TestMode = 0 Then
                If TestModeForYongHu = 0 Then
                    ' Frequency limits per channel: 0 to 4 use 20 to 20000, 5 uses 800 or 1000 up
                    ' to 20000, 6 uses 200 to 3000, and 7 uses 20 to 2000 or 20 to 800, depending
                    ' on BtDevice(1). Higher channels keep the range set by PeqReset.
                    If index < 5 Then
                        PeqEqDataFc(y).Minimum = 20
                        PeqEqDataFc(y).Maximum = 20000
                    ElseIf index = 5 Then
                        If BtDevice(1).Checked Then
                            PeqEqDataFc(y).Minimum = 800
                            PeqEqDataFc(y).Maximum = 20000
                        Else
                            PeqEqDataFc(y).Minimum = 1000
                            PeqEqDataFc(y).Maximum = 20000
                        End If
                    ElseIf index = 6 Then
                        PeqEqDataFc(y).Minimum = 200
                        PeqEqDataFc(y).Maximum = 3000
                    ElseIf index = 7 Then
                        If BtDevice(1).Checked Then
                            PeqEqDataFc(y).Minimum = 20
                            PeqEqDataFc(y).Maximum = 2000
                        Else
                            PeqEqDataFc(y).Minimum = 20
                            PeqEqDataFc(y).Maximum = 800
                        End If
                    End If
                Else
                    PeqEqDataFc(y).Minimum = 20
                    PeqEqDataFc(y).Maximum = 20000
                End If
            Else
                PeqEqDataFc(y).Minimum = 20
                PeqEqDataFc(y).Maximum = 20000
            End If
        Next
        ' The empty branch means channels 0 to 3 skip all pass-filter and limiter loading.
        If index < 4 Then
        Else
            ' The high-pass and low-pass filters use the two slots after the last band as their
            ' PeqEqN, which is why initBypassData tests PeqEqN against UBound(PeqEqP) + 1.
            initHFData(UBound(PeqEqP) + 1, OutPeqDataHPFc(index), OutPeqDataHPFilterNum(index))
            initLFData(UBound(PeqEqP) + 2, OutPeqDataLPFc(index), OutPeqDataLPFilterNum(index))
            initLimiterValue(index)
            ' With TestMode nonzero, none of the visibility or range changes below run, and the
            ' cutoff controls keep whatever ranges they already had.
            If TestMode = 0 Then
                If index = 4 Then
                    PeqEqDataHPFilter.Visible = True
                    PeqEqDataLPFilter.Visible = True
                    PeqEqDataHPFc.Minimum = 20
                    PeqEqDataHPFc.Maximum = 20000
                    PeqEqDataLPFc.Minimum = 20
                    PeqEqDataLPFc.Maximum = 20000
                End If
                If index = 5 Then
                    If BtDevice(1).Checked Then
                        PeqEqDataHPFc.Minimum = 800
                        PeqEqDataHPFc.Maximum = 20000
                        PeqEqDataLPFc.Minimum = 800
                        PeqEqDataLPFc.Maximum = 20000
                    Else
                        PeqEqDataHPFc.Minimum = 1000
                        PeqEqDataHPFc.Maximum = 20000
                        PeqEqDataLPFc.Minimum = 1000
                        PeqEqDataLPFc.Maximum = 20000
                    End If
                    ' A nonzero TestModeForYongHu shows both filters and restores 20 to 20000,
                    ' overriding the device-specific limits set just above.
                    If TestModeForYongHu = 0 Then
                        PeqEqDataHPFilter.Visible = False
                        PeqEqDataLPFilter.Visible = True
                    Else
                        PeqEqDataHPFilter.Visible = True
                        PeqEqDataLPFilter.Visible = True
                        PeqEqDataHPFc.Minimum = 20
                        PeqEqDataHPFc.Maximum = 20000
                        PeqEqDataLPFc.Minimum = 20
                        PeqEqDataLPFc.Maximum = 20000
                    End If
                End If
                If index = 6 Then
                    PeqEqDataHPFc.Minimum = 200
                    PeqEqDataHPFc.Maximum = 3000
                    PeqEqDataLPFc.Minimum = 200
                    PeqEqDataLPFc.Maximum = 3000
                    If TestModeForYongHu = 0 Then
                        PeqEqDataHPFilter.Visible = False
                        PeqEqDataLPFilter.Visible = False
                    Else
                        PeqEqDataHPFilter.Visible = True
                        PeqEqDataLPFilter.Visible = True
                        PeqEqDataHPFc.Minimum = 20
                        PeqEqDataHPFc.Maximum = 20000
                        PeqEqDataLPFc.Minimum = 20
                        PeqEqDataLPFc.Maximum = 20000
                    End If
                End If
                If index = 7 Then
                    If BtDevice(1).Checked Then
                        PeqEqDataHPFc.Minimum = 20
                        PeqEqDataHPFc.Maximum = 2000
                        PeqEqDataLPFc.Minimum = 20
                        PeqEqDataLPFc.Maximum = 2000
                    Else
                        PeqEqDataHPFc.Minimum = 20
                        PeqEqDataHPFc.Maximum = 800
                        PeqEqDataLPFc.Minimum = 20
                        PeqEqDataLPFc.Maximum = 800
                    End If
                    If TestModeForYongHu = 0 Then
                        PeqEqDataHPFilter.Visible = True
                        PeqEqDataLPFilter.Visible = False
                    Else
                        PeqEqDataHPFilter.Visible = True
                        PeqEqDataLPFilter.Visible = True
                        PeqEqDataHPFc.Minimum = 20
                        PeqEqDataHPFc.Maximum = 20000
                        PeqEqDataLPFc.Minimum = 20
                        PeqEqDataLPFc.Maximum = 20000
                    End If
                End If
            End If
        End If
        ' By this point PeqEqN is the low-pass slot for channels 4 and up, or the last band for
        ' lower channels, and that slot is what initBypassData redraws.
        initBypassData(OutPeqBypass(index))
        ' Runs only after every control holds the new channel's values.
        TimerSendStart(0)
    End Sub
    ''' <summary>
    ''' Stores the bypass state and redraws the current slot, passing the band's own values for a
    ''' band slot and zeros for a pass-filter slot.
    ''' </summary>
    Private Sub initBypassData(bypassV As Int16)
        Peqbypass = bypassV
        If PeqEqN < UBound(PeqEqP) + 1 Then
            Peqdraw(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, PeqEqDataGain(PeqEqN).Value, PeqEqType(PeqEqN).SelectedIndex, True)
        Else
            Peqdraw(PeqEqN, 0, 0, 0, 0, True)

        End If

    End Sub

    ''' <summary>
    ''' Type is set before Q so that setPeqEqDataQMaxMin installs the matching Q range before the
    ''' stored Q is written. PeqsetEqPxyTemp gets 0 as gain when the PingZhi box is checked,
    ''' otherwise the gain control's value at that moment.
    ''' </summary>
    Private Sub initEqData(eqNum As Int16, daCheck As Boolean, daFc As Single, daQ As Single, daGain As Single, daType As Int16, daPingZhi As Boolean)
        PeqEqN = eqNum
        Peqsw = 0
        ' This can raise PeqEqType_SelectedIndexChanged, which resolves the same band from the
        ' sender; the explicit range call that follows covers the case where the index did not
        ' change.
        PeqEqType(PeqEqN).SelectedIndex = daType
        setPeqEqDataQMaxMin(PeqEqN, daType)
        PeqEqCheckBox(PeqEqN).Checked = daCheck
        PeqEqDataFc(PeqEqN).Value = daFc
        PeqEqDataQ(PeqEqN).Value = daQ
        PeqEqPingZhiCheck(PeqEqN).Checked = daPingZhi
        If PeqEqPingZhiCheck(PeqEqN).Checked Then
            PeqsetEqPxyTemp(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, 0, PeqEqType(PeqEqN).SelectedIndex)
        Else
            PeqsetEqPxyTemp(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, PeqEqDataGain(PeqEqN).Value, PeqEqType(PeqEqN).SelectedIndex)
        End If
        PeqEqDataGain(PeqEqN).Value = daGain
        Peqsw = 1
        Peqdraw(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, PeqEqDataGain(PeqEqN).Value, PeqEqType(PeqEqN).SelectedIndex, False)
    End Sub
    ''' <summary>
    ''' The slot's temp curve is set from all-zero parameters before the cutoff and filter type are
    ''' written, then the slot is drawn.
    ''' </summary>
    Private Sub initHFData(eqNum As Int16, daHFc As Single, daHFilter As Int16)
        PeqEqN = eqNum
        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
        PeqEqDataHPFc.Value = daHFc
        PeqEqDataHPFilter.SelectedIndex = daHFilter
        Peqdraw(PeqEqN, 0, 0, 0, 0, False)
    End Sub
    ''' <summary>
    ''' Same sequence as initHFData, applied to the low-pass cutoff and filter type.
    ''' </summary>
    Private Sub initLFData(eqNum As Int16, daLFc As Single, daLFilter As Int16)
        PeqEqN = eqNum
        PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
        PeqEqDataLPFc.Value = daLFc
        PeqEqDataLPFilter.SelectedIndex = daLFilter
        Peqdraw(PeqEqN, 0, 0, 0, 0, False)
    End Sub
    ''' <summary>
    ''' Copies the channel's three limiter values into their controls; each value must lie within
    ''' its control's range, or NumericUpDown throws.
    ''' </summary>
    Private Sub initLimiterValue(PeqCh As Int16)
        NumericUpDown50.Value = LimiterThresholdValue(PeqCh)
        NumericUpDown51.Value = LimiterAttackTimeValue(PeqCh)
        NumericUpDown52.Value = LimiterReleaseValue(PeqCh)
    End Sub

End Class
