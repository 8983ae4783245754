Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>Discipline decisions (STU_KyLuat) and their students (STU_KyLuatSinhVien) — members of the
    ''' student-affairs screens (frmESS_KyLuatList, frmESS_KyLuat, frmESS_KyLuatXoaAn, statistics).
    ''' The constructors and mID_lops are shared with the other parts of this class.</summary>
    Partial Public Class KyLuat_BLL
        Private mID_lops As String = "0"

        Public Sub New()
        End Sub

        ''' <param name="ID_lops">Class IDs, comma separated ("12,15").</param>
        Public Sub New(ByVal ID_lops As String)
            mID_lops = ID_lops
        End Sub

        ''' <summary>One row per decision of the semester and year that punishes a student of the classes
        ''' (or no student yet). Xoa_ky_luat is True when the penalty is lifted for all its students.</summary>
        Public Function Load_KyLuat_SQD(ByVal Hoc_ky As Integer, ByVal Nam_hoc As String) As DataTable
            Dim dt As DataTable = UDB.SelectTableP("SELECT k.ID_ky_luat, k.So_QD, k.Ngay_QD, k.ID_hanh_vi, h.Hanh_vi, k.ID_xu_ly, x.Xu_ly," &
                " (SELECT IFNULL(MIN(IFNULL(ks.Xoa_ky_luat, 0)), 0) FROM STU_KyLuatSinhVien ks WHERE ks.ID_ky_luat = k.ID_ky_luat) AS Xoa_ky_luat," &
                " IFNULL((SELECT DATE_FORMAT(MAX(ks.Ngay_xoa), '%d/%m/%Y') FROM STU_KyLuatSinhVien ks WHERE ks.ID_ky_luat = k.ID_ky_luat), '') AS Ngay_xoa," &
                " IFNULL((SELECT MAX(ks.Lydo_xoa) FROM STU_KyLuatSinhVien ks WHERE ks.ID_ky_luat = k.ID_ky_luat), '') AS Lydo_xoa," &
                " k.Noi_dung, k.Hoc_ky, k.Nam_hoc" &
                " FROM STU_KyLuat k LEFT JOIN STU_HanhVi h ON h.ID_hanh_vi = k.ID_hanh_vi LEFT JOIN STU_XuLy x ON x.ID_xu_ly = k.ID_xu_ly" &
                " WHERE k.Hoc_ky = @p0 AND k.Nam_hoc = @p1 AND (EXISTS (SELECT 1 FROM STU_KyLuatSinhVien ks INNER JOIN STU_DanhSach ds ON ds.ID_sv = ks.ID_sv" &
                " WHERE ks.ID_ky_luat = k.ID_ky_luat AND FIND_IN_SET(ds.ID_lop, REPLACE(@p2, ' ', '')) > 0)" &
                " OR NOT EXISTS (SELECT 1 FROM STU_KyLuatSinhVien ks WHERE ks.ID_ky_luat = k.ID_ky_luat))" &
                " ORDER BY k.ID_ky_luat", Hoc_ky, Nam_hoc, mID_lops)
            ToBoolean(dt, "Xoa_ky_luat")
            Return dt
        End Function

        ''' <summary>One decision by its ID.</summary>
        Public Function Load_KyLuat_ByID(ByVal ID_ky_luat As Integer) As DataTable
            Return UDB.SelectTableP("SELECT ID_ky_luat, So_QD, Ngay_QD, ID_hanh_vi, ID_xu_ly, Noi_dung, Hoc_ky, Nam_hoc FROM STU_KyLuat WHERE ID_ky_luat = @p0", ID_ky_luat)
        End Function

        ''' <summary>Students of the decision (only those of the classes when the BLL was given classes).</summary>
        Public Function Load_SinhVienKyLuat(ByVal ID_ky_luat As Integer) As DataTable
            Dim dt As DataTable = UDB.SelectTableP("SELECT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, l.Ten_lop, hs.Dia_chi_tt," &
                " IFNULL(ks.Xoa_ky_luat, 0) AS Xoa_ky_luat, ks.Ngay_xoa, ks.Lydo_xoa" &
                " FROM STU_KyLuatSinhVien ks INNER JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ks.ID_sv" &
                " LEFT JOIN STU_DanhSach ds ON ds.ID_sv = hs.ID_sv LEFT JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " WHERE ks.ID_ky_luat = @p0 AND (@p1 = '0' OR FIND_IN_SET(ds.ID_lop, REPLACE(@p1, ' ', '')) > 0)" &
                " GROUP BY hs.ID_sv ORDER BY l.Ten_lop, hs.Ho_ten", ID_ky_luat, mID_lops)
            ToBoolean(dt, "Xoa_ky_luat")
            KhenThuong_BLL.AddChon(dt, False)
            Return dt
        End Function

        Public Function Insert_KyLuat(ByVal So_QD As String, ByVal Ngay_QD As Date, ByVal ID_hanh_vi As Integer, ByVal ID_xu_ly As Integer,
                                      ByVal Noi_dung As String, ByVal Hoc_ky As Integer, ByVal Nam_hoc As String) As Integer
            Return CInt(UDB.ExecuteScalarP("INSERT INTO STU_KyLuat (So_QD, Ngay_QD, ID_hanh_vi, ID_xu_ly, Noi_dung, Hoc_ky, Nam_hoc) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6); SELECT LAST_INSERT_ID();",
                So_QD, Ngay_QD.Date, ID_hanh_vi, ID_xu_ly, Noi_dung, Hoc_ky, Nam_hoc))
        End Function

        Public Sub Update_KyLuat(ByVal ID_ky_luat As Integer, ByVal So_QD As String, ByVal Ngay_QD As Date, ByVal ID_hanh_vi As Integer, ByVal ID_xu_ly As Integer,
                                 ByVal Noi_dung As String, ByVal Hoc_ky As Integer, ByVal Nam_hoc As String)
            UDB.ExecuteP("UPDATE STU_KyLuat SET So_QD = @p1, Ngay_QD = @p2, ID_hanh_vi = @p3, ID_xu_ly = @p4, Noi_dung = @p5, Hoc_ky = @p6, Nam_hoc = @p7 WHERE ID_ky_luat = @p0",
                ID_ky_luat, So_QD, Ngay_QD.Date, ID_hanh_vi, ID_xu_ly, Noi_dung, Hoc_ky, Nam_hoc)
        End Sub

        Public Sub Insert_KyLuatSinhVien(ByVal ID_ky_luat As Integer, ByVal ID_sv As Integer)
            UDB.ExecuteP("INSERT IGNORE INTO STU_KyLuatSinhVien (ID_ky_luat, ID_sv, Xoa_ky_luat) VALUES (@p0, @p1, 0)", ID_ky_luat, ID_sv)
        End Sub

        Public Sub Delete_KyLuatSinhVien(ByVal ID_ky_luat As Integer, ByVal ID_sv As Integer)
            UDB.ExecuteP("DELETE FROM STU_KyLuatSinhVien WHERE ID_ky_luat = @p0 AND ID_sv = @p1", ID_ky_luat, ID_sv)
        End Sub

        ''' <summary>Removes every student of the decision (the list deletes the decision row next).</summary>
        Public Sub Delete_KyLuatSinhvien(ByVal ID_ky_luat As Integer)
            UDB.ExecuteP("DELETE FROM STU_KyLuatSinhVien WHERE ID_ky_luat = @p0", ID_ky_luat)
        End Sub

        ''' <summary>Lifts (or restores) the penalty of one student of the decision.</summary>
        Public Sub Update_KyLuatSinhvien(ByVal ID_sv As Integer, ByVal ID_ky_luat As Integer, ByVal Xoa_ky_luat As Integer, ByVal Ngay_xoa As Date, ByVal Ly_do As String)
            UDB.ExecuteP("UPDATE STU_KyLuatSinhVien SET Xoa_ky_luat = @p2, Ngay_xoa = @p3, Lydo_xoa = @p4 WHERE ID_sv = @p0 AND ID_ky_luat = @p1",
                ID_sv, ID_ky_luat, If(Xoa_ky_luat <> 0, 1, 0), If(Ngay_xoa = Date.MinValue, CObj(DBNull.Value), Ngay_xoa.Date), Ly_do)
        End Sub

        ''' <summary>Number of disciplined students per class and per measure (Xu_ly) in a school year,
        ''' for the classes of the BLL ("0" = all classes).</summary>
        Public Function ThongKe_KyLuat(ByVal Nam_hoc As String) As DataTable
            Return UDB.SelectTableP("SELECT l.Ten_lop, x.Xu_ly, k.Hoc_ky, COUNT(DISTINCT ks.ID_sv) AS So_sv," &
                " SUM(IFNULL(ks.Xoa_ky_luat, 0)) AS Da_xoa" &
                " FROM STU_KyLuat k INNER JOIN STU_KyLuatSinhVien ks ON ks.ID_ky_luat = k.ID_ky_luat" &
                " LEFT JOIN STU_XuLy x ON x.ID_xu_ly = k.ID_xu_ly" &
                " INNER JOIN STU_DanhSach ds ON ds.ID_sv = ks.ID_sv INNER JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " WHERE k.Nam_hoc = @p0 AND (@p1 = '0' OR FIND_IN_SET(ds.ID_lop, REPLACE(@p1, ' ', '')) > 0)" &
                " GROUP BY l.Ten_lop, x.Xu_ly, k.Hoc_ky ORDER BY l.Ten_lop, k.Hoc_ky, x.Xu_ly", Nam_hoc, mID_lops)
        End Function

        ''' <summary>Turns a 0/1/NULL column into a Boolean column of the same name and position.</summary>
        Friend Shared Sub ToBoolean(ByVal dt As DataTable, ByVal Column As String)
            If Not dt.Columns.Contains(Column) OrElse dt.Columns(Column).DataType Is GetType(Boolean) Then Exit Sub
            Dim ord As Integer = dt.Columns(Column).Ordinal
            Dim tmp As DataColumn = dt.Columns.Add(Column & "_bool", GetType(Boolean))
            For Each r As DataRow In dt.Rows
                r(tmp) = Not IsDBNull(r(Column)) AndAlso CInt(r(Column)) <> 0
            Next
            dt.Columns.Remove(Column)
            tmp.ColumnName = Column
            tmp.SetOrdinal(ord)
            dt.AcceptChanges()
        End Sub
    End Class
End Namespace
