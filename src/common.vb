' Holds shared UI settings that forms read directly: two 30x29 cursors built from resources, the
' 9-point font, and text box colours.
Imports System.Drawing.Text

Module Common

    ''' <summary>
    ''' A hotspot of 0,0 puts the click point at the bitmap's top-left pixel.
    ''' </summary>
    Public myCursorStyle0 As Object = CreateCursor.CreateMyCursor(New Bitmap(My.Resources.mouse0, 30, 29), 0, 0)   '普通鼠标
    Public myCursorStyle1 As Object = CreateCursor.CreateMyCursor(New Bitmap(My.Resources.mouse1, 30, 29), 0, 0)   '按钮，开关

    Public myFontName As String = "宋体"        '程序设定字体，需要那个就在冒号那加一行，宋体是种子
    Public myFontYH9 As New Font(New FontFamily(myFontName), 9, FontStyle.Regular, GraphicsUnit.Point)

    Public myTextBackColor As Object = Color.FromArgb(255, 20, 20, 20) '局部的（单独的）文本框颜色，按键方式
    Public myTextSelectBackColor As Object = Color.Green

End Module
