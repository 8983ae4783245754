<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_LapDanhSachTroCapHocBong
    Inherits frmESS_BangLuoi

    Private Sub InitializeComponent()
        BoCuc("LẬP DANH SÁCH TRỢ CẤP HỌC BỔNG", True, True)
        SoSV()
        CotChon("Chon", "Chọn", 45, True)
        Cot("Ma_sv", "Mã SV", 90)
        Cot("Ho_ten", "Họ tên", 180)
        Cot("Ngay_sinh", "Ngày sinh", 85, "dd/MM/yyyy")
        Cot("Ten_lop", "Lớp", 90)
        Cot("Ten_dt_hb", "Đối tượng", 200)
        CotChon("Da_lap", "Trong danh sách", 80, False)
        cmdGanSoTien = Nut("cmdGanSoTien", "Gán số tiền", 90)
        cmdDelete = Nut("cmdDelete", "Xóa khỏi DS", 100)
        cmdSave = Nut("cmdSave", "Thêm vào DS", 110)
    End Sub

    Friend WithEvents cmdSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdGanSoTien As DevExpress.XtraEditors.SimpleButton
End Class
