Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>
    ''' Conduct scores (MARK_DiemRenLuyen) of the students of some classes. Diem_quy_doi is the score
    ''' on the 10-point scale; Xep_loai is its band in STU_XeploaiRenLuyen.
    ''' </summary>
    Public Class DiemRenLuyen_BLL
        Private mID_lops As String = "0"

        ''' <param name="ID_lops">Class IDs, comma separated ("9,23,8").</param>
        Public Sub New(ByVal ID_lops As String)
            If ID_lops IsNot Nothing AndAlso ID_lops.Trim <> "" Then mID_lops = ID_lops
        End Sub

        ''' <summary>One row per student of the classes scored in the term: ID_sv, Ma_sv, Ho_ten,
        ''' Ngay_sinh, Ten_lop, Tong_diem, Diem_quy_doi, ID_xep_loai, Xep_loai.</summary>
        Public Function TongHop_DiemRenLuyenKy(ByVal Hoc_ky As Integer, ByVal Nam_hoc As String) As DataTable
            Return UDB.SelectTableP("SELECT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, l.Ten_lop, d.Diem AS Tong_diem," &
                " ROUND(d.Diem / 10, 2) AS Diem_quy_doi, STU_XepLoaiRL(d.Diem) AS ID_xep_loai," &
                " COALESCE((SELECT x.Xep_loai FROM STU_XeploaiRenLuyen x WHERE x.ID_xep_loai = STU_XepLoaiRL(d.Diem)), '') AS Xep_loai" &
                " FROM STU_DanhSach ds JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ds.ID_sv JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " JOIN MARK_DiemRenLuyen d ON d.ID_sv = ds.ID_sv AND d.Hoc_ky = @p1 AND d.Nam_hoc = @p2" &
                " WHERE FIND_IN_SET(ds.ID_lop, REPLACE(@p0, ' ', '')) > 0 AND d.Diem IS NOT NULL" &
                " ORDER BY l.Ten_lop, SUBSTRING_INDEX(TRIM(hs.Ho_ten), ' ', -1), hs.Ho_ten", mID_lops, Hoc_ky, Nam_hoc)
        End Function

        ''' <summary>One row per student of the classes with a conduct score: the mean of each school
        ''' year of the course (Tong_diem_nam1..5, year 1 starting with the class's Nien_khoa) and the
        ''' mean of those years (Tong_diem).</summary>
        Public Function TongHop_DiemRenLuyenKhoa() As DataTable
            Dim sNam As String = ""
            For i As Integer = 1 To 5
                sNam &= " ROUND(AVG(CASE WHEN y.Nam = " & i & " THEN y.Diem END), 2) AS Tong_diem_nam" & i & ","
            Next
            Return UDB.SelectTableP("SELECT y.ID_sv, y.Ma_sv, y.Ho_ten, y.Ngay_sinh, y.Ten_lop," & sNam &
                " ROUND(AVG(y.Diem), 2) AS Tong_diem, ROUND(AVG(y.Diem) / 10, 2) AS Diem_quy_doi," &
                " COALESCE((SELECT x.Xep_loai FROM STU_XeploaiRenLuyen x WHERE x.ID_xep_loai = STU_XepLoaiRL(ROUND(AVG(y.Diem), 2))), '') AS Xep_loai" &
                " FROM (SELECT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, l.Ten_lop, d.Nam_hoc," &
                "   CAST(LEFT(d.Nam_hoc, 4) AS SIGNED) - CAST(LEFT(l.Nien_khoa, 4) AS SIGNED) + 1 AS Nam, AVG(d.Diem) AS Diem" &
                "   FROM STU_DanhSach ds JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ds.ID_sv JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                "   JOIN MARK_DiemRenLuyen d ON d.ID_sv = ds.ID_sv" &
                "   WHERE FIND_IN_SET(ds.ID_lop, REPLACE(@p0, ' ', '')) > 0 AND d.Diem IS NOT NULL" &
                "   GROUP BY hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, l.Ten_lop, l.Nien_khoa, d.Nam_hoc) y" &
                " GROUP BY y.ID_sv, y.Ma_sv, y.Ho_ten, y.Ngay_sinh, y.Ten_lop" &
                " ORDER BY y.Ten_lop, SUBSTRING_INDEX(TRIM(y.Ho_ten), ' ', -1), y.Ho_ten", mID_lops)
        End Function
    End Class
End Namespace
