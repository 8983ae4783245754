Imports ESS.Machine

Namespace Global.ESS.DAL
    ''' <summary>Print log of student certificates (STU_NhatKyIn), newest first.</summary>
    Public Class NhatKyIn
        Private Const SelectSql As String =
            "SELECT n.ID_nhat_ky, n.UserName, u.FullName, n.ID_giay_to, g.Ten_giay_to, n.Ngay_in, n.ID_sv, hs.Ma_sv, hs.Ho_ten," &
            " (SELECT l.Ten_lop FROM STU_DanhSach ds JOIN STU_Lop l ON l.ID_lop = ds.ID_lop WHERE ds.ID_sv = n.ID_sv ORDER BY ds.Active DESC LIMIT 1) AS Ten_lop," &
            " n.Ma_so, n.Trang_thai, n.Ngay_xoa, n.Ghi_chu" &
            " FROM STU_NhatKyIn n" &
            " LEFT JOIN SYS_nguoiDung u ON u.UserName = n.UserName" &
            " LEFT JOIN Stu_GiayToXacNhanSV g ON g.ID_giay_to = n.ID_giay_to" &
            " LEFT JOIN STU_HoSoSinhVien hs ON hs.ID_sv = n.ID_sv"

        Public Function SelectAll() As DataTable
            Return UDB.SelectTableP(SelectSql & " ORDER BY n.Ngay_in DESC, n.ID_nhat_ky DESC")
        End Function

        Public Function SelectByUserName(ByVal userName As String) As DataTable
            Return UDB.SelectTableP(SelectSql & " WHERE n.UserName = @p0 ORDER BY n.Ngay_in DESC, n.ID_nhat_ky DESC", userName)
        End Function

        ''' <summary>Marks the entry deleted, with the reason; it stays listed among the deleted ones.</summary>
        Public Sub Delete(ByVal obj As ESS.Entity.NhatKyIn)
            UDB.ExecuteP("UPDATE STU_NhatKyIn SET Trang_thai = 0, Ngay_xoa = NOW(), Ghi_chu = @p1 WHERE ID_nhat_ky = @p0", obj.ID_nhat_ky, obj.Ghi_chu)
        End Sub
    End Class
End Namespace
