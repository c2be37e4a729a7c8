' Handles user interaction on the PEQ tab: value edits, check boxes, focus changes and mouse
' clicks on the curve picture box all pick a current item, recompute its curve and redraw. The
' shared index PeqEqN names that item; 0 to UBound(PeqEqP) are bands, and the next two values are
' the HP and LP filters. The selection paths call PeqsetEqPxyTemp first, which writes the Y values
' of PeqPmainTemp for the chosen item. They then call PeqDrawUpdate, which passes the item's
' control values to Peqdraw and calls TimerSendStart(1). PeqEqMouseDownLR and PeqEqPingZhi are
' flags that hold between these calls.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Half-width in pixels of the hit box around a handle; the box runs from X-2*PrecisionNum to
    ''' X+PrecisionNum, so with 4 it is the open range (X-8, X+4), and the same range applies to Y.
    ''' </summary>
    Private PrecisionNum As Single = 4

    ''' <summary>
    ''' In the peaking curve each point's X steps by 1/Peqz, so with 1 the X values run 1 to Peqn+1.
    ''' </summary>
    Private Peqz As Short = 1 '一个像素点对应的频率密度
    ''' <summary>
    ''' Last curve point index: the local buffers hold Peqn*2+1 points, and only 0..Peqn are copied
    ''' into PeqPmainTemp, which must therefore hold at least Peqn+1 points.
    ''' </summary>
    Private Peqn As Integer
    ''' <summary>
    ''' PeqsetEqPxyTemp writes only the Y of each point here; X is never set in this file.
    ''' </summary>
    Private PeqPmainTemp As PointF()

    ''' <summary>
    ''' Screen positions of the HP and LP handles, read only by the mouse hit test.
    ''' </summary>
    Private PeqHpP As PointF 'HLF
    Private PeqLpP As PointF 'HLF
    ''' <summary>
    ''' PeqEqN is the current selection index; PeqdataFc, PeqdataQ and PeqdataGain are scratch
    ''' values that PeqsetEqPxyTemp overwrites; PeqEqMouseDownLR is 0 with no drag, 1 after a left
    ''' press and 2 after a right press.
    ''' </summary>
    Private PeqEqN As Short, PeqdataFc As Single, PeqdataQ As Single, PeqdataGain As Single, PeqEqPingZhi As Short, PeqEqMouseDownLR As Short

    ''' <summary>
    ''' These arrays hold indices 0 to 15, and every loop runs to UBound(PeqEqP), so PeqEqP must not
    ''' have more than 16 elements.
    ''' </summary>
    Private PeqEqCheckBox(15) As CheckBox
    Private PeqEqDataGain(15) As NumericUpDown
    Private PeqEqType(15) As ComboBox
    Private PeqEqDataHPFilter As ComboBox
    Private PeqEqDataLPFilter As ComboBox

    Private TabPagePeqPictureBox As PictureBox


    ''' <summary>
    ''' Shared handler for band check boxes and the Fc and Q controls: the sender is matched to its
    ''' band by hash code, and if nothing matches, PeqEqN keeps its old value before the redraw.
    ''' </summary>
    Private Sub PeqEqCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs)
        For i = 0 To UBound(PeqEqP)
            If sender.GetHashCode = PeqEqDataFc(i).GetHashCode Or sender.GetHashCode = PeqEqDataQ(i).GetHashCode Then
                LabelStatusShow(sender)
            End If
            If sender.GetHashCode = PeqEqCheckBox(i).GetHashCode Or sender.GetHashCode = PeqEqDataFc(i).GetHashCode Or sender.GetHashCode = PeqEqDataQ(i).GetHashCode Then
                PeqEqN = i
            End If
        Next
        PeqDrawUpdate()
    End Sub

    ''' <summary>
    ''' Uses late binding on Value, Minimum and Maximum, so the sender must expose all three, as a
    ''' NumericUpDown does. At either limit the status shows the allowed range; anywhere else the
    ''' status is cleared.
    ''' </summary>
    Private Sub LabelStatusShow(sender As Object)
        If sender.value = sender.Maximum Then
            LabelStatus.Text = FontValueMax & ": " & sender.Minimum & " to " & sender.Maximum
        ElseIf sender.value = sender.Minimum Then
            LabelStatus.Text = FontValueMin & ": " & sender.Minimum & " to " & sender.Maximum
        Else
            LabelStatus.Text = ""
        End If
    End Sub
    Private Sub PeqDrawUpdate() '超过PeqEqP等于关闭
        ' Indices past the last band are the filters, so Peqdraw gets zeros in place of band
        ' control values; both branches call TimerSendStart(1).
        If PeqEqN < UBound(PeqEqP) + 1 Then
            Peqdraw(
                PeqEqN,
                PeqEqDataFc(PeqEqN).Value,
                PeqEqDataQ(PeqEqN).Value,
                PeqEqDataGain(PeqEqN).Value,
                PeqEqType(PeqEqN).SelectedIndex,
                True
            )
            TimerSendStart(1)
        Else
            Peqdraw(
              PeqEqN,
              0,
              0,
              0,
              0,
              True
          )
            If (PeqEqN = UBound(PeqEqP) + 1) Then
                TimerSendStart(1)
            Else
                TimerSendStart(1)
            End If

        End If

    End Sub

    Private Sub PeqEqDataFc_MouseWheel(sender As Object, e As EventArgs)
        ' Taking focus makes this control the Focused one that PeqsetEqTextColor checks when it
        ' picks the selection.
        sender.Focus()
    End Sub

    Private Sub PeqEqDataGain_ValueChanged(sender As System.Object, e As System.EventArgs)
        LabelStatusShow(sender)
        PeqDrawUpdate()
    End Sub

    Private Sub PeqEqDataFc_GotFocus(sender As System.Object, e As System.EventArgs)
        PeqsetEqTextColor()
    End Sub
    ''' <summary>
    ''' Works out the selection from the control that has focus, recomputes the curve, and
    ''' highlights the controls of the selected item.
    ''' </summary>
    Private Sub PeqsetEqTextColor()
        If PeqEqDataHPFc.Focused Or PeqEqDataHPFilter.Focused Then
            ' HP filter selected: the zero arguments are ignored, because PeqsetEqPxyTemp reads
            ' the HP controls itself.
            PeqEqN = UBound(PeqEqP) + 1
            PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
            PeqDrawUpdate()
            PeqEqDataHPFc.BackColor = Common.myTextSelectBackColor
            PeqEqDataHPFilter.BackColor = Common.myTextSelectBackColor
            PeqEqDataLPFc.BackColor = Common.myTextBackColor
            PeqEqDataLPFilter.BackColor = Common.myTextBackColor
            PeqSetEqDataDefaultColor()

        ElseIf PeqEqDataLPFc.Focused Or PeqEqDataLPFilter.Focused Then
            PeqEqN = UBound(PeqEqP) + 2
            PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
            PeqDrawUpdate()
            PeqEqDataHPFc.BackColor = Common.myTextBackColor
            PeqEqDataHPFilter.BackColor = Common.myTextBackColor
            PeqEqDataLPFc.BackColor = Common.myTextSelectBackColor
            PeqEqDataLPFilter.BackColor = Common.myTextSelectBackColor
            PeqSetEqDataDefaultColor()

        Else
            For i = 0 To UBound(PeqEqP)
                If PeqEqCheckBox(i).Focused Or PeqEqDataFc(i).Focused Or PeqEqDataQ(i).Focused Or PeqEqDataGain(i).Focused Or PeqEqType(i).Focused Then
                    ' Curves are recomputed only when the selection changes, so moving focus
                    ' inside one band causes no redraw.
                    If Not (PeqEqN = i) Then
                        PeqEqN = i
                        ' With PeqEqPingZhiCheck ticked, the curve is built with gain 0.
                        If PeqEqPingZhiCheck(PeqEqN).Checked Then
                            PeqsetEqPxyTemp(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, 0, PeqEqType(PeqEqN).SelectedIndex)
                        Else
                            PeqsetEqPxyTemp(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, PeqEqDataGain(PeqEqN).Value, PeqEqType(PeqEqN).SelectedIndex)
                        End If
                        PeqDrawUpdate()
                    End If
                End If
            Next

            ' If no band control has focus, PeqEqN is left as it was and the highlight follows
            ' that earlier selection.
            For i = 0 To UBound(PeqEqP)
                If PeqEqN = i Then
                    PeqEqDataFc(i).BackColor = Common.myTextSelectBackColor
                    PeqEqDataQ(i).BackColor = Common.myTextSelectBackColor
                    PeqEqDataGain(i).BackColor = Common.myTextSelectBackColor
                    PeqEqType(i).BackColor = Common.myTextSelectBackColor
                Else
                    PeqEqDataFc(i).BackColor = Common.myTextBackColor
                    PeqEqDataQ(i).BackColor = Common.myTextBackColor
                    PeqEqDataGain(i).BackColor = Common.myTextBackColor
                    PeqEqType(i).BackColor = Common.myTextBackColor
                End If
            Next
            PeqEqDataHPFc.BackColor = Common.myTextBackColor
            PeqEqDataLPFc.BackColor = Common.myTextBackColor
            PeqEqDataHPFilter.BackColor = Common.myTextBackColor
            PeqEqDataLPFilter.BackColor = Common.myTextBackColor
        End If
    End Sub
    Private Sub PeqSetEqDataDefaultColor()
        For i = 0 To UBound(PeqEqP)
            PeqEqDataFc(i).BackColor = Common.myTextBackColor
            PeqEqDataQ(i).BackColor = Common.myTextBackColor
            PeqEqDataGain(i).BackColor = Common.myTextBackColor
            PeqEqType(i).BackColor = Common.myTextBackColor
        Next
    End Sub

    ''' <summary>
    ''' Fills PeqPmainTemp(0..Peqn).Y with pixel rows for one item. Y grows downward from the
    ''' midline seflstart.Y = middleY/2, and a gain g becomes an offset of middleY/36*g. For
    ''' example, with middleY 360 each gain unit is 10 px, and g = 18 reaches the top edge. Any
    ''' other daType writes nothing, so the previous curve stays.
    ''' </summary>
    Private Sub PeqsetEqPxyTemp(ByVal eqNum As Short, ByVal daFc As Single, ByVal daQ As Single, ByVal daGain As Single, ByVal daType As Short)
        Dim peqW, middleY As Integer
        peqW = TabPagePeqPictureBox.ClientSize.Width - 1
        middleY = TabPagePeqPictureBox.ClientSize.Height - 1
        Dim seflstart As PointF
        seflstart.X = 0
        seflstart.Y = middleY / 2
        ' Filter branch: the gain and Q come from the filter combo's text, and the curve is built
        ' outward from the Fc point in both directions.
        If eqNum > UBound(PeqEqP) Then '滤波器取坐标峰值,还是部用对比度
            ' Local buffer of Peqn*2+1 points; PeqdataFc, converted to an index, must lie inside
            ' it.
            Dim tmpData(Peqn * 2) As PointF
            Dim level As Single = 0
            Dim tmplevel As Single = Peqn * 2
            If eqNum = UBound(PeqEqP) + 1 Then
                PeqdataFc = CInt(setDataFc(PeqEqDataHPFc.Value))
                daGain = setDataHLFGain(PeqEqDataHPFilter.Text)
                daQ = setDataHLFQ(PeqEqDataHPFilter.Text)

                '' 高通合成
                level = PeqdataFc
                ' Walks down from Fc to 0, each point derived from its right neighbour, and clamps
                ' Y to middleY*2.
                For i = 0 To PeqdataFc
                    tmpData(level).X = level
                    If level = PeqdataFc Then
                        tmpData(level).Y = daGain
                    Else
                        tmpData(level).Y = setHLpYLeft(tmpData(level + 1).Y, daQ)
                        If (tmpData(level).Y > (middleY * 2)) Then
                            tmpData(level).Y = middleY * 2
                        End If
                    End If
                    level -= 1
                Next
                ' Walks up from Fc to Peqn, each point derived from its left neighbour.
                For i = PeqdataFc To Peqn
                    tmpData(i).X = i
                    If i = PeqdataFc Then
                        tmpData(i).Y = daGain
                    Else
                        tmpData(i).Y = setHLpYRight(tmpData(i - 1).Y, daQ)
                    End If
                Next

                ' Fills the upper half of the local buffer with mirrored X at the midline; only
                ' indices 0..Peqn are copied out below.
                For i = 0 To Peqn - 1
                    tmpData(tmplevel).X = tmpData(i).X
                    tmpData(tmplevel).Y = seflstart.Y
                    tmplevel -= 1
                Next
            ElseIf eqNum = UBound(PeqEqP) + 2 Then
                PeqdataFc = CInt(setDataFc(PeqEqDataLPFc.Value))
                daGain = setDataHLFGain(PeqEqDataLPFilter.Text)
                daQ = setDataHLFQ(PeqEqDataLPFilter.Text) '合成
                ' The LP curve mirrors the HP one: the left side uses setHLpYRight, and the right
                ' side uses setHLpYLeft with the clamp.
                level = PeqdataFc
                For i = 0 To PeqdataFc
                    tmpData(level).X = level
                    If level = PeqdataFc Then
                        tmpData(level).Y = daGain
                    Else
                        tmpData(level).Y = setHLpYRight(tmpData(level + 1).Y, daQ)
                    End If
                    level -= 1
                Next
                For i = PeqdataFc To Peqn
                    tmpData(i).X = i
                    If i = PeqdataFc Then
                        tmpData(i).Y = daGain
                    Else
                        tmpData(i).Y = setHLpYLeft(tmpData(i - 1).Y, daQ)
                        If (tmpData(i).Y > (middleY * 2)) Then
                            tmpData(i).Y = middleY * 2
                        End If
                    End If
                Next

                For i = 1 To Peqn
                    tmpData(tmplevel).X = tmpData(i).X
                    tmpData(tmplevel).Y = seflstart.Y
                    tmplevel -= 1
                Next

            End If
            For i = 0 To Peqn
                PeqPmainTemp(i).Y = tmpData(i).Y
            Next

        Else '''''''''''''peq
            If daType = 0 Then
                daFc = setDataFc(daFc) '5-2500
                daQ = setDataQ(daQ)
                Dim tmpData(Peqn * 2) As PointF
                Dim level As Single = 0
                Dim tmplevel As Single = Peqn * 2
                For i = 0 To Peqn
                    level = level + 1 / Peqz
                    tmpData(i).X = level
                    ' Each Y comes from mathY2 with the gain scaled to pixels; level starts at
                    ' 1/Peqz, not at 0.
                    tmpData(i).Y = mathY2(level, middleY / 36 * daGain, daFc, daQ)
                    tmpData(tmplevel).X = tmpData(i).X
                    tmpData(tmplevel).Y = seflstart.Y
                    tmplevel -= 1
                    PeqPmainTemp(i).Y = tmpData(i).Y
                Next

            ElseIf daType = 1 Then '低架
                '具体思路是，计算出fc的dbgain，如果是负数则以中心点为基准往上一定的像素，计算出fc在屏幕上的y轴的一定的像素，其实最简单方法就是中心点减去一定的y
                '第一步计算左边
                PeqdataFc = CInt(setDataFc(daFc)) '5-2500
                PeqdataQ = setDataLowShelfQ(daQ)
                PeqdataGain = daGain
                Dim tmpData(Peqn * 2) As PointF
                Dim level As Integer = 0
                Dim tmplevel As Integer = Peqn * 2
                level = PeqdataFc
                Do While level >= 0
                    tmpData(level).X = level

                    If level = PeqdataFc Then
                        ' At Fc the shelf sits at half its gain, which is midway between the
                        ' midline and the full level.
                        tmpData(level).Y = seflstart.Y - (middleY / 36 * (PeqdataGain / 2))
                    Else
                        ' Moving left, each point closes a fraction (1-Q) of the gap to the
                        ' full-gain level. With the midline at 180, 10 px per unit, gain 6 and Q
                        ' 0.5, Fc is at 150 and the target is 120, so the next points are 135 and
                        ' then 127.5.
                        tmpData(level).Y = (seflstart.Y - (middleY / 36 * PeqdataGain)) + (tmpData(level + 1).Y - (seflstart.Y - (middleY / 36 * PeqdataGain))) * (1 - PeqdataQ)
                    End If
                    level -= 1
                Loop
                For i = PeqdataFc To Peqn
                    tmpData(i).X = i
                    If i = PeqdataFc Then
                        tmpData(i).Y = seflstart.Y - (middleY / 36 * (PeqdataGain / 2))
                    Else

                        ' Moving right, each point decays toward the midline by the same factor;
                        ' with the numbers above this gives 165 and then 172.5.
                        tmpData(i).Y = seflstart.Y - (seflstart.Y - tmpData(i - 1).Y) * (1 - PeqdataQ)
                    End If
                Next
                For i = 1 To Peqn
                    tmpData(tmplevel).X = tmpData(i).X
                    tmpData(tmplevel).Y = seflstart.Y
                    tmplevel -= 1
                Next
                For i = 0 To Peqn
                    PeqPmainTemp(i).Y = tmpData(i).Y
                Next
            ElseIf daType = 2 Then '高架
                PeqdataFc = CInt(setDataFc(daFc)) '5-2500
                PeqdataQ = setDataLowShelfQ(daQ)
                PeqdataGain = daGain

                Dim tmpData(Peqn * 2) As PointF
                Dim level As Integer = 0
                Dim tmplevel As Integer = Peqn * 2
                level = PeqdataFc
                Do While level >= 0
                    tmpData(level).X = level
                    If level = PeqdataFc Then
                        tmpData(level).Y = seflstart.Y - (middleY / 36 * (PeqdataGain / 2))
                    Else
                        ' High shelf: to the left of Fc the curve decays toward the midline by the
                        ' fraction Q each step, where the low shelf uses (1-Q).
                        tmpData(level).Y = tmpData(level + 1).Y + (seflstart.Y - tmpData(level + 1).Y) * PeqdataQ
                    End If
                    level -= 1
                Loop
                For i = PeqdataFc To Peqn
                    tmpData(i).X = i
                    If i = PeqdataFc Then
                        tmpData(i).Y = seflstart.Y - (middleY / 36 * (PeqdataGain / 2))
                    Else
                        ' To the right of Fc each step closes the fraction Q of the gap to the
                        ' full-gain level.
                        tmpData(i).Y = tmpData(i - 1).Y - (tmpData(i - 1).Y - (seflstart.Y - (middleY / 36 * PeqdataGain))) * PeqdataQ
                    End If
                Next
                For i = 1 To Peqn
                    tmpData(tmplevel).X = tmpData(i).X
                    tmpData(tmplevel).Y = seflstart.Y
                    tmplevel -= 1
                Next
                For i = 0 To Peqn
                    PeqPmainTemp(i).Y = tmpData(i).Y
                Next
            End If
        End If
    End Sub


    ''' <summary>
    ''' Finds the band whose PeqEqPingZhiCheck raised the event, focuses its Fc control, redraws it
    ''' and stops at the first match.
    ''' </summary>
    Private Sub PeqEqPingZhiCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        For i = 0 To UBound(PeqEqP)
            If PeqEqPingZhiCheck(i).GetHashCode = sender.GetHashCode Then
                PeqEqDataFc(i).Focus()
                If PeqEqPingZhiCheck(i).Checked Then
                    PeqsetEqPxyTemp(i, PeqEqDataFc(i).Value, PeqEqDataQ(i).Value, PeqEqDataGain(i).Value, PeqEqType(i).SelectedIndex)
                    ' PeqEqPingZhi is 1 only while this Peqdraw call runs, so Peqdraw can read it
                    ' during the call; it is set back to 0 right after.
                    PeqEqPingZhi = 1
                    Peqdraw(i, PeqEqDataFc(i).Value, PeqEqDataQ(i).Value, 0, PeqEqType(i).SelectedIndex, True)
                    PeqEqPingZhi = 0
                Else
                    ' Unticked: the temporary curve is built with gain 0, and Peqdraw gets the
                    ' real gain.
                    PeqsetEqPxyTemp(i, PeqEqDataFc(i).Value, PeqEqDataQ(i).Value, 0, PeqEqType(i).SelectedIndex)
                    Peqdraw(i, PeqEqDataFc(i).Value, PeqEqDataQ(i).Value, PeqEqDataGain(i).Value, PeqEqType(i).SelectedIndex, True)
                End If
                TimerSendStart(1)
                Exit Sub
            End If
        Next
    End Sub

    Private Sub TabPagePeqPictureBox_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs)
        ' The HP handle is tested first, then the LP handle, then the enabled bands in index
        ' order, and the first hit wins.
        If e.X > PeqHpP.X - PrecisionNum - PrecisionNum And e.X < PeqHpP.X + PrecisionNum And e.Y > PeqHpP.Y - PrecisionNum - PrecisionNum And e.Y < PeqHpP.Y + PrecisionNum Then
            PeqEqN = UBound(PeqEqP) + 1
            TabPagePeqPictureBox.Cursor = Cursors.SizeAll
            PeqEqMouseDownLR = 1
            PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
            PeqDrawUpdate()
            PeqEqDataHPFc.Focus()

        ElseIf e.X > PeqLpP.X - PrecisionNum - PrecisionNum And e.X < PeqLpP.X + PrecisionNum And e.Y > PeqLpP.Y - PrecisionNum - PrecisionNum And e.Y < PeqLpP.Y + PrecisionNum Then
            PeqEqN = UBound(PeqEqP) + 2
            TabPagePeqPictureBox.Cursor = Cursors.SizeAll
            PeqEqMouseDownLR = 1
            PeqsetEqPxyTemp(PeqEqN, 0, 0, 0, 0)
            PeqDrawUpdate()
            PeqEqDataLPFc.Focus()
        Else
            ' Unticked bands cannot be hit.
            For i = 0 To UBound(PeqEqP)
                If PeqEqCheckBox(i).Checked Then
                    If e.X > PeqEqP(i).X - PrecisionNum - PrecisionNum And e.X < PeqEqP(i).X + PrecisionNum And e.Y > PeqEqP(i).Y - PrecisionNum - PrecisionNum And e.Y < PeqEqP(i).Y + PrecisionNum Then

                        ' Reads the form's current MouseButtons state, not e.Button; a press of
                        ' any other button leaves PeqEqMouseDownLR as it was.
                        If MouseButtons = Windows.Forms.MouseButtons.Left Then '左键
                            TabPagePeqPictureBox.Cursor = Cursors.SizeAll
                            PeqEqMouseDownLR = 1
                        ElseIf MouseButtons = Windows.Forms.MouseButtons.Right Then '右键
                            TabPagePeqPictureBox.Cursor = Cursors.SizeWE
                            PeqEqMouseDownLR = 2
                            ' A right press also stores the press location in startP.
                            startP = e.Location
                        End If
                        PeqEqN = i
                        If PeqEqPingZhiCheck(PeqEqN).Checked Then
                            PeqsetEqPxyTemp(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, 0, PeqEqType(PeqEqN).SelectedIndex)
                        Else
                            PeqsetEqPxyTemp(PeqEqN, PeqEqDataFc(PeqEqN).Value, PeqEqDataQ(PeqEqN).Value, PeqEqDataGain(PeqEqN).Value, PeqEqType(PeqEqN).SelectedIndex)
                        End If
                        PeqDrawUpdate()
                        ' Focus moves to the band's Fc control, so focus-driven selection and
                        ' highlighting line up with the clicked band.
                        PeqEqDataFc(i).Focus()
                        Exit Sub
                    End If
                End If

            Next
        End If
    End Sub

    Private Sub TabPagePeqPictureBox_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Releasing any button ends the drag mode and redraws the current selection.
        TabPagePeqPictureBox.Cursor = Common.myCursorStyle0
        PeqEqMouseDownLR = 0
        PeqDrawUpdate()
    End Sub

End Class
