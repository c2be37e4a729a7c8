' Switches the form between two device layouts and loads the saved settings. SelectDeviceHD("0")
' shows the channel C controls for a three-channel device and sets DeviceNum to 12; any other
' numeric value hides those controls, relabels the shared ones to channel B and sets DeviceNum to
' 13. initMinMax narrows the frequency spinners by section index, by TestMode and by whether
' BtDevice(1) is checked. The language menu items share one click handler, which writes the choice
' through WriteSaveFile and then has OpenInitFont read "Resources/save.save". OpenInitFont applies
' each key=value line, using the current language check to choose between slash-separated English
' and Chinese texts.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any nonzero value makes initMinMax give every PEQ frequency spinner the full 20–20000 range
    ''' and leave the high-pass and low-pass spinners untouched.
    ''' </summary>
    Dim TestMode As Short
    ''' <summary>
    ''' Only the value 1 enables Button75 at the end of SelectDeviceHD, in both layouts.
    ''' </summary>
    Dim TestModeForYongHu As Short
    Public userSn As String
    ''' <summary>
    ''' Fifteen tab buttons. SelectDeviceHD highlights only index 1 and paints the rest dark gray.
    ''' </summary>
    Dim Btitle(14) As Button
    ''' <summary>
    ''' Sixteen points. initMinMax loops to this array's upper bound but writes to PeqEqDataFc, so
    ''' both arrays must keep the same length of 16.
    ''' </summary>
    Dim PeqEqP(15) As PointF
    Dim PeqEqDataFc(15) As NumericUpDown
    Dim PeqEqDataHPFc As NumericUpDown
    Dim PeqEqDataLPFc As NumericUpDown
    Dim PeqChN As Short
    ''' <summary>
    ''' Thirty-five labels that SelectDeviceHD shows or hides together. Every slot must hold a
    ''' control before that call, or the loop throws a NullReferenceException.
    ''' </summary>
    Dim InputCLevelLabel(34) As Label
    Dim OutputCLevelLabel(34) As Label

    ''' <summary>
    ''' Filled by initLanguage: index 0 is the English item and index 1 the Chinese one.
    ''' BtLanguage_Click relies on this order to decide what to save.
    ''' </summary>
    Dim BtLanguage(1) As ToolStripMenuItem
    ''' <summary>
    ''' Set to 12 or 13 by SelectDeviceHD. This is the same numbering that getDeviceNum gives for
    ''' BtDevice(0) and BtDevice(1).
    ''' </summary>
    Dim DeviceNum As Short

    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown48 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown44 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label579 As System.Windows.Forms.Label
    Friend WithEvents Label578 As System.Windows.Forms.Label

    ''' <summary>
    ''' n is a String compared with the number 0, so VB converts it implicitly. "0" selects the
    ''' three-channel layout, any other numeric text selects the two-channel layout, and non-numeric
    ''' text makes the comparison throw.
    ''' </summary>
    Private Sub SelectDeviceHD(ByVal n As String)
        If n = 0 Then
            ' Three-channel layout: makes the channel C strips, routing panels and meters visible,
            ' and gives the shared buttons and labels "CHC" captions.
            DeviceNum = 12
            '左右声道
            BtInputC.Visible = True
            BtOutputC.Visible = True
            Button69.Visible = True
            Label16.Visible = True
            Panel2.Visible = True
            Panel34.Visible = True
            Button50.Visible = True
            Button49.Visible = True
            Button51.Visible = True
            Button59.Visible = True
            Button58.Visible = True
            Button37.Visible = True
            Button48.Visible = True
            Label80.Visible = True
            Panel27.Visible = True
            '输入选择\输出选择 1 3声道
            Label5.Visible = True
            Panel12.Visible = True
            Button5.Visible = True
            Button9.Visible = True
            Button13.Visible = True
            NumericUpDown24.Visible = True
            NumericUpDown28.Visible = True
            NumericUpDown32.Visible = True
            Label69.Visible = True
            Label75.Visible = True
            Label79.Visible = True
            '输入选择\输出选择 2 3声道
            BtRoute.Visible = True
            Button10.Visible = True
            Button8.Visible = True
            NumericUpDown29.Visible = True
            NumericUpDown27.Visible = True
            Label76.Visible = True
            Label74.Visible = True
            Panel9.Visible = True
            Label6.Visible = True
            'ICON
            Button75.Visible = True
            Button77.Visible = True
            Label578.Text = "1In3Out"
            Label579.Text = "3In3Out"
            Label7.Text = "Input CHC"
            Label8.Text = "Output CHC"
            ' Each text line is one output row and each dot column is one input. Here all three
            ' rows mark the first column, so one input feeds three outputs. Button75 marks the
            ' diagonal, so each input feeds its own output, which matches the tooltips.
            Button77.Text = "●○○" & vbCrLf & "●○○" & vbCrLf & "●○○"
            Button75.Text = "●○○" & vbCrLf & "○●○" & vbCrLf & "○○●"
            ToolTip1.SetToolTip(Button77, "1Input 3Output")
            ToolTip1.SetToolTip(Button75, "3Input 3Output")

            Label371.Visible = True
            ' Shows all 35 input-level labels; the else branch hides the same set.
            For i = 0 To UBound(InputCLevelLabel)
                InputCLevelLabel(i).Visible = True
            Next
            Label468.Visible = True
            Label569.Visible = True
            Label466.Visible = True
            Label419.Visible = True
            Label417.Visible = True
            Label415.Visible = True
            Label413.Visible = True
            Label207.Visible = True
            Label204.Visible = True
            Label202.Visible = True
            Label198.Visible = True
            Label195.Visible = True
            Label193.Visible = True
            Label189.Visible = True
            Label182.Visible = True
            Label180.Visible = True
            Label176.Visible = True
            Label173.Visible = True
            Label170.Visible = True
            Label563.Visible = True
            For i = 0 To UBound(OutputCLevelLabel)
                OutputCLevelLabel(i).Visible = True
            Next
            Label528.Visible = True
            Label573.Visible = True
            Label526.Visible = True
            Label524.Visible = True
            Label522.Visible = True
            Label520.Visible = True
            Label518.Visible = True
            Label351.Visible = True
            Label348.Visible = True
            Label346.Visible = True
            Label342.Visible = True
            Label339.Visible = True
            Label337.Visible = True
            Label333.Visible = True
            Label330.Visible = True
            Label328.Visible = True
            Label324.Visible = True
            Label321.Visible = True
            Label318.Visible = True
            GroupBox5.Visible = True
            Label90.Visible = True
            NumericUpDown44.Visible = True
            Button84.Visible = True
            GroupBox8.Visible = True
            Label94.Visible = True
            NumericUpDown48.Visible = True
            Button88.Visible = True
            Panel28.Visible = True
            Label39.Visible = True
            NumericUpDown37.Visible = True
            Label40.Visible = True
            Panel31.Visible = True
            Label45.Visible = True
            NumericUpDown40.Visible = True
            Label46.Visible = True

            BtInputD.Text = "Input CHC"
            BtOutputD.Text = "Output CHC"
            Button70.Text = "Input CHC"
            Label15.Text = "Input" & vbCrLf & "CHC"
            Label82.Text = "Output" & vbCrLf & "CHC"
            Label61.Text = "Input CHC"
            Label506.Text = "Output CHC"
            Label23.Text = "CHC"
            Label25.Text = "CHC"
            Label41.Text = "Input CHC"
            Label43.Text = "Output CHC"
        Else
            ' Two-channel layout: relabels the shared controls to channel B and hides every
            ' control that the other branch made visible for channel C.
            DeviceNum = 13
            BtInputD.Text = "Input CHB"
            BtOutputD.Text = "Output CHB"
            Button70.Text = "Input CHB"
            Label15.Text = "Input" & vbCrLf & "CHB"
            Label82.Text = "Output" & vbCrLf & "CHB"
            Label61.Text = "Input CHB"
            Label506.Text = "Output CHB"
            Label23.Text = "CHB"
            Label25.Text = "CHB"
            Label41.Text = "Input CHB"
            Label43.Text = "Output CHB"
            '左右声道
            BtInputC.Visible = False
            BtOutputC.Visible = False
            Button69.Visible = False
            Label16.Visible = False
            Panel2.Visible = False
            Panel34.Visible = False
            Button50.Visible = False
            Button49.Visible = False
            Button51.Visible = False
            Button59.Visible = False
            Button58.Visible = False
            Button37.Visible = False
            Button48.Visible = False
            Label80.Visible = False
            Panel27.Visible = False
            '输入选择\输出选择 1 3声道
            Label5.Visible = False
            Panel12.Visible = False
            Button5.Visible = False
            Button9.Visible = False
            Button13.Visible = False
            NumericUpDown24.Visible = False
            NumericUpDown28.Visible = False
            NumericUpDown32.Visible = False
            Label69.Visible = False
            Label75.Visible = False
            Label79.Visible = False
            '输入选择\输出选择 2 3声道
            Button10.Visible = False
            Button8.Visible = False
            NumericUpDown29.Visible = False
            NumericUpDown27.Visible = False
            Label76.Visible = False
            Label74.Visible = False
            Panel9.Visible = False
            Label6.Visible = False
            'ICON
            Label578.Text = "1In2Out"
            Label579.Text = "2In2Out"
            Label7.Text = "Input CHB"
            Label8.Text = "Output CHB"
            ' A two-column grid with a blank line between the rows. Button77 shows one input
            ' feeding both outputs, and Button75 shows each input feeding its own output.
            Button77.Text = "● ○" & vbCrLf & vbCrLf & "● ○"
            Button75.Text = "● ○" & vbCrLf & vbCrLf & "○ ●"
            ToolTip1.SetToolTip(Button77, "1Input 2Output")
            ToolTip1.SetToolTip(Button75, "2Input 2Output")
            Label371.Visible = False
            For i = 0 To UBound(InputCLevelLabel)
                InputCLevelLabel(i).Visible = False
            Next
            Label468.Visible = False
            Label569.Visible = False
            Label466.Visible = False
            Label419.Visible = False
            Label417.Visible = False
            Label415.Visible = False
            Label413.Visible = False
            Label207.Visible = False
            Label204.Visible = False
            Label202.Visible = False
            Label198.Visible = False
            Label195.Visible = False
            Label193.Visible = False
            Label189.Visible = False
            Label182.Visible = False
            Label180.Visible = False
            Label176.Visible = False
            Label173.Visible = False
            Label170.Visible = False
            Label563.Visible = False
            For i = 0 To UBound(OutputCLevelLabel)
                OutputCLevelLabel(i).Visible = False
            Next
            Label528.Visible = False
            Label573.Visible = False
            Label526.Visible = False
            Label524.Visible = False
            Label522.Visible = False
            Label520.Visible = False
            Label518.Visible = False
            Label351.Visible = False
            Label348.Visible = False
            Label346.Visible = False
            Label342.Visible = False
            Label339.Visible = False
            Label337.Visible = False
            Label333.Visible = False
            Label330.Visible = False
            Label328.Visible = False
            Label324.Visible = False
            Label321.Visible = False
            Label318.Visible = False
            GroupBox5.Visible = False
            Label90.Visible = False
            NumericUpDown44.Visible = False
            Button84.Visible = False
            GroupBox8.Visible = False
            Label94.Visible = False
            NumericUpDown48.Visible = False
            Button88.Visible = False
            Panel28.Visible = False
            Label39.Visible = False
            NumericUpDown37.Visible = False
            Label40.Visible = False
            Panel31.Visible = False
            Label45.Visible = False
            NumericUpDown40.Visible = False
            Label46.Visible = False
            If TestMode = 0 Then

            End If
        End If
        ' Runs for both layouts, so Button75's Enabled state depends only on TestModeForYongHu and
        ' not on the device chosen.
        If TestModeForYongHu = 1 Then Button75.Enabled = True Else Button75.Enabled = False

        ' After each layout change, selects tab 1: it highlights that tab, shows its main group
        ' through showGroupBoxMain(1) and resets PeqChN to 0. All other tabs get the dark
        ' background (50, 50, 50).
        For Index As Integer = 0 To UBound(Btitle)
            If Index = 1 Then
                Btitle(Index).BackColor = SystemColors.Highlight
                showGroupBoxMain(Index)
                PeqChN = 0
            Else
                Btitle(Index).BackColor = Color.FromArgb(255, 50, 50, 50)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Sets ranges for section index values 0–7. Below 5 the range is 20–20000; 5 gives 800–20000
    ''' if BtDevice(1) is checked, else 1000–20000; 6 gives 200–3000; 7 gives 20–2000 if BtDevice(1)
    ''' is checked, else 20–800. Indexes above 7 leave the ranges unchanged.
    ''' </summary>
    Private Sub initMinMax(ByVal index As Short)
        For i As Integer = 0 To UBound(PeqEqP)
            If TestMode = 0 Then
                If index < 5 Then
                    ' NumericUpDown pulls Value inside a new range. For example, a spinner at 100
                    ' switched to index 5 with BtDevice(1) unchecked gets Minimum 1000, so its
                    ' Value becomes 1000.
                    PeqEqDataFc(i).Minimum = 20
                    PeqEqDataFc(i).Maximum = 20000
                ElseIf index = 5 Then
                    If BtDevice(1).Checked Then
                        PeqEqDataFc(i).Minimum = 800
                        PeqEqDataFc(i).Maximum = 20000
                    Else
                        PeqEqDataFc(i).Minimum = 1000
                        PeqEqDataFc(i).Maximum = 20000
                    End If
                ElseIf index = 6 Then
                    PeqEqDataFc(i).Minimum = 200
                    PeqEqDataFc(i).Maximum = 3000
                ElseIf index = 7 Then
                    If BtDevice(1).Checked Then
                        PeqEqDataFc(i).Minimum = 20
                        PeqEqDataFc(i).Maximum = 2000
                    Else
                        PeqEqDataFc(i).Minimum = 20
                        PeqEqDataFc(i).Maximum = 800
                    End If
                End If
            Else
                PeqEqDataFc(i).Minimum = 20
                PeqEqDataFc(i).Maximum = 20000
            End If
        Next
        ' Indexes 0–3 leave the high-pass and low-pass spinners alone, and index 4 opens them to
        ' the full 20–20000.
        If index < 4 Then

            Exit Sub
        End If
        ' The high-pass and low-pass limits follow the same per-index table as the PEQ spinners,
        ' but only when TestMode is 0.
        If TestMode = 0 Then
            Select Case index
                Case 4 : PeqEqDataHPFc.Minimum = 20 : PeqEqDataHPFc.Maximum = 20000 : PeqEqDataLPFc.Minimum = 20 : PeqEqDataLPFc.Maximum = 20000
                ' In a single-line If, every colon-separated statement between Then and Else
                ' belongs to the Then part, and everything after Else belongs to the Else part.
                ' All four limits therefore switch together on BtDevice(1).
                Case 5 : If BtDevice(1).Checked Then PeqEqDataHPFc.Minimum = 800 : PeqEqDataHPFc.Maximum = 20000 : PeqEqDataLPFc.Minimum = 800 : PeqEqDataLPFc.Maximum = 20000 Else PeqEqDataHPFc.Minimum = 1000 : PeqEqDataHPFc.Maximum = 20000 : PeqEqDataLPFc.Minimum = 1000 : PeqEqDataLPFc.Maximum = 20000
                Case 6 : PeqEqDataHPFc.Minimum = 200 : PeqEqDataHPFc.Maximum = 3000 : PeqEqDataLPFc.Minimum = 200 : PeqEqDataLPFc.Maximum = 3000
                Case 7 : If BtDevice(1).Checked Then PeqEqDataHPFc.Minimum = 20 : PeqEqDataHPFc.Maximum = 2000 : PeqEqDataLPFc.Minimum = 20 : PeqEqDataLPFc.Maximum = 2000 Else PeqEqDataHPFc.Minimum = 20 : PeqEqDataHPFc.Maximum = 800 : PeqEqDataLPFc.Minimum = 20 : PeqEqDataLPFc.Maximum = 800
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Has no declared return type, so it returns Object. The result is 12 plus the index of the
    ''' first checked BtDevice item, or 0 if none is checked. For example, BtDevice(1) checked gives
    ''' 13.
    ''' </summary>
    Private Function getDeviceNum()
        Dim returns As Short = 0
        For i As Integer = 0 To UBound(BtDevice)
            If BtDevice(i).Checked Then
                returns = i + 12
                Exit For
            End If
        Next
        Return returns
    End Function
    '语言
    Private Sub initLanguage()
        ' Must run before any language click, because the shared handler identifies the sender by
        ' searching this array.
        BtLanguage(0) = LanguageEng
        BtLanguage(1) = LanguageChn
        For i As Integer = 0 To UBound(BtLanguage)
            AddHandler BtLanguage(i).Click, AddressOf BtLanguage_Click
        Next
    End Sub
    ''' <summary>
    ''' Makes the two items behave like radio buttons. The clicked item becomes checked and the
    ''' other is unchecked. Only a click on an item that was not already checked saves the choice
    ''' and reloads the texts.
    ''' </summary>
    Private Sub BtLanguage_Click(sender As Object, e As EventArgs)
        For i As Integer = 0 To UBound(BtLanguage)
            ' Matches the sender to an array entry by comparing hash codes.
            If sender.GetHashCode() = BtLanguage(i).GetHashCode() Then
                If Not BtLanguage(i).Checked Then
                    BtLanguage(i).Checked = True
                    zDebug("zzzzzzz")
                    If i = 0 Then
                        WriteSaveFile("Language", "English")
                    Else
                        WriteSaveFile("Language", "中文")
                    End If
                    ' Rereads the whole settings file so that every text is applied again. The
                    ' file's own Language line also sets the menu checks again.
                    OpenInitFont("Resources/save.save")
                End If

            Else
                BtLanguage(i).Checked = False

            End If
        Next
    End Sub
    '初始化字体
    Private Sub OpenInitFont(ByVal path As String)
        Try
            Using sr As New System.IO.StreamReader(path)
                While Not sr.EndOfStream
                    ' Only the first two parts are used, so a value that itself contains "=" is
                    ' cut off at it. A line with no "=" at all makes ss(1) out of range, and the
                    ' Catch then ends the whole load.
                    Dim ss() As String = Split(sr.ReadLine(), "=")
                    Select Case Trim(ss(0))    '键名(删除首尾空格)
                        Case "Language"
                            ' Any value other than "English" selects Chinese. Because later lines
                            ' read LanguageEng.Checked as they come, texts above the Language line
                            ' use the language that was checked before the load.
                            If Trim(ss(1)) = "English" Then LanguageEng.Checked = True : LanguageChn.Checked = False Else LanguageEng.Checked = False : LanguageChn.Checked = True
                            Continue While
                        Case "SetConnectModeSelect"
                            ' These two keys pass their raw, untrimmed value to initFont, without
                            ' the English/Chinese split.
                            initFont(ss(0), ss(1))
                            Continue While
                        Case "BtDeviceSelect"
                            initFont(ss(0), ss(1))
                            Continue While
                        Case "userSn"
                            Continue While
                        Case "testModeSn"
                            Continue While
                        Case "Test"
                            ' Only the exact trimmed value "On" shows the test button, the test
                            ' group and the four saveToMcu controls; anything else hides them.
                            If Trim(ss(1)) = "On" Then
                                BtTest.Visible = True
                                GroupBoxTest.Visible = True
                                saveToMcu1.Visible = True
                                saveToMcu2.Visible = True
                                saveToMcu3.Visible = True
                                saveToMcu4.Visible = True

                            Else
                                BtTest.Visible = False
                                GroupBoxTest.Visible = False
                                saveToMcu1.Visible = False
                                saveToMcu2.Visible = False
                                saveToMcu3.Visible = False
                                saveToMcu4.Visible = False

                            End If
                            Continue While
                    End Select
                    ' The value is trimmed as a whole, not around the slash. For example, "Open /
                    ' 打开" gives "Open " in English and " 打开" in Chinese. A value without "/" makes
                    ' ss1(1) out of range when Chinese is selected.
                    Dim ss1() As String = Split(Trim(ss(1)), "/")
                    If LanguageEng.Checked Then initFont(ss(0), ss1(0)) Else initFont(ss(0), ss1(1))
                End While
            End Using
        Catch ex As Exception
            ' Any exception, including a missing file or a malformed line, is only logged. The
            ' lines after the failing one are not applied, and lines already applied stay in
            ' effect.
            zDebug("OpenInitFont异常:" & ex.Message)
        End Try
    End Sub
End Class
