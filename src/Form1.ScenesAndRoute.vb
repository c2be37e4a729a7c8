' Connects the form's preset buttons, save-to-device and rename menus, power and reset prompts,
' and the 16-point routing grid to text commands sent through SendData. It also keeps the
' key=value settings file under Resources in step with renamed presets. The init methods fill
' control arrays from designer controls. Handlers then find the clicked control's index by
' comparing its GetHashCode with each array entry, so the arrays must be filled before any event
' fires. Commands are four space-separated fields: a four-hex-digit address first and the value
' last. Route state lives in the buttons' Text and BackColor, and setting a RouteVol value sends
' its own command through its ValueChanged handler.
Imports System.IO
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index i of saveToMcu, ReNamePreBt and sysSetPre refers to the same preset slot, and the
    ''' handlers rely on that shared indexing.
    ''' </summary>
    Dim saveToMcu(15), ReNamePreBt(15) As ToolStripMenuItem
    ''' <summary>
    ''' bt holds 63 hover-tracked buttons in the fixed order built by initBtBackgroundImage;
    ''' RoutePreBt holds the six routing preset buttons.
    ''' </summary>
    Dim RouteBt(15), RoutePreBt(5), bt(62) As Button
    Dim RouteVol(15) As NumericUpDown

    ''' <summary>
    ''' The array order decides which slot number each menu item sends.
    ''' </summary>
    Private Sub initSaveToMcu()
        saveToMcu(0) = saveToMcu1
        saveToMcu(1) = saveToMcu2
        saveToMcu(2) = saveToMcu3
        saveToMcu(3) = saveToMcu4
        saveToMcu(4) = saveToMcu5
        saveToMcu(5) = saveToMcu6
        saveToMcu(6) = saveToMcu7
        saveToMcu(7) = saveToMcu8
        saveToMcu(8) = saveToMcu9
        saveToMcu(9) = saveToMcu10
        saveToMcu(10) = saveToMcu11
        saveToMcu(11) = saveToMcu12
        saveToMcu(12) = saveToMcu13
        saveToMcu(13) = saveToMcu14
        saveToMcu(14) = saveToMcu15
        saveToMcu(15) = saveToMcu16
        saveToDeviceToolStripTextBox.Enabled = False
        For i As Integer = 0 To UBound(saveToMcu)
            AddHandler saveToMcu(i).Click, AddressOf saveToMcu_Click
        Next
    End Sub

    Private Sub saveToMcu_Click(sender As Object, e As EventArgs)
        For i As Integer = 0 To UBound(saveToMcu)
            ' The index is sent in decimal; for example, the third item sends "0001 01 01 2".
            If saveToMcu(i).GetHashCode = sender.GetHashCode Then
                SendData("0001 01 01 " & CStr(i))
                Exit For
            End If
        Next
    End Sub

    Private Sub PowerBt_Click(sender As Object, e As EventArgs) Handles PowerBt.Click
        Dim pushOn As Object
        ' Switching off asks for confirmation only when PowerFlag is 1; otherwise the on command
        ' is sent at once. PowerFlag itself is not changed here.
        If PowerFlag = 1 Then
            Dim n1 = setPowerMsgBoxMsg
            ' 4 + 32 + 256 is Yes/No buttons, a question icon and No as the default button, so
            ' pressing Enter declines.
            Dim n2 = 4 + 32 + 256
            Dim n3 = setPowerMsgBoxTitle
            pushOn = MsgBox(n1, n2, n3)
            If pushOn = MsgBoxResult.Yes Then
                SendData("0602 00 01 0")
            Else
                Exit Sub
            End If
        Else
            SendData("0602 00 01 1")
        End If
    End Sub

    Private Sub sysResetBt_Click(sender As Object, e As EventArgs) Handles sysResetBt.Click
        setReset()
    End Sub

    Private Sub setReset()
        Dim n1 = setResetMsgBoxMsg
        Dim n2 = 4 + 32 + 256
        Dim n3 = setResetMsgBoxTitle
        Dim rd = MsgBox(n1, n2, n3)
        ' On Yes, every LinkBt is repainted Highlight before the reset command goes out. With an
        ' open socket, a second command follows, the WiFi timer counter is cleared and
        ' showTongBuSw is raised to 1 if it was 0.
        If rd = MsgBoxResult.Yes Then
            For i As Integer = 0 To UBound(LinkBt)
                LinkBt(i).BackColor = SystemColors.Highlight
            Next
            SendData("0002 01 01 1")
            If mySocket IsNot Nothing Then
                SendData("0000 01 01 1")
                TimerForWiFiInterval = 0
                If showTongBuSw = 0 Then
                    showTongBuSw = 1
                End If
            End If

        Else
            Exit Sub
        End If
    End Sub

    Private Sub initPreData()
        sysSetPre(0) = sysSetPre1
        sysSetPre(1) = sysSetPre2
        sysSetPre(2) = sysSetPre3
        sysSetPre(3) = sysSetPre4
        sysSetPre(4) = sysSetPre5
        sysSetPre(5) = sysSetPre6
        sysSetPre(6) = sysSetPre7
        sysSetPre(7) = sysSetPre8
        sysSetPre(8) = sysSetPre9
        sysSetPre(9) = sysSetPre10
        sysSetPre(10) = sysSetPre11
        sysSetPre(11) = sysSetPre12
        sysSetPre(12) = sysSetPre13
        sysSetPre(13) = sysSetPre14
        sysSetPre(14) = sysSetPre15
        sysSetPre(15) = sysSetPre16
        For i As Integer = 0 To UBound(sysSetPre)
            AddHandler sysSetPre(i).Click, AddressOf sysSetPre_Click
        Next
    End Sub

    Private Sub setPreNum(n As Short)
        ' The prompt shows the slot's current caption, so a renamed preset is confirmed by its new
        ' name. For example, n = 3 sends "0368 00 01 3".
        Dim n1 = setPreMsgBoxMsg & sysSetPre(n).Text & "？"
        Dim n2 = 4 + 32 + 256
        Dim n3 = setPreMsgBoxTitle
        Dim rd = MsgBox(n1, n2, n3)
        If rd = MsgBoxResult.Yes Then
            SendData("0368 00 01 " & CStr(n))

        Else
            Exit Sub
        End If
    End Sub

    Private Sub sysSetPre_Click(sender As Object, e As EventArgs)
        For i As Integer = 0 To UBound(sysSetPre)
            If sysSetPre(i).GetHashCode = sender.GetHashCode Then
                setPreNum(i)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Whatever FileName is passed, the settings loaded at the end come from Resources/save.save,
    ''' relative to the current working directory. A missing file is created empty and filled by
    ''' initSaveFile before OpenInitFont reads it; an existing file is left as it is.
    ''' </summary>
    Private Sub checkFile(FileName As String)
        If My.Computer.FileSystem.FileExists(FileName) = True Then
            zDebug("文件" & FileName & "已经存在")
        Else
            zDebug("文件" & FileName & "不存在，马上创建")
            If Directory.Exists("Resources") = False Then
                zDebug("目录Resources不存在，马上创建")
                IO.Directory.CreateDirectory("Resources")
            End If
            Dim ff As IO.FileStream
            ff = IO.File.Create(FileName)
            ' File.Create leaves the file open without sharing, so it is closed before
            ' initSaveFile opens it again.
            ff.Close()
            initSaveFile()
        End If
        OpenInitFont("Resources/save.save")
    End Sub

    ''' <summary>
    ''' Reads the whole file, then rewrites it line by line, replacing the value on each line whose
    ''' trimmed key equals addr. Other lines are written back unchanged, and a key that is not
    ''' present adds nothing. The reader is closed before the writer opens because both use the same
    ''' path.
    ''' </summary>
    Public Sub WriteSaveFile(addr As String, data As String)
        ' At most 1001 lines fit. A longer file throws while reading, before the writer opens, so
        ' the file is left untouched and only a debug message is logged.
        Dim readLine(1000) As String, i As Integer
        Dim myArr As String()
        Try
            Using sr As New System.IO.StreamReader("Resources/save.save")
                Do While sr.EndOfStream = False
                    readLine(i) = sr.ReadLine
                    i = i + 1
                Loop
            End Using
            Using sw = New System.IO.StreamWriter("Resources/save.save")
                For j As Integer = 0 To i - 1
                    myArr = Split(readLine(j), "=")
                    ' The key is compared trimmed but written back as it was read, so spacing
                    ' before "=" is kept.
                    If Trim(myArr(0)) = addr Then
                        ' These keys hold a single plain value, which is replaced whole.
                        If (addr = "Language") Or (addr = "Test") Or (addr = "userSn") Or (addr = "testModeSn") Then
                            readLine(j) = myArr(0) & "=" & data
                        ElseIf addr = "SetConnectModeSelect" Then
                            readLine(j) = myArr(0) & "=" & data
                        ElseIf addr = "BtDeviceSelect" Then
                            readLine(j) = myArr(0) & "=" & data
                        Else
                            ' Other keys hold an "English/Chinese" pair, and only the half for the
                            ' current language is replaced. For example,
                            ' "sysSetPre1.Text=Pre1/Scene1" with English checked and data "Rock"
                            ' becomes "sysSetPre1.Text=Rock/Scene1".
                            Dim btName As String()
                            btName = Split(Trim(myArr(1)), "/")
                            If LanguageEng.Checked = True Then
                                readLine(j) = myArr(0) & "=" & data & "/" & btName(1)
                            Else
                                readLine(j) = myArr(0) & "=" & btName(0) & "/" & data
                            End If
                        End If
                    End If
                    sw.WriteLine(readLine(j))
                Next
            End Using
        Catch ex As Exception
            zDebug("WriteSaveFile异常:" & ex.Message)
        End Try
    End Sub

    Public Function ReadSaveFile(addr As String) As String
        ' Returns the trimmed text between the first and second "=" on the first matching line. It
        ' returns "" when no key matches or reading throws. Returning inside Using still closes
        ' the reader.
        ReadSaveFile = ""
        Try
            Using sr As New System.IO.StreamReader("Resources/save.save")
                Dim saveArr As String()
                While sr.EndOfStream = False
                    saveArr = Split(sr.ReadLine, "=")
                    If Trim(saveArr(0)) = addr Then
                        Return Trim(saveArr(1))
                    End If
                End While
            End Using
        Catch ex As Exception
            zDebug("ReadSaveFile异常:" & ex.Message)
        End Try
    End Function

    Private Function getSaveData(s As String)
        Dim strArr As String()
        ' A stored value is "English/Chinese", as OpenInitFont reads it. It must contain "/" when
        ' LanguageEng is not checked, otherwise strArr(1) is out of range. An absent key splits to
        ' a single empty element.
        strArr = Split(ReadSaveFile(s), "/")
        ' For example, "Pre1/Scene1" gives "Pre1" in English and "Scene1" otherwise.
        If LanguageEng.Checked = True Then
            Return strArr(0)
        End If
        Return strArr(1)
    End Function

    ''' <summary>
    ''' ReNamePreBt(i) renames sysSetPre(i), so the two arrays must stay in the same order.
    ''' </summary>
    Private Sub initReNamePre()
        ReNamePreBt(0) = ReNamePre1
        ReNamePreBt(1) = ReNamePre2
        ReNamePreBt(2) = ReNamePre3
        ReNamePreBt(3) = ReNamePre4
        ReNamePreBt(4) = ReNamePre5
        ReNamePreBt(5) = ReNamePre6
        ReNamePreBt(6) = ReNamePre7
        ReNamePreBt(7) = ReNamePre8
        ReNamePreBt(8) = ReNamePre9
        ReNamePreBt(9) = ReNamePre10
        ReNamePreBt(10) = ReNamePre11
        ReNamePreBt(11) = ReNamePre12
        ReNamePreBt(12) = ReNamePre13
        ReNamePreBt(13) = ReNamePre14
        ReNamePreBt(14) = ReNamePre15
        ReNamePreBt(15) = ReNamePre16
        For i As Integer = 0 To UBound(ReNamePreBt)
            AddHandler ReNamePreBt(i).Click, AddressOf ReNamePreBt_Click
        Next
    End Sub

    ''' <summary>
    ''' The name passes through the shared field reN. It is seeded with the current caption, the
    ''' modal ReName dialog is shown, and whatever reN holds after the dialog closes becomes the
    ''' caption. If nothing changed reN, the old name is written back.
    ''' </summary>
    Private Sub reNamePre(sender As Object)
        reN = sender.Text
        ReName.TextName.Text = reN
        ReName.ShowDialog()
        sender.Text = reN
        For i As Integer = 0 To UBound(sysSetPre)
            If sysSetPre(i).GetHashCode = sender.GetHashCode Then
                saveToMcu(i).Text = sysSetPre(i).Text
                ' The matching save-to-device item gets the same caption. The name is stored under
                ' a 1-based key, for example slot 0 as "sysSetPre1.Text", in the current
                ' language's half.
                WriteSaveFile("sysSetPre" & CStr(i + 1) & ".Text", sysSetPre(i).Text)
                Exit For
            End If
        Next
    End Sub

    Private Sub ReNamePreBt_Click(sender As Object, e As EventArgs)
        For i As Integer = 0 To UBound(ReNamePreBt)
            If ReNamePreBt(i).GetHashCode = sender.GetHashCode Then
                reNamePre(sysSetPre(i))
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fills bt in the order the hover handlers depend on: 0 is SysRoute, 1-28 the gain, delay, PEQ
    ''' and crossover buttons, 29-44 the presets, 45 reset, 46 lock and 47-62 the route buttons.
    ''' These ranges hold only when the four setting arrays total 28, since 1 + 28 + 16 + 2 + 16 =
    ''' 63. Every source array must already be filled, including RouteBt by initRoute, or AddHandler
    ''' on an empty slot throws.
    ''' </summary>
    Private Sub initBtBackgroundImage()
        Dim n As Short = 0
        bt(n) = SysRoute
        For i As Integer = 0 To UBound(SystemSetGainBt)
            n = n + 1
            bt(n) = SystemSetGainBt(i)
        Next
        For i As Integer = 0 To UBound(SystemSetDelayBt)
            n = n + 1
            bt(n) = SystemSetDelayBt(i)
        Next
        For i As Integer = 0 To UBound(SystemSetPeqBt)
            n = n + 1
            bt(n) = SystemSetPeqBt(i)
        Next
        For i As Integer = 0 To UBound(SystemSetXoverBt)
            n = n + 1
            bt(n) = SystemSetXoverBt(i)
        Next
        For i As Integer = 0 To UBound(sysSetPre)
            n = n + 1
            bt(n) = sysSetPre(i)
        Next
        n = n + 1
        bt(n) = sysResetBt
        n = n + 1
        bt(n) = sysLockBt
        For i As Integer = 0 To UBound(RouteBt) '15
            n = n + 1
            bt(n) = RouteBt(i)
        Next
        For i As Integer = 0 To UBound(bt)
            AddHandler bt(i).MouseHover, AddressOf Bt_MouseHover
            AddHandler bt(i).MouseLeave, AddressOf Bt_MouseLeave
        Next

    End Sub

    ''' <summary>
    ''' Swaps in the highlighted image according to the hovered button's range in bt.
    ''' </summary>
    Private Sub Bt_MouseHover(sender As Object, e As EventArgs)
        Select Case sender.GetHashCode
            Case bt(0).GetHashCode
                bt(0).BackgroundImage = My.Resources.GainDelay1
            Case Else
                For i As Integer = 1 To 28
                    If sender.GetHashCode = bt(i).GetHashCode Then
                        sender.BackgroundImage = My.Resources.PEQXoverDelayGain1
                        Exit For
                    End If
                Next
                For i As Integer = 29 To 46
                    If sender.GetHashCode = bt(i).GetHashCode Then
                        ' Within 29-46, the button at currentMode + 29 gets the green variant. For
                        ' example, currentMode = 2 marks bt(31), which is sysSetPre(2).
                        If bt(currentMode + 29).GetHashCode = sender.GetHashCode Then
                            sender.BackgroundImage = My.Resources.PreReset1Green
                        Else
                            sender.BackgroundImage = My.Resources.PreReset1
                        End If
                        Exit For
                    End If
                Next
                ' Route buttons keep their own image.
                For i As Integer = 47 To 62
                    If sender.GetHashCode = bt(i).GetHashCode Then
                        Exit Sub
                    End If
                Next
        End Select

    End Sub

    ''' <summary>
    ''' Mirrors Bt_MouseHover with the unhighlighted images, the same index ranges and the same
    ''' green rule, so the two must change together.
    ''' </summary>
    Private Sub Bt_MouseLeave(sender As Object, e As EventArgs)
        Select Case sender.GetHashCode
            Case bt(0).GetHashCode
                bt(0).BackgroundImage = My.Resources.GainDelay0
            Case Else
                For i As Integer = 1 To 28
                    If sender.GetHashCode = bt(i).GetHashCode Then
                        sender.BackgroundImage = My.Resources.PEQXoverDelayGain0
                        Exit For
                    End If
                Next

                For i As Integer = 29 To 46
                    If sender.GetHashCode = bt(i).GetHashCode Then
                        If bt(currentMode + 29).GetHashCode = sender.GetHashCode Then
                            sender.BackgroundImage = My.Resources.PreReset0Green
                        Else
                            sender.BackgroundImage = My.Resources.PreReset0
                        End If
                        Exit For
                    End If
                Next
                For i As Integer = 47 To 62
                    If sender.GetHashCode = bt(i).GetHashCode Then
                        Exit Sub
                    End If
                Next
        End Select
    End Sub

    Private Sub initRoute()
        ' From the second row of four on, buttons are taken in reversed name order (Button7, 6, 5,
        ' 4 and so on). The array index, not the designer name, decides each route's address.
        RouteBt(0) = Button0
        RouteBt(1) = Button1
        RouteBt(2) = Button2
        RouteBt(3) = Button3
        RouteBt(4) = Button7
        RouteBt(5) = Button6
        RouteBt(6) = Button5
        RouteBt(7) = Button4
        RouteBt(8) = Button11
        RouteBt(9) = Button10
        RouteBt(10) = Button9
        RouteBt(11) = Button8
        RouteBt(12) = Button15
        RouteBt(13) = Button14
        RouteBt(14) = Button13
        RouteBt(15) = Button12

        ' RouteVol uses the same reversed order as RouteBt, so index i names the same route in
        ' both arrays.
        RouteVol(0) = NumericUpDown19
        RouteVol(1) = NumericUpDown20
        RouteVol(2) = NumericUpDown21
        RouteVol(3) = NumericUpDown22
        RouteVol(4) = NumericUpDown26
        RouteVol(5) = NumericUpDown25
        RouteVol(6) = NumericUpDown24
        RouteVol(7) = NumericUpDown23
        RouteVol(8) = NumericUpDown30
        RouteVol(9) = NumericUpDown29
        RouteVol(10) = NumericUpDown28
        RouteVol(11) = NumericUpDown27
        RouteVol(12) = NumericUpDown34
        RouteVol(13) = NumericUpDown33
        RouteVol(14) = NumericUpDown32
        RouteVol(15) = NumericUpDown31

        ' Also out of name order: index 3 is Button79, 4 is Button80 and 5 is Button78.
        ' RouteSetPre selects the preset by index.
        RoutePreBt(0) = Button75
        RoutePreBt(1) = Button76
        RoutePreBt(2) = Button77
        RoutePreBt(3) = Button79
        RoutePreBt(4) = Button80
        RoutePreBt(5) = Button78

        For i As Integer = 0 To UBound(RouteBt)
            AddHandler RouteBt(i).Click, AddressOf RouteBt_Click
        Next
        For i As Integer = 0 To UBound(RouteVol)
            AddHandler RouteVol(i).ValueChanged, AddressOf RouteVol_ValueChanged
        Next
        For i As Integer = 0 To UBound(RoutePreBt)
            AddHandler RoutePreBt(i).Click, AddressOf RoutePreBt_Click
        Next
        ' Applies preset 2 at startup without a prompt. The handlers are already attached, so the
        ' resulting volume changes are sent.
        RouteSetPre(RoutePreBt(2))
    End Sub

    Private Sub RouteBt_Click(sender As Object, e As EventArgs)
        ' Any text other than FontOn, including an initial blank, toggles to on.
        If sender.Text = FontOn Then
            sender.Text = FontOff
            sender.BackColor = SystemColors.Highlight
        Else
            sender.Text = FontOn
            sender.BackColor = Color.LimeGreen
        End If
        RouteBt_Send(sender)
    End Sub

    Private Sub RouteBt_Send(sender As Object)
        Dim addr = ""
        For i As Integer = 0 To UBound(RouteBt)
            If RouteBt(i).GetHashCode = sender.GetHashCode Then
                ' Switches use addresses 0x10-0x1F (index + 16), above the volume addresses
                ' 0x00-0x0F. For example, RouteBt(3) switched on sends "0013 00 01 1". A sender
                ' not in RouteBt leaves addr empty.
                addr = String.Format("{0:X4}", i + 16)
            End If
        Next
        If sender.Text = FontOn Then
            SendData(addr & " 00 01 1")
        Else
            SendData(addr & " 00 01 0")
        End If
    End Sub
    Public Function getRouteBtNum(sender As Object) As Short
        ' Returns the index in RouteBt, or 255 when the sender is not a route button.
        getRouteBtNum = 255
        For i As Integer = 0 To UBound(RouteBt)
            If sender.GetHashCode = RouteBt(i).GetHashCode Then
                getRouteBtNum = i
                Exit For
            End If
        Next
    End Function

    ''' <summary>
    ''' Fires for changes made in code as well, such as in RouteSetAllOff and the bridge handlers,
    ''' so each programmatic volume change is also sent. For example, RouteVol(10) set to -60 sends
    ''' "000A 00 01 -60".
    ''' </summary>
    Private Sub RouteVol_ValueChanged(sender As Object, e As EventArgs)
        Dim addr = ""
        For i As Integer = 0 To UBound(RouteVol)
            If RouteVol(i).GetHashCode = sender.GetHashCode Then
                addr = String.Format("{0:X4}", i)
            End If
        Next
        SendData(addr & " 00 01 " & sender.Value)
    End Sub

    Public Function getRouteVolNum(sender As Object) As Short
        ' Returns the index in RouteVol, or 255 when the sender is not a route volume.
        getRouteVolNum = 255
        For i As Integer = 0 To UBound(RouteVol)
            If sender.GetHashCode = RouteVol(i).GetHashCode Then
                getRouteVolNum = i
                Exit For
            End If
        Next
    End Function

    Private Sub RoutePreBt_Click(sender As Object, e As EventArgs)
        Dim n1 = setRoutePreMsgBoxMsg
        ' Adds 16 to the usual prompt style; 32 + 16 together equal the Exclamation icon value of
        ' 48.
        Dim n2 = 4 + 32 + 256 + 16 + 0
        Dim n3 = setRoutePreMsgBoxTitle
        Dim rd = MsgBox(n1, n2, n3)
        If rd = MsgBoxResult.Yes Then
            RouteSetPre(sender)
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Clears the grid first, then applies the preset given by the RoutePreBt passed in. Only
    ''' presets 0 and 2 send "0611", with 1 and 0 respectively. Presets 1, 3 and 4 pass 0, 2 and 3
    ''' to RouteSetData, and preset 5 leaves every route off.
    ''' </summary>
    Private Sub RouteSetPre(sender As Object)
        RouteSetAllOff()
        Select Case sender.GetHashCode
            Case RoutePreBt(0).GetHashCode
                SendData("0611 00 01 1")
                zDebug("3in3out")
                ' Routes 0, 5, 10 and 15 (i * 5) are shown on at volume 0. Their switch state is
                ' not sent here; the volume changes go out through RouteVol_ValueChanged.
                RouteBt(0).Text = FontOn
                RouteBt(0).BackColor = Color.LimeGreen
                RouteVol(0).Value = 0
                RouteBt(5).Text = FontOn
                RouteBt(5).BackColor = Color.LimeGreen
                RouteVol(5).Value = 0
                RouteBt(10).Text = FontOn
                RouteBt(10).BackColor = Color.LimeGreen
                RouteVol(10).Value = 0
                RouteBt(15).Text = FontOn
                RouteBt(15).BackColor = Color.LimeGreen
                RouteVol(15).Value = 0
            Case RoutePreBt(1).GetHashCode
                RouteSetData(0)
            Case RoutePreBt(2).GetHashCode
                SendData("0611 00 01 0")
                zDebug("1in3out")
                RouteSetData(1)
            Case RoutePreBt(3).GetHashCode
                RouteSetData(2)
            Case RoutePreBt(4).GetHashCode
                RouteSetData(3)
            Case RoutePreBt(5).GetHashCode
        End Select

    End Sub

    Private Sub ButtonABbridge_Click(sender As Object, e As EventArgs) Handles ButtonABbridge.Click
        ' Bridge state is held only in this button's BackColor, so a click while it is LimeGreen
        ' turns bridging off. Color equality also compares the known-color name, so only a color
        ' set from Color.LimeGreen counts as on.
        If CType(sender.BackColor, Color) = Color.LimeGreen Then
            sender.BackColor = SystemColors.Highlight
            PanelBridgeAB.Visible = False
            PanelBridgeCD.Visible = False
            SendData("0604 00 01 0")
            For i As Integer = 0 To 15
                RouteBt(i).Enabled = True
                RouteBt(i).Text = FontOff
                RouteBt(i).BackColor = SystemColors.Highlight
                RouteVol(i).Value = -60
                RouteBt_Send(RouteBt(i))
            Next
        Else
            sender.BackColor = Color.LimeGreen
            PanelBridgeAB.Visible = True
            PanelBridgeCD.Visible = True
            ' Turning on enables routes 0, 4, 9 and 13 at volume 0 and disables the rest. Every
            ' route's switch state is then sent, and each changed volume is sent by its own
            ' handler.
            SendData("0604 00 01 1")
            For i As Integer = 0 To 15
                If i = 0 Or i = 4 Or i = 9 Or i = 13 Then
                    RouteBt(i).Text = FontOn
                    RouteBt(i).BackColor = Color.LimeGreen
                    RouteVol(i).Value = 0
                Else
                    RouteBt(i).Enabled = False
                    RouteBt(i).Text = FontOff
                    RouteBt(i).BackColor = SystemColors.Highlight
                    RouteVol(i).Value = -60
                End If
                RouteBt_Send(RouteBt(i))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Acts only on routes 8-15, switching on 9 and 13 when bridging. Unlike the AB handler, it
    ''' sends no "0604" command and leaves the bridge panels as they are.
    ''' </summary>
    Private Sub ButtonCDbridge_Click(sender As Object, e As EventArgs) Handles ButtonCDbridge.Click
        If CType(sender.BackColor, Color) = Color.LimeGreen Then
            sender.BackColor = SystemColors.Highlight
            For i As Integer = 8 To 15
                RouteBt(i).Enabled = True
                RouteBt(i).Text = FontOff
                RouteBt(i).BackColor = SystemColors.Highlight
                RouteVol(i).Value = -60
                RouteBt_Send(RouteBt(i))
            Next
        Else
            sender.BackColor = Color.LimeGreen
            For i As Integer = 8 To 15
                If i = 9 Or i = 13 Then
                    RouteBt(i).Text = FontOn
                    RouteBt(i).BackColor = Color.LimeGreen
                    RouteVol(i).Value = 0
                Else
                    RouteBt(i).Enabled = False
                    RouteBt(i).Text = FontOff
                    RouteBt(i).BackColor = SystemColors.Highlight
                    RouteVol(i).Value = -60
                End If
                RouteBt_Send(RouteBt(i))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Puts both bridge buttons and every route back to off and enabled. Route switch states are
    ''' not sent from here, volumes are sent only where the value actually changes, and the bridge
    ''' panels are not hidden.
    ''' </summary>
    Private Sub RouteSetAllOff()
        ButtonABbridge.BackColor = SystemColors.Highlight
        ButtonCDbridge.BackColor = SystemColors.Highlight
        For i As Integer = 0 To UBound(RouteBt)
            RouteBt(i).Enabled = True
            RouteBt(i).Text = FontOff
            RouteBt(i).BackColor = SystemColors.Highlight
            RouteVol(i).Value = -60
        Next
    End Sub
End Class
