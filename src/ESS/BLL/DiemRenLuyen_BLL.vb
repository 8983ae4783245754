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

        ''' <summary>The students of the classes with their conduct score of the term (Diem empty when
        ''' none is entered yet) and its band.</summary>
        Public Function Load_DiemRenLuyen(ByVal Hoc_ky As Integer, ByVal Nam_hoc As String) As DataTable
            Return UDB.SelectTableP("SELECT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, l.Ten_lop, d.Diem," &
                " COALESCE((SELECT x.Xep_loai FROM STU_XeploaiRenLuyen x WHERE x.ID_xep_loai = STU_XepLoaiRL(d.Diem)), '') AS Xep_loai" &
                " FROM STU_DanhSach ds JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ds.ID_sv JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " LEFT JOIN MARK_DiemRenLuyen d ON d.ID_sv = ds.ID_sv AND d.Hoc_ky = @p1 AND d.Nam_hoc = @p2" &
                " WHERE FIND_IN_SET(ds.ID_lop, REPLACE(@p0, ' ', '')) > 0" &
                " ORDER BY l.Ten_lop, SUBSTRING_INDEX(TRIM(hs.Ho_ten), ' ', -1), hs.Ho_ten", mID_lops, Hoc_ky, Nam_hoc)
        End Function

        ''' <summary>The students of a credit class (STU_LopTinChi_SinhVien) with their conduct score of
        ''' the term.</summary>
        Public Shared Function Load_DiemRenLuyen_LopTinChi(ByVal ID_lop_tc As Integer, ByVal Hoc_ky As Integer, ByVal Nam_hoc As String) As DataTable
            Return UDB.SelectTableP("SELECT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh," &
                " COALESCE((SELECT l.Ten_lop FROM STU_DanhSach ds JOIN STU_Lop l ON l.ID_lop = ds.ID_lop WHERE ds.ID_sv = hs.ID_sv ORDER BY ds.ID_lop DESC LIMIT 1), '') AS Ten_lop, d.Diem," &
                " COALESCE((SELECT x.Xep_loai FROM STU_XeploaiRenLuyen x WHERE x.ID_xep_loai = STU_XepLoaiRL(d.Diem)), '') AS Xep_loai" &
                " FROM STU_LopTinChi_SinhVien t JOIN STU_HoSoSinhVien hs ON hs.ID_sv = t.ID_sv" &
                " LEFT JOIN MARK_DiemRenLuyen d ON d.ID_sv = t.ID_sv AND d.Hoc_ky = @p1 AND d.Nam_hoc = @p2" &
                " WHERE t.ID_lop_tc = @p0 ORDER BY SUBSTRING_INDEX(TRIM(hs.Ho_ten), ' ', -1), hs.Ho_ten", ID_lop_tc, Hoc_ky, Nam_hoc)
        End Function

        ''' <summary>Stores a student's conduct score of the term; an empty score removes it.</summary>
        Public Shared Sub Save_DiemRenLuyen(ByVal ID_sv As Integer, ByVal Hoc_ky As Integer, ByVal Nam_hoc As String, ByVal Diem As Object)
            If Diem Is Nothing OrElse IsDBNull(Diem) OrElse Diem.ToString.Trim = "" Then
                UDB.ExecuteP("DELETE FROM MARK_DiemRenLuyen WHERE ID_sv = @p0 AND Hoc_ky = @p1 AND Nam_hoc = @p2", ID_sv, Hoc_ky, Nam_hoc)
            Else
                UDB.ExecuteP("INSERT INTO MARK_DiemRenLuyen (ID_sv, Nam_hoc, Hoc_ky, Diem) VALUES (@p0, @p2, @p1, @p3) ON DUPLICATE KEY UPDATE Diem = @p3",
                    ID_sv, Hoc_ky, Nam_hoc, CDbl(Diem))
            End If
        End Sub

        ''' <summary>One row per student of the classes scored in the school year: Diem_HK1, Diem_HK2,
        ''' the year score Tong_diem (mean of the terms scored), Diem_quy_doi, Xep_loai, Dia_chi_tt.</summary>
        Public Function TongHop_DiemRenLuyenNam(ByVal Nam_hoc As String) As DataTable
            Return UDB.SelectTableP("SELECT y.*, ROUND(y.Tong_diem / 10, 2) AS Diem_quy_doi," &
                " COALESCE((SELECT x.Xep_loai FROM STU_XeploaiRenLuyen x WHERE x.ID_xep_loai = STU_XepLoaiRL(y.Tong_diem)), '') AS Xep_loai" &
                " FROM (SELECT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, COALESCE(hs.Dia_chi_tt, '') AS Dia_chi_tt, l.Ten_lop," &
                "   MAX(CASE WHEN d.Hoc_ky = 1 THEN d.Diem END) AS Diem_HK1, MAX(CASE WHEN d.Hoc_ky = 2 THEN d.Diem END) AS Diem_HK2," &
                "   ROUND(AVG(d.Diem), 2) AS Tong_diem" &
                "   FROM STU_DanhSach ds JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ds.ID_sv JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                "   JOIN MARK_DiemRenLuyen d ON d.ID_sv = ds.ID_sv AND d.Nam_hoc = @p1" &
                "   WHERE FIND_IN_SET(ds.ID_lop, REPLACE(@p0, ' ', '')) > 0 AND d.Diem IS NOT NULL" &
                "   GROUP BY hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, hs.Dia_chi_tt, l.Ten_lop) y" &
                " ORDER BY y.Ten_lop, SUBSTRING_INDEX(TRIM(y.Ho_ten), ' ', -1), y.Ho_ten", mID_lops, Nam_hoc)
        End Function

        ''' <summary>Per term of the school year (Hoc_ky "Học kỳ 1", "Học kỳ 2"): the number of scored
        ''' students of the classes in each band 1..7 (SL_1..SL_7) and their percentage (XL_1..XL_7).</summary>
        Public Function TongHop_PhanTramNam(ByVal Nam_hoc As String) As DataTable
            Dim dt As New DataTable
            dt.Columns.Add("Hoc_ky", GetType(String))
            For i As Integer = 1 To 7
                dt.Columns.Add("SL_" & i, GetType(Integer))
            Next
            For i As Integer = 1 To 7
                dt.Columns.Add("XL_" & i, GetType(Double))
            Next
            For hk As Integer = 1 To 2
                Dim d As DataTable = TongHop_DiemRenLuyenKy(hk, Nam_hoc)
                Dim r As DataRow = dt.NewRow
                r("Hoc_ky") = "Học kỳ " & hk
                For i As Integer = 1 To 7
                    Dim n As Integer = d.Select("ID_xep_loai = " & i).Length
                    r("SL_" & i) = n
                    r("XL_" & i) = If(d.Rows.Count = 0, 0, Math.Round(n * 100 / d.Rows.Count, 2))
                Next
                dt.Rows.Add(r)
            Next
            Return dt
        End Function

        ''' <summary>Per trade (STU_Nganh of the class): the number of students scored in the term and
        ''' how many fall in each band (TongSV_XS, _Gioi = Tốt, _Kha, _TBK, _TB, _Yeu, _Kem).</summary>
        Public Shared Function ThongKe_TheoNganh(ByVal Hoc_ky As Integer, ByVal Nam_hoc As String) As DataTable
            Return UDB.SelectTableP("SELECT n.Ten_nganh, CAST(COUNT(*) AS SIGNED) AS TongSV_Nganh," &
                " CAST(SUM(y.XL = 1) AS SIGNED) AS TongSV_XS, CAST(SUM(y.XL = 2) AS SIGNED) AS TongSV_Gioi, CAST(SUM(y.XL = 3) AS SIGNED) AS TongSV_Kha," &
                " CAST(SUM(y.XL = 4) AS SIGNED) AS TongSV_TBK, CAST(SUM(y.XL = 5) AS SIGNED) AS TongSV_TB, CAST(SUM(y.XL = 6) AS SIGNED) AS TongSV_Yeu," &
                " CAST(SUM(y.XL = 7) AS SIGNED) AS TongSV_Kem" &
                " FROM (SELECT d.ID_sv, STU_XepLoaiRL(d.Diem) AS XL," &
                "   (SELECT l.ID_nganh FROM STU_DanhSach ds JOIN STU_Lop l ON l.ID_lop = ds.ID_lop WHERE ds.ID_sv = d.ID_sv ORDER BY ds.ID_lop DESC LIMIT 1) AS ID_nganh" &
                "   FROM MARK_DiemRenLuyen d WHERE d.Hoc_ky = @p0 AND d.Nam_hoc = @p1 AND d.Diem IS NOT NULL) y" &
                " JOIN STU_Nganh n ON n.ID_nganh = y.ID_nganh GROUP BY n.ID_nganh, n.Ten_nganh ORDER BY n.Ten_nganh", Hoc_ky, Nam_hoc)
        End Function
    End Class
End Namespace
