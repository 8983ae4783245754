Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>Allowance groups: the STU_DoiTuongHocBong group of the students of some classes
    ''' (STU_HoSoSinhVien.ID_doi_tuong_TC).</summary>
    Public Class DoiTuongTroCap_BLL
        Private mID_lops As String = "0"

        Public Sub New(ByVal ID_lops As String)
            mID_lops = ID_lops
        End Sub

        ''' <summary>The students of the list with their allowance group (Ten_dt_hb "" when none).</summary>
        Public Function DanhSachSVDT(ByVal dtSV As DataTable) As DataView
            Return DanhSach(dtSV, False)
        End Function

        ''' <summary>Only the students of the list that have no allowance group.</summary>
        Public Function DanhSachChuaCoDT(ByVal dtSV As DataTable) As DataView
            Return DanhSach(dtSV, True)
        End Function

        Private Function DanhSach(ByVal dtSV As DataTable, ByVal ChuaCo As Boolean) As DataView
            Dim dt As DataTable = UDB.SelectTableP("SELECT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, IFNULL(d.Ten_dt_hb, '') AS Ten_dt_hb, ds.ID_lop, l.Ten_lop" &
                " FROM STU_DanhSach ds INNER JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ds.ID_sv INNER JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " LEFT JOIN STU_DoiTuongHocBong d ON d.ID_dt_hb = hs.ID_doi_tuong_TC" &
                " WHERE FIND_IN_SET(ds.ID_lop, REPLACE(@p0, ' ', '')) > 0" & If(ChuaCo, " AND d.ID_dt_hb IS NULL", "") &
                " ORDER BY l.Ten_lop, hs.Ho_ten", mID_lops)
            Return DoiTuongChinhSach_BLL.TheoDanhSach(dt, dtSV)
        End Function
    End Class
End Namespace
