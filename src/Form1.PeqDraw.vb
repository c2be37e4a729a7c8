' Redraws the parametric EQ graph on the shared PeqG surface for one selected filter: a band, the
' high-pass or the low-pass. One call paints the shaded background, the log-spaced frequency grid
' and the bypass state, then builds that filter's curve. It folds the curve into the combined
' curve PeqPmain through setPMainY, draws the result, and then draws the band, HP and LP handles
' with their labels. setPMainY is given the value PeqPmainTemp held from the previous computation
' before that value is overwritten, so the shared arrays carry state from one call to the next.
' Handle positions in PeqEqP, PeqHpP and PeqLpP are set in the curve section before the handle
' section reads them.
Option Explicit On


Partial Public Class Form1
    Inherits Form

#Region "Peq Draw"
    '2321----------------------------------------------------------------------------------------------------------
    Private Sub Peqdraw(ByVal eqNum As Short, ByVal daFc As Single, ByVal daQ As Single, ByVal daGain As Single, ByVal daType As Short, ByVal FillCurve As Boolean)

        ' Nothing at all is drawn, not even the background or grid, unless Peqsw is exactly 1.
        If Peqsw <> 1 Then Exit Sub

        ' One pixel is taken off the client size so the border rectangle drawn later at width PeqW
        ' and height PeqH stays inside the visible area.
        Dim PeqW, PeqH As Single
        PeqW = TabPagePeqPictureBox.ClientSize.Width - 1
        PeqH = TabPagePeqPictureBox.ClientSize.Height - 1

        Dim PeqO As New PointF
        ' The origin sits at the left edge, halfway down, and this Y stands for zero gain. Gains
        ' map to Y as PeqO.Y - PeqH/36*gain, so the plot spans -18 to +18 gain units.
        PeqO.X = 0 : PeqO.Y = PeqH / 2

        ' Clearing to transparent wipes the previous frame, because every call repaints the whole
        ' graph from scratch.
        PeqG.Clear(Color.Transparent)
        ' Four bands, each a quarter of the height, fade from transparent to dark grey and back.
        ' This gives a shaded stripe at each quarter line and fades to clear at the top, centre
        ' and bottom.
        Dim PeqLGB1 As New Drawing2D.LinearGradientBrush(New PointF(0, 0), New PointF(0, PeqH / 4), Color.FromArgb(0, 50, 50, 50), Color.FromArgb(255, 50, 50, 50)) 'Color.FromArgb(0, 193, 193, 193)得到透明度为0，颜色(193,193,193)   
        Dim PeqLGB2 As New Drawing2D.LinearGradientBrush(New PointF(0, PeqH / 4 + 1), New PointF(0, PeqH / 2), Color.FromArgb(255, 50, 50, 50), Color.FromArgb(0, 50, 50, 50)) 'Color.FromArgb(0, 193, 193, 193)得到透明度为0，颜色(193,193,193)   
        Dim PeqLGB3 As New Drawing2D.LinearGradientBrush(New PointF(0, PeqH / 2 + 1), New PointF(0, PeqH / 4 * 3), Color.FromArgb(0, 50, 50, 50), Color.FromArgb(255, 50, 50, 50)) 'Color.FromArgb(0, 193, 193, 193)得到透明度为0，颜色(193,193,193)   
        Dim PeqLGB4 As New Drawing2D.LinearGradientBrush(New PointF(0, PeqH / 4 * 3 + 1), New PointF(0, PeqH), Color.FromArgb(255, 50, 50, 50), Color.FromArgb(0, 50, 50, 50)) 'Color.FromArgb(0, 193, 193, 193)得到透明度为0，颜色(193,193,193)   
        PeqG.FillRectangle(PeqLGB1, New RectangleF(0, 0, PeqW, PeqH / 4))
        PeqG.FillRectangle(PeqLGB2, New RectangleF(0, PeqH / 4 + 1, PeqW, PeqH / 4))
        PeqG.FillRectangle(PeqLGB3, New RectangleF(0, PeqH / 2 + 1, PeqW, PeqH / 4))
        PeqG.FillRectangle(PeqLGB4, New RectangleF(0, PeqH / 4 * 3 + 1, PeqW, PeqH / 4))
        PeqLGB1.Dispose() : PeqLGB2.Dispose() : PeqLGB3.Dispose() : PeqLGB4.Dispose()

        'draw axit--------------------------------------------------------------------

        Dim axitPen As New Pen(Color.FromArgb(128, 128, 128, 128))
        ' PeqH/12 is three times PeqH/36, so these horizontal lines mark every 3 gain units from
        ' +15 down to -15. With PeqH = 360 they sit 30 px apart.
        PeqG.DrawLine(axitPen, PeqO.X, PeqO.Y - PeqH / 12 * 5, PeqO.X + PeqW, PeqO.Y - PeqH / 12 * 5)
        PeqG.DrawLine(axitPen, PeqO.X, PeqO.Y - PeqH / 12 * 4, PeqO.X + PeqW, PeqO.Y - PeqH / 12 * 4)
        PeqG.DrawLine(axitPen, PeqO.X, PeqO.Y - PeqH / 12 * 3, PeqO.X + PeqW, PeqO.Y - PeqH / 12 * 3)
        PeqG.DrawLine(axitPen, PeqO.X, PeqO.Y - PeqH / 12 * 2, PeqO.X + PeqW, PeqO.Y - PeqH / 12 * 2)
        PeqG.DrawLine(axitPen, PeqO.X, PeqO.Y - PeqH / 12, PeqO.X + PeqW, PeqO.Y - PeqH / 12)
        ' The solid grey line through the origin is the zero-gain reference that fills and shelves
        ' are measured from.
        PeqG.DrawLine(Pens.Gray, PeqO, New Point(PeqO.X + PeqW, PeqO.Y))
        PeqG.DrawLine(axitPen, PeqO.X, PeqO.Y + PeqH / 12, PeqO.X + PeqW, PeqO.Y + PeqH / 12)
        PeqG.DrawLine(axitPen, PeqO.X, PeqO.Y + PeqH / 12 * 2, PeqO.X + PeqW, PeqO.Y + PeqH / 12 * 2)
        PeqG.DrawLine(axitPen, PeqO.X, PeqO.Y + PeqH / 12 * 3, PeqO.X + PeqW, PeqO.Y + PeqH / 12 * 3)
        PeqG.DrawLine(axitPen, PeqO.X, PeqO.Y + PeqH / 12 * 4, PeqO.X + PeqW, PeqO.Y + PeqH / 12 * 4)
        PeqG.DrawLine(axitPen, PeqO.X, PeqO.Y + PeqH / 12 * 5, PeqO.X + PeqW, PeqO.Y + PeqH / 12 * 5)

        ' Each decade is 228 px wide. The offsets 69, 40, 28, 22, 18, 16, 13 and 12 build up to
        ' roughly 228*log10(k) for k = 2 to 9 (69, 109, 137, 159 … 218), which gives a logarithmic
        ' frequency grid.
        PeqG.DrawLine(axitPen, PeqO.X + 69, CInt(PeqO.Y - PeqH / 2), PeqO.X + 69, CInt(PeqO.Y + PeqH / 2))
        ' The short grey ticks at the bottom mark the 2 and 5 positions of each decade.
        PeqG.DrawLine(Pens.Gray, PeqO.X + 69, CInt(PeqO.Y + PeqH / 2 - 9), PeqO.X + 69, CInt(PeqO.Y + PeqH / 2 - 1))
        PeqG.DrawLine(axitPen, PeqO.X + 69 + 40, CInt(PeqO.Y - PeqH / 2), PeqO.X + 69 + 40, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(axitPen, PeqO.X + 69 + 40 + 28, CInt(PeqO.Y - PeqH / 2), PeqO.X + 69 + 40 + 28, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(axitPen, PeqO.X + 69 + 40 + 28 + 22, CInt(PeqO.Y - PeqH / 2), PeqO.X + 69 + 40 + 28 + 22, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(Pens.Gray, PeqO.X + 69 + 40 + 28 + 22, CInt(PeqO.Y + PeqH / 2 - 9), PeqO.X + 69 + 40 + 28 + 22, CInt(PeqO.Y + PeqH / 2 - 1))
        PeqG.DrawLine(axitPen, PeqO.X + 69 + 40 + 28 + 22 + 18, CInt(PeqO.Y - PeqH / 2), PeqO.X + 69 + 40 + 28 + 22 + 18, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(axitPen, PeqO.X + 69 + 40 + 28 + 22 + 18 + 16, CInt(PeqO.Y - PeqH / 2), PeqO.X + 69 + 40 + 28 + 22 + 18 + 16, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(axitPen, PeqO.X + 69 + 40 + 28 + 22 + 18 + 16 + 13, CInt(PeqO.Y - PeqH / 2), PeqO.X + 69 + 40 + 28 + 22 + 18 + 16 + 13, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(axitPen, PeqO.X + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, CInt(PeqO.Y - PeqH / 2), PeqO.X + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, CInt(PeqO.Y + PeqH / 2))

        ' Decade boundaries at 228, 456 and 684 are drawn full height in the stronger grey. The
        ' last decade is only drawn up to its 2 position, at 684 + 69.
        PeqG.DrawLine(Pens.Gray, PeqO.X + 228, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(axitPen, PeqO.X + 228 + 69, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228 + 69, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(Pens.Gray, PeqO.X + 228 + 69, CInt(PeqO.Y + PeqH / 2 - 9), PeqO.X + 228 + 69, CInt(PeqO.Y + PeqH / 2 - 1))
        PeqG.DrawLine(axitPen, PeqO.X + 228 + 69 + 40, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228 + 69 + 40, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(axitPen, PeqO.X + 228 + 69 + 40 + 28, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228 + 69 + 40 + 28, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(axitPen, PeqO.X + 228 + 69 + 40 + 28 + 22, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228 + 69 + 40 + 28 + 22, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(Pens.Gray, PeqO.X + 228 + 69 + 40 + 28 + 22, CInt(PeqO.Y + PeqH / 2 - 9), PeqO.X + 228 + 69 + 40 + 28 + 22, CInt(PeqO.Y + PeqH / 2 - 1))
        PeqG.DrawLine(axitPen, PeqO.X + 228 + 69 + 40 + 28 + 22 + 18, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228 + 69 + 40 + 28 + 22 + 18, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(axitPen, PeqO.X + 228 + 69 + 40 + 28 + 22 + 18 + 16, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228 + 69 + 40 + 28 + 22 + 18 + 16, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(axitPen, PeqO.X + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(axitPen, PeqO.X + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, CInt(PeqO.Y + PeqH / 2))

        PeqG.DrawLine(Pens.Gray, PeqO.X + 228 + 228, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228 + 228, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(axitPen, PeqO.X + 228 + 228 + 69, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228 + 228 + 69, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(Pens.Gray, PeqO.X + 228 + 228 + 69, CInt(PeqO.Y + PeqH / 2 - 9), PeqO.X + 228 + 228 + 69, CInt(PeqO.Y + PeqH / 2 - 1))
        PeqG.DrawLine(axitPen, PeqO.X + 228 + 228 + 69 + 40, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228 + 228 + 69 + 40, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(axitPen, PeqO.X + 228 + 228 + 69 + 40 + 28, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228 + 228 + 69 + 40 + 28, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(axitPen, PeqO.X + 228 + 228 + 69 + 40 + 28 + 22, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228 + 228 + 69 + 40 + 28 + 22, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(Pens.Gray, PeqO.X + 228 + 228 + 69 + 40 + 28 + 22, CInt(PeqO.Y + PeqH / 2 - 9), PeqO.X + 228 + 228 + 69 + 40 + 28 + 22, CInt(PeqO.Y + PeqH / 2 - 1))
        PeqG.DrawLine(axitPen, PeqO.X + 228 + 228 + 69 + 40 + 28 + 22 + 18, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228 + 228 + 69 + 40 + 28 + 22 + 18, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(axitPen, PeqO.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(axitPen, PeqO.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(axitPen, PeqO.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228 + 228 + 69 + 40 + 28 + 22 + 18 + 16 + 13 + 12, CInt(PeqO.Y + PeqH / 2))

        PeqG.DrawLine(Pens.Gray, PeqO.X + 228 + 228 + 228, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228 + 228 + 228, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(axitPen, PeqO.X + 228 + 228 + 228 + 69, CInt(PeqO.Y - PeqH / 2), PeqO.X + 228 + 228 + 228 + 69, CInt(PeqO.Y + PeqH / 2))
        PeqG.DrawLine(Pens.Gray, PeqO.X + 228 + 228 + 228 + 69, CInt(PeqO.Y + PeqH / 2 - 9), PeqO.X + 228 + 228 + 228 + 69, CInt(PeqO.Y + PeqH / 2 - 1))


        PeqG.DrawRectangle(Pens.Gray, PeqO.X, CInt(PeqO.Y - PeqH / 2), PeqW, PeqH)

        'show bypassed
        If Peqbypass = 1 Then
            ' The bypass label is written near the top right, and the bypass button colour is set
            ' on every redraw in both branches, so it always matches Peqbypass.
            PeqG.DrawString("Bypassed", New Font(New FontFamily(myFontName), 20, FontStyle.Bold), New SolidBrush(Color.LightGray), PeqW - 155, 0)
            PeqBtBypass.BackColor = Color.LimeGreen
        Else
            PeqBtBypass.BackColor = SystemColors.Highlight
        End If

        '2--------------------------------------------------------------------------------------------
        '画曲线

        If eqNum > UBound(PeqEqP) Then
            ' DaxyP holds 2*Peqn+1 points. Indices 0..Peqn are the filter curve, and the upper
            ' indices run back along the zero line in reverse order, so the filled shape closes
            ' against the origin line.
            Dim DaxyP(Peqn * 2) As PointF
            Dim DaxyPbeginX As Integer = 0
            Dim DaxyPbeginY As Integer = Peqn * 2
            DaxyPbeginY = Peqn * 2

            '----------------------------------------------HP----------------------------------------------   
            '----------------------------------------------HP----------------------------------------------   
            If eqNum = UBound(PeqEqP) + 1 Then
                '----------------------------------------------HP----------------------------------------------   
                PeqdataFc = CInt(setDataFc(PeqEqDataHPFc.Value))
                ' For HP and LP, gain and Q are derived from the filter text, and the daGain and
                ' daQ arguments passed in are overwritten.
                daGain = setDataHLFGain(PeqEqDataHPFilter.Text)
                daQ = setDataHLFQ(PeqEqDataHPFilter.Text)

                ' The left side is built by walking DaxyPbeginX from the corner index down to 0;
                ' the loop variable i only counts the PeqdataFc+1 steps. The first point, at the
                ' corner, gets daGain directly, so index PeqdataFc+1 is never read.
                DaxyPbeginX = PeqdataFc
                For i As Single = 0 To PeqdataFc Step 1
                    DaxyP(DaxyPbeginX).X = DaxyPbeginX
                    If (DaxyPbeginX = PeqdataFc) Then
                        DaxyP(DaxyPbeginX).Y = daGain
                    Else
                        ' Each point left of the corner is derived from its right-hand neighbour
                        ' by setHLpYLeft, then clamped to PeqH*2 so the filled shape cannot run
                        ' far below the plot.
                        DaxyP(DaxyPbeginX).Y = setHLpYLeft(DaxyP(DaxyPbeginX + 1).Y, daQ)
                        If DaxyP(DaxyPbeginX).Y > PeqH * 2 Then
                            DaxyP(DaxyPbeginX).Y = PeqH * 2
                        End If
                    End If

                    DaxyPbeginX = DaxyPbeginX - 1
                Next i

                ' The right side walks forward from the corner, and each point is derived from its
                ' left-hand neighbour with setHLpYRight.
                For i As Single = PeqdataFc To Peqn Step 1
                    DaxyP(i).X = i
                    If (i = PeqdataFc) Then
                        DaxyP(i).Y = daGain
                    Else
                        DaxyP(i).Y = setHLpYRight(DaxyP(i - 1).Y, daQ)
                    End If
                Next i

                ' This loop fills indices 2*Peqn down to Peqn+1 with the X values of points
                ' 0..Peqn-1 at zero-gain height, closing the HP fill polygon.
                For i As Integer = 0 To Peqn - 1 Step 1
                    DaxyP(DaxyPbeginY).X = DaxyP(i).X
                    DaxyP(DaxyPbeginY).Y = PeqO.Y
                    DaxyPbeginY = DaxyPbeginY - 1
                Next i

                'point show
                PeqHpP.X = PeqdataFc
            ElseIf eqNum = UBound(PeqEqP) + 2 Then
                '----------------------------------------------LP----------------------------------------------   
                PeqdataFc = CInt(setDataFc(PeqEqDataLPFc.Value))
                daGain = setDataHLFGain(PeqEqDataLPFilter.Text)
                daQ = setDataHLFQ(PeqEqDataLPFilter.Text)

                ' LP mirrors HP: the left side uses setHLpYRight and the right side uses
                ' setHLpYLeft with the PeqH*2 clamp, so the curve falls away above the corner
                ' instead of below it.
                DaxyPbeginX = PeqdataFc
                For i As Single = 0 To PeqdataFc Step 1
                    DaxyP(DaxyPbeginX).X = DaxyPbeginX
                    If (DaxyPbeginX = PeqdataFc) Then
                        DaxyP(DaxyPbeginX).Y = daGain
                    Else
                        DaxyP(DaxyPbeginX).Y = setHLpYRight(DaxyP(DaxyPbeginX + 1).Y, daQ)
                    End If
                    DaxyPbeginX = DaxyPbeginX - 1
                Next i

                For i As Single = PeqdataFc To Peqn Step 1
                    DaxyP(i).X = i
                    If (i = PeqdataFc) Then
                        DaxyP(i).Y = daGain
                    Else
                        DaxyP(i).Y = setHLpYLeft(DaxyP(i - 1).Y, daQ)
                        If DaxyP(i).Y > PeqH * 2 Then
                            DaxyP(i).Y = PeqH * 2
                        End If
                    End If
                Next i

                ' This loop starts at 1, unlike the HP case, but it fills the same indices 2*Peqn
                ' down to Peqn+1.
                For i As Integer = 1 To Peqn Step 1
                    DaxyP(DaxyPbeginY).X = DaxyP(i).X
                    DaxyP(DaxyPbeginY).Y = PeqO.Y
                    DaxyPbeginY = DaxyPbeginY - 1
                Next i

                'point show
                PeqLpP.X = PeqdataFc
            End If

            ' PeqPmain is the combined curve that is actually stroked. setPMainY gets the current
            ' combined value, the value stored in PeqPmainTemp by the previous computation and the
            ' new single-filter value. PeqPmainTemp then takes the new value, and DaxyPTmp copies
            ' PeqPmain for drawing.
            Dim DaxyPTmp(Peqn) As PointF '存贮一份副本,供other曲线用
            For i = 0 To Peqn Step 1
                If Peqsw <> 2 Then
                    '幅度和紋身的函數
                    PeqPmain(i).Y = setPMainY(PeqPmain(i).Y, PeqPmainTemp(i).Y, DaxyP(i).Y)
                    PeqPmainTemp(i).Y = DaxyP(i).Y
                End If
                DaxyPTmp(i) = PeqPmain(i)
            Next i

            '----------------------------------------------山峰曲线----------------------------------------------
            Dim gradientBeginX As Single
            Dim gradientBeginY As Single
            ' The fill gradient starts at the far end of the slope, the left edge for HP and the
            ' right edge for LP. Its start is capped at PeqH so it stays within the plot.
            If eqNum = UBound(PeqEqP) + 1 Then
                '山峰曲线HP'
                gradientBeginX = 0
                If DaxyP(0).Y > PeqH Then
                    gradientBeginY = PeqH
                Else
                    gradientBeginY = DaxyP(0).Y
                End If
            ElseIf eqNum = UBound(PeqEqP) + 2 Then
                '山峰曲线LP'
                gradientBeginX = Peqn
                If DaxyP(Peqn).Y > PeqH Then
                    gradientBeginY = PeqH
                Else
                    gradientBeginY = DaxyP(Peqn).Y
                End If
            End If
            ' A linear gradient needs two distinct points, so the fill is skipped when the start
            ' already lies on the zero line.
            If gradientBeginY <> PeqO.Y Then
                Dim PeqLGB As New Drawing2D.LinearGradientBrush(New PointF(gradientBeginX, gradientBeginY), New PointF(gradientBeginX, PeqO.Y), Color.FromArgb(200, 99, 154, 244), Color.FromArgb(32, 99, 154, 244)) 'Color.FromArgb(0, 193, 193, 193)得到透明度为0，颜色(193,193,193)            
                ' Only this filter's own shape is filled, from DaxyP, while the line drawn next is
                ' the combined curve from DaxyPTmp.
                If FillCurve Then PeqG.FillClosedCurve(PeqLGB, DaxyP)
            End If
            Dim MyPen5 As New Pen(Color.FromArgb(255, 99, 154, 244), 3)
            PeqG.DrawLines(MyPen5, DaxyPTmp)
        Else
            '----------------------------------------------其他曲线----------------------------------------------

            If daType = 0 Then
                '#####################################PK#####################################
                'filter.selectedIndex=0; 峰形均衡器
                PeqdataFc = setDataFc(daFc)
                ' Unlike the shelf branches, the peak branch keeps the centre frequency unrounded,
                ' because its curve is sampled by mathY2 rather than by array index.
                PeqdataQ = setDataQ(daQ)

                ' When the band's PingZhi box is ticked, the curve is built with zero gain, so it
                ' stays flat on the zero line.
                If PeqEqPingZhiCheck(eqNum).Checked Then
                    PeqdataGain = 0
                Else
                    PeqdataGain = daGain
                End If

                Dim DaxyP(Peqn * 2) As PointF
                Dim DaxyPbeginX As Single = 0
                Dim DaxyPbeginY As Single = Peqn * 2
                DaxyPbeginY = Peqn * 2

                For i = 0 To Peqn Step 1
                    ' X is incremented before each point, so point i lands at (i+1)/Peqz rather
                    ' than at i.
                    DaxyPbeginX = DaxyPbeginX + 1 / Peqz
                    DaxyP(i).X = DaxyPbeginX
                    ' The gain is passed to mathY2 already in pixels. With PeqH = 360 and a gain
                    ' of 6, the amplitude is 60.
                    DaxyP(i).Y = mathY2(DaxyPbeginX, PeqH / 36 * PeqdataGain, PeqdataFc, PeqdataQ)

                    DaxyP(DaxyPbeginY).X = DaxyP(i).X
                    DaxyP(DaxyPbeginY).Y = PeqO.Y
                    DaxyPbeginY = DaxyPbeginY - 1
                Next i

                Dim DaxyPTmp(Peqn) As PointF '存贮一份副本,供other曲线用
                For i = 0 To Peqn Step 1
                    '幅度和紋身的函數
                    PeqPmain(i).Y = setPMainY(PeqPmain(i).Y, PeqPmainTemp(i).Y, DaxyP(i).Y)
                    PeqPmainTemp(i).Y = DaxyP(i).Y
                    DaxyPTmp(i) = PeqPmain(i)
                Next i

                '----------------------------------------------peak曲线----------------------------------------------
                If PeqdataGain <> 0 Then
                    '[2]山峰曲线
                    Dim PeqLGB As New Drawing2D.LinearGradientBrush(New PointF(PeqdataFc, PeqO.Y - PeqH / 36 * PeqdataGain), New PointF(PeqdataFc, PeqO.Y), Color.FromArgb(200, 99, 154, 244), Color.FromArgb(32, 99, 154, 244)) 'Color.FromArgb(0, 193, 193, 193)得到透明度为0，颜色(193,193,193)     
                    ' The fill gradient runs from the peak height at the centre frequency down to
                    ' the zero line. With zero gain it is skipped, since both points would
                    ' coincide.
                    If FillCurve Then PeqG.FillClosedCurve(PeqLGB, DaxyP)
                End If

                Dim MyPen5 As New Pen(Color.FromArgb(255, 99, 154, 244), 3)
                PeqG.DrawLines(MyPen5, DaxyPTmp)
            ElseIf daType = 1 Then
                '#####################################ls#####################################
                'filter.selectedIndex=1; 低频扬声器
                PeqdataFc = CInt(setDataFc(daFc))
                ' This shelf branch gets its Q from setDataLowShelfQ and rounds the corner
                ' frequency to an integer, because the frequency doubles as an array index.
                PeqdataQ = setDataLowShelfQ(daQ)
                If PeqEqPingZhiCheck(eqNum).Checked Then
                    PeqdataGain = 0
                Else
                    PeqdataGain = daGain
                End If

                Dim DaxyP(Peqn * 2) As PointF
                Dim DaxyPbeginX As Integer = 0
                Dim DaxyPbeginY As Integer = Peqn * 2
                DaxyPbeginY = Peqn * 2

                DaxyPbeginX = PeqdataFc
                While DaxyPbeginX >= 0
                    DaxyP(DaxyPbeginX).X = DaxyPbeginX

                    ' The corner point sits at half the gain. Moving left, each point closes the
                    ' fraction Q of the remaining gap to the full-gain level. Example: PeqH = 360,
                    ' gain 12, Q = 0.5 gives a target of 180-120 = 60, a corner of 120, then 90,
                    ' 75 and so on toward 60.
                    If (DaxyPbeginX = PeqdataFc) Then
                        DaxyP(DaxyPbeginX).Y = PeqO.Y - PeqH / 36 * (PeqdataGain / 2)
                    Else
                        'P10-(P10-y0)*(1-q))
                        DaxyP(DaxyPbeginX).Y = PeqO.Y - PeqH / 36 * PeqdataGain + (DaxyP(DaxyPbeginX + 1).Y - (PeqO.Y - PeqH / 36 * PeqdataGain)) * (1 - PeqdataQ)
                    End If
                    DaxyPbeginX = DaxyPbeginX - 1
                End While

                For i = PeqdataFc To Peqn Step 1
                    DaxyP(i).X = i
                    ' Moving right from the corner, the distance to the zero line shrinks by the
                    ' factor (1-Q) at each step. With the example above, the corner at 120 is
                    ' followed by 150, 165 and so on toward 180.
                    If (i = PeqdataFc) Then
                        DaxyP(i).Y = PeqO.Y - PeqH / 36 * (PeqdataGain / 2)
                    Else
                        'P10-(P10-y0)*(1-q))
                        DaxyP(i).Y = PeqO.Y - (PeqO.Y - DaxyP(i - 1).Y) * (1 - PeqdataQ)
                    End If
                Next i

                For i As Integer = 1 To Peqn Step 1
                    DaxyP(DaxyPbeginY).X = DaxyP(i).X
                    DaxyP(DaxyPbeginY).Y = PeqO.Y
                    DaxyPbeginY = DaxyPbeginY - 1
                Next i

                Dim DaxyPTmp(Peqn) As PointF '存贮一份副本,供other曲线用
                For i = 0 To Peqn Step 1
                    '幅度和紋身的函數
                    PeqPmain(i).Y = setPMainY(PeqPmain(i).Y, PeqPmainTemp(i).Y, DaxyP(i).Y)
                    PeqPmainTemp(i).Y = DaxyP(i).Y
                    DaxyPTmp(i) = PeqPmain(i)
                Next i

                '----------------------------------------------peak曲线----------------------------------------------
                If PeqdataGain <> 0 Then
                    '[2]山峰曲线
                    Dim PeqLGB As New Drawing2D.LinearGradientBrush(New PointF(PeqdataFc, PeqO.Y - PeqH / 36 * PeqdataGain), New PointF(PeqdataFc, PeqO.Y), Color.FromArgb(200, 99, 154, 244), Color.FromArgb(32, 99, 154, 244)) 'Color.FromArgb(0, 193, 193, 193)得到透明度为0，颜色(193,193,193)     
                    If FillCurve Then PeqG.FillClosedCurve(PeqLGB, DaxyP)
                End If

                Dim MyPen5 As New Pen(Color.FromArgb(255, 99, 154, 244), 3)
                PeqG.DrawLines(MyPen5, DaxyPTmp)
            ElseIf daType = 2 Then
                '#####################################hs#####################################
                'filter.selectedIndex=2;高频扬声器
                PeqdataFc = CInt(setDataFc(daFc))
                ' This shelf uses the same Q helper and half-gain corner as the branch above, with
                ' the slopes swapped: full gain is approached to the right and the zero line to
                ' the left.
                PeqdataQ = setDataLowShelfQ(daQ)
                If PeqEqPingZhiCheck(eqNum).Checked Then
                    PeqdataGain = 0
                Else
                    PeqdataGain = daGain
                End If

                Dim DaxyP(Peqn * 2) As PointF
                Dim DaxyPbeginX As Integer = 0
                Dim DaxyPbeginY As Integer = Peqn * 2
                DaxyPbeginY = Peqn * 2

                DaxyPbeginX = PeqdataFc
                While DaxyPbeginX >= 0
                    DaxyP(DaxyPbeginX).X = DaxyPbeginX

                    ' Moving left, each point moves the fraction Q of its gap toward the zero
                    ' line. Moving right, each point moves the fraction Q toward the full-gain
                    ' level. With gain 12, Q = 0.5 and PeqH = 360, the right side runs 120, 90, 75
                    ' and so on toward 60.
                    If (DaxyPbeginX = PeqdataFc) Then
                        DaxyP(DaxyPbeginX).Y = PeqO.Y - PeqH / 36 * (PeqdataGain / 2)
                    Else
                        'y0+(y-y0)*(1-q)
                        DaxyP(DaxyPbeginX).Y = DaxyP(DaxyPbeginX + 1).Y + (PeqO.Y - DaxyP(DaxyPbeginX + 1).Y) * (PeqdataQ)
                    End If
                    DaxyPbeginX = DaxyPbeginX - 1
                End While

                For i = PeqdataFc To Peqn Step 1
                    DaxyP(i).X = i
                    If (i = PeqdataFc) Then
                        DaxyP(i).Y = PeqO.Y - PeqH / 36 * (PeqdataGain / 2)
                    Else
                        'y0-(y-y0)*(1-q))
                        DaxyP(i).Y = DaxyP(i - 1).Y - (DaxyP(i - 1).Y - (PeqO.Y - PeqH / 36 * PeqdataGain)) * (PeqdataQ)
                    End If
                Next i

                For i As Integer = 1 To Peqn Step 1
                    DaxyP(DaxyPbeginY).X = DaxyP(i).X
                    DaxyP(DaxyPbeginY).Y = PeqO.Y
                    DaxyPbeginY = DaxyPbeginY - 1
                Next i

                Dim DaxyPTmp(Peqn) As PointF '存贮一份副本,供other曲线用
                For i = 0 To Peqn Step 1
                    '幅度和紋身的函數
                    PeqPmain(i).Y = setPMainY(PeqPmain(i).Y, PeqPmainTemp(i).Y, DaxyP(i).Y)
                    PeqPmainTemp(i).Y = DaxyP(i).Y
                    DaxyPTmp(i) = PeqPmain(i)
                Next i

                '----------------------------------------------peak曲线----------------------------------------------
                If PeqdataGain <> 0 Then
                    '[2]山峰曲线
                    Dim PeqLGB As New Drawing2D.LinearGradientBrush(New PointF(PeqdataFc, PeqO.Y - PeqH / 36 * PeqdataGain), New PointF(PeqdataFc, PeqO.Y), Color.FromArgb(200, 99, 154, 244), Color.FromArgb(32, 99, 154, 244)) 'Color.FromArgb(0, 193, 193, 193)得到透明度为0，颜色(193,193,193)     
                    If FillCurve Then PeqG.FillClosedCurve(PeqLGB, DaxyP)
                End If

                Dim MyPen5 As New Pen(Color.FromArgb(255, 99, 154, 244), 3)
                PeqG.DrawLines(MyPen5, DaxyPTmp)
            End If

            ' If PingZhi is ticked and PeqEqPingZhi is 1, the handle stays where it was. Otherwise
            ' PeqdataGain is restored to the real daGain, so the handle shows the set gain even
            ' when the curve was drawn flat.
            If Me.PeqEqPingZhiCheck(eqNum).Checked And (PeqEqPingZhi = 1) Then
            Else
                PeqdataGain = daGain
                PeqEqP(eqNum).X = PeqdataFc
                PeqEqP(eqNum).Y = PeqO.Y - PeqH / 36 * PeqdataGain
            End If
        End If

        'draw round
        Dim PeqOffsetX, PeqOffsetY, PeqOffsetY2 As Single
        ' A handle is a 10×10 square offset by 5.5 px, which roughly centres it on its point.
        ' PeqOffsetX shifts the number label left so it sits over the square.
        PeqOffsetY = 5.5 : PeqOffsetX = 6.0
        Dim PeqFontFamily As New FontFamily(myFontName)
        Dim PeqFont As New Font(PeqFontFamily, 10, FontStyle.Regular)
        ' Only bands whose checkbox is ticked get a handle. The band being dragged, where eqNum
        ' matches and PeqEqMouseDownLR is non-zero, is drawn filled and the others as outlines.
        For i = 0 To UBound(PeqEqP) Step 1
            If PeqEqCheckBox(i).Checked Then
                If (i = eqNum) And (PeqEqMouseDownLR <> 0) Then
                    PeqG.FillRectangle(New System.Drawing.SolidBrush(Color.Yellow), PeqEqP(eqNum).X - PeqOffsetY, PeqEqP(eqNum).Y - PeqOffsetY, 10, 10)
                Else
                    PeqG.DrawRectangle(Pens.Yellow, PeqEqP(i).X - PeqOffsetY, PeqEqP(i).Y - PeqOffsetY, 10, 10)
                End If
                ' A label goes 25 px above a handle that sits above the zero line, and 8 px below
                ' one on or under it, so the label stays on the side away from the curve's bulge.
                If PeqEqP(i).Y < PeqO.Y Then
                    PeqOffsetY2 = 25
                Else
                    PeqOffsetY2 = -8
                End If

                ' Band numbers from 10 up have two digits, so they are shifted 3 px further left
                ' to stay centred.
                If i < 9 Then
                    PeqG.DrawString(i + 1, PeqFont, New System.Drawing.SolidBrush(Color.White), PeqEqP(i).X - PeqOffsetX, PeqEqP(i).Y - PeqOffsetY2)
                Else
                    PeqG.DrawString(i + 1, PeqFont, New System.Drawing.SolidBrush(Color.White), PeqEqP(i).X - PeqOffsetX - 3, PeqEqP(i).Y - PeqOffsetY2)
                End If
            End If
        Next i
        ' After the loop, the selected handle is filled again so it lies on top of the outlines
        ' and labels of higher-numbered bands drawn after it.
        If (eqNum < UBound(PeqEqP)) And (PeqEqMouseDownLR <> 0) Then
            If PeqEqCheckBox(eqNum).Checked Then
                PeqG.FillRectangle(New System.Drawing.SolidBrush(Color.Yellow), PeqEqP(eqNum).X - PeqOffsetY, PeqEqP(eqNum).Y - PeqOffsetY, 10, 10)
            End If
        End If

        ' The HP and LP handles and the target-range title are drawn only when PeqChN is 4 or
        ' more.
        If PeqChN < 4 Then
        Else
            '----------------------------------------------hp,lp----------------------------------------------   
            If (eqNum = UBound(PeqEqP) + 1) And (PeqEqMouseDownLR <> 0) Then
                PeqG.FillRectangle(New System.Drawing.SolidBrush(Color.Yellow), PeqHpP.X - PeqOffsetY, PeqHpP.Y - PeqOffsetY, 10, 10)
            Else
                PeqG.DrawRectangle(Pens.Yellow, PeqHpP.X - PeqOffsetY, PeqHpP.Y - PeqOffsetY, 10, 10)
            End If
            ' The HP and LP labels sit just below their handles. Only the X of PeqHpP and PeqLpP
            ' is set in this method, so their Y comes from elsewhere.
            PeqG.DrawString("HP", PeqFont, New System.Drawing.SolidBrush(Color.White), PeqHpP.X - 9, PeqHpP.Y + 8)

            If (eqNum = UBound(PeqEqP) + 2) And (PeqEqMouseDownLR <> 0) Then
                PeqG.FillRectangle(New System.Drawing.SolidBrush(Color.Yellow), PeqLpP.X - PeqOffsetY, PeqLpP.Y - PeqOffsetY, 10, 10)
            Else
                PeqG.DrawRectangle(Pens.Yellow, PeqLpP.X - PeqOffsetY, PeqLpP.Y - PeqOffsetY, 10, 10)
            End If
            PeqG.DrawString("LP", PeqFont, New System.Drawing.SolidBrush(Color.White), PeqLpP.X - 9, PeqLpP.Y + 8)

            'target show
            If TestMode = eTEST_t.TEST_NONE Then
                ' The title defaults to the HF range, and BtDevice(1) selects the alternative
                ' range text. PeqChN 6 switches the title to MF, and PeqChN 7 to LF, which also
                ' depends on BtDevice(1).
                Dim daStr As String = "HF(1KHz-20KHz)"
                If BtDevice(1).Checked Then
                    daStr = "HF(800Hz-20KHz)"
                End If
                If PeqChN = 6 Then
                    daStr = "MF(200Hz-3KHz)"
                ElseIf PeqChN = 7 Then
                    If BtDevice(1).Checked Then
                        daStr = "LF(20Hz-2KHz)"
                    Else
                        daStr = "LF(20Hz-800Hz)"
                    End If
                End If
                PeqG.DrawString(daStr, New Font(New FontFamily(myFontName), 20, FontStyle.Bold), New SolidBrush(Color.FromArgb(200, 99, 154, 244)), PeqW / 2 - 130, 0)
            End If
        End If

        ' Only the font, its family and the grid pen are disposed here. The brushes and fonts
        ' created inline in the drawing calls are not.
        PeqFont.Dispose() : PeqFontFamily.Dispose() : axitPen.Dispose()

        ' While selectPeqChInitFlag is set, the picture box is not asked to repaint, so redraws
        ' done during channel initialisation do not each cause a screen update.
        If (Not selectPeqChInitFlag) Then
            Me.TabPagePeqPictureBox.Refresh()
        End If

    End Sub
#End Region

End Class
