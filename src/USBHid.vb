Public Class USBHid
    Public VenderID As String
    Public ProductID As String
    Public FrmMyHandle As IntPtr
    Public MeISynchronizeInvoke As System.ComponentModel.ISynchronizeInvoke
    Public myDeviceDetected As Boolean
    Public transferInProgress As Integer
    Public inputReportBuffer(64) As Byte
    Public outputReportBuffer(64) As Byte
    Public Sub Startup()
    End Sub
    Public Function FindTheHid() As Boolean
        Return False
    End Function
    Public Sub WriteAndReadReports()
    End Sub
    Public Sub CloseCommunications()
    End Sub
End Class
