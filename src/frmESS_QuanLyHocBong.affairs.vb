Imports ESS.BLL.BLL

' The letters to the family and the loan certificate of the bar menu (btnThuTBKyLuat,
' btnThuXoaTen, btnXacNhanVayVon), for the ticked students of the grid or else the students of
' the classes chosen in the tree.
Partial Class frmESS_QuanLyHocBong
    Private Function DanhSach_ID_sv() As String
        Dim ids As New List(Of String)
        Dim dv As DataView = TryCast(grvDanhSach.DataSource, DataView)
        If dv IsNot Nothing AndAlso dv.Table.Columns.Contains("Du_dieu_kien") AndAlso dv.Table.Columns.Contains("ID_sv") Then
            For i As Integer = 0 To dv.Count - 1
                If Not IsDBNull(dv(i)("Du_dieu_kien")) AndAlso CBool(dv(i)("Du_dieu_kien")) Then ids.Add(dv(i)("ID_sv").ToString)
            Next
        End If
        If ids.Count = 0 AndAlso mdtDanhSachSinhVien IsNot Nothing AndAlso mdtDanhSachSinhVien.Columns.Contains("ID_sv") Then
            For Each r As DataRow In mdtDanhSachSinhVien.Rows
                ids.Add(r("ID_sv").ToString)
            Next
        End If
        If ids.Count = 0 Then
            Thongbao("Bạn chưa chọn sinh viên!", MsgBoxStyle.OkOnly, "Thông báo", ContentAlignment.MiddleCenter)
            Return ""
        End If
        Return String.Join(",", ids)
    End Function

    Private Sub btnThuTBKyLuat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnThuTBKyLuat.ItemClick
        Try
            Dim ids As String = DanhSach_ID_sv()
            If ids = "" Then Exit Sub
            PrintXtraReport_v2(New rpt_ThuKyLuat(New HoSo_BLL().ThongTin_SinhVien(ids).DefaultView))
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub btnThuXoaTen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnThuXoaTen.ItemClick
        Try
            Dim ids As String = DanhSach_ID_sv()
            If ids = "" Then Exit Sub
            PrintXtraReport_v2(New rpt_ThuXoaTenSV(New HoSo_BLL().ThongTin_SinhVien(ids).DefaultView))
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub btnXacNhanVayVon_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnXacNhanVayVon.ItemClick
        Try
            Dim ids As String = DanhSach_ID_sv()
            If ids = "" Then Exit Sub
            Dim dt As DataTable = New VayVonNganHang_BLL().In_GiayXacNhan(ids)
            If dt.Rows.Count = 0 Then Exit Sub
            PrintXtraReport_v2(New rptGiayVayVon(dt.DefaultView, dt.Rows(0)("Chuyen_nganh").ToString))
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub
End Class
