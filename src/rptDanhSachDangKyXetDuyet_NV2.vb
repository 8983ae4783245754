Public Class rptDanhSachDangKyXetDuyet_NV2
    Dim i As Integer = 0

    ''' <summary>List of admitted applicants with their first and second choice.</summary>
    Public Sub New(ByVal dv As DataView, ByVal Tieu_de1 As String, ByVal Tieu_de2 As String)
        InitializeComponent()
        Me.Tieu_de_ten_truong.Text = gTieu_de_ten_truong.ToUpper
        Me.Tieu_de_bao_cao.Text = Tieu_de1
        Me.Tieu_de_phu.Text = Tieu_de2
        Me.Tieu_de_noi_ky.Text = gTieu_de_noi_ki & ", ngày " & Date.Now.Day.ToString & " tháng " & Date.Now.Month.ToString & " năm " & Date.Now.Year
        Me.Tong_so.Text = "Tổng số: " & dv.Count
        ' Bindings take Me.DataSource as it is now, so it is set first.
        Me.DataSource = dv
        Binding()
    End Sub

    Private Sub Binding()
        Ma_ho_so.DataBindings.Add("Text", Me.DataSource, "Ma_ho_so")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Dia_chi_tt.DataBindings.Add("Text", Me.DataSource, "Dia_chi_tt")
        Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        Ten_nganh2.DataBindings.Add("Text", Me.DataSource, "Ten_nganh2")
        Tong_diem.DataBindings.Add("Text", Me.DataSource, "Tong_diem")
    End Sub

    Private Sub ReportHeader_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles ReportHeader.BeforePrint
        i = 0
    End Sub

    ' Numbers the rows from 1.
    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        i = i + 1
        Me.STT.Text = i
    End Sub
End Class
