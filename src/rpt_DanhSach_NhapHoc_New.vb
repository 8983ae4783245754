''' <summary>
''' List of the students who enrolled in a year (procedure STU_DanhSach_NhapHoc_New), one line each.
''' </summary>
Public Class rpt_DanhSach_NhapHoc_New
    Private mSTT As Integer = 0

    Public Sub New(ByVal dt As DataTable, ByVal Tieu_de As String)
        InitializeComponent()
        Tieu_de_ten_bo.Text = gTieu_de_ten_bo
        Tieu_de_ten_truong.Text = gTieu_de_ten_truong
        lblTieu_de.Text = Tieu_de
        lblTieu_de1.Text = "Tổng số: " & dt.Rows.Count
        ngay_thang.Text = gTieu_de_noi_ki & ", ngày " & Date.Now.Day & " tháng " & Date.Now.Month & " năm " & Date.Now.Year
        Tieu_de_chuc_danh.Text = gTieu_de_chuc_danh2
        Tieu_de_nguoi_ky.Text = gTieu_de_nguoi_ki2
        Me.DataSource = dt
        Binding()
    End Sub

    Sub Binding()
        cMa_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        cHo_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        cNgay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        cGioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        cTen_he.DataBindings.Add("Text", DataSource, "Ten_he")
        cChuyen_nganh.DataBindings.Add("Text", DataSource, "Chuyen_nganh")
        cTen_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        cDia_chi_tt.DataBindings.Add("Text", DataSource, "Dia_chi_tt")
    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        mSTT += 1
        cSTT.Text = mSTT.ToString
    End Sub
End Class
