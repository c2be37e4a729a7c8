' Declares private delegate types for the form: two take no arguments, two take a ByRef string,
' and one takes a ByRef byte array and length.
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private Delegate Sub showData()
    Private Delegate Sub showRdata()
    Private Delegate Sub showStrData(ByRef s As String)
    Private Delegate Sub showStrWiFiData(ByRef addr As Byte(), ByRef len As Integer)
    Private Delegate Sub showWdata(ByRef s As String)
End Class
