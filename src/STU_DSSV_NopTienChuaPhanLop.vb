''' <summary>
''' List of the students who paid the enrolment fees but have no class yet
''' (frmDSSVNopTienChuaPhanLopTheoNam).
''' </summary>
Public Class STU_DSSV_NopTienChuaPhanLop
    Private mSTT As Integer = 0

    Public Sub New(ByVal dv As DataView)
        InitializeComponent()
        Tieu_de_ten_bo.Text = gTieu_de_ten_bo
        Tieu_de_ten_truong.Text = gTieu_de_ten_truong
        lblTieu_de.Text = "DANH SÁCH SINH VIÊN ĐÃ NỘP TIỀN CHƯA PHÂN LỚP"
        lblTieu_de1.Text = "Tổng số: " & dv.Count
        ngay_thang.Text = gTieu_de_noi_ki & ", ngày " & Date.Now.Day & " tháng " & Date.Now.Month & " năm " & Date.Now.Year
        Tieu_de_chuc_danh.Text = gTieu_de_chuc_danh2
        Tieu_de_nguoi_ky.Text = gTieu_de_nguoi_ki2
        Me.DataSource = dv
        Binding()
    End Sub

    Sub Binding()
        cMa_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        cHo_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        cNgay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        cGioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        cNganh_tuyen_sinh.DataBindings.Add("Text", DataSource, "Nganh_tuyen_sinh")
    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        mSTT += 1
        cSTT.Text = mSTT.ToString
    End Sub
End Class
