''' <summary>
''' Locks Form1 behind a four-character password that is read and saved through Form1.ReadSaveFile
''' and Form1.WriteSaveFile under the key "userSn". On load the form shows either the first-time
''' setup controls or the unlock controls. The sn field is the in-memory copy of the password: load
''' fills it, and the setup and change handlers update it before saving. UnLockBt compares the entry
''' with sn, then re-enables Form1 and closes. Panel1 holds the change-password flow, and
''' AcceptButton is switched so Enter triggers whichever action is showing.
''' </summary>
Public Class Lock
    ''' <summary>
    ''' Current password; it stays empty until Lock_Load reads the saved value.
    ''' </summary>
    Dim sn As String = ""
    ''' <summary>
    ''' Label texts are copied into the controls in Lock_Load and ButtonOk_Click, so changes made
    ''' before those run take effect.
    ''' </summary>
    Public Label1Text0 = "请输入4位密码："
    Public Label1Text1 = "已锁定，请输入密码解锁："
    Public ChangePassWordBtText = "修改密码"
    Public Label2Text = "请输入原密码："
    Public Label3Text = "请输入新密码："

    Private Sub Lock_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Panel1.Visible = False
        sn = Form1.ReadSaveFile("userSn")                      '获取已保存的密码
        ChangePassWordBt.Text = ChangePassWordBtText
        Label2.Text = Label2Text
        Label3.Text = Label3Text
        ' "NullNull" is treated as nothing saved, and a saved value of any other length, such as
        ' "12345", also forces setup.
        If sn = "NullNull" Or sn.Length <> 4 Then               '首次设置或sn不正确时需要设置密码
            Label1.ForeColor = Color.White
            Label1.Text = Label1Text0
            TextSn.Text = ""
            TextSn0.Text = ""
            TextSn0.Visible = True
            ButtonOk.Visible = True
            ButtonCance.Visible = True
            UnLockBt.Visible = False
            ChangePassWordBt.Visible = False
            AcceptButton = ButtonOk
        Else
            Label1.ForeColor = Color.White
            Label1.Text = Label1Text1
            UnLockBt.Visible = True
            ChangePassWordBt.Visible = True
            ButtonOk.Visible = False
            ButtonCance.Visible = False
            TextSn.Text = ""
            TextSn0.Visible = False
            ' Form1 is disabled only in locked mode, so during first-time setup it stays usable
            ' until a password is confirmed.
            Form1.Enabled = False
            AcceptButton = UnLockBt
        End If
        TextSn.Focus()                                       '焦点定位在密码输入位置
    End Sub

    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        ' Only TextSn's length is checked, but TextSn0 must equal it, so both are four characters.
        ' A wrong length turns Label1 red instead of showing a message.
        If TextSn.Text.Length = 4 Then
            If TextSn.Text = TextSn0.Text Then              '首次密码设置，检查前后密码一致
                sn = TextSn.Text                            '设置新的密码
                Label1.ForeColor = Color.White
                Label1.Text = Label1Text1
                UnLockBt.Visible = True
                ChangePassWordBt.Visible = True
                ButtonOk.Visible = False
                ButtonCance.Visible = False
                TextSn.Text = ""
                TextSn0.Visible = False
                Form1.Enabled = False
                ' The password is saved only after the two entries match.
                Form1.WriteSaveFile("userSn", sn)           '保存密码
                AcceptButton = UnLockBt
            Else
                MsgBox("Two passwords are different!", MsgBoxStyle.Exclamation, "Error")
            End If
        Else
            Label1.ForeColor = Color.Red
        End If
        TextSn.Focus()
    End Sub

    Private Sub ButtonCance_Click(sender As Object, e As EventArgs) Handles ButtonCance.Click
    End Sub

    Private Sub UnLockBt_Click(sender As Object, e As EventArgs) Handles UnLockBt.Click
        ' Exact string comparison against sn; on a mismatch the form stays open, Form1 stays
        ' disabled and retries are unlimited.
        If TextSn.Text = sn Then    '密码正确，解锁
            Form1.Enabled = True
            Me.Close()
        Else
            Dim result = MsgBox("PassWords Error!", MsgBoxStyle.Exclamation, "Error")
        End If
    End Sub

    Private Sub ChangePassWordBt_Click(sender As Object, e As EventArgs) Handles ChangePassWordBt.Click

        ' The panel's fields are cleared each time, so earlier entries never carry over.
        Panel1.Visible = True
        AcceptButton = ButtonChangeOK
        TextBoxOldSn.Text = ""
        TextBoxNewSn0.Text = ""
        TextBoxNewSn1.Text = ""
        TextBoxOldSn.Focus()
    End Sub

    Private Sub ButtonChangeOK_Click(sender As Object, e As EventArgs) Handles ButtonChangeOK.Click
        ' Checks run in order: old password, new length, different from old, then confirmation.
        ' The first check that fails shows its message and nothing is saved. For example, with old
        ' "1234" and new "1234", the length check passes but the new password is rejected.
        If TextBoxOldSn.Text = sn Then     '原密码正确
            If TextBoxNewSn0.Text.Length = 4 Then                               '新密码长度符合
                If TextBoxNewSn0.Text = sn Then
                    MsgBox("New passwords cannot be the same as the old passwords!", MsgBoxStyle.Exclamation, "Error")
                Else
                    If TextBoxNewSn0.Text = TextBoxNewSn1.Text Then             '新密码设置前后一致
                        sn = TextBoxNewSn0.Text                                 '设置新的密码
                        Form1.WriteSaveFile("userSn", sn)                       '保存密码
                        ' Form1 is still disabled after a change, so Enter goes back to unlocking.
                        AcceptButton = UnLockBt
                        Panel1.Visible = False
                        MsgBox("Change passwords are succeeded!", MsgBoxStyle.Information, "Success")
                        TextSn.Focus()
                    Else
                        MsgBox("Two new passwords are different!", MsgBoxStyle.Exclamation, "Error")
                    End If
                End If
            Else
                MsgBox("New PassWords must 4 bytes!", MsgBoxStyle.Exclamation, "Error")
            End If
        Else
            MsgBox("Old PassWords Error!", MsgBoxStyle.Exclamation, "Error")
        End If
    End Sub

    Private Sub ButtonChangeCancle_Click(sender As Object, e As EventArgs) Handles ButtonChangeCancle.Click
        ' Cancelling leaves sn and the saved value unchanged.
        AcceptButton = UnLockBt
        Panel1.Visible = False
        TextSn.Focus()
    End Sub
End Class
