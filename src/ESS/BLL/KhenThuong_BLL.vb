Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>Reward decisions (STU_KhenThuong) and their students (STU_KhenThuongSinhVien).</summary>
    Public Class KhenThuong_BLL
        Private mID_lops As String = "0"

        Public Sub New()
        End Sub

        ''' <param name="ID_lops">Class IDs, comma separated ("12,15").</param>
        Public Sub New(ByVal ID_lops As String)
            mID_lops = ID_lops
        End Sub

        ''' <summary>Decisions of a semester and year that reward a student of the classes (or no student yet).</summary>
        Public Function Load_KhenThuong(ByVal Hoc_ky As Integer, ByVal Nam_hoc As String) As DataTable
            Return UDB.SelectTableP("SELECT kt.ID_khen_thuong, kt.So_QD, kt.Ngay_QD, kt.ID_cap, c.Ten_cap, kt.ID_loai_khen_thuong, l.Hinh_thuc, kt.Noi_dung, kt.Hoc_ky, kt.Nam_hoc" &
                " FROM STU_KhenThuong kt LEFT JOIN STU_CapKhenThuongKyLuat c ON c.ID_cap = kt.ID_cap" &
                " LEFT JOIN STU_LoaiKhenThuong l ON l.ID_loai_khen_thuong = kt.ID_loai_khen_thuong" &
                " WHERE kt.Hoc_ky = @p0 AND kt.Nam_hoc = @p1 AND (EXISTS (SELECT 1 FROM STU_KhenThuongSinhVien ks INNER JOIN STU_DanhSach ds ON ds.ID_sv = ks.ID_sv" &
                " WHERE ks.ID_khen_thuong = kt.ID_khen_thuong AND FIND_IN_SET(ds.ID_lop, REPLACE(@p2, ' ', '')) > 0)" &
                " OR NOT EXISTS (SELECT 1 FROM STU_KhenThuongSinhVien ks WHERE ks.ID_khen_thuong = kt.ID_khen_thuong))" &
                " ORDER BY kt.Ngay_QD, kt.So_QD", Hoc_ky, Nam_hoc, mID_lops)
        End Function

        ''' <summary>One decision by its ID.</summary>
        Public Function Load_KhenThuong_ByID(ByVal ID_khen_thuong As Integer) As DataTable
            Return UDB.SelectTableP("SELECT ID_khen_thuong, So_QD, Ngay_QD, ID_cap, ID_loai_khen_thuong, Noi_dung, Hoc_ky, Nam_hoc FROM STU_KhenThuong WHERE ID_khen_thuong = @p0", ID_khen_thuong)
        End Function

        ''' <summary>Students of the classes rewarded by the decision, with a Chon tick column.</summary>
        Public Function Load_SinhVienKhenThuong(ByVal ID_khen_thuong As Integer) As DataTable
            Dim dt As DataTable = UDB.SelectTableP("SELECT DISTINCT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, l.Ten_lop, hs.Dia_chi_tt" &
                " FROM STU_KhenThuongSinhVien ks INNER JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ks.ID_sv" &
                " INNER JOIN STU_DanhSach ds ON ds.ID_sv = hs.ID_sv INNER JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " WHERE ks.ID_khen_thuong = @p0 AND FIND_IN_SET(ds.ID_lop, REPLACE(@p1, ' ', '')) > 0 ORDER BY l.Ten_lop, hs.Ho_ten", ID_khen_thuong, mID_lops)
            AddChon(dt, False)
            Return dt
        End Function

        ''' <summary>Every student of the classes; Chon is ticked for those the decision rewards.</summary>
        Public Function Load_SinhVienLop_KhenThuong(ByVal ID_khen_thuong As Integer) As DataTable
            Dim dt As DataTable = UDB.SelectTableP("SELECT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, l.Ten_lop," &
                " (SELECT COUNT(*) FROM STU_KhenThuongSinhVien ks WHERE ks.ID_khen_thuong = @p0 AND ks.ID_sv = hs.ID_sv) AS Da_chon" &
                " FROM STU_DanhSach ds INNER JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ds.ID_sv INNER JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " WHERE FIND_IN_SET(ds.ID_lop, REPLACE(@p1, ' ', '')) > 0 ORDER BY l.Ten_lop, hs.Ho_ten", ID_khen_thuong, mID_lops)
            AddChon(dt, False)
            For Each r As DataRow In dt.Rows
                r("Chon") = CInt(r("Da_chon")) > 0
            Next
            dt.AcceptChanges()
            Return dt
        End Function

        Public Function Insert_KhenThuong(ByVal So_QD As String, ByVal Ngay_QD As Date, ByVal ID_cap As Integer, ByVal ID_loai_khen_thuong As Integer,
                                          ByVal Noi_dung As String, ByVal Hoc_ky As Integer, ByVal Nam_hoc As String) As Integer
            Return CInt(UDB.ExecuteScalarP("INSERT INTO STU_KhenThuong (So_QD, Ngay_QD, ID_cap, ID_loai_khen_thuong, Noi_dung, Hoc_ky, Nam_hoc) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6); SELECT LAST_INSERT_ID();",
                So_QD, Ngay_QD.Date, ID_cap, ID_loai_khen_thuong, Noi_dung, Hoc_ky, Nam_hoc))
        End Function

        Public Sub Update_KhenThuong(ByVal ID_khen_thuong As Integer, ByVal So_QD As String, ByVal Ngay_QD As Date, ByVal ID_cap As Integer, ByVal ID_loai_khen_thuong As Integer,
                                     ByVal Noi_dung As String, ByVal Hoc_ky As Integer, ByVal Nam_hoc As String)
            UDB.ExecuteP("UPDATE STU_KhenThuong SET So_QD = @p1, Ngay_QD = @p2, ID_cap = @p3, ID_loai_khen_thuong = @p4, Noi_dung = @p5, Hoc_ky = @p6, Nam_hoc = @p7 WHERE ID_khen_thuong = @p0",
                ID_khen_thuong, So_QD, Ngay_QD.Date, ID_cap, ID_loai_khen_thuong, Noi_dung, Hoc_ky, Nam_hoc)
        End Sub

        Public Sub Insert_KhenThuongSinhVien(ByVal ID_khen_thuong As Integer, ByVal ID_sv As Integer)
            UDB.ExecuteP("INSERT IGNORE INTO STU_KhenThuongSinhVien (ID_khen_thuong, ID_sv) VALUES (@p0, @p1)", ID_khen_thuong, ID_sv)
        End Sub

        Public Sub Delete_KhenThuongSinhVien(ByVal ID_khen_thuong As Integer, ByVal ID_sv As Integer)
            UDB.ExecuteP("DELETE FROM STU_KhenThuongSinhVien WHERE ID_khen_thuong = @p0 AND ID_sv = @p1", ID_khen_thuong, ID_sv)
        End Sub

        ''' <summary>Deletes the decision; its student rows go first so the link table never points at a missing decision.</summary>
        Public Sub Delete_KhenThuong(ByVal ID_khen_thuong As Integer)
            UDB.ExecuteP("DELETE FROM STU_KhenThuongSinhVien WHERE ID_khen_thuong = @p0", ID_khen_thuong)
            UDB.ExecuteP("DELETE FROM STU_KhenThuong WHERE ID_khen_thuong = @p0", ID_khen_thuong)
        End Sub

        Public Sub Delete_KhenThuongSinhVien(ByVal ID_khen_thuong As Integer)
            UDB.ExecuteP("DELETE FROM STU_KhenThuongSinhVien WHERE ID_khen_thuong = @p0", ID_khen_thuong)
        End Sub

        ''' <summary>Number of rewarded students per class, level and form in a school year, for the
        ''' classes of the BLL ("0" = all classes).</summary>
        Public Function ThongKe_KhenThuong(ByVal Nam_hoc As String) As DataTable
            Return UDB.SelectTableP("SELECT l.Ten_lop, kt.Hoc_ky, c.Ten_cap, lk.Hinh_thuc, COUNT(DISTINCT ks.ID_sv) AS So_sv" &
                " FROM STU_KhenThuong kt INNER JOIN STU_KhenThuongSinhVien ks ON ks.ID_khen_thuong = kt.ID_khen_thuong" &
                " LEFT JOIN STU_CapKhenThuongKyLuat c ON c.ID_cap = kt.ID_cap LEFT JOIN STU_LoaiKhenThuong lk ON lk.ID_loai_khen_thuong = kt.ID_loai_khen_thuong" &
                " INNER JOIN STU_DanhSach ds ON ds.ID_sv = ks.ID_sv INNER JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " WHERE kt.Nam_hoc = @p0 AND (@p1 = '0' OR FIND_IN_SET(ds.ID_lop, REPLACE(@p1, ' ', '')) > 0)" &
                " GROUP BY l.Ten_lop, kt.Hoc_ky, c.Ten_cap, lk.Hinh_thuc ORDER BY l.Ten_lop, kt.Hoc_ky, c.Ten_cap", Nam_hoc, mID_lops)
        End Function

        ''' <summary>Adds the editable Boolean tick column the grids bind to.</summary>
        Friend Shared Sub AddChon(ByVal dt As DataTable, ByVal Value As Boolean)
            For Each c As DataColumn In dt.Columns
                c.ReadOnly = False
            Next
            If Not dt.Columns.Contains("Chon") Then dt.Columns.Add("Chon", GetType(Boolean))
            For Each r As DataRow In dt.Rows
                r("Chon") = Value
            Next
            dt.AcceptChanges()
        End Sub
    End Class
End Namespace
