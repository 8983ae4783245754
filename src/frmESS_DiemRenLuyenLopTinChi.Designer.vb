<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_DiemRenLuyenLopTinChi
    Inherits frmESS_BangLuoi

    Private Sub InitializeComponent()
        BoCuc("NHẬP ĐIỂM RÈN LUYỆN LỚP TÍN CHỈ", False, True)
        cmbLop_tc = Them(Of ComboBox)("Lớp tín chỉ:", 75, "cmbLop_tc", 300)
        SoSV()
        Cot("Ma_sv", "Mã SV", 90)
        Cot("Ho_ten", "Họ tên", 180)
        Cot("Ngay_sinh", "Ngày sinh", 85, "dd/MM/yyyy")
        Cot("Ten_lop", "Lớp", 90)
        Cot("Diem", "Điểm RL", 70, "", True)
        Cot("Xep_loai", "Xếp loại", 110)
        cmdSave = Nut("cmdSave", "Lưu", 100)
    End Sub

    Friend WithEvents cmbLop_tc As System.Windows.Forms.ComboBox
    Friend WithEvents cmdSave As DevExpress.XtraEditors.SimpleButton
End Class
