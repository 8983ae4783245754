Imports ESS.BLL.BLL

Public Class frmESS_Login

    ' Checks the account; on success fills gobjUser, logs the login and closes with Tag = 1.
    Private Sub cmdLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLogin.Click
        Try
            If txtUserName.Text.Trim = "" Then
                Thongbao("Bạn hãy nhập tên đăng nhập !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                txtUserName.Focus()
                Exit Sub
            End If
            If txtPassword.Text = "" Then
                Thongbao("Bạn hãy nhập mật khẩu !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                txtPassword.Focus()
                Exit Sub
            End If
            If Not Users_BLL.CheckPassword(txtUserName.Text.Trim, txtPassword.Text) Then
                Thongbao("Tên đăng nhập hoặc mật khẩu không đúng !", MsgBoxStyle.Exclamation, "Thông báo", ContentAlignment.MiddleCenter)
                txtPassword.SelectAll()
                txtPassword.Focus()
                Exit Sub
            End If
            gobjUser = New Users_BLL(PersonType.Can_bo, txtUserName.Text.Trim).Users(0)
            SaveLog(LoaiSuKien.Them, "Người dùng: " & gobjUser.UserName & " - đăng nhập hệ thống")
            Me.Tag = 1
            Me.Close()
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub
End Class
