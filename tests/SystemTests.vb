Public Class SystemTests
    <Fact>
    Public Sub LockSetsPasswordLocksAndUnlocks()
        FreshFolder()
        Dim f = OpenForm1()
        Try
            UiDialogs(Sub() f.sysLockBt.PerformClick(),
                      Fill("TextSn", "12"), Fill("TextSn0", "12"), Click("OK"),
                      Function() TelmeMex.My.MyProject.Forms.Lock.Label1.ForeColor = Drawing.Color.Red,
                      Fill("TextSn", "1234"), Fill("TextSn0", "1243"), Click("OK"),
                      Message("Two passwords are different!"),
                      Fill("TextSn", "1234"), Fill("TextSn0", "1234"), Click("OK"),
                      Function() Not f.Enabled,
                      Fill("TextSn", "9999"), Click("OK"), Message("PassWords Error!"),
                      Fill("TextSn", "1234"), Click("OK"))
            Assert.True(Ui(Function() f.Enabled))
            Assert.Contains("userSn=1234", File.ReadAllText("Resources/save.save"))
        Finally
            DisposeForm1()
        End Try
    End Sub
End Class
