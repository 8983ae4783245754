<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_ThongKeHTRenLuyen
    Inherits frmESS_BangLuoi

    Private Sub InitializeComponent()
        BoCuc("THỐNG KÊ KẾT QUẢ RÈN LUYỆN", False, True)
        grdDanhSach.ReadOnly = True
        Cot("Ten_nganh", "Ngành", 220)
        Cot("TongSV_Nganh", "Tổng SV", 70)
        Cot("TongSV_XS", "Xuất sắc", 70)
        Cot("TongSV_Gioi", "Tốt", 70)
        Cot("TongSV_Kha", "Khá", 70)
        Cot("TongSV_TBK", "TB khá", 70)
        Cot("TongSV_TB", "Trung bình", 70)
        Cot("TongSV_Yeu", "Yếu", 70)
        Cot("TongSV_Kem", "Kém", 70)
        cmdPrint = Nut("cmdPrint", "In", 100)
        cmdTongHop = Nut("cmdTongHop", "Thống kê", 100)
    End Sub

    Friend WithEvents cmdTongHop As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPrint As DevExpress.XtraEditors.SimpleButton
End Class
