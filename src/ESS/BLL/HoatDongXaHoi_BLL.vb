Imports ESS.Machine
Imports ESS.Entity.Entity

Namespace Global.ESS.BLL.BLL
    ''' <summary>Union / social activities of the students (STU_HoatDongXaHoi).</summary>
    Public Class HoatDongXaHoi_BLL
        Private mHoc_ky As Integer, mNam_hoc As String = "", mID_he As Integer, mID_khoa As Integer, mKhoa_hoc As Integer, mID_lop As Integer

        Public Sub New()
        End Sub

        ''' <summary>Search filter; a value of 0 or less (or an empty year) leaves that criterion out.</summary>
        Public Sub New(ByVal Hoc_ky As Integer, ByVal Nam_hoc As String, ByVal ID_he As Integer, ByVal ID_khoa As Integer, ByVal Khoa_hoc As Integer, ByVal ID_lop As Integer)
            mHoc_ky = Hoc_ky : mNam_hoc = If(Nam_hoc, "") : mID_he = ID_he : mID_khoa = ID_khoa : mKhoa_hoc = Khoa_hoc : mID_lop = ID_lop
        End Sub

        ''' <summary>Activities matching the filter, with the student and class.</summary>
        Public Function Load_HoatDongXaHoi() As DataTable
            Return UDB.SelectTableP("SELECT h.ID_hd_xh, h.ID_sv, hs.Ma_sv, hs.Ho_ten, IFNULL(l.Ten_lop, '') AS Ten_lop, IFNULL(h.Ket_qua, '') AS Ket_qua," &
                " IFNULL(h.Diem_thuong, 0) AS Diem_thuong, h.Ngay_thang, IFNULL(h.Noi_dung, '') AS Noi_dung, h.Hoc_ky, h.Nam_hoc" &
                " FROM STU_HoatDongXaHoi h INNER JOIN STU_HoSoSinhVien hs ON hs.ID_sv = h.ID_sv" &
                " LEFT JOIN STU_DanhSach ds ON ds.ID_sv = h.ID_sv LEFT JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " WHERE (@p0 <= 0 OR h.Hoc_ky = @p0) AND (@p1 = '' OR h.Nam_hoc = @p1) AND (@p2 <= 0 OR l.ID_he = @p2)" &
                " AND (@p3 <= 0 OR l.ID_khoa = @p3) AND (@p4 <= 0 OR l.Khoa_hoc = @p4) AND (@p5 <= 0 OR l.ID_lop = @p5)" &
                " GROUP BY h.ID_hd_xh ORDER BY l.Ten_lop, hs.Ho_ten, h.Ngay_thang", mHoc_ky, mNam_hoc, mID_he, mID_khoa, mKhoa_hoc, mID_lop)
        End Function

        ''' <summary>True when the student already has an activity record in the semester and year.</summary>
        Public Function CheckExist_svHoatDongXaHoi(ByVal o As HoatDongXaHoi) As Boolean
            Return CInt(UDB.ExecuteScalarP("SELECT COUNT(*) FROM STU_HoatDongXaHoi WHERE ID_sv = @p0 AND Hoc_ky = @p1 AND Nam_hoc = @p2", o.ID_sv, o.Hoc_ky, If(o.Nam_hoc, ""))) > 0
        End Function

        Public Sub Insert_HoatDongXaHoi(ByVal o As HoatDongXaHoi)
            UDB.ExecuteP("INSERT INTO STU_HoatDongXaHoi (ID_sv, Ngay_thang, Ket_qua, Diem_thuong, Noi_dung, Hoc_ky, Nam_hoc) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)",
                o.ID_sv, o.Ngay_thang.Date, If(o.Ket_qua, ""), o.Diem_thuong, If(o.Noi_dung, ""), o.Hoc_ky, If(o.Nam_hoc, ""))
        End Sub

        Public Sub Update_HoatDongXaHoi(ByVal o As HoatDongXaHoi)
            UDB.ExecuteP("UPDATE STU_HoatDongXaHoi SET Ngay_thang = @p1, Ket_qua = @p2, Diem_thuong = @p3, Noi_dung = @p4 WHERE ID_hd_xh = @p0",
                o.ID_hd_xh, o.Ngay_thang.Date, If(o.Ket_qua, ""), o.Diem_thuong, If(o.Noi_dung, ""))
        End Sub

        Public Sub Delete_HoatDongXaHoi(ByVal ID_hd_xh As Integer)
            UDB.ExecuteP("DELETE FROM STU_HoatDongXaHoi WHERE ID_hd_xh = @p0", ID_hd_xh)
        End Sub
    End Class
End Namespace
