Namespace Global.ESS.Entity.Entity
    ''' <summary>One union / social activity of a student (STU_HoatDongXaHoi).</summary>
    Public Class HoatDongXaHoi
        Public Property ID_hd_xh As Integer
        Public Property ID_sv As Integer
        Public Property Ma_sv As String = ""
        Public Property Ho_ten As String = ""
        Public Property Ten_lop As String = ""
        Public Property Ngay_thang As Date
        Public Property Ket_qua As String = ""
        Public Property Diem_thuong As Integer
        Public Property Noi_dung As String = ""
        Public Property Hoc_ky As Integer
        Public Property Nam_hoc As String = ""
    End Class
End Namespace
