''' <summary>
''' Checks the first start after FreshFolder: opening the main form writes Resources/save.save with
''' Language=English and shows English texts, and the form is always disposed in Finally.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub FirstStartWritesDefaultSettingsAndShowsEnglish()
        FreshFolder()
        Dim f = OpenForm1()
        Try
            Assert.True(File.Exists("Resources/save.save"))
            Dim settings = File.ReadAllText("Resources/save.save")
            Assert.Contains("Language=English", settings)
            Assert.Equal("Exit", Ui(Function() f.ExitToolStripMenuItem.Text))
            Assert.Equal("RESET", Ui(Function() f.sysResetBt.Text))
        Finally
            DisposeForm1()
        End Try
    End Sub
End Class
