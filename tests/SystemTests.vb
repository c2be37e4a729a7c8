''' <summary>
''' Exercises the Lock form reached from the system panel: setting a password, locking and unlocking
''' the main form, and changing the password, with results checked in Resources/save.save. Each test
''' is one UiDialogs script whose steps fill boxes, click or press buttons, wait for a condition or
''' expect a message, in the order the Lock form produces them. DialogTests covers renaming a scene,
''' Chinese kept across a restart, and closing About.
''' </summary>
Public Class SystemTests
    <Fact>
    Public Sub LockSetsPasswordLocksAndUnlocks()
        FreshFolder()
        Dim f = OpenForm1()
        Try
            ' A two-digit password only turns Label1 red with no message box; mismatched entries
            ' give a message; a matching pair disables the main form, then a wrong unlock shows an
            ' error and the right one enables it again.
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

    <Fact>
    Public Sub ChangePassWordChecksTheOldOneAndTheTwoNewOnes()
        FreshFolder()
        Dim f = OpenForm1()
        Try
            ' Writing userSn first gives the test a known old password of 1234.
            Ui(Sub() f.WriteSaveFile("userSn", "1234"))
            Dim lock = Function() TelmeMex.My.MyProject.Forms.Lock
            ' Each ButtonChangeOK press trips one rule in turn: the old password must match, the
            ' first new one must be four characters, and the two new ones must match; only the
            ' last try succeeds, and the lock is then opened with 5678.
            UiDialogs(Sub() f.sysLockBt.PerformClick(),
                      Function() lock().Visible, Press(Function() lock().ChangePassWordBt),
                      Fill("TextBoxOldSn", "9999"), Fill("TextBoxNewSn0", "5678"), Fill("TextBoxNewSn1", "5678"),
                      Press(Function() lock().ButtonChangeOK), Message("Old PassWords Error!"),
                      Fill("TextBoxOldSn", "1234"), Fill("TextBoxNewSn0", "567"),
                      Press(Function() lock().ButtonChangeOK), Message("New PassWords must 4 bytes!"),
                      Fill("TextBoxNewSn0", "5678"), Fill("TextBoxNewSn1", "5679"),
                      Press(Function() lock().ButtonChangeOK), Message("Two new passwords are different!"),
                      Fill("TextBoxNewSn1", "5678"),
                      Press(Function() lock().ButtonChangeOK), Message("Change passwords are succeeded!"),
                      Fill("TextSn", "5678"), Press(Function() lock().UnLockBt))
            Assert.True(Ui(Function() f.Enabled))
            Assert.Contains("userSn=5678", File.ReadAllText("Resources/save.save"))
        Finally
            DisposeForm1()
        End Try
    End Sub
End Class

Public Class DialogTests
    <Fact>
    Public Sub RenameShowsOnSceneAndSaveMenuAndIsKept()
        FreshFolder()
        Dim f = OpenForm1()
        Try
            UiDialogs(Sub() f.ReNamePre1.PerformClick(), Fill("TextName", "Stage"), Click("OK"))
            Assert.Equal("Stage", Ui(Function() f.sysSetPre1.Text))
            Assert.Equal("Stage", Ui(Function() f.saveToMcu1.Text))
            UiDialogs(Sub() f.ReNamePre1.PerformClick(), Fill("TextName", "Other"), Click("Cancel"))
            Assert.Equal("Stage", Ui(Function() f.sysSetPre1.Text))
            ' The cancelled rename never reaches the file, and the saved entry keeps the part
            ' after the slash.
            Assert.Contains("sysSetPre1.Text=Stage/会议", File.ReadAllText("Resources/save.save"))
        Finally
            DisposeForm1()
        End Try
    End Sub

    <Fact>
    Public Sub ChineseIsShownAndKeptForTheNextStart()
        FreshFolder()
        Dim f = OpenForm1()
        Ui(Sub() f.LanguageChn.PerformClick())
        Assert.Equal("路由", Ui(Function() f.BtRoute.Text))
        DisposeForm1()
        f = OpenForm1()
        Try
            Assert.Equal("路由", Ui(Function() f.BtRoute.Text))
            Assert.True(Ui(Function() f.LanguageChn.Checked))
        Finally
            DisposeForm1()
        End Try
    End Sub

    <Fact>
    Public Sub AboutOpensAndItsButtonClosesIt()
        FreshFolder()
        Dim f = OpenForm1()
        Try
            UiDialogs(Sub() f.AboutToolStripMenuItem.PerformClick(),
                      Function() TelmeMex.My.MyProject.Forms.About.Visible, Click("确定"))
            Assert.False(Ui(Function() TelmeMex.My.MyProject.Forms.About.Visible))
        Finally
            DisposeForm1()
        End Try
    End Sub
End Class
