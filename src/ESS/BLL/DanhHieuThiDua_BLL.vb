Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>Emulation titles (STU_DanhHieuThiDua): Loai 1 a student in a semester, 2 a student in a
    ''' school year, 3 a class in a school year.</summary>
    Public Class DanhHieuThiDua_BLL
        ''' <summary>Titles of a kind in a school year (and semester for kind 1).</summary>
        Public Function Load_DanhHieuThiDua(ByVal Loai As Integer, ByVal Hoc_ky As Integer, ByVal Nam_hoc As String) As DataTable
            Return UDB.SelectTableP("SELECT d.ID_danh_hieu, IFNULL(d.ID_sv, 0) AS ID_sv, IFNULL(d.ID_lop, 0) AS ID_lop, IFNULL(hs.Ma_sv, '') AS Ma_sv, IFNULL(hs.Ho_ten, '') AS Ho_ten," &
                " IFNULL(IF(d.Loai = 3, lt.Ten_lop, (SELECT MAX(l.Ten_lop) FROM STU_DanhSach ds INNER JOIN STU_Lop l ON l.ID_lop = ds.ID_lop WHERE ds.ID_sv = d.ID_sv)), '') AS Ten_lop," &
                " d.Danh_hieu, IFNULL(d.So_QD, '') AS So_QD, d.Ngay_QD, d.Hoc_ky, d.Nam_hoc" &
                " FROM STU_DanhHieuThiDua d LEFT JOIN STU_HoSoSinhVien hs ON hs.ID_sv = d.ID_sv LEFT JOIN STU_Lop lt ON lt.ID_lop = d.ID_lop" &
                " WHERE d.Loai = @p0 AND d.Nam_hoc = @p2 AND (@p0 <> 1 OR d.Hoc_ky = @p1)" &
                " ORDER BY Ten_lop, Ho_ten", Loai, Hoc_ky, Nam_hoc)
        End Function

        ''' <summary>Saves a title (ID_danh_hieu 0 = new). ID_sv for kinds 1 and 2, ID_lop for kind 3.</summary>
        Public Sub Save_DanhHieuThiDua(ByVal ID_danh_hieu As Integer, ByVal Loai As Integer, ByVal ID_sv As Integer, ByVal ID_lop As Integer, ByVal Hoc_ky As Integer,
                                       ByVal Nam_hoc As String, ByVal Danh_hieu As String, ByVal So_QD As String, ByVal Ngay_QD As Date)
            Dim sv As Object = If(Loai = 3, CObj(DBNull.Value), ID_sv)
            Dim lop As Object = If(Loai = 3, CObj(ID_lop), DBNull.Value)
            Dim hk As Integer = If(Loai = 1, Hoc_ky, 0)
            If ID_danh_hieu > 0 Then
                UDB.ExecuteP("UPDATE STU_DanhHieuThiDua SET ID_sv = @p1, ID_lop = @p2, Hoc_ky = @p3, Nam_hoc = @p4, Danh_hieu = @p5, So_QD = @p6, Ngay_QD = @p7 WHERE ID_danh_hieu = @p0",
                    ID_danh_hieu, sv, lop, hk, Nam_hoc, Danh_hieu, So_QD, Ngay_QD.Date)
            Else
                UDB.ExecuteP("INSERT INTO STU_DanhHieuThiDua (Loai, ID_sv, ID_lop, Hoc_ky, Nam_hoc, Danh_hieu, So_QD, Ngay_QD) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)",
                    Loai, sv, lop, hk, Nam_hoc, Danh_hieu, So_QD, Ngay_QD.Date)
            End If
        End Sub

        Public Sub Delete_DanhHieuThiDua(ByVal ID_danh_hieu As Integer)
            UDB.ExecuteP("DELETE FROM STU_DanhHieuThiDua WHERE ID_danh_hieu = @p0", ID_danh_hieu)
        End Sub
    End Class
End Namespace
