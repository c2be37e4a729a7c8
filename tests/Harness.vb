Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the program's forms on one UI thread (default form instances belong to the thread that
''' made them), answers its dialogs, and reaches Form1's private members.
''' </summary>
Public Module Harness
    Private uiControl As Control
    Private ReadOnly uiErrors As New List(Of Exception)
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    Private Sub EnsureUi()
        If uiControl IsNot Nothing Then Exit Sub
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                ' What the program would show in an error dialog fails the test instead.
                                Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
                                AddHandler Application.ThreadException, Sub(s, e)
                                                                            SyncLock uiErrors
                                                                                uiErrors.Add(e.Exception)
                                                                            End SyncLock
                                                                        End Sub
                                uiControl = New Control()
                                uiControl.CreateControl()
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
    End Sub

    Public Function Ui(Of T)(f As Func(Of T)) As T
        EnsureUi()
        Return CType(uiControl.Invoke(f), T)
    End Function

    Public Sub Ui(a As Action)
        EnsureUi()
        uiControl.Invoke(a)
    End Sub

    ''' <summary>
    ''' Runs open on the UI thread; while the dialogs it opens are up, runs each step on the UI
    ''' thread, in order, until the step returns True. Fails if a step never got its turn.
    ''' </summary>
    Public Sub UiDialogs(open As Action, ParamArray steps As Func(Of Boolean)())
        Dim opened As Boolean, finished As Integer
        Dim worker As New Thread(Sub()
                                     Dim giveUp = DateTime.Now.AddSeconds(20)
                                     For Each s In steps
                                         While Not Passes(s)
                                             If DateTime.Now > giveUp Then
                                                 ' A step that never comes closes the dialogs, so the test fails instead of hanging.
                                                 While Not opened
                                                     Ui(Sub() OpenDialogs().ForEach(Sub(d) d.BeginInvoke(New Action(AddressOf d.Close))))
                                                     Thread.Sleep(500)
                                                 End While
                                                 Exit Sub
                                             End If
                                             Thread.Sleep(100)
                                         End While
                                         finished += 1
                                     Next
                                 End Sub)
        worker.IsBackground = True
        worker.Start()
        Ui(open)
        opened = True
        worker.Join()
        Assert.Equal(steps.Length, finished)
    End Sub

    Private Function Passes(s As Func(Of Boolean)) As Boolean
        Try
            Return Ui(s)
        Catch
            Return False
        End Try
    End Function

    Private Function OpenDialogs() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso Not TypeOf f Is TelmeMex.Form1).ToList()
    End Function

    ''' <summary>Step: clicks the button with this text on an open dialog (after the step returns).</summary>
    Public Function Click(text As String) As Func(Of Boolean)
        Return Function()
                   For Each f In OpenDialogs()
                       Dim b = FindButton(f, text)
                       If b IsNot Nothing Then ClickLater(b) : Return True
                   Next
                   Return False
               End Function
    End Function

    ''' <summary>Step: clicks the button that button() finds (after the step returns).</summary>
    Public Function Press(button As Func(Of Button)) As Func(Of Boolean)
        Return Function()
                   ClickLater(button())
                   Return True
               End Function
    End Function

    ' Later, so a dialog the click opens does not hold up the step.
    Private Sub ClickLater(b As Button)
        b.BeginInvoke(New Action(AddressOf b.PerformClick))
    End Sub

    ''' <summary>Step: types value into the named text box of an open dialog.</summary>
    Public Function Fill(name As String, value As String) As Func(Of Boolean)
        Return Function()
                   For Each f In OpenDialogs()
                       Dim found = f.Controls.Find(name, True)
                       If found.Length > 0 Then found(0).Text = value : Return True
                   Next
                   Return False
               End Function
    End Function

    ''' <summary>Step: a message box with this text is open; it is answered with button.</summary>
    Public Function Message(text As String, Optional button As String = "OK") As Func(Of Boolean)
        Return Function()
                   For Each f In OpenDialogs()
                       Dim field = f.GetType().GetField("msgbox_text", Flags)
                       If field IsNot Nothing AndAlso CStr(field.GetValue(f)) = text Then
                           ClickLater(FindButton(f, button))
                           Return True
                       End If
                   Next
                   Return False
               End Function
    End Function

    Private Function FindButton(c As Control, text As String) As Button
        For Each child As Control In c.Controls
            If TypeOf child Is Button AndAlso child.Visible AndAlso child.Text.Replace("&", "") = text Then Return CType(child, Button)
            Dim b = FindButton(child, text)
            If b IsNot Nothing Then Return b
        Next
        Return Nothing
    End Function

    ''' <summary>Waits up to seconds for cond (run on the UI thread) to hold.</summary>
    Public Function WaitFor(cond As Func(Of Boolean), Optional seconds As Double = 10) As Boolean
        Dim until = DateTime.Now.AddSeconds(seconds)
        While DateTime.Now < until
            If Ui(cond) Then Return True
            Thread.Sleep(100)
        End While
        Return False
    End Function

    ''' <summary>A fresh empty working folder, as a first start sees it; files are relative to it.</summary>
    Public Sub FreshFolder()
        Dim d = Path.Combine(Path.GetTempPath(), "telmemex-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Environment.CurrentDirectory = d
    End Sub

    ''' <summary>The program's Form1 as My.Forms hands it out, loaded and shown.</summary>
    Public Function OpenForm1() As TelmeMex.Form1
        Return Ui(Function()
                      Dim f = TelmeMex.My.MyProject.Forms.Form1
                      f.Show()
                      Return f
                  End Function)
    End Function

    ''' <summary>Disposes Form1 without the exit dialog, so the next test gets a new one.</summary>
    Public Sub DisposeForm1()
        CloseLinks(Ui(Function() TelmeMex.My.MyProject.Forms.Form1))
        Ui(Sub() TelmeMex.My.MyProject.Forms.Form1.Dispose())
        NoErrorShown()
    End Sub

    ''' <summary>Fails if an event handler threw since the last check (the user would have seen an error dialog).</summary>
    Public Sub NoErrorShown()
        SyncLock uiErrors
            Dim errors = String.Join(Environment.NewLine, uiErrors)
            uiErrors.Clear()
            Assert.Equal("", errors)
        End SyncLock
    End Sub

    ''' <summary>Closes Form1's USB and WiFi links, as the end of the program does.</summary>
    Public Sub CloseLinks(f As TelmeMex.Form1)
        Ui(Sub()
               CallPrivate(f, "usbClose")
               ' The socket itself, as the end of the process closes it; WiFiClose needs a live form.
               f.GetType().GetField("RxStop", Flags).SetValue(f, True)
               Dim socket = CType(Field(f, "mySocket"), Net.Sockets.Socket)
               If socket IsNot Nothing Then socket.Close()
               ' The exit countdown keeps ticking after its dialog closes; in the program the process has ended by then.
               TelmeMex.My.MyProject.Forms.CloseWindow.Timer1.Stop()
           End Sub)
    End Sub

    ''' <summary>Setting, WiFi, as a user chooses it (unless the last start kept it); waits until the sync has filled the screen.</summary>
    Public Sub ConnectWiFi(f As TelmeMex.Form1)
        Ui(Sub() If Not f.MenuSetWiFi.Checked Then f.MenuSetWiFi.PerformClick())
        WaitFor(Function() f.LabelMsg.Text = "Connect Success")
        Assert.Equal("Connect Success", Ui(Function() f.LabelMsg.Text))
        Assert.True(WaitFor(Function() SyncDone(f) AndAlso CInt(Field(f, "WiFiPollingSendSw")) = 1))
    End Sub

    ''' <summary>
    ''' USB is the connection mode a first start writes, so the link opens at once; waits until the
    ''' sync has filled the screen.
    ''' </summary>
    Public Sub ConnectUsb(f As TelmeMex.Form1)
        Assert.True(WaitFor(Function() f.LabelMsg.Text = "Connect Success", 20))
        Assert.True(WaitFor(Function() SyncDone(f), 60))
    End Sub

    ''' <summary>
    ''' A first start in an empty folder, connected over WiFi (or USB) to a fresh device stand-in;
    ''' beforeStart runs once the stand-in is up and before Form1 loads (to preset its registers).
    ''' Form1 and the stand-in are closed afterwards.
    ''' </summary>
    Public Sub Connected(test As Action(Of TelmeMex.Form1, Box), Optional beforeStart As Action(Of Box) = Nothing, Optional usb As Boolean = False)
        FreshFolder()
        Using box As New Box(usb)
            If beforeStart IsNot Nothing Then beforeStart(box)
            Dim f = OpenForm1()
            Try
                If usb Then ConnectUsb(f) Else ConnectWiFi(f)
                test(f, box)
            Finally
                DisposeForm1()
            End Try
        End Using
    End Sub

    ''' <summary>The sync window has been asked for, has opened and has closed again.</summary>
    Public Function SyncDone(f As TelmeMex.Form1) As Boolean
        Return CInt(Field(f, "showTongBuSw")) = 0 AndAlso Not TelmeMex.My.MyProject.Forms.TongBu.Visible AndAlso f.Enabled
    End Function

    Public Function Field(o As Object, name As String) As Object
        Return o.GetType().GetField(name, Flags).GetValue(o)
    End Function

    Public Function CallPrivate(o As Object, name As String, ParamArray args As Object()) As Object
        Return o.GetType().GetMethod(name, Flags).Invoke(o, args)
    End Function
End Module
