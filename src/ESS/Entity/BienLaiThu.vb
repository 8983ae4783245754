Namespace Global.ESS.Entity.Entity
    ''' <summary>
    ''' Receipt header (STU_BienLaiThu).
    ''' </summary>
    Partial Public Class BienLaiThu
        Public Property ID_bien_lai As Integer
        Public Property ID_sv As Integer
        Public Property Hoc_ky As Integer
        Public Property Nam_hoc As String = ""
        Public Property Dot_thu As Integer
        Public Property Lan_thu As Integer
        Public Property Ngay_thu As Date
        Public Property Noi_dung As String = ""
        Public Property So_tien As Integer
        Public Property Nguoi_thu As String = ""
        Public Property Ngoai_te As String = ""
        Public Property Thu_chi As Boolean
    End Class

    ''' <summary>
    ''' Receipt line: one fee type of a receipt (STU_BienLaiThuChiTiet).
    ''' </summary>
    Partial Public Class BienLaiThuChiTiet
        Public Property ID_bien_lai As Integer
        Public Property ID_thu_chi As Integer
        Public Property So_tien As Integer
    End Class
End Namespace
