Namespace Global.ESS.Entity.Entity
    ''' <summary>One student of a scholarship run (STU_DanhSachHocBong); ID_phan_bo is the fund's ID_hb.</summary>
    Public Class DanhSachHocBong
        Public Property ID_sv As Integer
        Public Property ID_phan_bo As Integer
        Public Property ID_xep_loai_hb As Integer
        Public Property ID_xep_loai_HT As Integer
        Public Property ID_xep_loai_RL As Integer
        Public Property TBCHT10 As Double
        Public Property Diem_thuong As Double
        Public Property Tong_so_tin_chi_dk As Integer
        Public Property Tong_diem_rl As Double
        Public Property Dat_hb As Boolean
        Public Property So_tien_hoc_bong As Integer
    End Class

    ''' <summary>A scholarship fund and the classes it is shared among (STU_QuyHocBongPhanBo).</summary>
    Public Class QuyHocBongPhanBo
        Public Property ID_hb As Integer
        Public Property ID_lops As String = ""
    End Class
End Namespace

Namespace Global.ESS.Entity
    ''' <summary>The result of a fund's scholarship run (STU_QuyHocBongKetQua).</summary>
    Public Class QuyHocBongKetQua
        Public Property ID_hb As Integer
        Public Property Sotien_ngansach As Double
        Public Property XuatSac As Integer
        Public Property Gioi As Integer
        Public Property Kha As Integer
        Public Property Tong_chi As Integer
        Public Property GhiChu As String = ""
    End Class

    ''' <summary>A student's scholarship of a term (STU_Hoc_bong).</summary>
    Public Class HocBongSinhVien
        Public Property ID_sv As Integer
        Public Property TBCHT As Double
        Public Property TBC_RL As Double
        Public Property Xep_loai As String = ""
        Public Property Xep_loai_RL As String = ""
        Public Property Hoc_ky As Integer
        Public Property Nam_hoc As String = ""
        Public Property ID_kkht As Integer
    End Class
End Namespace
