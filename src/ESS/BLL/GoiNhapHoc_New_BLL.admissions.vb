Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>Lists of the admission-notice screen and of the contact-list screen.</summary>
    Partial Public Class GoiNhapHoc_New_BLL

        Private Const SELECT_LIEN_HE As String =
            "SELECT hs.ID_sv, hs.SBD, hs.Ma_ho_so, hs.Ho_ten, hs.Ngay_sinh, g.Gioi_tinh, cn.Chuyen_nganh AS Nganh_tuyen_sinh, t.Ten_tinh," &
            " hs.Dia_chi_tt, hs.Dia_chi_bao_tin, hs.Dienthoai_canhan, {0} AS Ten_truong_THCS" &
            " FROM STU_HoSoSinhVien hs" &
            " LEFT JOIN STU_GioiTinh g ON g.ID_gioi_tinh = hs.ID_gioi_tinh" &
            " LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = hs.Nganh_tuyen_sinh" &
            " LEFT JOIN STU_Tinh t ON t.ID_tinh = hs.ID_tinh_tt" &
            " WHERE hs.Nam_nhap_hoc = @p0"

        ''' <summary>Applicants of the year with name, address and phone.</summary>
        Public Function Load_DanhSach_TuyChonIn_SDT(ByVal Nam As String) As DataTable
            Return UDB.SelectTableP(String.Format(SELECT_LIEN_HE, "''"), Nam)
        End Function

        ''' <summary>Applicants of the year who gave an e-mail address (in Ten_truong_THCS).</summary>
        Public Function Load_DanhSach_TuyChonIn_Email(ByVal Nam As String) As DataTable
            Return UDB.SelectTableP(String.Format(SELECT_LIEN_HE, "hs.Email") & " AND IFNULL(hs.Email, '') <> ''", Nam)
        End Function

        ''' <summary>Applicants of the year who gave a Facebook address (in Ten_truong_THCS).</summary>
        Public Function Load_DanhSach_TuyChonIn_Facebook(ByVal Nam As String) As DataTable
            Return UDB.SelectTableP(String.Format(SELECT_LIEN_HE, "hs.Facebook") & " AND IFNULL(hs.Facebook, '') <> ''", Nam)
        End Function

        ''' <summary>
        ''' Admitted applicants of the year and level, with what the notice screen shows and prints
        ''' (Ngay_thang_nam is today's date line of the call letter).
        ''' </summary>
        Public Function Load_DanhSach_InGiayBao(ByVal Nam As String, ByVal ID_he As Integer) As DataTable
            Return UDB.SelectTableP("SELECT hs.ID_sv, hs.Da_nhap_truong, hs.Ma_ho_so, hs.Ho_ten, g.Gioi_tinh, hs.Ngay_sinh, hs.Dia_chi_tt AS Dia_chi, hs.Dia_chi_tt," &
                " cn.Chuyen_nganh, hs.Dienthoai_canhan, hs.Dia_chi_bao_tin, h.Ten_he, hs.UserName_tiep_nhan, hs.Ghi_chu, k.Ten_khoa," &
                " t.Ten_tinh AS Tinh_tt, hu.Ten_huyen, tn.Ten_tinh AS Tinh_ns, hs.Tong_diem_TN, hs.Diem_quy_doi_TN, hs.Tong_diem," &
                " hs.Ho_ten_cha, hs.Dienthoai_canhan_cha, hs.Dien_thoai_NR, hs.ID_he, hs.ID_doi_tuong_TS, hs.Nganh_tuyen_sinh," &
                " hs.ID_khu_vuc_TS AS ID_kv, hs.Doi_tuong_TS, hs.So_qd," &
                " CONCAT('Ngày ', DAY(CURDATE()), ' tháng ', MONTH(CURDATE()), ' năm ', YEAR(CURDATE())) AS Ngay_thang_nam" &
                " FROM STU_HoSoSinhVien hs" &
                " LEFT JOIN STU_GioiTinh g ON g.ID_gioi_tinh = hs.ID_gioi_tinh" &
                " LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = hs.Nganh_tuyen_sinh" &
                " LEFT JOIN STU_He h ON h.ID_he = hs.ID_he" &
                " LEFT JOIN STU_Khoa k ON k.ID_khoa = hs.ID_chuyen_nganh" &
                " LEFT JOIN STU_Tinh t ON t.ID_tinh = hs.ID_tinh_tt" &
                " LEFT JOIN STU_HUYEN hu ON hu.ID_huyen = hs.ID_huyen_tt" &
                " LEFT JOIN STU_Tinh tn ON tn.ID_tinh = hs.ID_tinh_ns" &
                " WHERE hs.Nam_nhap_hoc = @p0 AND hs.ID_he = @p1 AND hs.Trung_tuyen = 1 ORDER BY hs.Ma_ho_so", Nam, ID_he)
        End Function

        ''' <summary>Deletes the student with the documents and class places recorded for it.</summary>
        Public Sub DeleteSinhVienDangKyHoc(ByVal ID_sv As String)
            UDB.ExecuteP("DELETE FROM STU_HoSoNop WHERE ID_sv = @p0", ID_sv)
            UDB.ExecuteP("DELETE FROM STU_DanhSach WHERE ID_sv = @p0", ID_sv)
            UDB.ExecuteP("DELETE FROM STU_HoSoSinhVien WHERE ID_sv = @p0", ID_sv)
        End Sub

        Private Const SELECT_NHAP_HOC As String =
            "SELECT hs.ID_sv, hs.Ma_ho_so, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, g.Gioi_tinh, hs.Dia_chi_tt, cn.Chuyen_nganh, h.Ten_he, hs.Lop," &
            " hs.ID_huyen_tt, hu.Ten_huyen, t.Ten_tinh" &
            " FROM STU_HoSoSinhVien hs" &
            " LEFT JOIN STU_GioiTinh g ON g.ID_gioi_tinh = hs.ID_gioi_tinh" &
            " LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = hs.Nganh_tuyen_sinh" &
            " LEFT JOIN STU_He h ON h.ID_he = hs.ID_he" &
            " LEFT JOIN STU_HUYEN hu ON hu.ID_huyen = hs.ID_huyen_tt" &
            " LEFT JOIN STU_Tinh t ON t.ID_tinh = hs.ID_tinh_tt" &
            " WHERE hs.Nam_nhap_hoc = @p0 AND hs.Da_nhap_truong = 1"

        ''' <summary>Students of the year who enrolled, from the province.</summary>
        Public Function Load_DanhSach_NhapHoc_NoiTinh(ByVal Nam As String) As DataTable
            Return UDB.SelectTableP(SELECT_NHAP_HOC & " AND IFNULL(hs.SV_ngoai_tinh, 0) = 0 ORDER BY cn.Chuyen_nganh, hs.Ho_ten", Nam)
        End Function

        ''' <summary>Students of the year who enrolled, from other provinces.</summary>
        Public Function Load_DanhSach_NhapHoc_NgoaiTinh(ByVal Nam As String) As DataTable
            Return UDB.SelectTableP(SELECT_NHAP_HOC & " AND hs.SV_ngoai_tinh = 1 ORDER BY cn.Chuyen_nganh, hs.Ho_ten", Nam)
        End Function

        ''' <summary>Students of the year who enrolled, with their home district and province.</summary>
        Public Function Load_DanhSach_TongHop(ByVal Nam As String) As DataTable
            Return UDB.SelectTableP(SELECT_NHAP_HOC & " ORDER BY t.Ten_tinh, hu.Ten_huyen", Nam)
        End Function
    End Class
End Namespace
