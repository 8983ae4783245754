Namespace Global.ESS.Entity.Entity
    ''' <summary>One dorm (nội trú) or off-campus (ngoại trú) period of a student (STU_NoiNgoaiTru).</summary>
    Public Class NoiNgoaiTru
        Public Property ID_sv As Integer
        Public Property Ma_sv As String = ""
        Public Property Ho_ten As String = ""
        Public Property Ngay_sinh As Date
        Public Property ID_phong_ktx As Integer
        Public Property Tu_ngay As Date
        ''' <summary>"" = the period is still open.</summary>
        Public Property Den_ngay As String = ""
        Public Property Ghi_chu As String = ""
        Public Property Dia_chi As String = ""
        Public Property Ten_chu_ho As String = ""
        Public Property Dien_thoai As String = ""
        ''' <summary>1 = dorm, 0 = off-campus.</summary>
        Public Property Trang_thai As Integer
        Public Property ID_phuong As Integer
    End Class
End Namespace
