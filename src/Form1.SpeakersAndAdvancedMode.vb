' Handles speaker preset selection, the code-protected advanced mode, gain-graph and delay unit
' conversions, help menus, and a delayed sender that passes edits to SendData. Handlers call
' TimerSendStart with a number for the kind of change. TimerSend_Tick counts that down and then
' runs a single send routine, so a burst of edits produces one send. The output EQ routines copy
' the shared editor controls into per-channel arrays for every channel linked to the selected one,
' reading the link state from LinkBt back colours. Advanced mode is the 0/1 flag
' TestModeForYongHu; toggling it changes control ranges and sends the new flag through SendData.
Imports System.Net.Sockets
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TimerSend As System.Windows.Forms.Timer
    Friend WithEvents NumericUpDown52 As System.Windows.Forms.NumericUpDown
    Friend WithEvents T3AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents T3BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents T3SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents T5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents T6AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents T6BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents T8AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents T8BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents A28ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtTestMode As System.Windows.Forms.Button
    Friend WithEvents PanelTestModeSn As System.Windows.Forms.Panel
    Friend WithEvents BtTestModeSnOK As System.Windows.Forms.Button
    Friend WithEvents TextBoxTestModeSn As System.Windows.Forms.TextBox

#Region "others"

    ''' <summary>
    ''' ANSI entry point of ShellExecute, used only to open the readme with whatever program the
    ''' system associates with it.
    ''' </summary>
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hWnd As IntPtr, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As IntPtr 'Link外部程序

#End Region

#Region "PEQ用到的全部变量定义"

    ''' <summary>
    ''' The send routines treat a channel as linked when its button here has a LimeGreen back
    ''' colour. No separate link array exists, so the colour is the state.
    ''' </summary>
    Private LinkBt(7) As Button 'Link Button类型数组，用它保存8个高亮的界面
    ''' <summary>
    ''' While set, the next sendOutEqData call (or a timer dispatch of index 0) only clears it and
    ''' redraws the curve, so that call sends nothing.
    ''' </summary>
    Private selectPeqChInitFlag As Boolean 'Peq选择通道初始化标志
#End Region

#Region "SPKLimit全部用到的变量定义"
#End Region


#Region "Gain用到的全部变量定义"
#End Region

#Region "TCP socket定义"

#End Region

#Region "SpeakersSelect全部用到的变量定义"
    ''' <summary>
    ''' Holds 24 preset menu items; initSpeakersSelect fills every slot before handlers are
    ''' attached.
    ''' </summary>
    Private BtSpeakers(23) As ToolStripMenuItem '扬声器下拉菜单数组
#End Region

#Region "发送数据定时器用到的全部变量定义"
    ''' <summary>
    ''' Chooses what TimerSend_Tick sends. Each TimerSendStart call overwrites it, so only the last
    ''' kind of change before the send is sent.
    ''' </summary>
    Private sendIndex As Int16
    ''' <summary>
    ''' Ticks still to skip before sending. Reset to 5 on every start, so continued edits keep
    ''' postponing the send.
    ''' </summary>
    Private sendCount As Int16
#End Region

    ''' <summary>
    ''' Disposes designer components only on an explicit dispose, and the Finally makes sure the
    ''' base form is always disposed even if that throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#Region "7 Speakers"
    ''' <summary>
    ''' Fills the array in a fixed order, then routes every item's Click to one shared handler. It
    ''' must run before any preset click can be handled.
    ''' </summary>
    Private Sub initSpeakersSelect()
        BtSpeakers(0) = HQ2ToolStripMenuItem
        BtSpeakers(1) = HQ3ToolStripMenuItem
        BtSpeakers(2) = HV15SToolStripMenuItem
        BtSpeakers(3) = HV18SToolStripMenuItem
        BtSpeakers(4) = HV218SToolStripMenuItem
        BtSpeakers(5) = PR1ToolStripMenuItem
        BtSpeakers(6) = PR1PlusToolStripMenuItem
        BtSpeakers(7) = PR2ToolStripMenuItem
        BtSpeakers(8) = PR3ToolStripMenuItem
        BtSpeakers(9) = PR3MToolStripMenuItem
        BtSpeakers(10) = PR5ToolStripMenuItem
        BtSpeakers(11) = PR5MToolStripMenuItem
        BtSpeakers(12) = PR52ToolStripMenuItem
        BtSpeakers(13) = Q10ToolStripMenuItem
        BtSpeakers(14) = Q12ToolStripMenuItem
        BtSpeakers(15) = T3AToolStripMenuItem
        BtSpeakers(16) = T3BToolStripMenuItem
        BtSpeakers(17) = T3SToolStripMenuItem
        BtSpeakers(18) = T5ToolStripMenuItem
        BtSpeakers(19) = T6AToolStripMenuItem
        BtSpeakers(20) = T6BToolStripMenuItem
        BtSpeakers(21) = T8AToolStripMenuItem
        BtSpeakers(22) = T8BToolStripMenuItem
        BtSpeakers(23) = A28ToolStripMenuItem
        Dim i As Integer
        For i = 0 To UBound(BtSpeakers)
            AddHandler BtSpeakers(i).Click, AddressOf BtSpeakers_Click
        Next
    End Sub
    ''' <summary>
    ''' Finds the clicked item by comparing hash codes with each array entry, then passes the item's
    ''' text late-bound. That text becomes the preset file name.
    ''' </summary>
    Private Sub BtSpeakers_Click(sender As Object, e As EventArgs)
        Dim i As Integer
        For i = 0 To UBound(BtSpeakers)
            If BtSpeakers(i).GetHashCode = sender.GetHashCode Then
                setSpeakersNum(sender.text)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' The confirmation defaults to No. On Yes the preset file is "Resources/&lt;item
    ''' text&gt;.speaker", a path relative to the current directory, not the executable's folder.
    ''' </summary>
    Private Sub setSpeakersNum(ByVal n As String)
        Dim mb As Object
        mb = MsgBox(setPreMsgBoxMsg & n & "？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, setPreMsgBoxTitle)
        If mb = MsgBoxResult.Yes Then
            zDebug("直接打开文件Resources\" & n & ".speaker同步")
            Call checkModeFile("Resources/" & n & ".speaker")
        Else
        End If
    End Sub

    ''' <summary>
    ''' Loads an existing file through OpenFileFuc and then sets showTongBuSw to 2. A missing file
    ''' only produces a message and changes no state.
    ''' </summary>
    Private Sub checkModeFile(ByVal FileName As String)
        If My.Computer.FileSystem.FileExists(FileName) Then
            zDebug("文件" & FileName & "已经存在")
            Call OpenFileFuc(FileName) '打开下位机的当前数据发到上位机
            showTongBuSw = 2
        Else
            zDebug("文件" & FileName & "不存在")
            MsgBox("No File!")
        End If
    End Sub
#End Region

#Region "SPKLimit工程里面的"
    ''' <summary>
    ''' Stores the release value for the selected channel and schedules send index 6. That sends
    ''' threshold, attack and release together for this channel.
    ''' </summary>
    Private Sub NumericUpDown52_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown52.ValueChanged
        LabelStatusShow(sender)
        LimiterReleaseValue(PeqChN) = NumericUpDown52.Value
        Call TimerSendStart(6)
    End Sub
#End Region

#Region "测试模式当中"
    ''' <summary>
    ''' Toggles TestModeForYongHu and always sets PeqChN to 100. Maximum is set before Value in both
    ''' branches so the new Value is never above the allowed range. Leaving advanced mode does not
    ''' undo the 20–20000 Fc ranges set when entering it.
    ''' </summary>
    Private Sub setTestMode()
        If TestModeForYongHu = 1 Then
            TestModeForYongHu = 0
            BtTestMode.BackColor = Color.Gray
            PeqChN = 100
            Button75.Enabled = False
            GainVolMaxNum(5).Maximum = 0
            GainVolMaxNum(5).Value = 0
        Else
            TestModeForYongHu = 1
            BtTestMode.BackColor = Color.LimeGreen
            PeqChN = 100
            Button75.Enabled = True
            GainVolMaxNum(5).Maximum = 6
            GainVolMaxNum(5).Value = 6
            Dim i As Integer
            ' Assumes PeqEqDataFc has at least as many entries as PeqEqP.
            For i = 0 To UBound(PeqEqP)
                PeqEqDataFc(i).Minimum = 20
                PeqEqDataFc(i).Maximum = 20000
            Next
            PeqEqDataHPFc.Minimum = 20
            PeqEqDataHPFc.Maximum = 20000

            PeqEqDataLPFc.Minimum = 20
            PeqEqDataLPFc.Maximum = 20000

        End If
    End Sub

    ''' <summary>
    ''' Second confirmation. If the typed code matches the stored one, the mode toggles at once and
    ''' "0610 0 1 &lt;flag&gt;" is sent. Otherwise the code panel opens with Enter bound to its OK
    ''' button.
    ''' </summary>
    Private Sub userYesNo()
        Dim mb As Object
        mb = MsgBox("再次确认是否了解并进入高级模式？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, setResetMsgBoxTitle)
        If mb = MsgBoxResult.Yes Then
            Dim pw = ReadSaveFile("testModeSn")
            ' The code saved under "testModeSn" is accepted.
            If TextBoxTestModeSn.Text = pw Then
                setTestMode()
                SendData("0610 0 1 " & TestModeForYongHu.ToString)
                If mySocket Is Nothing Then
                Else
                End If
            Else
                PanelTestModeSn.Visible = True
                AcceptButton = BtTestModeSnOK
                TextBoxTestModeSn.Focus()
            End If

        Else
        End If

    End Sub


    ''' <summary>
    ''' Entering advanced mode needs a warning dialog (default No) and then the code check. Leaving
    ''' it needs neither and sends the new flag at once.
    ''' </summary>
    Private Sub BtTestMode_Click(sender As Object, e As EventArgs) Handles BtTestMode.Click
        If TestModeForYongHu = 0 Then
            Dim mb As Object
            mb = MsgBox("进入高级模式后，请慎用高低切及Bypass选项，否则可能造成扬声器永久损坏！", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, setResetMsgBoxTitle)
            If mb = MsgBoxResult.Yes Then
                Call userYesNo()
            Else
            End If
        Else
            setTestMode()
            SendData("0610 0 1 " & TestModeForYongHu.ToString)

        End If
    End Sub
    ''' <summary>
    ''' Repeats the code check from userYesNo. On success it hides the panel, toggles, sends the
    ''' flag and unbinds Enter. On failure the panel stays open for another try.
    ''' </summary>
    Private Sub BtTestModeSnOK_Click(sender As Object, e As EventArgs) Handles BtTestModeSnOK.Click
        Dim pw = ReadSaveFile("testModeSn")
        If TextBoxTestModeSn.Text = pw Then
            PanelTestModeSn.Visible = False
            setTestMode()
            SendData("0610 0 1 " & TestModeForYongHu.ToString)
            AcceptButton = Nothing
        Else
            MsgBox("PassWords Error!", MsgBoxStyle.Exclamation, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Cancelling also clears the typed code and unbinds Enter, so leaving the code panel leaves no
    ''' state behind.
    ''' </summary>
    Private Sub BtTestModeSnCancle_Click(sender As Object, e As EventArgs) Handles BtTestModeSnCancle.Click
        PanelTestModeSn.Visible = False
        TextBoxTestModeSn.Text = ""
        AcceptButton = Nothing
    End Sub
#End Region

#Region "单位 米和毫秒  英尺和毫秒的相互转换"

    ''' <summary>
    ''' Returns Y - 7; for Y = 100 the result is 93. This is the same top reference getGainPy2 and
    ''' getStr0 compute inline.
    ''' </summary>
    Public Function getGainPy0(ByVal Y As Integer) As Single
        Return CSng(Y + 5 - 12.0)
    End Function

    ''' <summary>
    ''' Returns Y + H - 16; for Y = 100 and H = 200 the result is 284. The span from getGainPy0 is
    ''' therefore H - 9.
    ''' </summary>
    Public Function getGainPy1(ByVal Y As Integer, ByVal H As Integer) As Single
        Return CSng(Y + H - 5 - 12.0 + 1)
    End Function


    ''' <summary>
    ''' Linear mapping: x = str gives getGainPy0(Y), and x = str + h gives getGainPy1(Y, CH). Values
    ''' in between fall proportionally across the span CH - 9.
    ''' </summary>
    Public Function getGainPy2(ByVal Y As Integer, ByVal CH As Integer, ByVal x As Int16, ByVal str As Single, ByVal h As Int16) As Single
        Return CSng((getGainPy1(Y, CH) - (Y + 5 - 12.0)) * (x - str) / h + Y + 5 - 12)
    End Function
    ''' <summary>
    ''' Maps pixel pY to x - h * (pY - (LY - 7)) / (CH - 9), rounded to one decimal. With LY = 100,
    ''' CH = 200, h = 60, x = 12, pY = 93 gives "12.0" and pY = 284 gives "-48.0".
    ''' </summary>
    Public Function getStr0(ByVal h As Int16, ByVal pY As Single, ByVal LY As Integer, ByVal CH As Integer, ByVal x As Int16) As String
        Return FormatNumber(-(h * (pY - (LY + 5 - 12.0)) / (LY + CH - 5 - 12.0 + 1 - (LY + 5 - 12.0)) - x), 1)
    End Function

    ''' <summary>
    ''' Multiplies by 0.341 and rounds to three decimals through a formatted string; 10 gives 3.41.
    ''' The next function divides by the same factor, so 3.41 gives back 10.
    ''' </summary>
    Public Function getMsToMeter(ByVal ms As Single) As Single
        Return FormatNumber(ms * 0.341, 3)
    End Function
    Public Function getMeterToMs(ByVal meter As Single) As Single
        Return FormatNumber(meter / 0.341, 3)
    End Function

    ''' <summary>
    ''' Adds the 3.2808399 factor to the 0.341 one; 10 gives 11.188. The reverse divides by both
    ''' factors.
    ''' </summary>
    Public Function getMsToFootage(ByVal ms As Single) As Single
        Return FormatNumber(ms * 0.341 * 3.2808399, 3)
    End Function
    Public Function getFootageToMs(ByVal footage As Single) As Single
        Return FormatNumber(footage / 0.341 / 3.2808399, 3)
    End Function
#End Region

#Region "readme about软件帮助"

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        About.ShowDialog()
    End Sub

    Private Sub ReadmeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReadmeToolStripMenuItem.Click
        ' Opens Readme.pdf from the executable's folder with its associated program. The three log
        ' lines record the candidate base folders for comparison.
        ShellExecute(1, "Open", Application.StartupPath & "\Readme.pdf", "", "", 1) '打开word、Notepad、pdf等文件
        zDebug("打开Readme.pdf路径:" & Application.StartupPath)
        zDebug("打开Readme.pdf路径:" & Application.ExecutablePath)
        zDebug("打开Readme.pdf路径:" & Environment.CurrentDirectory)

    End Sub
#End Region

#Region "所有用到的定时器"
    ''' <summary>
    ''' Each call restarts the countdown. With five skipped ticks, the send happens on the sixth
    ''' tick after the last call.
    ''' </summary>
    Private Sub TimerSendStart(ByVal n As Int16)
        sendIndex = n
        sendCount = 5
        TimerSend.Start()
    End Sub

    Private Sub TimerSend_Tick(sender As Object, e As EventArgs) Handles TimerSend.Tick
        '发送
        If sendCount > 0 Then
            sendCount -= 1
            Exit Sub
        End If
        ' Runs one send per countdown. The timer stops after any index, including 7 and unknown
        ' values that send nothing.
        Select Case sendIndex
            Case 0
                If selectPeqChInitFlag = True Then '使用初始化插图片后执行刷新函数 2022/06/23
                    selectPeqChInitFlag = False
                    zDebug("更新曲线")
                    TabPagePeqPictureBox.Refresh() 'tab页面的PEQPIC
                End If
            Case 1
                ' PeqChN 100 (set by setTestMode) means no channel is selected, so there is none to send.
                If PeqChN <= PeqChNMax Then sendOutEqData(PeqChN, PeqEqN)
            Case 2
                sendResetAllOutEqData(PeqChN)
            Case 3
                sendBypassAllOutEqData(PeqChN)
            ' Indices 4 to 6 send the same message. For PeqChN = 5 the address is (5 - 4) * 3 + 68
            ' = 71, giving "0047 00 03 <threshold> <attack> <release>"; data already starts with a
            ' space.
            Case 4 To 6
                Dim data As String = ""
                data = data & " " & LimiterThresholdValue(PeqChN).ToString & " " & LimiterAttackTimeValue(PeqChN).ToString & " " & LimiterReleaseValue(PeqChN).ToString
                SendData(String.Format("{0:X4}", (PeqChN - 4) * 3 + 68) & " 00 03" & data)

            Case 7
            Case 8
                SendDataForGainText()
            Case Else
        End Select
        TimerSend.Stop()
    End Sub

#End Region

#Region "发送GainText"
    ''' <summary>
    ''' Index 8 always uses the fixed address 0369. Any other index is offset by 32; GainNum = 3
    ''' gives "0023".
    ''' </summary>
    Private Sub SendDataForGainText()
        If GainNum = 8 Then
            SendData("0369 00 01 " & GainText(GainNum).Text)
        Else
            Dim a As String = String.Format("{0:X4}", GainNum + 32)
            SendData(a & " 00 01 " & GainText(GainNum).Text)
        End If
    End Sub
#End Region

#Region "发送OutPeq数据"


    ''' <summary>
    ''' Channels 0–3 and 4–PeqChNMax form separate groups, so links never cross between them. pi
    ''' below the band count sends one band; pi equal to it sends the high-pass; anything higher
    ''' sends the low-pass.
    ''' </summary>
    Private Sub sendOutEqData(ByVal pj As Int16, ByVal pi As Int16)
        If selectPeqChInitFlag = True Then
            selectPeqChInitFlag = False
            zDebug("sendOutEqData初始化的数据不需要发送")
            TabPagePeqPictureBox.Refresh() 'tab页面的PEQPIC
            Exit Sub
        End If
        Dim m, n As Int16
        If pj < 4 Then
            m = 0 : n = 3
        Else
            m = 4 : n = PeqChNMax
        End If
        Dim j As Int16
        For j = m To n
            ' And binds tighter than Or: channel j is written when both it and pj are LimeGreen,
            ' or when it is pj itself. Both sides are always evaluated.
            If LinkBt(j).BackColor = Color.LimeGreen And LinkBt(pj).BackColor = Color.LimeGreen Or (j = pj) Then
                If pi < UBound(PeqEqP) + 1 Then
                    OutPeqCheckBox(j, pi) = PeqEqCheckBox(pi).Checked
                    OutPeqDataFc(j, pi) = PeqEqDataFc(pi).Value
                    OutPeqDataQ(j, pi) = PeqEqDataQ(pi).Value
                    OutPeqDataGain(j, pi) = PeqEqDataGain(pi).Value
                    OutPeqEqType(j, pi) = PeqEqType(pi).SelectedIndex
                    OutPeqDataPingZhi(j, pi) = PeqEqPingZhiCheck(pi).Checked

                    Dim onOffData As Int16 = 0
                    If OutPeqCheckBox(j, pi) = True Then
                        onOffData = 1
                    Else
                        onOffData = 0
                    End If

                    Dim pingZhiData As Int16 = 0
                    If OutPeqDataPingZhi(j, pi) = True Then
                        pingZhiData = 1
                    Else
                        pingZhiData = 0
                    End If
                    ' Booleans go out as 0/1. For j = 1 and pi = 2 the address is 96 + 12 + 96 =
                    ' 204, so the message starts "00CC 00 06".
                    SendData(String.Format("{0:X4}", (j * 6 * 16) + (pi * 6) + 96) & " 00 06 " & CStr(onOffData) & " " & OutPeqDataFc(j, pi) & " " & OutPeqDataQ(j, pi) & " " & OutPeqDataGain(j, pi) & " " & OutPeqEqType(j, pi) & " " & pingZhiData)
                Else
                    zDebug("j=" & j)
                    If pi = UBound(PeqEqP) + 1 Then
                        OutPeqDataHPFc(j) = PeqEqDataHPFc.Value
                        OutPeqDataHPFilterNum(j) = PeqEqDataHPFilter.SelectedIndex
                        ' High-pass address is (j - 4) * 4 + 80; for j = 5 it is "0054". The
                        ' low-pass uses the same step with base 82, giving "0056".
                        SendData(String.Format("{0:X4}", ((j - 4) * 4) + 80) & " 00 02 " & OutPeqDataHPFc(j) & " " & OutPeqDataHPFilterNum(j))
                    Else
                        OutPeqDataLPFc(j) = PeqEqDataLPFc.Value
                        OutPeqDataLPFilterNum(j) = PeqEqDataLPFilter.SelectedIndex
                        SendData(String.Format("{0:X4}", ((j - 4) * 4) + 82) & " 00 02 " & OutPeqDataLPFc(j) & " " & OutPeqDataLPFilterNum(j))
                    End If

                End If

            End If
        Next
    End Sub
    ''' <summary>
    ''' Copies every band plus high- and low-pass settings into each linked channel's stored arrays.
    ''' It then sends only "0003 01 01 &lt;channel&gt;", not the values.
    ''' </summary>
    Private Sub sendResetAllOutEqData(ByVal pj As Int16)
        Dim a, b As Int16
        If pj < 4 Then
            a = 0 : b = 3
        Else
            a = 4 : b = PeqChNMax
        End If
        Dim j As Int16
        For j = a To b
            If LinkBt(j).BackColor = Color.LimeGreen And LinkBt(pj).BackColor = Color.LimeGreen Or (j = pj) Then
                Dim i As Integer
                For i = 0 To UBound(PeqEqP)
                    OutPeqCheckBox(j, i) = PeqEqCheckBox(i).Checked
                    OutPeqDataFc(j, i) = PeqEqDataFc(i).Value
                    OutPeqDataQ(j, i) = PeqEqDataQ(i).Value
                    OutPeqDataGain(j, i) = PeqEqDataGain(i).Value
                    OutPeqEqType(j, i) = PeqEqType(i).SelectedIndex
                    OutPeqDataPingZhi(j, i) = PeqEqPingZhiCheck(i).Checked
                Next
                OutPeqDataHPFc(j) = PeqEqDataHPFc.Value
                OutPeqDataHPFilterNum(j) = PeqEqDataHPFilter.SelectedIndex

                OutPeqDataLPFc(j) = PeqEqDataLPFc.Value
                OutPeqDataLPFilterNum(j) = PeqEqDataLPFilter.SelectedIndex

                SendData("0003 01 01 " & j)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Gives each linked channel the current Peqbypass value. The address is the channel plus
    ''' &amp;H360, so j = 2 gives "0362".
    ''' </summary>
    Private Sub sendBypassAllOutEqData(ByVal pj As Int16)
        Dim a, b As Int16
        If pj < 4 Then
            a = 0 : b = 3
        Else
            a = 4 : b = PeqChNMax
        End If
        Dim j As Int16
        For j = a To b
            If LinkBt(j).BackColor = Color.LimeGreen And LinkBt(pj).BackColor = Color.LimeGreen Or (j = pj) Then
                OutPeqBypass(j) = Peqbypass
                SendData(String.Format("{0:X4}", j + &H360) & " 00 01 " & OutPeqBypass(j))
            End If
        Next
    End Sub
#End Region

End Class
