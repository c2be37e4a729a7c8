' Applies one translated text at a time to this form, keyed by a string that names either a
' control property or a stored text field. initFont routes each key/value pair through a single
' Select Case. Some keys fill two controls at once. Some loop over control arrays. Some only store
' the string in a form field, or in a member of another form, without touching any control.
' Status, ON/OFF and delay-unit texts also replace what is already on screen when it still shows
' the previous wording. Unknown keys do nothing, and any exception is caught and handed to zDebug,
' so one bad pair never stops the caller.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub initFont(ByVal addr As String, ByVal s As String)
        ' Every pair reaches zDebug before any assignment, including keys that match no Case and
        ' so change nothing.
        zDebug(addr & ":" & s)
        ' All work sits inside one Try, so a failure such as an index past the end of an array or
        ' an Items list ends only this call.
        Try
            Select Case addr
                ' Preset slots 1 to 16 pair by number: the sysSetPre control and the saveToMcu
                ' control with the same suffix always receive the same string.
                Case "sysSetPre1.Text" : sysSetPre1.Text = s : saveToMcu1.Text = s
                Case "sysSetPre2.Text" : sysSetPre2.Text = s : saveToMcu2.Text = s
                Case "sysSetPre3.Text" : sysSetPre3.Text = s : saveToMcu3.Text = s
                Case "sysSetPre4.Text" : sysSetPre4.Text = s : saveToMcu4.Text = s
                Case "sysSetPre5.Text" : sysSetPre5.Text = s : saveToMcu5.Text = s
                Case "sysSetPre6.Text" : sysSetPre6.Text = s : saveToMcu6.Text = s
                Case "sysSetPre7.Text" : sysSetPre7.Text = s : saveToMcu7.Text = s
                Case "sysSetPre8.Text" : sysSetPre8.Text = s : saveToMcu8.Text = s
                Case "sysSetPre9.Text" : sysSetPre9.Text = s : saveToMcu9.Text = s
                Case "sysSetPre10.Text" : sysSetPre10.Text = s : saveToMcu10.Text = s
                Case "sysSetPre11.Text" : sysSetPre11.Text = s : saveToMcu11.Text = s
                Case "sysSetPre12.Text" : sysSetPre12.Text = s : saveToMcu12.Text = s
                Case "sysSetPre13.Text" : sysSetPre13.Text = s : saveToMcu13.Text = s
                Case "sysSetPre14.Text" : sysSetPre14.Text = s : saveToMcu14.Text = s
                Case "sysSetPre15.Text" : sysSetPre15.Text = s : saveToMcu15.Text = s
                Case "sysSetPre16.Text" : sysSetPre16.Text = s : saveToMcu16.Text = s
                Case "sysResetBt.Text" : sysResetBt.Text = s
                Case "FileToolStripMenuItem.Text" : FileToolStripMenuItem.Text = s
                Case "OpenToolStripMenuItem.Text" : OpenToolStripMenuItem.Text = s
                Case "SaveToolStripMenuItem.Text" : SaveToolStripMenuItem.Text = s
                Case "saveToDeviceToolStripTextBox.Text" : saveToDeviceToolStripTextBox.Text = s
                Case "ExitToolStripMenuItem.Text" : ExitToolStripMenuItem.Text = s
                Case "SetToolStripMenuItem.Text" : SetToolStripMenuItem.Text = s
                Case "DeviceToolStripMenuItem.Text" : DeviceToolStripMenuItem.Text = s
                ' Here s carries an index as text, not a label. For example, s = "2" checks
                ' BtSet(2) and unchecks every other item, while a value matching no index leaves
                ' all of them unchecked.
                Case "SetConnectModeSelect"
                    For i = 0 To UBound(BtSet)
                        If i.ToString = s Then BtSet(i).Checked = True Else BtSet(i).Checked = False
                    Next
                Case "BtDeviceSelect"
                    For i = 0 To UBound(BtDevice)
                        ' In this single-line If the ": SelectDeviceHD(i)" belongs to the Then
                        ' branch only, so it runs for the matching index alone. It runs mid-loop,
                        ' when items after i have not yet been unchecked.
                        If i.ToString = s Then BtDevice(i).Checked = True : SelectDeviceHD(i) Else BtDevice(i).Checked = False
                    Next
                Case "SpeakerToolStripMenuItem.Text" : SpeakerToolStripMenuItem.Text = s
                Case "HQSeriesToolStripMenuItem.Text" : HQSeriesToolStripMenuItem.Text = s
                Case "HVSSeriesToolStripMenuItem.Text" : HVSSeriesToolStripMenuItem.Text = s
                Case "PRSeriesToolStripMenuItem.Text" : PRSeriesToolStripMenuItem.Text = s
                Case "QSeriesToolStripMenuItem.Text" : QSeriesToolStripMenuItem.Text = s
                Case "TSeriesToolStripMenuItem.Text" : TSeriesToolStripMenuItem.Text = s
                Case "LanguageToolStripMenuItem.Text" : LanguageToolStripMenuItem.Text = s
                Case "LanguageEng.Text" : LanguageEng.Text = s
                Case "LanguageChn.Text" : LanguageChn.Text = s
                Case "HelpToolStripMenuItem.Text" : HelpToolStripMenuItem.Text = s
                Case "AboutToolStripMenuItem.Text" : AboutToolStripMenuItem.Text = s
                Case "GroupBox1.Text" : GroupBox1.Text = s
                Case "FontDeviceStatusSuccess"
                    ' The comparison must come before the field is overwritten. If the field were
                    ' updated first, LabelMsg would be compared with the new string and would keep
                    ' showing the old wording.
                    If LabelMsg.Text = FontDeviceStatusSuccess Then LabelMsg.Text = s
                    FontDeviceStatusSuccess = s
                Case "FontDeviceStatusError"
                    If LabelMsg.Text = FontDeviceStatusError Then LabelMsg.Text = s
                    FontDeviceStatusError = s
                Case "FontDeviceStatusSearch"
                    If LabelMsg.Text = FontDeviceStatusSearch Then LabelMsg.Text = s
                    FontDeviceStatusSearch = s
                Case "BtPanel.Text" : BtPanel.Text = s
                Case "BtSystemset.Text" : BtSystemset.Text = s
                Case "BtRoute.Text" : BtRoute.Text = s
                Case "BtGain.Text" : BtGain.Text = s
                Case "BtDelay.Text" : BtDelay.Text = s
                Case "BtVumeter.Text" : BtVumeter.Text = s
                Case "Label60.Text" : Label60.Text = s
                Case "Label62.Text" : Label62.Text = s
                Case "GroupBox61.Text" : GroupBox61.Text = s
                Case "GroupBox56.Text" : GroupBox56.Text = s
                ' The new word is stored first and then pushed to buttons. Buttons are matched
                ' against the literal Chinese and English ON texts rather than the previous
                ' FontOn, so a button showing any other text is left unchanged.
                Case "FontOn"
                    FontOn = s
                    Dim x, y As Integer
                    For x = 0 To UBound(RouteBt)
                        If RouteBt(x).Text = "开" Or RouteBt(x).Text = "ON" Then
                            RouteBt(x).Text = FontOn
                        End If
                    Next
                    For y = 0 To UBound(GainVolMaxBt)
                        If GainVolMaxBt(y).Text = "开" Or GainVolMaxBt(y).Text = "ON" Then
                            GainVolMaxBt(y).Text = FontOn
                        End If
                    Next

                ' Mirrors the FontOn case for OFF texts, with the same two literal comparisons on
                ' RouteBt and GainVolMaxBt.
                Case "FontOff"
                    FontOff = s
                    Dim x, y As Integer
                    For x = 0 To UBound(RouteBt)
                        If RouteBt(x).Text = "关" Or RouteBt(x).Text = "OFF" Then
                            RouteBt(x).Text = FontOff
                        End If
                    Next
                    For y = 0 To UBound(GainVolMaxBt)
                        If GainVolMaxBt(y).Text = "关" Or GainVolMaxBt(y).Text = "OFF" Then
                            GainVolMaxBt(y).Text = FontOff
                        End If
                    Next

                ' LabelStatus is cleared rather than rewritten, so it stays empty until it is next
                ' set.
                Case "FontValueMax" : FontValueMax = s : LabelStatus.Text = ""
                Case "FontValueMin" : FontValueMin = s : LabelStatus.Text = ""
                Case "Label564.Text" : Label564.Text = s
                Case "FontDelayMs"
                    FontDelayMs = s
                    ' Items(0), Items(1) and Items(2) pair with the ms, metres and feet cases.
                    ' Unit labels are rewritten only when the combo's current text equals the item
                    ' for this unit; otherwise only the field changes.
                    If sysDelayUnit.Text = sysDelayUnit.Items(0) Then
                        For i = 0 To UBound(DelayLabel)
                            DelayLabel(i).Text = FontDelayMs
                        Next
                    End If
                Case "FontDelayMetres"
                    FontDelayMetres = s
                    If sysDelayUnit.Text = sysDelayUnit.Items(1) Then
                        For i = 0 To UBound(DelayLabel)
                            DelayLabel(i).Text = FontDelayMetres
                        Next
                    End If
                Case "FontDelayFeet"
                    FontDelayFeet = s
                    If sysDelayUnit.Text = sysDelayUnit.Items(2) Then
                        For i = 0 To UBound(DelayLabel)
                            DelayLabel(i).Text = FontDelayFeet
                        Next
                    End If
                ' Items are replaced in place by index. A list with fewer entries throws, and the
                ' Catch below handles it.
                Case "sysDelayUnit.Items(0)" : sysDelayUnit.Items(0) = s
                Case "sysDelayUnit.Items(1)" : sysDelayUnit.Items(1) = s
                Case "sysDelayUnit.Items(2)" : sysDelayUnit.Items(2) = s
                Case "Label268.Text" : Label268.Text = s
                Case "Label267.Text" : Label267.Text = s
                Case "Label264.Text" : Label264.Text = s
                Case "Label265.Text" : Label265.Text = s
                Case "Label266.Text" : Label266.Text = s
                Case "Label86.Text" : Label86.Text = s
                Case "PeqEqPingZhiCheckText"
                    ' Every check box in the array gets the same caption.
                    For i = 0 To UBound(PeqEqPingZhiCheck)
                        PeqEqPingZhiCheck(i).Text = s
                    Next
                Case "Button105.Text" : Button105.Text = s
                Case "Button104.Text" : Button104.Text = s
                Case "Label186.Text" : Label186.Text = s
                Case "Label185.Text" : Label185.Text = s
                Case "Label187.Text" : Label187.Text = s
                Case "Label188.Text" : Label188.Text = s
                ' These message-box strings are only stored in fields; no dialog is shown here.
                Case "BtResetAllPeqMsgBoxMsg" : BtResetAllPeqMsgBoxMsg = s
                Case "BtResetAllPeqMsgBoxTitle" : BtResetAllPeqMsgBoxTitle = s
                Case "setResetMsgBoxTitle" : setResetMsgBoxTitle = s
                Case "setResetMsgBoxMsg" : setResetMsgBoxMsg = s
                Case "setWiFiMsgBoxTitle" : setWiFiMsgBoxTitle = s
                Case "setWiFiMsgBoxMsg" : setWiFiMsgBoxMsg = s
                Case "setPowerMsgBoxTitle" : setPowerMsgBoxTitle = s
                Case "setPowerMsgBoxMsg" : setPowerMsgBoxMsg = s
                Case "setPreMsgBoxTitle" : setPreMsgBoxTitle = s
                Case "setPreMsgBoxMsg" : setPreMsgBoxMsg = s
                Case "setRoutePreMsgBoxTitle" : setRoutePreMsgBoxTitle = s
                Case "setRoutePreMsgBoxMsg" : setRoutePreMsgBoxMsg = s
                ' FontTongBu is stored only; no control is updated in this case.
                Case "FontTongBu" : FontTongBu = s
                Case "FontReName"
                    Dim i As Integer
                    ' Every rename button receives the identical caption s.
                    For i = 0 To UBound(ReNamePreBt)
                        ReNamePreBt(i).Text = s
                    Next
                Case "ReName.Text" : ReName.Text = s
                ' These keys reach into the ReName and CloseWindow forms through those names and
                ' set their controls' text directly.
                Case "ReName.ButtonOk.Text" : ReName.ButtonOk.Text = s
                Case "ReName.ButtonCance.Text" : ReName.ButtonCance.Text = s
                Case "closeWindow.Label2.Text" : CloseWindow.Label2.Text = s
                Case "closeWindow.ButtonOk.Text" : CloseWindow.ButtonOk.Text = s
                Case "closeWindow.ButtonCance.Text" : CloseWindow.ButtonCance.Text = s
                ' The Lock keys set string members of Lock, not control properties, so how they
                ' appear depends on Lock's own code.
                Case "Lock.Label1Text0" : Lock.Label1Text0 = s
                Case "Lock.Label1Text1" : Lock.Label1Text1 = s
                Case "Lock.ChangePassWordBtText" : Lock.ChangePassWordBtText = s
                Case "Lock.Label2Text" : Lock.Label2Text = s
                Case "Lock.Label3Text" : Lock.Label3Text = s
                Case "ButtonABbridge.Text" : ButtonABbridge.Text = s
                Case "ButtonCDbridge.Text" : ButtonCDbridge.Text = s
                ' Unrecognised keys fall here and are skipped without error, apart from the zDebug
                ' call made above.
                Case Else
            End Select
        Catch ex As Exception
            ' The exception is passed to zDebug and swallowed; the caller gets no signal that the
            ' assignment failed.
            zDebug("initFont异常：" & ex.ToString)
        End Try
    End Sub
End Class
