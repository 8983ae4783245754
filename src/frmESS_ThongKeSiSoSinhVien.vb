Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports ESS.BLL
Imports System.Data
Public Class frmESS_ThongKeSiSoSinhVien

    Private Sub btnTheoKhoa_Click(sender As Object, e As EventArgs) Handles btnTheoKhoa.Click
        Try
            Dim obj As New ESS.BLL.BLL.TongHopThongKe_BLL
            Dim dtData As DataTable = obj.ThongKeSySo()
            ' DefaultView has no filter or sort set here, so the report receives every row in
            ' table order.
            Dim rpt As New rptThongKeSiSo_TheoKhoa(dtData.DefaultView, "THỐNG KÊ SĨ SỐ SINH VIÊN", "")
            ' Only this handler sets the report Name; the other three leave it unset.
            rpt.Name = "rptThongKeSiSo_TheoKhoa"
            PrintXtraReport_v2(rpt)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub btnHe_Click(sender As Object, e As EventArgs) Handles btnHe.Click
        Try
            Dim obj As New ESS.BLL.BLL.TongHopThongKe_BLL
            Dim dtData As DataTable = obj.ThongKeSySo()
            Dim rpt As New rptThongKeSiSo_TheoHe(dtData.DefaultView, "THỐNG KÊ SĨ SỐ SINH VIÊN", "")
            PrintXtraReport_v2(rpt)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Dim obj As New ESS.BLL.BLL.TongHopThongKe_BLL
            Dim dtData As DataTable = obj.ThongKeSySo()
            ' rptThongKeSiSo_Theo_Khoa is a different class from rptThongKeSiSo_TheoKhoa used by
            ' btnTheoKhoa, despite the similar name.
            Dim rpt As New rptThongKeSiSo_Theo_Khoa(dtData.DefaultView, "THỐNG KÊ SĨ SỐ SINH VIÊN", "")
            PrintXtraReport_v2(rpt)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            Dim obj As New ESS.BLL.BLL.TongHopThongKe_BLL
            Dim dtData As DataTable = obj.ThongKeSySo()
            Dim rpt As New rptThongKeSiSo_TheoNghe(dtData.DefaultView, "THỐNG KÊ SĨ SỐ SINH VIÊN", "")
            PrintXtraReport_v2(rpt)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

End Class
