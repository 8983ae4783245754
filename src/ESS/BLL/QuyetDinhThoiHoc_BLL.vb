Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>Stop-study decisions (MARK_QuyetDinhThoiHoc): Loai_qd 1 Bảo lưu, 2 Xóa tên, 4 Xét học tiếp.</summary>
    Public Class QuyetDinhThoiHoc_BLL
        ''' <summary>Decisions of a school year (and semester when Hoc_ky &gt; 0), with the student and class.</summary>
        Public Function Load_QuyetDinhThoiHoc(ByVal Hoc_ky As Integer, ByVal Nam_hoc As String) As DataTable
            Return UDB.SelectTableP("SELECT q.ID_qd, q.ID_sv, hs.Ma_sv, hs.Ho_ten, IFNULL(MAX(l.Ten_lop), '') AS Ten_lop, q.So_qd, q.Ngay_qd, q.Hoc_ky, q.Nam_hoc, q.Loai_qd," &
                " CASE q.Loai_qd WHEN 1 THEN 'Bảo lưu' WHEN 2 THEN 'Xóa tên' WHEN 4 THEN 'Xét học tiếp' ELSE 'Thôi học' END AS Trang_thai_bao_luu, IFNULL(q.Ly_do, '') AS Ly_do" &
                " FROM MARK_QuyetDinhThoiHoc q INNER JOIN STU_HoSoSinhVien hs ON hs.ID_sv = q.ID_sv" &
                " LEFT JOIN STU_DanhSach ds ON ds.ID_sv = q.ID_sv LEFT JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " WHERE q.Nam_hoc = @p1 AND (@p0 <= 0 OR q.Hoc_ky = @p0)" &
                " GROUP BY q.ID_qd ORDER BY q.Ngay_qd, Ten_lop, hs.Ho_ten", Hoc_ky, Nam_hoc)
        End Function

        Public Sub Insert_QuyetDinhThoiHoc(ByVal ID_sv As Integer, ByVal So_qd As String, ByVal Ngay_qd As Date, ByVal Hoc_ky As Integer, ByVal Nam_hoc As String, ByVal Loai_qd As Integer, ByVal Ly_do As String)
            UDB.ExecuteP("INSERT INTO MARK_QuyetDinhThoiHoc (ID_sv, So_qd, Ngay_qd, Hoc_ky, Nam_hoc, Loai_qd, Ly_do) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)",
                ID_sv, So_qd, Ngay_qd.Date, Hoc_ky, Nam_hoc, Loai_qd, Ly_do)
        End Sub

        Public Sub Update_QuyetDinhThoiHoc(ByVal ID_qd As Integer, ByVal ID_sv As Integer, ByVal So_qd As String, ByVal Ngay_qd As Date, ByVal Hoc_ky As Integer, ByVal Nam_hoc As String, ByVal Loai_qd As Integer, ByVal Ly_do As String)
            UDB.ExecuteP("UPDATE MARK_QuyetDinhThoiHoc SET ID_sv = @p1, So_qd = @p2, Ngay_qd = @p3, Hoc_ky = @p4, Nam_hoc = @p5, Loai_qd = @p6, Ly_do = @p7 WHERE ID_qd = @p0",
                ID_qd, ID_sv, So_qd, Ngay_qd.Date, Hoc_ky, Nam_hoc, Loai_qd, Ly_do)
        End Sub

        Public Sub Delete_QuyetDinhThoiHoc(ByVal ID_qd As Integer)
            UDB.ExecuteP("DELETE FROM MARK_QuyetDinhThoiHoc WHERE ID_qd = @p0", ID_qd)
        End Sub
    End Class
End Namespace
