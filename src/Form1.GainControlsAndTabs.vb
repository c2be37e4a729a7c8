' Drives nine vertical gain faders and the tab bar that switches the main panels, and fills
' default output PEQ settings. Each fader has a knob button on a picture-box track, a text box
' holding the value in dB, and an optional cap made of a button showing FontOn and a
' NumericUpDown. Dragging the knob, clicking the track, pressing Enter or turning the wheel first
' sets GainNum to the channel. The other side is then brought into step: knob position to text
' through getStr0, or text to knob position through getGainPy2. The accepted text is kept in
' GainStrData, and TimerSendStart(8) is called. Drag state is shared through startMove and startP,
' and tab clicks show one of eight group boxes or load a PEQ channel through selectPeq.
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.IO.Ports


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These panels are placed in GroupBoxMain by initBtitle, which shows one at a time.
    ''' </summary>
    Friend WithEvents GroupBoxSystem As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxGain As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxDelay As System.Windows.Forms.GroupBox

    '辅助模式

#Region "界面显示"

#Region "GroupBoxMain"
    ''' <summary>
    ''' Press point inside the knob or track, in that control's own coordinates; getGainPy uses its
    ''' Y as the drag reference.
    ''' </summary>
    Dim startP As PointF
    Private GroupBoxMain(7) As GroupBox
    ''' <summary>
    ''' Sends a four-digit hex code of num + 48, then " 00 01 ", then s unpadded; for example num =
    ''' 2 and s = 1 gives "0032 00 01 1".
    ''' </summary>
    Private Sub SendDataForGainOutPhase(ByVal num As Short, ByVal s As Short)
        Dim mStr As String = String.Format("{0:X4}", num + 48)
        SendData(mStr & " 00 01 " & CStr(s))
    End Sub

    ''' <summary>
    ''' Acts on whatever channel GainNum already holds from the last press or Enter, because the
    ''' sender is never looked up here.
    ''' </summary>
    Private Sub GainBt_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Text that is not a number (a lone sign typed and not yet entered) is refused first, so
        ' the step starts from the accepted value.
        If Not IsNumeric(GainText(GainNum).Text) Then errorShow()
        If e.Delta > 0 Then
            ' Text += 0.1 reads the text as a number and writes the sum back as text. Only
            ' wheel-up applies the cap; the -60 floor is applied later in setPbGain.
            GainText(GainNum).Text += 0.1
            checkVolMax()
        Else
            GainText(GainNum).Text -= 0.1
        End If
        ' setPbGain then validates the stepped text, clamps it to the channel's range, moves the
        ' knob and stores the result.
        setPbGain()
        TimerSendStart(8)
    End Sub

    ''' <summary>
    ''' Style 48 shows the exclamation icon; the box is then reset to the last accepted text, so a
    ''' rejected entry leaves the gain unchanged.
    ''' </summary>
    Private Sub errorShow()
        MsgBox("Error Data：" & GainText(GainNum).Text, 48, "Warning Messages ")
        GainText(GainNum).Text = GainStrData(GainNum)
    End Sub
    ''' <summary>
    ''' Moves the knob to match the typed value. Channels 0 to 7 span -60 to +15 dB, giving gL = 75
    ''' as the full span and gR = 15 as the top. Channel 8 spans -60 to 0. For example, "20" on
    ''' channel 0 becomes +15 and shows "15.0", and "-70" becomes -60 and shows "-60.0".
    ''' </summary>
    Private Sub setPbGain()
        ' Rejects empty text, a lone sign, a sign followed by a bare dot, and more than one dot.
        ' errorShow puts back the last accepted value from GainStrData.
        If Trim(GainText(GainNum).Text) = "" Or Trim(GainText(GainNum).Text) = "+" Or Trim(GainText(GainNum).Text) = "-" Or Trim(GainText(GainNum).Text) = "+." Or Trim(GainText(GainNum).Text) = "-." Or Len(GainText(GainNum).Text) - Len(Replace(GainText(GainNum).Text, ".", "")) > 1 Then
            errorShow()
            Exit Sub
        End If
        Dim Ma(2) As String
        Ma(0) = "+-0123456789"
        Ma(1) = "0123456789"
        Ma(2) = "0123456789."
        ' The first character may be a sign or a digit; every later character must be a digit or a
        ' dot, so a sign can only lead.
        Dim m As String = Mid(GainText(GainNum).Text, 1, 1)
        Dim x As Integer = 0
        For i As Integer = 1 To Ma(0).Length
            If m = Mid(Ma(0), i, 1) Then
                x = 1
                Exit For
            End If
        Next
        If x = 0 Then
            errorShow()
        End If
        If GainText(GainNum).Text.Length > 1 Then
            Dim str As String = GainText(GainNum).Text
            For i As Integer = 2 To Len(GainText(GainNum).Text)
                m = Mid(GainText(GainNum).Text, i, 1)
                x = 0
                For j As Integer = 1 To Ma(2).Length
                    If m = Mid(Ma(2), j, 1) Then
                        x = 1
                        Exit For
                    End If
                Next
                If x = 0 Then
                    errorShow()
                    Exit For
                End If
            Next
        End If
        ' The text is converted implicitly to Single here; the checks above have already turned
        ' anything malformed back into the last accepted value.
        Dim dbl As Single = GainText(GainNum).Text
        Dim p As Point = GainBt(GainNum).Location
        Dim gL As Short = 75
        Dim gR As Short = 15
        If GainNum = 8 Then
            gL = 60
            gR = 0
        End If
        ' Assigning these strings to a Single converts them back to numbers, so dbl ends up at -60
        ' or at gR.
        If dbl < -60.0 Then
            dbl = "-60.0"
        ElseIf dbl > gR Then
            dbl = "+" & gR.ToString & ".0"
        End If
        ' getGainPy2 turns the clamped value into the knob's Y from the track's top, height, top
        ' value and span.
        p.Y = getGainPy2(GainPictureBox(GainNum).Location.Y, GainPictureBox(GainNum).ClientSize.Height, gR, dbl, gL)
        GainBt(GainNum).Location = p

        ' FormatNumber rounds to one decimal, so -12.34 becomes "-12.3" and 3 becomes "3.0".
        If dbl >= 0 Then
            GainText(GainNum).Text = FormatNumber(dbl, 1, , , )
        Else
            GainText(GainNum).Text = FormatNumber(dbl, 1, , , )
        End If
        ' GainStrData is the fallback used by errorShow and by GainText_LostFocus.
        GainStrData(GainNum) = GainText(GainNum).Text
    End Sub
    ''' <summary>
    ''' Filters single keys: digits, backspace, at most one dot, one plus and one minus. Where the
    ''' sign sits is left for setPbGain to check.
    ''' </summary>
    Private Sub GainText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' The text of the box typed in, as it stands after the key replaces the selected part.
        Dim t As String = sender.Text.Remove(sender.SelectionStart, sender.SelectionLength)
        ' Chr(8) is backspace, which must pass so the user can delete.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "." Then
            If e.KeyChar = "." And InStr(t, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        ElseIf e.KeyChar = "+" Then
            If InStr(t, "+") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        ElseIf e.KeyChar = "-" Then
            If InStr(t, "-") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' On Enter, finds which box raised the event, applies the cap, then moves the knob and sends.
    ''' SelectAll lets the next typing replace the whole value.
    ''' </summary>
    Private Sub GainText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            Dim i As Integer
            For i = 0 To UBound(GainText)
                ' The sender is matched to its slot by comparing hash codes; GainText_MouseWheel
                ' and the button handlers use the same lookup.
                If GainText(i).GetHashCode = sender.GetHashCode Then
                    GainNum = i
                    Exit For
                End If
            Next
            checkVolMax()
            setPbGain()
            TimerSendStart(8)
            GainText(GainNum).SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Leaving any box resets every box to its last accepted text, so digits typed without Enter
    ''' are dropped.
    ''' </summary>
    Private Sub GainText_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Integer
        For i = 0 To UBound(GainStrData)
            GainText(i).Text = GainStrData(i)
        Next
    End Sub
    ''' <summary>
    ''' Unlike the knob's wheel handler, this one first sets GainNum from the sender, so the box
    ''' under the wheel is the one changed.
    ''' </summary>
    Private Sub GainText_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim i As Integer
        For i = 0 To UBound(GainText)
            If sender.GetHashCode = GainText(i).GetHashCode Then
                GainNum = i
                Exit For
            End If
        Next
        ' As on the knob: text that is not a number is refused before the step.
        If Not IsNumeric(GainText(GainNum).Text) Then errorShow()
        If e.Delta > 0 Then
            GainText(GainNum).Text += 0.1
            checkVolMax()
        Else
            GainText(GainNum).Text -= 0.1
        End If
        setPbGain()
        TimerSendStart(8)
    End Sub
    ''' <summary>
    ''' startMove = 1 marks a press with no movement yet. Channels above 3 use the po images and the
    ''' rest use the p images; the 1 variant marks the pressed look.
    ''' </summary>
    Private Sub GainBt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        startP = e.Location
        startMove = 1
        Dim i As Integer
        For i = 0 To UBound(GainBt)
            If GainBt(i).GetHashCode = sender.GetHashCode Then
                GainNum = i
                If GainNum > 3 Then
                    GainBt(GainNum).BackgroundImage = My.Resources.po1
                Else
                    GainBt(GainNum).BackgroundImage = My.Resources.p1
                End If
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' A value is sent only if the knob actually moved (startMove = 2), so a plain click on the
    ''' knob sends nothing.
    ''' </summary>
    Private Sub GainBt_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If startMove = 2 Then TimerSendStart(8)
        startMove = 0
    End Sub
    ''' <summary>
    ''' Drag: getGainPy derives the new Y from the knob's Y, the mouse Y and the press Y. The result
    ''' is clamped between getGainPy0 at the track top and getGainPy1 at its bottom, then clamped
    ''' again below the cap.
    ''' </summary>
    Private Sub GainBt_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If startMove <> 0 Then
            Dim p As Point = e.Location
            p.X = GainBt(GainNum).Location.X
            p.Y = getGainPy(GainBt(GainNum).Location.Y, p.Y, CInt(startP.Y))
            If p.Y < getGainPy0(GainPictureBox(GainNum).Location.Y) Then
                p.Y = getGainPy0(GainPictureBox(GainNum).Location.Y)
            ElseIf p.Y > getGainPy1(GainPictureBox(GainNum).Location.Y, GainPictureBox(GainNum).ClientSize.Height) Then
                p.Y = getGainPy1(GainPictureBox(GainNum).Location.Y, GainPictureBox(GainNum).ClientSize.Height)
            End If
            ' The cap is converted to dB below the track top: the top is +15 on channels 0 to 7
            ' and 0 on channel 8. With jiange = 20, a cap of 6 on channel 0 gives -9, so the knob
            ' may rise no higher than 9 × 20 / 6 = 30 px below the top.
            Dim volMax As Decimal = 0
            If GainVolMaxBt(GainNum).Text = FontOn Then
                If GainNum = 8 Then
                    volMax = GainVolMaxNum(GainNum).Value
                Else
                    volMax = GainVolMaxNum(GainNum).Value - 15
                End If
            End If
            If p.Y < getGainPy0(GainPictureBox(GainNum).Location.Y) - volMax * jiange / 6 Then
                p.Y = getGainPy0(GainPictureBox(GainNum).Location.Y) - volMax * jiange / 6
            End If
            GainBt(GainNum).Location = p
            setTextGain()
            ' Marks the drag as moved so the release handler sends the value.
            startMove = 2
        End If
    End Sub
    ''' <summary>
    ''' Restores the idle image for the channel in GainNum, using the same po/p split as the press
    ''' handlers.
    ''' </summary>
    Private Sub GainBt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If GainNum > 3 Then
            GainBt(GainNum).BackgroundImage = My.Resources.po0
        Else
            GainBt(GainNum).BackgroundImage = My.Resources.p0
        End If
    End Sub
    ''' <summary>
    ''' Releasing on the track sends only if a move happened, then resets the knob of the clicked
    ''' track to its idle image.
    ''' </summary>
    Private Sub GainPictureBox_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If startMove = 2 Then TimerSendStart(8)
        startMove = 0
        Dim i As Integer
        For i = 0 To 11
            If GainPictureBox(i).GetHashCode = sender.GetHashCode Then
                GainNum = i
                If GainNum > 3 Then
                    GainBt(GainNum).BackgroundImage = My.Resources.po0
                Else
                    GainBt(GainNum).BackgroundImage = My.Resources.p0
                End If
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Only clicks whose X lies between 20 and 40 in the track, the knob column, are handled.
    ''' startMove is set to 2, so the release always sends.
    ''' </summary>
    Private Sub GainPictureBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        startP = e.Location
        If e.X > 19 And e.X < 41 Then
            startMove = 2
            Dim y As Integer
            Dim i As Integer
            For i = 0 To 11
                If GainPictureBox(i).GetHashCode = sender.GetHashCode Then
                    GainNum = i
                    Exit For
                End If
            Next
            If GainNum > 3 Then
                GainBt(GainNum).BackgroundImage = My.Resources.po1
            Else
                GainBt(GainNum).BackgroundImage = My.Resources.p1
            End If
            ' e.Y is relative to the picture box, so adding its Location.Y gives the form Y of the
            ' knob; the 10 offset and the -7 and -16 bounds keep it on the track.
            y = e.Y + GainPictureBox(GainNum).Location.Y - 10
            If y < GainPictureBox(GainNum).Location.Y - 7 Then y = GainPictureBox(GainNum).Location.Y - 7
            If y > GainPictureBox(GainNum).Location.Y + GainPictureBox(GainNum).Height - 16 Then y = GainPictureBox(GainNum).Location.Y + GainPictureBox(GainNum).Height - 16
            ' Each click steps the knob jiange / 6 × 5 px toward the click (about 16.7 px with
            ' jiange = 20), even if the click is nearer. Only when that step would pass a track
            ' end does the knob land on the clamped click point.
            If y > GainBt(GainNum).Location.Y Then
                If GainBt(GainNum).Location.Y + jiange / 6 * 5 < GainPictureBox(GainNum).Location.Y + GainPictureBox(GainNum).Height - 16 Then
                    y = GainBt(GainNum).Location.Y + jiange / 6 * 5
                End If
            ElseIf y < GainBt(GainNum).Location.Y Then
                If GainBt(GainNum).Location.Y - jiange / 6 * 5 > GainPictureBox(GainNum).Location.Y - 7 Then
                    y = GainBt(GainNum).Location.Y - jiange / 6 * 5
                End If
            End If
            ' The same cap limit as in GainBt_MouseWheel's drag path keeps a track click from
            ' lifting the knob above the cap.
            Dim volMax As Decimal = 0
            If GainVolMaxBt(GainNum).Text = FontOn Then
                If GainNum = 8 Then
                    volMax = GainVolMaxNum(GainNum).Value
                Else
                    volMax = GainVolMaxNum(GainNum).Value - 15
                End If
            End If
            If y < getGainPy0(GainPictureBox(GainNum).Location.Y) - volMax * jiange / 6 Then
                y = getGainPy0(GainPictureBox(GainNum).Location.Y) - volMax * jiange / 6
            End If
            GainBt(GainNum).Location = New Point(GainBt(GainNum).Location.X, y)
            setTextGain()
        End If
    End Sub
    ''' <summary>
    ''' Reverse of setPbGain: getStr0 reads the dB value from the knob's Y. The cap is then applied,
    ''' and the text is formatted to one decimal and stored as accepted.
    ''' </summary>
    Private Sub setTextGain()
        Dim p As Point = GainBt(GainNum).Location
        Dim str As String
        Dim gL As Short = 75
        Dim gR As Short = 15
        If GainNum = 8 Then
            gL = 60
            gR = 0
        End If
        str = getStr0(gL, p.Y, GainPictureBox(GainNum).Location.Y, GainPictureBox(GainNum).ClientSize.Height, gR)
        GainText(GainNum).Text = str
        checkVolMax()
        GainText(GainNum).Text = FormatNumber(GainText(GainNum).Text, 1, , , )
        GainStrData(GainNum) = GainText(GainNum).Text
    End Sub
    ''' <summary>
    ''' Applies only while the cap button reads FontOn. For example, a cap of 6 turns "9.5" into
    ''' "6"; values at or below the cap stay.
    ''' </summary>
    Private Sub checkVolMax()
        If GainVolMaxBt(GainNum).Text = FontOn Then
            ' Text that is not a number is left for setPbGain to refuse.
            If IsNumeric(GainText(GainNum).Text) AndAlso CDbl(GainText(GainNum).Text) > GainVolMaxNum(GainNum).Value Then
                GainText(GainNum).Text = GainVolMaxNum(GainNum).Value
            End If
        End If
    End Sub
    ''' <summary>
    ''' Per-channel controls indexed 0 to 8 by GainNum; index 8 is the channel with the -60 to 0
    ''' range.
    ''' </summary>
    Private GainVolMaxBt(8) As Button
    Private GainVolMaxNum(8) As NumericUpDown
    Private GainText(8) As TextBox
    Private GainPictureBox(8) As PictureBox
    Private GainBt(8) As Button
    ''' <summary>
    ''' Channel currently being edited; it is set by the press, Enter and text-wheel handlers and
    ''' read by every helper here.
    ''' </summary>
    Private GainNum As Short
    ''' <summary>
    ''' 0 means idle, 1 means the knob is pressed but not moved, and 2 means it moved or the track
    ''' was clicked, so a release should send.
    ''' </summary>
    Private startMove
    Private GainStrData(8) As String
    ''' <summary>
    ''' Pixel spacing that, divided by 6, scales the cap limit and the track-click step.
    ''' </summary>
    Private jiange As Single = 20
#End Region
    ''' <summary>
    ''' Pairs the eight panels with the fifteen tab buttons, highlights the system tab first, and
    ''' routes every tab to Btitle_Click.
    ''' </summary>
    Private Sub initBtitle()
        GroupBoxMain(0) = GroupBoxPanel
        GroupBoxMain(1) = GroupBoxSystem
        GroupBoxMain(2) = GroupBoxMatrix
        GroupBoxMain(3) = GroupBoxGain
        GroupBoxMain(4) = GroupBoxDelay
        GroupBoxMain(5) = GroupBoxVumeter
        GroupBoxMain(6) = GroupBoxEq
        GroupBoxMain(7) = GroupBoxTest
        Btitle(0) = BtPanel
        Btitle(1) = BtSystemset
        Btitle(2) = BtRoute
        Btitle(3) = BtGain
        Btitle(4) = BtDelay
        Btitle(5) = BtVumeter
        Btitle(6) = BtInputA
        Btitle(7) = BtInputB
        Btitle(8) = BtInputC
        Btitle(9) = BtInputD
        Btitle(10) = BtOutputA
        Btitle(11) = BtOutputB
        Btitle(12) = BtOutputC
        Btitle(13) = BtOutputD
        Btitle(14) = BtTest
        Btitle(1).BackColor = SystemColors.Highlight
        Dim i As Integer
        For i = 0 To UBound(Btitle)
            AddHandler Btitle(i).Click, AddressOf Btitle_Click
        Next
    End Sub
    ''' <summary>
    ''' Highlights the clicked tab, greys all others, and shows the matching panel.
    ''' </summary>
    Private Sub Btitle_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Integer
        For i = 0 To UBound(Btitle)
            If sender.GetHashCode = Btitle(i).GetHashCode Then
                Btitle(i).BackColor = SystemColors.Highlight
                showGroupBoxMain(i)
            Else
                Btitle(i).BackColor = Color.FromArgb(255, 50, 50, 50)
            End If
        Next
        ' Only tabs 6 to 13 do more: they select PEQ channel 0 to 7 and call selectPeq, skipping
        ' the reload when that channel is already current.
        Select Case sender.GetHashCode
            Case Btitle(0).GetHashCode
            Case Btitle(1).GetHashCode
            Case Btitle(2).GetHashCode
            Case Btitle(3).GetHashCode
            Case Btitle(4).GetHashCode
            Case Btitle(5).GetHashCode
            Case Btitle(6).GetHashCode
                If PeqChN = 0 Then Exit Sub
                PeqChN = 0
                selectPeq(PeqChN)
            Case Btitle(7).GetHashCode
                If PeqChN = 1 Then Exit Sub
                PeqChN = 1
                selectPeq(PeqChN)
            Case Btitle(8).GetHashCode
                If PeqChN = 2 Then Exit Sub
                PeqChN = 2
                selectPeq(PeqChN)
            Case Btitle(9).GetHashCode
                If PeqChN = 3 Then Exit Sub
                PeqChN = 3
                selectPeq(PeqChN)
            Case Btitle(10).GetHashCode
                If PeqChN = 4 Then Exit Sub
                PeqChN = 4
                selectPeq(PeqChN)
            Case Btitle(11).GetHashCode
                If PeqChN = 5 Then Exit Sub
                PeqChN = 5
                selectPeq(PeqChN)
            Case Btitle(12).GetHashCode
                If PeqChN = 6 Then Exit Sub
                PeqChN = 6
                selectPeq(PeqChN)
            Case Btitle(13).GetHashCode
                If PeqChN = 7 Then Exit Sub
                PeqChN = 7
                selectPeq(PeqChN)
            Case Btitle(14).GetHashCode
        End Select
    End Sub
    ''' <summary>
    ''' Tabs 0 to 5 show the panel with the same index, tabs 6 to 13 all share panel 6, and tab 14
    ''' shows panel 7. For example, index 11 shows the EQ panel.
    ''' </summary>
    Private Sub showGroupBoxMain(ByVal Index As Short)
        Select Case Index
            Case 0
            Case 1
            Case 2
            Case 3
            Case 4
            Case 5
            Case 6, 7, 8, 9, 10, 11, 12, 13
                Index = 6
            Case 14
                Index = 7
        End Select
        Dim i As Integer
        For i = 0 To UBound(GroupBoxMain)
            If i = Index Then
                GroupBoxMain(i).Visible = True
            Else
                GroupBoxMain(i).Visible = False
            End If
        Next
    End Sub
#End Region

#Region "全局"
    ''' <summary>
    ''' Highest output channel index; initOut fills channels 0 through this value.
    ''' </summary>
    Private PeqChNMax As Short = 7 '最大通道序号


    '输出通道Peq滤波器参数
    Private OutPeqDataFc(7, 15) As Single '频率
    Private OutPeqDataQ(7, 15) As Single '品质因数
    Private OutPeqDataGain(7, 15) As Single '增益dB
    Private OutPeqEqType(7, 15) As Short '均衡类型
    Private OutPeqCheckBox(7, 15) As Boolean '通断
    Private OutPeqDataPingZhi(7, 15) As Boolean 'K型均衡,平直调整
    Private OutPeqDataHPFc(7) As Single '高通转折频率
    Private OutPeqDataLPFc(7) As Single '低通转折频率
    Private OutPeqDataHPFilterNum(7) As Short '高通通断
    Private OutPeqDataLPFilterNum(7) As Short '低通通断
    Private OutPeqBypass(7) As Short 'Peq旁通

#End Region


#Region "初始化通道数据"
    ''' <summary>
    ''' Resets every output channel's PEQ. Band centre frequencies are spread evenly on the
    ''' setDataFc scale between xA and xB, leaving out both ends. With UBound(PeqEqP) = 15, the
    ''' divisor is 17 and band j sits (j + 1)/17 of the way up.
    ''' </summary>
    Private Sub initOut()
        Dim xA As Integer = 20
        Dim xB As Integer = 20000
        Dim i As Integer, j As Integer
        For i = 0 To PeqChNMax
            For j = 0 To UBound(PeqEqP)
                ' With TestMode 0, the band range depends on the channel: channels 0 to 4 use 20
                ' to 20000, channel 5 starts at 800 or 1000 depending on BtDevice(1), channel 6
                ' uses 200 to 3000, and channel 7 tops out at 2000 or 800. In other modes, xA and
                ' xB keep 20 and 20000.
                If TestMode = 0 Then
                    If i < 5 Then
                        xA = 20
                        xB = 20000
                    ElseIf i = 5 Then
                        If BtDevice(1).Checked Then
                            xA = 800
                            xB = 20000
                        Else
                            xA = 1000
                            xB = 20000
                        End If
                    ElseIf i = 6 Then
                        xA = 200
                        xB = 3000
                    ElseIf i = 7 Then
                        If BtDevice(1).Checked Then
                            xA = 20
                            xB = 2000
                        Else
                            xA = 20
                            xB = 800
                        End If
                    End If
                End If

                ' getDataFc converts the interpolated point back from the setDataFc scale into a
                ' frequency.
                OutPeqDataFc(i, j) = getDataFc(setDataFc(xA) + (setDataFc(xB) - setDataFc(xA)) / (UBound(PeqEqP) + 2) * (j + 1))
                OutPeqDataQ(i, j) = PeqEqDataQ(j).Value

                ' With TestMode 0, the last band starts switched off on channels 0 to 3; in every
                ' other case all bands start on.
                If TestMode = 0 Then
                    If j = UBound(PeqEqP) And i < 4 Then
                        OutPeqCheckBox(i, j) = False
                    Else
                        OutPeqCheckBox(i, j) = True
                    End If
                Else
                    OutPeqCheckBox(i, j) = True
                End If

                OutPeqDataGain(i, j) = 0
                OutPeqEqType(i, j) = 0
                OutPeqDataPingZhi(i, j) = PeqEqPingZhiCheck(j).Checked
            Next
            ' Corner frequencies come from the editor controls with both filters and bypass off;
            ' the block below then overrides channels 5 to 7 when TestMode is 0.
            OutPeqDataHPFc(i) = PeqEqDataHPFc.Value
            OutPeqDataLPFc(i) = PeqEqDataLPFc.Value
            OutPeqDataHPFilterNum(i) = 0
            OutPeqDataLPFilterNum(i) = 0
            OutPeqBypass(i) = 0
        Next


        ' With TestMode 0, channels 5, 6 and 7 get matching filter corners: a high-pass on 5,
        ' high- and low-pass on 6 from 200 to 3000, and a low-pass on 7, each with filter number
        ' 6. The corners for 5 and 7 follow BtDevice(1), like the band ranges above.
        If TestMode = 0 Then
            If BtDevice(1).Checked Then
                OutPeqDataHPFc(5) = 800
            Else
                OutPeqDataHPFc(5) = 1000
            End If
            OutPeqDataHPFilterNum(5) = 6
            OutPeqDataLPFc(5) = 20000
            OutPeqDataLPFilterNum(5) = 0

            OutPeqDataHPFc(6) = 200
            OutPeqDataHPFilterNum(6) = 6
            OutPeqDataLPFc(6) = 3000
            OutPeqDataLPFilterNum(6) = 6

            OutPeqDataHPFc(7) = 20
            OutPeqDataHPFilterNum(7) = 0
            If BtDevice(1).Checked Then
                OutPeqDataLPFc(7) = 2000
            Else
                OutPeqDataLPFc(7) = 800
            End If
            OutPeqDataLPFilterNum(7) = 6
        End If
    End Sub

#End Region


    '辅助
    Private PeqEqDataQ(15) As NumericUpDown
    ''' <summary>
    ''' Together with PeqEqDataQ, these per-band editor controls supply each band's starting Q and
    ''' flat flag in initOut.
    ''' </summary>
    Private PeqEqPingZhiCheck(15) As CheckBox


End Class
