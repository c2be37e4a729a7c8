''' <summary>
''' Counts down and closes a confirmation window, letting Form1.closeTime record whether it was
''' confirmed. On load it applies the shared font and shows the starting count. Each timer tick
''' lowers closeTime by one until it reaches zero, which closes the window. OK also sets closeTime
''' to zero and closes. Cancel closes without touching the value, so only the confirm and timeout
''' paths leave it at zero.
''' </summary>
Public Class CloseWindow

    Private Sub CloseWindow_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Six nested loops reach controls up to six levels deep; anything nested deeper keeps its
        ' own font.
        For Each mycontrol As Control In Me.Controls
            mycontrol.Font = myFontYH9
            For Each sucontrol As Control In mycontrol.Controls
                sucontrol.Font = myFontYH9
                For Each sub2control As Control In sucontrol.Controls
                    sub2control.Font = myFontYH9
                    For Each sub3control As Control In sub2control.Controls
                        sub3control.Font = myFontYH9
                        For Each sub4control As Control In sub3control.Controls
                            sub4control.Font = myFontYH9
                            For Each sub5control As Control In sub4control.Controls
                                sub5control.Font = myFontYH9
                            Next
                        Next
                    Next
                Next
            Next
        Next

        Label1.Text = Form1.closeTime.ToString  '先显示要倒计的时间

        Timer1.Start()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        Form1.closeTime -= 1
        Label1.Text = Form1.closeTime.ToString  '先显示要倒计的时间

        ' With closeTime 3, the ticks show 2, 1 and 0, and the window closes on the third tick.
        If Form1.closeTime = 0 Then

            Me.Close()
        End If

    End Sub

    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        Form1.closeTime = 0

        Me.Close()

    End Sub

    Private Sub ButtonCance_Click(sender As Object, e As EventArgs) Handles ButtonCance.Click
        Me.Close()

    End Sub
End Class
