Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    Partial Public Class KyLuat_BLL
        ''' <summary>Students of the classes disciplined in the term and not yet cleared: ID_sv,
        ''' So_QD, Noi_dung, Xu_ly (the scholarship run passes them over).</summary>
        Public Function Load_KyLuat(ByVal Hoc_ky As Integer, ByVal Nam_hoc As String) As DataTable
            Return UDB.SelectTableP("SELECT DISTINCT ks.ID_sv, k.ID_ky_luat, k.So_QD, k.Noi_dung, COALESCE(x.Xu_ly, '') AS Xu_ly" &
                " FROM STU_KyLuat k JOIN STU_KyLuatSinhVien ks ON ks.ID_ky_luat = k.ID_ky_luat" &
                " JOIN STU_DanhSach ds ON ds.ID_sv = ks.ID_sv LEFT JOIN STU_XuLy x ON x.ID_xu_ly = k.ID_xu_ly" &
                " WHERE k.Hoc_ky = @p0 AND k.Nam_hoc = @p1 AND ks.Xoa_ky_luat = 0" &
                " AND FIND_IN_SET(ds.ID_lop, REPLACE(@p2, ' ', '')) > 0", Hoc_ky, Nam_hoc, mID_lops)
        End Function
    End Class
End Namespace
