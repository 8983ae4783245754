Public Class STU_DiemRenLuyenKy

    Public Sub New(ByVal dv As DataView, ByVal Hoc_ky As String, ByVal Nam_hoc As String)
        InitializeComponent()
        Me.DataSource = dv
        Tieu_de_phu.Text = "Học kỳ " & Hoc_ky & " - Năm học " & Nam_hoc
        Tieu_de_ten_bo.Text = gTieu_de_ten_bo
        Tieu_de_ten_truong.Text = gTieu_de_ten_truong
        Tieu_de_noi_ky.Text = gTieu_de_noi_ki & ", ngày " & Date.Now.ToString("dd") & " tháng " & Date.Now.ToString("MM") & " năm " & Date.Now.Year
        Tieu_de_chuc_danh1.Text = gTieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = gTieu_de_nguoi_ki1
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Tong_diem.DataBindings.Add("Text", Me.DataSource, "Tong_diem")
        Diem_quy_doi.DataBindings.Add("Text", Me.DataSource, "Diem_quy_doi")
        Xep_loai.DataBindings.Add("Text", Me.DataSource, "Xep_loai")
    End Sub
End Class
