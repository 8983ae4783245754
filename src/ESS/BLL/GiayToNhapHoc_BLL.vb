Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>School-wide summary of missing documents (frmESS_TongHopGiayTo).</summary>
    Public Class GiayToNhapHoc_BLL
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Enrolled students of the intake year and level who still miss at least one of the
        ''' chosen documents (IDs as ",3,7"): ID_sv, Ma_sv, Ho_ten, Ngay_sinh, Ten_lop and the
        ''' missing names in Giay_to_thieu, by class and name.
        ''' </summary>
        Public Function Giay_To_Thieu_Toan_Truong(ByVal IDs As String, ByVal Nam As Integer, ByVal ID_he As Integer) As DataTable
            Return UDB.SelectTableP("SELECT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, l.Ten_lop," &
                " GROUP_CONCAT(g.Ten_giay_to ORDER BY g.ID_giay_to SEPARATOR ', ') AS Giay_to_thieu" &
                " FROM STU_HoSoSinhVien hs" &
                " LEFT JOIN (SELECT ID_sv, MAX(ID_lop) AS ID_lop FROM STU_DanhSach WHERE ID_lop > 0 GROUP BY ID_sv) d ON d.ID_sv = hs.ID_sv" &
                " LEFT JOIN STU_Lop l ON l.ID_lop = d.ID_lop" &
                " INNER JOIN STU_LoaiGiayTo g ON FIND_IN_SET(g.ID_giay_to, TRIM(BOTH ',' FROM @p0)) > 0" &
                " WHERE hs.Nam_nhap_hoc = @p1 AND hs.ID_he = @p2 AND hs.Da_nhap_truong = 1" &
                " AND NOT EXISTS (SELECT 1 FROM STU_HoSoNop n WHERE n.ID_sv = hs.ID_sv AND n.ID_giay_to = g.ID_giay_to)" &
                " GROUP BY hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, l.Ten_lop" &
                " ORDER BY l.Ten_lop, hs.Ho_ten", IDs, Nam, ID_he)
        End Function
    End Class
End Namespace
