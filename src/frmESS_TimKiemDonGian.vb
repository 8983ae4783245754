Imports ESS.BLL.BLL

''' <summary>Simple search: the students whose code, record code or name contains the text typed.</summary>
Public Class frmESS_TimKiemDonGian
    Private Sub frmESS_TimKiemDonGian_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim brush As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(brush, 0, 0, Me.Width, Me.Height)
        brush.Dispose()
    End Sub

    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        Try
            ErrPro.Clear()
            If txtTu_khoa.Text.Trim = "" Then
                SetErrPro(txtTu_khoa, ErrPro, "Bạn hãy nhập mã hoặc tên sinh viên !", ErrorIconAlignment.MiddleLeft)
                Thongbao("Hãy nhập lại các thông tin trong hộp có dấu đỏ bên cạnh", MsgBoxStyle.Critical, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Dim dv As DataView = New HoSo_BLL().TimKiem_SinhVien(txtTu_khoa.Text.Trim).DefaultView
            grdKetQua.DataSource = dv
            lblSo_sv.Text = dv.Count
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub txtTu_khoa_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTu_khoa.KeyDown
        If e.KeyCode = Keys.Enter Then cmdSearch_Click(Nothing, Nothing)
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
