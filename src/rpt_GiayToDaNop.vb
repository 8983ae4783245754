''' <summary>
''' Fills the report's header labels from global title and signer values, writes today's date after
''' the signing place, and copies Ten_he, Khoa_hoc, Chuyen_nganh and Ten_lop from the first table
''' row into labels.
''' </summary>
Public Class rpt_GiayToDaNop

    Public Sub New(ByVal dt As DataTable)
        ' This call is required by the designer.
        InitializeComponent()
        Tieu_de_ten_bo.Text = gTieu_de_ten_bo
        Tieu_de_ten_truong.Text = gTieu_de_ten_truong
        Tieu_de_chuc_danh2.Text = gTieu_de_chuc_danh2
        Tieu_de_chuc_danh4.Text = gTieu_de_chuc_danh4
        Tieu_de_nguoi_ky2.Text = gTieu_de_nguoi_ki2
        Tieu_de_nguoi_ky4.Text = gTieu_de_nguoi_ki4

        ' Date parts are not zero-padded, so 5 March gives "ngày 5 tháng 3".
        ngay_thang_.Text = gTieu_de_noi_ki & ", ngày " & Date.Now.Day.ToString & " tháng " & Date.Now.Month.ToString & " năm " & Date.Now.Year
        ' Only row 0 is read, so an empty table throws here and later rows are ignored.
        id_he.Text = dt.Rows(0).Item("Ten_he").ToString
        khoa_hoc.Text = dt.Rows(0).Item("Khoa_hoc").ToString
        Nghe_.Text = dt.Rows(0).Item("Chuyen_nganh").ToString
        Lop_.Text = dt.Rows(0).Item("Ten_lop").ToString

    End Sub

    Public Sub Binding()

    End Sub
End Class
