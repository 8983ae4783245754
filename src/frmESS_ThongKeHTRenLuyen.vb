Imports ESS.BLL.BLL

''' <summary>Conduct results of a term per trade, shown and printed (rpt_ThongKeKetQuaRenLuyen).</summary>
Public Class frmESS_ThongKeHTRenLuyen

    Private Sub frmESS_ThongKeHTRenLuyen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Add_Hocky(cmbHoc_ky)
        Add_Namhoc(cmbNam_hoc)
    End Sub

    Private Sub cmdTongHop_Click(sender As Object, e As EventArgs) Handles cmdTongHop.Click
        Try
            grdDanhSach.DataSource = DiemRenLuyen_BLL.ThongKe_TheoNganh(CInt(cmbHoc_ky.SelectedValue), cmbNam_hoc.Text)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdPrint_Click(sender As Object, e As EventArgs) Handles cmdPrint.Click
        Try
            Dim dt As DataTable = TryCast(grdDanhSach.DataSource, DataTable)
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then
                Thongbao("Không có dữ liệu !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            GetReportHeader()
            PrintXtraReport_v2(New rpt_ThongKeKetQuaRenLuyen(dt, "Học kỳ " & cmbHoc_ky.Text & " - Năm học " & cmbNam_hoc.Text, "THỐNG KÊ KẾT QUẢ RÈN LUYỆN"))
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
End Class
