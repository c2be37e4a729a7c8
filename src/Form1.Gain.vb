' Runs the gain panel of the form: it gathers the designer's controls into per-channel arrays,
' where indices 0 to 7 are single channels and index 8 holds the "All" controls, wires one shared
' handler per event, and draws dB scale bitmaps as slider backgrounds. initGain must run first,
' because every handler finds its channel by searching these arrays for the sender. The limit
' handlers keep a channel's gain text at or below its NumericUpDown maximum. Handlers store the
' channel index in the shared GainNum before calling setPbGain. The mute and phase buttons switch
' between two back colours and send a short text command through SendData; setVLevel colours a
' label-based level meter.
Option Explicit On
Option Infer On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' GainMuteBt has nine slots so index 8 can hold the "All" mute button; GainOutPhase has only
    ''' eight, one per channel, and is wired in its own loop in initGain.
    ''' </summary>
    Dim GainMuteBt(8), GainOutPhase(7) As Button
    ''' <summary>
    ''' Holds whichever scale bitmap was drawn last; each draw method replaces it, while picture
    ''' boxes that were given an earlier bitmap keep that one as their background.
    ''' </summary>
    Dim PictureBoxGainImage As Bitmap
    ''' <summary>
    ''' Graphics surface bound to PictureBoxGainImage, created fresh by each draw method for its new
    ''' bitmap.
    ''' </summary>
    Dim PictureBoxGainG As Graphics

    ''' <summary>
    ''' Lights a vertical bar of labels for a dB level, with index 0 at the top: each threshold met
    ''' turns one more label on, so a level of -10 lights indices 34 down to 6. The array needs at
    ''' least 35 labels.
    ''' </summary>
    Private Sub setVLevel(ByVal LevelLabel() As Label, ByVal level As Single)
        Dim i As Integer

        ' Clears every label first so that segments lit by an earlier, higher level go dark again;
        ' a level below -51 leaves the whole bar dark.
        For i = 0 To UBound(LevelLabel)
            LevelLabel(i).BackColor = SystemColors.WindowFrame
        Next i

        ' Green segments are 1.5 dB apart, from -51 at index 34 up to -4.5 at index 3.
        If level >= -51.0 Then LevelLabel(34).BackColor = Color.LightGreen '-51dB
        If level >= -49.5 Then LevelLabel(33).BackColor = Color.LightGreen '-49.5dB
        If level >= -48.0 Then LevelLabel(32).BackColor = Color.LightGreen '-48dB
        If level >= -46.5 Then LevelLabel(31).BackColor = Color.LightGreen
        If level >= -45.0 Then LevelLabel(30).BackColor = Color.LightGreen
        If level >= -43.5 Then LevelLabel(29).BackColor = Color.LightGreen
        If level >= -42.0 Then LevelLabel(28).BackColor = Color.LightGreen
        If level >= -40.5 Then LevelLabel(27).BackColor = Color.LightGreen
        If level >= -39.0 Then LevelLabel(26).BackColor = Color.LightGreen
        If level >= -37.5 Then LevelLabel(25).BackColor = Color.LightGreen
        If level >= -36.0 Then LevelLabel(24).BackColor = Color.LightGreen
        If level >= -34.5 Then LevelLabel(23).BackColor = Color.LightGreen
        If level >= -33.0 Then LevelLabel(22).BackColor = Color.LightGreen
        If level >= -31.5 Then LevelLabel(21).BackColor = Color.LightGreen
        If level >= -30.0 Then LevelLabel(20).BackColor = Color.LightGreen
        If level >= -28.5 Then LevelLabel(19).BackColor = Color.LightGreen
        If level >= -27.0 Then LevelLabel(18).BackColor = Color.LightGreen
        If level >= -25.5 Then LevelLabel(17).BackColor = Color.LightGreen
        If level >= -24.0 Then LevelLabel(16).BackColor = Color.LightGreen
        If level >= -22.5 Then LevelLabel(15).BackColor = Color.LightGreen
        If level >= -21.0 Then LevelLabel(14).BackColor = Color.LightGreen
        If level >= -19.5 Then LevelLabel(13).BackColor = Color.LightGreen
        If level >= -18.0 Then LevelLabel(12).BackColor = Color.LightGreen
        If level >= -16.5 Then LevelLabel(11).BackColor = Color.LightGreen
        If level >= -15.0 Then LevelLabel(10).BackColor = Color.LightGreen
        If level >= -13.5 Then LevelLabel(9).BackColor = Color.LightGreen
        If level >= -12.0 Then LevelLabel(8).BackColor = Color.LightGreen
        If level >= -10.5 Then LevelLabel(7).BackColor = Color.LightGreen
        If level >= -9.0 Then LevelLabel(6).BackColor = Color.LightGreen
        If level >= -7.5 Then LevelLabel(5).BackColor = Color.LightGreen
        If level >= -6.0 Then LevelLabel(4).BackColor = Color.LightGreen
        If level >= -4.5 Then LevelLabel(3).BackColor = Color.LightGreen


        ' The top three segments use warning colours: yellow from -3 and 0 dB, and red only from
        ' 2.737 upward, so a level of 1.0 lights index 1 but not index 0.
        If level >= -3.0 Then LevelLabel(2).BackColor = Color.Yellow
        If level >= 0 Then LevelLabel(1).BackColor = Color.Yellow
        If level >= 2.737 Then LevelLabel(0).BackColor = Color.Red
    End Sub


    ''' <summary>
    ''' Fills the control arrays, sets each channel's limit range by TestMode, wires every handler,
    ''' and draws the scale backgrounds. It must run before any gain event arrives, because the
    ''' handlers index these arrays.
    ''' </summary>
    Private Sub initGain()
        Dim i As Integer

        GainVolMaxBt(0) = InputVolMaxButton
        GainVolMaxBt(1) = Button83
        GainVolMaxBt(2) = Button84
        GainVolMaxBt(3) = Button85
        GainVolMaxBt(4) = Button86
        GainVolMaxBt(5) = Button87
        GainVolMaxBt(6) = Button88
        GainVolMaxBt(7) = Button89
        GainVolMaxBt(8) = GainVolMaxBtAll

        GainVolMaxNum(0) = InputVolMax
        GainVolMaxNum(1) = NumericUpDown43
        GainVolMaxNum(2) = NumericUpDown44
        GainVolMaxNum(3) = NumericUpDown45
        GainVolMaxNum(4) = NumericUpDown46
        GainVolMaxNum(5) = NumericUpDown47
        GainVolMaxNum(6) = NumericUpDown48
        GainVolMaxNum(7) = NumericUpDown49
        GainVolMaxNum(8) = GainVolMaxNumAll

        GainPictureBox(0) = PictureBox6
        GainPictureBox(1) = PictureBox1
        GainPictureBox(2) = PictureBox2
        GainPictureBox(3) = PictureBox3
        GainPictureBox(4) = PictureBox8
        GainPictureBox(5) = PictureBox7
        GainPictureBox(6) = PictureBox5
        GainPictureBox(7) = PictureBox4
        GainPictureBox(8) = GainPictureBoxAll

        GainBt(0) = Button19
        GainBt(1) = Button16
        GainBt(2) = Button21
        GainBt(3) = Button25
        GainBt(4) = Button64
        GainBt(5) = Button34
        GainBt(6) = Button31
        GainBt(7) = Button28
        GainBt(8) = GainBtAll

        GainText(0) = TextBox11
        GainText(1) = TextBox1
        GainText(2) = TextBox2
        GainText(3) = TextBox3
        GainText(4) = TextBox7
        GainText(5) = TextBox6
        GainText(6) = TextBox5
        GainText(7) = TextBox4
        GainText(8) = GainTextAll

        GainMuteBt(0) = Button20
        GainMuteBt(1) = Button18
        GainMuteBt(2) = Button23
        GainMuteBt(3) = Button27
        GainMuteBt(4) = Button66
        GainMuteBt(5) = Button36
        GainMuteBt(6) = Button33
        GainMuteBt(7) = Button30
        GainMuteBt(8) = GainMuteBtAll

        GainOutPhase(0) = Button24
        GainOutPhase(1) = Button17
        GainOutPhase(2) = Button22
        GainOutPhase(3) = Button26
        GainOutPhase(4) = Button65
        GainOutPhase(5) = Button35
        GainOutPhase(6) = Button32
        GainOutPhase(7) = Button29

        ' Only the eight channel limits are set here; the "All" limit at index 8 keeps its
        ' designer settings.
        For i = 0 To 7
            ' With TestMode 0 the limit is fixed at 6 and its button is locked on and disabled.
            ' Otherwise the limit may go up to 15 and the button can be toggled. These values are
            ' set before the ValueChanged handlers are attached further down, so no clamping or
            ' sending happens here.
            If TestMode = 0 Then
                '增益最大值调节
                GainVolMaxNum(i).Maximum = 6
                GainVolMaxNum(i).Value = 6
                GainVolMaxBt(i).BackColor = Color.LimeGreen
                GainVolMaxBt(i).Text = FontOn

                GainVolMaxBt(i).Cursor = Cursors.No
                GainVolMaxBt(i).Enabled = False
            Else
                GainVolMaxNum(i).Maximum = 15
                GainVolMaxNum(i).Value = 15
                GainVolMaxBt(i).Cursor = Cursors.Hand
                GainVolMaxBt(i).Enabled = True
            End If
        Next i
        '増益最大ラインイン、USBIN、NET、DANTE調節選択時
        GainVolMaxNum(5).Maximum = 0
        ' Channel 5 gets a 0 limit whatever TestMode is, overriding the loop above. Lowering
        ' Maximum first also pulls its current Value down to 0.
        GainVolMaxNum(5).Value = 0

        ' Includes the "All" slider button at index 8.
        For Each gainButton As Button In GainBt
            gainButton.Cursor = Common.myCursorStyle1
        Next

        ' Takes each text box's initial text as the starting gain string; GainStrData must not
        ' have more slots than GainText has.
        For i = 0 To UBound(GainStrData)
            GainStrData(i) = GainText(i).Text
        Next

        ' Phase buttons exist only for channels 0 to 7, so they are wired apart from the nine-slot
        ' loop below.
        For i = 0 To UBound(GainOutPhase)
            '输出-180度
            AddHandler GainOutPhase(i).Click, AddressOf GainOutPhase_Click

        Next

        ' Runs over all nine slots, so the "All" controls share the same handlers as the channels
        ' and are told apart only by their index.
        For i = 0 To UBound(GainBt)
            '增益最大值选择
            AddHandler GainVolMaxBt(i).Click, AddressOf GainVolMaxBt_Click

            '增益最大值调节
            AddHandler GainVolMaxNum(i).ValueChanged, AddressOf GainVolMaxNum_ValueChanged

            '增益滑动
            AddHandler GainPictureBox(i).MouseDown, AddressOf GainPictureBox_MouseDown

            AddHandler GainPictureBox(i).MouseUp, AddressOf GainPictureBox_MouseUp


            AddHandler GainBt(i).MouseDown, AddressOf GainBt_MouseDown

            AddHandler GainBt(i).MouseUp, AddressOf GainBt_MouseUp

            AddHandler GainBt(i).MouseMove, AddressOf GainBt_MouseMove

            AddHandler GainBt(i).LostFocus, AddressOf GainBt_LostFocus
            AddHandler GainBt(i).MouseWheel, AddressOf GainBt_MouseWheel


            '增益文本控制
            AddHandler GainText(i).KeyPress, AddressOf GainText_KeyPress
            AddHandler GainText(i).KeyDown, AddressOf GainText_KeyDown

            AddHandler GainText(i).LostFocus, AddressOf GainText_LostFocus
            AddHandler GainText(i).MouseWheel, AddressOf GainText_MouseWheel

            '增益静音
            AddHandler GainMuteBt(i).Click, AddressOf GainMuteBt_Click

            ' GainNum is set to the loop index before each setPbGain call, the same order the
            ' click and value handlers use.
            GainNum = CShort(i)
            setPbGain()
        Next

        ' The scale drawing resizes the picture boxes, so setPbGain is called again for every slot
        ' once both bitmaps and heights are in place.
        drawPictureBoxGain60to15dB()
        drawPictureBoxGain60dB0()
        For i = 0 To UBound(GainBt)
            '增益滑动
            GainNum = CShort(i)
            setPbGain()
        Next
    End Sub
    ''' <summary>
    ''' Toggles a channel's gain limit. Switching it on also pulls the gain text down to the limit:
    ''' with a limit of 6 and text "9" the text becomes "6", then TimerSendStart(8) runs and the
    ''' slider is redrawn. Switching it off leaves the gain as it is.
    ''' </summary>
    Private Sub GainVolMaxBt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Integer
        For i = 0 To UBound(GainVolMaxBt)
            ' Finds the clicked button's channel by matching hash codes against the array; Exit
            ' For stops at the first match.
            If GainVolMaxBt(i).GetHashCode = sender.GetHashCode Then '判断sender和button1.GetHashCode哪个相等
                GainNum = CShort(i)
                ' The button's text doubles as its state, FontOn or FontOff, and the other
                ' handlers read that same text.
                If sender.Text = FontOff Then
                    sender.Text = FontOn
                    sender.BackColor = Color.LimeGreen
                    ' TimerSendStart runs only when the text was actually lowered; setPbGain still
                    ' runs either way.
                    If CDbl(GainText(GainNum).Text) > CDbl(GainVolMaxNum(GainNum).Value) Then
                        GainText(GainNum).Text = CStr(GainVolMaxNum(GainNum).Value)
                        TimerSendStart(8)
                    End If

                    setPbGain()
                Else

                    ' Turning the limit off changes only how the button looks; no data is sent.
                    sender.Text = FontOff
                    sender.BackColor = SystemColors.Highlight '和按下背景色一样
                End If
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' When a limit value changes and that channel's limit button shows FontOn, a gain above the
    ''' new maximum is cut to it, then sent and redrawn. If the button shows FontOff, nothing
    ''' changes besides the number itself.
    ''' </summary>
    Private Sub GainVolMaxNum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Integer
        For i = 0 To UBound(GainVolMaxNum)
            If GainVolMaxNum(i).GetHashCode = sender.GetHashCode Then '判断sender和button1.GetHashCode哪个相等
                GainNum = CShort(i)
                ' The limit is checked through the button text that GainVolMaxBt_Click maintains.
                If GainVolMaxBt(GainNum).Text = FontOn Then
                    If GainText(GainNum).Text > sender.Value Then
                        GainText(GainNum).Text = CStr(sender.Value)
                        TimerSendStart(8)
                    End If

                    setPbGain()
                End If

                Exit For
            End If
        Next
    End Sub


    ''' <summary>
    ''' Draws the +15 to -60 dB scale once and uses it as the background of the eight channel boxes.
    ''' The step is jiange, with half a step between +15 and +12 and a full step per 6 dB after
    ''' that.
    ''' </summary>
    Private Sub drawPictureBoxGain60to15dB()
        Dim i As Integer
        Dim jiangeLine As Single

        ' Height covers half a step, twelve steps and a 10 px margin: with jiange 20 that is 10 +
        ' 240 + 10 = 260.
        GainPictureBox(0).Height = CInt(jiange / 2 + jiange * 12 + 10)
        PictureBoxGainImage = New Bitmap(GainPictureBox(0).Width, GainPictureBox(0).Height)
        PictureBoxGainG = Graphics.FromImage(PictureBoxGainImage)
        PictureBoxGainG.Clear(Color.Transparent)
        Dim b As SolidBrush = New SolidBrush(Color.White)  ' B 代表 Brush
        Dim myFont As Font = New Font(New FontFamily(Common.myFontName), 8, FontStyle.Regular, GraphicsUnit.Point)
        Dim p As Pen = Pens.White
        jiangeLine = jiange

        ' Labels use an 8 pt font from Common.myFontName, with their top edge on the step
        ' position.
        PictureBoxGainG.DrawString("+15", myFont, b, 0, 0.0!)
        PictureBoxGainG.DrawString("+12", myFont, b, 0, jiange / 2)
        ' Two-character labels such as "+6" start at x 6 rather than 0, so they end near where the
        ' three-character labels end.
        PictureBoxGainG.DrawString("+6", myFont, b, 6, jiange / 2 + jiangeLine * 1)

        PictureBoxGainG.DrawString("0dB", myFont, b, 0, jiange / 2 + jiangeLine * 2)

        PictureBoxGainG.DrawString("-6", myFont, b, 6, jiange / 2 + jiangeLine * 3)
        PictureBoxGainG.DrawString("-12", myFont, b, 0, jiange / 2 + jiangeLine * 4)
        PictureBoxGainG.DrawString("-18", myFont, b, 0, jiange / 2 + jiangeLine * 5)

        PictureBoxGainG.DrawString("-24", myFont, b, 0, jiange / 2 + jiangeLine * 6)
        PictureBoxGainG.DrawString("-30", myFont, b, 0, jiange / 2 + jiangeLine * 7)
        PictureBoxGainG.DrawString("-36", myFont, b, 0, jiange / 2 + jiangeLine * 8)

        PictureBoxGainG.DrawString("-42", myFont, b, 0, jiange / 2 + jiangeLine * 9)
        PictureBoxGainG.DrawString("-48", myFont, b, 0, jiange / 2 + jiangeLine * 10)
        PictureBoxGainG.DrawString("-54", myFont, b, 0, jiange / 2 + jiangeLine * 11)

        PictureBoxGainG.DrawString("-60", myFont, b, 0, jiange / 2 + jiangeLine * 12)
        '                                        x0  y0  x1   y1
        Dim h As Single = 5 + jiangeLine / 2 '2.0rc 目盛りの間隔が狭いときの補正
        ' Ticks sit 5 px below each label's top, at h + k·jiange: with jiange 20, h is 15 and the
        ' 0 dB tick is at 55 while its label starts at 50. The first tick stays at 5 for +15.
        PictureBoxGainG.DrawLine(p, 20, 5, 30, 5)
        PictureBoxGainG.DrawLine(p, 20, h, 30, h)
        PictureBoxGainG.DrawLine(p, 20, h + jiangeLine * 1, 30, h + jiangeLine * 1)
        PictureBoxGainG.DrawLine(p, 20, h + jiangeLine * 2, 30, h + jiangeLine * 2)
        PictureBoxGainG.DrawLine(p, 20, h + jiangeLine * 3, 30, h + jiangeLine * 3)
        PictureBoxGainG.DrawLine(p, 20, h + jiangeLine * 4, 30, h + jiangeLine * 4)
        PictureBoxGainG.DrawLine(p, 20, h + jiangeLine * 5, 30, h + jiangeLine * 5)
        PictureBoxGainG.DrawLine(p, 20, h + jiangeLine * 6, 30, h + jiangeLine * 6)
        PictureBoxGainG.DrawLine(p, 20, h + jiangeLine * 7, 30, h + jiangeLine * 7)
        PictureBoxGainG.DrawLine(p, 20, h + jiangeLine * 8, 30, h + jiangeLine * 8)
        PictureBoxGainG.DrawLine(p, 20, h + jiangeLine * 9, 30, h + jiangeLine * 9)
        PictureBoxGainG.DrawLine(p, 20, h + jiangeLine * 10, 30, h + jiangeLine * 10)
        PictureBoxGainG.DrawLine(p, 20, h + jiangeLine * 11, 30, h + jiangeLine * 11)
        PictureBoxGainG.DrawLine(p, 20, h + jiangeLine * 12, 30, h + jiangeLine * 12)

        ' A 3 px vertical bar at x 33 joins the left ticks (x 20 to 30) and the right ticks (x 36
        ' to 40) and ends 1 px below the -60 tick.
        PictureBoxGainG.DrawLine(New Pen(Color.White, 3), 33, 5, 33, h + jiangeLine * 12 + 1)

        PictureBoxGainG.DrawLine(p, 36, 5, 40, 5)
        PictureBoxGainG.DrawLine(p, 36, h, 40, h)
        PictureBoxGainG.DrawLine(p, 36, h + jiangeLine * 1, 40, h + jiangeLine * 1)
        PictureBoxGainG.DrawLine(p, 36, h + jiangeLine * 2, 40, h + jiangeLine * 2)
        PictureBoxGainG.DrawLine(p, 36, h + jiangeLine * 3, 40, h + jiangeLine * 3)
        PictureBoxGainG.DrawLine(p, 36, h + jiangeLine * 4, 40, h + jiangeLine * 4)
        PictureBoxGainG.DrawLine(p, 36, h + jiangeLine * 5, 40, h + jiangeLine * 5)
        PictureBoxGainG.DrawLine(p, 36, h + jiangeLine * 6, 40, h + jiangeLine * 6)
        PictureBoxGainG.DrawLine(p, 36, h + jiangeLine * 7, 40, h + jiangeLine * 7)
        PictureBoxGainG.DrawLine(p, 36, h + jiangeLine * 8, 40, h + jiangeLine * 8)
        PictureBoxGainG.DrawLine(p, 36, h + jiangeLine * 9, 40, h + jiangeLine * 9)
        PictureBoxGainG.DrawLine(p, 36, h + jiangeLine * 10, 40, h + jiangeLine * 10)
        PictureBoxGainG.DrawLine(p, 36, h + jiangeLine * 11, 40, h + jiangeLine * 11)
        PictureBoxGainG.DrawLine(p, 36, h + jiangeLine * 12, 40, h + jiangeLine * 12)
        ' Stops one short of the upper bound, so the "All" box at index 8 is left for
        ' drawPictureBoxGain60dB0 to draw. All eight boxes share one bitmap and are given the same
        ' height.
        For i = 0 To UBound(GainPictureBox) - 1
            GainPictureBox(i).Height = GainPictureBox(0).Height
            GainPictureBox(i).BackgroundImage = PictureBoxGainImage
        Next
    End Sub
    ''' <summary>
    ''' Draws a 0 to -60 dB scale with eleven full steps for the "All" box only. It replaces
    ''' PictureBoxGainImage, but the channel boxes keep the bitmap they were already given.
    ''' </summary>
    Private Sub drawPictureBoxGain60dB0()
        Dim jiangeLine As Single '2.0rc 目盛りの間隔が狭いときの補正

        ' Ten steps plus a 10 px margin: with jiange 20 the box is 210 px high and the -60 tick
        ' sits at 205.
        GainPictureBox(8).Height = CInt(jiange * 10 + 10)
        PictureBoxGainImage = New Bitmap(GainPictureBox(8).Width, GainPictureBox(8).Height)
        PictureBoxGainG = Graphics.FromImage(PictureBoxGainImage)
        PictureBoxGainG.Clear(Color.Transparent)
        Dim b As SolidBrush = New SolidBrush(Color.White)  ' B 代表 Brush
        Dim myFont As Font = New Font(New FontFamily(Common.myFontName), 8, FontStyle.Regular, GraphicsUnit.Point)
        Dim p As Pen = Pens.White
        jiangeLine = jiange

        ' Here label tops fall on exact multiples of jiange and each tick sits 5 px below, with no
        ' half-step offset.
        PictureBoxGainG.DrawString("0dB", myFont, b, 0, 0.0!)
        PictureBoxGainG.DrawString("-6", myFont, b, 6, jiangeLine * 1)
        PictureBoxGainG.DrawString("-12", myFont, b, 0, jiangeLine * 2)
        PictureBoxGainG.DrawString("-18", myFont, b, 0, jiangeLine * 3)
        PictureBoxGainG.DrawString("-24", myFont, b, 0, jiangeLine * 4)
        PictureBoxGainG.DrawString("-30", myFont, b, 0, jiangeLine * 5)
        PictureBoxGainG.DrawString("-36", myFont, b, 0, jiangeLine * 6)
        PictureBoxGainG.DrawString("-42", myFont, b, 0, jiangeLine * 7)
        PictureBoxGainG.DrawString("-48", myFont, b, 0, jiangeLine * 8)
        PictureBoxGainG.DrawString("-54", myFont, b, 0, jiangeLine * 9)
        PictureBoxGainG.DrawString("-60", myFont, b, 0, jiangeLine * 10)
        '                                        x0  y0  x1   y1
        PictureBoxGainG.DrawLine(p, 20, 5, 30, 5)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 1, 30, 5 + jiangeLine * 1)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 2, 30, 5 + jiangeLine * 2)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 3, 30, 5 + jiangeLine * 3)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 4, 30, 5 + jiangeLine * 4)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 5, 30, 5 + jiangeLine * 5)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 6, 30, 5 + jiangeLine * 6)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 7, 30, 5 + jiangeLine * 7)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 8, 30, 5 + jiangeLine * 8)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 9, 30, 5 + jiangeLine * 9)

        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 10, 30, 5 + jiangeLine * 10)

        ' Joining bar for the 0 to -60 range, ending 1 px below the last tick.
        PictureBoxGainG.DrawLine(New Pen(Color.White, 3), 33, 5, 33, 5 + jiangeLine * 10 + 1)

        PictureBoxGainG.DrawLine(p, 36, 5, 40, 5)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 1, 40, 5 + jiangeLine * 1)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 2, 40, 5 + jiangeLine * 2)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 3, 40, 5 + jiangeLine * 3)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 4, 40, 5 + jiangeLine * 4)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 5, 40, 5 + jiangeLine * 5)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 6, 40, 5 + jiangeLine * 6)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 7, 40, 5 + jiangeLine * 7)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 8, 40, 5 + jiangeLine * 8)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 9, 40, 5 + jiangeLine * 9)

        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 10, 40, 5 + jiangeLine * 10)

        'マイクゲインスライダーなし
        GainPictureBox(8).Height = GainPictureBox(8).Height
        ' Only index 8 gets this image, so the channel boxes keep the +15 scale.
        GainPictureBox(8).BackgroundImage = PictureBoxGainImage
    End Sub
    ''' <summary>
    ''' Draws a +6 to -60 dB scale, twelve labels one step apart, and sets it as the background of
    ''' all nine boxes, "All" included, at one common height.
    ''' </summary>
    Private Sub drawPictureBoxGain60dB6()
        Dim jiangeLine As Single

        ' Eleven steps plus a 10 px margin: with jiange 20 the height is 230 px.
        GainPictureBox(0).Height = CInt(jiange * 11 + 10)
        PictureBoxGainImage = New Bitmap(GainPictureBox(0).Width, GainPictureBox(0).Height)
        PictureBoxGainG = Graphics.FromImage(PictureBoxGainImage)
        PictureBoxGainG.Clear(Color.Transparent)
        Dim b As SolidBrush = New SolidBrush(Color.White)  ' B 代表 Brush
        Dim myFont As Font = New Font(New FontFamily(Common.myFontName), 8, FontStyle.Regular, GraphicsUnit.Point)
        Dim p As Pen = Pens.White
        jiangeLine = jiange

        PictureBoxGainG.DrawString("+6", myFont, b, 6, 0.0!)
        PictureBoxGainG.DrawString("0dB", myFont, b, 0, jiangeLine * 1)
        PictureBoxGainG.DrawString("-6", myFont, b, 6, jiangeLine * 2)
        PictureBoxGainG.DrawString("-12", myFont, b, 0, jiangeLine * 3)
        PictureBoxGainG.DrawString("-18", myFont, b, 0, jiangeLine * 4)
        PictureBoxGainG.DrawString("-24", myFont, b, 0, jiangeLine * 5)
        PictureBoxGainG.DrawString("-30", myFont, b, 0, jiangeLine * 6)
        PictureBoxGainG.DrawString("-36", myFont, b, 0, jiangeLine * 7)
        PictureBoxGainG.DrawString("-42", myFont, b, 0, jiangeLine * 8)
        PictureBoxGainG.DrawString("-48", myFont, b, 0, jiangeLine * 9)
        PictureBoxGainG.DrawString("-54", myFont, b, 0, jiangeLine * 10)
        PictureBoxGainG.DrawString("-60", myFont, b, 0, jiangeLine * 11)
        '                                        x0  y0  x1   y1
        PictureBoxGainG.DrawLine(p, 20, 5, 30, 5)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 1, 30, 5 + jiangeLine * 1)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 2, 30, 5 + jiangeLine * 2)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 3, 30, 5 + jiangeLine * 3)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 4, 30, 5 + jiangeLine * 4)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 5, 30, 5 + jiangeLine * 5)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 6, 30, 5 + jiangeLine * 6)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 7, 30, 5 + jiangeLine * 7)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 8, 30, 5 + jiangeLine * 8)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 9, 30, 5 + jiangeLine * 9)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 10, 30, 5 + jiangeLine * 10)
        PictureBoxGainG.DrawLine(p, 20, 5 + jiangeLine * 11, 30, 5 + jiangeLine * 11)

        PictureBoxGainG.DrawLine(New Pen(Color.White, 3), 33, 5, 33, 5 + jiangeLine * 11 + 1)

        PictureBoxGainG.DrawLine(p, 36, 5, 40, 5)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 1, 40, 5 + jiangeLine * 1)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 2, 40, 5 + jiangeLine * 2)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 3, 40, 5 + jiangeLine * 3)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 4, 40, 5 + jiangeLine * 4)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 5, 40, 5 + jiangeLine * 5)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 6, 40, 5 + jiangeLine * 6)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 7, 40, 5 + jiangeLine * 7)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 8, 40, 5 + jiangeLine * 8)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 9, 40, 5 + jiangeLine * 9)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 10, 40, 5 + jiangeLine * 10)
        PictureBoxGainG.DrawLine(p, 36, 5 + jiangeLine * 11, 40, 5 + jiangeLine * 11)
        Dim i As Integer
        ' Runs to the upper bound, unlike the +15 scale loop, so the "All" box gets this image
        ' too.
        For i = 0 To UBound(GainPictureBox)
            GainPictureBox(i).Height = GainPictureBox(0).Height
            GainPictureBox(i).BackgroundImage = PictureBoxGainImage
        Next
    End Sub
    ''' <summary>
    ''' Toggles mute for one slot, channels 0 to 7 or "All" at 8. Highlight means off: clicking then
    ''' turns the button LimeGreen and sends 1, while any other colour goes back to Highlight and
    ''' sends 0.
    ''' </summary>
    Private Sub GainMuteBt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Integer
        For i = 0 To UBound(GainMuteBt)
            If GainMuteBt(i).GetHashCode = sender.GetHashCode Then '判断sender和button1.GetHashCode哪个相等
                ' The back colour is the only record of mute state, so any code that recolours
                ' these buttons also changes what the next click sends.
                If GainMuteBt(i).BackColor = SystemColors.Highlight Then
                    GainMuteBt(i).BackColor = Color.LimeGreen
                    SendDataForGainMuteBt(CShort(i), 1)
                Else
                    GainMuteBt(i).BackColor = SystemColors.Highlight
                    SendDataForGainMuteBt(CShort(i), 0)
                End If
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds the mute command as four hex digits of address, then " 00 01 ", then the state as
    ''' decimal text: channel 3 with s 1 gives "002B 00 01 1".
    ''' </summary>
    Private Sub SendDataForGainMuteBt(ByVal num As Short, ByVal s As Short)
        ' The "All" slot has its own fixed address instead of following the channel formula.
        If (num = 8) Then
            SendData("036A" & " 00" & " 01" & " " & s)
        Else

            ' Channel addresses start at 40: channel 0 gives "0028" and channel 7 gives "002F".
            Dim address As String = String.Format("{0:X4}", num + 40)
            SendData(address & " 00" & " 01" & " " & s)
        End If
    End Sub

    ''' <summary>
    ''' Toggles output phase for channels 0 to 7, using the same colour test and 1/0 state as the
    ''' mute buttons, and passes the channel and state to SendDataForGainOutPhase.
    ''' </summary>
    Private Sub GainOutPhase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Integer
        For i = 0 To UBound(GainOutPhase)
            If GainOutPhase(i).GetHashCode = sender.GetHashCode Then '判断sender和button1.GetHashCode哪个相等

                ' Highlight means normal phase; clicking a highlighted button turns it LimeGreen
                ' and sends 1, any other colour resets it to Highlight and sends 0.
                If GainOutPhase(i).BackColor = SystemColors.Highlight Then
                    GainOutPhase(i).BackColor = Color.LimeGreen
                    SendDataForGainOutPhase(CShort(i), 1)
                Else
                    GainOutPhase(i).BackColor = SystemColors.Highlight '和按下背景色一样
                    SendDataForGainOutPhase(CShort(i), 0)
                End If
                Exit For
            End If
        Next
    End Sub

End Class
