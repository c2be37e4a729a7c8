''' <summary>
''' A dialog that copies the typed name into Form1's reN on OK and closes on either button. On load
''' it applies myFontYH9 to the nested controls.
''' </summary>
Public Class ReName
#Region "重命名"
    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        Form1.reN = TextName.Text
        Me.Close()
    End Sub
    Private Sub ButtonCance_Click(sender As Object, e As EventArgs) Handles ButtonCance.Click
        Me.Close()
    End Sub
#End Region
    '窗体加载
    Private Sub ReName_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Each nested loop covers one level of child controls, so a control nested deeper than six
        ' levels keeps its original font.
        For Each c As Control In Me.Controls
            c.Font = myFontYH9
            For Each c1 As Control In c.Controls
                c1.Font = myFontYH9
                For Each c2 As Control In c1.Controls
                    c2.Font = myFontYH9
                    For Each c3 As Control In c2.Controls
                        c3.Font = myFontYH9
                        For Each c4 As Control In c3.Controls
                            c4.Font = myFontYH9
                            For Each c5 As Control In c4.Controls
                                c5.Font = myFontYH9
                            Next
                        Next
                    Next
                Next
            Next
        Next
    End Sub
End Class
