<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_DiemRenLuyenNam
    Inherits frmESS_BangLuoi

    Private Sub InitializeComponent()
        BoCuc("TỔNG HỢP ĐIỂM RÈN LUYỆN NĂM HỌC", True, False)
        SoSV()
        Cot("Ma_sv", "Mã SV", 90)
        Cot("Ho_ten", "Họ tên", 170)
        Cot("Ngay_sinh", "Ngày sinh", 85, "dd/MM/yyyy")
        Cot("Ten_lop", "Lớp", 90)
        Cot("Diem_HK1", "Học kỳ 1", 65)
        Cot("Diem_HK2", "Học kỳ 2", 65)
        Cot("Tong_diem", "Cả năm", 65)
        Cot("Xep_loai", "Xếp loại", 100)
        CotChon("Chon", "Chọn", 45, True)
        cmdPrintThu = Nut("cmdPrintThu", "In thư gia đình", 120)
        cmdPrint = Nut("cmdPrint", "In % theo kỳ", 110)
        cmdTongHop = Nut("cmdTongHop", "Tổng hợp", 100)
    End Sub

    Friend WithEvents cmdTongHop As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPrintThu As DevExpress.XtraEditors.SimpleButton
End Class
