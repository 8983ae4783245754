''' <summary>
''' The documents of one student and which of them were given back (frmESS_GiayToTra). The
''' student's name, birth date and class are read from the first row.
''' </summary>
Public Class rpt_GiayToTra
    Private mSTT As Integer = 0

    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        Tieu_de_ten_bo.Text = gTieu_de_ten_bo
        Tieu_de_ten_truong.Text = gTieu_de_ten_truong
        lblTieu_de.Text = "DANH SÁCH GIẤY TỜ TRẢ SINH VIÊN"
        lblTieu_de1.Text = "Họ và tên: " & dt.Rows(0)("Ho_ten").ToString & "     Ngày sinh: " & dt.Rows(0)("Ngay_sinh").ToString
        lblTieu_de2.Text = "Lớp: " & dt.Rows(0)("Ten_lop").ToString
        ngay_thang.Text = gTieu_de_noi_ki & ", ngày " & Date.Now.Day & " tháng " & Date.Now.Month & " năm " & Date.Now.Year
        Tieu_de_chuc_danh.Text = gTieu_de_chuc_danh2
        Tieu_de_nguoi_ky.Text = gTieu_de_nguoi_ki2
        Me.DataSource = dt
        Binding()
    End Sub

    Sub Binding()
        cTen_giay_to.DataBindings.Add("Text", DataSource, "Ten_giay_to")
        cDa_tra1.DataBindings.Add("Text", DataSource, "Da_tra1")
        cNgay_tra.DataBindings.Add("Text", DataSource, "Ngay_tra", "{0:dd/MM/yyyy}")
        cGhi_chu_tra.DataBindings.Add("Text", DataSource, "Ghi_chu_tra")
    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        mSTT += 1
        cSTT.Text = mSTT.ToString
    End Sub
End Class
