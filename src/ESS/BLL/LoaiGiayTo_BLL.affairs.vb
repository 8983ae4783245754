Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>Members of the military-service screen (frmESS_NVQS).</summary>
    Partial Public Class LoaiGiayTo_BLL
        ''' <summary>Students of an intake year, faculty and level who handed in the document (STU_HoSoNop).</summary>
        Public Function DanhSachNopChuyenNVQS_ZALNEREL(ByVal ID_giay_to As Integer, ByVal Nam_nhap_hoc As Integer, ByVal ID_khoa As Integer, ByVal ID_he As Integer) As DataTable
            Return UDB.SelectTableP("SELECT DISTINCT n.ID_sv FROM STU_HoSoNop n INNER JOIN STU_DanhSach ds ON ds.ID_sv = n.ID_sv INNER JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " WHERE n.ID_giay_to = @p0 AND l.Khoa_hoc = @p1 AND l.ID_khoa = @p2 AND l.ID_he = @p3", ID_giay_to, Nam_nhap_hoc, ID_khoa, ID_he)
        End Function

        ''' <summary>Students of an intake year, faculty and level with what the military-service list prints.</summary>
        Public Function DanhSachChuyenNVQS_ZALNEREL(ByVal Nam_nhap_hoc As Integer, ByVal ID_khoa As Integer, ByVal ID_he As Integer) As DataTable
            Return UDB.SelectTableP("SELECT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, l.Ten_lop, IFNULL(hs.Dienthoai_canhan, '') AS Dienthoai_canhan," &
                " IFNULL(hs.ID_gioi_tinh, 0) AS ID_gioi_tinh, IFNULL(x.Xa_phuong, IFNULL(hs.Xa_phuong_tt, '')) AS Xa_phuong_tt," &
                " IFNULL(h.Ten_huyen, '') AS Ten_huyen, IFNULL(t.Ten_tinh, '') AS Ten_tinh, IFNULL(hs.Dia_chi_tt, '') AS Dia_chi_tt" &
                " FROM STU_DanhSach ds INNER JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ds.ID_sv INNER JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " LEFT JOIN STU_XAPHUONG x ON x.ID_xa = hs.Xa_phuong_tt LEFT JOIN STU_HUYEN h ON h.ID_huyen = hs.ID_huyen_tt" &
                " LEFT JOIN STU_Tinh t ON t.ID_tinh = hs.ID_tinh_tt" &
                " WHERE l.Khoa_hoc = @p0 AND l.ID_khoa = @p1 AND l.ID_he = @p2 ORDER BY l.Ten_lop, hs.Ho_ten", Nam_nhap_hoc, ID_khoa, ID_he)
        End Function
    End Class
End Namespace
