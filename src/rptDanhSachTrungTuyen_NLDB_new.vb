Imports DevExpress.XtraPrinting

Public Class rptDanhSachTrungTuyen_NLDB_new
    Inherits rptDanhSachBang

    ''' <summary>List of admitted applicants with the decision number.</summary>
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
        Cot("Nghề trúng tuyển", 1.4, TextAlignment.MiddleLeft, "Chuyen_nganh")
        Cot("Tổng điểm", 0.55, TextAlignment.MiddleCenter, "Tong_diem")
        Cot("Số QĐ", 0.6, TextAlignment.MiddleCenter, "So_qd")
    End Sub
End Class
