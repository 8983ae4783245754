Namespace Global.ESS.Entity.Entity
    ''' <summary>One class (STU_Lop).</summary>
    Public Class Lop
        Public Property ID_lop As Integer
        Public Property ID_he As Integer
        Public Property ID_khoa As Integer
        Public Property Khoa_hoc As Integer
        Public Property ID_nganh As Integer
        Public Property ID_chuyen_nganh As Integer
        Public Property Nien_khoa As String = ""
        Public Property Ten_lop As String = ""
        Public Property So_sv As Integer
        Public Property Tinh_chat As Integer
        Public Property Lop_chuyen_nganh As Integer
        Public Property Lop_hanh_chinh As Integer
        Public Property Ho_ten_gv As String = ""
        Public Property Dien_thoai As String = ""
        Public Property Email As String = ""
        Public Property Dienthoai_khoa As String = ""
        Public Property Tu_thang As String = ""
        Public Property Den_thang As String = ""
    End Class
End Namespace
