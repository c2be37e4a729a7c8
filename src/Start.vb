' A splash form starts a 500 ms timer on load and animates a loading label on each tick. The
' fourth tick stops the timer, shows Form1 and closes the splash.
Imports System.Timers

Public Class Start
    '定义一个计时间隔触发类
    Private Shared myTimer As System.Timers.Timer
    '定义一个计数
    Dim count As Short = 0

    Private Delegate Sub showStr()
    Private Sub Start_Load(sender As Object, e As EventArgs) Handles Me.Load
        '------------设置定时器触发事件间隔
        myTimer = New System.Timers.Timer(500)
        '------------设置定时器触发事件回调函数
        AddHandler myTimer.Elapsed, AddressOf myTimerExe
        '------------启动定时器
        myTimer.Start()
    End Sub
    Private Sub openWindow()
        Form1.Show()
    End Sub
    Private Sub myTimerExe(ByVal source As Object, ByVal e As ElapsedEventArgs)
        '------------在子线程针对窗体控件进行操作需要通过调用方法调用（委托），不可直接调用
        Me.Invoke(New showStr(AddressOf myTimerExeMsg))
    End Sub
    Private Sub myTimerExeMsg()
        count += 1
        ' Ticks at about 0.5, 1.0 and 1.5 seconds show one to three dots, and the tick at about 2
        ' seconds hands over to Form1.
        Select Case count
            Case 1
                Label1.Text = "Loading."
            Case 2
                Label1.Text = "Loading.."
            Case 3
                Label1.Text = "Loading..."
            Case 4
                myTimer.Stop()
                Form1.Show()
                Me.Close()
        End Select

    End Sub
End Class
