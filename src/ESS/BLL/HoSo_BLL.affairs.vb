Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>Members of the policy-beneficiary and allowance screens.</summary>
    Partial Public Class HoSo_BLL
        ''' <summary>Sets the policy group (STU_DoiTuong) of a student; -1 clears it.</summary>
        Public Sub Update_HoSoDTChinhSanh(ByVal ID_doi_tuong As Integer, ByVal ID_sv As Integer)
            UDB.ExecuteP("UPDATE STU_HoSoSinhVien SET ID_doi_tuong_TS = @p0 WHERE ID_sv = @p1", If(ID_doi_tuong > 0, CObj(ID_doi_tuong), DBNull.Value), ID_sv)
        End Sub

        ''' <summary>Sets the allowance group (STU_DoiTuongHocBong) of a student; -1 clears it.</summary>
        Public Sub Update_HoSoDTTroCap(ByVal ID_dt_hb As Integer, ByVal ID_sv As Integer)
            UDB.ExecuteP("UPDATE STU_HoSoSinhVien SET ID_doi_tuong_TC = @p0 WHERE ID_sv = @p1", If(ID_dt_hb > 0, CObj(ID_dt_hb), DBNull.Value), ID_sv)
        End Sub


        ''' <summary>What the letters to the family and the loan certificate print about the students
        ''' of a comma-separated ID list (rpt_ThuKyLuat, rpt_ThuXoaTenSV, rptGiayVayVon).</summary>
        Public Function ThongTin_SinhVien(ByVal ID_svs As String) As DataTable
            Return UDB.SelectTableP("SELECT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, IFNULL(hs.Dia_chi_tt, '') AS Dia_chi_tt, IFNULL(hs.CMND, '') AS CMND," &
                " hs.Ngay_cap, IFNULL(hs.Noi_cap, '') AS Noi_cap, IF(hs.ID_gioi_tinh = 1, 'Nữ', 'Nam') AS Gioi_tinh," &
                " IFNULL(MAX(l.Ten_lop), '') AS Ten_lop, MAX(l.Khoa_hoc) AS Khoa_hoc, IFNULL(MAX(l.Nien_khoa), '') AS Nien_khoa," &
                " IFNULL(MAX(k.Ten_khoa), '') AS Ten_khoa, IFNULL(MAX(h.Ten_he), '') AS Ten_he, IFNULL(MAX(cn.Chuyen_nganh), '') AS Chuyen_nganh" &
                " FROM STU_HoSoSinhVien hs LEFT JOIN STU_DanhSach ds ON ds.ID_sv = hs.ID_sv LEFT JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " LEFT JOIN STU_Khoa k ON k.ID_khoa = l.ID_khoa LEFT JOIN STU_He h ON h.ID_he = l.ID_he LEFT JOIN STU_ChuyenNganh cn ON cn.ID_chuyen_nganh = l.ID_chuyen_nganh" &
                " WHERE FIND_IN_SET(hs.ID_sv, REPLACE(@p0, ' ', '')) > 0" &
                " GROUP BY hs.ID_sv ORDER BY Ten_lop, hs.Ho_ten", ID_svs)
        End Function
    End Class
End Namespace
