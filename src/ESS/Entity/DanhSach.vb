Namespace Global.ESS.Entity.Entity
    ''' <summary>
    ''' Membership of a student in a class (a row of STU_DanhSach).
    ''' </summary>
    Partial Public Class DanhSach
        Public Property ID_sv As Integer
        Public Property ID_lop As Integer
        Public Property Mat_khau As String = ""
        Public Property Active As Boolean
        Public Property Da_tot_nghiep As Boolean
        Public Property Ngoai_ngan_sach As Boolean
    End Class
End Namespace
