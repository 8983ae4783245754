Public Class rpt_GiayBaoNhapHoc_SELBETOR
    ''' <summary>A blank admission notice of a level (title) and course length, filled in by hand.</summary>
    Public Sub New(ByVal Tieu_de As String, ByVal Thoi_gian_dao_tao As String)
        InitializeComponent()
        Me.Tieu_de_ten_bo.Text = gTieu_de_ten_bo.ToUpper
        Me.Tieu_de_ten_truong.Text = gTieu_de_ten_truong.ToUpper
        Me.He_dao_tao.Text = Tieu_de
        Me.Thoi_gian.Text = Thoi_gian_dao_tao
        Me.Tieu_de_noi_ky.Text = gTieu_de_noi_ki & ", ngày ...... tháng ...... năm " & Date.Now.Year
    End Sub
End Class
