Imports ESS.BLL.BLL

''' <summary>
''' Summary of the fees paid at enrolment in an intake year: per fee type, how many students paid
''' it and the amount collected (receipts of frmESS_GoiNhapHoc_NopTien).
''' </summary>
Public Class frmESS_TongHopCacKhoanNop_NhapHoc

    Private Sub frmESS_TongHopCacKhoanNop_NhapHoc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Add_Nam(cmbNam_nhap_hoc)
    End Sub

    Private Sub btnTongHop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTongHop.Click
        Try
            If cmbNam_nhap_hoc.Text.Trim = "" Then
                Thongbao("Bạn hãy chọn năm nhập học !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Dim dt As DataTable = New GoiNhapHoc_BLL().TongHop_KhoanNop(CInt(cmbNam_nhap_hoc.Text))
            grcDS.DataSource = dt.DefaultView
            Dim Tong As Decimal = 0
            For Each r As DataRow In dt.Rows
                Tong += CDec(r("Tong_tien"))
            Next
            lblTong.Text = "Tổng cộng: " & Format(Tong, "#,##0") & " đồng"
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub btnThoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThoat.Click
        Me.Close()
    End Sub
End Class
