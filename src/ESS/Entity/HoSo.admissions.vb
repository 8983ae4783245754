Namespace Global.ESS.Entity.Entity
    ''' <summary>
    ''' Applicant record (STU_HoSoSinhVien) as the admission entry form fills it.
    ''' </summary>
    Partial Public Class HoSo
        Public Property Ho_ten As String = ""
        Public Property Ma_ho_so As String = ""
        Public Property Ma_sv As String = ""
        Public Property Nam_nhap_hoc As String = ""
        Public Property CMND As String = ""
        Public Property Noi_cap As String = ""
        Public Property Ngay_cap As Date
        Public Property Ngay_sinh As Date
        Public Property Ngay_vao_doan As Date
        Public Property Ngay_vao_dang As Date
        Public Property Ngay_dang_ky As Date
        Public Property ID_tinh_ns As Integer
        Public Property ID_huyen_ns As Integer
        Public Property Xa_phuong_ns As String = ""
        Public Property Dia_chi_ns As String = ""
        Public Property ID_tinh_tt As Integer
        Public Property ID_huyen_tt As Integer
        Public Property Xa_phuong_tt As String = ""
        Public Property Dia_chi_tt As String = ""
        Public Property Dia_chi_bao_tin As String = ""
        Public Property Dien_thoai_NR As String = ""
        Public Property Dienthoai_canhan As String = ""
        Public Property Dienthoai_canhan_cha As String = ""
        Public Property Email As String = ""
        Public Property ID_he As Integer
        Public Property Nganh_tuyen_sinh As Integer
        Public Property Nganh_tuyen_sinh_NV2 As Integer
        Public Property ID_Chuyen_nganh As Integer
        Public Property Ten_truong_THPT As String = ""
        Public Property Dia_chi_THPT As String = ""
        Public Property Nguon_du_lieu As Integer
        Public Property Ho_ten_cha As String = ""
        Public Property Nghe_nghiep_cha As String = ""
        Public Property Ho_ten_me As String = ""
        Public Property Nghe_nghiep_me As String = ""
        Public Property Doi_tuong_TS As Integer
        Public Property Nguoi_gioi_thieu As String = ""
        Public Property Anh As Byte()
        Public Property ID_doi_tuong_TS As Integer
        Public Property ID_khu_vuc_TS As Integer
        Public Property Diem1 As Double
        Public Property Diem2 As Double
        Public Property Diem3 As Double
        Public Property Diem4 As Double
        Public Property Tong_diem As Double
        Public Property Diem_quy_doi_TN As Double
        Public Property Tong_diem_TN As Double
        Public Property ID_gioi_tinh As Integer
        Public Property ID_dan_toc As Integer
        Public Property UserName_tiep_nhan As String = ""
        Public Property Ghi_chu As String = ""
        Public Property Da_nhap_truong As Boolean
        Public Property Dang_ky_hoc As Boolean
        Public Property Giay_chung_nhan As Boolean
        Public Property Dang_ki_hoc_toi As Boolean
        Public Property Co_so As Boolean
        Public Property Ton_giao As String = ""
        Public Property Nam_tot_nghiep As String = ""
    End Class
End Namespace
