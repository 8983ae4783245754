Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    ''' <summary>Policy beneficiaries: the STU_DoiTuong group of the students of some classes
    ''' (STU_HoSoSinhVien.ID_doi_tuong_TS).</summary>
    Public Class DoiTuongChinhSach_BLL
        Private mID_lops As String = "0"

        Public Sub New(ByVal ID_lops As String)
            mID_lops = ID_lops
        End Sub

        ''' <summary>The students of the list with their group (Ten_dt "" when none).</summary>
        Public Function DanhSachDoiTuongChinhSach(ByVal dtSV As DataTable) As DataView
            Return DanhSach(dtSV, False)
        End Function

        ''' <summary>Only the students of the list that have no group.</summary>
        Public Function DanhSachChuaCoDoiTuongChinhSach(ByVal dtSV As DataTable) As DataView
            Return DanhSach(dtSV, True)
        End Function

        ' Students of the classes (limited to those of dtSV when it carries ID_sv), with an editable Chon tick.
        Private Function DanhSach(ByVal dtSV As DataTable, ByVal ChuaCo As Boolean) As DataView
            Dim dt As DataTable = UDB.SelectTableP("SELECT hs.ID_sv, hs.Ma_sv, hs.Ho_ten, hs.Ngay_sinh, IFNULL(d.Ten_dt, '') AS Ten_dt, ds.ID_lop, l.Ten_lop" &
                " FROM STU_DanhSach ds INNER JOIN STU_HoSoSinhVien hs ON hs.ID_sv = ds.ID_sv INNER JOIN STU_Lop l ON l.ID_lop = ds.ID_lop" &
                " LEFT JOIN STU_DoiTuong d ON d.ID_dt = hs.ID_doi_tuong_TS" &
                " WHERE FIND_IN_SET(ds.ID_lop, REPLACE(@p0, ' ', '')) > 0" & If(ChuaCo, " AND d.ID_dt IS NULL", "") &
                " ORDER BY l.Ten_lop, hs.Ho_ten", mID_lops)
            Return TheoDanhSach(dt, dtSV)
        End Function

        ''' <summary>Keeps the rows whose ID_sv is in dtSV (all rows when dtSV has no ID_sv) and adds Chon first.</summary>
        Friend Shared Function TheoDanhSach(ByVal dt As DataTable, ByVal dtSV As DataTable) As DataView
            If dtSV IsNot Nothing AndAlso dtSV.Columns.Contains("ID_sv") Then
                Dim ids As New HashSet(Of String)
                For Each r As DataRow In dtSV.Rows
                    ids.Add(r("ID_sv").ToString)
                Next
                For Each r As DataRow In dt.Select()
                    If Not ids.Contains(r("ID_sv").ToString) Then r.Delete()
                Next
            End If
            KhenThuong_BLL.AddChon(dt, False)
            dt.Columns("Chon").SetOrdinal(0)
            Return dt.DefaultView
        End Function
    End Class
End Namespace
