''' <summary>
''' Builds a report from a caller-supplied DataTable: the constructor fills header and signer labels
''' from global values plus the passed term text, then binds each detail control's Text to a column
''' of that table.
''' </summary>
Public Class rptHocBong_HY

    Public Sub New(ByVal dt As DataTable, Hoc_ky_nam_hoc As String)
        Me.InitializeComponent()

        ' Set the data source before the bindings below, since each one reads Me.DataSource.
        Me.DataSource = dt

        Me.Tieu_de_ten_bo.Text = gTieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = gTieu_de_ten_truong

        Me.Tieu_de_chuc_danh_1.Text = gTieu_de_chuc_danh1
        Me.Tieu_de_chuc_danh_4.Text = gTieu_de_chuc_danh4

        Me.Tieu_de_nguoi_ky_1.Text = gTieu_de_nguoi_ki1
        Me.Tieu_de_nguoi_ky_2.Text = gTieu_de_nguoi_ki4
        Me.Hoc_ky_nam_hoc.Text = Hoc_ky_nam_hoc

        'Chọn các cột muốn hiển thị trên lưới
        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        ' Shows dates as day/month/year, e.g. 5 March 2001 becomes 05/03/2001.
        Me.Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Me.Xep_loai_HB.DataBindings.Add("Text", Me.DataSource, "Xep_loai_HB")
        Me.Xep_loai_HT.DataBindings.Add("Text", Me.DataSource, "Xep_loai_HT")
        Me.Xep_loai_RL.DataBindings.Add("Text", Me.DataSource, "Xep_loai_RL")
        ' Groups thousands, e.g. 1500000 shows as 1,500,000; a zero amount shows blank.
        Me.So_tien.DataBindings.Add("Text", Me.DataSource, "So_tien", "{0:###,###}")
        ' Binds the same So_tien column with no format string.
        Me.Tong_tien.DataBindings.Add("Text", Me.DataSource, "So_tien")
        Me.Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        Me.Ten_he.DataBindings.Add("Text", Me.DataSource, "Ten_he")


    End Sub

End Class
