''' <summary>
''' Turns the calling thread's last Win32 error code into the system's message text through
''' FormatMessage, then wraps it with a caller-supplied name for display.
''' </summary>
Friend NotInheritable Class Debugging

    Public Const FORMAT_MESSAGE_FROM_SYSTEM As Short = &H1000

    Declare Auto Function FormatMessage Lib "kernel32.dll" (ByVal dwFlags As Integer, ByRef lpSource As Long, ByVal dwMessageId As Integer, _
                            ByVal dwLanguageZId As Integer, ByVal lpBuffer As String, ByVal nSize As Integer, ByVal Arguments As Integer) As Integer

    Friend Function ResultOfAPICall(ByRef functionName As String) As String

        'Returns a formatted String showing information about an API call

        'Needs the "Declare Function FormatMessage Lib "kernel32.dll" API .

        Dim apiString As String

        Dim lastDLLError As Integer

        Dim myFM_MESSAGE_FROM_SYSTEM As Integer

        Dim myFM_MESSAGE_FROM_STRING As Long

        Dim retVal As Integer

        apiString = ""

        ' Preallocates 129 null characters as the output buffer, and nSize of 128 keeps one slot
        ' spare.
        apiString = New [String](Microsoft.VisualBasic.ChrW(0), 129)

        ' Must run before any other platform-invoke call, because it reads the code that the most
        ' recent call left behind.
        lastDLLError = System.Runtime.InteropServices.Marshal.GetLastWin32Error()

        myFM_MESSAGE_FROM_SYSTEM = FORMAT_MESSAGE_FROM_SYSTEM

        myFM_MESSAGE_FROM_STRING = 0

        retVal = FormatMessage(myFM_MESSAGE_FROM_SYSTEM, myFM_MESSAGE_FROM_STRING, lastDLLError, 0, apiString, 128, 0)

        ' retVal is the number of characters written, and system messages end in CR LF; for
        ' example, 30 written leaves 28.
        If retVal > 2 Then

            apiString = apiString.Remove(retVal - 2, 2)

        End If

        apiString = vbCrLf & functionName & vbCrLf & "Result = " & apiString & vbCrLf

        Return apiString

    End Function
End Class
