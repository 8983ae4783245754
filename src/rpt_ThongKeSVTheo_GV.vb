Public Class rpt_ThongKeSVTheo_GV
    Dim i As Integer = 0

    ''' <summary>Applicants with the teacher who referred them.</summary>
    Public Sub New(ByVal dv As DataView, ByVal Tieu_de2 As String)
        InitializeComponent()
        Me.Tieu_de_ten_truong.Text = gTieu_de_ten_truong.ToUpper
        Me.Tieu_de_bao_cao.Text = "DANH SÁCH HỌC SINH THEO NGƯỜI GIỚI THIỆU"
        Me.Tieu_de_phu.Text = Tieu_de2
        Me.Tieu_de_noi_ky.Text = gTieu_de_noi_ki & ", ngày " & Date.Now.Day.ToString & " tháng " & Date.Now.Month.ToString & " năm " & Date.Now.Year
        Me.Tong_so.Text = "Tổng số: " & dv.Count
        ' Bindings take Me.DataSource as it is now, so it is set first.
        Me.DataSource = dv
        Binding()
    End Sub

    Private Sub Binding()
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Dan_toc.DataBindings.Add("Text", Me.DataSource, "Dan_toc")
        Nguoi_gioi_thieu.DataBindings.Add("Text", Me.DataSource, "Nguoi_gioi_thieu")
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
