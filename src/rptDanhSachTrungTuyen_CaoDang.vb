Imports DevExpress.XtraPrinting

Public Class rptDanhSachTrungTuyen_CaoDang
    Inherits rptDanhSachBang

    ''' <summary>List of applicants with priority group and area, one row each.</summary>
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
        Cot("Dân tộc", 0.55, TextAlignment.MiddleCenter, "Dan_toc")
        Cot("Địa chỉ", 1.8, TextAlignment.MiddleLeft, "Dia_chi_tt")
        Cot("Nghề", 1.2, TextAlignment.MiddleLeft, "Chuyen_nganh")
        Cot("Đối tượng", 0.8, TextAlignment.MiddleLeft, "Ten_dt")
        Cot("Khu vực", 0.7, TextAlignment.MiddleLeft, "Ten_kv")
        Cot("Tổng điểm", 0.55, TextAlignment.MiddleCenter, "Tong_diem")
    End Sub
End Class
