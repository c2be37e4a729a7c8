''' <summary>
''' Closes on Button1. On load, it gives the form the plain shared cursor and Button1 the button
''' cursor.
''' </summary>
Public Class About

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Cursor = myCursorStyle0

        Button1.Cursor = myCursorStyle1

    End Sub
End Class
