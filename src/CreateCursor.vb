' Builds Cursor objects from a bitmap or a .cur file and swaps the system's normal arrow pointer.
' CreateMyCursor makes a temporary icon from the bitmap and reads its mask and colour bitmaps. It
' then rebuilds them as a cursor with the chosen hotspot and frees the temporary objects.
' myMouseCursor loads a cursor file and injects its handle into a Cursor by reflection.
' SetWindowsCursor replaces the system arrow, and ReBackWindowsCursor reloads the system cursor
' set to undo that.
Imports System.Drawing.Imaging

Module CreateCursor
    Public Structure IconInfo
        Public fIcon As Boolean
        Public xHotspot As Integer
        Public yHotspot As Integer
        Public hbmMask As IntPtr
        Public hbmColor As IntPtr
    End Structure

    Private Declare Function GetIconInfo Lib "user32.dll" (ByVal hIcon As IntPtr, ByRef pIconInfo As IconInfo) As Boolean
    Private Declare Function CreateIconIndirect Lib "user32.dll" (ByRef pIconInfo As IconInfo) As IntPtr
    Private Declare Function DestroyIcon Lib "user32.dll" (ByVal hIcon As IntPtr) As Boolean
    Private Declare Function DeleteObject Lib "gdi32.dll" (ByVal hObject As IntPtr) As Boolean
    Declare Function LoadCursorFromFile Lib "user32" Alias "LoadCursorFromFileA" (ByVal lpFileName As String) As IntPtr   '根据cur文件创建鼠标
    Declare Function SetSystemCursor Lib "user32" (ByVal hCursor As IntPtr, ByVal id As Integer) As Boolean
    Declare Function SystemParametersInfo Lib "user32" Alias "SystemParametersInfoA" (ByVal uiAction As Integer, ByVal uiParam As Integer, ByVal pvParam As IntPtr, ByVal fWinLni As Integer) As Boolean
    Private Const OCR_NORMAL = 32512 '正常鼠标
    Private Const SPI_SETCURSORS = 87 '恢复windows默认鼠标
    Private Const SPIF_SENDCHANGE = 2 '同时更新注册表和内存

    '根据图片创建鼠标方法一
    Public Function CreateMyCursor(ByVal bmp As Bitmap, ByVal xHotSpot As Integer, ByVal yHotSpot As Integer) As Cursor
        Dim ptr As IntPtr = bmp.GetHicon
        Dim tmp As New IconInfo
        GetIconInfo(ptr, tmp)
        tmp.xHotspot = xHotSpot
        tmp.yHotspot = yHotSpot
        ' fIcon False makes CreateIconIndirect build a cursor, so the hotspot fields are honoured.
        tmp.fIcon = False
        Dim hCursor As IntPtr = CreateIconIndirect(tmp)
        ' The new cursor holds its own bitmaps, so the temporary icon and the two bitmaps from
        ' GetIconInfo are released here.
        DestroyIcon(ptr)
        DeleteObject(tmp.hbmMask)
        DeleteObject(tmp.hbmColor)
        Return New Cursor(hCursor)

    End Function

    '根据cur文件创建鼠标方法二
    Public Function myMouseCursor(ByVal MouseFilePath As String) As Cursor
        ' If loading fails or throws, the result still wraps the current cursor's handle.
        Dim MyCur As New Cursor(Cursor.Current.Handle)
        Try
            Dim myPic As IntPtr = LoadCursorFromFile(MouseFilePath)
            If myPic <> IntPtr.Zero Then
                ' This overwrites the Cursor's non-public "handle" field so the object wraps the
                ' handle loaded from the file.
                MyCur.GetType().InvokeMember("handle", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.SetField, Nothing, MyCur, New Object() {myPic})
            End If
        Catch ex As Exception
            Form1.zDebug(ex.ToString)
        End Try
        Return MyCur
    End Function

    '设置windows鼠标样式 
    Public Sub SetWindowsCursor(ByVal myCursor As Cursor)
        ' This replaces the normal arrow system-wide, not just in this program, until
        ' ReBackWindowsCursor runs.
        SetSystemCursor(myCursor.Handle, OCR_NORMAL)
    End Sub

    '恢复windows默认样式
    Public Sub ReBackWindowsCursor()
        ' SPI_SETCURSORS reloads the system cursor set, undoing SetSystemCursor.
        SystemParametersInfo(SPI_SETCURSORS, 0, IntPtr.Zero, SPIF_SENDCHANGE)
    End Sub

End Module
