Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the program's forms on one UI thread (default form instances belong to the thread that
''' made them), answers its dialogs, and reaches Form1's private members.
''' </summary>
Public Module Harness
    Private uiControl As Control

    Private Sub EnsureUi()
        If uiControl IsNot Nothing Then Exit Sub
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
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

    ''' <summary>Runs a on the UI thread, clicking the named button of each dialog it opens, in order.</summary>
    Public Sub UiAnswering(a As Action, ParamArray answers As String())
        Dim done As Boolean
        Dim clicker As New Thread(Sub()
                                      For Each answer In answers
                                          While Not done AndAlso Not Ui(Function() ClickDialogButton(answer))
                                              Thread.Sleep(100)
                                          End While
                                      Next
                                  End Sub)
        clicker.IsBackground = True
        clicker.Start()
        Ui(a)
        done = True
        clicker.Join(5000)
    End Sub

    Private Function ClickDialogButton(text As String) As Boolean
        For Each f As Form In Application.OpenForms
            If f.Modal AndAlso f.Visible Then
                Dim b = FindButton(f, text)
                If b IsNot Nothing Then b.PerformClick() : Return True
            End If
        Next
        Return False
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
        Ui(Sub()
               Dim f = TelmeMex.My.MyProject.Forms.Form1
               f.Dispose()
           End Sub)
    End Sub

    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    Public Function Field(o As Object, name As String) As Object
        Return o.GetType().GetField(name, Flags).GetValue(o)
    End Function

    Public Sub SetField(o As Object, name As String, value As Object)
        o.GetType().GetField(name, Flags).SetValue(o, value)
    End Sub

    Public Function CallPrivate(o As Object, name As String, ParamArray args As Object()) As Object
        Return o.GetType().GetMethod(name, Flags).Invoke(o, args)
    End Function
End Module
