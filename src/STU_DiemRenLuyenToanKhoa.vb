Imports DevExpress.XtraPrinting

Public Class STU_DiemRenLuyenToanKhoa
    Inherits rptDanhSachBang

    Public Sub New(ByVal dv As DataView)
        MyBase.New(True, False, 0.4)
        lblTieu_de.Text = "BẢNG TỔNG HỢP ĐIỂM RÈN LUYỆN TOÀN KHÓA"
        Tieu_de_chuc_danh.Text = gTieu_de_chuc_danh1
        Tieu_de_nguoi_ky.Text = gTieu_de_nguoi_ki1
        Me.DataSource = dv
        Cot("Mã SV", 1.0, TextAlignment.MiddleCenter, "Ma_sv")
        Cot("Họ tên", 2.2, TextAlignment.MiddleLeft, "Ho_ten")
        Cot("Ngày sinh", 1.0, TextAlignment.MiddleCenter, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Cot("Lớp", 1.0, TextAlignment.MiddleCenter, "Ten_lop")
        For nam As Integer = 1 To 5
            Cot("Năm " & nam, 0.6, TextAlignment.MiddleCenter, "Tong_diem_nam" & nam)
        Next
        Cot("Tổng điểm", 0.8, TextAlignment.MiddleCenter, "Tong_diem")
        Cot("Điểm quy đổi", 0.8, TextAlignment.MiddleCenter, "Diem_quy_doi")
        Cot("Xếp loại", 1.1, TextAlignment.MiddleCenter, "Xep_loai")
    End Sub
End Class
