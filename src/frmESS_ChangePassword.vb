Imports ESS.BLL.BLL
Imports ESS.Machine

Public Class frmESS_ChangePassword

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            If Not Users_BLL.CheckPassword(gobjUser.UserName, txtOld.Text) Then
                Thongbao("Mật khẩu cũ không đúng !", MsgBoxStyle.Exclamation, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            If txtNew.Text = "" OrElse txtNew.Text <> txtConfirm.Text Then
                Thongbao("Mật khẩu mới không khớp !", MsgBoxStyle.Exclamation, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            UDB.ExecuteP("UPDATE SYS_nguoiDung SET Mat_khau = @p0 WHERE UserName = @p1", Users_BLL.HashPassword(txtNew.Text), gobjUser.UserName)
            SaveLog(LoaiSuKien.Sua, "Người dùng: " & gobjUser.UserName & " - đổi mật khẩu")
            Thongbao("Đổi mật khẩu thành công !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
            txtOld.Text = "" : txtNew.Text = "" : txtConfirm.Text = ""
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
End Class
