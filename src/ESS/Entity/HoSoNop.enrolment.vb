Namespace Global.ESS.Entity.Entity
    ''' <summary>
    ''' A document handed in by a student (a row of STU_HoSoNop).
    ''' </summary>
    Partial Public Class HoSoNop
        Public Property ID_sv As Integer
        Public Property ID_giay_to As Integer
        Public Property Ten_giay_to As String = ""
        Public Property Ban_chinh As Boolean
        Public Property Ban_sao As Boolean
        Public Property Ghi_chu_nop As String = ""
        Public Property Da_tra As Boolean
        Public Property Ngay_tra As Date
        Public Property Ghi_chu_tra As String = ""
    End Class
End Namespace
