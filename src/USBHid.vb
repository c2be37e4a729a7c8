Imports System.Runtime.InteropServices
Imports System.Threading

''' <summary>
''' USB HID link to the DSP box (vendor VenderID, product ProductID, both hex text).
''' FindTheHid finds the device with the Windows HID and SetupAPI calls and opens it for
''' overlapped reading and writing. WriteAndReadReports sends outputReportBuffer as one output
''' report and reads one input report into inputReportBuffer on a worker thread, reporting its
''' progress in transferInProgress, which readFuc in Form1 polls:
''' 1 request sent (readFuc turns it into 100), 2 a report is in, 3 no report within the
''' timeout, 4 the device is gone.
''' </summary>
Public Class USBHid

    '---------- hid.dll ----------

    <StructLayout(LayoutKind.Sequential)>
    Friend Structure HIDD_ATTRIBUTES
        Public Size As Integer
        Public VendorID As UShort
        Public ProductID As UShort
        Public VersionNumber As UShort
    End Structure

    <StructLayout(LayoutKind.Sequential)>
    Friend Structure HIDP_CAPS
        Public Usage As UShort
        Public UsagePage As UShort
        Public InputReportByteLength As UShort
        Public OutputReportByteLength As UShort
        Public FeatureReportByteLength As UShort
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public Reserved() As UShort
        Public NumberLinkCollectionNodes As UShort
        Public NumberInputButtonCaps As UShort
        Public NumberInputValueCaps As UShort
        Public NumberInputDataIndices As UShort
        Public NumberOutputButtonCaps As UShort
        Public NumberOutputValueCaps As UShort
        Public NumberOutputDataIndices As UShort
        Public NumberFeatureButtonCaps As UShort
        Public NumberFeatureValueCaps As UShort
        Public NumberFeatureDataIndices As UShort
    End Structure

    Private Const HIDP_STATUS_SUCCESS As Integer = &H110000

    Private Declare Sub HidD_GetHidGuid Lib "hid.dll" (ByRef HidGuid As Guid)
    ' The HidD_ functions return a one-byte BOOLEAN, not a four-byte BOOL.
    Private Declare Function HidD_GetAttributes Lib "hid.dll" (ByVal HidDeviceObject As IntPtr, ByRef Attributes As HIDD_ATTRIBUTES) As <MarshalAs(UnmanagedType.U1)> Boolean
    Private Declare Function HidD_GetPreparsedData Lib "hid.dll" (ByVal HidDeviceObject As IntPtr, ByRef PreparsedData As IntPtr) As <MarshalAs(UnmanagedType.U1)> Boolean
    Private Declare Function HidD_FreePreparsedData Lib "hid.dll" (ByVal PreparsedData As IntPtr) As <MarshalAs(UnmanagedType.U1)> Boolean
    Private Declare Function HidP_GetCaps Lib "hid.dll" (ByVal PreparsedData As IntPtr, ByRef Capabilities As HIDP_CAPS) As Integer

    '---------- setupapi.dll ----------

    <StructLayout(LayoutKind.Sequential)>
    Friend Structure SP_DEVICE_INTERFACE_DATA
        Public cbSize As Integer
        Public InterfaceClassGuid As Guid
        Public Flags As Integer
        Public Reserved As IntPtr
    End Structure

    Private Const DIGCF_PRESENT As Integer = &H2
    Private Const DIGCF_DEVICEINTERFACE As Integer = &H10

    Private Declare Unicode Function SetupDiGetClassDevs Lib "setupapi.dll" Alias "SetupDiGetClassDevsW" (ByRef ClassGuid As Guid, ByVal Enumerator As IntPtr, ByVal hwndParent As IntPtr, ByVal Flags As Integer) As IntPtr
    Private Declare Function SetupDiEnumDeviceInterfaces Lib "setupapi.dll" (ByVal DeviceInfoSet As IntPtr, ByVal DeviceInfoData As IntPtr, ByRef InterfaceClassGuid As Guid, ByVal MemberIndex As Integer, ByRef DeviceInterfaceData As SP_DEVICE_INTERFACE_DATA) As Boolean
    ' DeviceInterfaceDetailData points to an SP_DEVICE_INTERFACE_DETAIL_DATA_W: a DWORD cbSize, then the path in UTF-16.
    Private Declare Unicode Function SetupDiGetDeviceInterfaceDetail Lib "setupapi.dll" Alias "SetupDiGetDeviceInterfaceDetailW" (ByVal DeviceInfoSet As IntPtr, ByRef DeviceInterfaceData As SP_DEVICE_INTERFACE_DATA, ByVal DeviceInterfaceDetailData As IntPtr, ByVal DeviceInterfaceDetailDataSize As Integer, ByRef RequiredSize As Integer, ByVal DeviceInfoData As IntPtr) As Boolean
    Private Declare Function SetupDiDestroyDeviceInfoList Lib "setupapi.dll" (ByVal DeviceInfoSet As IntPtr) As Boolean

    '---------- kernel32.dll ----------

    <StructLayout(LayoutKind.Sequential)>
    Private Structure OVERLAPPED
        Public Internal As IntPtr
        Public InternalHigh As IntPtr
        Public Offset As Integer
        Public OffsetHigh As Integer
        Public hEvent As IntPtr
    End Structure

    Private Const GENERIC_READ As Integer = &H80000000
    Private Const GENERIC_WRITE As Integer = &H40000000
    Private Const FILE_SHARE_READ As Integer = &H1
    Private Const FILE_SHARE_WRITE As Integer = &H2
    Private Const OPEN_EXISTING As Integer = 3
    Private Const FILE_FLAG_OVERLAPPED As Integer = &H40000000
    Private Const ERROR_IO_PENDING As Integer = 997
    Private Const WAIT_OBJECT_0 As Integer = 0
    Private Const WAIT_TIMEOUT As Integer = 258
    Private ReadOnly INVALID_HANDLE_VALUE As New IntPtr(-1)

    ' DllImport rather than Declare: a Declare passes a String as VBByRefStr, which Mono hands
    ' over as 8-bit text even for Unicode; here the path is UTF-16 on Windows and Mono alike.
    <DllImport("kernel32.dll", EntryPoint:="CreateFileW", CharSet:=CharSet.Unicode, ExactSpelling:=True, SetLastError:=True)>
    Private Shared Function CreateFile(ByVal lpFileName As String, ByVal dwDesiredAccess As Integer, ByVal dwShareMode As Integer, ByVal lpSecurityAttributes As IntPtr, ByVal dwCreationDisposition As Integer, ByVal dwFlagsAndAttributes As Integer, ByVal hTemplateFile As IntPtr) As IntPtr
    End Function
    Private Declare Function WriteFile Lib "kernel32.dll" (ByVal hFile As IntPtr, ByVal lpBuffer As IntPtr, ByVal nNumberOfBytesToWrite As Integer, ByVal lpNumberOfBytesWritten As IntPtr, ByVal lpOverlapped As IntPtr) As Boolean
    Private Declare Function ReadFile Lib "kernel32.dll" (ByVal hFile As IntPtr, ByVal lpBuffer As IntPtr, ByVal nNumberOfBytesToRead As Integer, ByVal lpNumberOfBytesRead As IntPtr, ByVal lpOverlapped As IntPtr) As Boolean
    Private Declare Function GetOverlappedResult Lib "kernel32.dll" (ByVal hFile As IntPtr, ByVal lpOverlapped As IntPtr, ByRef lpNumberOfBytesTransferred As Integer, ByVal bWait As Boolean) As Boolean
    Private Declare Unicode Function CreateEvent Lib "kernel32.dll" Alias "CreateEventW" (ByVal lpEventAttributes As IntPtr, ByVal bManualReset As Boolean, ByVal bInitialState As Boolean, ByVal lpName As IntPtr) As IntPtr
    Private Declare Function WaitForSingleObject Lib "kernel32.dll" (ByVal hHandle As IntPtr, ByVal dwMilliseconds As Integer) As Integer
    Private Declare Function CancelIo Lib "kernel32.dll" (ByVal hFile As IntPtr) As Boolean
    Private Declare Function CloseHandle Lib "kernel32.dll" (ByVal hObject As IntPtr) As Boolean

    '---------- what Form1 uses ----------

    Public VenderID As String       ' hex text, "0483"
    Public ProductID As String      ' hex text, "5750"
    Public FrmMyHandle As IntPtr    ' kept for the form; the search thread polls instead of registering for device notices
    Public MeISynchronizeInvoke As System.ComponentModel.ISynchronizeInvoke
    ' One report: [0] report id 0, [1..64] the report. The arrays are never replaced, so Form1
    ' and the worker thread always share the same ones.
    Public ReadOnly inputReportBuffer(64) As Byte
    Public ReadOnly outputReportBuffer(64) As Byte

    ' Written by one thread and polled by another, so every access goes through Volatile.
    Private deviceDetectedValue As Boolean
    Private transferState As Integer

    Public Property myDeviceDetected As Boolean
        Get
            Return Volatile.Read(deviceDetectedValue)
        End Get
        Set(value As Boolean)
            Volatile.Write(deviceDetectedValue, value)
        End Set
    End Property

    Public Property transferInProgress As Integer
        Get
            Return Volatile.Read(transferState)
        End Get
        Set(value As Integer)
            Volatile.Write(transferState, value)
        End Set
    End Property

    '---------- the link itself ----------

    Private Const ReadTimeoutMs As Integer = 1000
    Private Const WriteTimeoutMs As Integer = 1000
    Private Const WaitSliceMs As Integer = 50       ' how soon a pending transfer notices CloseCommunications

    Private ReadOnly MyDebugging As New Debugging()
    Private ReadOnly ioLock As New Object()         ' one transfer at a time, and no close during one
    Private hidGuid As Guid
    Private hidHandle As IntPtr = IntPtr.Zero
    Private inputLength As Integer = 65             ' report lengths with the id byte, from HidP_GetCaps
    Private outputLength As Integer = 65
    ' Overlapped I/O needs its OVERLAPPED and buffer at fixed addresses until the operation ends.
    Private readEvent, writeEvent, readOverlapped, writeOverlapped, readBuffer, writeBuffer As IntPtr
    Private closingRequested As Boolean
    Private transferCount As Integer

    Public Sub Startup()
        HidD_GetHidGuid(hidGuid)
        transferInProgress = 0
    End Sub

    ''' <summary>
    ''' Looks through the present HID devices for the one with VenderID and ProductID, and opens
    ''' it. Sets myDeviceDetected and returns whether it was found.
    ''' </summary>
    Public Function FindTheHid() As Boolean
        Dim wantVendor As UShort = Convert.ToUInt16(VenderID, 16)
        Dim wantProduct As UShort = Convert.ToUInt16(ProductID, 16)

        SyncLock ioLock
            If myDeviceDetected Then Return True
            CloseHandles()

            Dim deviceInfoSet As IntPtr = SetupDiGetClassDevs(hidGuid, IntPtr.Zero, IntPtr.Zero, DIGCF_PRESENT Or DIGCF_DEVICEINTERFACE)
            If deviceInfoSet = INVALID_HANDLE_VALUE Then
                Debug.WriteLine(MyDebugging.ResultOfAPICall("SetupDiGetClassDevs"))
                Return False
            End If
            Try
                Dim memberIndex As Integer = 0
                Do
                    Dim interfaceData As New SP_DEVICE_INTERFACE_DATA
                    interfaceData.cbSize = Marshal.SizeOf(interfaceData)
                    ' Fails with ERROR_NO_MORE_ITEMS after the last device.
                    If Not SetupDiEnumDeviceInterfaces(deviceInfoSet, IntPtr.Zero, hidGuid, memberIndex, interfaceData) Then Exit Do
                    memberIndex += 1

                    Dim devicePath As String = GetDevicePath(deviceInfoSet, interfaceData)
                    If devicePath = "" Then Continue Do

                    ' Access 0 is enough to read the attributes, and works for devices the system
                    ' holds (keyboards, mice).
                    Dim queryHandle As IntPtr = CreateFile(devicePath, 0, FILE_SHARE_READ Or FILE_SHARE_WRITE, IntPtr.Zero, OPEN_EXISTING, 0, IntPtr.Zero)
                    If queryHandle = INVALID_HANDLE_VALUE Then Continue Do
                    Dim attributes As New HIDD_ATTRIBUTES
                    attributes.Size = Marshal.SizeOf(attributes)
                    Dim found As Boolean = HidD_GetAttributes(queryHandle, attributes) AndAlso
                        attributes.VendorID = wantVendor AndAlso attributes.ProductID = wantProduct
                    CloseHandle(queryHandle)
                    If Not found Then Continue Do

                    Dim handle As IntPtr = CreateFile(devicePath, GENERIC_READ Or GENERIC_WRITE, FILE_SHARE_READ Or FILE_SHARE_WRITE, IntPtr.Zero, OPEN_EXISTING, FILE_FLAG_OVERLAPPED, IntPtr.Zero)
                    If handle = INVALID_HANDLE_VALUE Then
                        Debug.WriteLine(MyDebugging.ResultOfAPICall("CreateFile"))
                        Continue Do
                    End If
                    hidHandle = handle
                    GetReportLengths()
                    If Not OpenIo() Then
                        CloseHandles()
                        Return False
                    End If
                    transferInProgress = 0
                    myDeviceDetected = True
                    Return True
                Loop
            Finally
                SetupDiDestroyDeviceInfoList(deviceInfoSet)
            End Try
        End SyncLock
        Return False
    End Function

    ''' <summary>
    ''' Sends outputReportBuffer as one output report and reads one input report into
    ''' inputReportBuffer. Returns at once with transferInProgress = 1; a worker thread does the
    ''' transfer and then sets 2 (report in), 3 (timeout) or 4 (device gone).
    ''' </summary>
    Public Sub WriteAndReadReports()
        If Not myDeviceDetected Then Exit Sub
        Dim report(outputReportBuffer.Length - 1) As Byte
        Array.Copy(outputReportBuffer, report, report.Length)
        Dim transferNumber As Integer = Interlocked.Increment(transferCount)
        transferInProgress = 1
        Dim worker As New Thread(Sub() Transfer(transferNumber, report))
        worker.IsBackground = True
        worker.Start()
    End Sub

    ''' <summary>Closes the device. Safe to call again, or when nothing was opened.</summary>
    Public Sub CloseCommunications()
        myDeviceDetected = False
        ' A transfer in progress sees this within WaitSliceMs, cancels its I/O and lets go of ioLock.
        Volatile.Write(closingRequested, True)
        SyncLock ioLock
            CloseHandles()
            ' Again here: a FindTheHid that held the lock meanwhile may have set it.
            myDeviceDetected = False
            Volatile.Write(closingRequested, False)
        End SyncLock
    End Sub

    '---------- helpers ----------

    Private Function GetDevicePath(ByVal deviceInfoSet As IntPtr, ByRef interfaceData As SP_DEVICE_INTERFACE_DATA) As String
        Dim requiredSize As Integer = 0
        ' The first call only asks for the size and fails with ERROR_INSUFFICIENT_BUFFER.
        SetupDiGetDeviceInterfaceDetail(deviceInfoSet, interfaceData, IntPtr.Zero, 0, requiredSize, IntPtr.Zero)
        If requiredSize <= 0 Then
            Debug.WriteLine(MyDebugging.ResultOfAPICall("SetupDiGetDeviceInterfaceDetail"))
            Return ""
        End If
        Dim detailData As IntPtr = Marshal.AllocHGlobal(requiredSize)
        Try
            ' cbSize is the size of the fixed part: a DWORD and one WCHAR, padded to 8 on 64-bit.
            Marshal.WriteInt32(detailData, If(IntPtr.Size = 8, 8, 6))
            If SetupDiGetDeviceInterfaceDetail(deviceInfoSet, interfaceData, detailData, requiredSize, requiredSize, IntPtr.Zero) Then
                Return Marshal.PtrToStringUni(IntPtr.Add(detailData, 4))
            End If
            Debug.WriteLine(MyDebugging.ResultOfAPICall("SetupDiGetDeviceInterfaceDetail"))
            Return ""
        Finally
            Marshal.FreeHGlobal(detailData)
        End Try
    End Function

    Private Sub GetReportLengths()
        inputLength = inputReportBuffer.Length
        outputLength = outputReportBuffer.Length
        Dim preparsedData As IntPtr = IntPtr.Zero
        If Not HidD_GetPreparsedData(hidHandle, preparsedData) Then
            Debug.WriteLine(MyDebugging.ResultOfAPICall("HidD_GetPreparsedData"))
            Exit Sub
        End If
        Dim capabilities As New HIDP_CAPS
        capabilities.Reserved = New UShort(16) {}
        If HidP_GetCaps(preparsedData, capabilities) = HIDP_STATUS_SUCCESS Then
            If capabilities.InputReportByteLength > 0 Then inputLength = capabilities.InputReportByteLength
            If capabilities.OutputReportByteLength > 0 Then outputLength = capabilities.OutputReportByteLength
        Else
            Debug.WriteLine(MyDebugging.ResultOfAPICall("HidP_GetCaps"))
        End If
        HidD_FreePreparsedData(preparsedData)
    End Sub

    Private Function OpenIo() As Boolean
        readEvent = CreateEvent(IntPtr.Zero, True, False, IntPtr.Zero)
        writeEvent = CreateEvent(IntPtr.Zero, True, False, IntPtr.Zero)
        If readEvent = IntPtr.Zero OrElse writeEvent = IntPtr.Zero Then
            Debug.WriteLine(MyDebugging.ResultOfAPICall("CreateEvent"))
            Return False
        End If
        readOverlapped = Marshal.AllocHGlobal(Marshal.SizeOf(GetType(OVERLAPPED)))
        writeOverlapped = Marshal.AllocHGlobal(Marshal.SizeOf(GetType(OVERLAPPED)))
        readBuffer = Marshal.AllocHGlobal(inputLength)
        writeBuffer = Marshal.AllocHGlobal(outputLength)
        Return True
    End Function

    ' Called with ioLock held, so no transfer is using the handle or the memory.
    Private Sub CloseHandles()
        If hidHandle <> IntPtr.Zero Then
            If Not CloseHandle(hidHandle) Then Debug.WriteLine(MyDebugging.ResultOfAPICall("CloseHandle"))
            hidHandle = IntPtr.Zero
        End If
        For Each h As IntPtr In {readEvent, writeEvent}
            If h <> IntPtr.Zero Then CloseHandle(h)
        Next
        For Each p As IntPtr In {readOverlapped, writeOverlapped, readBuffer, writeBuffer}
            If p <> IntPtr.Zero Then Marshal.FreeHGlobal(p)
        Next
        readEvent = IntPtr.Zero : writeEvent = IntPtr.Zero
        readOverlapped = IntPtr.Zero : writeOverlapped = IntPtr.Zero
        readBuffer = IntPtr.Zero : writeBuffer = IntPtr.Zero
    End Sub

    ' The worker thread of WriteAndReadReports.
    Private Sub Transfer(ByVal transferNumber As Integer, ByVal report() As Byte)
        Dim result As Integer
        SyncLock ioLock
            If hidHandle = IntPtr.Zero Then
                result = 4
            Else
                result = WriteReport(report)
                If result = 2 Then result = ReadReport()
            End If
        End SyncLock
        SetTransferResult(transferNumber, result)
    End Sub

    ' Returns 2 when written, 3 on timeout, 4 on failure.
    Private Function WriteReport(ByVal report() As Byte) As Integer
        Dim bytes(outputLength - 1) As Byte
        Array.Copy(report, bytes, Math.Min(report.Length, outputLength))
        Marshal.Copy(bytes, 0, writeBuffer, outputLength)
        StartOverlapped(writeOverlapped, writeEvent)
        If WriteFile(hidHandle, writeBuffer, outputLength, IntPtr.Zero, writeOverlapped) Then Return 2
        If Marshal.GetLastWin32Error() <> ERROR_IO_PENDING Then
            Debug.WriteLine(MyDebugging.ResultOfAPICall("WriteFile"))
            Return 4
        End If
        Dim written As Integer
        Return WaitForTransfer(writeEvent, writeOverlapped, WriteTimeoutMs, written, "WriteFile")
    End Function

    ' Returns 2 with the report in inputReportBuffer, 3 on timeout, 4 on failure.
    Private Function ReadReport() As Integer
        StartOverlapped(readOverlapped, readEvent)
        Dim bytesRead As Integer = 0
        Dim result As Integer
        If ReadFile(hidHandle, readBuffer, inputLength, IntPtr.Zero, readOverlapped) Then
            result = If(GetOverlappedResult(hidHandle, readOverlapped, bytesRead, False), 2, 4)
        ElseIf Marshal.GetLastWin32Error() = ERROR_IO_PENDING Then
            result = WaitForTransfer(readEvent, readOverlapped, ReadTimeoutMs, bytesRead, "ReadFile")
        Else
            Debug.WriteLine(MyDebugging.ResultOfAPICall("ReadFile"))
            result = 4
        End If
        If result = 2 Then
            Dim bytes(inputLength - 1) As Byte
            Marshal.Copy(readBuffer, bytes, 0, inputLength)
            Array.Clear(inputReportBuffer, 0, inputReportBuffer.Length)
            Array.Copy(bytes, inputReportBuffer, Math.Min(Math.Min(bytesRead, inputLength), inputReportBuffer.Length))
        End If
        Return result
    End Function

    Private Sub StartOverlapped(ByVal overlappedPtr As IntPtr, ByVal eventHandle As IntPtr)
        Dim ov As New OVERLAPPED
        ov.hEvent = eventHandle
        Marshal.StructureToPtr(ov, overlappedPtr, False)
    End Sub

    ' Waits for a pending overlapped operation. Returns 2 when it completed, 3 when it did not
    ' within timeoutMs (or the device is being closed), 4 when it failed. On 3 the operation is
    ' cancelled and waited for, so its OVERLAPPED and buffer are free again.
    Private Function WaitForTransfer(ByVal eventHandle As IntPtr, ByVal overlappedPtr As IntPtr, ByVal timeoutMs As Integer, ByRef bytes As Integer, ByVal functionName As String) As Integer
        Dim waited As Integer = 0
        Do
            Dim slice As Integer = Math.Min(WaitSliceMs, timeoutMs - waited)
            Dim waitResult As Integer = WaitForSingleObject(eventHandle, slice)
            If waitResult = WAIT_OBJECT_0 Then
                If GetOverlappedResult(hidHandle, overlappedPtr, bytes, False) Then Return 2
                ' A pending read ends in an error (ERROR_DEVICE_NOT_CONNECTED) when the device goes.
                Debug.WriteLine(MyDebugging.ResultOfAPICall(functionName))
                Return 4
            ElseIf waitResult <> WAIT_TIMEOUT Then
                Debug.WriteLine(MyDebugging.ResultOfAPICall("WaitForSingleObject"))
                Exit Do
            End If
            waited += slice
        Loop Until waited >= timeoutMs OrElse Volatile.Read(closingRequested)

        If Not CancelIo(hidHandle) Then Debug.WriteLine(MyDebugging.ResultOfAPICall("CancelIo"))
        ' Waits until the cancel has taken; the operation may still have completed just before.
        If GetOverlappedResult(hidHandle, overlappedPtr, bytes, True) Then Return 2
        Return 3
    End Function

    ' readFuc turns 1 into 100 by reading the state and then writing 100. A result written
    ' between those two steps would be overwritten, so the result waits until readFuc has
    ' taken the 1 (or a second has passed), and replaces only 100 or 1: if readFuc has already
    ' set 0 (device no longer detected) or a newer transfer has started, it is left alone.
    Private Sub SetTransferResult(ByVal transferNumber As Integer, ByVal result As Integer)
        If transferNumber <> Volatile.Read(transferCount) Then Exit Sub
        Dim clock As Stopwatch = Stopwatch.StartNew()
        While Volatile.Read(transferState) = 1 AndAlso clock.ElapsedMilliseconds < 1000
            Thread.Sleep(1)
        End While
        If Interlocked.CompareExchange(transferState, result, 100) <> 100 Then
            Interlocked.CompareExchange(transferState, result, 1)
        End If
    End Sub

End Class
