''' <summary>
''' Shows Form1's FontTongBu text in its label when loaded.
''' </summary>
Public Class TongBu

    Private Sub TongBu_Load(sender As Object, e As EventArgs) Handles Me.Load
        Label1.Text = Form1.FontTongBu
    End Sub

End Class
