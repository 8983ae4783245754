Imports DevExpress.XtraPrinting

Public Class STU_DanhSachHocBongToanTruong
    Inherits rptDanhSachBang

    Public Sub New(ByVal dv As DataView, ByVal tieuDe As String)
        MyBase.New(True, False, 0.4)
        lblTieu_de.Text = "DANH SÁCH SINH VIÊN NHẬN HỌC BỔNG TOÀN TRƯỜNG"
        lblTieu_de1.Text = tieuDe
        Tieu_de_chuc_danh.Text = gTieu_de_chuc_danh1
        Tieu_de_nguoi_ky.Text = gTieu_de_nguoi_ki1
        Me.DataSource = dv
        Cot("Khoa", 1.6, TextAlignment.MiddleLeft, "Ten_khoa")
        Cot("Khóa", 0.5, TextAlignment.MiddleCenter, "Khoa_hoc")
        Cot("Lớp", 0.9, TextAlignment.MiddleCenter, "Ten_lop")
        Cot("Mã SV", 0.9, TextAlignment.MiddleCenter, "Ma_sv")
        Cot("Họ tên", 1.8, TextAlignment.MiddleLeft, "Ho_ten")
        Cot("Ngày sinh", 0.9, TextAlignment.MiddleCenter, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Cot("Loại học bổng", 1.8, TextAlignment.MiddleLeft, "Ten_kkht")
        Cot("Số tiền", 0.9, TextAlignment.MiddleCenter, "So_tien_hb", "{0:#,##0}")
        Cot("Ghi chú", 1.1, TextAlignment.MiddleLeft, "Ghi_chu")
    End Sub
End Class
