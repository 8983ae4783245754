Public Class rpt_DonXinHocGDTX
    Dim i As Integer = 0

    ''' <summary>One application form (GDTX) per applicant row, each on its own page.</summary>
    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        Me.Kinh_gui.Text = "Kính gửi: Hiệu trưởng " & gTieu_de_ten_truong
        Me.Tieu_de_noi_ky.Text = gTieu_de_noi_ki & ", ngày " & Date.Now.Day.ToString & " tháng " & Date.Now.Month.ToString & " năm " & Date.Now.Year
        ' Bindings take Me.DataSource as it is now, so it is set first.
        Me.DataSource = dt
        Binding()
    End Sub

    Private Sub Binding()
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Dan_toc.DataBindings.Add("Text", Me.DataSource, "Dan_toc")
        Dia_chi_tt.DataBindings.Add("Text", Me.DataSource, "Dia_chi_tt")
        Dienthoai_canhan.DataBindings.Add("Text", Me.DataSource, "Dienthoai_canhan")
        Ho_ten_cha.DataBindings.Add("Text", Me.DataSource, "Ho_ten_cha")
        Ho_ten_me.DataBindings.Add("Text", Me.DataSource, "Ho_ten_me")
        Ten_truong_THPT.DataBindings.Add("Text", Me.DataSource, "Ten_truong_THPT")
        Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        Nguoi_lam_don.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
    End Sub

    ' Each form ends with a page break, except the last one.
    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        i = i + 1
        Me.Ngat_trang.Visible = i < CType(Me.DataSource, DataTable).Rows.Count
    End Sub
End Class
