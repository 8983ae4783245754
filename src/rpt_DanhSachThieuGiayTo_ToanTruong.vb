''' <summary>
''' School-wide list of the students of a level and intake year who still miss some of the chosen
''' documents (frmESS_TongHopGiayTo).
''' </summary>
Public Class rpt_DanhSachThieuGiayTo_ToanTruong
    Private mSTT As Integer = 0

    ''' <param name="Ten_giay_to">The chosen documents as ",name1,name2".</param>
    Public Sub New(ByVal dv As DataView, ByVal Ten_giay_to As String, ByVal Ten_he As String, ByVal Nam As String)
        InitializeComponent()
        Tieu_de_ten_bo.Text = gTieu_de_ten_bo
        Tieu_de_ten_truong.Text = gTieu_de_ten_truong
        lblTieu_de.Text = "DANH SÁCH SINH VIÊN CÒN THIẾU GIẤY TỜ"
        lblTieu_de1.Text = "Hệ: " & Ten_he & " - Năm nhập học: " & Nam
        lblTieu_de2.Text = "Giấy tờ: " & Ten_giay_to.TrimStart(","c).Replace(",", ", ")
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
        cTen_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        cGiay_to_thieu.DataBindings.Add("Text", DataSource, "Giay_to_thieu")
    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        mSTT += 1
        cSTT.Text = mSTT.ToString
    End Sub
End Class
