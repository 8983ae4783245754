Imports ESS.BLL.BLL

''' <summary>Statistics of the student records per intake year, level and trade.</summary>
Public Class frmESS_ThongKeHoSoSinhVien
    Private Sub frmESS_ThongKeHoSoSinhVien_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            grdThongKe.DataSource = New TongHopThongKe_BLL().ThongKeHoSo().DefaultView
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub frmESS_ThongKeHoSoSinhVien_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
        Dim brush As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, gBgColor1, gBgColor2, 90.0F)
        e.Graphics.FillRectangle(brush, 0, 0, Me.Width, Me.Height)
        brush.Dispose()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Try
            Dim dv As DataView = grdThongKe.DataSource
            If dv Is Nothing OrElse dv.Count = 0 Then
                Thongbao("Không có dữ liệu !", MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
                Exit Sub
            End If
            Dim rpt As New rptBangThongKe(dv, "THỐNG KÊ HỒ SƠ SINH VIÊN", "", "Nam_nhap_hoc", "NĂM NHẬP HỌC: ", _
                "Ten_he|Hệ đào tạo|170", "Chuyen_nganh|Nghề|200", "So_ho_so|Số hồ sơ|70|S", "Trung_tuyen|Trúng tuyển|80|S", _
                "Da_nhap_truong|Nhập trường|80|S", "Da_phan_lop|Đã phân lớp|80|S", "Nam|Nam|60|S", "Nu|Nữ|60|S")
            PrintXtraReport(rpt)
        Catch ex As Exception
            Thongbao(ex.Message, MsgBoxStyle.Information, "Thông báo", ContentAlignment.MiddleCenter)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
