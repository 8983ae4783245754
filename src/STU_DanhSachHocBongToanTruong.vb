Public Class STU_DanhSachHocBongToanTruong

    Public Sub New(ByVal dv As DataView, ByVal tieuDe As String)
        InitializeComponent()
        Me.DataSource = dv
        Tieu_de_phu.Text = tieuDe
        Tieu_de_ten_bo.Text = gTieu_de_ten_bo
        Tieu_de_ten_truong.Text = gTieu_de_ten_truong
        Tieu_de_noi_ky.Text = gTieu_de_noi_ki & ", ngày " & Date.Now.ToString("dd") & " tháng " & Date.Now.ToString("MM") & " năm " & Date.Now.Year
        Tieu_de_chuc_danh1.Text = gTieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = gTieu_de_nguoi_ki1
        Ten_khoa.DataBindings.Add("Text", Me.DataSource, "Ten_khoa")
        Khoa_hoc.DataBindings.Add("Text", Me.DataSource, "Khoa_hoc")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_kkht.DataBindings.Add("Text", Me.DataSource, "Ten_kkht")
        So_tien_hb.DataBindings.Add("Text", Me.DataSource, "So_tien_hb", "{0:#,##0}")
        Ghi_chu.DataBindings.Add("Text", Me.DataSource, "Ghi_chu")
    End Sub
End Class
