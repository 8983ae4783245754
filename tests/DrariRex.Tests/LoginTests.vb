Imports DrariRex

Public Class LoginTests
    <Fact>
    Public Sub RightPasswordLogsInWithRightsAndClasses()
        Gui.Run(Sub()
                    Dim frm As frmESS_Login = TryLogin("admin", "admin")
                    Assert.Equal(1, frm.Tag)
                    Assert.Equal("admin", gobjUser.UserName)
                    Assert.True(gobjUser.Quyen.Count > 80)
                    Assert.True(gobjUser.LopAaccess.Count > 0)
                    Assert.Same(gobjUser, gobjNguoiDung)
                End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordOrEmptyFieldIsReportedAndCanRetry()
        Gui.Run(Sub()
                    Dim frm As frmESS_Login = TryLogin("admin", "wrong")
                    Assert.Null(frm.Tag)
                    Assert.Contains(Messages, Function(m) m.Contains("không đúng"))
                    Ctl(frm, "txtPassword").Text = ""
                    frm.cmdLogin.PerformClick()
                    Assert.Contains(Messages, Function(m) m.Contains("mật khẩu"))
                    Ctl(frm, "txtPassword").Text = "admin"
                    frm.cmdLogin.PerformClick()
                    Assert.Equal(1, frm.Tag)
                End Sub)
    End Sub

    <Fact>
    Public Sub PasswordChangeNeedsTheOldOneAndAMatchingNewOne()
        Gui.Run(Sub()
                    TryLogin("admin", "admin")
                    Dim frm As New frmESS_ChangePassword
                    frm.Show()
                    Try
                        Ctl(frm, "txtOld").Text = "admin"
                        Ctl(frm, "txtNew").Text = "moi"
                        Ctl(frm, "txtConfirm").Text = "khac"
                        frm.cmdSave.PerformClick()
                        Assert.False(ESS.BLL.BLL.Users_BLL.CheckPassword("admin", "moi"))
                        Ctl(frm, "txtConfirm").Text = "moi"
                        frm.cmdSave.PerformClick()
                        Assert.True(ESS.BLL.BLL.Users_BLL.CheckPassword("admin", "moi"))
                    Finally
                        ESS.Machine.UDB.ExecuteP("UPDATE SYS_nguoiDung SET Mat_khau = @p0 WHERE UserName = 'admin'", ESS.BLL.BLL.Users_BLL.HashPassword("admin"))
                    End Try
                End Sub)
    End Sub
End Class
