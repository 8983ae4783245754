<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmESS_QuyHocBongList
    Inherits frmESS_BangLuoi

    Private Sub InitializeComponent()
        BoCuc("QUỸ HỌC BỔNG", False, True)
        grdDanhSach.ReadOnly = True
        grdDanhSach.Height = 300
        Cot("ID_hb", "Mã quỹ", 55)
        Cot("Loai_quy", "Loại quỹ", 150)
        Cot("Ten_nganh", "Ngành", 140)
        Cot("Tu_khoa", "Khóa", 50)
        Cot("Sotien_ngansach", "Ngân sách", 100, "#,##0")
        Cot("So_tien_xuat_sac", "Xuất sắc/tháng", 95, "#,##0")
        Cot("So_tien_gioi", "Giỏi/tháng", 90, "#,##0")
        Cot("So_tien_kha", "Khá/tháng", 90, "#,##0")
        Cot("Ten_lops", "Các lớp", 160)
        Dong(350)
        cmbID_quy = Them(Of ComboBox)("Loại quỹ:", 80, "cmbID_quy", 220)
        cmbID_nganh = Them(Of ComboBox)("Ngành:", 60, "cmbID_nganh", 220)
        txtTu_khoa = Them(Of TextBox)("Khóa:", 45, "txtTu_khoa", 60)
        Dong(380)
        txtSotien_ngansach = Them(Of TextBox)("Ngân sách:", 80, "txtSotien_ngansach", 120)
        txtSo_tien_xuat_sac = Them(Of TextBox)("Xuất sắc/tháng:", 95, "txtSo_tien_xuat_sac", 100)
        txtSo_tien_gioi = Them(Of TextBox)("Giỏi/tháng:", 70, "txtSo_tien_gioi", 100)
        txtSo_tien_kha = Them(Of TextBox)("Khá/tháng:", 70, "txtSo_tien_kha", 100)
        Dong(410)
        clbLop = Them(Of CheckedListBox)("Các lớp:", 80, "clbLop", 700)
        clbLop.Height = 140
        clbLop.CheckOnClick = True
        clbLop.MultiColumn = True
        clbLop.ColumnWidth = 140
        cmdDelete = Nut("cmdDelete", "Xóa", 100)
        cmdSave = Nut("cmdSave", "Lưu", 100)
        cmdAdd = Nut("cmdAdd", "Thêm mới", 100)
        ErrorProvider1 = New System.Windows.Forms.ErrorProvider()
    End Sub

    Friend WithEvents cmbID_quy, cmbID_nganh As System.Windows.Forms.ComboBox
    Friend WithEvents txtTu_khoa, txtSotien_ngansach, txtSo_tien_xuat_sac, txtSo_tien_gioi, txtSo_tien_kha As System.Windows.Forms.TextBox
    Friend WithEvents clbLop As System.Windows.Forms.CheckedListBox
    Friend WithEvents cmdAdd, cmdSave, cmdDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
