Namespace Global.ESS.Entity.Entity
    ''' <summary>
    ''' Enrolment fields of an admitted candidate (a row of STU_HoSoSinhVien).
    ''' </summary>
    Partial Public Class GoiNhapHoc
        Public Property ID_sv As Integer
        Public Property Dang_ky_hoc As Integer
        Public Property SV_ngoai_tinh As Boolean
        Public Property ID_gioi_tinh As Integer
        Public Property SBD As String = ""
        Public Property Ho_ten As String = ""
        Public Property Ngay_sinh As Date
        Public Property Tong_diem As String = ""
        Public Property Khoi_thi As String = ""
        Public Property UserID_tiep_nhan As Integer
        Public Property UserName_tiep_nhan As String = ""
        ''' <summary>ID_chuyen_nganh of the trade; "" when none.</summary>
        Public Property Nganh_tuyen_sinh As String = ""
        Public Property Ngay_nhap_hoc As Date
        Public Property Lop As String = ""
        Public Property Nam_nhap_hoc As Integer
        Public Property Da_nhap_truong As Boolean
        Public Property ID_he As Integer
    End Class
End Namespace
