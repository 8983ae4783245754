Imports DevExpress.XtraPrinting

Public Class rptDanhSachDangKyXetDuyer
    Inherits rptDanhSachBang

    ''' <summary>List of applicants: one row each, in the order of the view.</summary>
    Public Sub New(ByVal dv As DataView, ByVal Tieu_de1 As String, ByVal Tieu_de2 As String)
        MyBase.New(True, True, 0.35)
        lblTieu_de.Text = Tieu_de1
        lblTieu_de1.Text = Tieu_de2
        lblTieu_de2.Text = "Tổng số: " & dv.Count
        Me.DataSource = dv
        Cot("Mã hồ sơ", 0.75, TextAlignment.MiddleCenter, "Ma_ho_so")
        Cot("Họ và tên", 1.5, TextAlignment.MiddleLeft, "Ho_ten")
        Cot("Ngày sinh", 0.75, TextAlignment.MiddleCenter, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Cot("Giới tính", 0.45, TextAlignment.MiddleCenter, "Gioi_tinh")
        Cot("Địa chỉ", 1.9, TextAlignment.MiddleLeft, "Dia_chi_tt")
        Cot("Nghề đăng ký", 1.3, TextAlignment.MiddleLeft, "Chuyen_nganh")
        Cot("Tổng điểm", 0.55, TextAlignment.MiddleCenter, "Tong_diem")
        Cot("Điện thoại", 0.8, TextAlignment.MiddleCenter, "Dienthoai_canhan")
        Cot("Người giới thiệu", 1.1, TextAlignment.MiddleLeft, "Nguoi_gioi_thieu")
    End Sub
End Class
