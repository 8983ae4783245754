''' <summary>
''' Report whose constructor fills header and signature labels from shared global titles, stamps the
''' current date and the given major, then binds four detail fields to columns of the supplied data
''' view.
''' </summary>
Public Class rptDoiTuongChinhSach

    Sub New(Optional ByVal dvMain As DataView = Nothing, Optional ByVal Chuyen_nganh As String = "")
        InitializeComponent()
        ' Day and month come unpadded from the clock at construction; for example, 5 March gives
        ' "ngày 5 tháng 3".
        Me.Tieu_de_noi_ky.Text = gTieu_de_noi_ki & ", ngày " & Date.Now.Day.ToString & " tháng " & Date.Now.Month.ToString & " năm " & Date.Now.Year
        Me.Tieu_de_chuc_danh1.Text = gTieu_de_chuc_danh1
        Me.Tieu_de_chuc_danh2.Text = gTieu_de_chuc_danh2
        Me.Tieu_de_chuc_danh4.Text = gTieu_de_chuc_danh4
        Me.Tieu_de_nguoi_ky1.Text = gTieu_de_nguoi_ki1
        Me.Tieu_de_nguoi_ky2.Text = gTieu_de_nguoi_ki2
        Me.Tieu_de_nguoi_ky4.Text = gTieu_de_nguoi_ki4
        Me.label1.Text = gTieu_de_ten_bo.ToUpper
        Me.label2.Text = gTieu_de_ten_truong.ToUpper
        Me.label6.Text = "CHUYÊN NGHÀNH " & Chuyen_nganh.ToUpper
        Me.DataSource = dvMain
        ' DataSource must be assigned first, because Binding reads Me.DataSource for every field.
        Binding()
    End Sub

    Private Sub Binding()
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        ID_Doi_tuong_TS.DataBindings.Add("Text", Me.DataSource, "Ten_dt")
        ' The format string shows dates as day/month/year; for example, 5 March 2001 shows as
        ' 05/03/2001.
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
    End Sub


End Class
